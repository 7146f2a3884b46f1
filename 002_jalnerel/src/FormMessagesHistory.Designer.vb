<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormMessagesHistory
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormMessagesHistory))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Label6 = New System.Windows.Forms.Label
        Me.DGVMessageHistory = New System.Windows.Forms.DataGridView
        Me.BatchID = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MessageBody = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CreateDate = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SendDate = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SenderID = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Receivers = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GMTDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Status = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.BatchStatusBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Jalnerelds = New jalnerel.jalnerelds
        Me.BatchesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CMSBatchGrid = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.DeleteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FillToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.LBGroups = New System.Windows.Forms.ListBox
        Me.GrouptableByBatchBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.Label3 = New System.Windows.Forms.Label
        Me.LBContacts = New System.Windows.Forms.ListBox
        Me.MIRERAContactsFullNameBybatchBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.Label4 = New System.Windows.Forms.Label
        Me.lbAdditionalNB = New System.Windows.Forms.ListBox
        Me.BatchRcvListAdditionalNbBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.Label5 = New System.Windows.Forms.Label
        Me.LBExcelNb = New System.Windows.Forms.ListBox
        Me.BatchRcvListUploadFileBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BatchesTableAdapter = New jalnerel.jalnereldsTableAdapters.BatchesTableAdapter
        Me.GrouptableByBatchTableAdapter = New jalnerel.jalnereldsTableAdapters.grouptableByBatchTableAdapter
        Me.MIRERA_ContactsFullNameBybatchTableAdapter = New jalnerel.jalnereldsTableAdapters.MIRERA_ContactsFullNameBybatchTableAdapter
        Me.BatchRcvListAdditionalNbTableAdapter = New jalnerel.jalnereldsTableAdapters.BatchRcvListAdditionalNbTableAdapter
        Me.BatchRcvListUploadFileTableAdapter = New jalnerel.jalnereldsTableAdapters.BatchRcvListUploadFileTableAdapter
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Label2 = New System.Windows.Forms.Label
        Me.ButtonClose = New System.Windows.Forms.Button
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.NumberDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DeliveryStatusDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DeliveryDateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DeliveryReportBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DeliveryReportTableAdapter = New jalnerel.jalnereldsTableAdapters.DeliveryReportTableAdapter
        Me.ButtonRefresh = New System.Windows.Forms.Button
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Label1 = New System.Windows.Forms.Label
        Me.BatchStatusTableAdapter = New jalnerel.jalnereldsTableAdapters.BatchStatusTableAdapter
        Me.ButtonRefreshBtach = New System.Windows.Forms.Button
        Me.GroupBox1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.DGVMessageHistory, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BatchStatusBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Jalnerelds, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BatchesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CMSBatchGrid.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.GrouptableByBatchBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.Panel5.SuspendLayout()
        CType(Me.MIRERAContactsFullNameBybatchBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        Me.Panel6.SuspendLayout()
        CType(Me.BatchRcvListAdditionalNbBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        Me.Panel7.SuspendLayout()
        CType(Me.BatchRcvListUploadFileBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel4.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DeliveryReportBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.White
        Me.GroupBox1.Controls.Add(Me.Panel2)
        Me.GroupBox1.Controls.Add(Me.DGVMessageHistory)
        Me.GroupBox1.Location = New System.Drawing.Point(-4, -4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(699, 236)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        '
        'Panel2
        '
        Me.Panel2.BackgroundImage = Global.jalnerel.My.Resources.Resources.headerdown
        Me.Panel2.Controls.Add(Me.ButtonRefreshBtach)
        Me.Panel2.Controls.Add(Me.Label6)
        Me.Panel2.Location = New System.Drawing.Point(0, 2)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(699, 27)
        Me.Panel2.TabIndex = 55
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(188, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(7, 7)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(87, 13)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "Outbox Message"
        '
        'DGVMessageHistory
        '
        Me.DGVMessageHistory.AllowUserToAddRows = False
        Me.DGVMessageHistory.AllowUserToDeleteRows = False
        Me.DGVMessageHistory.AutoGenerateColumns = False
        Me.DGVMessageHistory.BackgroundColor = System.Drawing.Color.White
        Me.DGVMessageHistory.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVMessageHistory.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.BatchID, Me.MessageBody, Me.CreateDate, Me.SendDate, Me.SenderID, Me.Receivers, Me.GMTDataGridViewTextBoxColumn, Me.Status})
        Me.DGVMessageHistory.DataSource = Me.BatchesBindingSource
        Me.DGVMessageHistory.Location = New System.Drawing.Point(2, 30)
        Me.DGVMessageHistory.Name = "DGVMessageHistory"
        Me.DGVMessageHistory.ReadOnly = True
        Me.DGVMessageHistory.RowHeadersVisible = False
        Me.DGVMessageHistory.Size = New System.Drawing.Size(697, 204)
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
        Me.SendDate.HeaderText = "Machine Time"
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
        'Status
        '
        Me.Status.DataPropertyName = "BatchStatus"
        Me.Status.DataSource = Me.BatchStatusBindingSource
        Me.Status.DisplayMember = "Type"
        Me.Status.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.Status.HeaderText = "status"
        Me.Status.Name = "Status"
        Me.Status.ReadOnly = True
        Me.Status.ValueMember = "nb"
        '
        'BatchStatusBindingSource
        '
        Me.BatchStatusBindingSource.DataMember = "BatchStatus"
        Me.BatchStatusBindingSource.DataSource = Me.Jalnerelds
        '
        'Jalnerelds
        '
        Me.Jalnerelds.DataSetName = "jalnerelds"
        Me.Jalnerelds.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BatchesBindingSource
        '
        Me.BatchesBindingSource.DataMember = "Batches"
        Me.BatchesBindingSource.DataSource = Me.Jalnerelds
        '
        'CMSBatchGrid
        '
        Me.CMSBatchGrid.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DeleteToolStripMenuItem, Me.FillToolStripMenuItem})
        Me.CMSBatchGrid.Name = "CMSBatchGrid"
        Me.CMSBatchGrid.Size = New System.Drawing.Size(108, 48)
        '
        'DeleteToolStripMenuItem
        '
        Me.DeleteToolStripMenuItem.Name = "DeleteToolStripMenuItem"
        Me.DeleteToolStripMenuItem.Size = New System.Drawing.Size(107, 22)
        Me.DeleteToolStripMenuItem.Text = "Delete"
        '
        'FillToolStripMenuItem
        '
        Me.FillToolStripMenuItem.Name = "FillToolStripMenuItem"
        Me.FillToolStripMenuItem.Size = New System.Drawing.Size(107, 22)
        Me.FillToolStripMenuItem.Text = "Fill"
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.White
        Me.GroupBox2.Controls.Add(Me.LBGroups)
        Me.GroupBox2.Location = New System.Drawing.Point(2, 7)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(170, 201)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        '
        'LBGroups
        '
        Me.LBGroups.DataSource = Me.GrouptableByBatchBindingSource
        Me.LBGroups.DisplayMember = "groupname"
        Me.LBGroups.FormattingEnabled = True
        Me.LBGroups.Location = New System.Drawing.Point(1, 19)
        Me.LBGroups.Name = "LBGroups"
        Me.LBGroups.Size = New System.Drawing.Size(169, 173)
        Me.LBGroups.TabIndex = 0
        Me.LBGroups.ValueMember = "idgroup"
        '
        'GrouptableByBatchBindingSource
        '
        Me.GrouptableByBatchBindingSource.DataMember = "grouptableByBatch"
        Me.GrouptableByBatchBindingSource.DataSource = Me.Jalnerelds
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.White
        Me.GroupBox3.Controls.Add(Me.Panel5)
        Me.GroupBox3.Controls.Add(Me.LBContacts)
        Me.GroupBox3.Location = New System.Drawing.Point(173, 0)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(220, 207)
        Me.GroupBox3.TabIndex = 3
        Me.GroupBox3.TabStop = False
        '
        'Panel5
        '
        Me.Panel5.BackgroundImage = Global.jalnerel.My.Resources.Resources.headerdown
        Me.Panel5.Controls.Add(Me.Label3)
        Me.Panel5.Location = New System.Drawing.Point(3, 1)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(217, 27)
        Me.Panel5.TabIndex = 56
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(188, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(7, 7)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(44, 13)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Contact"
        '
        'LBContacts
        '
        Me.LBContacts.DataSource = Me.MIRERAContactsFullNameBybatchBindingSource
        Me.LBContacts.DisplayMember = "fullname"
        Me.LBContacts.FormattingEnabled = True
        Me.LBContacts.Location = New System.Drawing.Point(3, 26)
        Me.LBContacts.Name = "LBContacts"
        Me.LBContacts.Size = New System.Drawing.Size(217, 173)
        Me.LBContacts.TabIndex = 0
        Me.LBContacts.ValueMember = "ContactID"
        '
        'MIRERAContactsFullNameBybatchBindingSource
        '
        Me.MIRERAContactsFullNameBybatchBindingSource.DataMember = "MIRERA_ContactsFullNameBybatch"
        Me.MIRERAContactsFullNameBybatchBindingSource.DataSource = Me.Jalnerelds
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.White
        Me.GroupBox4.Controls.Add(Me.Panel6)
        Me.GroupBox4.Controls.Add(Me.lbAdditionalNB)
        Me.GroupBox4.Location = New System.Drawing.Point(394, 0)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(200, 208)
        Me.GroupBox4.TabIndex = 4
        Me.GroupBox4.TabStop = False
        '
        'Panel6
        '
        Me.Panel6.BackgroundImage = Global.jalnerel.My.Resources.Resources.headerdown
        Me.Panel6.Controls.Add(Me.Label4)
        Me.Panel6.Location = New System.Drawing.Point(3, 0)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(196, 27)
        Me.Panel6.TabIndex = 56
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(188, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(7, 7)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(91, 13)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "Additional number"
        '
        'lbAdditionalNB
        '
        Me.lbAdditionalNB.DataSource = Me.BatchRcvListAdditionalNbBindingSource
        Me.lbAdditionalNB.DisplayMember = "AdditionalNumber"
        Me.lbAdditionalNB.FormattingEnabled = True
        Me.lbAdditionalNB.Location = New System.Drawing.Point(3, 25)
        Me.lbAdditionalNB.Name = "lbAdditionalNB"
        Me.lbAdditionalNB.Size = New System.Drawing.Size(196, 173)
        Me.lbAdditionalNB.TabIndex = 0
        '
        'BatchRcvListAdditionalNbBindingSource
        '
        Me.BatchRcvListAdditionalNbBindingSource.DataMember = "BatchRcvListAdditionalNb"
        Me.BatchRcvListAdditionalNbBindingSource.DataSource = Me.Jalnerelds
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Panel7)
        Me.GroupBox5.Controls.Add(Me.LBExcelNb)
        Me.GroupBox5.Location = New System.Drawing.Point(1, 209)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(593, 59)
        Me.GroupBox5.TabIndex = 5
        Me.GroupBox5.TabStop = False
        '
        'Panel7
        '
        Me.Panel7.BackgroundImage = Global.jalnerel.My.Resources.Resources.headerdown
        Me.Panel7.Controls.Add(Me.Label5)
        Me.Panel7.Location = New System.Drawing.Point(1, 1)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(592, 27)
        Me.Panel7.TabIndex = 56
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(188, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(7, 7)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(49, 13)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "Excel file"
        '
        'LBExcelNb
        '
        Me.LBExcelNb.DataSource = Me.BatchRcvListUploadFileBindingSource
        Me.LBExcelNb.DisplayMember = "UploadFile"
        Me.LBExcelNb.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBExcelNb.FormattingEnabled = True
        Me.LBExcelNb.Location = New System.Drawing.Point(0, 28)
        Me.LBExcelNb.Name = "LBExcelNb"
        Me.LBExcelNb.Size = New System.Drawing.Size(593, 30)
        Me.LBExcelNb.TabIndex = 0
        '
        'BatchRcvListUploadFileBindingSource
        '
        Me.BatchRcvListUploadFileBindingSource.DataMember = "BatchRcvListUploadFile"
        Me.BatchRcvListUploadFileBindingSource.DataSource = Me.Jalnerelds
        '
        'BatchesTableAdapter
        '
        Me.BatchesTableAdapter.ClearBeforeFill = True
        '
        'GrouptableByBatchTableAdapter
        '
        Me.GrouptableByBatchTableAdapter.ClearBeforeFill = True
        '
        'MIRERA_ContactsFullNameBybatchTableAdapter
        '
        Me.MIRERA_ContactsFullNameBybatchTableAdapter.ClearBeforeFill = True
        '
        'BatchRcvListAdditionalNbTableAdapter
        '
        Me.BatchRcvListAdditionalNbTableAdapter.ClearBeforeFill = True
        '
        'BatchRcvListUploadFileTableAdapter
        '
        Me.BatchRcvListUploadFileTableAdapter.ClearBeforeFill = True
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.Panel4)
        Me.Panel1.Controls.Add(Me.ButtonClose)
        Me.Panel1.Controls.Add(Me.GroupBox2)
        Me.Panel1.Controls.Add(Me.GroupBox3)
        Me.Panel1.Controls.Add(Me.GroupBox4)
        Me.Panel1.Controls.Add(Me.GroupBox5)
        Me.Panel1.Location = New System.Drawing.Point(200, 138)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(599, 306)
        Me.Panel1.TabIndex = 6
        Me.Panel1.Visible = False
        '
        'Panel4
        '
        Me.Panel4.BackgroundImage = Global.jalnerel.My.Resources.Resources.headerdown
        Me.Panel4.Controls.Add(Me.Label2)
        Me.Panel4.Location = New System.Drawing.Point(6, 1)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(170, 27)
        Me.Panel4.TabIndex = 55
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(188, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(7, 7)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(36, 13)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Group"
        '
        'ButtonClose
        '
        Me.ButtonClose.Location = New System.Drawing.Point(523, 274)
        Me.ButtonClose.Name = "ButtonClose"
        Me.ButtonClose.Size = New System.Drawing.Size(75, 23)
        Me.ButtonClose.TabIndex = 6
        Me.ButtonClose.Text = "Close"
        Me.ButtonClose.UseVisualStyleBackColor = True
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NumberDataGridViewTextBoxColumn, Me.DeliveryStatusDataGridViewTextBoxColumn, Me.DeliveryDateDataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.DeliveryReportBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(-1, 256)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.Size = New System.Drawing.Size(576, 239)
        Me.DataGridView1.TabIndex = 7
        '
        'NumberDataGridViewTextBoxColumn
        '
        Me.NumberDataGridViewTextBoxColumn.DataPropertyName = "number"
        Me.NumberDataGridViewTextBoxColumn.HeaderText = "Mobile number"
        Me.NumberDataGridViewTextBoxColumn.Name = "NumberDataGridViewTextBoxColumn"
        Me.NumberDataGridViewTextBoxColumn.ReadOnly = True
        Me.NumberDataGridViewTextBoxColumn.Width = 150
        '
        'DeliveryStatusDataGridViewTextBoxColumn
        '
        Me.DeliveryStatusDataGridViewTextBoxColumn.DataPropertyName = "DeliveryStatus"
        Me.DeliveryStatusDataGridViewTextBoxColumn.HeaderText = "Status"
        Me.DeliveryStatusDataGridViewTextBoxColumn.Name = "DeliveryStatusDataGridViewTextBoxColumn"
        Me.DeliveryStatusDataGridViewTextBoxColumn.ReadOnly = True
        Me.DeliveryStatusDataGridViewTextBoxColumn.Width = 150
        '
        'DeliveryDateDataGridViewTextBoxColumn
        '
        Me.DeliveryDateDataGridViewTextBoxColumn.DataPropertyName = "DeliveryDate"
        Me.DeliveryDateDataGridViewTextBoxColumn.HeaderText = "GMT 0"
        Me.DeliveryDateDataGridViewTextBoxColumn.Name = "DeliveryDateDataGridViewTextBoxColumn"
        Me.DeliveryDateDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DeliveryReportBindingSource
        '
        Me.DeliveryReportBindingSource.DataMember = "DeliveryReport"
        Me.DeliveryReportBindingSource.DataSource = Me.Jalnerelds
        '
        'DeliveryReportTableAdapter
        '
        Me.DeliveryReportTableAdapter.ClearBeforeFill = True
        '
        'ButtonRefresh
        '
        Me.ButtonRefresh.Location = New System.Drawing.Point(581, 472)
        Me.ButtonRefresh.Name = "ButtonRefresh"
        Me.ButtonRefresh.Size = New System.Drawing.Size(75, 23)
        Me.ButtonRefresh.TabIndex = 8
        Me.ButtonRefresh.Text = "Refresh"
        Me.ButtonRefresh.UseVisualStyleBackColor = True
        '
        'Panel3
        '
        Me.Panel3.BackgroundImage = Global.jalnerel.My.Resources.Resources.headerdown
        Me.Panel3.Controls.Add(Me.Label1)
        Me.Panel3.Location = New System.Drawing.Point(-2, 230)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(658, 27)
        Me.Panel3.TabIndex = 55
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(188, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(7, 7)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(85, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Delivery Reports"
        '
        'BatchStatusTableAdapter
        '
        Me.BatchStatusTableAdapter.ClearBeforeFill = True
        '
        'ButtonRefreshBtach
        '
        Me.ButtonRefreshBtach.Location = New System.Drawing.Point(621, 4)
        Me.ButtonRefreshBtach.Name = "ButtonRefreshBtach"
        Me.ButtonRefreshBtach.Size = New System.Drawing.Size(75, 23)
        Me.ButtonRefreshBtach.TabIndex = 7
        Me.ButtonRefreshBtach.Text = "Refresh"
        Me.ButtonRefreshBtach.UseVisualStyleBackColor = True
        '
        'FormMessagesHistory
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(817, 520)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.ButtonRefresh)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormMessagesHistory"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Message History"
        Me.GroupBox1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.DGVMessageHistory, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BatchStatusBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Jalnerelds, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BatchesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CMSBatchGrid.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.GrouptableByBatchBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        CType(Me.MIRERAContactsFullNameBybatchBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        CType(Me.BatchRcvListAdditionalNbBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        CType(Me.BatchRcvListUploadFileBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DeliveryReportBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Jalnerelds As jalnerel.jalnerelds
    Friend WithEvents BatchesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BatchesTableAdapter As jalnerel.jalnereldsTableAdapters.BatchesTableAdapter
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents DGVMessageHistory As System.Windows.Forms.DataGridView
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents LBGroups As System.Windows.Forms.ListBox
    Friend WithEvents GrouptableByBatchBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GrouptableByBatchTableAdapter As jalnerel.jalnereldsTableAdapters.grouptableByBatchTableAdapter
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents LBContacts As System.Windows.Forms.ListBox
    Friend WithEvents MIRERAContactsFullNameBybatchBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MIRERA_ContactsFullNameBybatchTableAdapter As jalnerel.jalnereldsTableAdapters.MIRERA_ContactsFullNameBybatchTableAdapter
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents lbAdditionalNB As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents LBExcelNb As System.Windows.Forms.ListBox
    Friend WithEvents BatchRcvListAdditionalNbBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BatchRcvListUploadFileBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BatchRcvListAdditionalNbTableAdapter As jalnerel.jalnereldsTableAdapters.BatchRcvListAdditionalNbTableAdapter
    Friend WithEvents BatchRcvListUploadFileTableAdapter As jalnerel.jalnereldsTableAdapters.BatchRcvListUploadFileTableAdapter
    Friend WithEvents CMSBatchGrid As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents DeleteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FillToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ButtonClose As System.Windows.Forms.Button
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents DeliveryReportBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DeliveryReportTableAdapter As jalnerel.jalnereldsTableAdapters.DeliveryReportTableAdapter
    Friend WithEvents ButtonRefresh As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents NumberDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DeliveryStatusDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DeliveryDateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BatchStatusBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BatchStatusTableAdapter As jalnerel.jalnereldsTableAdapters.BatchStatusTableAdapter
    Friend WithEvents BatchID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MessageBody As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CreateDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SendDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SenderID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Receivers As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GMTDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Status As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents ButtonRefreshBtach As System.Windows.Forms.Button

End Class
