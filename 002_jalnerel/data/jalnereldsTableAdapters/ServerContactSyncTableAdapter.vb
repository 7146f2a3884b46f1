Option Strict Off
Option Explicit On

Namespace jalnereldsTableAdapters
    
    '''<summary>
    '''The server's contacts as the last synchronisation brought them (table ServerContactSync), Servercontactid being the contact's id on the server.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ServerContactSyncTableAdapter
        Inherits SqliteTableAdapter
        
        ''' <summary>
        ''' Both the Exist and NotExist queries and the mobile lookup append their WHERE clause to
        ''' this; its 19 columns are in the same order as the constructor's list and the Insert
        ''' statement.
        ''' </summary>
        Private Const SelectContacts As String = "SELECT Servercontactid, ContactFname, ContactMiddleName, ContactLName, ContactBirthday, ContactTitle, ContactNickName, ContactCompany, CantactDepartment, ContactJobTitle, ContactPhone, ContactMobile, ContactFax, ContactEmail, ContactArea, ContactCity, ContactPOBox, Linkcountry, CountryCallingCode FROM ServerContactSync"
        
        Public Sub New()
            ' No key column is given, so the base adapter builds only an insert command and Update
            ' can add rows but not change or delete them. Servercontactid is written as an
            ' ordinary column.
            MyBase.New("ServerContactSync", Nothing, "Servercontactid", "ContactFname", "ContactMiddleName", "ContactLName", "ContactBirthday", "ContactTitle", "ContactNickName", "ContactCompany", "CantactDepartment", "ContactJobTitle", "ContactPhone", "ContactMobile", "ContactFax", "ContactEmail", "ContactArea", "ContactCity", "ContactPOBox", "Linkcountry", "CountryCallingCode")
        End Sub
        
        Public Overridable Function GetDataBycontactMobile(ByVal ContactMobile As String) As jalnerelds.ServerContactSyncDataTable
            ' Matches the mobile number exactly as stored, with no trimming or reformatting; a
            ' Nothing argument becomes NULL, and since = NULL is never true, it finds no row.
            Return Me.GetDataBy(Of jalnerelds.ServerContactSyncDataTable)(SelectContacts & " WHERE (ContactMobile = ?)", ContactMobile)
        End Function
        
        '''<summary>Server contacts that a local contact already stands for.</summary>
        Public Overridable Function GetDataByExistInContacts() As jalnerelds.ServerContactSyncDataTable
            ' A server contact whose id appears as some MIRERA_Contacts ServerId; local contacts
            ' with a NULL ServerId match nothing.
            Return Me.GetDataBy(Of jalnerelds.ServerContactSyncDataTable)(SelectContacts & " WHERE Servercontactid IN (SELECT ServerId FROM MIRERA_Contacts)")
        End Function
        
        '''<summary>Server contacts that no local contact stands for yet.</summary>
        Public Overridable Function GetDataByNotExistinContact() As jalnerelds.ServerContactSyncDataTable
            ' Local contacts with no ServerId are filtered out of the subquery, because a NULL
            ' there would make NOT IN unknown for every row and return nothing. With server ids 3
            ' and 9 and local ServerIds {3, NULL}, only 9 comes back.
            Return Me.GetDataBy(Of jalnerelds.ServerContactSyncDataTable)(SelectContacts & " WHERE Servercontactid NOT IN (SELECT ServerId FROM MIRERA_Contacts WHERE ServerId IS NOT NULL)")
        End Function
        
        Public Overloads Overridable Function Insert(ByVal Servercontactid As Global.System.Nullable(Of Integer), ByVal ContactFname As String, ByVal ContactMiddleName As String, ByVal ContactLName As String, ByVal ContactBirthday As String, ByVal ContactTitle As String, ByVal ContactNickName As String, ByVal ContactCompany As String, ByVal CantactDepartment As String, ByVal ContactJobTitle As String, ByVal ContactPhone As String, ByVal ContactMobile As String, ByVal ContactFax As String, ByVal ContactEmail As String, ByVal ContactArea As String, ByVal ContactCity As String, ByVal ContactPOBox As String, ByVal Linkcountry As Global.System.Nullable(Of Integer), ByVal CountryCallingCode As String) As Integer
            ' The 19 values bind to the 19 ? marks strictly by position, so arguments and column
            ' list must stay in the same order; Linkcountry with no value and Nothing strings are
            ' stored as NULL.
            Return Me.ExecuteNonQuery("INSERT INTO ServerContactSync (Servercontactid, ContactFname, ContactMiddleName, ContactLName, ContactBirthday, ContactTitle, ContactNickName, ContactCompany, CantactDepartment, ContactJobTitle, ContactPhone, ContactMobile, ContactFax, ContactEmail, ContactArea, ContactCity, ContactPOBox, Linkcountry, CountryCallingCode) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)", Servercontactid, ContactFname, ContactMiddleName, ContactLName, ContactBirthday, ContactTitle, ContactNickName, ContactCompany, CantactDepartment, ContactJobTitle, ContactPhone, ContactMobile, ContactFax, ContactEmail, ContactArea, ContactCity, ContactPOBox, Linkcountry, CountryCallingCode)
        End Function
        
        Public Overridable Function DeleteALL() As Integer
            ' Empties the whole table and returns the number of rows removed.
            Return Me.ExecuteNonQuery("DELETE FROM ServerContactSync")
        End Function
    End Class
End Namespace
