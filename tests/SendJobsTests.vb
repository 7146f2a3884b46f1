''' <summary>
''' The outbox, the send window, the history and the delivery report, each run from the main
''' window against the gateway's stand-in on a fresh database, and the rules they rest on.
''' </summary>
Public Class SendJobsTests
    Implements IDisposable

    ''' <summary>
    ''' The gateway is created per test and released in Dispose.
    ''' </summary>
    Private ReadOnly gateway As New Gateway
    Private ReadOnly batches As New jalnerel.jalnereldsTableAdapters.BatchesTableAdapter
    Private ReadOnly reports As New jalnerel.jalnereldsTableAdapters.DeliveryReportTableAdapter

    Public Sub New()
        ' Here the folder that Fresh returns is not needed.
        Database.Fresh()
        Ui.TakeMessages()
        ' The phone book: group Friends with Ann, and Cid in no group.
        Dim contacts As New jalnerel.jalnereldsTableAdapters.MIRERA_ContactsTableAdapter
        Dim groups As New jalnerel.jalnereldsTableAdapters.grouptableTableAdapter
        groups.Addgroup("Friends")
        ' GetMaxId right after Ann's insert gives her id for the link. On a fresh database Friends
        ' is 1 and Cid becomes 2, ids that PendingBatch relies on.
        contacts.InsertContact("Ann", "", "Lee", Nothing, "", "", "", "", -1, "", "961-3123456", "", "", "", "", "", 1, -1, -1, False)
        Call New jalnerel.jalnereldsTableAdapters.contactgroupTableAdapter().Insertcontactgroup(contacts.GetMaxId(), groups.GetMaxId())
        contacts.InsertContact("Cid", "", "Roe", Nothing, "", "", "", "", -1, "", "961-3999999", "", "", "", "", "", 1, -1, -1, False)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The cleanup closes every child, turns sending immediately off, and presses the login
        ' form's button when a user status is set. It then closes what that left open, so the next
        ' test starts without this test's forms, option or login.
        Ui.Run(Sub()
                   For Each child In Main.MdiChildren
                       child.Close()
                   Next
                   Main.SendImmediatelyToolStripMenuItem.Checked = False
                   If Main.GETSETUserStatus Then Open(Of jalnerel.Formlogin)(Main.LogInToolStripMenuItem).Buttonlogin.PerformClick()
                   For Each child In Main.MdiChildren
                       child.Close()
                   Next
               End Sub)
        ' The gateway goes last, after every UI step of the cleanup has run.
        gateway.Dispose()
    End Sub

    ''' <summary>
    ''' A batch to send now as the new SMS window stores it: to group Friends (Ann), contact Cid,
    ''' the workbook numbers.xls with one number and the typed number 961-70111222; its id.
    ''' </summary>
    Private Function PendingBatch(ByVal text As String, ByVal credits As Integer) As Integer
        ' credits is the cost checked against the balance. 4 fits the friend account's 20, while
        ' 40 does not.
        batches.InsertBatch(Nothing, 0, Date.Now, New Date(2000, 1, 1, 12, 0, 0), 0, "Demo", 1, credits, text)
        ' GetMaxId returns a nullable value; right after the insert it holds the new batch's id.
        Dim id = batches.GetMaxId().Value
        Dim lists As New jalnerel.jalnereldsTableAdapters.BatchRcvListTableAdapter
        Dim receivers As New jalnerel.jalnereldsTableAdapters.BatchReceiversTableAdapter
        ' Each list row fills one kind of receiver and leaves the others at -1 or "-1": group 1,
        ' contact 2, the workbook name, then the typed number.
        lists.InsertBatchRcvList(id, -1, 1, "-1", "-1")
        lists.InsertBatchRcvList(id, 2, -1, "-1", "-1")
        lists.InsertBatchRcvList(id, -1, -1, "numbers.xls", "-1")
        lists.InsertBatchRcvList(id, -1, -1, "-1", "961-70111222")
        ' These four numbers are the expanded receivers: Ann, Cid, the workbook's number and the
        ' typed one. Each also gets a delivery report keyed by the number without its dash, such
        ' as "9613123456".
        For Each m In {"961-3123456", "961-3999999", "961-3555555", "961-70111222"}
            receivers.InsertBatchReceiver(id, m, -1)
            reports.InsertNew(id, m.Replace("-", ""))
        Next
        Return id
    End Function

    Private Function Status(ByVal batchId As Integer) As Integer
        ' Row 0 is read without a check, so call this only for a batch that still exists.
        Return batches.GetDataByBatchId(batchId)(0).BatchStatus
    End Function

    ''' <summary>Clicks the grid's first row as the user does.</summary>
    Private Shared Sub ClickFirstRow(ByVal grid As DataGridView)
        ' Setting CurrentCell alone does not raise CellClick. The protected OnCellClick is invoked
        ' for row 0, column 1, the same cell just made current.
        grid.CurrentCell = grid.Rows(0).Cells(1)
        GetType(DataGridView).GetMethod("OnCellClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(grid, {New DataGridViewCellEventArgs(1, 0)})
    End Sub

    Private Shared Function Items(ByVal list As ListBox) As String()
        ' GetItemText returns the text the list box displays, honouring DisplayMember for bound
        ' items.
        Return list.Items.Cast(Of Object).Select(Function(i) list.GetItemText(i)).ToArray()
    End Function

    ''' <summary>When the modal send window shows, presses Send, waits for the worker, notes the tree and closes it.</summary>
    Private Shared Function DriveSendWindow() As List(Of String)
        ' The send window is modal, so the thread stays inside ShowDialog while it is open. A
        ' Windows Forms timer still ticks in that modal loop and drives the window from there.
        Dim nodes As New List(Of String)
        Dim drive As New Windows.Forms.Timer With {.Interval = 100}
        Dim pressed = False
        AddHandler drive.Tick, Sub()
                                   Dim send = Application.OpenForms.OfType(Of jalnerel.FormSendBatch).FirstOrDefault()
                                   ' While the window is absent and Send is not yet pressed, the
                                   ' timer keeps waiting. Once pressed, the window's absence means
                                   ' it has closed, and the timer stops.
                                   If send Is Nothing Then
                                       If pressed Then drive.Stop()
                                   ElseIf Not pressed Then
                                       pressed = True
                                       send.ButtonSend.PerformClick()
                                   ElseIf send.ButtonCancel.Enabled Then
                                       drive.Stop()
                                       For Each n As TreeNode In send.TreeView1.Nodes
                                           nodes.Add(n.ImageKey & " " & n.Text)
                                       Next
                                       send.ButtonCancel.PerformClick()
                                   End If
                               End Sub
        drive.Start()
        ' The list is still empty here and fills during later ticks, so read it only after the
        ' click that opens the window returns.
        Return nodes
    End Function

    <Fact>
    Public Sub OutboxShowsAPendingBatchsReceiversAndDeletesIt()
        Dim id = PendingBatch("Hello friends", 4)
        PendingBatch("Hello again", 4)
        Ui.Run(Sub()
                   Dim outbox = Open(Of jalnerel.FormOutbox)(Main.OutboxToolStripMenuItem)
                   Assert.Equal(2, outbox.DGVMessageHistory.Rows.Count)
                   ' Clearing the status first proves that the delete rewrote it.
                   Main.ToolStripStatusOutbox.Text = ""
                   ClickFirstRow(outbox.DGVMessageHistory)
                   ' The lists mirror the batch's four receiver-list rows: group, contact,
                   ' workbook and typed number.
                   Assert.Equal({"Friends"}, Items(outbox.LBGroups))
                   Assert.Equal({"Cid Roe"}, Items(outbox.LBContacts))
                   Assert.Equal({"numbers.xls"}, Items(outbox.LBExcelNb))
                   Assert.Equal({"961-70111222"}, Items(outbox.lbAdditionalNB))
                   outbox.DeleteToolStripMenuItem.PerformClick()
                   Assert.Equal(1, outbox.DGVMessageHistory.Rows.Count)
                   Assert.Equal("Outbox: 1", Main.ToolStripStatusOutbox.Text)
               End Sub)
        ' The first row clicked was the first batch, and the delete reached the database.
        Assert.Equal(0, batches.GetDataByBatchId(id).Count)
    End Sub

    <Fact>
    Public Sub SendingTheOutboxMarksEachBatchWithTheGatewaysAnswerAndShowsTheNewBalance()
        Dim cheap = PendingBatch("Cheap", 4)
        Dim dear = PendingBatch("Dear", 40)
        Ui.Run(Sub()
                   LogIn("friend")
                   ' The friend account starts with a balance of 20.
                   Assert.Equal("Balance: 20", Main.ToolStripStatusBalance.Text)
                   Dim outbox = Open(Of jalnerel.FormOutbox)(Main.OutboxToolStripMenuItem)
                   Main.SetOutboxCount()
                   Dim nodes = DriveSendWindow()
                   ' The timer is already running, so it presses Send once this button opens the
                   ' send window.
                   outbox.GlassButton1.PerformClick()
                   ' Image keys 1 and 2 mark the two batches, and the third node has empty text.
                   ' Cheap goes out, while Dear's 40 credits exceed the balance.
                   Assert.Equal({"1 Cheap   ::(SEND SUCCESSFULLY)", "2 Dear   ::(YOU DON'T HAVE ENOUGH CREDIT)", "3 "}, nodes)
                   Assert.Equal(1, outbox.DGVMessageHistory.Rows.Count)
                   Assert.Equal("Outbox: 1", Main.ToolStripStatusOutbox.Text)
               End Sub)
        ' The balance label updates after the window closes, so it is polled: 20 - 4 = 16.
        Assert.True(Ui.WaitFor(Function() Main.ToolStripStatusBalance.Text = "Balance: 16"))
        Assert.Equal(1, Status(cheap))
        ' Dear keeps status 0 and stays in the outbox, which is the one row counted above.
        Assert.Equal(0, Status(dear))
        Assert.True(reports.GetDataByBatchId(cheap)(0).ServerBatchId > 0)
    End Sub

    <Fact>
    Public Sub SendingLoggedOutOpensTheLoginForm()
        PendingBatch("Hello", 4)
        Ui.Run(Sub()
                   Dim outbox = Open(Of jalnerel.FormOutbox)(Main.OutboxToolStripMenuItem)
                   DriveSendWindow()
                   outbox.GlassButton1.PerformClick()
                   ' Sending while logged out shows this message and opens the login form as an
                   ' MDI child.
                   Assert.Equal({"log in to send"}, Ui.Messages)
                   Assert.Single(Main.MdiChildren.OfType(Of jalnerel.Formlogin))
               End Sub)
    End Sub

    <Fact>
    Public Sub WithTheSendTimerOnThePendingBatchesGoOutAtLogin()
        Dim first = PendingBatch("Hello", 4)
        Dim second = PendingBatch("Again", 4)
        Ui.Messages.Clear()
        Ui.Run(Sub()
                   Main.Show()
                   ' The option is checked before logging in, so the login itself sends both
                   ' batches.
                   Main.SendImmediatelyToolStripMenuItem.Checked = True
                   LogIn("demo")
               End Sub)
        Assert.Equal({1, 1}, {Status(first), Status(second)})
        ' Demo starts at 100, and two 4-credit batches leave 92.
        Assert.Equal(92, New DLLClass.JalnerelWebReferences.Service().getBalance(Main.SetSessionLogIN))
        Assert.Equal({"Send Successfully"}, Ui.Messages)
    End Sub

    <Fact>
    Public Sub HistoryShowsSentBatchesRefreshesDeliveryAndRechecksUnknownOnes()
        Dim session = gateway.LogIn("demo")
        Dim sent = PendingBatch("Sent", 4)
        Dim unknown = PendingBatch("Unknown", 4)
        Dim sender As New DLLClass.ClassSendMessage
        ' Both batches are sent directly through the gateway session, outside the UI, and each
        ' send must return -9.
        Assert.Equal(-9, sender.SendMessagesByBatchId(session, sent))
        Assert.Equal(-9, sender.SendMessagesByBatchId(session, unknown))
        ' Status 3 displays as "unknown" in the history grid, beside the sent batch's 1, which
        ' displays as "sent".
        batches.UpdateBatch(3, unknown)
        Ui.Run(Sub()
                   LogIn("demo")
                   Dim history = Open(Of jalnerel.FormMessagesHistory)(Main.HistoryToolStripMenuItem)
                   Dim grid = history.DGVMessageHistory
                   Assert.Equal({"sent", "unknown"}, grid.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells(history.Status.Index).FormattedValue.ToString()))
                   ClickFirstRow(grid)
                   Assert.True(history.Panel1.Visible)
                   Assert.Equal({"Friends"}, Items(history.LBGroups))
                   ' There is one delivery row per receiver number stored by PendingBatch.
                   Assert.Equal(4, history.DataGridView1.Rows.Count)
                   Assert.Equal("Wait For Delivery Report", history.DataGridView1.Rows(0).Cells(history.DeliveryStatusDataGridViewTextBoxColumn.Index).Value)

                   ' Refresh fetches the reports, turning row 0 into Delivered with a Date for its
                   ' delivery time.
                   history.ButtonRefresh.PerformClick()
                   Assert.Equal("Delivered", history.DataGridView1.Rows(0).Cells(history.DeliveryStatusDataGridViewTextBoxColumn.Index).Value)
                   Assert.IsType(Of Date)(history.DataGridView1.Rows(0).Cells(history.DeliveryDateDataGridViewTextBoxColumn.Index).Value)

                   history.ButtonRefreshBtach.PerformClick()
                   Assert.Equal({"sent", "sent"}, grid.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells(history.Status.Index).FormattedValue.ToString()))

                   ClickFirstRow(grid)
                   history.DeleteToolStripMenuItem.PerformClick()
                   Assert.Equal(1, grid.Rows.Count)
               End Sub)
        Assert.Equal(0, batches.GetDataByBatchId(sent).Count)
        Assert.All(reports.GetDataByBatchId(unknown).Rows.Cast(Of jalnerel.jalnerelds.DeliveryReportRow).Select(Function(r) r.DeliveryStatus), Sub(s) Assert.Equal("Delivered", s))
    End Sub

    <Fact>
    Public Sub DeletingDeliveryReportRowsSavesAtOnce()
        Dim id = PendingBatch("Hello", 4)
        Ui.Run(Sub()
                   Dim report = Open(Of jalnerel.FormDeliveryReport)(Main.DeliveryReportToolStripMenuItem)
                   Dim grid = report.DataGridViewDeliveryReport
                   Assert.Equal(4, grid.Rows.Count)
                   grid.Rows(0).Selected = True
                   ' The Delete key on the selected row, as the user deletes it.
                   GetType(DataGridView).GetMethod("ProcessDeleteKey", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(grid, {Keys.Delete})
                   Assert.Equal(3, grid.Rows.Count)
                   ' A report stored while the window is open shows on Refresh.
                   reports.InsertNew(id, "9613000000")
                   report.GlassButton1.PerformClick()
                   Assert.Equal(4, grid.Rows.Count)
               End Sub)
        ' Three rows remained after the delete, plus the one inserted, gives 4. So the deletion
        ' was saved at once and not held until a later save.
        Assert.Equal(4, reports.GetDataByBatchId(id).Count)
    End Sub
End Class
