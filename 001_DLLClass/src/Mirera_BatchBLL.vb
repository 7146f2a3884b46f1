' Passes batch reads, inserts and status updates straight through to a BatchesTableAdapter. Before
' each status update it adds a fixed counting loop. Every method reaches the database through the
' Adapter property. The DataObjectMethod attributes let data source controls find these methods,
' and True marks the default method of its kind.
Imports Microsoft.VisualBasic
Imports System.ComponentModel
Imports DLLClass.moursedsTableAdapters

Public Class Mirera_BatchBLL

#Region " Properties "

    ''' <summary>
    ''' Nothing in this class assigns _adapter, so it stays Nothing and each Adapter access creates
    ''' a fresh table adapter. No adapter state carries over between calls.
    ''' </summary>
    Dim _adapter As jalnerel.jalnereldsTableAdapters.BatchesTableAdapter

    ''' <summary>
    ''' Data insertion , deletion and updating will be handled by this propert
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public ReadOnly Property Adapter() As jalnerel.jalnereldsTableAdapters.BatchesTableAdapter
        Get
            If _adapter Is Nothing Then
                Return New jalnerel.jalnereldsTableAdapters.BatchesTableAdapter
            Else
                Return _adapter
            End If
        End Get
    End Property

#End Region

#Region "methods"
    <System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.[Select], True)> _
    Public Overloads Function GetData() As mourseds.BatchesDataTable
        Return Adapter.GetData()
    End Function

    <System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.[Insert], True)> _
    Public Function InsertBatch(ByVal LinkMessage As Nullable(Of Integer), ByVal BatchStatus As Nullable(Of Integer), ByVal CreateDate As Nullable(Of Date), ByVal SendDate As Nullable(Of Date), ByVal GMT As Nullable(Of Decimal), ByVal SenderID As String, ByVal BatchType As Nullable(Of Integer), ByVal ReceiverCount As Nullable(Of Integer), ByVal MessageBody As String) As Integer

        Return Adapter.InsertBatch(LinkMessage, BatchStatus, CreateDate, SendDate, GMT, SenderID, BatchType, ReceiverCount, MessageBody)
    End Function

    <System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.[Insert], True)> _
    Public Function InsertForCustomMessage(ByVal LinkMessage As Nullable(Of Integer), ByVal BatchStatus As Nullable(Of Integer), ByVal CreateDate As Nullable(Of Date), ByVal SendDate As Nullable(Of Date), ByVal GMT As Nullable(Of Decimal), ByVal SenderID As String, ByVal BatchType As Nullable(Of Integer), ByVal ReceiverCount As Nullable(Of Integer), ByVal MessageBody As String) As Integer

        ' The argument order differs from InsertBatch: SenderID, BatchType and ReceiverCount come
        ' before GMT here. Any change to this call must keep that order.
        Return Adapter.InsertForCustomMessage(LinkMessage, BatchStatus, CreateDate, SendDate, SenderID, BatchType, ReceiverCount, GMT, MessageBody)
    End Function

    <System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Update, True)> _
    Public Function Update(ByVal batchstatus As Integer, ByVal batchid As Integer) As Integer
        ' The loop does no work besides counting. Step adds 1 and the body adds 2, so index runs
        ' 0, 3, 6 … 99999, which is 33,334 passes before UpdateBatch is called.
        For index As Double = 0 To 100000 Step 1
            index = index + 1
            index = index + 1
        Next
        ' The status change is sent through UpdateBatch, and its integer result is returned
        ' unchanged.
        Dim result As Integer = Adapter.UpdateBatch(batchstatus, batchid)
        Return result
    End Function
#End Region
    ''' <summary>
    ''' GetMaxId and getUnknownBtachStatus take no parameters and return whatever the adapter's
    ''' queries return.
    ''' </summary>
    <System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.[Select])> _
    Public Function GetMaxId() As Integer
        Return Adapter.GetMaxId
    End Function
    <System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.[Select])> _
    Public Function getUnknownBtachStatus() As mourseds.BatchesDataTable
        Return Adapter.GetUnknownBatchStatus
    End Function
End Class
