Option Strict Off
Option Explicit On

Namespace jalnereldsTableAdapters
    
    '''<summary>
    '''The server's groups as the last synchronisation brought them (table ServerContactGroupSync), ServerContactGroupID being the group's id on the server.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ServerContactGroupSyncTableAdapter
        Inherits SqliteTableAdapter
        
        ''' <summary>
        ''' Shared by both queries of this adapter, which only append a WHERE clause to it.
        ''' </summary>
        Private Const SelectGroups As String = "SELECT ServerContactGroupID, ContactGroupName, ContactGroupDescription FROM ServerContactGroupSync"
        
        Public Sub New()
            ' No key column, so Update can only insert rows of this table.
            MyBase.New("ServerContactGroupSync", Nothing, "ServerContactGroupID", "ContactGroupName", "ContactGroupDescription")
        End Sub
        
        '''<summary>Server groups that a local group already stands for.</summary>
        Public Overridable Function GetDataByExist() As jalnerelds.ServerContactGroupSyncDataTable
            ' A server group whose id appears as some grouptable ServerId; rows with a NULL
            ' ServerId match nothing, so they need no filter here.
            Return Me.GetDataBy(Of jalnerelds.ServerContactGroupSyncDataTable)(SelectGroups & " WHERE ServerContactGroupID IN (SELECT ServerId FROM grouptable)")
        End Function
        
        '''<summary>Server groups that no local group stands for yet.</summary>
        Public Overridable Function GetDataByNotExist() As jalnerelds.ServerContactGroupSyncDataTable
            ' The IS NOT NULL filter is needed: a single NULL in the subquery makes NOT IN unknown
            ' for every row. With server ids 5 and 7 and local ServerIds {5, NULL}, the filter
            ' lets 7 through; without it no row would come back.
            Return Me.GetDataBy(Of jalnerelds.ServerContactGroupSyncDataTable)(SelectGroups & " WHERE ServerContactGroupID NOT IN (SELECT ServerId FROM grouptable WHERE ServerId IS NOT NULL)")
        End Function
        
        Public Overloads Overridable Function Insert(ByVal ServerContactGroupID As Global.System.Nullable(Of Integer), ByVal ContactGroupName As String, ByVal ContactGroupDescription As String) As Integer
            ' ServerContactGroupID is given by the caller, not by the database.
            Return Me.ExecuteNonQuery("INSERT INTO ServerContactGroupSync (ServerContactGroupID, ContactGroupName, ContactGroupDescription) VALUES (?, ?, ?)", ServerContactGroupID, ContactGroupName, ContactGroupDescription)
        End Function
        
        Public Overridable Function DeleteALL() As Integer
            ' Removes every row and returns how many there were.
            Return Me.ExecuteNonQuery("DELETE FROM ServerContactGroupSync")
        End Function
    End Class
End Namespace
