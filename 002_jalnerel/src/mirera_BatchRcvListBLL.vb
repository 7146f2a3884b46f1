' Adds one receiver-list row for a batch, tying it to a contact, a group, an uploaded file name
' and an additional number, by passing all five values directly to the generated adapter.
Imports Microsoft.VisualBasic
Imports System
Imports System.Data.SqlClient
Imports System.ComponentModel
Imports jalnerel.jalnereldsTableAdapters

Public Class mirera_BatchRcvListBLL

    Private _adapter As BatchRcvListTableAdapter
    Public ReadOnly Property Adapter() As BatchRcvListTableAdapter
        Get
            ' Never assigned here, so every Adapter read constructs a new adapter.
            If (_adapter Is Nothing) Then
                Return New BatchRcvListTableAdapter()
            Else
                Return _adapter
            End If
        End Get
    End Property

    ' Insert
    <System.ComponentModel.DataObjectMethodAttribute(ComponentModel.DataObjectMethodType.Insert, True)> _
    Public Function InsertBatchRcvList(ByVal LinkBatch As Integer, ByVal linkContact As Integer, ByVal LinkGroup As Integer, ByVal UploadFile As String, ByVal AdditionalNumber As String) As Integer
        Return Adapter.InsertBatchRcvList(LinkBatch, linkContact, LinkGroup, UploadFile, AdditionalNumber)
    End Function
End Class
