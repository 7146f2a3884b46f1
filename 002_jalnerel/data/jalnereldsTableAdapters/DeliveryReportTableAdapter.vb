Option Strict Off
Option Explicit On

Namespace jalnereldsTableAdapters
    
    '''<summary>
    '''Each number of a batch and what the server reported of its delivery (table DeliveryReport). A number counts as delivered once it has a delivery date.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class DeliveryReportTableAdapter
        Inherits SqliteTableAdapter
        
        ''' <summary>
        ''' Every read in this class starts from this text, so each yields the seven columns the
        ''' constructor names, in the same order.
        ''' </summary>
        Private Const SelectReports As String = "SELECT ID, ServerBatchId, BatchId, number, DeliveryStatus, DeliveryDate, DeliveryHasReport FROM DeliveryReport"
        
        Public Sub New()
            MyBase.New("DeliveryReport", "ID", "ServerBatchId", "BatchId", "number", "DeliveryStatus", "DeliveryDate", "DeliveryHasReport")
        End Sub
        
        Public Overloads Overridable Function Fill(ByVal dataTable As jalnerelds.DeliveryReportDataTable) As Integer
            ' All rows of all batches, with no order.
            Return Me.FillBy(dataTable, SelectReports)
        End Function
        
        Public Overridable Function FillByBatchId(ByVal dataTable As jalnerelds.DeliveryReportDataTable, ByVal BatchId As Global.System.Nullable(Of Integer)) As Integer
            ' Same query as GetDataByBatchId, but it loads into a table the caller supplies.
            Return Me.FillBy(dataTable, SelectReports & " WHERE (BatchId = ?)", BatchId)
        End Function
        
        Public Overridable Function GetDataByBatchId(ByVal BatchId As Global.System.Nullable(Of Integer)) As jalnerelds.DeliveryReportDataTable
            Return Me.GetDataBy(Of jalnerelds.DeliveryReportDataTable)(SelectReports & " WHERE (BatchId = ?)", BatchId)
        End Function
        
        Public Overridable Function GetDataybatchIdNonDelivered(ByVal BatchId As Global.System.Nullable(Of Integer)) As jalnerelds.DeliveryReportDataTable
            ' A row still lacking a DeliveryDate is a number not yet delivered. Example: for a
            ' batch of three numbers, one of them dated, this returns the other two.
            Return Me.GetDataBy(Of jalnerelds.DeliveryReportDataTable)(SelectReports & " WHERE (BatchId = ?) AND (DeliveryDate IS NULL)", BatchId)
        End Function
        
        Public Overridable Function InsertNew(ByVal BatchId As Global.System.Nullable(Of Integer), ByVal number As String) As Integer
            ' Only BatchId and number are written; the other columns keep the table's defaults.
            ' While ServerBatchId is NULL it fails the ServerBatchId > 0 test in
            ' DeliveryReportForBatchidTableAdapter.GetBatchId, so the number is not listed there
            ' until UpdateBatchIdServer sets it.
            Return Me.ExecuteNonQuery("INSERT INTO DeliveryReport (BatchId, number) VALUES (?, ?)", BatchId, number)
        End Function
        
        '''<summary>The batch was sent: its numbers take the server's batch id and this status.</summary>
        Public Overridable Function UpdateBatchIdServer(ByVal ServerBatchId As Global.System.Nullable(Of Integer), ByVal DeliveryStatus As String, ByVal BatchId As Global.System.Nullable(Of Integer)) As Integer
            ' Every row with that local BatchId changes at once. The two overloads differ only in
            ' whether DeliveryStatus is written as well.
            Return Me.ExecuteNonQuery("UPDATE DeliveryReport SET ServerBatchId = ?, DeliveryStatus = ? WHERE (BatchId = ?)", ServerBatchId, DeliveryStatus, BatchId)
        End Function
        
        '''<summary>The batch was sent: its numbers take the server's batch id.</summary>
        Public Overridable Function UpdateBatchIdServer(ByVal ServerBatchId As Global.System.Nullable(Of Integer), ByVal BatchId As Global.System.Nullable(Of Integer)) As Integer
            Return Me.ExecuteNonQuery("UPDATE DeliveryReport SET ServerBatchId = ? WHERE (BatchId = ?)", ServerBatchId, BatchId)
        End Function
        
        Public Overridable Function UpdateStatus(ByVal DeliveryStatus As String, ByVal DeliveryDate As Global.System.Nullable(Of Date), ByVal ServerBatchId As Global.System.Nullable(Of Integer), ByVal number As String) As Integer
            ' Rows are found by the server's batch id and the number, not by the local BatchId, so
            ' this matches nothing until UpdateBatchIdServer has run for the batch. If the same
            ' number is stored twice under one server batch id, both rows change.
            Return Me.ExecuteNonQuery("UPDATE DeliveryReport SET DeliveryStatus = ?, DeliveryDate = ? WHERE (ServerBatchId = ?) AND (number = ?)", DeliveryStatus, DeliveryDate, ServerBatchId, number)
        End Function
        
        Public Overloads Overridable Function Update(ByVal dataTable As jalnerelds.DeliveryReportDataTable) As Integer
            ' Unlike the other writes here, this sends the changed rows of a loaded table through
            ' the base class's Adapter instead of a fixed SQL text.
            Return Me.Adapter.Update(dataTable)
        End Function
    End Class
End Namespace
