' Wraps a MIRERA_ContactsTableAdapter so callers can read and insert contacts without touching the
' adapter directly. Reads come back as typed contact tables or as plain DataTables, and the
' inserts return the adapter's integer results. Update passes a server id and a mobile number to
' the adapter's UpdateServerID query. GetDataExistmobileNumber reduces a lookup to a yes or no
' answer. Every call goes through the Adapter property, which hands out a new adapter on each
' access.
Imports Microsoft.VisualBasic
Imports System.ComponentModel
Imports DLLClass.moursedsTableAdapters
Public Class mirera_contact
    ''' <summary>
    ''' This field is never assigned in the class, so Adapter always falls through to creating a new
    ''' adapter.
    ''' </summary>
    Dim _adapter As jalnerel.jalnereldsTableAdapters.MIRERA_ContactsTableAdapter
    Public ReadOnly Property Adapter() As jalnerel.jalnereldsTableAdapters.MIRERA_ContactsTableAdapter
        Get
            If _adapter Is Nothing Then
                Return New jalnerel.jalnereldsTableAdapters.MIRERA_ContactsTableAdapter
            Else
                Return _adapter
            End If
        End Get
    End Property
    <System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.[Select])> _
    Public Function getcontactbyId(ByVal idcontact As Integer) As mourseds.MIRERA_ContactsDataTable
        ' Rows come from the adapter's Getbyidcontact query for this one id.
        Return Adapter.Getbyidcontact(idcontact)

    End Function
    <System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.[Select])> _
    Public Function getcontact() As mourseds.MIRERA_ContactsDataTable
        ' Returns the adapter's GetData result with no filtering here.
        Return Adapter.GetData()
    End Function
    <System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.[Select])> _
    Public Function insertcontact(ByVal ContactFName As String, ByVal ContactMiddleName As String, ByVal ContactLName As String, ByVal ContactBirthday As String, ByVal ContactTitle As String, ByVal ContactNickName As String, ByVal ContactCompany As String, ByVal CantactDepartment As String, ByVal ContactJobTitle As Integer, ByVal ContactPhone As String, ByVal ContactMobile As String, ByVal ContactFax As String, ByVal ContactEmail As String, ByVal ContactArea As String, ByVal ContactCity As String, ByVal ContactPOBox As String, ByVal LinkCountry As Nullable(Of Integer), ByVal LinkUser As Nullable(Of Integer), ByVal LinkOperator As Nullable(Of Integer), ByVal IsCreator As Boolean) As Integer
        ' All twenty values are passed in parameter order. ContactJobTitle goes as an Integer and
        ' the three link ids as nullable integers, so a link without a value is passed on without
        ' one.
        Return Adapter.InsertContact(ContactFName, ContactMiddleName, ContactLName, ContactBirthday, ContactTitle, ContactNickName, ContactCompany, CantactDepartment, ContactJobTitle, ContactPhone, ContactMobile, ContactFax, ContactEmail, ContactArea, ContactCity, ContactPOBox, LinkCountry, LinkUser, LinkOperator, IsCreator)

    End Function
    <System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.[Insert])> _
    Public Function InsertContactWithServerId(ByVal ContactFName As String, ByVal ContactMiddleName As String, ByVal ContactLName As String, ByVal ContactTitle As String, ByVal ContactNickName As String, ByVal ContactCompany As String, ByVal CantactDepartment As String, ByVal ContactJobTitle As Integer, ByVal ContactPhone As String, ByVal ContactMobile As String, ByVal ContactFax As String, ByVal ContactEmail As String, ByVal ContactArea As String, ByVal ContactCity As String, ByVal ContactPOBox As String, ByVal LinkCountry As Nullable(Of Integer), ByVal ContactBirthday As String, ByVal ServerId As Nullable(Of Integer)) As Integer
        ' This insert takes ContactBirthday near the end, after LinkCountry, and adds ServerId.
        ' Unlike insertcontact, it has no user, operator or creator fields.
        Dim result As Integer = Adapter.InsertwithServerId(ContactFName, ContactMiddleName, ContactLName, ContactTitle, ContactNickName, ContactCompany, CantactDepartment, ContactJobTitle, ContactPhone, ContactMobile, ContactFax, ContactEmail, ContactArea, ContactCity, ContactPOBox, LinkCountry, ContactBirthday, ServerId)
        Return result
    End Function
    <System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.[Select])> _
    Public Function deletebycontactid(ByVal IdContact As Integer) As Integer

    End Function
    <System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.[Select])> _
    Public Function updatecontact(ByVal contactname As String, ByVal contactphonenumber As String, ByVal prefixcontact As String, ByVal linkidcountry As Integer, ByVal birthdaycontact As Date, ByVal idcontact As Integer) As Integer

    End Function

    <System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.[Select])> _
    Public Function GetDataNotInGroup() As mourseds.MIRERA_ContactsDataTable
        Return Adapter.GetDataNotInGroup()

    End Function

    <System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.[Select])> _
    Public Function GetDataServeridEmpty() As DataTable
        ' GetDataServeridEmpty and GetDataServeridNotEmpty return the untyped DataTable base type,
        ' so callers read columns by name or index.
        Return Adapter.GetDataServerIdEmpty
    End Function

    <System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.[Select])> _
    Public Function GetDataServeridNotEmpty() As DataTable
        Return Adapter.GetDataByServerIdNotEmpty
    End Function

    <System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Update)> _
    Public Function Update(ByVal serverid As Integer, ByVal contactmobile As String) As Integer
        ' serverid and contactmobile are handed to UpdateServerID as they are. The returned
        ' integer is whatever that query returns.
        Dim result As Integer = Adapter.UpdateServerID(serverid, contactmobile)
        Return result
    End Function
    Public Function GetDataExistmobileNumber(ByVal mobileNumber As String) As Boolean
        Dim datatable As New mourseds.MIRERA_ContactsDataTable
        datatable = Adapter.GetDataByExistMobileNumber(mobileNumber)
        ' Any row from GetDataByExistMobileNumber counts as a match. A mobile number stored more
        ' than once still gives True, and no rows gives False.
        If datatable.Rows.Count > 0 Then
            Return True
        Else
            Return False
        End If
    End Function

End Class
