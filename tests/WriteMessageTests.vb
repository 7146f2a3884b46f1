''' <summary>
''' Writing messages from the main window on a fresh database: a new SMS (FormSendSms), drafts
''' (viewallmessage) and custom messages (FormCustomMessage), and the rules they rest on.
''' </summary>
Public Class WriteMessageTests

    ''' <summary>
    ''' Each test gets a new class instance, so every test starts from its own fresh database
    ''' folder, which the first test also uses to hold its workbook.
    ''' </summary>
    Private ReadOnly dir As String = Database.Fresh()
    Private ReadOnly batches As New jalnerel.jalnereldsTableAdapters.BatchesTableAdapter
    Private ReadOnly receivers As New jalnerel.jalnereldsTableAdapters.BatchReceiversTableAdapter

    Public Sub New()
        ' The message record is shared module state on the single UI thread, so texts left by
        ' earlier tests are dropped here; the assertions on Ui.Messages then see only this test's
        ' boxes.
        Ui.TakeMessages()
        ' The phone book: group Friends with Ann and Bob, and Cid in no group.
        Dim contacts As New jalnerel.jalnereldsTableAdapters.MIRERA_ContactsTableAdapter
        Dim groups As New jalnerel.jalnereldsTableAdapters.grouptableTableAdapter
        ' The group is added before any contact, so groups.GetMaxId() below returns its id for
        ' every link.
        groups.Addgroup("Friends")
        For Each c In {({"Ann", "Q", "Lee", "Mr", "961-3123456"}), ({"Bob", "R", "Day", "Mr", "961-70111222"}), ({"Cid", Nothing, "Roe", "Dr", "961-3999999"})}
            ' GetMaxId() returns the contact just inserted, so the first two rows are linked to
            ' the group and the third stays out; the tree label therefore reads Friends(2).
            contacts.InsertContact(c(0), c(1), c(2), Nothing, c(3), "", "", "", -1, "", c(4), "", "", "", "", "", 1, -1, -1, False)
            If c(0) <> "Cid" Then Call New jalnerel.jalnereldsTableAdapters.contactgroupTableAdapter().Insertcontactgroup(contacts.GetMaxId(), groups.GetMaxId())
        Next
    End Sub

    ''' <summary>
    ''' Clicks the login button with the fields left empty and closes the login form; the first test
    ''' calls it to end the session it began with LogIn.
    ''' </summary>
    Private Shared Sub LogOut()
        Dim login = Open(Of jalnerel.Formlogin)(Main.LogInToolStripMenuItem)
        login.Buttonlogin.PerformClick()
        login.Close()
    End Sub

    ''' <summary>Opens the window from its menu entry and waits until the group tree is filled by its worker.</summary>
    Private Shared Function OpenWithGroups(Of T As Form)(ByVal entry As ToolStripMenuItem) As T
        ' Open must run on the UI thread, but the wait must not, or the worker's results could
        ' never be handed back to the tree.
        Dim form As T = Nothing
        Ui.Run(Sub() form = Open(Of T)(entry))
        Dim tree = CType(form.Controls.Find("TVGroups", True).Single(), TreeView)
        ' WaitFor polls on the UI thread every 50 ms, up to 20 seconds, until the worker has added
        ' the one group node.
        Assert.True(Ui.WaitFor(Function() tree.Nodes.Count = 1 AndAlso tree.Nodes(0).Text = "Friends(2)"))
        Return form
    End Function

    Private Function Batch(ByVal index As Integer) As jalnerel.jalnerelds.BatchesRow
        ' Reads every batch again on each call, so it sees rows written after the form's last
        ' action.
        Return batches.GetData()(index)
    End Function

    Private Function ReceiversOf(ByVal batchId As Integer) As String()
        ' The mobiles are sorted so the assertions do not depend on the order in which receivers
        ' were stored.
        Return receivers.GetDataByLinkbatch(batchId).Rows.Cast(Of jalnerel.jalnerelds.BatchReceiversRow).Select(Function(r) r.ContactMobile).OrderBy(Function(m) m).ToArray()
    End Function

    <Fact>
    Public Sub NewSmsToGroupContactTypedAndExcelNumbersIsStoredPendingOnce()
        Dim book = IO.Path.Combine(dir, "numbers.xlsx")
        ' Builds the workbook through Excel automation, so the test needs Excel on the machine.
        Dim excel As New Microsoft.Office.Interop.Excel.Application
        Dim sheet As Microsoft.Office.Interop.Excel.Worksheet = excel.Workbooks.Add().Worksheets(1)
        ' Laid out like the sample: a header row, then the numbers.
        sheet.Cells(1, 1) = "Mobile number"
        sheet.Cells(1, 2) = "Country Code"
        sheet.Cells(2, 1) = "70222444"
        sheet.Cells(3, 1) = "03 123456"
        sheet.Cells(3, 2) = "961"
        sheet.Cells(4, 1) = "12"
        sheet.Cells(5, 1) = "5551234"
        sheet.Cells(5, 2) = "33"
        sheet.SaveAs(book)
        ' Removed first, so the later existence check shows the sample button wrote the file
        ' itself.
        IO.File.Delete(Application.StartupPath & "\Sample.xls")
        Using gateway As New Gateway
            Ui.Run(Sub() LogIn("demo"))
            Dim form = OpenWithGroups(Of jalnerel.FormSendSms)(Main.NewSmsToolStripMenuItem)
            Ui.Run(Sub()
                       Assert.Equal({"Jalnerel", "Demo"}, form.ComboBox1.Items.Cast(Of String))
                       ' Index 1 picks the second sender name, and that name is what the batch row
                       ' stores as SenderID.
                       form.ComboBox1.SelectedIndex = 1
                       form.TVGroups.Nodes(0).Checked = True
                       form.TVContact.Nodes(0).Nodes(0).Checked = True
                       For Each number In {"03123456", "70111333", "3999999"}
                           ' The last one in the United States: 1-3999999, not Cid's 961-3999999.
                           If number = "3999999" Then form.cbcountryname.SelectedValue = 5
                           form.TextBoxUnknownContact.Text = number
                           form.ButtonAdditionalNB.PerformClick()
                       Next
                       ' Set up before the click, because ShowDialog blocks the UI thread; the
                       ' timer ticks inside the dialog's own loop and fills in the path.
                       AnswerFileDialog(form.ofdExcel, book)
                       form.ButtonGetExcel.PerformClick()
                       ' Rows with no country code take 961, and the leading zero of "03 123456"
                       ' is dropped, which gives 961-3123456.
                       Assert.Equal({"961-70222444", "961-3123456", "33-5551234"}, form.LBExcelNb.Nodes.Cast(Of TreeNode).Select(Function(n) n.Text))
                       Assert.Equal("Erro in line:" & Environment.NewLine & " 4", form.LabelExcelError.Text)
                       form.TextBoxMessegeBody.Text = New String("a"c, 161)
                       ' 161 plain characters are one more than 160, so the body needs two parts.
                       Assert.Equal("2", form.LabelMessageNB.Text)
                       form.dtptosend.Value = New Date(2030, 5, 6)
                       form.cbhour.SelectedIndex = 7
                       ' Hour index 7 and minute index 8 show up as 07:08 in the stored send date.
                       form.cbminute.SelectedIndex = 8
                       form.ButtonSend.PerformClick()

                       Assert.Equal("Outbox: 1", Main.ToolStripStatusOutbox.Text)
                       ' Concatenating the body and the workbook name asserts that both were
                       ' cleared after sending.
                       Assert.Equal("", form.TextBoxMessegeBody.Text & form.SetGetExcelFileName)
                       Assert.False(form.TVContact.Nodes(0).Nodes(0).Checked)
                       form.GlassButton1.PerformClick()
                       Assert.True(IO.File.Exists(Application.StartupPath & "\Sample.xls"))
                       form.Close()
                       LogOut()
                   End Sub)
        End Using
        Dim row = Batch(0)
        ' Seven distinct numbers remain once duplicates such as 961-3123456 are merged;
        ' ReceiverCount 14 matches seven numbers times two message parts.
        Assert.Equal({0, 14, 1}, {row.BatchStatus, row.ReceiverCount, row.BatchType})
        Assert.Equal("Demo", row.SenderID)
        Assert.Equal(New Date(2030, 5, 6, 7, 8, 1), row.SendDate)
        ' The batch keeps the machine's current UTC offset in hours.
        Assert.Equal(CDec(TimeZone.CurrentTimeZone.GetUtcOffset(Now).TotalHours), row.GMT)
        Dim saved As New jalnerel.jalnerelds.MessagesDataTable
        Call New jalnerel.jalnereldsTableAdapters.MessagesTableAdapter().Fill(saved)
        Assert.Equal(New String("a"c, 161), saved(0).MessageBody)
        Assert.Equal({"1-3999999", "33-5551234", "961-3123456", "961-3999999", "961-70111222", "961-70111333", "961-70222444"}, ReceiversOf(row.BatchID))
        ' One delivery report row for each of the seven distinct numbers.
        Assert.Equal(7, New jalnerel.jalnereldsTableAdapters.DeliveryReportTableAdapter().GetDataByBatchId(row.BatchID).Count)
        Dim typed As New jalnerel.jalnerelds.BatchRcvListAdditionalNbDataTable
        Call New jalnerel.jalnereldsTableAdapters.BatchRcvListAdditionalNbTableAdapter().FillForAdditionalNumber(typed, row.BatchID)
        ' Only typed numbers that matched nothing else are kept as additional; 961-3123456, typed
        ' as 03123456, already belongs to a group member and is absent.
        Assert.Equal({"961-70111333", "1-3999999"}, typed.Rows.Cast(Of jalnerel.jalnerelds.BatchRcvListAdditionalNbRow).Select(Function(r) r.AdditionalNumber))
        Dim group As New jalnerel.jalnerelds.grouptableByBatchDataTable
        Call New jalnerel.jalnereldsTableAdapters.grouptableByBatchTableAdapter().FillgourpBybatchid(group, row.BatchID)
        Assert.Equal({"Friends"}, group.Rows.Cast(Of jalnerel.jalnerelds.grouptableByBatchRow).Select(Function(g) g.groupname))
    End Sub

    <Fact>
    Public Sub TheMistakesShowTheirMessagesAndSendNowStoresTheImmediateDate()
        Dim form = OpenWithGroups(Of jalnerel.FormSendSms)(Main.NewSmsToolStripMenuItem)
        Ui.Run(Sub()
                   form.TextBoxMessegeBody.Text = "hi"
                   form.ButtonSend.PerformClick()
                   ' Sending with nothing chosen stores no batch and shows a message box, which
                   ' the UI module answers and records.
                   Assert.Equal({"0 Receivers Not Available"}, Ui.Messages)
                   ' Only "12" produces a box; 70111333 becomes 961-70111333, and 70-111333 adds
                   ' no second entry and shows no message.
                   For Each typed In {"12", "70111333", "70-111333"}
                       form.TextBoxUnknownContact.Text = typed
                       form.ButtonAdditionalNB.PerformClick()
                   Next
                   Assert.Equal({"0 Receivers Not Available", "Invalid Number"}, Ui.Messages)
                   Assert.Equal({"961-70111333"}, form.LBAdditionalNB.Items.Cast(Of String))
                   form.TVGroups.Nodes(0).Nodes(0).Checked = True
                   form.TextBoxMessegeBody.Text = "C:\run"
                   ' "C:\run" has six characters, but the backslash is an extended GSM character
                   ' that costs two, so the counter reads 7.
                   Assert.Equal("7", form.LabelCounter.Text)
                   form.RBUnicode.Checked = True
                   form.TextBoxMessegeBody.Text = New String("ب"c, 70)
                   ' A Unicode part holds 70 characters, so 70 fit in one part and 71 need two.
                   Assert.Equal("1", form.LabelMessageNB.Text)
                   form.TextBoxMessegeBody.Text &= "ب"
                   Assert.Equal("2", form.LabelMessageNB.Text)
                   form.ButtonSendNow.PerformClick()
                   form.Close()
               End Sub)
        Dim row = Batch(0)
        ' Two receivers times two Unicode parts give ReceiverCount 4.
        Assert.Equal({0, 4, 6}, {row.BatchStatus, row.ReceiverCount, row.BatchType})
        Assert.Equal("DefaultSendId", row.SenderID)
        ' Send Now stores this fixed date rather than the current time; the custom message test
        ' expects the same date.
        Assert.Equal(New Date(2000, 1, 1, 12, 0, 0), row.SendDate)
        Assert.Equal({"961-3123456", "961-70111333"}, ReceiversOf(row.BatchID))
    End Sub

    <Fact>
    Public Sub WithTheSendTimerOnTheNewBatchGoesToTheSendWindow()
        Dim form = OpenWithGroups(Of jalnerel.FormSendSms)(Main.NewSmsToolStripMenuItem)
        Ui.Run(Sub()
                   ' Toggles a setting on the shared main window, so the test toggles it back at
                   ' the end to leave the other tests unaffected.
                   Main.SendImmediatelyToolStripMenuItem.PerformClick()
                   form.TVContact.Nodes(0).Checked = True
                   form.TextBoxMessegeBody.Text = "now"
               End Sub)
        ' With the setting on, the click shows the send window modally and does not return;
        ' running it from another task leaves the test thread free to poll through the UI thread's
        ' queue.
        Dim sending = Threading.Tasks.Task.Run(Sub() Ui.Run(Sub() form.ButtonSendNow.PerformClick()))
        Dim send As jalnerel.FormSendBatch = Nothing
        Assert.True(Ui.WaitFor(Function()
                                   send = Application.OpenForms.OfType(Of jalnerel.FormSendBatch).SingleOrDefault()
                                   Return send IsNot Nothing AndAlso send.Visible
                               End Function))
        Ui.Run(Sub()
                   ' The send window lists the new batch under its id, next to a node named -1.
                   Assert.Equal({Batch(0).BatchID.ToString(), "-1"}, send.TreeView1.Nodes.Cast(Of TreeNode).Select(Function(n) n.Name))
                   send.ButtonCancel.PerformClick()
               End Sub)
        ' Cancel ends the modal window, so the click can finish and the task completes.
        sending.Wait()
        Ui.Run(Sub()
                   Main.SendImmediatelyToolStripMenuItem.PerformClick()
                   form.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub ADraftIsSavedEditedListedSentAndDeleted()
        Dim form = OpenWithGroups(Of jalnerel.FormSendSms)(Main.NewSmsToolStripMenuItem)
        Dim drafts As jalnerel.viewallmessage = Nothing
        Ui.Run(Sub()
                   form.TextBoxMessegeBody.Text = "draft"
                   form.ButtonSave.PerformClick()
                   drafts = Open(Of jalnerel.viewallmessage)(Main.SavedMessagesToolStripMenuItem)
                   ' Column 1 of the grid holds the saved message body.
                   Assert.Equal({"draft"}, drafts.DGVMessageBody.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(1).Value)))
                   drafts.DGVMessageBody.CurrentCell = drafts.DGVMessageBody.Rows(0).Cells(1)
                   drafts.ButtonSend.PerformClick()
                   ' Sending a draft loads it into the open SMS form and closes the list.
                   Assert.True(drafts.IsDisposed)
                   Assert.Equal("draft", form.TextBoxMessegeBody.Text)
                   form.TextBoxMessegeBody.Text = "draft, edited"
                   form.ButtonSave.PerformClick()

                   drafts = Open(Of jalnerel.viewallmessage)(Main.SavedMessagesToolStripMenuItem)
                   ' Saving the edited draft replaces the first draft instead of adding a second
                   ' row.
                   Assert.Equal({"draft, edited"}, drafts.DGVMessageBody.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(1).Value)))
                   drafts.DGVMessageBody.CurrentCell = drafts.DGVMessageBody.Rows(0).Cells(1)
                   drafts.ButtonSend.PerformClick()
                   form.TVContact.Nodes(0).Checked = True
                   form.ButtonSend.PerformClick()
                   Dim id = New jalnerel.mirera_MessageBody().GetMax()
                   ' The batch links to the newest message body, and it is the only batch written.
                   Assert.Equal({id, 1}, {Batch(0).LinkMessage, batches.GetData().Count})

                   drafts = Open(Of jalnerel.viewallmessage)(Main.SavedMessagesToolStripMenuItem)
                   drafts.DGVMessageBody.CurrentCell = drafts.DGVMessageBody.Rows(0).Cells(1)
                   drafts.ButtonDelete.PerformClick()
                   Assert.Equal(0, drafts.DGVMessageBody.Rows.Count)
                   drafts.Close()
                   form.Close()
               End Sub)
        ' The whole draft cycle shows no message box.
        Assert.Empty(Ui.Messages)
    End Sub

    <Fact>
    Public Sub ACustomMessageIsOneBatchPerChosenContactWithTheirNames()
        Dim form = OpenWithGroups(Of jalnerel.FormCustomMessage)(Main.CustomMessageToolStripMenuItem)
        Ui.Run(Sub()
                   For Each placeholder In {form.ButtonAddTittle, form.ButtonAddFname, form.ButtonMiddleName, form.ButtonLastName}
                       ' Each button adds one contact field as a placeholder, filled in per
                       ' contact when sending.
                       placeholder.PerformClick()
                   Next
                   form.TextBoxMessegeBody.Text &= " hi"
                   form.TVGroups.Nodes(0).Checked = True
                   form.TVContact.Nodes(0).Checked = True
                   form.ButtonSend.PerformClick()
                   ' Three contacts are chosen through the group and the single contact node,
                   ' which gives one batch each and Outbox: 3.
                   Assert.Equal("Outbox: 3", Main.ToolStripStatusOutbox.Text)
                   Assert.DoesNotContain(form.TVGroups.Nodes(0).Nodes.Cast(Of TreeNode), Function(n) n.Checked)
                   form.TextBoxMessegeBody.Text = "now"
                   form.TVContact.Nodes(0).Checked = True
                   form.ButonSendNow.PerformClick()
                   form.Close()
               End Sub)
        Dim rows = batches.GetData().Rows.Cast(Of jalnerel.jalnerelds.BatchesRow)
        ' Each body is the title, first, middle and last name with " hi" added; the third contact
        ' has no middle name.
        Assert.Equal({"DrCid Roe hi", "MrAnnQLee hi", "MrBobRDay hi", "now"}, rows.Select(Function(r) r.MessageBody).OrderBy(Function(b) b))
        Assert.Equal({"now"}, rows.Where(Function(r) r.SendDate = New Date(2000, 1, 1, 12, 0, 0)).Select(Function(r) r.MessageBody))
        ' Every batch, including the Send Now one, has exactly one receiver.
        Assert.All(rows, Sub(r) Assert.Equal({1}, ReceiversOf(r.BatchID).Select(Function(m) 1)))
        Assert.All(rows, Sub(r) Assert.Equal({0, 1}, {r.BatchStatus, r.ReceiverCount}))
    End Sub
End Class
