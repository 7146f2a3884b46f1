Option Strict Off
Option Explicit On

Namespace jalnereldsTableAdapters
    
    '''<summary>
    '''The server's contact-group links as the last synchronisation brought them (table ServerContactGroupContactSync); all three ids are the server's.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ServerContactGroupContactSyncTableAdapter
        Inherits SqliteTableAdapter
        
        ''' <summary>
        ''' Used by GetData, in the same column order as the constructor's list.
        ''' </summary>
        Private Const SelectLinks As String = "SELECT ContactGroupContactID, LinkContactGroup, LinkContact FROM ServerContactGroupContactSync"
        
        Public Sub New()
            ' With no key column the base class builds only an insert command, so Update can add
            ' rows here but has no command to change or delete them; ContactGroupContactID is
            ' written like any other column.
            MyBase.New("ServerContactGroupContactSync", Nothing, "ContactGroupContactID", "LinkContactGroup", "LinkContact")
        End Sub
        
        Public Overridable Function GetData() As jalnerelds.ServerContactGroupContactSyncDataTable
            ' A new table holding every stored link, built on each call.
            Return Me.GetDataBy(Of jalnerelds.ServerContactGroupContactSyncDataTable)(SelectLinks)
        End Function
        
        '''<summary>The server's link of a local contact and a local group, found through their server ids.</summary>
        Public Overridable Function GetDataBContactAndGroup(ByVal contactId As Integer, ByVal groupId As Integer) As jalnerelds.ServerContactGroupContactSyncDataTable
            ' Both arguments are local ids, each mapped to its server id through the ServerId
            ' column of MIRERA_Contacts and grouptable. If the contact or the group has no
            ' ServerId, or the sync table holds no link for that pair, the result is empty.
            Return Me.GetDataBy(Of jalnerelds.ServerContactGroupContactSyncDataTable)("SELECT s.ContactGroupContactID, s.LinkContactGroup, s.LinkContact FROM ServerContactGroupContactSync s INNER JOIN MIRERA_Contacts c ON s.LinkContact = c.ServerId INNER JOIN grouptable g ON s.LinkContactGroup = g.ServerId WHERE (c.ContactID = ?) AND (g.idgroup = ?)", contactId, groupId)
        End Function
        
        Public Overloads Overridable Function Insert(ByVal ContactGroupContactID As Global.System.Nullable(Of Integer), ByVal LinkContactGroup As Global.System.Nullable(Of Integer), ByVal LinkContact As Global.System.Nullable(Of Integer)) As Integer
            ' All three ids come from the caller; a Nullable with no value is stored as NULL.
            Return Me.ExecuteNonQuery("INSERT INTO ServerContactGroupContactSync (ContactGroupContactID, LinkContactGroup, LinkContact) VALUES (?, ?, ?)", ContactGroupContactID, LinkContactGroup, LinkContact)
        End Function
        
        Public Overridable Function DeleteALL() As Integer
            ' Empties the whole table and returns the number of rows removed.
            Return Me.ExecuteNonQuery("DELETE FROM ServerContactGroupContactSync")
        End Function
    End Class
End Namespace
