Partial Class FormAddGroupsContacts
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim DataGridViewCellStyle  As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2  As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3  As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4  As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5  As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources  As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormAddGroupsContacts))
        Me.TabPageContacts = New System.Windows.Forms.TabPage
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.Label21 = New System.Windows.Forms.Label
        Me.TextBoxNewGroupAdd = New System.Windows.Forms.TextBox
        Me.GlassButton2 = New Glass.GlassButton
        Me.DataGridViewGroupForExcel = New System.Windows.Forms.DataGridView
        Me.Checked = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.IdgroupDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GroupnameDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GrouptableBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Jalnerelds = New jalnerel.jalnerelds
        Me.GlassButtonViewSample = New Glass.GlassButton
        Me.GlassButton1 = New Glass.GlassButton
        Me.ButtonImport = New Glass.GlassButton
        Me.ButtonDeleteContact = New Glass.GlassButton
        Me.ButtonAddnewContact = New Glass.GlassButton
        Me.ButtonEditContact = New Glass.GlassButton
        Me.DGVAllContacts = New System.Windows.Forms.DataGridView
        Me.ContactIDDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ContactFNameDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ContactMiddleNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ContactLNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ContactTitleDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ContactMobileDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ContactEmailDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MIRERAContactsBindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Jalnerelds1 = New jalnerel.jalnerelds
        Me.TabPageGroups = New System.Windows.Forms.TabPage
        Me.PanelAddGroup = New System.Windows.Forms.Panel
        Me.GlassButtonRemoveAll = New Glass.GlassButton
        Me.GlassButtonRemoveOne = New Glass.GlassButton
        Me.GlassButtonSaveOne = New Glass.GlassButton
        Me.GlassButtonSaveAll = New Glass.GlassButton
        Me.DGVContactInGroup = New System.Windows.Forms.DataGridView
        Me.ContactIDDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ContactFNameDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MIRERAContactsFullNameBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.ButtonCancel = New Glass.GlassButton
        Me.DGVContacts = New System.Windows.Forms.DataGridView
        Me.ContactIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ContactFNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MIRERAContactsFullNameBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Jalnerelds2 = New jalnerel.jalnerelds
        Me.ButtonSaveGroup = New Glass.GlassButton
        Me.Label1 = New System.Windows.Forms.Label
        Me.TextBoxAddGroup = New System.Windows.Forms.TextBox
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Label20 = New System.Windows.Forms.Label
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.ButtonDelete = New Glass.GlassButton
        Me.ButtonEdit = New Glass.GlassButton
        Me.ButtonAddGroup = New Glass.GlassButton
        Me.LBAllGroup = New System.Windows.Forms.ListBox
        Me.MIRERAContactsBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.MIRERAContactsFullNameBybatchBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MIRERAContactsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPageAddContacts = New System.Windows.Forms.TabPage
        Me.ButtonCan = New Glass.GlassButton
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Label19 = New System.Windows.Forms.Label
        Me.TextBoxDepartment = New System.Windows.Forms.TextBox
        Me.TextBoxCompany = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Label18 = New System.Windows.Forms.Label
        Me.DGVGroupsForContacts = New System.Windows.Forms.DataGridView
        Me.SelectedGroup = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.idgroup = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GroupnameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ButtonSaveContact = New Glass.GlassButton
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label17 = New System.Windows.Forms.Label
        Me.TextBoxEmail = New System.Windows.Forms.TextBox
        Me.TextBoxPOBox = New System.Windows.Forms.TextBox
        Me.TextBoxFax = New System.Windows.Forms.TextBox
        Me.TextBoxPhone = New System.Windows.Forms.TextBox
        Me.TextBoxcountrycallcode = New System.Windows.Forms.TextBox
        Me.cbcountryname = New System.Windows.Forms.ComboBox
        Me.CountrytableBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TextBoxMobile = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.Label16 = New System.Windows.Forms.Label
        Me.CBTittle = New System.Windows.Forms.ComboBox
        Me.TextBoxNickName = New System.Windows.Forms.TextBox
        Me.TextBoxBirthday = New System.Windows.Forms.MaskedTextBox
        Me.TextBoxMName = New System.Windows.Forms.TextBox
        Me.TextBoxLName = New System.Windows.Forms.TextBox
        Me.TextBoxFName = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.ofdExcel = New System.Windows.Forms.OpenFileDialog
        Me.GrouptableTableAdapter = New jalnerel.jalnereldsTableAdapters.grouptableTableAdapter
        Me.MIRERA_ContactsTableAdapter = New jalnerel.jalnereldsTableAdapters.MIRERA_ContactsTableAdapter
        Me.CountrytableTableAdapter = New jalnerel.jalnereldsTableAdapters.countrytableTableAdapter
        Me.SFDExcel = New System.Windows.Forms.SaveFileDialog
        Me.MIRERA_ContactsFullNameBybatchTableAdapter = New jalnerel.jalnereldsTableAdapters.MIRERA_ContactsFullNameBybatchTableAdapter
        Me.MIRERA_ContactsFullNameTableAdapter = New jalnerel.jalnereldsTableAdapters.MIRERA_ContactsFullNameTableAdapter
        Me.TabPageContacts.SuspendLayout()
        Me.Panel6.SuspendLayout()
        CType(Me.DataGridViewGroupForExcel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GrouptableBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Jalnerelds, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGVAllContacts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MIRERAContactsBindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Jalnerelds1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageGroups.SuspendLayout()
        Me.PanelAddGroup.SuspendLayout()
        CType(Me.DGVContactInGroup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MIRERAContactsFullNameBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGVContacts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MIRERAContactsFullNameBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Jalnerelds2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        CType(Me.MIRERAContactsBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MIRERAContactsFullNameBybatchBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MIRERAContactsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPageAddContacts.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.DGVGroupsForContacts, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.CountrytableBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabPageContacts
        '
        Me.TabPageContacts.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.TabPageContacts.Controls.Add(Me.Panel6)
        Me.TabPageContacts.Controls.Add(Me.GlassButtonViewSample)
        Me.TabPageContacts.Controls.Add(Me.GlassButton1)
        Me.TabPageContacts.Controls.Add(Me.ButtonImport)
        Me.TabPageContacts.Controls.Add(Me.ButtonDeleteContact)
        Me.TabPageContacts.Controls.Add(Me.ButtonAddnewContact)
        Me.TabPageContacts.Controls.Add(Me.ButtonEditContact)
        Me.TabPageContacts.Controls.Add(Me.DGVAllContacts)
        Me.TabPageContacts.Location = New System.Drawing.Point(4, 22)
        Me.TabPageContacts.Name = "TabPageContacts"
        Me.TabPageContacts.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageContacts.Size = New System.Drawing.Size(683, 403)
        Me.TabPageContacts.TabIndex = 1
        Me.TabPageContacts.Text = "Contacts"
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.Panel6.Controls.Add(Me.Label21)
        Me.Panel6.Controls.Add(Me.TextBoxNewGroupAdd)
        Me.Panel6.Controls.Add(Me.GlassButton2)
        Me.Panel6.Controls.Add(Me.DataGridViewGroupForExcel)
        Me.Panel6.Location = New System.Drawing.Point(103, 135)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(246, 227)
        Me.Panel6.TabIndex = 36
        Me.Panel6.Visible = False
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(12, 19)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(67, 13)
        Me.Label21.TabIndex = 33
        Me.Label21.Text = "Group Name"
        '
        'TextBoxNewGroupAdd
        '
        Me.TextBoxNewGroupAdd.Location = New System.Drawing.Point(87, 16)
        Me.TextBoxNewGroupAdd.Name = "TextBoxNewGroupAdd"
        Me.TextBoxNewGroupAdd.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxNewGroupAdd.TabIndex = 32
        '
        'GlassButton2
        '
        Me.GlassButton2.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.GlassButton2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(188, Byte), Integer))
        Me.GlassButton2.GlowColor = System.Drawing.Color.Red
        Me.GlassButton2.InnerBorderColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.GlassButton2.Location = New System.Drawing.Point(139, 184)
        Me.GlassButton2.Name = "GlassButton2"
        Me.GlassButton2.Size = New System.Drawing.Size(91, 23)
        Me.GlassButton2.TabIndex = 31
        Me.GlassButton2.Text = "Ok"
        '
        'DataGridViewGroupForExcel
        '
        Me.DataGridViewGroupForExcel.AllowUserToAddRows = False
        Me.DataGridViewGroupForExcel.AllowUserToDeleteRows = False
        Me.DataGridViewGroupForExcel.AutoGenerateColumns = False
        Me.DataGridViewGroupForExcel.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(253, Byte), Integer))
        DataGridViewCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(250, Byte), Integer))
        DataGridViewCellStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewGroupForExcel.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle
        Me.DataGridViewGroupForExcel.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewGroupForExcel.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Checked, Me.IdgroupDataGridViewTextBoxColumn, Me.GroupnameDataGridViewTextBoxColumn1})
        Me.DataGridViewGroupForExcel.DataSource = Me.GrouptableBindingSource
        Me.DataGridViewGroupForExcel.Location = New System.Drawing.Point(9, 57)
        Me.DataGridViewGroupForExcel.Name = "DataGridViewGroupForExcel"
        Me.DataGridViewGroupForExcel.RowHeadersVisible = False
        Me.DataGridViewGroupForExcel.Size = New System.Drawing.Size(124, 150)
        Me.DataGridViewGroupForExcel.TabIndex = 0
        '
        'Checked
        '
        Me.Checked.HeaderText = ""
        Me.Checked.Name = "Checked"
        Me.Checked.Width = 20
        '
        'IdgroupDataGridViewTextBoxColumn
        '
        Me.IdgroupDataGridViewTextBoxColumn.DataPropertyName = "idgroup"
        Me.IdgroupDataGridViewTextBoxColumn.HeaderText = "idgroup"
        Me.IdgroupDataGridViewTextBoxColumn.Name = "IdgroupDataGridViewTextBoxColumn"
        Me.IdgroupDataGridViewTextBoxColumn.Visible = False
        '
        'GroupnameDataGridViewTextBoxColumn1
        '
        Me.GroupnameDataGridViewTextBoxColumn1.DataPropertyName = "groupname"
        Me.GroupnameDataGridViewTextBoxColumn1.HeaderText = "groupname"
        Me.GroupnameDataGridViewTextBoxColumn1.Name = "GroupnameDataGridViewTextBoxColumn1"
        '
        'GrouptableBindingSource
        '
        Me.GrouptableBindingSource.DataMember = "grouptable"
        Me.GrouptableBindingSource.DataSource = Me.Jalnerelds
        '
        'Jalnerelds
        '
        Me.Jalnerelds.DataSetName = "jalnerelds"
        Me.Jalnerelds.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GlassButtonViewSample
        '
        Me.GlassButtonViewSample.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.GlassButtonViewSample.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(188, Byte), Integer))
        Me.GlassButtonViewSample.GlowColor = System.Drawing.Color.Red
        Me.GlassButtonViewSample.InnerBorderColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.GlassButtonViewSample.Location = New System.Drawing.Point(209, 325)
        Me.GlassButtonViewSample.Name = "GlassButtonViewSample"
        Me.GlassButtonViewSample.Size = New System.Drawing.Size(91, 23)
        Me.GlassButtonViewSample.TabIndex = 35
        Me.GlassButtonViewSample.Text = "View Sample"
        '
        'GlassButton1
        '
        Me.GlassButton1.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.GlassButton1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(188, Byte), Integer))
        Me.GlassButton1.GlowColor = System.Drawing.Color.Red
        Me.GlassButton1.InnerBorderColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.GlassButton1.Location = New System.Drawing.Point(112, 325)
        Me.GlassButton1.Name = "GlassButton1"
        Me.GlassButton1.Size = New System.Drawing.Size(91, 23)
        Me.GlassButton1.TabIndex = 34
        Me.GlassButton1.Text = "Export"
        '
        'ButtonImport
        '
        Me.ButtonImport.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.ButtonImport.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(188, Byte), Integer))
        Me.ButtonImport.GlowColor = System.Drawing.Color.Red
        Me.ButtonImport.InnerBorderColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.ButtonImport.Location = New System.Drawing.Point(15, 325)
        Me.ButtonImport.Name = "ButtonImport"
        Me.ButtonImport.Size = New System.Drawing.Size(91, 23)
        Me.ButtonImport.TabIndex = 33
        Me.ButtonImport.Text = "Import" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'ButtonDeleteContact
        '
        Me.ButtonDeleteContact.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.ButtonDeleteContact.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(188, Byte), Integer))
        Me.ButtonDeleteContact.GlowColor = System.Drawing.Color.Red
        Me.ButtonDeleteContact.InnerBorderColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.ButtonDeleteContact.Location = New System.Drawing.Point(209, 287)
        Me.ButtonDeleteContact.Name = "ButtonDeleteContact"
        Me.ButtonDeleteContact.Size = New System.Drawing.Size(91, 23)
        Me.ButtonDeleteContact.TabIndex = 32
        Me.ButtonDeleteContact.Text = "Delete Contact"
        '
        'ButtonAddnewContact
        '
        Me.ButtonAddnewContact.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.ButtonAddnewContact.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(188, Byte), Integer))
        Me.ButtonAddnewContact.GlowColor = System.Drawing.Color.Red
        Me.ButtonAddnewContact.InnerBorderColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.ButtonAddnewContact.Location = New System.Drawing.Point(112, 287)
        Me.ButtonAddnewContact.Name = "ButtonAddnewContact"
        Me.ButtonAddnewContact.Size = New System.Drawing.Size(91, 23)
        Me.ButtonAddnewContact.TabIndex = 31
        Me.ButtonAddnewContact.Text = "Add  Contact"
        '
        'ButtonEditContact
        '
        Me.ButtonEditContact.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.ButtonEditContact.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(188, Byte), Integer))
        Me.ButtonEditContact.GlowColor = System.Drawing.Color.Red
        Me.ButtonEditContact.InnerBorderColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.ButtonEditContact.Location = New System.Drawing.Point(15, 287)
        Me.ButtonEditContact.Name = "ButtonEditContact"
        Me.ButtonEditContact.Size = New System.Drawing.Size(91, 23)
        Me.ButtonEditContact.TabIndex = 30
        Me.ButtonEditContact.Text = "Edit Contact"
        '
        'DGVAllContacts
        '
        Me.DGVAllContacts.AllowUserToAddRows = False
        Me.DGVAllContacts.AllowUserToDeleteRows = False
        Me.DGVAllContacts.AutoGenerateColumns = False
        Me.DGVAllContacts.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(253, Byte), Integer))
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(250, Byte), Integer))
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGVAllContacts.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DGVAllContacts.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVAllContacts.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ContactIDDataGridViewTextBoxColumn1, Me.ContactFNameDataGridViewTextBoxColumn2, Me.ContactMiddleNameDataGridViewTextBoxColumn, Me.ContactLNameDataGridViewTextBoxColumn, Me.ContactTitleDataGridViewTextBoxColumn, Me.ContactMobileDataGridViewTextBoxColumn, Me.ContactEmailDataGridViewTextBoxColumn})
        Me.DGVAllContacts.DataSource = Me.MIRERAContactsBindingSource2
        Me.DGVAllContacts.Location = New System.Drawing.Point(2, 5)
        Me.DGVAllContacts.Name = "DGVAllContacts"
        Me.DGVAllContacts.ReadOnly = True
        Me.DGVAllContacts.RowHeadersVisible = False
        Me.DGVAllContacts.Size = New System.Drawing.Size(603, 231)
        Me.DGVAllContacts.TabIndex = 0
        '
        'ContactIDDataGridViewTextBoxColumn1
        '
        Me.ContactIDDataGridViewTextBoxColumn1.DataPropertyName = "ContactID"
        Me.ContactIDDataGridViewTextBoxColumn1.HeaderText = "ContactID"
        Me.ContactIDDataGridViewTextBoxColumn1.Name = "ContactIDDataGridViewTextBoxColumn1"
        Me.ContactIDDataGridViewTextBoxColumn1.ReadOnly = True
        Me.ContactIDDataGridViewTextBoxColumn1.Visible = False
        '
        'ContactFNameDataGridViewTextBoxColumn2
        '
        Me.ContactFNameDataGridViewTextBoxColumn2.DataPropertyName = "ContactFName"
        Me.ContactFNameDataGridViewTextBoxColumn2.HeaderText = "FirstName"
        Me.ContactFNameDataGridViewTextBoxColumn2.Name = "ContactFNameDataGridViewTextBoxColumn2"
        Me.ContactFNameDataGridViewTextBoxColumn2.ReadOnly = True
        '
        'ContactMiddleNameDataGridViewTextBoxColumn
        '
        Me.ContactMiddleNameDataGridViewTextBoxColumn.DataPropertyName = "ContactMiddleName"
        Me.ContactMiddleNameDataGridViewTextBoxColumn.HeaderText = "MiddleName"
        Me.ContactMiddleNameDataGridViewTextBoxColumn.Name = "ContactMiddleNameDataGridViewTextBoxColumn"
        Me.ContactMiddleNameDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ContactLNameDataGridViewTextBoxColumn
        '
        Me.ContactLNameDataGridViewTextBoxColumn.DataPropertyName = "ContactLName"
        Me.ContactLNameDataGridViewTextBoxColumn.HeaderText = "LastName"
        Me.ContactLNameDataGridViewTextBoxColumn.Name = "ContactLNameDataGridViewTextBoxColumn"
        Me.ContactLNameDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ContactTitleDataGridViewTextBoxColumn
        '
        Me.ContactTitleDataGridViewTextBoxColumn.DataPropertyName = "ContactTitle"
        Me.ContactTitleDataGridViewTextBoxColumn.HeaderText = "Title"
        Me.ContactTitleDataGridViewTextBoxColumn.Name = "ContactTitleDataGridViewTextBoxColumn"
        Me.ContactTitleDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ContactMobileDataGridViewTextBoxColumn
        '
        Me.ContactMobileDataGridViewTextBoxColumn.DataPropertyName = "ContactMobile"
        Me.ContactMobileDataGridViewTextBoxColumn.HeaderText = "Mobile"
        Me.ContactMobileDataGridViewTextBoxColumn.Name = "ContactMobileDataGridViewTextBoxColumn"
        Me.ContactMobileDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ContactEmailDataGridViewTextBoxColumn
        '
        Me.ContactEmailDataGridViewTextBoxColumn.DataPropertyName = "ContactEmail"
        Me.ContactEmailDataGridViewTextBoxColumn.HeaderText = "Email"
        Me.ContactEmailDataGridViewTextBoxColumn.Name = "ContactEmailDataGridViewTextBoxColumn"
        Me.ContactEmailDataGridViewTextBoxColumn.ReadOnly = True
        '
        'MIRERAContactsBindingSource2
        '
        Me.MIRERAContactsBindingSource2.DataMember = "MIRERA_Contacts"
        Me.MIRERAContactsBindingSource2.DataSource = Me.Jalnerelds1
        '
        'Jalnerelds1
        '
        Me.Jalnerelds1.DataSetName = "jalnerelds"
        Me.Jalnerelds1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TabPageGroups
        '
        Me.TabPageGroups.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.TabPageGroups.Controls.Add(Me.PanelAddGroup)
        Me.TabPageGroups.Controls.Add(Me.Panel7)
        Me.TabPageGroups.Controls.Add(Me.Panel4)
        Me.TabPageGroups.Controls.Add(Me.GroupBox5)
        Me.TabPageGroups.Location = New System.Drawing.Point(4, 22)
        Me.TabPageGroups.Name = "TabPageGroups"
        Me.TabPageGroups.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageGroups.Size = New System.Drawing.Size(683, 403)
        Me.TabPageGroups.TabIndex = 0
        Me.TabPageGroups.Text = "Groups"
        '
        'PanelAddGroup
        '
        Me.PanelAddGroup.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelAddGroup.Controls.Add(Me.GlassButtonRemoveAll)
        Me.PanelAddGroup.Controls.Add(Me.GlassButtonRemoveOne)
        Me.PanelAddGroup.Controls.Add(Me.GlassButtonSaveOne)
        Me.PanelAddGroup.Controls.Add(Me.GlassButtonSaveAll)
        Me.PanelAddGroup.Controls.Add(Me.DGVContactInGroup)
        Me.PanelAddGroup.Controls.Add(Me.ButtonCancel)
        Me.PanelAddGroup.Controls.Add(Me.DGVContacts)
        Me.PanelAddGroup.Controls.Add(Me.ButtonSaveGroup)
        Me.PanelAddGroup.Controls.Add(Me.Label1)
        Me.PanelAddGroup.Controls.Add(Me.TextBoxAddGroup)
        Me.PanelAddGroup.Location = New System.Drawing.Point(255, 30)
        Me.PanelAddGroup.Name = "PanelAddGroup"
        Me.PanelAddGroup.Size = New System.Drawing.Size(389, 311)
        Me.PanelAddGroup.TabIndex = 9
        '
        'GlassButtonRemoveAll
        '
        Me.GlassButtonRemoveAll.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.GlassButtonRemoveAll.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(188, Byte), Integer))
        Me.GlassButtonRemoveAll.GlowColor = System.Drawing.Color.Red
        Me.GlassButtonRemoveAll.InnerBorderColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.GlassButtonRemoveAll.Location = New System.Drawing.Point(161, 230)
        Me.GlassButtonRemoveAll.Name = "GlassButtonRemoveAll"
        Me.GlassButtonRemoveAll.Size = New System.Drawing.Size(64, 23)
        Me.GlassButtonRemoveAll.TabIndex = 35
        Me.GlassButtonRemoveAll.Text = "<<"
        '
        'GlassButtonRemoveOne
        '
        Me.GlassButtonRemoveOne.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.GlassButtonRemoveOne.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(188, Byte), Integer))
        Me.GlassButtonRemoveOne.GlowColor = System.Drawing.Color.Red
        Me.GlassButtonRemoveOne.InnerBorderColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.GlassButtonRemoveOne.Location = New System.Drawing.Point(161, 201)
        Me.GlassButtonRemoveOne.Name = "GlassButtonRemoveOne"
        Me.GlassButtonRemoveOne.Size = New System.Drawing.Size(64, 23)
        Me.GlassButtonRemoveOne.TabIndex = 34
        Me.GlassButtonRemoveOne.Text = "<"
        '
        'GlassButtonSaveOne
        '
        Me.GlassButtonSaveOne.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.GlassButtonSaveOne.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(188, Byte), Integer))
        Me.GlassButtonSaveOne.GlowColor = System.Drawing.Color.Red
        Me.GlassButtonSaveOne.InnerBorderColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.GlassButtonSaveOne.Location = New System.Drawing.Point(161, 172)
        Me.GlassButtonSaveOne.Name = "GlassButtonSaveOne"
        Me.GlassButtonSaveOne.Size = New System.Drawing.Size(64, 23)
        Me.GlassButtonSaveOne.TabIndex = 33
        Me.GlassButtonSaveOne.Text = ">"
        '
        'GlassButtonSaveAll
        '
        Me.GlassButtonSaveAll.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.GlassButtonSaveAll.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(188, Byte), Integer))
        Me.GlassButtonSaveAll.GlowColor = System.Drawing.Color.Red
        Me.GlassButtonSaveAll.InnerBorderColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.GlassButtonSaveAll.Location = New System.Drawing.Point(161, 143)
        Me.GlassButtonSaveAll.Name = "GlassButtonSaveAll"
        Me.GlassButtonSaveAll.Size = New System.Drawing.Size(64, 23)
        Me.GlassButtonSaveAll.TabIndex = 32
        Me.GlassButtonSaveAll.Text = ">>"
        '
        'DGVContactInGroup
        '
        Me.DGVContactInGroup.AllowUserToAddRows = False
        Me.DGVContactInGroup.AutoGenerateColumns = False
        Me.DGVContactInGroup.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.DGVContactInGroup.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(250, Byte), Integer))
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGVContactInGroup.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.DGVContactInGroup.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVContactInGroup.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ContactIDDataGridViewTextBoxColumn2, Me.ContactFNameDataGridViewTextBoxColumn1})
        Me.DGVContactInGroup.DataSource = Me.MIRERAContactsFullNameBindingSource1
        Me.DGVContactInGroup.GridColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.DGVContactInGroup.Location = New System.Drawing.Point(235, 50)
        Me.DGVContactInGroup.Name = "DGVContactInGroup"
        Me.DGVContactInGroup.RowHeadersVisible = False
        Me.DGVContactInGroup.Size = New System.Drawing.Size(149, 224)
        Me.DGVContactInGroup.TabIndex = 30
        '
        'ContactIDDataGridViewTextBoxColumn2
        '
        Me.ContactIDDataGridViewTextBoxColumn2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.ContactIDDataGridViewTextBoxColumn2.DataPropertyName = "ContactID"
        Me.ContactIDDataGridViewTextBoxColumn2.HeaderText = "ContactID"
        Me.ContactIDDataGridViewTextBoxColumn2.Name = "ContactIDDataGridViewTextBoxColumn2"
        Me.ContactIDDataGridViewTextBoxColumn2.ReadOnly = True
        Me.ContactIDDataGridViewTextBoxColumn2.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ContactIDDataGridViewTextBoxColumn2.Visible = False
        Me.ContactIDDataGridViewTextBoxColumn2.Width = 5
        '
        'ContactFNameDataGridViewTextBoxColumn1
        '
        Me.ContactFNameDataGridViewTextBoxColumn1.DataPropertyName = "fullname"
        Me.ContactFNameDataGridViewTextBoxColumn1.HeaderText = "Full Name"
        Me.ContactFNameDataGridViewTextBoxColumn1.Name = "ContactFNameDataGridViewTextBoxColumn1"
        Me.ContactFNameDataGridViewTextBoxColumn1.ReadOnly = True
        Me.ContactFNameDataGridViewTextBoxColumn1.Width = 120
        '
        'MIRERAContactsFullNameBindingSource1
        '
        Me.MIRERAContactsFullNameBindingSource1.DataMember = "MIRERA_ContactsFullName"
        Me.MIRERAContactsFullNameBindingSource1.DataSource = Me.Jalnerelds1
        '
        'ButtonCancel
        '
        Me.ButtonCancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.ButtonCancel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(188, Byte), Integer))
        Me.ButtonCancel.GlowColor = System.Drawing.Color.Red
        Me.ButtonCancel.InnerBorderColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.ButtonCancel.Location = New System.Drawing.Point(294, 14)
        Me.ButtonCancel.Name = "ButtonCancel"
        Me.ButtonCancel.Size = New System.Drawing.Size(64, 23)
        Me.ButtonCancel.TabIndex = 29
        Me.ButtonCancel.Text = "Cancel"
        '
        'DGVContacts
        '
        Me.DGVContacts.AllowUserToAddRows = False
        Me.DGVContacts.AllowUserToDeleteRows = False
        Me.DGVContacts.AutoGenerateColumns = False
        Me.DGVContacts.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.DGVContacts.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(250, Byte), Integer))
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!)
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGVContacts.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.DGVContacts.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVContacts.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ContactIDDataGridViewTextBoxColumn, Me.ContactFNameDataGridViewTextBoxColumn})
        Me.DGVContacts.DataSource = Me.MIRERAContactsFullNameBindingSource
        Me.DGVContacts.GridColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.DGVContacts.Location = New System.Drawing.Point(7, 50)
        Me.DGVContacts.Name = "DGVContacts"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!)
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGVContacts.RowHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.DGVContacts.RowHeadersVisible = False
        Me.DGVContacts.Size = New System.Drawing.Size(150, 224)
        Me.DGVContacts.TabIndex = 27
        '
        'ContactIDDataGridViewTextBoxColumn
        '
        Me.ContactIDDataGridViewTextBoxColumn.DataPropertyName = "ContactID"
        Me.ContactIDDataGridViewTextBoxColumn.HeaderText = "ContactID"
        Me.ContactIDDataGridViewTextBoxColumn.Name = "ContactIDDataGridViewTextBoxColumn"
        Me.ContactIDDataGridViewTextBoxColumn.ReadOnly = True
        Me.ContactIDDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ContactIDDataGridViewTextBoxColumn.Visible = False
        Me.ContactIDDataGridViewTextBoxColumn.Width = 5
        '
        'ContactFNameDataGridViewTextBoxColumn
        '
        Me.ContactFNameDataGridViewTextBoxColumn.DataPropertyName = "fullname"
        Me.ContactFNameDataGridViewTextBoxColumn.HeaderText = "Full Name"
        Me.ContactFNameDataGridViewTextBoxColumn.Name = "ContactFNameDataGridViewTextBoxColumn"
        Me.ContactFNameDataGridViewTextBoxColumn.ReadOnly = True
        Me.ContactFNameDataGridViewTextBoxColumn.Width = 120
        '
        'MIRERAContactsFullNameBindingSource
        '
        Me.MIRERAContactsFullNameBindingSource.DataMember = "MIRERA_ContactsFullName"
        Me.MIRERAContactsFullNameBindingSource.DataSource = Me.Jalnerelds2
        '
        'Jalnerelds2
        '
        Me.Jalnerelds2.DataSetName = "jalnerelds"
        Me.Jalnerelds2.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ButtonSaveGroup
        '
        Me.ButtonSaveGroup.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.ButtonSaveGroup.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(188, Byte), Integer))
        Me.ButtonSaveGroup.GlowColor = System.Drawing.Color.Red
        Me.ButtonSaveGroup.InnerBorderColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.ButtonSaveGroup.Location = New System.Drawing.Point(224, 14)
        Me.ButtonSaveGroup.Name = "ButtonSaveGroup"
        Me.ButtonSaveGroup.Size = New System.Drawing.Size(64, 23)
        Me.ButtonSaveGroup.TabIndex = 26
        Me.ButtonSaveGroup.Text = "Save"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(188, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(4, 17)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(67, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Group Name"
        '
        'TextBoxAddGroup
        '
        Me.TextBoxAddGroup.Location = New System.Drawing.Point(76, 14)
        Me.TextBoxAddGroup.Name = "TextBoxAddGroup"
        Me.TextBoxAddGroup.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxAddGroup.TabIndex = 0
        Me.TextBoxAddGroup.Text = " "
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.Black
        Me.Panel7.Location = New System.Drawing.Point(262, 35)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(389, 311)
        Me.Panel7.TabIndex = 62
        '
        'Panel4
        '
        Me.Panel4.BackgroundImage = My.Resources.Resources.headerdown
        Me.Panel4.Controls.Add(Me.Label20)
        Me.Panel4.Location = New System.Drawing.Point(1, 0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(686, 27)
        Me.Panel4.TabIndex = 60
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(188, Byte), Integer))
        Me.Label20.Location = New System.Drawing.Point(5, 7)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(41, 13)
        Me.Label20.TabIndex = 0
        Me.Label20.Text = "Groups"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.ButtonDelete)
        Me.GroupBox5.Controls.Add(Me.ButtonEdit)
        Me.GroupBox5.Controls.Add(Me.ButtonAddGroup)
        Me.GroupBox5.Controls.Add(Me.LBAllGroup)
        Me.GroupBox5.Location = New System.Drawing.Point(-3, 12)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(241, 311)
        Me.GroupBox5.TabIndex = 27
        Me.GroupBox5.TabStop = False
        '
        'ButtonDelete
        '
        Me.ButtonDelete.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.ButtonDelete.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(188, Byte), Integer))
        Me.ButtonDelete.GlowColor = System.Drawing.Color.Red
        Me.ButtonDelete.InnerBorderColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.ButtonDelete.Location = New System.Drawing.Point(162, 215)
        Me.ButtonDelete.Name = "ButtonDelete"
        Me.ButtonDelete.Size = New System.Drawing.Size(69, 23)
        Me.ButtonDelete.TabIndex = 30
        Me.ButtonDelete.Text = "Delete Group"
        '
        'ButtonEdit
        '
        Me.ButtonEdit.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.ButtonEdit.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(188, Byte), Integer))
        Me.ButtonEdit.GlowColor = System.Drawing.Color.Red
        Me.ButtonEdit.InnerBorderColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.ButtonEdit.Location = New System.Drawing.Point(162, 244)
        Me.ButtonEdit.Name = "ButtonEdit"
        Me.ButtonEdit.Size = New System.Drawing.Size(69, 23)
        Me.ButtonEdit.TabIndex = 29
        Me.ButtonEdit.Text = "Edit Group"
        '
        'ButtonAddGroup
        '
        Me.ButtonAddGroup.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.ButtonAddGroup.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(188, Byte), Integer))
        Me.ButtonAddGroup.GlowColor = System.Drawing.Color.Red
        Me.ButtonAddGroup.InnerBorderColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.ButtonAddGroup.Location = New System.Drawing.Point(162, 273)
        Me.ButtonAddGroup.Name = "ButtonAddGroup"
        Me.ButtonAddGroup.Size = New System.Drawing.Size(69, 23)
        Me.ButtonAddGroup.TabIndex = 28
        Me.ButtonAddGroup.Text = "Add Group"
        '
        'LBAllGroup
        '
        Me.LBAllGroup.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.LBAllGroup.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.LBAllGroup.DataSource = Me.GrouptableBindingSource
        Me.LBAllGroup.DisplayMember = "groupname"
        Me.LBAllGroup.FormattingEnabled = True
        Me.LBAllGroup.Location = New System.Drawing.Point(6, 17)
        Me.LBAllGroup.Name = "LBAllGroup"
        Me.LBAllGroup.Size = New System.Drawing.Size(150, 273)
        Me.LBAllGroup.TabIndex = 27
        Me.LBAllGroup.ValueMember = "idgroup"
        '
        'MIRERAContactsBindingSource1
        '
        Me.MIRERAContactsBindingSource1.DataMember = "MIRERA_Contacts"
        Me.MIRERAContactsBindingSource1.DataSource = Me.Jalnerelds1
        '
        'MIRERAContactsFullNameBybatchBindingSource
        '
        Me.MIRERAContactsFullNameBybatchBindingSource.DataMember = "MIRERA_ContactsFullNameBybatch"
        Me.MIRERAContactsFullNameBybatchBindingSource.DataSource = Me.Jalnerelds
        '
        'MIRERAContactsBindingSource
        '
        Me.MIRERAContactsBindingSource.DataMember = "MIRERA_Contacts"
        Me.MIRERAContactsBindingSource.DataSource = Me.Jalnerelds
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPageGroups)
        Me.TabControl1.Controls.Add(Me.TabPageContacts)
        Me.TabControl1.Controls.Add(Me.TabPageAddContacts)
        Me.TabControl1.Location = New System.Drawing.Point(7, 10)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(691, 429)
        Me.TabControl1.TabIndex = 0
        '
        'TabPageAddContacts
        '
        Me.TabPageAddContacts.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.TabPageAddContacts.Controls.Add(Me.ButtonCan)
        Me.TabPageAddContacts.Controls.Add(Me.GroupBox3)
        Me.TabPageAddContacts.Controls.Add(Me.GroupBox4)
        Me.TabPageAddContacts.Controls.Add(Me.ButtonSaveContact)
        Me.TabPageAddContacts.Controls.Add(Me.GroupBox2)
        Me.TabPageAddContacts.Controls.Add(Me.GroupBox1)
        Me.TabPageAddContacts.Location = New System.Drawing.Point(4, 22)
        Me.TabPageAddContacts.Name = "TabPageAddContacts"
        Me.TabPageAddContacts.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageAddContacts.Size = New System.Drawing.Size(683, 403)
        Me.TabPageAddContacts.TabIndex = 2
        Me.TabPageAddContacts.Text = "Add Contact"
        '
        'ButtonCan
        '
        Me.ButtonCan.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.ButtonCan.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonCan.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(188, Byte), Integer))
        Me.ButtonCan.GlowColor = System.Drawing.Color.Red
        Me.ButtonCan.Location = New System.Drawing.Point(344, 367)
        Me.ButtonCan.Name = "ButtonCan"
        Me.ButtonCan.Size = New System.Drawing.Size(101, 23)
        Me.ButtonCan.TabIndex = 31
        Me.ButtonCan.Text = "Cancel"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Panel3)
        Me.GroupBox3.Controls.Add(Me.TextBoxDepartment)
        Me.GroupBox3.Controls.Add(Me.TextBoxCompany)
        Me.GroupBox3.Controls.Add(Me.Label15)
        Me.GroupBox3.Controls.Add(Me.Label14)
        Me.GroupBox3.Location = New System.Drawing.Point(229, 201)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(229, 153)
        Me.GroupBox3.TabIndex = 30
        Me.GroupBox3.TabStop = False
        '
        'Panel3
        '
        Me.Panel3.BackgroundImage = My.Resources.Resources.headerdown
        Me.Panel3.Controls.Add(Me.Label19)
        Me.Panel3.Location = New System.Drawing.Point(0, 2)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(228, 27)
        Me.Panel3.TabIndex = 60
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(188, Byte), Integer))
        Me.Label19.Location = New System.Drawing.Point(5, 7)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(79, 13)
        Me.Label19.TabIndex = 0
        Me.Label19.Text = "Job Information"
        '
        'TextBoxDepartment
        '
        Me.TextBoxDepartment.Location = New System.Drawing.Point(73, 62)
        Me.TextBoxDepartment.Name = "TextBoxDepartment"
        Me.TextBoxDepartment.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxDepartment.TabIndex = 29
        '
        'TextBoxCompany
        '
        Me.TextBoxCompany.Location = New System.Drawing.Point(73, 38)
        Me.TextBoxCompany.Name = "TextBoxCompany"
        Me.TextBoxCompany.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxCompany.TabIndex = 28
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(188, Byte), Integer))
        Me.Label15.Location = New System.Drawing.Point(7, 65)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(62, 13)
        Me.Label15.TabIndex = 3
        Me.Label15.Text = "Department"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(188, Byte), Integer))
        Me.Label14.Location = New System.Drawing.Point(7, 41)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(51, 13)
        Me.Label14.TabIndex = 2
        Me.Label14.Text = "Company"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Panel2)
        Me.GroupBox4.Controls.Add(Me.DGVGroupsForContacts)
        Me.GroupBox4.Location = New System.Drawing.Point(1, 203)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(229, 187)
        Me.GroupBox4.TabIndex = 29
        Me.GroupBox4.TabStop = False
        '
        'Panel2
        '
        Me.Panel2.BackgroundImage = My.Resources.Resources.headerdown
        Me.Panel2.Controls.Add(Me.Label18)
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(228, 27)
        Me.Panel2.TabIndex = 59
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(188, Byte), Integer))
        Me.Label18.Location = New System.Drawing.Point(5, 7)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(41, 13)
        Me.Label18.TabIndex = 0
        Me.Label18.Text = "Groups"
        '
        'DGVGroupsForContacts
        '
        Me.DGVGroupsForContacts.AllowUserToAddRows = False
        Me.DGVGroupsForContacts.AllowUserToDeleteRows = False
        Me.DGVGroupsForContacts.AutoGenerateColumns = False
        Me.DGVGroupsForContacts.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.DGVGroupsForContacts.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVGroupsForContacts.ColumnHeadersVisible = False
        Me.DGVGroupsForContacts.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SelectedGroup, Me.idgroup, Me.GroupnameDataGridViewTextBoxColumn})
        Me.DGVGroupsForContacts.DataSource = Me.GrouptableBindingSource
        Me.DGVGroupsForContacts.Location = New System.Drawing.Point(2, 28)
        Me.DGVGroupsForContacts.Name = "DGVGroupsForContacts"
        Me.DGVGroupsForContacts.RowHeadersVisible = False
        Me.DGVGroupsForContacts.Size = New System.Drawing.Size(226, 153)
        Me.DGVGroupsForContacts.TabIndex = 29
        '
        'SelectedGroup
        '
        Me.SelectedGroup.FalseValue = "False"
        Me.SelectedGroup.HeaderText = ""
        Me.SelectedGroup.Name = "SelectedGroup"
        Me.SelectedGroup.TrueValue = "true"
        Me.SelectedGroup.Width = 20
        '
        'idgroup
        '
        Me.idgroup.DataPropertyName = "idgroup"
        Me.idgroup.HeaderText = "idgroup"
        Me.idgroup.Name = "idgroup"
        Me.idgroup.Visible = False
        Me.idgroup.Width = 5
        '
        'GroupnameDataGridViewTextBoxColumn
        '
        Me.GroupnameDataGridViewTextBoxColumn.DataPropertyName = "groupname"
        Me.GroupnameDataGridViewTextBoxColumn.HeaderText = "Group Name"
        Me.GroupnameDataGridViewTextBoxColumn.Name = "GroupnameDataGridViewTextBoxColumn"
        Me.GroupnameDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ButtonSaveContact
        '
        Me.ButtonSaveContact.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.ButtonSaveContact.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSaveContact.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(188, Byte), Integer))
        Me.ButtonSaveContact.GlowColor = System.Drawing.Color.Red
        Me.ButtonSaveContact.Location = New System.Drawing.Point(237, 368)
        Me.ButtonSaveContact.Name = "ButtonSaveContact"
        Me.ButtonSaveContact.Size = New System.Drawing.Size(101, 23)
        Me.ButtonSaveContact.TabIndex = 27
        Me.ButtonSaveContact.Text = "Save"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Panel1)
        Me.GroupBox2.Controls.Add(Me.TextBoxEmail)
        Me.GroupBox2.Controls.Add(Me.TextBoxPOBox)
        Me.GroupBox2.Controls.Add(Me.TextBoxFax)
        Me.GroupBox2.Controls.Add(Me.TextBoxPhone)
        Me.GroupBox2.Controls.Add(Me.TextBoxcountrycallcode)
        Me.GroupBox2.Controls.Add(Me.cbcountryname)
        Me.GroupBox2.Controls.Add(Me.TextBoxMobile)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Location = New System.Drawing.Point(229, 0)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(228, 201)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.BackgroundImage = My.Resources.Resources.headerdown
        Me.Panel1.Controls.Add(Me.Label17)
        Me.Panel1.Location = New System.Drawing.Point(0, 1)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(228, 27)
        Me.Panel1.TabIndex = 58
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(188, Byte), Integer))
        Me.Label17.Location = New System.Drawing.Point(5, 7)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(99, 13)
        Me.Label17.TabIndex = 0
        Me.Label17.Text = "Contact Information"
        '
        'TextBoxEmail
        '
        Me.TextBoxEmail.Location = New System.Drawing.Point(82, 94)
        Me.TextBoxEmail.Name = "TextBoxEmail"
        Me.TextBoxEmail.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxEmail.TabIndex = 31
        '
        'TextBoxPOBox
        '
        Me.TextBoxPOBox.Location = New System.Drawing.Point(82, 120)
        Me.TextBoxPOBox.Name = "TextBoxPOBox"
        Me.TextBoxPOBox.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxPOBox.TabIndex = 30
        '
        'TextBoxFax
        '
        Me.TextBoxFax.Location = New System.Drawing.Point(82, 68)
        Me.TextBoxFax.Name = "TextBoxFax"
        Me.TextBoxFax.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxFax.TabIndex = 28
        '
        'TextBoxPhone
        '
        Me.TextBoxPhone.Location = New System.Drawing.Point(82, 42)
        Me.TextBoxPhone.Name = "TextBoxPhone"
        Me.TextBoxPhone.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxPhone.TabIndex = 27
        '
        'TextBoxcountrycallcode
        '
        Me.TextBoxcountrycallcode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxcountrycallcode.Enabled = False
        Me.TextBoxcountrycallcode.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(188, Byte), Integer))
        Me.TextBoxcountrycallcode.Location = New System.Drawing.Point(82, 173)
        Me.TextBoxcountrycallcode.Name = "TextBoxcountrycallcode"
        Me.TextBoxcountrycallcode.Size = New System.Drawing.Size(30, 20)
        Me.TextBoxcountrycallcode.TabIndex = 26
        Me.TextBoxcountrycallcode.Text = "961"
        '
        'cbcountryname
        '
        Me.cbcountryname.DataSource = Me.CountrytableBindingSource
        Me.cbcountryname.DisplayMember = "coutryname"
        Me.cbcountryname.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbcountryname.FormattingEnabled = True
        Me.cbcountryname.Location = New System.Drawing.Point(82, 146)
        Me.cbcountryname.Name = "cbcountryname"
        Me.cbcountryname.Size = New System.Drawing.Size(129, 21)
        Me.cbcountryname.TabIndex = 25
        Me.cbcountryname.ValueMember = "idcountry"
        '
        'CountrytableBindingSource
        '
        Me.CountrytableBindingSource.DataMember = "countrytable"
        Me.CountrytableBindingSource.DataSource = Me.Jalnerelds1
        '
        'TextBoxMobile
        '
        Me.TextBoxMobile.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxMobile.Location = New System.Drawing.Point(124, 173)
        Me.TextBoxMobile.Name = "TextBoxMobile"
        Me.TextBoxMobile.Size = New System.Drawing.Size(87, 20)
        Me.TextBoxMobile.TabIndex = 24
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(188, Byte), Integer))
        Me.Label13.Location = New System.Drawing.Point(19, 172)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(38, 13)
        Me.Label13.TabIndex = 6
        Me.Label13.Text = "Mobile"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(188, Byte), Integer))
        Me.Label12.Location = New System.Drawing.Point(14, 149)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(43, 13)
        Me.Label12.TabIndex = 5
        Me.Label12.Text = "Country" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(188, Byte), Integer))
        Me.Label11.Location = New System.Drawing.Point(17, 120)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(40, 13)
        Me.Label11.TabIndex = 4
        Me.Label11.Text = "POBox"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(188, Byte), Integer))
        Me.Label10.Location = New System.Drawing.Point(25, 94)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(32, 13)
        Me.Label10.TabIndex = 3
        Me.Label10.Text = "Email"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(188, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(33, 68)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(24, 13)
        Me.Label9.TabIndex = 2
        Me.Label9.Text = "Fax"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(188, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(19, 42)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(38, 13)
        Me.Label8.TabIndex = 1
        Me.Label8.Text = "Phone"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Panel5)
        Me.GroupBox1.Controls.Add(Me.CBTittle)
        Me.GroupBox1.Controls.Add(Me.TextBoxNickName)
        Me.GroupBox1.Controls.Add(Me.TextBoxBirthday)
        Me.GroupBox1.Controls.Add(Me.TextBoxMName)
        Me.GroupBox1.Controls.Add(Me.TextBoxLName)
        Me.GroupBox1.Controls.Add(Me.TextBoxFName)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Location = New System.Drawing.Point(-1, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(230, 202)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'Panel5
        '
        Me.Panel5.BackgroundImage = My.Resources.Resources.headerdown
        Me.Panel5.Controls.Add(Me.Label16)
        Me.Panel5.Location = New System.Drawing.Point(-1, 1)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(231, 27)
        Me.Panel5.TabIndex = 57
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(188, Byte), Integer))
        Me.Label16.Location = New System.Drawing.Point(5, 7)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(103, 13)
        Me.Label16.TabIndex = 0
        Me.Label16.Text = "Personal Information"
        '
        'CBTittle
        '
        Me.CBTittle.FormattingEnabled = True
        Me.CBTittle.Items.AddRange(New Object() {"Mr.", "Miss.", "Ms.", "Mrs.", "Dr.", "Prof."})
        Me.CBTittle.Location = New System.Drawing.Point(101, 145)
        Me.CBTittle.Name = "CBTittle"
        Me.CBTittle.Size = New System.Drawing.Size(100, 21)
        Me.CBTittle.TabIndex = 11
        '
        'TextBoxNickName
        '
        Me.TextBoxNickName.Location = New System.Drawing.Point(101, 171)
        Me.TextBoxNickName.Name = "TextBoxNickName"
        Me.TextBoxNickName.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxNickName.TabIndex = 10
        '
        'TextBoxBirthday
        '
        Me.TextBoxBirthday.Location = New System.Drawing.Point(101, 119)
        Me.TextBoxBirthday.Mask = "00/00/0000"
        Me.TextBoxBirthday.Name = "TextBoxBirthday"
        Me.TextBoxBirthday.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxBirthday.TabIndex = 9
        Me.TextBoxBirthday.ValidatingType = GetType(Date)
        '
        'TextBoxMName
        '
        Me.TextBoxMName.Location = New System.Drawing.Point(101, 93)
        Me.TextBoxMName.Name = "TextBoxMName"
        Me.TextBoxMName.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxMName.TabIndex = 8
        '
        'TextBoxLName
        '
        Me.TextBoxLName.Location = New System.Drawing.Point(101, 67)
        Me.TextBoxLName.Name = "TextBoxLName"
        Me.TextBoxLName.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxLName.TabIndex = 7
        '
        'TextBoxFName
        '
        Me.TextBoxFName.Location = New System.Drawing.Point(101, 41)
        Me.TextBoxFName.Name = "TextBoxFName"
        Me.TextBoxFName.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxFName.TabIndex = 6
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(188, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(16, 171)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(60, 13)
        Me.Label7.TabIndex = 5
        Me.Label7.Text = "Nick Name"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(188, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(49, 145)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(27, 13)
        Me.Label6.TabIndex = 4
        Me.Label6.Text = "Title"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(188, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(31, 119)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(45, 13)
        Me.Label5.TabIndex = 3
        Me.Label5.Text = "Birthday"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(188, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(7, 93)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(69, 13)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "Middle Name"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(188, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(18, 67)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(58, 13)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "Last Name"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(188, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(19, 41)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(57, 13)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "First Name"
        '
        'GrouptableTableAdapter
        '
        Me.GrouptableTableAdapter.ClearBeforeFill = True
        '
        'MIRERA_ContactsTableAdapter
        '
        Me.MIRERA_ContactsTableAdapter.ClearBeforeFill = True
        '
        'CountrytableTableAdapter
        '
        Me.CountrytableTableAdapter.ClearBeforeFill = True
        '
        'MIRERA_ContactsFullNameBybatchTableAdapter
        '
        Me.MIRERA_ContactsFullNameBybatchTableAdapter.ClearBeforeFill = True
        '
        'MIRERA_ContactsFullNameTableAdapter
        '
        Me.MIRERA_ContactsFullNameTableAdapter.ClearBeforeFill = True
        '
        'FormAddGroupsContacts
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(727, 458)
        Me.Controls.Add(Me.TabControl1)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormAddGroupsContacts"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Manage Phone Book"
        Me.TabPageContacts.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        CType(Me.DataGridViewGroupForExcel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GrouptableBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Jalnerelds, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGVAllContacts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MIRERAContactsBindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Jalnerelds1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageGroups.ResumeLayout(False)
        Me.PanelAddGroup.ResumeLayout(False)
        Me.PanelAddGroup.PerformLayout()
        CType(Me.DGVContactInGroup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MIRERAContactsFullNameBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGVContacts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MIRERAContactsFullNameBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Jalnerelds2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        CType(Me.MIRERAContactsBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MIRERAContactsFullNameBybatchBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MIRERAContactsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPageAddContacts.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.DGVGroupsForContacts, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.CountrytableBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
