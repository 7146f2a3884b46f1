Imports Microsoft.VisualBasic

Imports DLLClass.moursedsTableAdapters
''' <summary>
''' Wraps the groups table adapter. Group server ids are strings here, while contact server ids are
''' integers.
''' </summary>
Public Class mirera_group
    Dim _adapter As jalnerel.jalnereldsTableAdapters.grouptableTableAdapter

    ''' <summary>
    ''' _adapter is never assigned, so every call gets a new adapter.
    ''' </summary>
    Public ReadOnly Property Adapter() As jalnerel.jalnereldsTableAdapters.grouptableTableAdapter

        Get
            If _adapter Is Nothing Then

                ' The new adapter is returned without being stored, so each method below runs on
                ' its own instance and nothing one call sets on an adapter carries to the next.
                Return New jalnerel.jalnereldsTableAdapters.grouptableTableAdapter

            Else

                Return _adapter

            End If
        End Get
    End Property
    <System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.[Select])> _
    Public Function getgroupsname() As mourseds.grouptableDataTable
        ' Passes the adapter's Getgroups table straight through, with no filtering or sorting
        ' here.
        Return Adapter.Getgroups()

    End Function
    <System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.[Select])> _
    Public Function addgroup(ByVal groupname As String) As Integer
        Return Adapter.Addgroup(groupname)
    End Function
    <System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.[Select])> _
    Public Function updategroupname(ByVal groupname As String, ByVal groupid As Integer) As Integer
        ' Name first, then the integer local id, in the same order as this method's parameters.
        Return Adapter.Updategroupname(groupname, groupid)

    End Function
    <System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.[Select])> _
    Public Function updategroupnameWithServerId(ByVal groupname As String, ByVal Serverid As String) As Integer
        ' UpdateByServerId takes the server id first and the name second, the reverse of this
        ' method's parameters; swapping them would match on the name and write the id as the group
        ' name.
        Dim result = Adapter.UpdateByServerId(Serverid, groupname)
        Return result
    End Function
    <System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.[Select])> _
    Public Function deleltegroup(ByVal GroupId As Integer) As Integer
        ' Deletes by the integer local id, not by the string server id used elsewhere in this
        ' class.
        Return Adapter.Deletegroup(GroupId)
    End Function
    <System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.[Select])> _
    Public Function getMaxId() As Integer
        Return Adapter.GetMaxId
    End Function
    <System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.[Select])> _
    Public Function GetDataNoneServerId() As mourseds.grouptableDataTable
        ' Calls GetDataByNotServerId, while GetDataNotNoneServerId below calls
        ' GetDataByNotNoneServerId; the two methods differ only in which adapter query they run.
        Return Adapter.GetDataByNotServerId
    End Function
    <System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.[Select])> _
    Public Function GetDataNotNoneServerId() As mourseds.grouptableDataTable
        Return Adapter.GetDataByNotNoneServerId
    End Function
    ''' <summary>
    ''' Stores a group copied from the server together with its string server id, and returns the
    ''' adapter's result.
    ''' </summary>
    <System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.[Insert])> _
    Public Function InsertWithServerId(ByVal groupname As String, ByVal serverid As String) As Integer
        ' Here the adapter takes the name before the server id, the same order as the parameters,
        ' unlike UpdateByServerId.
        Dim result As Integer = Adapter.InsertWithServerId(groupname, serverid)
        Return result
    End Function
    <System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.[Select])> _
    Public Function GetDataByid(ByVal groupid As Integer) As mourseds.grouptableDataTable
        ' Looks up by the integer group id, so a caller holding only a string server id cannot use
        ' this query.
        Return Adapter.GetDataBygroupId(groupid)
    End Function
End Class
