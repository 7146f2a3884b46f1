' Wraps the generated contacts table adapter. It reads contacts by id, all contacts, contacts not
' in any group, and contacts with or without a server id. It inserts contacts with or without a
' server id, sets a server id by mobile number, and checks whether a mobile number already exists.
' Calls pass through the Adapter property, which builds a new adapter on each read, so no
' connection or table state is shared between calls. Most methods return the adapter result
' unchanged; the server-id insert trims some inputs and the existence check turns a result table
' into a Boolean.
Imports Microsoft.VisualBasic
Imports System
Imports System.Data
Imports System.Data.SqlClient
Imports System.ComponentModel
Imports jalnerel.jalnereldsTableAdapters
Public Class mirera_contact
	Private _adapter As MIRERA_ContactsTableAdapter
    Public ReadOnly Property Adapter() As MIRERA_ContactsTableAdapter
        Get
            ' _adapter is never assigned in this class, so this branch runs on every read and each
            ' call gets its own adapter.
            If (_adapter Is Nothing) Then
                Return New MIRERA_ContactsTableAdapter()
            Else
                Return _adapter
            End If
        End Get
    End Property
    <System.ComponentModel.DataObjectMethodAttribute(ComponentModel.DataObjectMethodType.Select, False)> _
    Public Function getcontactbyId(ByVal idcontact As Integer) As jalnerelds.MIRERA_ContactsDataTable
        Return Adapter.Getbyidcontact(idcontact)
    End Function
    <System.ComponentModel.DataObjectMethodAttribute(ComponentModel.DataObjectMethodType.Select, False)> _
    Public Function getcontact() As jalnerelds.MIRERA_ContactsDataTable
        Return Adapter.GetData()
    End Function
    'Get Max Id
    <System.ComponentModel.DataObjectMethodAttribute(ComponentModel.DataObjectMethodType.Select, False)> _
    Public Function getMaxId() As Integer
        Return Adapter.GetMaxId()
    End Function
    ' Insert Contact 
    <System.ComponentModel.DataObjectMethodAttribute(ComponentModel.DataObjectMethodType.Select, False)> _
    Public Function insertcontact _
        (ByVal ContactFName As String, ByVal ContactMiddleName As String, ByVal ContactLName As String, ByVal ContactBirthday As String, ByVal ContactTitle As String, ByVal ContactNickName As String, _
         ByVal ContactCompany As String, ByVal CantactDepartment As String, ByVal ContactJobTitle As Integer, ByVal ContactPhone As String, ByVal ContactMobile As String, ByVal ContactFax As String, _
         ByVal ContactEmail As String, ByVal ContactArea As String, ByVal ContactCity As String, ByVal ContactPOBox As String, ByVal LinkCountry As Integer?, ByVal LinkUser As Integer?, ByVal LinkOperator As Integer?, ByVal IsCreator As Boolean _
         ) As Integer
        ' Arguments go to the adapter in exactly the declared order, so adding or moving a
        ' parameter means changing both lists together.
        Return Adapter.InsertContact(ContactFName, ContactMiddleName, ContactLName, ContactBirthday, ContactTitle, ContactNickName, _
         ContactCompany, CantactDepartment, ContactJobTitle, ContactPhone, ContactMobile, ContactFax, _
         ContactEmail, ContactArea, ContactCity, ContactPOBox, LinkCountry, LinkUser, LinkOperator, IsCreator)
    End Function

    <System.ComponentModel.DataObjectMethodAttribute(ComponentModel.DataObjectMethodType.Insert, False)> _
    Public Function InsertContactWithServerId(ByVal ContactFName As String, ByVal ContactMiddleName As String, ByVal ContactLName As String, ByVal ContactTitle As String, ByVal ContactNickName As String, _
         ByVal ContactCompany As String, ByVal CantactDepartment As String, ByVal ContactJobTitle As Integer, ByVal ContactPhone As String, ByVal ContactMobile As String, ByVal ContactFax As String, _
         ByVal ContactEmail As String, ByVal ContactArea As String, ByVal ContactCity As String, ByVal ContactPOBox As String, ByVal LinkCountry As Integer?, ByVal ContactBirthday As String, ByVal ServerId As Integer?) As Integer

        ' First, middle and last name plus phone, mobile and fax are trimmed before storing, while
        ' the other strings are passed as given. Because Trim is called on those six, passing
        ' Nothing for any of them raises a NullReferenceException. ContactBirthday also moves
        ' here, to sit after LinkCountry in the adapter call.
        Dim Id As Integer = Adapter.InsertwithServerId(ContactFName.Trim, ContactMiddleName.Trim, ContactLName.Trim, ContactTitle, ContactNickName, ContactCompany, CantactDepartment, ContactJobTitle, _
                                                       ContactPhone.Trim, ContactMobile.Trim, ContactFax.Trim, ContactEmail, ContactArea, ContactCity, ContactPOBox, LinkCountry, _
                                                       ContactBirthday, ServerId)
        Return Id


    End Function
    'delete 
    <System.ComponentModel.DataObjectMethodAttribute(ComponentModel.DataObjectMethodType.Select, False)> _
    Public Function deletebycontactid(ByVal IdContact As Integer) As Integer

    End Function
    ' Update 
    <System.ComponentModel.DataObjectMethodAttribute(ComponentModel.DataObjectMethodType.Select, False)> _
    Public Function updatecontact _
        (ByVal contactname As String, ByVal contactphonenumber As String, ByVal prefixcontact As String, ByVal linkidcountry As Integer, ByVal birthdaycontact As DateTime, ByVal idcontact As Integer) As Integer

    End Function
    'Get contact than Not in group
    <System.ComponentModel.DataObjectMethodAttribute(ComponentModel.DataObjectMethodType.Select, False)> _
    Public Function GetDataNotInGroup() As jalnerelds.MIRERA_ContactsDataTable

        Return Adapter.GetDataNotInGroup()

    End Function
    ' Get Data Server Id Empty 
    <System.ComponentModel.DataObjectMethodAttribute(ComponentModel.DataObjectMethodType.Select, False)> _
    Public Function GetDataServeridEmpty() As DataTable

        ' Declared as a plain DataTable, so callers see no typed columns without casting.
        Return Adapter.GetDataServerIdEmpty()

    End Function

    <System.ComponentModel.DataObjectMethodAttribute(ComponentModel.DataObjectMethodType.Select, False)> _
    Public Function GetDataServeridNotEmpty() As DataTable

        Return Adapter.GetDataByServerIdNotEmpty()

    End Function
    'Update Server ID 
    <System.ComponentModel.DataObjectMethodAttribute(ComponentModel.DataObjectMethodType.Update, False)> _
    Public Function Update(ByVal serverid As Integer, ByVal contactmobile As String) As Integer

        ' Matches on the contact's mobile number rather than its id; the server id is passed first
        ' and the mobile second.
        Return Adapter.UpdateServerID(serverid, contactmobile)

    End Function
    'Check if mobile Number Exist in Data 
    Public Function GetDataExistmobileNumber(ByVal mobileNumber As String) As Boolean
        Dim dtContact As New jalnerelds.MIRERA_ContactsDataTable
        dtContact = Adapter.GetDataByExistMobileNumber(mobileNumber)
        ' The empty table created above is replaced by the adapter's result. The number counts as
        ' existing when that result has one or more rows, so two matches still give True and none
        ' gives False.
        If dtContact.Rows.Count > 0 Then
            Return True
        Else
            Return False
        End If

    End Function

End Class
