Option Strict Off
Option Explicit On

Namespace jalnereldsTableAdapters
    
    '''<summary>
    '''The contacts with their full names (from MIRERA_Contacts). Read only.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class MIRERA_ContactsFullNameTableAdapter
        Inherits SqliteTableAdapter
        
        ''' <summary>
        ''' fullname joins first and last name with one space, after IFNULL turns a NULL part into
        ''' ''. A contact with neither name gives a single space, and the middle name is never part
        ''' of it.
        ''' </summary>
        Private Const SelectContacts As String = "SELECT ContactID, ContactFName, ContactMiddleName, ContactLName, ContactTitle, ContactNickName, ContactCompany, CantactDepartment, ContactJobTitle, ContactPhone, ContactMobile, ContactFax, ContactEmail, ContactArea, ContactCity, ContactPOBox, LinkCountry, LinkUser, LinkOperator, IsCreator, ContactBirthday, IFNULL(ContactFName, '') || ' ' || IFNULL(ContactLName, '') AS fullname FROM MIRERA_Contacts"
        
        ''' <summary>
        ''' Takes one parameter, the group id; the fill methods put it after WHERE or WHERE NOT.
        ''' </summary>
        Private Const InGroup As String = "ContactID IN (SELECT linkidcontact FROM contactgroup WHERE (linkidgroup = ?))"
        
        Public Sub New()
            ' Passes Nothing for both arguments, as the other read-only adapters here do.
            MyBase.New(Nothing, Nothing)
        End Sub
        
        Public Overloads Overridable Function Fill(ByVal dataTable As jalnerelds.MIRERA_ContactsFullNameDataTable) As Integer
            ' Every contact, unfiltered and unordered.
            Return Me.FillBy(dataTable, SelectContacts)
        End Function
        
        '''<summary>The members of the group (the value is a group id).</summary>
        Public Overridable Function FillByGroupName(ByVal dataTable As jalnerelds.MIRERA_ContactsFullNameDataTable, ByVal linkidgroup As Global.System.Nullable(Of Integer)) As Integer
            Return Me.FillBy(dataTable, SelectContacts & " WHERE " & InGroup, linkidgroup)
        End Function
        
        Public Overridable Function FillByNotInGroup(ByVal dataTable As jalnerelds.MIRERA_ContactsFullNameDataTable, ByVal linkidgroup As Global.System.Nullable(Of Integer)) As Integer
            ' Leaves out members of the given group only, so a contact that belongs to other
            ' groups alone counts as not in this one.
            Return Me.FillBy(dataTable, SelectContacts & " WHERE NOT " & InGroup, linkidgroup)
        End Function
    End Class
End Namespace
