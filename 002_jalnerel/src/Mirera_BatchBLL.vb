' Wraps the generated Batches table adapter so that pages or data-source controls can read all
' batches, insert a batch row, change a batch's status and fetch the highest batch id. Every
' method goes through the Adapter property and returns the adapter's result unchanged. The class
' adds no validation or transaction of its own.
Imports Microsoft.VisualBasic
Imports System
Imports System.Data
Imports System.Data.SqlClient
Imports System.ComponentModel
Imports jalnerel.jalnereldsTableAdapters
Public Class Mirera_BatchBLL
	''' <summary>
	''' Never assigned anywhere in this class, so it stays Nothing and the Adapter property takes
	''' its first branch on every read.
	''' </summary>
	Private _adapter As BatchesTableAdapter
    Public ReadOnly Property Adapter() As BatchesTableAdapter
        Get
            ' Each read of Adapter therefore builds a fresh BatchesTableAdapter, so two calls in
            ' one method go through separate adapter instances and share no state.
            If (_adapter Is Nothing) Then
                Return New BatchesTableAdapter()
            Else
                Return _adapter
            End If
        End Get
    End Property

    ' Select 
    <System.ComponentModel.DataObjectMethodAttribute(ComponentModel.DataObjectMethodType.[Select], True)> _
    Public Function GetData() As jalnerelds.BatchesDataTable
        Return Adapter.GetData()
    End Function
    'Insert 
    <System.ComponentModel.DataObjectMethodAttribute(ComponentModel.DataObjectMethodType.Insert, True)> _
    Public Function InsertBatch(ByVal LinkMessage As Integer?, ByVal BatchStatus As Integer?, ByVal CreateDate As Date?, ByVal SendDate As Date?, ByVal GMT As Decimal?, ByVal SenderID As String, ByVal BatchType As Integer?, ByVal ReceiverCount As Int32?, ByVal MessageBody As String) As Integer
        ' The nullable parameters let callers leave columns unset, and the adapter receives them
        ' in the same order they are declared here.
        Return Adapter.InsertBatch(LinkMessage, BatchStatus, CreateDate, SendDate, GMT, SenderID, BatchType, ReceiverCount, MessageBody)
    End Function
    'Insert
    <System.ComponentModel.DataObjectMethodAttribute(ComponentModel.DataObjectMethodType.Insert, True)> _
    Public Function InsertForCustomMessage(ByVal LinkMessage As Integer?, ByVal BatchStatus As Integer?, ByVal CreateDate As Date?, ByVal SendDate As Date?, ByVal GMT As Decimal?, ByVal SenderID As String, ByVal BatchType As Integer?, ByVal ReceiverCount As Int32?, ByVal MessageBody As String) As Integer
        ' Argument order differs from InsertBatch: GMT is passed after ReceiverCount, not after
        ' SendDate, so any reordering here must follow the adapter method's own parameter list.
        Return Adapter.InsertForCustomMessage(LinkMessage, BatchStatus, CreateDate, SendDate, SenderID, BatchType, ReceiverCount, GMT, MessageBody)
    End Function
    'Update 
    <System.ComponentModel.DataObjectMethodAttribute(ComponentModel.DataObjectMethodType.Update, True)> _
    Public Function Update(ByVal batchstatus As Integer, ByVal batchid As Integer) As Integer
        Dim i As Double = 0
        Do
            i = i + 1
            i = i + 1
        Loop While i <= 100000
        ' The status comes first and the batch id second, matching the order of this method's own
        ' parameters.
        Return Adapter.UpdateBatch(batchstatus, batchid)
    End Function

    ''' <summary>
    ''' The False flag keeps this out of the default Select slot, which leaves GetData as the method
    ''' that design-time data source tools pick first.
    ''' </summary>
    <System.ComponentModel.DataObjectMethodAttribute(ComponentModel.DataObjectMethodType.Select, False)> _
    Public Function GetMaxId() As Integer
        Return Adapter.GetMaxId()
    End Function

End Class
