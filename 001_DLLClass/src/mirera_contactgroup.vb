' Manages the links between contacts and groups through a contactgroupTableAdapter. It fetches
' links by group or by contact, adds or deletes links, and checks whether a contact is already
' linked to a group. Each method gets its own adapter from the Adapter property.
Imports Microsoft.VisualBasic
Imports DLLClass.moursedsTableAdapters
Public Class mirera_contactgroup

    ''' <summary>
    ''' This field is left unassigned, so each Adapter access builds a new adapter and no state is
    ''' shared between calls.
    ''' </summary>
    Dim _adapter As jalnerel.jalnereldsTableAdapters.contactgroupTableAdapter
    Public ReadOnly Property Adapter() As jalnerel.jalnereldsTableAdapters.contactgroupTableAdapter
        Get
            If _adapter Is Nothing Then
                Return New jalnerel.jalnereldsTableAdapters.contactgroupTableAdapter
            Else
                Return _adapter
            End If
        End Get
    End Property
    <System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.[Select])> _
    Public Function getcontactgroup(ByVal linkidgroup As Integer) As mourseds.contactgroupDataTable
        Dim result = Adapter.Getcontactgroup(linkidgroup)
        Return result
    End Function
    <System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.[Select])> _
    Public Function insertcontactgroup(ByVal linkidcontact As Integer, ByVal linkidgroup As Integer) As Integer
        Dim result = Adapter.Insertcontactgroup(linkidcontact, linkidgroup)
        Return result
    End Function
    <System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.[Select])> _
    Public Function getbyidcontact(ByVal linkidcontact As Integer) As mourseds.contactgroupDataTable
        Dim result = Adapter.Getbyidcontact(linkidcontact)
        Return result
    End Function
    <System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.[Select])> _
    Public Function deletecontactgroup(ByVal linkidcontact As Integer) As Integer
        ' The Integer id is converted to Nullable(Of Integer) to match the parameter
        ' Deletecontactgroup takes. The result comes straight from the adapter.
        Dim result = Adapter.Deletecontactgroup(CType(linkidcontact, Global.System.Nullable(Of Integer)))
        Return result
    End Function

    <System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.[Select])> _
    Public Function GetDataByGroupContact(ByVal contactid As Integer, ByVal groupid As Integer) As Boolean
        Dim datatable As New mourseds.contactgroupDataTable
        datatable = Adapter.GetDataByGroupContact(contactid, groupid)
        ' Returns True for one or more matching rows, so a contact and group pair stored twice
        ' still reads as present.
        If datatable.Rows.Count > 0 Then
            Return True
        Else
            Return False
        End If
    End Function
End Class
