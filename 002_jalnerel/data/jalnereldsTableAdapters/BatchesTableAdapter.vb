Option Strict Off
Option Explicit On

Namespace jalnereldsTableAdapters
    
    '''<summary>
    '''Batches of messages to send (table Batches). BatchStatus: 0 pending, 1 sent, 2 failed, 3 unknown.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class BatchesTableAdapter
        Inherits SqliteTableAdapter
        
        ''' <summary>
        ''' Every read in this class starts from this text. Each therefore returns the same ten
        ''' columns, in the order the constructor lists them, so adding a column means changing both
        ''' places.
        ''' </summary>
        Private Const SelectBatches As String = "SELECT BatchID, LinkMessage, BatchStatus, CreateDate, SendDate, SenderID, BatchType, ReceiverCount, GMT, MessageBody FROM Batches"
        
        Public Sub New()
            MyBase.New("Batches", "BatchID", "LinkMessage", "BatchStatus", "CreateDate", "SendDate", "SenderID", "BatchType", "ReceiverCount", "GMT", "MessageBody")
        End Sub
        
        Public Overridable Function FillByPending(ByVal dataTable As jalnerelds.BatchesDataTable) As Integer
            ' Same condition and order as GetDataByPending, but it loads into the caller's table
            ' instead of returning a new one.
            Return Me.FillBy(dataTable, SelectBatches & " WHERE (BatchStatus = 0) ORDER BY BatchID")
        End Function
        
        Public Overridable Function FillBySent(ByVal dataTable As jalnerelds.BatchesDataTable) As Integer
            ' Any status other than 0 counts here, so batches in states 1, 2 and 3 all appear. A
            ' batch whose BatchStatus is NULL matches neither this query nor the pending ones.
            Return Me.FillBy(dataTable, SelectBatches & " WHERE (BatchStatus <> 0) ORDER BY BatchID")
        End Function
        
        Public Overridable Function GetData() As jalnerelds.BatchesDataTable
            ' No filter and no ORDER BY: every batch, in no promised order.
            Return Me.GetDataBy(Of jalnerelds.BatchesDataTable)(SelectBatches)
        End Function
        
        Public Overridable Function GetDataByPending() As jalnerelds.BatchesDataTable
            Return Me.GetDataBy(Of jalnerelds.BatchesDataTable)(SelectBatches & " WHERE (BatchStatus = 0) ORDER BY BatchID")
        End Function
        
        '''<summary>
        '''Pending batches but custom messages. FormSendSms gives every batch a receiver-list row for
        '''its uploaded file (UploadFile not -1); a custom message's batch has only its contact's row.
        '''</summary>
        Public Overridable Function GetDataByWithoutCustom() As jalnerelds.BatchesDataTable
            ' IFNULL makes a NULL UploadFile count as '', which is not '-1', so such a row
            ' qualifies. IN only tests membership, so a batch with several qualifying rows appears
            ' once. Example: batch 7, with one '-1' row and one file row, is listed; batch 8,
            ' whose only rows hold '-1', is not.
            Return Me.GetDataBy(Of jalnerelds.BatchesDataTable)(SelectBatches & " WHERE (BatchStatus = 0) AND BatchID IN (SELECT LinkBatch FROM BatchRcvList WHERE (IFNULL(UploadFile, '') <> '-1')) ORDER BY BatchID")
        End Function
        
        Public Overridable Function GetDataPendingByBatchId(ByVal BatchID As Integer) As jalnerelds.BatchesDataTable
            ' Returns the batch only while it is still pending, and an empty table once its status
            ' has moved on, so a caller checks both in one read.
            Return Me.GetDataBy(Of jalnerelds.BatchesDataTable)(SelectBatches & " WHERE (BatchStatus = 0) AND (BatchID = ?)", BatchID)
        End Function
        
        Public Overridable Function GetDataByBatchId(ByVal BatchID As Integer) As jalnerelds.BatchesDataTable
            ' Same lookup as GetDataPendingByBatchId, without the status condition.
            Return Me.GetDataBy(Of jalnerelds.BatchesDataTable)(SelectBatches & " WHERE (BatchID = ?)", BatchID)
        End Function
        
        Public Overridable Function GetUnknownBatchStatus() As jalnerelds.BatchesDataTable
            ' Batches in state 3 only, with no ORDER BY.
            Return Me.GetDataBy(Of jalnerelds.BatchesDataTable)(SelectBatches & " WHERE (BatchStatus = 3)")
        End Function
        
        Public Overridable Function GetMaxId() As Global.System.Nullable(Of Integer)
            ' MAX over an empty Batches table yields NULL in SQL, hence the Nullable return.
            Return Me.ExecuteScalar("SELECT MAX(BatchID) FROM Batches")
        End Function
        
        Public Overridable Function InsertBatch(ByVal LinkMessage As Global.System.Nullable(Of Integer), ByVal BatchStatus As Global.System.Nullable(Of Integer), ByVal CreateDate As Global.System.Nullable(Of Date), ByVal SendDate As Global.System.Nullable(Of Date), ByVal GMT As Global.System.Nullable(Of Decimal), ByVal SenderID As String, ByVal BatchType As Global.System.Nullable(Of Integer), ByVal ReceiverCount As Global.System.Nullable(Of Integer), ByVal MessageBody As String) As Integer
            ' BatchID is not in the column list, so the database supplies it. GMT is the fifth
            ' argument here but the eighth in InsertForCustomMessage. Both methods write the same
            ' nine columns, so callers must follow each method's own argument order.
            Return Me.ExecuteNonQuery("INSERT INTO Batches (LinkMessage, BatchStatus, CreateDate, SendDate, GMT, SenderID, BatchType, ReceiverCount, MessageBody) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?)", LinkMessage, BatchStatus, CreateDate, SendDate, GMT, SenderID, BatchType, ReceiverCount, MessageBody)
        End Function
        
        Public Overridable Function InsertForCustomMessage(ByVal LinkMessage As Global.System.Nullable(Of Integer), ByVal BatchStatus As Global.System.Nullable(Of Integer), ByVal CreateDate As Global.System.Nullable(Of Date), ByVal SendDate As Global.System.Nullable(Of Date), ByVal SenderID As String, ByVal BatchType As Global.System.Nullable(Of Integer), ByVal ReceiverCount As Global.System.Nullable(Of Integer), ByVal GMT As Global.System.Nullable(Of Decimal), ByVal MessageBody As String) As Integer
            Return Me.ExecuteNonQuery("INSERT INTO Batches (LinkMessage, BatchStatus, CreateDate, SendDate, SenderID, BatchType, ReceiverCount, GMT, MessageBody) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?)", LinkMessage, BatchStatus, CreateDate, SendDate, SenderID, BatchType, ReceiverCount, GMT, MessageBody)
        End Function
        
        Public Overridable Function UpdateBatch(ByVal BatchStatus As Global.System.Nullable(Of Integer), ByVal Original_BatchID As Integer) As Integer
            ' Changes only BatchStatus. If no batch has Original_BatchID, no row changes.
            Return Me.ExecuteNonQuery("UPDATE Batches SET BatchStatus = ? WHERE (BatchID = ?)", BatchStatus, Original_BatchID)
        End Function
        
        Public Overridable Function DeleteBatch(ByVal BatchID As Integer) As Integer
            ' Removes the Batches row with that id; the statement names no other table.
            Return Me.ExecuteNonQuery("DELETE FROM Batches WHERE (BatchID = ?)", BatchID)
        End Function
    End Class
End Namespace
