Option Strict Off
Option Explicit On

Namespace jalnereldsTableAdapters
    
    '''<summary>
    '''A batch's mobile numbers (table BatchReceivers).
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class BatchReceiversTableAdapter
        Inherits SqliteTableAdapter
        
        Public Sub New()
            ' Passes the table, then its columns in the order GetDataByLinkbatch selects them,
            ' with BatchRecvID first as it is there.
            MyBase.New("BatchReceivers", "BatchRecvID", "LinkBatch", "ContactMobile", "LinkContact")
        End Sub
        
        Public Overridable Function GetDataByLinkbatch(ByVal LinkBatch As Global.System.Nullable(Of Integer)) As jalnerelds.BatchReceiversDataTable
            ' Returns a new table holding every number stored for the batch. There is no ORDER BY,
            ' so SQL promises no row order.
            Return Me.GetDataBy(Of jalnerelds.BatchReceiversDataTable)("SELECT BatchRecvID, LinkBatch, ContactMobile, LinkContact FROM BatchReceivers WHERE (LinkBatch = ?)", LinkBatch)
        End Function
        
        Public Overridable Function InsertBatchReceiver(ByVal LinkBatch As Global.System.Nullable(Of Integer), ByVal ContactMobile As String, ByVal LinkContact As Global.System.Nullable(Of Integer)) As Integer
            ' BatchRecvID is not in the column list, so the database supplies it. The caller gives
            ' only the batch, the mobile text and the optional contact link.
            Return Me.ExecuteNonQuery("INSERT INTO BatchReceivers (LinkBatch, ContactMobile, LinkContact) VALUES (?, ?, ?)", LinkBatch, ContactMobile, LinkContact)
        End Function
    End Class
End Namespace
