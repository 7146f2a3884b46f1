''' <summary>
''' The data layer on a fresh database file that DBAddTables.GetSetTables makes from the shipped
''' schema: seed rows, the adapters' queries the jobs rest on, the sync steps, and DLLClass's
''' counting and number rules.
''' </summary>
Public Class DataLayerTests

    ''' <summary>
    ''' Field initializers run in order and xUnit builds a new instance for each test, so each test
    ''' gets its own fresh database file before the adapters below are created.
    ''' </summary>
    Private ReadOnly dir As String = Database.Fresh()
    Private ReadOnly tables As New DLLClass.DBAddTables
    Private ReadOnly contacts As New jalnerel.jalnereldsTableAdapters.MIRERA_ContactsTableAdapter
    Private ReadOnly groups As New jalnerel.jalnereldsTableAdapters.grouptableTableAdapter
    Private ReadOnly links As New jalnerel.jalnereldsTableAdapters.contactgroup1TableAdapter

    ''' <summary>A local contact with every field set, and the given server id; answers its ContactID.</summary>
    Private Function AddContact(ByVal fname As String, ByVal mobile As String, ByVal serverId As Integer) As Integer
        ' The new contact's id is read back through GetMaxId, which holds only while the inserted
        ' row gets the largest ContactID; a server id of 0 marks a contact the server has not
        ' given an id, as the check on the unlinked contact shows.
        contacts.InsertwithServerId(fname, "M", "B", "T", "N", "C", "D", 1, "P", mobile, "F", "E", "A", "City", "PO", 1, "01/01/1990", serverId)
        Return contacts.GetMaxId().Value
    End Function

    Private Function AddGroup(ByVal name As String, ByVal serverId As Integer) As Integer
        ' The same pattern as AddContact: the id comes from GetMaxId.
        groups.InsertWithServerId(name, serverId)
        Return groups.GetMaxId().Value
    End Function

    Private Sub AddServerContact(ByVal id As Integer, ByVal fname As String, ByVal mobile As String, ByVal jobTitle As String, ByVal birthday As String)
        Dim server As New jalnerel.jalnereldsTableAdapters.ServerContactSyncTableAdapter
        ' Fills the server-side sync table as the gateway's answer would arrive; the mobile is
        ' given as digits with the calling code in front, and the tests below read it back locally
        ' in code-dash-number form.
        server.Insert(id, fname, "SM", "SL", birthday, "ST", "SN", "SC", "SD", jobTitle, "SP", mobile, "SF", "SE", "SA", "SCity", "SPO", 1, "961")
    End Sub

    ''' <summary>The one row of a typed table (its properties bound late).</summary>
    Private Shared Function One(ByVal table As DataTable) As Object
        ' Single throws unless the table holds exactly one row, so each use also checks the row
        ' count; answering Object makes the callers' property reads late-bound.
        Return table.Rows.Cast(Of Object).Single()
    End Function

    Private Function ServerIdOf(ByVal contactId As Integer) As Integer
        ' Reads the serverid column of the first row answered for that local contact.
        Return CInt(contacts.GetDataBycontactidWithServerID(contactId)(0)("serverid"))
    End Function

    Private Function GroupServerIds() As Dictionary(Of String, Integer)
        ' ToDictionary throws on a duplicate group name, so a sync step that doubled a group fails
        ' here.
        Return groups.GetDataByAllData().Rows.Cast(Of DataRow).ToDictionary(Function(r) CStr(r("groupname")), Function(r) CInt(r("serverid")))
    End Function

    <Fact>
    Public Sub FirstStartMakesTheFileWithStatusesCountriesAndTimeZonesOnce()
        ' Called a second time on a file Database.Fresh already set up; the exact three statuses
        ' and the single country row below show the seed rows are not added again.
        tables.GetSetTables()
        Assert.True(IO.File.Exists(IO.Path.Combine(dir, "jalnerel.db")))
        Dim statuses As New jalnerel.jalnerelds.BatchStatusDataTable
        Call New jalnerel.jalnereldsTableAdapters.BatchStatusTableAdapter().Fill(statuses)
        ' Sorted so the check does not rest on the order Fill returns rows; each string joins ID,
        ' Type and nb.
        Assert.Equal({"1 sent 1", "2 faild 2", "3 unknown 3"}, statuses.Rows.Cast(Of Object).Select(Function(r) CStr(r.ID & " " & r.Type & " " & r.nb)).OrderBy(Function(s) s))
        Dim lebanon = New jalnerel.jalnereldsTableAdapters.countrytableTableAdapter().GetDataByCallingCode(961)
        Assert.Equal("Lebanon", One(lebanon).coutryname)
        Dim zones As New jalnerel.jalnerelds.dbo_MIRERA_DefCountryGMTDataTable
        Call New jalnerel.jalnereldsTableAdapters.dbo_MIRERA_DefCountryGMTTableAdapter().FillByGmt(zones)
        ' GMT is compared as Decimal; the 5.5 entry shows fractional offsets are kept.
        Assert.Contains(0D, zones.Rows.Cast(Of DataRow).Select(Function(z) CDec(z("GMT"))))
        Assert.Contains(5.5D, zones.Rows.Cast(Of DataRow).Select(Function(z) CDec(z("GMT"))))
    End Sub

    <Fact>
    Public Sub BatchesArePendingUntilMarkedSentAndKeepTheirReceivers()
        Dim batches As New jalnerel.jalnereldsTableAdapters.BatchesTableAdapter
        ' The 2.5 in this batch's fifth argument comes back as the sent batch's GMT below, which
        ' tells the two batches apart.
        batches.InsertBatch(1, 0, Date.Now, Date.Now, 2.5D, "Me", 1, 1, "hello")
        Dim first = batches.GetMaxId().Value
        batches.InsertBatch(1, 0, Date.Now, Date.Now, 0D, "Me", 1, 1, "later")
        Dim receivers As New jalnerel.jalnereldsTableAdapters.BatchReceiversTableAdapter
        ' The receiver is stored in its dashed form and answered back unchanged.
        receivers.InsertBatchReceiver(first, "961-3123456", -1)
        ' Marking the first batch sent with status 1 leaves only the second one for
        ' GetDataByPending and only the first for FillBySent.
        batches.UpdateBatch(1, first)

        Assert.Equal("later", One(batches.GetDataByPending()).MessageBody)
        Dim sent As New jalnerel.jalnerelds.BatchesDataTable
        batches.FillBySent(sent)
        Assert.Equal(2.5D, One(sent).GMT)
        Assert.Equal("961-3123456", One(receivers.GetDataByLinkbatch(first)).ContactMobile)
    End Sub

    <Fact>
    Public Sub GroupMembersAndContactsInNoGroupAreApart()
        Dim inGroup = AddContact("Ann", "961-3111111", 0)
        Dim alone = AddContact("Bob", "961-3222222", 0)
        groups.Addgroup("Friends")
        ' Addgroup takes only a name, so the new group's id comes from GetMaxId.
        Dim group = groups.GetMaxId().Value
        Call New jalnerel.jalnereldsTableAdapters.contactgroupTableAdapter().Insertcontactgroup(inGroup, group)

        Dim members As New jalnerel.jalnerelds.MIRERA_ContactsFullNameDataTable
        ' FillByGroupName is given the group's id, not its name.
        Call New jalnerel.jalnereldsTableAdapters.MIRERA_ContactsFullNameTableAdapter().FillByGroupName(members, group)
        Assert.Equal(inGroup, One(members).ContactID)
        ' Contains rather than Equal, since fullname is built from more than the first name.
        Assert.Contains("Ann", One(members).fullname)
        Dim others As New jalnerel.jalnerelds.MIRERA_ContactsDataTable
        ' Both FillByNotInGroup and GetDataNotInGroup must answer only the unlinked contact; with
        ' one group the two questions coincide.
        contacts.FillByNotInGroup(others, group)
        Assert.Equal(alone, One(others).ContactID)
        Assert.Equal(alone, One(contacts.GetDataNotInGroup()).ContactID)
        ' Linking contacts to a group leaves the unlinked contact's server id at 0.
        Assert.Equal(0, ServerIdOf(alone))
    End Sub

    <Fact>
    Public Sub ServerListsResetAndDeleteLocalContactsAndGroups()
        Dim kept = AddContact("Kept", "961-3111111", 5)
        Dim gone = AddContact("Gone", "961-3222222", 6)
        AddGroup("Kept", 7)
        AddGroup("Gone", 8)
        ' The lists hold the ids the server still knows: the contact with server id 6 and the
        ' group with server id 8 are reset to 0, while 5 is kept.
        tables.UpdateServerid("5")
        tables.UpdategroupServerid("7")
        Assert.Equal(5, ServerIdOf(kept))
        Assert.Equal(0, ServerIdOf(gone))
        Assert.Equal(0, GroupServerIds()("Gone"))

        ' A group with server id 9, outside the list "7", is added after the reset.
        AddGroup("Stale", 9)
        ' With the list "7", the contact with server id 5 is deleted and the one reset to 0 stays;
        ' the group with 9 is deleted while those with 7 and 0 stay.
        tables.DeleteContactByServerId("7")
        tables.DeleteGroupByServerId("7")
        Assert.Equal(gone, One(contacts.GetData()).ContactID)
        Assert.Equal({"Gone", "Kept"}, GroupServerIds().Keys.OrderBy(Function(k) k))
    End Sub

    <Fact>
    Public Sub ServerMasterWritesServerFieldsLocallyAndAppMasterTheOtherWay()
        Dim local = AddContact("Local", "961-3123456", 5)
        ' A server mobile shorter than its calling code skips that contact alone.
        Dim cut = AddContact("Cut", "961-3222222", 4)
        AddServerContact(4, "Server", "96", "5", "03/15/1990")
        ' The mobile 9613999999 comes back below as 961-3999999: the calling code is split off and
        ' joined with a dash, and the job title "5" arrives as the number 5.
        AddServerContact(5, "Server", "9613999999", "5", "03/15/1990")
        AddGroup("Friends", 7)
        Dim serverGroups As New jalnerel.jalnereldsTableAdapters.ServerContactGroupSyncTableAdapter
        serverGroups.Insert(7, "Family", "")

        ' Server fields overwrite the local contact matched by server id, and the local group with
        ' server id 7 takes the server's name "Family".
        tables.UpdateServerMaster()
        Dim row = One(contacts.Getbyidcontact(local))
        Assert.Equal("Server", row.ContactFName)
        Assert.Equal(5, row.ContactJobTitle)
        Assert.Equal("961-3999999", row.ContactMobile)
        Assert.Equal("Cut", One(contacts.Getbyidcontact(cut)).ContactFName)
        Assert.Equal(7, GroupServerIds()("Family"))

        ' A local edit followed by UpdateAppMaster goes the other way: the server row is then
        ' found by the mobile without its dash.
        contacts.UpdateContact("Mine", "M", "B", "01/01/1990", "T", "N", "C", "D", 1, "P", "961-3123456", "F", "E", "A", "City", "PO", 1, 0, 0, True, local)
        ' GetMaxId here is the group added above, now renamed "Family", so this names it back.
        groups.Updategroupname("Friends", groups.GetMaxId().Value)
        tables.UpdateAppMaster()
        Dim server = One(New jalnerel.jalnereldsTableAdapters.ServerContactSyncTableAdapter().GetDataBycontactMobile("9613123456"))
        Assert.Equal("Mine", server.ContactFname)
        Assert.Equal("Friends", One(serverGroups.GetDataByExist()).ContactGroupName)
    End Sub

    <Fact>
    Public Sub ServerContactsAndGroupsJoinLocalOnesOrComeInPadded()
        ' Fixes the culture so that reading "3/15/1990" and writing it back as "03/15/1990" does
        ' not depend on the machine's settings.
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("en-US")
        Dim local = AddContact("Local", "961-3111111", 0)
        AddServerContact(21, "Same", "9613111111", "1", "01/01/1990")
        AddServerContact(22, "New", "9613222222", "4", "3/15/1990")
        AddGroup("Friends", 0)
        Dim serverGroups As New jalnerel.jalnereldsTableAdapters.ServerContactGroupSyncTableAdapter
        serverGroups.Insert(7, "Friends", "")
        serverGroups.Insert(8, "Work", "")

        ' The server contact 9613111111 matches the local 961-3111111 by mobile and gives it
        ' server id 21; server contact 22 matches nothing and is inserted; groups match by name
        ' (Friends takes 7) or are added (Work, 8).
        tables.SetAllServerIdInContact()
        Assert.Equal(21, ServerIdOf(local))
        Dim added = One(contacts.GetDataByWithServerId(22))
        Assert.Equal("03/15/1990", added.ContactBirthday)
        Assert.Equal("961-3222222", added.ContactMobile)
        Assert.Equal(4, added.ContactJobTitle)
        Dim ids = GroupServerIds()
        Assert.Equal(7, ids("Friends"))
        Assert.Equal(8, ids("Work"))
    End Sub

    <Fact>
    Public Sub ContactGroupLinksFollowTheServersLinks()
        Dim ann = AddContact("Ann", "961-3111111", 5)
        Dim bob = AddContact("Bob", "961-3222222", 6)
        Dim cat = AddContact("Cat", "961-3333333", 0)
        Dim group = AddGroup("Friends", 7)
        ' The links are inserted without any server ids.
        links.Insert(ann, group, 0, 0, 0)
        links.Insert(cat, group, 0, 0, 0)
        Dim serverLinks As New jalnerel.jalnereldsTableAdapters.ServerContactGroupContactSyncTableAdapter
        ' The server links group 7 to the contacts with server ids 5 and 6, and has no link for
        ' the contact without a server id.
        serverLinks.Insert(70, 7, 5)
        serverLinks.Insert(71, 7, 6)

        ' Each prepared row pairs a local link with the server ids of its contact and group.
        Dim prepared = tables.PrepareContactGroup()
        Assert.Contains(prepared.Rows.Cast(Of DataRow), Function(r) CInt(r("linkidcontact")) = ann AndAlso CInt(r("ServerContactId")) = 5 AndAlso CInt(r("ServerGroupId")) = 7)
        tables.DeleteContactGroupIfMasterServer()
        tables.UpdateContactGroup()
        ' After both steps the link of the contact without a server id is gone, the missing link
        ' for server id 6 is added, and each link carries the server's link id (70, 71).
        Dim result = links.GetData().Rows.Cast(Of DataRow).Select(Function(r) CStr(r("linkidcontact") & ":" & r("serverContactGroupId"))).OrderBy(Function(s) s)
        Assert.Equal({ann & ":70", bob & ":71"}, result)
    End Sub

    <Fact>
    Public Sub TableAdapterManagerSavesAChangedRow()
        AddGroup("Old", 0)
        Dim ds As New jalnerel.jalnerelds
        groups.Fill(ds.grouptable)
        ds.grouptable(0).groupname = "New"
        ' UpdateAll answers how many rows it saved: 1 for the one renamed group.
        Dim manager As New DLLClass.moursedsTableAdapters.TableAdapterManager With {.grouptableTableAdapter = groups}
        Assert.Equal(1, manager.UpdateAll(ds))
        Assert.Equal("New", One(groups.Getgroups()).groupname)
    End Sub

    <Fact>
    Public Sub SetGroupRaisesEachGroupItsContactsAndItsCount()
        Dim ann = AddContact("Ann", "961-3111111", 0)
        Dim group = AddGroup("Friends", 0)
        links.Insert(ann, group, 0, 0, 0)
        Dim raised As New List(Of String)
        Dim sync As New DLLClass.ClassSynchronize
        ' The handlers collect texts in raise order: the group with a wait note, each contact,
        ' then the group with its count.
        AddHandler sync.SetNewGroup, Sub(name, id) raised.Add(name)
        AddHandler sync.setcontactrow, Sub(text, node, id) raised.Add(text)
        AddHandler sync.updategroupcount, Sub(name, id) raised.Add(name)
        sync.setgroup()
        ' The contact text joins the first name, the "B" AddContact passes as the third field, and
        ' the mobile in angle brackets.
        Assert.Equal({"Friends(Please Wait...)", "Ann B<961-3111111>", "Friends(1)"}, raised)
    End Sub

    <Fact>
    Public Sub MessageLengthCountsDoubleCharactersAndParts()
        ' "{" counts as two characters (a{b gives 4), while CR LF counts as one and a lone CR is
        ' not counted in Unicode.
        Assert.Equal(4, DLLClass.MessageLenght.CalculateMessageLenght("a{b"))
        Assert.Equal(3, DLLClass.MessageLenght.CalculateMessageLenght("a" & vbCrLf & "b"))
        Assert.Equal(2, DLLClass.MessageLenght.CalculateMessageLenghtUnicode("a" & vbCr & "b"))
        ' Latin: 160 characters fit one part, 161 need two, and 306 already need three; Unicode
        ' breaks at 70, 71 and 134 the same way.
        Assert.Equal({1, 2, 3}, {160, 161, 306}.Select(Function(n) DLLClass.MessageLenght.CalculateMessageCountLatin(n)))
        Assert.Equal({1, 2, 3}, {70, 71, 134}.Select(Function(n) DLLClass.MessageLenght.CalculateMessageCountUnicode(n)))
    End Sub

    <Fact>
    Public Sub LebaneseNumbersAreCheckedAndGiveTheirOperator()
        Dim f As New DLLClass.mrFunctions
        ' The leading 0, the dash and the spaces are dropped; a number starting 61 or holding
        ' letters answers "-1".
        Assert.Equal("3123456", f.NumberIsValid(961, "03-123456"))
        Assert.Equal("71123456", f.NumberIsValid(961, "71 123 456"))
        Assert.Equal("-1", f.NumberIsValid(961, "61123456"))
        Assert.Equal("-1", f.NumberIsValid(961, "3abc456"))
        ' GetOperator takes the number as NumberIsValid answers it; these prefixes answer 200 and
        ' 199.
        Assert.Equal(200, f.GetOperator(961, "3123456"))
        Assert.Equal(199, f.GetOperator(961, "3723456"))
        Assert.Equal(199, f.GetOperator(961, "76923456"))
    End Sub

    <Fact>
    Public Sub SendCodesGiveTheirTexts()
        Assert.Equal("Send Successfully", DLLClass.Messages.GetMessageStringOnSendSms(-9))
        Assert.Equal("You don't Have Enough Credit", DLLClass.Messages.GetMessageStringOnSendSms(-3))
        ' A code with no text of its own answers "error".
        Assert.Equal("error", DLLClass.Messages.GetMessageStringOnSendSms(1234))
    End Sub
End Class
