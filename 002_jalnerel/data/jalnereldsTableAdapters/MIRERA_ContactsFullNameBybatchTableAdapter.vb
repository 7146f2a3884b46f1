Option Strict Off
Option Explicit On

Namespace jalnereldsTableAdapters
    
    '''<summary>
    '''The contacts a batch is sent to, with their full names (MIRERA_Contacts joined to BatchRcvList). Read only.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class MIRERA_ContactsFullNameBybatchTableAdapter
        Inherits SqliteTableAdapter
        
        Public Sub New()
            ' Passes Nothing for both arguments, as the other read-only adapters here do.
            MyBase.New(Nothing, Nothing)
        End Sub
        
        Public Overridable Function FillcontactbyBatchID(ByVal dataTable As jalnerelds.MIRERA_ContactsFullNameBybatchDataTable, ByVal LinkBatch As Global.System.Nullable(Of Integer)) As Integer
            ' The INNER JOIN keeps only receiver-list rows whose LinkContact matches a contact, so
            ' rows that match none add nothing. DISTINCT lists a contact once even if the batch
            ' links it twice. fullname turns a missing name part into '', so a first name with no
            ' last name gives that first name plus one trailing space.
            Return Me.FillBy(dataTable, "SELECT DISTINCT c.ContactID, c.ContactFName, c.ContactMiddleName, c.ContactLName, c.ContactBirthday, c.ContactTitle, c.ContactNickName, c.ContactCompany, c.CantactDepartment, c.ContactJobTitle, c.ContactPhone, c.ContactMobile, c.ContactFax, c.ContactEmail, c.ContactArea, c.ContactCity, c.ContactPOBox, c.LinkCountry, c.LinkUser, c.LinkOperator, c.IsCreator, IFNULL(c.ContactFName, '') || ' ' || IFNULL(c.ContactLName, '') AS fullname FROM MIRERA_Contacts c INNER JOIN BatchRcvList r ON r.LinkContact = c.ContactID WHERE (r.LinkBatch = ?)", LinkBatch)
        End Function
    End Class
End Namespace
