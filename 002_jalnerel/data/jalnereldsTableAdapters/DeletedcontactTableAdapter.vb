Option Strict Off
Option Explicit On

Namespace jalnereldsTableAdapters
    
    '''<summary>
    '''Contacts deleted here that are on the server, to delete there at the next synchronisation (table Deletedcontact).
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class DeletedcontactTableAdapter
        Inherits SqliteTableAdapter
        
        Public Sub New()
            ' Unlike DeletedGroupTableAdapter, which passes Nothing as its key, this names
            ' Deletecontactid both as the key and as the first column.
            MyBase.New("Deletedcontact", "Deletecontactid", "Deletecontactid", "Serverid")
        End Sub
        
        Public Overridable Function GetData() As jalnerelds.DeletedcontactDataTable
            ' Every entry with both ids, with no filter or order.
            Return Me.GetDataBy(Of jalnerelds.DeletedcontactDataTable)("SELECT Deletecontactid, Serverid FROM Deletedcontact")
        End Function
        
        Public Overridable Function InsertQuery(ByVal Deletecontactid As Integer, ByVal Serverid As Global.System.Nullable(Of Integer)) As Integer
            ' Deletecontactid is a plain Integer and so always has a value, while Serverid may be
            ' passed without one.
            Return Me.ExecuteNonQuery("INSERT INTO Deletedcontact (Deletecontactid, Serverid) VALUES (?, ?)", Deletecontactid, Serverid)
        End Function
        
        Public Overridable Function DeleteALL() As Integer
            ' No WHERE: every row is removed in one call.
            Return Me.ExecuteNonQuery("DELETE FROM Deletedcontact")
        End Function
    End Class
End Namespace
