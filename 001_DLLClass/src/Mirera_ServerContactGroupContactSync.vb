' Copies the rows of a supplied DataTable into the ServerContactGroupContactSync table, and can
' clear that table. Both go through one adapter that is created on first use and then kept for the
' object's lifetime.
Imports Microsoft.VisualBasic
Imports System.ComponentModel
Imports DLLClass.moursedsTableAdapters
Public Class Mirera_ServerContactGroupContactSync

    Dim _adapter As ServerContactGroupContactSyncTableAdapter = Nothing

    Public ReadOnly Property adapter() As ServerContactGroupContactSyncTableAdapter
        Get
            If _adapter Is Nothing Then
                _adapter = New ServerContactGroupContactSyncTableAdapter()
            End If
            Return _adapter
        End Get
    End Property

    <System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Insert, False)> _
    Public Function InsertContactGroup(ByVal table As DataTable) As Integer
        ' Only the first three columns are used, each sent as text. An exception ends the loop
        ' with the earlier rows already inserted. 1 is returned for any table that completes,
        ' including an empty one.
        For Each row As DataRow In table.Rows
            adapter.Insert(row.Item(0).ToString, row.Item(1).ToString, row.Item(2).ToString)
        Next
        Return 1
    End Function

    <System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Delete, False)> _
    Public Function DeleteAll() As Integer
        Return adapter.DeleteALL
    End Function
End Class
