' Stands in for the SMS gateway's server: the state behind Service (accounts, sessions, batches and
' their receivers' delivery, each account's phone book), kept in memory from the accounts file.

Public Class Account
    Public User, Password, Email, Mobile As String
    Public Validated As Boolean
    Public Credits As Integer
    Public SenderIds As String()
    ''' <summary>Contacts, links and groups, in the order and shape GetContacts answers them.</summary>
    Public PhoneBook As DataSet = Store.NewPhoneBook()
End Class

Public Class Batch
    Public Id As Integer
    Public Owner As Account
    Public Message, SenderId As String
    Public Credits As Integer
    Public SendDate, SubmitDate As Date
    Public Receivers As String()
    Public Submitted As Boolean
End Class

Public Module Store
    Public ReadOnly Accounts As New List(Of Account)
    Public ReadOnly Sessions As New Dictionary(Of String, Account)
    Public ReadOnly Batches As New Dictionary(Of Integer, Batch)
    ''' <summary>SaveAppContacts and SaveAppContactGoup carry no session: they act for the account of
    ''' the last call that carried one.</summary>
    Public LastAccount As Account

    Public Sub Load(ByVal path As String)
        For Each line In IO.File.ReadAllLines(path)
            If line.Trim() = "" OrElse line.StartsWith("#") Then Continue For
            Dim f = line.Split("|"c)
            Accounts.Add(New Account With {.User = f(0), .Password = f(1), .Validated = f(2) = "1", .Credits = CInt(f(3)),
                                           .SenderIds = f(4).Split(New Char() {","c}, StringSplitOptions.RemoveEmptyEntries), .Email = f(5), .Mobile = f(6)})
        Next
    End Sub

    Public Function BySession(ByVal id As String) As Account
        Dim a As Account = Nothing
        If id IsNot Nothing AndAlso Sessions.TryGetValue(id, a) Then LastAccount = a
        Return a
    End Function

    Public Function NewPhoneBook() As DataSet
        Dim ds As New DataSet("PhoneBook")
        Dim contacts = ds.Tables.Add("Contacts")
        contacts.Columns.Add("ContactID", GetType(Integer)).AutoIncrement = True
        For Each name In {"ContactFName", "ContactMiddleName", "ContactLName", "ContactBirthday", "ContactTitle", "ContactNickName",
                          "ContactCompany", "CantactDepartment", "ContactJobTitle", "ContactPhone", "ContactMobile", "ContactFax",
                          "ContactEmail", "ContactArea", "ContactCity", "ContactPOBox"}
            contacts.Columns.Add(name).DefaultValue = ""
        Next
        contacts.Columns("ContactJobTitle").DefaultValue = "0"
        For Each name In {"LinkCountry", "LinkUser", "LinkOperator"}
            contacts.Columns.Add(name, GetType(Integer)).DefaultValue = 0
        Next
        contacts.Columns.Add("IsCreator", GetType(Boolean)).DefaultValue = False
        contacts.Columns.Add("CountryCallingCode").DefaultValue = ""
        Dim links = ds.Tables.Add("ContactGroupContact")
        links.Columns.Add("ContactGroupContactID", GetType(Integer)).AutoIncrement = True
        links.Columns.Add("LinkContactGroup", GetType(Integer))
        links.Columns.Add("LinkContact", GetType(Integer))
        Dim groups = ds.Tables.Add("ContactGroup")
        groups.Columns.Add("ServerContactGroupID", GetType(Integer)).AutoIncrement = True
        groups.Columns.Add("ContactGroupName").DefaultValue = ""
        groups.Columns.Add("ContactGroupDescription").DefaultValue = ""
        For Each t As DataTable In ds.Tables
            t.Columns(0).AutoIncrementSeed = 1
        Next
        Return ds
    End Function

    ''' <summary>A column read by name (any case), "" when the table lacks it or it is null.</summary>
    Public Function Field(ByVal r As DataRow, ByVal name As String) As String
        If Not r.Table.Columns.Contains(name) OrElse IsDBNull(r(name)) Then Return ""
        Return CStr(r(name)).Trim()
    End Function

    Public Function FindRow(ByVal t As DataTable, ByVal column As Integer, ByVal value As Object) As DataRow
        Return t.Rows.Cast(Of DataRow).FirstOrDefault(Function(x) x(column).Equals(value))
    End Function

    ''' <summary>Writes a client's contact row into the account's contacts: into the row with that
    ''' server id, else the one with that mobile (code-number becomes code and number without the
    ''' dash), else a new one.</summary>
    Public Sub SaveContact(ByVal a As Account, ByVal r As DataRow)
        Dim t = a.PhoneBook.Tables(0)
        Dim m = Field(r, "ContactMobile")
        Dim mobile = m.Replace("-", "")
        Dim c = FindRow(t, 0, CInt(Val(Field(r, "ServerId"))))
        If c Is Nothing Then c = FindRow(t, 11, mobile)
        If c Is Nothing Then
            If mobile = "" Then Exit Sub
            c = t.Rows.Add()
        End If
        For Each col As DataColumn In t.Columns
            If col.Ordinal = 0 OrElse Not r.Table.Columns.Contains(col.ColumnName) OrElse IsDBNull(r(col.ColumnName)) Then Continue For
            c(col) = r(col.ColumnName)
        Next
        c("ContactMobile") = mobile
        c("CountryCallingCode") = If(m.Contains("-"), m.Substring(0, m.IndexOf("-")).Trim(), "")
    End Sub

    ''' <summary>Writes a client's group row into the account's groups: into the row with that
    ''' server id, else the one with that name, else a new one.</summary>
    Public Sub SaveGroup(ByVal a As Account, ByVal r As DataRow)
        Dim t = a.PhoneBook.Tables(2)
        Dim name = Field(r, "groupname")
        Dim g = FindRow(t, 0, CInt(Val(Field(r, "ServerId"))))
        If g Is Nothing Then g = FindRow(t, 1, name)
        If g Is Nothing Then
            If name = "" Then Exit Sub
            g = t.Rows.Add()
        End If
        g(1) = name
    End Sub

    ''' <summary>Removes the account's contacts (column 2 of a link) or groups (column 1) with these
    ''' ids, with their links.</summary>
    Public Sub Remove(ByVal a As Account, ByVal table As Integer, ByVal linkColumn As Integer, ByVal ids As IEnumerable(Of Integer))
        Dim t = a.PhoneBook.Tables(table)
        Dim links = a.PhoneBook.Tables(1)
        For Each id In ids
            Dim r = FindRow(t, 0, id)
            If r IsNot Nothing Then t.Rows.Remove(r)
            If linkColumn > 0 Then
                For Each l In links.Rows.Cast(Of DataRow).Where(Function(x) x(linkColumn).Equals(id)).ToList()
                    links.Rows.Remove(l)
                Next
            End If
        Next
    End Sub

    ''' <summary>The numbers of a comma list of ids ("5,9,-1"), without -1.</summary>
    Public Function Ids(ByVal list As String) As IEnumerable(Of Integer)
        Return (If(list, "")).Split(","c).Select(Function(s) CInt(Val(s))).Where(Function(i) i > 0)
    End Function

    ''' <summary>The account's ids in a table's first column as a comma list, "-1" when none.</summary>
    Public Function IdList(ByVal t As DataTable) As String
        If t.Rows.Count = 0 Then Return "-1"
        Return String.Join(",", t.Rows.Cast(Of DataRow).Select(Function(r) r(0).ToString()))
    End Function

    ''' <summary>Receivers are local numbers, code-number or digits only.</summary>
    Public Function IsNumber(ByVal s As String) As Boolean
        Return Text.RegularExpressions.Regex.IsMatch(s, "^\+?[0-9]+(-[0-9]+)?$")
    End Function

    ''' <summary>Checks a batch and keeps it unsent: -10 no session, -4 a malformed receiver,
    ''' -2 none, -3 more credits than the balance; else its new positive number.</summary>
    Public Function CreateBatch(ByVal a As Account, ByVal message As String, ByVal credits As String, ByVal sendDate As Date, ByVal receivers As String(), ByVal senderId As String) As Integer
        If a Is Nothing Then Return -10
        If receivers Is Nothing Then Return -4
        Dim numbers = receivers.Where(Function(s) Not String.IsNullOrEmpty(s)).Select(Function(s) s.Trim()).ToArray()
        If Not numbers.All(AddressOf IsNumber) Then Return -4
        If numbers.Length = 0 Then Return -2
        ' The client counts the credits (message parts by receivers); a count it left out is one a receiver.
        Dim cost = If(Val(credits) > 0, CInt(Val(credits)), numbers.Length)
        If cost > a.Credits Then Return -3
        If Not a.SenderIds.Contains(senderId) Then senderId = a.SenderIds.FirstOrDefault()
        Dim b As New Batch With {.Id = Batches.Count + 1, .Owner = a, .Message = message, .Credits = cost, .SendDate = sendDate,
                                 .Receivers = numbers, .SenderId = senderId}
        Batches.Add(b.Id, b)
        Return b.Id
    End Function

    ''' <summary>Submits the account's batch and debits its credits: -9 done, -10 no session,
    ''' -7 no such unsent batch, -3 the credits are gone.</summary>
    Public Function Submit(ByVal a As Account, ByVal id As Integer) As Integer
        If a Is Nothing Then Return -10
        Dim b As Batch = Nothing
        If Not Batches.TryGetValue(id, b) OrElse b.Owner IsNot a OrElse b.Submitted Then Return -7
        If b.Credits > a.Credits Then Return -3
        a.Credits -= b.Credits
        b.Submitted = True
        b.SubmitDate = Date.Now
        Return -9
    End Function
End Module
