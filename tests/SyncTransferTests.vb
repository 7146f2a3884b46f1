''' <summary>
''' Synchronising the phone book and transferring balance, run from the main window against the
''' gateway's stand-in, each on a fresh database file and a fresh gateway.
''' </summary>
Public Class SyncTransferTests
    Implements IDisposable

    Private ReadOnly gateway As New Gateway
    Private ReadOnly contacts As New jalnerel.jalnereldsTableAdapters.MIRERA_ContactsTableAdapter
    Private ReadOnly groups As New jalnerel.jalnereldsTableAdapters.grouptableTableAdapter
    Private ReadOnly ws As New DLLClass.JalnerelWebReferences.Service

    Public Sub New()
        Database.Fresh()
        Ui.TakeMessages()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Clearing the session on the shared main window leaves the next test logged out.
        jalnerel.My.MyProject.Forms.MDIJALNEREL.SetSessionLogIN = String.Empty
        gateway.Dispose()
    End Sub

    ''' <summary>A contact as the phone book stores it (no birthday), in a group of that name; the contact's id.</summary>
    Private Function AddContact(ByVal fname As String, ByVal mobile As String, ByVal group As String) As Integer
        ' The contact is stored the way the phone book stores it: no birthday and a single space
        ' in the fifth field.
        contacts.InsertContact(fname, "", "Last", Nothing, " ", "", "", "", -1, "", mobile, "", "", "", "", "", 1, -1, -1, False)
        Dim id = contacts.GetMaxId().Value
        ' A group is created only the first time its name appears, so Ann and Bob share Friends.
        If groups.GetDataByAllData().Select("groupname = '" & group & "'").Length = 0 Then groups.Addgroup(group)
        Dim groupId = CInt(groups.GetDataByAllData().Select("groupname = '" & group & "'")(0)("idgroup"))
        Call New jalnerel.jalnereldsTableAdapters.contactgroupTableAdapter().Insertcontactgroup(id, groupId)
        Return id
    End Function

    ''' <summary>Opens Synchronise from the main window and runs it with local or server as master; the messages shown.</summary>
    Private Function Synchronise(ByVal session As String, ByVal localMaster As Boolean) As String()
        ' The form is kept outside Ui.Run so that the wait below can read its Enabled state.
        Dim form As jalnerel.FormSynchronisation = Nothing
        Ui.Run(Sub()
                   Dim main = jalnerel.My.MyProject.Forms.MDIJALNEREL
                   main.Show()
                   main.SetSessionLogIN = session
                   main.SynchroniseToolStripMenuItem.PerformClick()
                   form = main.MdiChildren.OfType(Of jalnerel.FormSynchronisation).Single()
                   form.RBLocalMaster.Checked = localMaster
                   form.RBServerMaster.Checked = Not localMaster
                   form.ButtonSynchronization.PerformClick()
               End Sub)
        ' Synchronising ends asynchronously. AndAlso binds tighter than OrElse, so the wait ends
        ' when the form is enabled again and the last message starts with "Succefully", or at once
        ' for an empty session.
        Assert.True(Ui.WaitFor(Function() form.Enabled AndAlso Ui.Messages.Count > 0 AndAlso Ui.Messages.Last().StartsWith("Succefully") OrElse session = ""))
        Dim shown As String() = Nothing
        Ui.Run(Sub()
                   ' The main window's menu must be enabled again once synchronising ends.
                   Assert.True(jalnerel.My.MyProject.Forms.MDIJALNEREL.MenuStrip1.Enabled)
                   form.Close()
                   shown = Ui.TakeMessages()
               End Sub)
        Return shown
    End Function

    ''' <summary>The server's copy of the account's phone book, as "first name:mobile" and "group:first names".</summary>
    Private Function OnServer(ByVal session As String) As String()
        ' As read here, table 0 holds contacts (0 id, 1 first name, 11 mobile), table 1 links (1
        ' group id, 2 contact id) and table 2 groups (0 id, 1 name).
        Dim book = ws.GetContacts(session, "")
        Dim names = book.Tables(0).Rows.Cast(Of DataRow).ToDictionary(Function(r) CInt(r(0)), Function(r) CStr(r(1)))
        ' Sorting makes the comparison independent of row order, for example giving
        ' "Friends:Ann,Bob" and "Ann:9613111111".
        Return book.Tables(0).Rows.Cast(Of DataRow).Select(Function(r) CStr(r(1) & ":" & r(11))).Concat(
               book.Tables(2).Rows.Cast(Of DataRow).Select(Function(g) CStr(g(1)) & ":" & String.Join(",", book.Tables(1).Rows.Cast(Of DataRow).Where(Function(l) l(1).Equals(g(0))).Select(Function(l) names(CInt(l(2)))).OrderBy(Function(n) n)))).OrderBy(Function(s) s).ToArray()
    End Function

    ''' <summary>The local phone book, in the same form.</summary>
    Private Function OnThisComputer() As String()
        Dim cs = contacts.GetDataByAllData().Rows.Cast(Of DataRow)
        Dim gs = groups.GetDataByAllData().Rows.Cast(Of DataRow)
        Dim ls = New jalnerel.jalnereldsTableAdapters.contactgroup1TableAdapter().GetData().Rows.Cast(Of DataRow)
        ' Local mobiles drop their dash, so "961-3111111" reads "9613111111", matching the
        ' server's form.
        Return cs.Select(Function(c) CStr(c("ContactFName")) & ":" & CStr(c("ContactMobile")).Replace("-", "")).Concat(
               gs.Select(Function(g) CStr(g("groupname")) & ":" & String.Join(",", ls.Where(Function(l) l("linkidgroup").Equals(g("idgroup"))).Select(Function(l) cs.Single(Function(c) c("ContactID").Equals(l("linkidcontact")))("ContactFName")).OrderBy(Function(n) n)))).OrderBy(Function(s) s).ToArray()
    End Function

    <Fact>
    Public Sub SynchroniseNeedsALogIn()
        Assert.Equal({"You Should Log In First"}, Synchronise("", True))
    End Sub

    <Fact>
    Public Sub LocalMasterSendsThePhoneBookWithItsEditsAndDeletionsAndServerMasterBringsThemToAnotherComputer()
        Dim session = gateway.LogIn("demo")
        ' DataDirectory decides which database file the adapters open. The first computer's value
        ' is kept so the test can switch back to it.
        Dim first = AppDomain.CurrentDomain.GetData("DataDirectory")
        Dim ann = AddContact("Ann", "961-3111111", "Friends")
        Dim bob = AddContact("Bob", "961-3222222", "Friends")
        AddContact("Cat", "961-3333333", "Work")
        Assert.Contains("Succefully Synchronized With Jalnerel Server!", Synchronise(session, True))
        Assert.Equal({"Ann:9613111111", "Bob:9613222222", "Cat:9613333333", "Friends:Ann,Bob", "Work:Cat"}, OnServer(session))
        Assert.Equal(OnServer(session), OnThisComputer())
        ' After a local-master sync every contact and group has been given a nonzero server id.
        Assert.DoesNotContain(0, contacts.GetDataByAllData().Rows.Cast(Of DataRow).Select(Function(r) CInt(r("serverid"))))
        Assert.DoesNotContain(0, groups.GetDataByAllData().Rows.Cast(Of DataRow).Select(Function(r) CInt(r("serverid"))))

        ' The second fresh database plays a second computer, and its value is kept for switching
        ' back later.
        Dim second = Database.Fresh()
        Synchronise(session, False)
        Assert.Equal(OnServer(session), OnThisComputer())

        ' On the first computer: Ann deleted (logged, as the phone book logs a contact the server knows), Bob renamed.
        AppDomain.CurrentDomain.SetData("DataDirectory", first)
        ' Ann is logged with her server id before her row is deleted, after which the id could no
        ' longer be read.
        Call New jalnerel.jalnereldsTableAdapters.DeletedcontactTableAdapter().InsertQuery(ann, CInt(contacts.GetDataBycontactidWithServerID(ann)(0)("serverid")))
        Call New jalnerel.jalnereldsTableAdapters.contactgroupTableAdapter().Deletecontactgroup(ann)
        contacts.DeleteById(ann)
        ' Bob keeps his mobile but is renamed Robert.
        contacts.UpdateContact("Robert", "", "Last", Nothing, " ", "", "", "", -1, "", "961-3222222", "", "", "", "", "", 1, -1, -1, False, bob)
        Synchronise(session, True)
        Assert.Equal({"Cat:9613333333", "Friends:Robert", "Robert:9613222222", "Work:Cat"}, OnServer(session))

        AppDomain.CurrentDomain.SetData("DataDirectory", second)
        ' With the server as master, the second computer receives Ann's deletion and Bob's rename.
        Synchronise(session, False)
        Assert.Equal({"Cat:9613333333", "Friends:Robert", "Robert:9613222222", "Work:Cat"}, OnThisComputer())
        Assert.Equal(OnThisComputer(), OnServer(session))
    End Sub

    ''' <summary>Opens Transfer Balance from the main window, fills it and transfers; the messages shown.</summary>
    Private Function Transfer(ByVal user As String, ByVal password As String, ByVal toUser As String, ByVal credits As String) As String()
        Dim shown As String() = Nothing
        Ui.Run(Sub()
                   Dim main = jalnerel.My.MyProject.Forms.MDIJALNEREL
                   main.Show()
                   main.TransferBalanceToolStripMenuItem.PerformClick()
                   Dim form = main.MdiChildren.OfType(Of jalnerel.FormTransferBalance).Single()
                   form.TextBoxUserName.Text = user
                   form.TextBoxPassword.Text = password
                   form.TextBoxUserInfo.Text = toUser
                   form.TextBoxBalance.Text = credits
                   form.ButtonTransfer.PerformClick()
                   form.Close()
                   shown = Ui.TakeMessages()
               End Sub)
        Return shown
    End Function

    ''' <summary>The local log of transfers.</summary>
    Private Function Transfers() As DataTable
        Dim t As New jalnerel.jalnerelds.TransferBalanceDataTable
        Call New jalnerel.jalnereldsTableAdapters.TransferBalanceTableAdapter().Fill(t)
        Return t
    End Function

    <Fact>
    Public Sub TransferMovesCreditsRefreshesTheBalanceAndLogsIt()
        Dim session = gateway.LogIn("demo")
        ' The session on the main window lets the form refresh the balance label after the
        ' transfer.
        jalnerel.My.MyProject.Forms.MDIJALNEREL.SetSessionLogIN = session
        ' Moving 5 credits takes demo from 100 to 95 and friend from 20 to 25.
        Assert.Equal({"Transfer Succefully"}, Transfer("demo", "demo", "friend", "5"))
        Assert.Equal(95, ws.getBalance(session))
        Assert.Equal(25, ws.getBalance(gateway.LogIn("friend")))
        Ui.Run(Sub() Assert.Equal("Balance: 95", jalnerel.My.MyProject.Forms.MDIJALNEREL.ToolStripStatusBalance.Text))
        Dim row = Transfers().Rows.Cast(Of DataRow).Single()
        ' The log row holds the receiver, the sender and the credits moved.
        Assert.Equal("friend demo 5", row("UserInfo") & " " & row("UserName") & " " & row("Balance"))
    End Sub

    <Fact>
    Public Sub TransferRefusalsShowTheirMessagesAndMoveNothing()
        Assert.Equal({"All Information should be exist"}, Transfer("demo", "demo", "friend", ""))
        Assert.Equal({"UserName or password not correct"}, Transfer("demo", "wrong", "friend", "5"))
        ' 101 is more than demo's 100 credits.
        Assert.Equal({"Balance not Available!!"}, Transfer("demo", "demo", "friend", "101"))
        Assert.Equal({"User not exist to continue your transfer..."}, Transfer("demo", "demo", "nobody", "5"))
        Assert.Equal({"Transfer is only permited for default group"}, Transfer("demo", "demo", "newcomer", "5"))
        ' A very large amount fails through the form's general failure message, checked only by
        ' its prefix.
        Assert.StartsWith("Transfer could not be completed: ", Transfer("demo", "demo", "friend", "99999999999").Single())
        ' Demo still has its full 100 after all six refusals.
        Assert.Equal(100, ws.getBalance(gateway.LogIn("demo")))
        Assert.Empty(Transfers().Rows)
    End Sub
End Class
