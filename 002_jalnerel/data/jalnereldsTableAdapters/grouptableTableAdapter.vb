Option Strict Off
Option Explicit On

Namespace jalnereldsTableAdapters
    
    '''<summary>
    '''Groups of contacts (table grouptable). Its ServerId, the group's id on the server (0 until synchronised), is not a column of the typed table: the queries that select it add it.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class grouptableTableAdapter
        Inherits SqliteTableAdapter
        
        ''' <summary>
        ''' This list leaves out ServerId, so it matches the typed table's columns.
        ''' </summary>
        Private Const SelectGroups As String = "SELECT idgroup, groupname FROM grouptable"
        
        ''' <summary>
        ''' ServerId is added to the result, and callers read it by column name, as in
        ''' Item("serverid").
        ''' </summary>
        Private Const SelectGroupsWithServerId As String = "SELECT idgroup, groupname, ServerId FROM grouptable"
        
        Public Sub New()
            MyBase.New("grouptable", "idgroup", "groupname")
        End Sub
        
        Public Overloads Overridable Function Fill(ByVal dataTable As jalnerelds.grouptableDataTable) As Integer
            Return Me.FillBy(dataTable, SelectGroups)
        End Function
        
        Public Overridable Function Getgroups() As jalnerelds.grouptableDataTable
            Return Me.GetDataBy(Of jalnerelds.grouptableDataTable)(SelectGroups)
        End Function
        
        Public Overridable Function GetDataByAllData() As jalnerelds.grouptableDataTable
            Return Me.GetDataBy(Of jalnerelds.grouptableDataTable)(SelectGroupsWithServerId)
        End Function
        
        Public Overridable Function GetDataBygroupId(ByVal idgroup As Integer) As jalnerelds.grouptableDataTable
            ' This runs the same query as GetDataBygroupidWithServerId, so both return ServerId.
            Return Me.GetDataBy(Of jalnerelds.grouptableDataTable)(SelectGroupsWithServerId & " WHERE (idgroup = ?)", idgroup)
        End Function
        
        Public Overridable Function GetDataBygroupidWithServerId(ByVal idgroup As Integer) As jalnerelds.grouptableDataTable
            Return Me.GetDataBy(Of jalnerelds.grouptableDataTable)(SelectGroupsWithServerId & " WHERE (idgroup = ?)", idgroup)
        End Function
        
        Public Overridable Function GetDataByServerId(ByVal ServerId As Global.System.Nullable(Of Integer)) As jalnerelds.grouptableDataTable
            ' The server id fills the placeholder, which finds the local copy of a group known by
            ' its server id.
            Return Me.GetDataBy(Of jalnerelds.grouptableDataTable)(SelectGroupsWithServerId & " WHERE (ServerId = ?)", ServerId)
        End Function
        
        '''<summary>Groups not yet on the server.</summary>
        Public Overridable Function GetDataByNotServerId() As jalnerelds.grouptableDataTable
            ' Pending means ServerId is NULL or 0. A negative ServerId is caught neither here nor
            ' by GetDataByNotNoneServerId, because that query needs ServerId > 0.
            Return Me.GetDataBy(Of jalnerelds.grouptableDataTable)(SelectGroups & " WHERE (ServerId IS NULL OR ServerId = 0)")
        End Function
        
        Public Overridable Function GetDataByNotNoneServerId() As jalnerelds.grouptableDataTable
            ' Groups that are already synchronised are those with any positive ServerId, and their
            ' ServerId is included in the result.
            Return Me.GetDataBy(Of jalnerelds.grouptableDataTable)(SelectGroupsWithServerId & " WHERE (ServerId > 0)")
        End Function
        
        Public Overridable Function GetMaxId() As Global.System.Nullable(Of Integer)
            ' MAX over an empty table yields NULL, which is why the result is nullable.
            Return Me.ExecuteScalar("SELECT MAX(idgroup) FROM grouptable")
        End Function
        
        Public Overridable Function Addgroup(ByVal groupname As String) As Integer
            ' idgroup is left for the database to assign, and ServerId is not given, so it takes
            ' the column's default.
            Return Me.ExecuteNonQuery("INSERT INTO grouptable (groupname) VALUES (?)", groupname)
        End Function
        
        Public Overridable Function InsertWithServerId(ByVal groupname As String, ByVal ServerId As Global.System.Nullable(Of Integer)) As Integer
            ' The server id is stored in the same insert, so when it is positive the row is never
            ' listed by GetDataByNotServerId.
            Return Me.ExecuteNonQuery("INSERT INTO grouptable (groupname, ServerId) VALUES (?, ?)", groupname, ServerId)
        End Function
        
        Public Overridable Function Updategroupname(ByVal groupname As String, ByVal idgroup As Integer) As Integer
            Return Me.ExecuteNonQuery("UPDATE grouptable SET groupname = ? WHERE (idgroup = ?)", groupname, idgroup)
        End Function
        
        '''<summary>The local group of that name takes the server's id.</summary>
        Public Overridable Function UpdateByServerId(ByVal ServerId As Global.System.Nullable(Of Integer), ByVal groupname As String) As Integer
            ' The match is by name, so every local group that shares this name receives the same
            ' ServerId.
            Return Me.ExecuteNonQuery("UPDATE grouptable SET ServerId = ? WHERE (groupname = ?)", ServerId, groupname)
        End Function
        
        Public Overridable Function Deletegroup(ByVal idgroup As Integer) As Integer
            ' Only the group row is removed. Links in contactgroup go through their own adapter,
            ' as ButtonDelete_Click does with DeleteByGroup before deleting the group.
            Return Me.ExecuteNonQuery("DELETE FROM grouptable WHERE (idgroup = ?)", idgroup)
        End Function
        
        Public Overridable Function DeleteByID(ByVal idgroup As Integer) As Integer
            ' This runs the same statement as Deletegroup.
            Return Me.ExecuteNonQuery("DELETE FROM grouptable WHERE (idgroup = ?)", idgroup)
        End Function
    End Class
End Namespace
