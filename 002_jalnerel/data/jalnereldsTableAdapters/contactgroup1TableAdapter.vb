Option Strict Off
Option Explicit On

Namespace jalnereldsTableAdapters
    
    '''<summary>
    '''The contact-group links with their server ids (table contactgroup, all six columns).
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class contactgroup1TableAdapter
        Inherits SqliteTableAdapter
        
        ''' <summary>
        ''' All six columns, so the server ids come back with each link.
        ''' </summary>
        Private Const SelectLinks As String = "SELECT idcontactgroup, linkidcontact, linkidgroup, serverContactGroupId, ServerContactId, ServerGroupId FROM contactgroup"
        
        Public Sub New()
            ' Reads and writes the same contactgroup table as contactgroupTableAdapter, but its
            ' update command also writes the three server id columns, so saving a row through this
            ' adapter overwrites them with the row's values.
            MyBase.New("contactgroup", "idcontactgroup", "linkidcontact", "linkidgroup", "serverContactGroupId", "ServerContactId", "ServerGroupId")
        End Sub
        
        Public Overridable Function GetData() As jalnerelds.contactgroup1DataTable
            ' A new table of every link on each call.
            Return Me.GetDataBy(Of jalnerelds.contactgroup1DataTable)(SelectLinks)
        End Function
        
        Public Overridable Function GetDataBylinkidcontact(ByVal linkidcontact As Global.System.Nullable(Of Integer)) As jalnerelds.contactgroup1DataTable
            ' A contact id with no value binds as NULL and matches no row, since = NULL is never
            ' true.
            Return Me.GetDataBy(Of jalnerelds.contactgroup1DataTable)(SelectLinks & " WHERE (linkidcontact = ?)", linkidcontact)
        End Function
        
        Public Overridable Function GetDataByServerContactGroup(ByVal ServerContactId As Global.System.Nullable(Of Integer), ByVal ServerGroupId As Global.System.Nullable(Of Integer)) As jalnerelds.contactgroup1DataTable
            ' Both server ids must match; if either has no value the query finds nothing.
            Return Me.GetDataBy(Of jalnerelds.contactgroup1DataTable)(SelectLinks & " WHERE (ServerContactId = ?) AND (ServerGroupId = ?)", ServerContactId, ServerGroupId)
        End Function
        
        Public Overloads Overridable Function Insert(ByVal linkidcontact As Global.System.Nullable(Of Integer), ByVal linkidgroup As Global.System.Nullable(Of Integer), ByVal serverContactGroupId As Global.System.Nullable(Of Integer), ByVal ServerContactId As Global.System.Nullable(Of Integer), ByVal ServerGroupId As Global.System.Nullable(Of Integer)) As Integer
            ' idcontactgroup is not among the inserted columns; any id with no value is stored as
            ' NULL.
            Return Me.ExecuteNonQuery("INSERT INTO contactgroup (linkidcontact, linkidgroup, serverContactGroupId, ServerContactId, ServerGroupId) VALUES (?, ?, ?, ?, ?)", linkidcontact, linkidgroup, serverContactGroupId, ServerContactId, ServerGroupId)
        End Function
        
        Public Overridable Function UpdateServerContactGroup(ByVal ServerContactId As Global.System.Nullable(Of Integer), ByVal ServerGroupId As Global.System.Nullable(Of Integer), ByVal idcontactgroup As Integer) As Integer
            ' Sets both server ids of one link, found by its local idcontactgroup, and leaves
            ' serverContactGroupId alone; returns 0 when no row has that id.
            Return Me.ExecuteNonQuery("UPDATE contactgroup SET ServerContactId = ?, ServerGroupId = ? WHERE (idcontactgroup = ?)", ServerContactId, ServerGroupId, idcontactgroup)
        End Function
        
        Public Overridable Function UpdateServerContactGroupId(ByVal serverContactGroupId As Global.System.Nullable(Of Integer), ByVal idcontactgroup As Integer) As Integer
            ' Sets only the link's own server id; returns the number of rows changed, 0 for an
            ' unknown idcontactgroup.
            Return Me.ExecuteNonQuery("UPDATE contactgroup SET serverContactGroupId = ? WHERE (idcontactgroup = ?)", serverContactGroupId, idcontactgroup)
        End Function
        
        Public Overridable Function DeletebyContact_group(ByVal linkidcontact As Global.System.Nullable(Of Integer), ByVal linkidgroup As Global.System.Nullable(Of Integer)) As Integer
            ' Removes every row for that contact and group pair, so duplicate pairs all go; with
            ' either id empty nothing is deleted.
            Return Me.ExecuteNonQuery("DELETE FROM contactgroup WHERE (linkidcontact = ?) AND (linkidgroup = ?)", linkidcontact, linkidgroup)
        End Function
    End Class
End Namespace
