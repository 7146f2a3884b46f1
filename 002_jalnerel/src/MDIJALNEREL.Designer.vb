<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MDIJALNEREL
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MessagesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PhoneBookToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AccountToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LogInToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NewSmsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CustomMessageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SavedMessagesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OutboxToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HistoryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DeliveryReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SendImmediatelyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GroupsContactsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SynchroniseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TransferBalanceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.ToolStripButtonLogIn = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButtonNewSms = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButtonOutbox = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButtonHistory = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButtonPhoneBook = New System.Windows.Forms.ToolStripButton
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusUser = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusOnline = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusBalance = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusOutbox = New System.Windows.Forms.ToolStripStatusLabel
        Me.MenuStrip1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.MessagesToolStripMenuItem, Me.PhoneBookToolStripMenuItem, Me.AccountToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(800, 24)
        Me.MenuStrip1.TabIndex = 0
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LogInToolStripMenuItem, Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Text = "&File"
        '
        'LogInToolStripMenuItem
        '
        Me.LogInToolStripMenuItem.Name = "LogInToolStripMenuItem"
        Me.LogInToolStripMenuItem.Text = "Log In / Log Out"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Text = "E&xit"
        '
        'MessagesToolStripMenuItem
        '
        Me.MessagesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewSmsToolStripMenuItem, Me.CustomMessageToolStripMenuItem, Me.SavedMessagesToolStripMenuItem, Me.OutboxToolStripMenuItem, Me.HistoryToolStripMenuItem, Me.DeliveryReportToolStripMenuItem, Me.SendImmediatelyToolStripMenuItem})
        Me.MessagesToolStripMenuItem.Name = "MessagesToolStripMenuItem"
        Me.MessagesToolStripMenuItem.Text = "&Messages"
        '
        'NewSmsToolStripMenuItem
        '
        Me.NewSmsToolStripMenuItem.Name = "NewSmsToolStripMenuItem"
        Me.NewSmsToolStripMenuItem.Text = "New SMS"
        '
        'CustomMessageToolStripMenuItem
        '
        Me.CustomMessageToolStripMenuItem.Name = "CustomMessageToolStripMenuItem"
        Me.CustomMessageToolStripMenuItem.Text = "Custom Message"
        '
        'SavedMessagesToolStripMenuItem
        '
        Me.SavedMessagesToolStripMenuItem.Name = "SavedMessagesToolStripMenuItem"
        Me.SavedMessagesToolStripMenuItem.Text = "Saved Messages"
        '
        'OutboxToolStripMenuItem
        '
        Me.OutboxToolStripMenuItem.Name = "OutboxToolStripMenuItem"
        Me.OutboxToolStripMenuItem.Text = "Outbox"
        '
        'HistoryToolStripMenuItem
        '
        Me.HistoryToolStripMenuItem.Name = "HistoryToolStripMenuItem"
        Me.HistoryToolStripMenuItem.Text = "History"
        '
        'DeliveryReportToolStripMenuItem
        '
        Me.DeliveryReportToolStripMenuItem.Name = "DeliveryReportToolStripMenuItem"
        Me.DeliveryReportToolStripMenuItem.Text = "Delivery Report"
        '
        'SendImmediatelyToolStripMenuItem
        '
        Me.SendImmediatelyToolStripMenuItem.Name = "SendImmediatelyToolStripMenuItem"
        Me.SendImmediatelyToolStripMenuItem.CheckOnClick = True
        Me.SendImmediatelyToolStripMenuItem.Text = "Send Immediately"
        '
        'PhoneBookToolStripMenuItem
        '
        Me.PhoneBookToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GroupsContactsToolStripMenuItem, Me.SynchroniseToolStripMenuItem})
        Me.PhoneBookToolStripMenuItem.Name = "PhoneBookToolStripMenuItem"
        Me.PhoneBookToolStripMenuItem.Text = "&Phone Book"
        '
        'GroupsContactsToolStripMenuItem
        '
        Me.GroupsContactsToolStripMenuItem.Name = "GroupsContactsToolStripMenuItem"
        Me.GroupsContactsToolStripMenuItem.Text = "Groups and Contacts"
        '
        'SynchroniseToolStripMenuItem
        '
        Me.SynchroniseToolStripMenuItem.Name = "SynchroniseToolStripMenuItem"
        Me.SynchroniseToolStripMenuItem.Text = "Synchronise"
        '
        'AccountToolStripMenuItem
        '
        Me.AccountToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TransferBalanceToolStripMenuItem})
        Me.AccountToolStripMenuItem.Name = "AccountToolStripMenuItem"
        Me.AccountToolStripMenuItem.Text = "&Account"
        '
        'TransferBalanceToolStripMenuItem
        '
        Me.TransferBalanceToolStripMenuItem.Name = "TransferBalanceToolStripMenuItem"
        Me.TransferBalanceToolStripMenuItem.Text = "Transfer Balance"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Text = "&Help"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Text = "&About"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButtonLogIn, Me.ToolStripButtonNewSms, Me.ToolStripButtonOutbox, Me.ToolStripButtonHistory, Me.ToolStripButtonPhoneBook})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 24)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(800, 25)
        Me.ToolStrip1.TabIndex = 1
        '
        'ToolStripButtonLogIn
        '
        Me.ToolStripButtonLogIn.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButtonLogIn.Name = "ToolStripButtonLogIn"
        Me.ToolStripButtonLogIn.Text = "Log In"
        '
        'ToolStripButtonNewSms
        '
        Me.ToolStripButtonNewSms.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButtonNewSms.Name = "ToolStripButtonNewSms"
        Me.ToolStripButtonNewSms.Text = "New SMS"
        '
        'ToolStripButtonOutbox
        '
        Me.ToolStripButtonOutbox.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButtonOutbox.Name = "ToolStripButtonOutbox"
        Me.ToolStripButtonOutbox.Text = "Outbox"
        '
        'ToolStripButtonHistory
        '
        Me.ToolStripButtonHistory.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButtonHistory.Name = "ToolStripButtonHistory"
        Me.ToolStripButtonHistory.Text = "History"
        '
        'ToolStripButtonPhoneBook
        '
        Me.ToolStripButtonPhoneBook.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButtonPhoneBook.Name = "ToolStripButtonPhoneBook"
        Me.ToolStripButtonPhoneBook.Text = "Phone Book"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusUser, Me.ToolStripStatusOnline, Me.ToolStripStatusBalance, Me.ToolStripStatusOutbox})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 578)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(800, 22)
        Me.StatusStrip1.TabIndex = 2
        '
        'ToolStripStatusUser
        '
        Me.ToolStripStatusUser.Name = "ToolStripStatusUser"
        Me.ToolStripStatusUser.Text = "No user Logged In"
        '
        'ToolStripStatusOnline
        '
        Me.ToolStripStatusOnline.Name = "ToolStripStatusOnline"
        Me.ToolStripStatusOnline.Text = "OFFLINE"
        '
        'ToolStripStatusBalance
        '
        Me.ToolStripStatusBalance.Name = "ToolStripStatusBalance"
        Me.ToolStripStatusBalance.Text = "Balance: 0"
        '
        'ToolStripStatusOutbox
        '
        Me.ToolStripStatusOutbox.Name = "ToolStripStatusOutbox"
        Me.ToolStripStatusOutbox.Text = "Outbox: 0"
        '
        'MDIJALNEREL
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.FormBackGround
        Me.ClientSize = New System.Drawing.Size(800, 600)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "MDIJALNEREL"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Jalnerel SMS Manager"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MessagesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PhoneBookToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AccountToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LogInToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewSmsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CustomMessageToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SavedMessagesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OutboxToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HistoryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeliveryReportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SendImmediatelyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GroupsContactsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SynchroniseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TransferBalanceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButtonLogIn As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonNewSms As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonOutbox As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonHistory As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonPhoneBook As System.Windows.Forms.ToolStripButton
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusUser As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusOnline As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusBalance As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusOutbox As System.Windows.Forms.ToolStripStatusLabel
End Class
