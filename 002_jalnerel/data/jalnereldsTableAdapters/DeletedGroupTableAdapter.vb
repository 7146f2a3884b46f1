Option Strict Off
Option Explicit On

Namespace jalnereldsTableAdapters
    
    '''<summary>
    '''Groups deleted here that are on the server, to delete there at the next synchronisation (table DeletedGroup).
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class DeletedGroupTableAdapter
        Inherits SqliteTableAdapter
        
        Public Sub New()
            ' Nothing stands in the key position. DeleteGroupid is an ordinary column whose value
            ' the caller supplies in InsertQuery.
            MyBase.New("DeletedGroup", Nothing, "DeleteGroupid", "Serverid")
        End Sub
        
        Public Overridable Function GetData() As jalnerelds.DeletedGroupDataTable
            ' Every entry with both ids, with no filter or order.
            Return Me.GetDataBy(Of jalnerelds.DeletedGroupDataTable)("SELECT DeleteGroupid, Serverid FROM DeletedGroup")
        End Function
        
        Public Overridable Function InsertQuery(ByVal DeleteGroupid As Global.System.Nullable(Of Integer), ByVal Serverid As Global.System.Nullable(Of Integer)) As Integer
            ' Both values come from the caller. The statement checks neither for duplicates nor
            ' for a matching group.
            Return Me.ExecuteNonQuery("INSERT INTO DeletedGroup (DeleteGroupid, Serverid) VALUES (?, ?)", DeleteGroupid, Serverid)
        End Function
        
        Public Overridable Function DeleteALL() As Integer
            ' No WHERE: every row is removed in one call.
            Return Me.ExecuteNonQuery("DELETE FROM DeletedGroup")
        End Function
    End Class
End Namespace
