''' <summary>
''' The main window: an MDI container whose status bar shows the user, ONLINE/OFFLINE, the
''' balance and the outbox count. The session state is Shared because the other forms reach
''' this window through its default instance, which is per thread (FormSendBatch's worker sets
''' it too); the labels of the window that was shown follow it.
''' </summary>
Public Class MDIJALNEREL

    Private Shared shownWindow As MDIJALNEREL
    Private Shared sessionLogIn As String = String.Empty
    Private Shared userStatus As Boolean
    Private Shared senderIds() As String
    Private Shared isUserLicence As Boolean
    Private Shared statusTexts() As String = {"No user Logged In", "OFFLINE", "Balance: 0", "Outbox: 0"}

    Public Property SetSessionLogIN() As String
        Get
            Return sessionLogIn
        End Get
        Set(ByVal value As String)
            sessionLogIn = value
        End Set
    End Property

    Public Property GETSETUserStatus() As Boolean
        Get
            Return userStatus
        End Get
        Set(ByVal value As Boolean)
            userStatus = value
        End Set
    End Property

    Public Property setsenderid() As String()
        Get
            Return senderIds
        End Get
        Set(ByVal value As String())
            senderIds = value
        End Set
    End Property

    Public WriteOnly Property SetUser() As String
        Set(ByVal value As String)
            ShowStatus(0, value)
        End Set
    End Property

    Public WriteOnly Property ChangeStatus() As String
        Set(ByVal value As String)
            ShowStatus(1, value)
        End Set
    End Property

    Public WriteOnly Property SetBalance() As Double
        Set(ByVal value As Double)
            ShowStatus(2, "Balance: " & value)
        End Set
    End Property

    ''' <summary>Checked in the Messages menu: new batches are sent at once, and after login.</summary>
    Public ReadOnly Property GetSetSendTimer() As Boolean
        Get
            Return SendImmediatelyToolStripMenuItem.Checked
        End Get
    End Property

    ' No licence exists for this copy: it stays unlicensed.
    Public ReadOnly Property GetIsLicense() As Boolean
        Get
            Return False
        End Get
    End Property

    Public ReadOnly Property getlicenseString() As String
        Get
            Return String.Empty
        End Get
    End Property

    Public ReadOnly Property GetSetUserNameLisence() As String
        Get
            Return String.Empty
        End Get
    End Property

    Public Property GetSetIsUserLisence() As Boolean
        Get
            Return isUserLicence
        End Get
        Set(ByVal value As Boolean)
            isUserLicence = value
        End Set
    End Property

    Private Shared Sub ShowStatus(ByVal index As Integer, ByVal text As String)
        statusTexts(index) = text
        Dim window As MDIJALNEREL = shownWindow
        If window Is Nothing OrElse window.IsDisposed Then Exit Sub
        If window.InvokeRequired Then
            window.BeginInvoke(New MethodInvoker(AddressOf window.ShowStatusTexts))
        Else
            window.ShowStatusTexts()
        End If
    End Sub

    Private Sub ShowStatusTexts()
        ToolStripStatusUser.Text = statusTexts(0)
        ToolStripStatusOnline.Text = statusTexts(1)
        ToolStripStatusBalance.Text = statusTexts(2)
        ToolStripStatusOutbox.Text = statusTexts(3)
    End Sub

    ''' <summary>Shows how many batches wait in the outbox (BatchStatus 0).</summary>
    Public Shared Sub SetOutboxCount()
        Dim batches As New jalnereldsTableAdapters.BatchesTableAdapter
        ShowStatus(3, "Outbox: " & batches.GetDataByPending().Count)
    End Sub

    Private Sub MDIJALNEREL_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The first start makes the database beside the program.
        Dim tables As New DLLClass.DBAddTables
        tables.GetSetTables()
        shownWindow = Me
        SetOutboxCount()
        ShowStatusTexts()
    End Sub

    ''' <summary>
    ''' Shows the form inside the main window. Under Mono the windows inside share the main
    ''' window's BindingContext, and only the first one's bound lists fill: each gets its own.
    ''' </summary>
    Private Shared Sub OpenChild(ByVal child As Form)
        child.BindingContext = New BindingContext
        child.MdiParent = shownWindow
        child.Show()
        child.BringToFront()
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        OpenChild(Formaboutus)
    End Sub

    Private Sub LogInToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LogInToolStripMenuItem.Click, ToolStripButtonLogIn.Click
        OpenChild(Formlogin)
    End Sub

    Private Sub NewSmsToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles NewSmsToolStripMenuItem.Click, ToolStripButtonNewSms.Click
        OpenChild(FormSendSms)
    End Sub

    Private Sub CustomMessageToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CustomMessageToolStripMenuItem.Click
        OpenChild(FormCustomMessage)
    End Sub

    Private Sub SavedMessagesToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SavedMessagesToolStripMenuItem.Click
        OpenChild(viewallmessage)
    End Sub

    Private Sub OutboxToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles OutboxToolStripMenuItem.Click, ToolStripButtonOutbox.Click
        OpenChild(FormOutbox)
    End Sub

    Private Sub HistoryToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles HistoryToolStripMenuItem.Click, ToolStripButtonHistory.Click
        OpenChild(FormMessagesHistory)
    End Sub

    Private Sub DeliveryReportToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DeliveryReportToolStripMenuItem.Click
        OpenChild(FormDeliveryReport)
    End Sub

    Private Sub GroupsContactsToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupsContactsToolStripMenuItem.Click, ToolStripButtonPhoneBook.Click
        OpenChild(FormAddGroupsContacts)
    End Sub

    Private Sub SynchroniseToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SynchroniseToolStripMenuItem.Click
        OpenChild(FormSynchronisation)
    End Sub

    Private Sub TransferBalanceToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TransferBalanceToolStripMenuItem.Click
        OpenChild(FormTransferBalance)
    End Sub

    ''' <summary>Sends every pending batch without showing the send window (after login and after custom messages).</summary>
    Public Sub SendAuto()
        Using send As New FormSendBatch
            send.SendAuto()
        End Using
    End Sub

    ''' <summary>Shows the modal send window for every pending batch; it answers Cancel (2) when it closes itself.</summary>
    Public Function SendAutoReturn() As DialogResult
        Return SendByBatchId(-1)
    End Function

    ''' <summary>Shows the modal send window for the one batch just stored (all pending ones for -1), then recounts the outbox.</summary>
    Public Function SendByBatchId(ByVal batchid As Integer) As DialogResult
        Using send As New FormSendBatch
            send.batchidtosend = batchid
            SendByBatchId = send.ShowDialog()
        End Using
        SetOutboxCount()
    End Function

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub
End Class
