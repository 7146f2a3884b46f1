Option Strict Off
Option Explicit On

Namespace jalnereldsTableAdapters
    
    '''<summary>
    '''The sent batches whose numbers still wait for a delivery report (from DeliveryReport). Read only.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class DeliveryReportForBatchidTableAdapter
        Inherits SqliteTableAdapter
        
        Public Sub New()
            MyBase.New(Nothing, Nothing)
        End Sub
        
        Public Overridable Function GetBatchId() As jalnerelds.DeliveryReportForBatchidDataTable
            Return Me.GetDataBy(Of jalnerelds.DeliveryReportForBatchidDataTable)("SELECT DISTINCT ServerBatchId, BatchId FROM DeliveryReport WHERE (ServerBatchId > 0) AND (DeliveryDate IS NULL)")
        End Function
    End Class
End Namespace
