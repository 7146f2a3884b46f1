Option Strict Off
Option Explicit On

Namespace jalnereldsTableAdapters
    
    '''<summary>
    '''The phone book's contacts (table MIRERA_Contacts). Its ServerId, the contact's id on the server (0 until synchronised), is not a column of the typed table: the queries that select it add it.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class MIRERA_ContactsTableAdapter
        Inherits SqliteTableAdapter
        
        ''' <summary>
        ''' The shared column list for every read except GetDataByServerIdNotEmpty. It holds the 21
        ''' columns the constructor names, in the same order, and leaves ServerId out.
        ''' </summary>
        Private Const Columns As String = "ContactID, ContactFName, ContactMiddleName, ContactLName, ContactTitle, ContactNickName, ContactCompany, CantactDepartment, ContactJobTitle, ContactPhone, ContactMobile, ContactFax, ContactEmail, ContactArea, ContactCity, ContactPOBox, LinkCountry, LinkUser, LinkOperator, IsCreator, ContactBirthday"
        
        ''' <summary>
        ''' Reads built on this text carry no server id, so a contact loaded through them does not
        ''' show whether it has been synchronised.
        ''' </summary>
        Private Const SelectContacts As String = "SELECT " & Columns & " FROM MIRERA_Contacts"
        
        ''' <summary>
        ''' Appends ServerId after the 21 shared columns. GetDataByAllData,
        ''' GetDataBycontactidWithServerID and GetDataByWithServerId build on it.
        ''' </summary>
        Private Const SelectContactsWithServerId As String = "SELECT " & Columns & ", ServerId FROM MIRERA_Contacts"
        
        ''' <summary>
        ''' Matches contacts linked to the group id given as the query's one parameter. The same
        ''' text appears in MIRERA_ContactsFullNameTableAdapter.
        ''' </summary>
        Private Const InGroup As String = "ContactID IN (SELECT linkidcontact FROM contactgroup WHERE (linkidgroup = ?))"
        
        Public Sub New()
            ' Names the table, then ContactID, then the other twenty columns of Columns in the
            ' order that text selects them.
            MyBase.New("MIRERA_Contacts", "ContactID", "ContactFName", "ContactMiddleName", "ContactLName", "ContactTitle", "ContactNickName", "ContactCompany", "CantactDepartment", "ContactJobTitle", "ContactPhone", "ContactMobile", "ContactFax", "ContactEmail", "ContactArea", "ContactCity", "ContactPOBox", "LinkCountry", "LinkUser", "LinkOperator", "IsCreator", "ContactBirthday")
        End Sub
        
        Public Overloads Overridable Function Fill(ByVal dataTable As jalnerelds.MIRERA_ContactsDataTable) As Integer
            ' Loads all contacts into the caller's table, with no filter or order; GetData returns
            ' the same rows in a new table.
            Return Me.FillBy(dataTable, SelectContacts)
        End Function
        
        Public Overridable Function FillByFullName(ByVal dataTable As jalnerelds.MIRERA_ContactsDataTable) As Integer
            ' Orders by first name, then last name, with no filter. SQLite sorts NULLs before any
            ' value in ascending order, so contacts lacking a first name come first.
            Return Me.FillBy(dataTable, SelectContacts & " ORDER BY ContactFName, ContactLName")
        End Function
        
        Public Overridable Function FillByGroupId(ByVal dataTable As jalnerelds.MIRERA_ContactsDataTable, ByVal linkidgroup As Global.System.Nullable(Of Integer)) As Integer
            ' Same query as GetDataByGroupId, loaded into the caller's table.
            Return Me.FillBy(dataTable, SelectContacts & " WHERE " & InGroup, linkidgroup)
        End Function
        
        Public Overridable Function FillByNotInGroup(ByVal dataTable As jalnerelds.MIRERA_ContactsDataTable, ByVal linkidgroup As Global.System.Nullable(Of Integer)) As Integer
            ' Leaves out members of the given group only, so a contact in other groups alone is
            ' still listed as not in this one.
            Return Me.FillBy(dataTable, SelectContacts & " WHERE NOT " & InGroup, linkidgroup)
        End Function
        
        '''<summary>Contacts not yet on the server.</summary>
        Public Overridable Function FillByServerIdEmpty(ByVal dataTable As jalnerelds.MIRERA_ContactsDataTable) As Integer
            ' NULL and 0 both count as not yet on the server. GetDataServerIdEmpty uses the same
            ' condition and returns a new table.
            Return Me.FillBy(dataTable, SelectContacts & " WHERE (ServerId IS NULL OR ServerId = 0)")
        End Function
        
        Public Overridable Function GetData() As jalnerelds.MIRERA_ContactsDataTable
            Return Me.GetDataBy(Of jalnerelds.MIRERA_ContactsDataTable)(SelectContacts)
        End Function
        
        Public Overridable Function GetDataByAllData() As jalnerelds.MIRERA_ContactsDataTable
            ' Every contact plus its ServerId, with no filter.
            Return Me.GetDataBy(Of jalnerelds.MIRERA_ContactsDataTable)(SelectContactsWithServerId)
        End Function
        
        Public Overridable Function Getbyidcontact(ByVal ContactID As Integer) As jalnerelds.MIRERA_ContactsDataTable
            ' A lookup by local id. The shared column list leaves ServerId out, unlike
            ' GetDataBycontactidWithServerID.
            Return Me.GetDataBy(Of jalnerelds.MIRERA_ContactsDataTable)(SelectContacts & " WHERE (ContactID = ?)", ContactID)
        End Function
        
        Public Overridable Function GetDataBycontactidWithServerID(ByVal ContactID As Integer) As jalnerelds.MIRERA_ContactsDataTable
            Return Me.GetDataBy(Of jalnerelds.MIRERA_ContactsDataTable)(SelectContactsWithServerId & " WHERE (ContactID = ?)", ContactID)
        End Function
        
        Public Overridable Function GetDataByWithServerId(ByVal ServerId As Global.System.Nullable(Of Integer)) As jalnerelds.MIRERA_ContactsDataTable
            ' An exact match: passing 0 does not find contacts whose ServerId is NULL; for those,
            ' FillByServerIdEmpty is the query to use.
            Return Me.GetDataBy(Of jalnerelds.MIRERA_ContactsDataTable)(SelectContactsWithServerId & " WHERE (ServerId = ?)", ServerId)
        End Function
        
        '''<summary>Contacts on the server, for the sync's push (DBAddTables.UpdateAppMaster): a text left empty (NULL) reads as "", which the push leaves out.</summary>
        Public Overridable Function GetDataByServerIdNotEmpty() As jalnerelds.MIRERA_ContactsDataTable
            ' Only the columns wrapped in IFNULL come back as ''; ContactFName, ContactLName,
            ' ContactJobTitle, ContactMobile and the link columns can still be NULL. ServerId > 0
            ' excludes NULL and 0, the set FillByServerIdEmpty reads, so the two sets never
            ' overlap. A negative ServerId would fall in neither set.
            Return Me.GetDataBy(Of jalnerelds.MIRERA_ContactsDataTable)("SELECT ContactID, ContactFName, IFNULL(ContactMiddleName, '') AS ContactMiddleName, ContactLName, IFNULL(ContactTitle, '') AS ContactTitle, IFNULL(ContactNickName, '') AS ContactNickName, IFNULL(ContactCompany, '') AS ContactCompany, IFNULL(CantactDepartment, '') AS CantactDepartment, ContactJobTitle, IFNULL(ContactPhone, '') AS ContactPhone, ContactMobile, IFNULL(ContactFax, '') AS ContactFax, IFNULL(ContactEmail, '') AS ContactEmail, IFNULL(ContactArea, '') AS ContactArea, IFNULL(ContactCity, '') AS ContactCity, IFNULL(ContactPOBox, '') AS ContactPOBox, LinkCountry, LinkUser, LinkOperator, IsCreator, IFNULL(ContactBirthday, '') AS ContactBirthday, ServerId FROM MIRERA_Contacts WHERE (ServerId > 0)")
        End Function
        
        Public Overridable Function GetDataServerIdEmpty() As jalnerelds.MIRERA_ContactsDataTable
            ' Same condition as FillByServerIdEmpty, returned as a new table.
            Return Me.GetDataBy(Of jalnerelds.MIRERA_ContactsDataTable)(SelectContacts & " WHERE (ServerId IS NULL OR ServerId = 0)")
        End Function
        
        Public Overridable Function GetDataByExistMobileNumber(ByVal ContactMobile As String) As jalnerelds.MIRERA_ContactsDataTable
            ' Compares the stored text exactly, so the same digits written with a leading + or
            ' with spaces do not match.
            Return Me.GetDataBy(Of jalnerelds.MIRERA_ContactsDataTable)(SelectContacts & " WHERE (ContactMobile = ?)", ContactMobile)
        End Function
        
        Public Overridable Function GetDataByGroupId(ByVal linkidgroup As Global.System.Nullable(Of Integer)) As jalnerelds.MIRERA_ContactsDataTable
            ' The group's members, returned in a new table.
            Return Me.GetDataBy(Of jalnerelds.MIRERA_ContactsDataTable)(SelectContacts & " WHERE " & InGroup, linkidgroup)
        End Function
        
        '''<summary>Contacts in no group.</summary>
        Public Overridable Function GetDataNotInGroup() As jalnerelds.MIRERA_ContactsDataTable
            ' The IS NOT NULL filter matters because SQL's NOT IN yields no rows at all once its
            ' list holds a NULL. Without it, one contactgroup row with a NULL contact would empty
            ' the result.
            Return Me.GetDataBy(Of jalnerelds.MIRERA_ContactsDataTable)(SelectContacts & " WHERE ContactID NOT IN (SELECT linkidcontact FROM contactgroup WHERE linkidcontact IS NOT NULL)")
        End Function
        
        Public Overridable Function GetMaxId() As Global.System.Nullable(Of Integer)
            ' MAX over an empty table yields NULL in SQL, hence the Nullable return.
            Return Me.ExecuteScalar("SELECT MAX(ContactID) FROM MIRERA_Contacts")
        End Function
        
        Public Overridable Function InsertContact(ByVal ContactFName As String, ByVal ContactMiddleName As String, ByVal ContactLName As String, ByVal ContactBirthday As String, ByVal ContactTitle As String, ByVal ContactNickName As String, ByVal ContactCompany As String, ByVal CantactDepartment As String, ByVal ContactJobTitle As Global.System.Nullable(Of Integer), ByVal ContactPhone As String, ByVal ContactMobile As String, ByVal ContactFax As String, ByVal ContactEmail As String, ByVal ContactArea As String, ByVal ContactCity As String, ByVal ContactPOBox As String, ByVal LinkCountry As Global.System.Nullable(Of Integer), ByVal LinkUser As Global.System.Nullable(Of Integer), ByVal LinkOperator As Global.System.Nullable(Of Integer), ByVal IsCreator As Global.System.Nullable(Of Boolean)) As Integer
            ' ContactID and ServerId are not written, so the database supplies them. A ServerId
            ' left NULL or at 0 is what FillByServerIdEmpty treats as not yet on the server.
            ' ContactBirthday is the fourth argument here.
            Return Me.ExecuteNonQuery("INSERT INTO MIRERA_Contacts (ContactFName, ContactMiddleName, ContactLName, ContactBirthday, ContactTitle, ContactNickName, ContactCompany, CantactDepartment, ContactJobTitle, ContactPhone, ContactMobile, ContactFax, ContactEmail, ContactArea, ContactCity, ContactPOBox, LinkCountry, LinkUser, LinkOperator, IsCreator) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)", ContactFName, ContactMiddleName, ContactLName, ContactBirthday, ContactTitle, ContactNickName, ContactCompany, CantactDepartment, ContactJobTitle, ContactPhone, ContactMobile, ContactFax, ContactEmail, ContactArea, ContactCity, ContactPOBox, LinkCountry, LinkUser, LinkOperator, IsCreator)
        End Function
        
        Public Overridable Function UpdateContact(ByVal ContactFName As String, ByVal ContactMiddleName As String, ByVal ContactLName As String, ByVal ContactBirthday As String, ByVal ContactTitle As String, ByVal ContactNickName As String, ByVal ContactCompany As String, ByVal CantactDepartment As String, ByVal ContactJobTitle As Global.System.Nullable(Of Integer), ByVal ContactPhone As String, ByVal ContactMobile As String, ByVal ContactFax As String, ByVal ContactEmail As String, ByVal ContactArea As String, ByVal ContactCity As String, ByVal ContactPOBox As String, ByVal LinkCountry As Global.System.Nullable(Of Integer), ByVal LinkUser As Global.System.Nullable(Of Integer), ByVal LinkOperator As Global.System.Nullable(Of Integer), ByVal IsCreator As Global.System.Nullable(Of Boolean), ByVal Original_ContactID As Integer) As Integer
            ' Writes all twenty data columns but not ServerId, so an edited contact keeps its
            ' server id. An Original_ContactID that matches no contact changes nothing.
            Return Me.ExecuteNonQuery("UPDATE MIRERA_Contacts SET ContactFName = ?, ContactMiddleName = ?, ContactLName = ?, ContactBirthday = ?, ContactTitle = ?, ContactNickName = ?, ContactCompany = ?, CantactDepartment = ?, ContactJobTitle = ?, ContactPhone = ?, ContactMobile = ?, ContactFax = ?, ContactEmail = ?, ContactArea = ?, ContactCity = ?, ContactPOBox = ?, LinkCountry = ?, LinkUser = ?, LinkOperator = ?, IsCreator = ? WHERE (ContactID = ?)", ContactFName, ContactMiddleName, ContactLName, ContactBirthday, ContactTitle, ContactNickName, ContactCompany, CantactDepartment, ContactJobTitle, ContactPhone, ContactMobile, ContactFax, ContactEmail, ContactArea, ContactCity, ContactPOBox, LinkCountry, LinkUser, LinkOperator, IsCreator, Original_ContactID)
        End Function
        
        Public Overridable Function InsertwithServerId(ByVal ContactFName As String, ByVal ContactMiddleName As String, ByVal ContactLName As String, ByVal ContactTitle As String, ByVal ContactNickName As String, ByVal ContactCompany As String, ByVal CantactDepartment As String, ByVal ContactJobTitle As Global.System.Nullable(Of Integer), ByVal ContactPhone As String, ByVal ContactMobile As String, ByVal ContactFax As String, ByVal ContactEmail As String, ByVal ContactArea As String, ByVal ContactCity As String, ByVal ContactPOBox As String, ByVal LinkCountry As Global.System.Nullable(Of Integer), ByVal ContactBirthday As String, ByVal ServerId As Global.System.Nullable(Of Integer)) As Integer
            ' Unlike InsertContact, this writes ServerId and leaves LinkUser, LinkOperator and
            ' IsCreator out. ContactBirthday is the seventeenth argument here against the fourth
            ' there, so callers must follow each method's own order.
            Return Me.ExecuteNonQuery("INSERT INTO MIRERA_Contacts (ContactFName, ContactMiddleName, ContactLName, ContactTitle, ContactNickName, ContactCompany, CantactDepartment, ContactJobTitle, ContactPhone, ContactMobile, ContactFax, ContactEmail, ContactArea, ContactCity, ContactPOBox, LinkCountry, ContactBirthday, ServerId) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)", ContactFName, ContactMiddleName, ContactLName, ContactTitle, ContactNickName, ContactCompany, CantactDepartment, ContactJobTitle, ContactPhone, ContactMobile, ContactFax, ContactEmail, ContactArea, ContactCity, ContactPOBox, LinkCountry, ContactBirthday, ServerId)
        End Function
        
        '''<summary>The local contact with that mobile takes the server's id.</summary>
        Public Overridable Function UpdateServerID(ByVal ServerId As Global.System.Nullable(Of Integer), ByVal ContactMobile As String) As Integer
            ' The match is on the mobile text, so every local contact sharing that number takes
            ' the same ServerId. A number stored in a different form matches none.
            Return Me.ExecuteNonQuery("UPDATE MIRERA_Contacts SET ServerId = ? WHERE (ContactMobile = ?)", ServerId, ContactMobile)
        End Function
        
        Public Overridable Function DeleteById(ByVal ContactID As Integer) As Integer
            ' Removes only the MIRERA_Contacts row with that id; this statement writes nothing to
            ' Deletedcontact.
            Return Me.ExecuteNonQuery("DELETE FROM MIRERA_Contacts WHERE (ContactID = ?)", ContactID)
        End Function
    End Class
End Namespace
