<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormOutbox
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormOutbox))
        Me.BatchRcvListAdditionalNbBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Jalnerelds = New jalnerel.jalnerelds()
        Me.LBExcelNb = New System.Windows.Forms.ListBox()
        Me.BatchRcvListUploadFileBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lbAdditionalNB = New System.Windows.Forms.ListBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.LBContacts = New System.Windows.Forms.ListBox()
        Me.MIRERAContactsFullNameBybatchBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.LBGroups = New System.Windows.Forms.ListBox()
        Me.GrouptableByBatchBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MIRERA_ContactsFullNameBybatchTableAdapter = New jalnerel.jalnereldsTableAdapters.MIRERA_ContactsFullNameBybatchTableAdapter()
        Me.GrouptableByBatchTableAdapter = New jalnerel.jalnereldsTableAdapters.grouptableByBatchTableAdapter()
        Me.BatchRcvListUploadFileTableAdapter = New jalnerel.jalnereldsTableAdapters.BatchRcvListUploadFileTableAdapter()
        Me.BatchRcvListAdditionalNbTableAdapter = New jalnerel.jalnereldsTableAdapters.BatchRcvListAdditionalNbTableAdapter()
        Me.DeleteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMSBatchGrid = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.FillToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BatchesTableAdapter = New jalnerel.jalnereldsTableAdapters.BatchesTableAdapter()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.GlassButtonRefresh = New Glass.GlassButton()
        Me.GlassButton1 = New Glass.GlassButton()
        Me.DGVMessageHistory = New System.Windows.Forms.DataGridView()
        Me.BatchID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MessageBody = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CreateDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SendDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SenderID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Receivers = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GMTDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BatchesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.BatchRcvListAdditionalNbBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Jalnerelds, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BatchRcvListUploadFileBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.MIRERAContactsFullNameBybatchBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.Panel5.SuspendLayout()
        CType(Me.GrouptableByBatchBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CMSBatchGrid.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel4.SuspendLayout()
        CType(Me.DGVMessageHistory, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BatchesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BatchRcvListAdditionalNbBindingSource
        '
        Me.BatchRcvListAdditionalNbBindingSource.DataMember = "BatchRcvListAdditionalNb"
        Me.BatchRcvListAdditionalNbBindingSource.DataSource = Me.Jalnerelds
        '
        'Jalnerelds
        '
        Me.Jalnerelds.DataSetName = "jalnerelds"
        Me.Jalnerelds.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'LBExcelNb
        '
        Me.LBExcelNb.DataSource = Me.BatchRcvListUploadFileBindingSource
        Me.LBExcelNb.DisplayMember = "UploadFile"
        Me.LBExcelNb.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBExcelNb.FormattingEnabled = True
        Me.LBExcelNb.Location = New System.Drawing.Point(0, 26)
        Me.LBExcelNb.Name = "LBExcelNb"
        Me.LBExcelNb.Size = New System.Drawing.Size(580, 30)
        Me.LBExcelNb.TabIndex = 0
        '
        'BatchRcvListUploadFileBindingSource
        '
        Me.BatchRcvListUploadFileBindingSource.DataMember = "BatchRcvListUploadFile"
        Me.BatchRcvListUploadFileBindingSource.DataSource = Me.Jalnerelds
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox4.Controls.Add(Me.Panel2)
        Me.GroupBox4.Controls.Add(Me.lbAdditionalNB)
        Me.GroupBox4.Location = New System.Drawing.Point(381, 232)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(200, 201)
        Me.GroupBox4.TabIndex = 9
        Me.GroupBox4.TabStop = False
        '
        'Panel2
        '
        Me.Panel2.BackgroundImage = My.Resources.Resources.headerdown
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Location = New System.Drawing.Point(-1, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(201, 27)
        Me.Panel2.TabIndex = 59
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(188, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(5, 7)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(98, 13)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Additional Numbers"
        '
        'lbAdditionalNB
        '
        Me.lbAdditionalNB.DataSource = Me.BatchRcvListAdditionalNbBindingSource
        Me.lbAdditionalNB.DisplayMember = "AdditionalNumber"
        Me.lbAdditionalNB.FormattingEnabled = True
        Me.lbAdditionalNB.Location = New System.Drawing.Point(1, 28)
        Me.lbAdditionalNB.Name = "lbAdditionalNB"
        Me.lbAdditionalNB.Size = New System.Drawing.Size(199, 173)
        Me.lbAdditionalNB.TabIndex = 0
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox3.Controls.Add(Me.Panel1)
        Me.GroupBox3.Controls.Add(Me.LBContacts)
        Me.GroupBox3.Location = New System.Drawing.Point(169, 232)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(212, 201)
        Me.GroupBox3.TabIndex = 8
        Me.GroupBox3.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.BackgroundImage = My.Resources.Resources.headerdown
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Location = New System.Drawing.Point(1, -1)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(208, 27)
        Me.Panel1.TabIndex = 58
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(188, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(5, 7)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(49, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Contacts"
        '
        'LBContacts
        '
        Me.LBContacts.DataSource = Me.MIRERAContactsFullNameBybatchBindingSource
        Me.LBContacts.DisplayMember = "fullname"
        Me.LBContacts.FormattingEnabled = True
        Me.LBContacts.Location = New System.Drawing.Point(2, 28)
        Me.LBContacts.Name = "LBContacts"
        Me.LBContacts.Size = New System.Drawing.Size(207, 173)
        Me.LBContacts.TabIndex = 0
        Me.LBContacts.ValueMember = "ContactID"
        '
        'MIRERAContactsFullNameBybatchBindingSource
        '
        Me.MIRERAContactsFullNameBybatchBindingSource.DataMember = "MIRERA_ContactsFullNameBybatch"
        Me.MIRERAContactsFullNameBybatchBindingSource.DataSource = Me.Jalnerelds
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox5.Controls.Add(Me.Panel3)
        Me.GroupBox5.Controls.Add(Me.LBExcelNb)
        Me.GroupBox5.Location = New System.Drawing.Point(1, 434)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(580, 59)
        Me.GroupBox5.TabIndex = 10
        Me.GroupBox5.TabStop = False
        '
        'Panel3
        '
        Me.Panel3.BackgroundImage = My.Resources.Resources.headerdown
        Me.Panel3.Controls.Add(Me.Label4)
        Me.Panel3.Location = New System.Drawing.Point(1, -1)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(579, 27)
        Me.Panel3.TabIndex = 60
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(188, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(5, 7)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(52, 13)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "Excel File"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Panel5)
        Me.GroupBox2.Controls.Add(Me.LBGroups)
        Me.GroupBox2.Location = New System.Drawing.Point(1, 233)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(170, 201)
        Me.GroupBox2.TabIndex = 7
        Me.GroupBox2.TabStop = False
        '
        'Panel5
        '
        Me.Panel5.BackgroundImage = My.Resources.Resources.headerdown
        Me.Panel5.Controls.Add(Me.Label3)
        Me.Panel5.Location = New System.Drawing.Point(1, -1)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(169, 27)
        Me.Panel5.TabIndex = 57
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(188, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(5, 7)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(41, 13)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Groups"
        '
        'LBGroups
        '
        Me.LBGroups.DataSource = Me.GrouptableByBatchBindingSource
        Me.LBGroups.DisplayMember = "groupname"
        Me.LBGroups.FormattingEnabled = True
        Me.LBGroups.Location = New System.Drawing.Point(1, 26)
        Me.LBGroups.Name = "LBGroups"
        Me.LBGroups.Size = New System.Drawing.Size(166, 173)
        Me.LBGroups.TabIndex = 0
        Me.LBGroups.ValueMember = "idgroup"
        '
        'GrouptableByBatchBindingSource
        '
        Me.GrouptableByBatchBindingSource.DataMember = "grouptableByBatch"
        Me.GrouptableByBatchBindingSource.DataSource = Me.Jalnerelds
        '
        'MIRERA_ContactsFullNameBybatchTableAdapter
        '
        Me.MIRERA_ContactsFullNameBybatchTableAdapter.ClearBeforeFill = True
        '
        'GrouptableByBatchTableAdapter
        '
        Me.GrouptableByBatchTableAdapter.ClearBeforeFill = True
        '
        'BatchRcvListUploadFileTableAdapter
        '
        Me.BatchRcvListUploadFileTableAdapter.ClearBeforeFill = True
        '
        'BatchRcvListAdditionalNbTableAdapter
        '
        Me.BatchRcvListAdditionalNbTableAdapter.ClearBeforeFill = True
        '
        'DeleteToolStripMenuItem
        '
        Me.DeleteToolStripMenuItem.Name = "DeleteToolStripMenuItem"
        Me.DeleteToolStripMenuItem.Size = New System.Drawing.Size(107, 22)
        Me.DeleteToolStripMenuItem.Text = "Delete"
        '
        'CMSBatchGrid
        '
        Me.CMSBatchGrid.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DeleteToolStripMenuItem, Me.FillToolStripMenuItem})
        Me.CMSBatchGrid.Name = "CMSBatchGrid"
        Me.CMSBatchGrid.Size = New System.Drawing.Size(108, 48)
        '
        'FillToolStripMenuItem
        '
        Me.FillToolStripMenuItem.Name = "FillToolStripMenuItem"
        Me.FillToolStripMenuItem.Size = New System.Drawing.Size(107, 22)
        Me.FillToolStripMenuItem.Text = "Fill"
        '
        'BatchesTableAdapter
        '
        Me.BatchesTableAdapter.ClearBeforeFill = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Panel4)
        Me.GroupBox1.Controls.Add(Me.DGVMessageHistory)
        Me.GroupBox1.Location = New System.Drawing.Point(0, -1)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(622, 233)
        Me.GroupBox1.TabIndex = 6
        Me.GroupBox1.TabStop = False
        '
        'Panel4
        '
        Me.Panel4.BackgroundImage = My.Resources.Resources.headerdown
        Me.Panel4.Controls.Add(Me.Label20)
        Me.Panel4.Controls.Add(Me.GlassButtonRefresh)
        Me.Panel4.Controls.Add(Me.GlassButton1)
        Me.Panel4.Location = New System.Drawing.Point(2, 1)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(654, 27)
        Me.Panel4.TabIndex = 61
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(188, Byte), Integer))
        Me.Label20.Location = New System.Drawing.Point(5, 7)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(87, 13)
        Me.Label20.TabIndex = 0
        Me.Label20.Text = "Outbox Message"
        '
        'GlassButtonRefresh
        '
        Me.GlassButtonRefresh.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.GlassButtonRefresh.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(188, Byte), Integer))
        Me.GlassButtonRefresh.GlowColor = System.Drawing.Color.Red
        Me.GlassButtonRefresh.InnerBorderColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.GlassButtonRefresh.Location = New System.Drawing.Point(228, 2)
        Me.GlassButtonRefresh.Name = "GlassButtonRefresh"
        Me.GlassButtonRefresh.Size = New System.Drawing.Size(109, 23)
        Me.GlassButtonRefresh.TabIndex = 11
        Me.GlassButtonRefresh.Text = "Refresh Messages"
        '
        'GlassButton1
        '
        Me.GlassButton1.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.GlassButton1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(188, Byte), Integer))
        Me.GlassButton1.GlowColor = System.Drawing.Color.Red
        Me.GlassButton1.InnerBorderColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.GlassButton1.Location = New System.Drawing.Point(136, 2)
        Me.GlassButton1.Name = "GlassButton1"
        Me.GlassButton1.Size = New System.Drawing.Size(86, 23)
        Me.GlassButton1.TabIndex = 2
        Me.GlassButton1.Text = "Send Outbox"
        '
        'DGVMessageHistory
        '
        Me.DGVMessageHistory.AllowUserToAddRows = False
        Me.DGVMessageHistory.AllowUserToDeleteRows = False
        Me.DGVMessageHistory.AutoGenerateColumns = False
        Me.DGVMessageHistory.BackgroundColor = System.Drawing.Color.White
        Me.DGVMessageHistory.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVMessageHistory.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.BatchID, Me.MessageBody, Me.CreateDate, Me.SendDate, Me.SenderID, Me.Receivers, Me.GMTDataGridViewTextBoxColumn})
        Me.DGVMessageHistory.DataSource = Me.BatchesBindingSource
        Me.DGVMessageHistory.Location = New System.Drawing.Point(1, 28)
        Me.DGVMessageHistory.Name = "DGVMessageHistory"
        Me.DGVMessageHistory.ReadOnly = True
        Me.DGVMessageHistory.RowHeadersVisible = False
        Me.DGVMessageHistory.Size = New System.Drawing.Size(619, 204)
        Me.DGVMessageHistory.TabIndex = 1
        '
        'BatchID
        '
        Me.BatchID.DataPropertyName = "BatchID"
        Me.BatchID.HeaderText = "BatchID"
        Me.BatchID.Name = "BatchID"
        Me.BatchID.ReadOnly = True
        Me.BatchID.Visible = False
        '
        'MessageBody
        '
        Me.MessageBody.DataPropertyName = "MessageBody"
        Me.MessageBody.HeaderText = "Message"
        Me.MessageBody.Name = "MessageBody"
        Me.MessageBody.ReadOnly = True
        Me.MessageBody.Width = 250
        '
        'CreateDate
        '
        Me.CreateDate.DataPropertyName = "CreateDate"
        Me.CreateDate.HeaderText = "Create Date"
        Me.CreateDate.Name = "CreateDate"
        Me.CreateDate.ReadOnly = True
        '
        'SendDate
        '
        Me.SendDate.DataPropertyName = "SendDate"
        Me.SendDate.HeaderText = "Send Date"
        Me.SendDate.Name = "SendDate"
        Me.SendDate.ReadOnly = True
        '
        'SenderID
        '
        Me.SenderID.DataPropertyName = "SenderID"
        Me.SenderID.HeaderText = "SenderID"
        Me.SenderID.Name = "SenderID"
        Me.SenderID.ReadOnly = True
        Me.SenderID.Width = 75
        '
        'Receivers
        '
        Me.Receivers.DataPropertyName = "ReceiverCount"
        Me.Receivers.HeaderText = "Receivers"
        Me.Receivers.Name = "Receivers"
        Me.Receivers.ReadOnly = True
        Me.Receivers.Width = 50
        '
        'GMTDataGridViewTextBoxColumn
        '
        Me.GMTDataGridViewTextBoxColumn.DataPropertyName = "GMT"
        Me.GMTDataGridViewTextBoxColumn.HeaderText = "GMT"
        Me.GMTDataGridViewTextBoxColumn.Name = "GMTDataGridViewTextBoxColumn"
        Me.GMTDataGridViewTextBoxColumn.ReadOnly = True
        Me.GMTDataGridViewTextBoxColumn.Width = 40
        '
        'BatchesBindingSource
        '
        Me.BatchesBindingSource.DataMember = "Batches"
        Me.BatchesBindingSource.DataSource = Me.Jalnerelds
        '
        'FormOutbox
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(623, 518)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormOutbox"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Outbox"
        CType(Me.BatchRcvListAdditionalNbBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Jalnerelds, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BatchRcvListUploadFileBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.MIRERAContactsFullNameBybatchBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        CType(Me.GrouptableByBatchBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CMSBatchGrid.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me.DGVMessageHistory, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BatchesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents BatchRcvListAdditionalNbBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Jalnerelds As jalnerel.jalnerelds
    Friend WithEvents LBExcelNb As System.Windows.Forms.ListBox
    Friend WithEvents BatchRcvListUploadFileBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents lbAdditionalNB As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents LBContacts As System.Windows.Forms.ListBox
    Friend WithEvents MIRERAContactsFullNameBybatchBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents LBGroups As System.Windows.Forms.ListBox
    Friend WithEvents GrouptableByBatchBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MIRERA_ContactsFullNameBybatchTableAdapter As jalnerel.jalnereldsTableAdapters.MIRERA_ContactsFullNameBybatchTableAdapter
    Friend WithEvents GrouptableByBatchTableAdapter As jalnerel.jalnereldsTableAdapters.grouptableByBatchTableAdapter
    Friend WithEvents BatchRcvListUploadFileTableAdapter As jalnerel.jalnereldsTableAdapters.BatchRcvListUploadFileTableAdapter
    Friend WithEvents BatchRcvListAdditionalNbTableAdapter As jalnerel.jalnereldsTableAdapters.BatchRcvListAdditionalNbTableAdapter
    Friend WithEvents DeleteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMSBatchGrid As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents FillToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BatchesTableAdapter As jalnerel.jalnereldsTableAdapters.BatchesTableAdapter
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents DGVMessageHistory As System.Windows.Forms.DataGridView
    Friend WithEvents BatchesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BatchID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MessageBody As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CreateDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SendDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SenderID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Receivers As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GMTDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GlassButton1 As Glass.GlassButton
    Friend WithEvents GlassButtonRefresh As Glass.GlassButton
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label4 As System.Windows.Forms.Label
End Class
