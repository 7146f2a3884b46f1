' Manages groups through the generated group table adapter: listing, adding, renaming, deleting
' and looking up by id. A parallel set of methods works by server id: it inserts with a server id,
' renames by server id, and separates groups that have a server id from those that do not. Each
' method forwards to the adapter and returns its result. Nothing is cached, because the Adapter
' property builds a new adapter on every read.
Imports Microsoft.VisualBasic
Imports System
Imports System.Data
Imports System.Data.SqlClient
Imports System.ComponentModel
Imports jalnerel.jalnereldsTableAdapters
Public Class mirera_group

    Private _adapter As grouptableTableAdapter
    Public ReadOnly Property Adapter() As grouptableTableAdapter
        Get
            ' The field is never assigned, so this Nothing branch is taken on every read.
            If (_adapter Is Nothing) Then
                Return New grouptableTableAdapter()
            Else
                Return _adapter
            End If
        End Get
    End Property
    ' Get All Groups
    <System.ComponentModel.DataObjectMethodAttribute(ComponentModel.DataObjectMethodType.Select, False)> _
    Public Function getgroupsname() As jalnerelds.grouptableDataTable
        Return Adapter.Getgroups()
    End Function
    ' Insert New Group
    <System.ComponentModel.DataObjectMethodAttribute(ComponentModel.DataObjectMethodType.Select, False)> _
    Public Function addgroup(ByVal groupname As String) As Integer
        Return Adapter.Addgroup(groupname)
    End Function
    'Update the Group
    <System.ComponentModel.DataObjectMethodAttribute(ComponentModel.DataObjectMethodType.Select, False)> _
    Public Function updategroupname(ByVal groupname As String, ByVal groupid As Integer) As Integer
        ' Renames by local group id, whereas updategroupnameWithServerId matches on the server id
        ' instead.
        Return Adapter.Updategroupname(groupname, groupid)
    End Function


    <System.ComponentModel.DataObjectMethodAttribute(ComponentModel.DataObjectMethodType.Select, False)> _
    Public Function updategroupnameWithServerId(ByVal groupname As String, ByVal Serverid As String) As Integer

        ' The argument order is swapped relative to this method's parameters: the adapter takes
        ' the server id first and the name second. Serverid is a String here, while contact server
        ' ids in this project are Integer?.
        Return Adapter.UpdateByServerId(Serverid, groupname)

    End Function
    'Delete Group
    <System.ComponentModel.DataObjectMethodAttribute(ComponentModel.DataObjectMethodType.Select, False)> _
    Public Function deleltegroup(ByVal GroupId As Integer) As Integer
        Return Adapter.Deletegroup(GroupId)
    End Function
    'Get Max Id Group
    <System.ComponentModel.DataObjectMethodAttribute(ComponentModel.DataObjectMethodType.Select, False)> _
    Public Function getMaxId() As Integer
        Return Adapter.GetMaxId()
    End Function
    'Get Data is not Inserted In Server Table Where Server Id is Null 
    <System.ComponentModel.DataObjectMethodAttribute(ComponentModel.DataObjectMethodType.Select, False)> _
    Public Function GetDataNoneServerId() As jalnerelds.grouptableDataTable

        Return Adapter.GetDataByNotServerId()


    End Function

    ''' <summary>
    ''' Counterpart of GetDataNoneServerId that returns groups which already have a server id.
    ''' </summary>
    <System.ComponentModel.DataObjectMethodAttribute(ComponentModel.DataObjectMethodType.Select, False)> _
    Public Function GetDataNotNoneServerId() As jalnerelds.grouptableDataTable

        Return Adapter.GetDataByNotNoneServerId()


    End Function

    'Insert Using ServerId 
    <System.ComponentModel.DataObjectMethodAttribute(ComponentModel.DataObjectMethodType.Insert, False)> _
    Public Function InsertWithServerId(ByVal groupname As String, ByVal serverid As String) As Integer

        ' groupname comes before serverid here, the reverse of the UpdateByServerId call above.
        Return Adapter.InsertWithServerId(groupname, serverid)

    End Function


    ' Get By GroupId

    <System.ComponentModel.DataObjectMethodAttribute(ComponentModel.DataObjectMethodType.Select, False)> _
    Public Function GetDataByid(ByVal groupid As Integer) As jalnerelds.grouptableDataTable

        Return Adapter.GetDataBygroupId(groupid)

    End Function

End Class
