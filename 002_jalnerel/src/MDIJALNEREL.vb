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

    Private Sub MDIJALNEREL_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        shownWindow = Me
        ShowStatusTexts()
    End Sub

    Private Shared Sub OpenChild(ByVal child As Form)
        child.MdiParent = shownWindow
        child.Show()
        child.BringToFront()
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        OpenChild(Formaboutus)
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub
End Class
