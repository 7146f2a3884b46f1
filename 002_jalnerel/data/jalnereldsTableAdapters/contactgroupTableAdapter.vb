Option Strict Off
Option Explicit On

Namespace jalnereldsTableAdapters
    
    '''<summary>
    '''Which contact is in which group (table contactgroup). serverContactGroupId, the link's id on the server (0 until synchronised), is selected by the queries that name it and added to the table.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class contactgroupTableAdapter
        Inherits SqliteTableAdapter
        
        ''' <summary>
        ''' Used by the plain lookups, whose rows leave serverContactGroupId unset.
        ''' </summary>
        Private Const SelectLinks As String = "SELECT idcontactgroup, linkidcontact, linkidgroup FROM contactgroup"
        
        ''' <summary>
        ''' Used only by the two queries that filter on the server id.
        ''' </summary>
        Private Const SelectLinksWithServerId As String = "SELECT idcontactgroup, linkidcontact, linkidgroup, serverContactGroupId FROM contactgroup"
        
        Public Sub New()
            ' Update writes only linkidcontact and linkidgroup, found by idcontactgroup, so the
            ' server id columns of a saved row are never changed through this adapter.
            MyBase.New("contactgroup", "idcontactgroup", "linkidcontact", "linkidgroup")
        End Sub
        
        Public Overridable Function Getcontactgroup(ByVal linkidgroup As Global.System.Nullable(Of Integer)) As jalnerelds.contactgroupDataTable
            ' All links of one group; an empty argument binds as NULL and returns no rows.
            Return Me.GetDataBy(Of jalnerelds.contactgroupDataTable)(SelectLinks & " WHERE (linkidgroup = ?)", linkidgroup)
        End Function
        
        Public Overridable Function Getbyidcontact(ByVal linkidcontact As Global.System.Nullable(Of Integer)) As jalnerelds.contactgroupDataTable
            ' All links of one contact, empty when the id has no value.
            Return Me.GetDataBy(Of jalnerelds.contactgroupDataTable)(SelectLinks & " WHERE (linkidcontact = ?)", linkidcontact)
        End Function
        
        Public Overridable Function GetDataByGroupContact(ByVal linkidcontact As Global.System.Nullable(Of Integer), ByVal linkidgroup As Global.System.Nullable(Of Integer)) As jalnerelds.contactgroupDataTable
            ' Both ids must match; more than one row comes back if the pair was stored more than
            ' once.
            Return Me.GetDataBy(Of jalnerelds.contactgroupDataTable)(SelectLinks & " WHERE (linkidcontact = ?) AND (linkidgroup = ?)", linkidcontact, linkidgroup)
        End Function
        
        '''<summary>The group's links that are on the server.</summary>
        Public Overridable Function GetDataBygroupidWithServerId(ByVal linkidgroup As Global.System.Nullable(Of Integer)) As jalnerelds.contactgroupDataTable
            ' The > 0 test drops both unsynchronised links and those whose serverContactGroupId is
            ' NULL, since NULL > 0 is not true.
            Return Me.GetDataBy(Of jalnerelds.contactgroupDataTable)(SelectLinksWithServerId & " WHERE (linkidgroup = ?) AND (serverContactGroupId > 0)", linkidgroup)
        End Function
        
        '''<summary>The contact's links that are on the server.</summary>
        Public Overridable Function GetDataBycontactIdwithServerID(ByVal linkidcontact As Global.System.Nullable(Of Integer)) As jalnerelds.contactgroupDataTable
            ' As with the group query, a NULL or 0 serverContactGroupId leaves the link out.
            Return Me.GetDataBy(Of jalnerelds.contactgroupDataTable)(SelectLinksWithServerId & " WHERE (linkidcontact = ?) AND (serverContactGroupId > 0)", linkidcontact)
        End Function
        
        Public Overridable Function Insertcontactgroup(ByVal linkidcontact As Global.System.Nullable(Of Integer), ByVal linkidgroup As Global.System.Nullable(Of Integer)) As Integer
            ' Only the two local ids are written, so the server id columns take the table's
            ' defaults; nothing here checks whether the pair already exists.
            Return Me.ExecuteNonQuery("INSERT INTO contactgroup (linkidcontact, linkidgroup) VALUES (?, ?)", linkidcontact, linkidgroup)
        End Function
        
        Public Overridable Function Deletecontactgroup(ByVal linkidcontact As Global.System.Nullable(Of Integer)) As Integer
            ' Removes all of the contact's links, whatever their group; returns the number of rows
            ' deleted.
            Return Me.ExecuteNonQuery("DELETE FROM contactgroup WHERE (linkidcontact = ?)", linkidcontact)
        End Function
        
        Public Overridable Function DeleteByGroup(ByVal linkidgroup As Global.System.Nullable(Of Integer)) As Integer
            ' Removes every link of the group; an empty id deletes nothing.
            Return Me.ExecuteNonQuery("DELETE FROM contactgroup WHERE (linkidgroup = ?)", linkidgroup)
        End Function
        
        Public Overridable Function DeleteQuery(ByVal linkidcontact As Global.System.Nullable(Of Integer), ByVal linkidgroup As Global.System.Nullable(Of Integer)) As Integer
            ' Removes only the links of this exact contact and group pair, returning how many rows
            ' went.
            Return Me.ExecuteNonQuery("DELETE FROM contactgroup WHERE (linkidcontact = ?) AND (linkidgroup = ?)", linkidcontact, linkidgroup)
        End Function
    End Class
End Namespace
