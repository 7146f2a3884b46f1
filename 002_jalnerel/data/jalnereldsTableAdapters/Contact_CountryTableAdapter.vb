Option Strict Off
Option Explicit On

Namespace jalnereldsTableAdapters
    
    '''<summary>
    '''The contacts with their country's calling code (MIRERA_Contacts joined to countrytable), for the Excel export. Read only.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class Contact_CountryTableAdapter
        Inherits SqliteTableAdapter
        
        Public Sub New()
            ' Passes Nothing for both arguments, as the other read-only adapters here do.
            MyBase.New(Nothing, Nothing)
        End Sub
        
        Public Overridable Function GetData() As jalnerelds.Contact_CountryDataTable
            ' The LEFT JOIN keeps a contact whose LinkCountry is NULL or matches no idcountry,
            ' returning a NULL countrycallingcode for it instead of dropping the contact. The
            ' calling code is the first column, ahead of the contact's own columns, which include
            ' LinkCountry itself.
            Return Me.GetDataBy(Of jalnerelds.Contact_CountryDataTable)("SELECT t.countrycallingcode, c.ContactID, c.ContactFName, c.ContactMiddleName, c.ContactLName, c.ContactBirthday, c.ContactTitle, c.ContactNickName, c.ContactCompany, c.CantactDepartment, c.ContactJobTitle, c.ContactPhone, c.ContactMobile, c.ContactFax, c.ContactEmail, c.ContactArea, c.ContactCity, c.ContactPOBox, c.LinkCountry, c.LinkUser, c.LinkOperator, c.IsCreator FROM MIRERA_Contacts c LEFT JOIN countrytable t ON c.LinkCountry = t.idcountry")
        End Function
    End Class
End Namespace
