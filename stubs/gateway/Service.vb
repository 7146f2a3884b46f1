' Stands in for the SMS gateway's web service: the 17 web methods that DLLClass's proxy
' JalnerelWebReferences.Service is called for, with its SOAP names, answering from Store's state.

<WebService(Namespace:="http://webservice.jalnerel.com/")>
<WebServiceBinding(Name:="ServiceSoap", Namespace:="http://webservice.jalnerel.com/")>
Public Class Service
    Inherits WebService

    ''' <summary>{session id, message}; the session id is -1 for a wrong user or password, -2 for an
    ''' account not validated yet.</summary>
    <WebMethod()>
    Public Function LogInV(ByVal userName As String, ByVal passWord As String, ByVal Version As String) As String()
        Dim a = Accounts.FirstOrDefault(Function(x) x.User = userName AndAlso x.Password = passWord)
        If a Is Nothing Then Return {"-1", ""}
        If Not a.Validated Then Return {"-2", ""}
        Dim id = Guid.NewGuid().ToString("N")
        Sessions.Add(id, a)
        Return {id, ""}
    End Function

    <WebMethod()>
    Public Function isAlive(ByVal sessionID As String) As Boolean
        Return BySession(sessionID) IsNot Nothing
    End Function

    <WebMethod()>
    Public Function getBalance(ByVal logID As String) As Integer
        Dim a = BySession(logID)
        Return If(a Is Nothing, 0, a.Credits)
    End Function

    <WebMethod()>
    Public Function getSenderID(ByVal logID As String) As String()
        Dim a = BySession(logID)
        Return If(a Is Nothing, New String() {}, a.SenderIds)
    End Function

    ''' <summary>Moves credits to the account found by user name (TypeUser 1), e-mail (2) or mobile
    ''' (3): -1 wrong user or password, -2 not enough credits, -3 no such account, -4 an account
    ''' not validated (outside the default group); else 1.</summary>
    <WebMethod()>
    Public Function TransferBalance(ByVal UserName As String, ByVal PassWord As String, ByVal UserInfo As String, ByVal TypeUser As Integer, ByVal Balance As Decimal) As Integer
        Dim a = Accounts.FirstOrDefault(Function(x) x.User = UserName AndAlso x.Password = PassWord)
        If a Is Nothing Then Return -1
        Dim info = If(UserInfo, "").Trim()
        Dim target = Accounts.FirstOrDefault(Function(x) (TypeUser = 1 AndAlso x.User = info) OrElse
                                                        (TypeUser = 2 AndAlso String.Equals(x.Email, info, StringComparison.OrdinalIgnoreCase)) OrElse
                                                        (TypeUser = 3 AndAlso x.Mobile = info.Replace("-", "")))
        If target Is Nothing OrElse target Is a Then Return -3
        If Not a.Validated OrElse Not target.Validated Then Return -4
        If Balance <= 0 OrElse Balance > a.Credits Then Return -2
        a.Credits -= CInt(Balance)
        target.Credits += CInt(Balance)
        Return 1
    End Function

    ''' <summary>A batch kept unsent (see Store.CreateBatch); Lang carries the client's count of credits.</summary>
    <WebMethod()>
    Public Function CreateBatch(ByVal logID As String, ByVal smsMessage As String, ByVal Lang As String, ByVal sendDate As Date, ByVal ReceiverNumbers() As String, ByVal MessageType As Integer, <System.Xml.Serialization.XmlElement("getSenderID")> ByVal getSenderID1 As String) As Integer
        Return Store.CreateBatch(BySession(logID), smsMessage, Lang, sendDate, ReceiverNumbers, getSenderID1)
    End Function

    <WebMethod()>
    Public Function UpdateBatchStatus(ByVal LogId As String, ByVal BatchId As Integer) As Integer
        Return Submit(BySession(LogId), BatchId)
    End Function

    ''' <summary>CreateBatch and UpdateBatchStatus in one: the batch number, or the first error code.</summary>
    <WebMethod()>
    Public Function sendSMS(ByVal logID As String, ByVal smsMessage As String, ByVal Lang As String, ByVal sendDate As Date, ByVal ReceiverNumbers() As String, ByVal MessageType As Integer, <System.Xml.Serialization.XmlElement("getSenderID")> ByVal getSenderID1 As String) As Integer
        Dim a = BySession(logID)
        Dim id = Store.CreateBatch(a, smsMessage, Lang, sendDate, ReceiverNumbers, getSenderID1)
        If id <= 0 Then Return id
        Dim result = Submit(a, id)
        Return If(result = -9, id, result)
    End Function

    ''' <summary>True once the batch has been submitted.</summary>
    <WebMethod()>
    Public Function GetBatchStatus(ByVal str As String, ByVal BatchId As Integer) As Boolean
        Return Batches.ContainsKey(BatchId) AndAlso Batches(BatchId).Submitted
    End Function

    ''' <summary>For each receiver of the batch in the quoted list ('961…','-1'): number, batch,
    ''' status (Delivered once its send date has come, else Scheduled; Not Sent before submitting)
    ''' and delivery date.</summary>
    <WebMethod()>
    Public Function GetDeliveryReportWithAllStatus(ByVal batchid As String, ByVal mobile As String) As DataTable
        Dim t As New DataTable("DeliveryReport")
        t.Columns.Add("number")
        t.Columns.Add("ServerBatchId", GetType(Integer))
        t.Columns.Add("DeliveryStatus")
        t.Columns.Add("DeliveryDate", GetType(Date)).DateTimeMode = DataSetDateTime.Unspecified
        Dim b As Batch = Nothing
        If Not Batches.TryGetValue(CInt(Val(batchid)), b) Then Return t
        Dim asked = Text.RegularExpressions.Regex.Matches(If(mobile, ""), "'((?:[^']|'')*)'").Cast(Of Text.RegularExpressions.Match).Select(Function(m) m.Groups(1).Value.Replace("''", "'")).ToList()
        For Each n In b.Receivers.Select(Function(r) r.Replace("-", "")).Where(Function(r) asked.Contains(r))
            Dim delivered = b.Submitted AndAlso b.SendDate <= Date.Now
            t.Rows.Add(n, b.Id, If(Not b.Submitted, "Not Sent", If(delivered, "Delivered", "Scheduled")),
                       If(delivered, CObj(If(b.SendDate > b.SubmitDate, b.SendDate, b.SubmitDate)), DBNull.Value))
        Next
        Return t
    End Function

    ''' <summary>Tables(0) contacts and Tables(1) groups, written into the account by mobile and by name.</summary>
    <WebMethod()>
    Public Function SaveAppContacts(ByVal DSContacts As DataSet, ByVal passkey As String) As String
        Dim a = LastAccount
        If a Is Nothing OrElse DSContacts Is Nothing Then Return "-1"
        For Each r As DataRow In DSContacts.Tables(0).Rows
            SaveContact(a, r)
        Next
        If DSContacts.Tables.Count > 1 Then
            For Each r As DataRow In DSContacts.Tables(1).Rows
                SaveGroup(a, r)
            Next
        End If
        a.PhoneBook.AcceptChanges()
        Return "1"
    End Function

    <WebMethod()>
    Public Function returnAllServerID(ByVal logID As String, ByVal passkey As String) As String
        Dim a = BySession(logID)
        Return If(a Is Nothing, "", IdList(a.PhoneBook.Tables(0)))
    End Function

    <WebMethod()>
    Public Function returnAllGroupServerID(ByVal logID As String, ByVal passkey As String) As String
        Dim a = BySession(logID)
        Return If(a Is Nothing, "", IdList(a.PhoneBook.Tables(2)))
    End Function

    ''' <summary>The account's contacts, links and groups (read by position).</summary>
    <WebMethod()>
    Public Function GetContacts(ByVal logID As String, ByVal passkey As String) As DataSet
        Dim a = BySession(logID)
        Return If(a Is Nothing, NewPhoneBook(), a.PhoneBook.Copy())
    End Function

    ''' <summary>Adds the links (ServerContactId, ServerGroupId) between the account's own contacts
    ''' and groups; answers all its links in Tables(0).</summary>
    <WebMethod()>
    Public Function SaveAppContactGoup(ByVal DSContacts As DataSet, ByVal passkey As String) As DataSet
        Dim a = LastAccount
        Dim result As New DataSet
        If a Is Nothing Then
            result.Tables.Add(NewPhoneBook().Tables(1).Clone())
            Return result
        End If
        Dim links = a.PhoneBook.Tables(1)
        If DSContacts IsNot Nothing AndAlso DSContacts.Tables.Count > 0 Then
            For Each r As DataRow In DSContacts.Tables(0).Rows
                Dim contact = CInt(Val(Field(r, "ServerContactId")))
                Dim group = CInt(Val(Field(r, "ServerGroupId")))
                If FindRow(a.PhoneBook.Tables(0), 0, contact) Is Nothing OrElse FindRow(a.PhoneBook.Tables(2), 0, group) Is Nothing Then Continue For
                If links.Rows.Cast(Of DataRow).Any(Function(l) l(1).Equals(group) AndAlso l(2).Equals(contact)) Then Continue For
                links.Rows.Add(Nothing, group, contact)
            Next
        End If
        a.PhoneBook.AcceptChanges()
        result.Tables.Add(links.Copy())
        Return result
    End Function

    ''' <summary>Tables(0) groups and Tables(1) contacts: each written into the row with its server id,
    ''' else by name or mobile.</summary>
    <WebMethod()>
    Public Function UpdatePhoneBook(ByVal ds As DataSet, ByVal session As String, ByVal passkey As String) As Boolean
        Dim a = BySession(session)
        If a Is Nothing OrElse ds Is Nothing OrElse ds.Tables.Count < 2 Then Return False
        For Each r As DataRow In ds.Tables(0).Rows
            SaveGroup(a, r)
        Next
        For Each r As DataRow In ds.Tables(1).Rows
            SaveContact(a, r)
        Next
        a.PhoneBook.AcceptChanges()
        Return True
    End Function

    ''' <summary>Deletes the account's groups, contacts (each with its links) and links given as
    ''' comma lists of server ids ending in -1.</summary>
    <WebMethod()>
    Public Function DeleteContact_Group(ByVal GroupIdStr As String, ByVal ContactIdStr As String, ByVal ContactGroupContactIdStr As String, ByVal SessionLogIn As String, ByVal passkey As String) As Boolean
        Dim a = BySession(SessionLogIn)
        If a Is Nothing Then Return False
        Remove(a, 2, 1, Ids(GroupIdStr))
        Remove(a, 0, 2, Ids(ContactIdStr))
        Remove(a, 1, 0, Ids(ContactGroupContactIdStr))
        a.PhoneBook.AcceptChanges()
        Return True
    End Function
End Class
