' Loads the rows of a DataTable into the ServerContactGroupSync table, clears that table, and
' reads it back through two filtered queries. All calls share one adapter, which is created on
' first use of the adapter property and then kept.
Imports Microsoft.VisualBasic
Imports System.ComponentModel
Imports DLLClass.moursedsTableAdapters
Public Class Mirera_ServerContactGroupSyncBLL
    Dim _adapter As ServerContactGroupSyncTableAdapter = Nothing

    Public ReadOnly Property adapter() As ServerContactGroupSyncTableAdapter
        Get
            If _adapter Is Nothing Then
                _adapter = New ServerContactGroupSyncTableAdapter()
            End If
            Return _adapter
        End Get
    End Property

    <System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.[Insert], True)> _
    Public Function insertServerGroup(ByVal table As DataTable) As Integer
        ' Each row is inserted on its own. A failing row does not stop the later rows,
        ' and the first error is raised once the loop has finished.
        Dim firstError As Exception = Nothing
        For Each row As DataRow In table.Rows
            Try
                ' Columns 0 to 2 of each row are sent as text, and any further columns are
                ' ignored.
                adapter.Insert(row.Item(0).ToString, row.Item(1).ToString, row.Item(2).ToString)
            Catch e As Exception
                If firstError Is Nothing Then firstError = e
            End Try
        Next
        If firstError IsNot Nothing Then
            ' Only the first failure travels as the inner exception; later ones are dropped. Rows
            ' that did insert are not rolled back here.
            Throw New Exception("One or more group rows could not be inserted.", firstError)
        End If
        ' 1 comes back for any table that finishes without error, including an empty one.
        Return 1
    End Function

    <System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Delete, False)> _
    Public Function DeleteAll() As Integer
        Return adapter.DeleteALL
    End Function

    <System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Select, False)> _
    Public Function GetDataNotExist() As mourseds.ServerContactGroupSyncDataTable
        Return adapter.GetDataByNotExist
    End Function

    <System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Select, False)> _
    Public Function GetDataExist() As mourseds.ServerContactGroupSyncDataTable
        Return adapter.GetDataByExist
    End Function
End Class
