Option Strict Off
Option Explicit On

Namespace jalnereldsTableAdapters
    
    '''<summary>
    '''Contact-group links deleted here that are on the server, to delete there at the next synchronisation (table DeletedContactGroup).
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class DeletedContactGroupTableAdapter
        Inherits SqliteTableAdapter
        
        Public Sub New()
            ' Nothing stands in the key position, so the table is named with its two columns and
            ' no id column of its own.
            MyBase.New("DeletedContactGroup", Nothing, "ServerContactGroupID", "ContactGroup")
        End Sub
        
        Public Overridable Function GetData() As jalnerelds.DeletedContactGroupDataTable
            ' Returns every entry waiting to be sent, with no filter or order.
            Return Me.GetDataBy(Of jalnerelds.DeletedContactGroupDataTable)("SELECT ServerContactGroupID, ContactGroup FROM DeletedContactGroup")
        End Function
        
        Public Overridable Function InsertQuery(ByVal ServerContactGroupID As Global.System.Nullable(Of Integer), ByVal ContactGroup As Global.System.Nullable(Of Integer)) As Integer
            ' The statement does no duplicate check, so it does not refuse the same pair inserted
            ' twice.
            Return Me.ExecuteNonQuery("INSERT INTO DeletedContactGroup (ServerContactGroupID, ContactGroup) VALUES (?, ?)", ServerContactGroupID, ContactGroup)
        End Function
        
        Public Overridable Function DeleteQuery() As Integer
            ' No WHERE: every row goes, whatever its ids, so the whole list is cleared in one
            ' call.
            Return Me.ExecuteNonQuery("DELETE FROM DeletedContactGroup")
        End Function
    End Class
End Namespace
