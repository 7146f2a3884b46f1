' Maintains the links between contacts and groups through the generated contact-group table
' adapter. It lists the links for a group or for a contact, adds a link, removes a contact's
' links, and tests whether a given contact-group pair already exists. Only the pair test does any
' work beyond forwarding: it turns the adapter's result table into a Boolean.
Imports Microsoft.VisualBasic
Imports System
Imports System.Data
Imports System.Data.SqlClient
Imports System.ComponentModel
Imports jalnerel.jalnereldsTableAdapters
Public Class mirera_contactgroup
	Private _adapter As contactgroupTableAdapter
    Public ReadOnly Property Adapter() As contactgroupTableAdapter
        Get
            ' _adapter is never set, so each Adapter read yields a new adapter.
            If (_adapter Is Nothing) Then
                Return New contactgroupTableAdapter()
            Else
                Return _adapter
            End If
        End Get
    End Property
    'Get contact groups
    <System.ComponentModel.DataObjectMethodAttribute(ComponentModel.DataObjectMethodType.Select, False)> _
    Public Function getcontactgroup(ByVal linkidgroup As Integer) As jalnerelds.contactgroupDataTable
        Return Adapter.Getcontactgroup(linkidgroup)
    End Function
    <System.ComponentModel.DataObjectMethodAttribute(ComponentModel.DataObjectMethodType.Select, False)> _
    Public Function insertcontactgroup(ByVal linkidcontact As Integer, ByVal linkidgroup As Integer) As Integer
        Return Adapter.Insertcontactgroup(linkidcontact, linkidgroup)
    End Function

    <System.ComponentModel.DataObjectMethodAttribute(ComponentModel.DataObjectMethodType.Select, False)> _
    Public Function getbyidcontact(ByVal linkidcontact As Integer) As jalnerelds.contactgroupDataTable
        Return Adapter.Getbyidcontact(linkidcontact)
    End Function

    <System.ComponentModel.DataObjectMethodAttribute(ComponentModel.DataObjectMethodType.Select, False)> _
    Public Function deletecontactgroup(ByVal linkidcontact As Integer) As Integer
        ' Keyed by contact id alone, with no group given.
        Return Adapter.Deletecontactgroup(linkidcontact)
    End Function

    <System.ComponentModel.DataObjectMethodAttribute(ComponentModel.DataObjectMethodType.Select, False)> _
    Public Function GetDataByGroupContact(ByVal contactid As Integer, ByVal groupid As Integer) As Boolean


        Dim dtContact As New jalnerelds.contactgroupDataTable
        dtContact = Adapter.GetDataByGroupContact(contactid, groupid)
        ' Returns True when the adapter gives back at least one row for the pair, for example
        ' contact 5 already in group 2. The table created two lines above is replaced by this
        ' result.
        If dtContact.Rows.Count > 0 Then
            Return True
        Else
            Return False
        End If
    End Function

End Class
