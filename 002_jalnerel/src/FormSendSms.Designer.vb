<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormSendSms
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
        Me.components = New System.ComponentModel.Container
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.Panel9 = New System.Windows.Forms.Panel
        Me.Label11 = New System.Windows.Forms.Label
        Me.TVGroups = New System.Windows.Forms.TreeView
        Me.ButtonAddGroup = New Glass.GlassButton
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.Label3 = New System.Windows.Forms.Label
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.Panel8 = New System.Windows.Forms.Panel
        Me.Label10 = New System.Windows.Forms.Label
        Me.ButtonAddContact = New Glass.GlassButton
        Me.TVContact = New System.Windows.Forms.TreeView
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Label6 = New System.Windows.Forms.Label
        Me.GlassButtonReset = New Glass.GlassButton
        Me.TextBoxMessegeBody = New System.Windows.Forms.TextBox
        Me.CMSTextBox = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.CopyCltrcToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PasteCltrvToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.cbGMT = New System.Windows.Forms.ComboBox
        Me.DboMIRERADefCountryGMTBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Jalnerelds1 = New jalnerel.jalnerelds
        Me.Label5 = New System.Windows.Forms.Label
        Me.cbminute = New System.Windows.Forms.ComboBox
        Me.cbhour = New System.Windows.Forms.ComboBox
        Me.dtptosend = New System.Windows.Forms.DateTimePicker
        Me.Button1 = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Label7 = New System.Windows.Forms.Label
        Me.RBUnicode = New System.Windows.Forms.RadioButton
        Me.RBLatin = New System.Windows.Forms.RadioButton
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.LabelMessageNB = New System.Windows.Forms.Label
        Me.LabelCounter = New System.Windows.Forms.Label
        Me.ButtonSave = New Glass.GlassButton
        Me.ButtonSend = New Glass.GlassButton
        Me.ButtonSendNow = New Glass.GlassButton
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label8 = New System.Windows.Forms.Label
        Me.GlassButton1 = New Glass.GlassButton
        Me.LBExcelNb = New System.Windows.Forms.TreeView
        Me.ButtonGetExcel = New Glass.GlassButton
        Me.ButtonAdditionalNB = New Glass.GlassButton
        Me.TextBoxcountrycallcode = New System.Windows.Forms.TextBox
        Me.cbcountryname = New System.Windows.Forms.ComboBox
        Me.CountrytableBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Jalnerelds = New jalnerel.jalnerelds
        Me.TextBoxUnknownContact = New System.Windows.Forms.TextBox
        Me.LBAdditionalNB = New System.Windows.Forms.ListBox
        Me.CountrytableTableAdapter = New jalnerel.jalnereldsTableAdapters.countrytableTableAdapter
        Me.Dbo_MIRERA_DefCountryGMTTableAdapter = New jalnerel.jalnereldsTableAdapters.dbo_MIRERA_DefCountryGMTTableAdapter
        Me.ofdExcel = New System.Windows.Forms.OpenFileDialog
        Me.SFDExcel = New System.Windows.Forms.SaveFileDialog
        Me.LabelExcelError = New System.Windows.Forms.TextBox
        Me.Panel3.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.CMSTextBox.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        CType(Me.DboMIRERADefCountryGMTBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Jalnerelds1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.CountrytableBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Jalnerelds, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.White
        Me.Panel3.Controls.Add(Me.Panel6)
        Me.Panel3.Controls.Add(Me.GroupBox6)
        Me.Panel3.Controls.Add(Me.Panel5)
        Me.Panel3.Controls.Add(Me.GroupBox5)
        Me.Panel3.Controls.Add(Me.GroupBox1)
        Me.Panel3.Controls.Add(Me.GroupBox4)
        Me.Panel3.Controls.Add(Me.ButtonAdditionalNB)
        Me.Panel3.Controls.Add(Me.TextBoxcountrycallcode)
        Me.Panel3.Controls.Add(Me.cbcountryname)
        Me.Panel3.Controls.Add(Me.TextBoxUnknownContact)
        Me.Panel3.Controls.Add(Me.LBAdditionalNB)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Location = New System.Drawing.Point(0, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(691, 607)
        Me.Panel3.TabIndex = 5
        '
        'Panel6
        '
        Me.Panel6.BackgroundImage = My.Resources.Resources.headerdown
        Me.Panel6.Location = New System.Drawing.Point(0, 304)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(451, 27)
        Me.Panel6.TabIndex = 58
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Panel9)
        Me.GroupBox6.Controls.Add(Me.TVGroups)
        Me.GroupBox6.Controls.Add(Me.ButtonAddGroup)
        Me.GroupBox6.Location = New System.Drawing.Point(3, 327)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(179, 277)
        Me.GroupBox6.TabIndex = 48
        Me.GroupBox6.TabStop = False
        '
        'Panel9
        '
        Me.Panel9.BackgroundImage = My.Resources.Resources.headerdown
        Me.Panel9.Controls.Add(Me.Label11)
        Me.Panel9.Location = New System.Drawing.Point(-1, 4)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(240, 27)
        Me.Panel9.TabIndex = 58
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(188, Byte), Integer))
        Me.Label11.Location = New System.Drawing.Point(5, 7)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(36, 13)
        Me.Label11.TabIndex = 0
        Me.Label11.Text = "Group"
        '
        'TVGroups
        '
        Me.TVGroups.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TVGroups.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TVGroups.CheckBoxes = True
        Me.TVGroups.Location = New System.Drawing.Point(4, 40)
        Me.TVGroups.Name = "TVGroups"
        Me.TVGroups.Size = New System.Drawing.Size(169, 182)
        Me.TVGroups.TabIndex = 4
        '
        'ButtonAddGroup
        '
        Me.ButtonAddGroup.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.ButtonAddGroup.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.ButtonAddGroup.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(188, Byte), Integer))
        Me.ButtonAddGroup.GlowColor = System.Drawing.Color.Red
        Me.ButtonAddGroup.Location = New System.Drawing.Point(4, 228)
        Me.ButtonAddGroup.Name = "ButtonAddGroup"
        Me.ButtonAddGroup.Size = New System.Drawing.Size(75, 23)
        Me.ButtonAddGroup.TabIndex = 3
        Me.ButtonAddGroup.Text = "Add Group"
        '
        'Panel5
        '
        Me.Panel5.BackgroundImage = My.Resources.Resources.headerdown
        Me.Panel5.Controls.Add(Me.Label3)
        Me.Panel5.Location = New System.Drawing.Point(451, 4)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(240, 27)
        Me.Panel5.TabIndex = 56
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(188, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(5, 7)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(93, 13)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Additional Number"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Panel8)
        Me.GroupBox5.Controls.Add(Me.ButtonAddContact)
        Me.GroupBox5.Controls.Add(Me.TVContact)
        Me.GroupBox5.Location = New System.Drawing.Point(181, 319)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(270, 285)
        Me.GroupBox5.TabIndex = 47
        Me.GroupBox5.TabStop = False
        '
        'Panel8
        '
        Me.Panel8.BackgroundImage = My.Resources.Resources.headerdown
        Me.Panel8.Controls.Add(Me.Label10)
        Me.Panel8.Location = New System.Drawing.Point(0, 12)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(269, 27)
        Me.Panel8.TabIndex = 58
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(188, Byte), Integer))
        Me.Label10.Location = New System.Drawing.Point(5, 7)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(44, 13)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "Contact"
        '
        'ButtonAddContact
        '
        Me.ButtonAddContact.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.ButtonAddContact.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.ButtonAddContact.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(188, Byte), Integer))
        Me.ButtonAddContact.GlowColor = System.Drawing.Color.Red
        Me.ButtonAddContact.Location = New System.Drawing.Point(5, 237)
        Me.ButtonAddContact.Name = "ButtonAddContact"
        Me.ButtonAddContact.Size = New System.Drawing.Size(75, 23)
        Me.ButtonAddContact.TabIndex = 8
        Me.ButtonAddContact.Text = "Add Contact"
        '
        'TVContact
        '
        Me.TVContact.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TVContact.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TVContact.CheckBoxes = True
        Me.TVContact.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TVContact.Location = New System.Drawing.Point(5, 51)
        Me.TVContact.Name = "TVContact"
        Me.TVContact.Size = New System.Drawing.Size(259, 182)
        Me.TVContact.TabIndex = 7
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.White
        Me.GroupBox1.Controls.Add(Me.Panel2)
        Me.GroupBox1.Controls.Add(Me.GlassButtonReset)
        Me.GroupBox1.Controls.Add(Me.TextBoxMessegeBody)
        Me.GroupBox1.Controls.Add(Me.GroupBox7)
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.GroupBox3)
        Me.GroupBox1.Controls.Add(Me.ComboBox1)
        Me.GroupBox1.Controls.Add(Me.GroupBox2)
        Me.GroupBox1.Controls.Add(Me.ButtonSave)
        Me.GroupBox1.Controls.Add(Me.ButtonSend)
        Me.GroupBox1.Controls.Add(Me.ButtonSendNow)
        Me.GroupBox1.Location = New System.Drawing.Point(2, -5)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(448, 309)
        Me.GroupBox1.TabIndex = 31
        Me.GroupBox1.TabStop = False
        '
        'Panel2
        '
        Me.Panel2.BackgroundImage = My.Resources.Resources.headerdown
        Me.Panel2.Controls.Add(Me.Label6)
        Me.Panel2.Location = New System.Drawing.Point(1, 9)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(447, 27)
        Me.Panel2.TabIndex = 54
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(188, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(7, 7)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(50, 13)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "Message"
        '
        'GlassButtonReset
        '
        Me.GlassButtonReset.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.GlassButtonReset.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(188, Byte), Integer))
        Me.GlassButtonReset.GlowColor = System.Drawing.Color.Red
        Me.GlassButtonReset.Location = New System.Drawing.Point(288, 280)
        Me.GlassButtonReset.Name = "GlassButtonReset"
        Me.GlassButtonReset.Size = New System.Drawing.Size(78, 23)
        Me.GlassButtonReset.TabIndex = 53
        Me.GlassButtonReset.Text = "Reset"
        '
        'TextBoxMessegeBody
        '
        Me.TextBoxMessegeBody.BackColor = System.Drawing.Color.White
        Me.TextBoxMessegeBody.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxMessegeBody.ContextMenuStrip = Me.CMSTextBox
        Me.TextBoxMessegeBody.Location = New System.Drawing.Point(8, 54)
        Me.TextBoxMessegeBody.Multiline = True
        Me.TextBoxMessegeBody.Name = "TextBoxMessegeBody"
        Me.TextBoxMessegeBody.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBoxMessegeBody.Size = New System.Drawing.Size(243, 136)
        Me.TextBoxMessegeBody.TabIndex = 31
        '
        'CMSTextBox
        '
        Me.CMSTextBox.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CopyCltrcToolStripMenuItem, Me.PasteCltrvToolStripMenuItem})
        Me.CMSTextBox.Name = "CMSTextBox"
        Me.CMSTextBox.Size = New System.Drawing.Size(139, 48)
        '
        'CopyCltrcToolStripMenuItem
        '
        Me.CopyCltrcToolStripMenuItem.Name = "CopyCltrcToolStripMenuItem"
        Me.CopyCltrcToolStripMenuItem.Size = New System.Drawing.Size(138, 22)
        Me.CopyCltrcToolStripMenuItem.Text = "Copy Cltr+c"
        '
        'PasteCltrvToolStripMenuItem
        '
        Me.PasteCltrvToolStripMenuItem.Name = "PasteCltrvToolStripMenuItem"
        Me.PasteCltrvToolStripMenuItem.Size = New System.Drawing.Size(138, 22)
        Me.PasteCltrvToolStripMenuItem.Text = "Paste Cltr+v"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Label1)
        Me.GroupBox7.Controls.Add(Me.cbGMT)
        Me.GroupBox7.Controls.Add(Me.Label5)
        Me.GroupBox7.Controls.Add(Me.cbminute)
        Me.GroupBox7.Controls.Add(Me.cbhour)
        Me.GroupBox7.Controls.Add(Me.dtptosend)
        Me.GroupBox7.Location = New System.Drawing.Point(6, 215)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(360, 59)
        Me.GroupBox7.TabIndex = 52
        Me.GroupBox7.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(188, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(12, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(30, 13)
        Me.Label1.TabIndex = 57
        Me.Label1.Text = "Date"
        '
        'cbGMT
        '
        Me.cbGMT.DataSource = Me.DboMIRERADefCountryGMTBindingSource
        Me.cbGMT.DisplayMember = "CountryName"
        Me.cbGMT.FormattingEnabled = True
        Me.cbGMT.Location = New System.Drawing.Point(72, 38)
        Me.cbGMT.Name = "cbGMT"
        Me.cbGMT.Size = New System.Drawing.Size(236, 21)
        Me.cbGMT.TabIndex = 56
        Me.cbGMT.ValueMember = "GMT"
        '
        'DboMIRERADefCountryGMTBindingSource
        '
        Me.DboMIRERADefCountryGMTBindingSource.DataMember = "dbo_MIRERA_DefCountryGMT"
        Me.DboMIRERADefCountryGMTBindingSource.DataSource = Me.Jalnerelds1
        '
        'Jalnerelds1
        '
        Me.Jalnerelds1.DataSetName = "jalnerelds"
        Me.Jalnerelds1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(188, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(9, 41)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(58, 13)
        Me.Label5.TabIndex = 55
        Me.Label5.Text = "Time Zone"
        '
        'cbminute
        '
        Me.cbminute.FormattingEnabled = True
        Me.cbminute.Items.AddRange(New Object() {"00", "01", "02", "03", "04", "05", "06", "07", "08", "09", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59"})
        Me.cbminute.Location = New System.Drawing.Point(229, 12)
        Me.cbminute.Name = "cbminute"
        Me.cbminute.Size = New System.Drawing.Size(42, 21)
        Me.cbminute.TabIndex = 54
        '
        'cbhour
        '
        Me.cbhour.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbhour.FormattingEnabled = True
        Me.cbhour.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23"})
        Me.cbhour.Location = New System.Drawing.Point(173, 12)
        Me.cbhour.Name = "cbhour"
        Me.cbhour.Size = New System.Drawing.Size(38, 21)
        Me.cbhour.TabIndex = 53
        '
        'dtptosend
        '
        Me.dtptosend.CalendarFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtptosend.CalendarForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(188, Byte), Integer))
        Me.dtptosend.CalendarMonthBackground = System.Drawing.Color.White
        Me.dtptosend.CalendarTitleBackColor = System.Drawing.Color.White
        Me.dtptosend.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtptosend.Location = New System.Drawing.Point(73, 12)
        Me.dtptosend.MinDate = New Date(2007, 7, 2, 0, 0, 0, 0)
        Me.dtptosend.Name = "dtptosend"
        Me.dtptosend.Size = New System.Drawing.Size(83, 20)
        Me.dtptosend.TabIndex = 52
        Me.dtptosend.Value = New Date(2007, 7, 4, 0, 0, 0, 0)
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(259, 95)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(121, 23)
        Me.Button1.TabIndex = 49
        Me.Button1.Text = "Get your sender id"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(188, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(259, 54)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(53, 13)
        Me.Label2.TabIndex = 48
        Me.Label2.Text = "Sender Id"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Panel4)
        Me.GroupBox3.Controls.Add(Me.RBUnicode)
        Me.GroupBox3.Controls.Add(Me.RBLatin)
        Me.GroupBox3.Location = New System.Drawing.Point(257, 114)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(132, 85)
        Me.GroupBox3.TabIndex = 47
        Me.GroupBox3.TabStop = False
        '
        'Panel4
        '
        Me.Panel4.BackgroundImage = My.Resources.Resources.headerdown
        Me.Panel4.Controls.Add(Me.Label7)
        Me.Panel4.Location = New System.Drawing.Point(3, 8)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(129, 27)
        Me.Panel4.TabIndex = 55
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(188, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(7, 7)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(50, 13)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "Message"
        '
        'RBUnicode
        '
        Me.RBUnicode.AutoSize = True
        Me.RBUnicode.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(188, Byte), Integer))
        Me.RBUnicode.Location = New System.Drawing.Point(10, 62)
        Me.RBUnicode.Name = "RBUnicode"
        Me.RBUnicode.Size = New System.Drawing.Size(101, 17)
        Me.RBUnicode.TabIndex = 35
        Me.RBUnicode.TabStop = True
        Me.RBUnicode.Text = "Unicode(Arabic)"
        Me.RBUnicode.UseVisualStyleBackColor = True
        '
        'RBLatin
        '
        Me.RBLatin.AutoSize = True
        Me.RBLatin.Checked = True
        Me.RBLatin.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(188, Byte), Integer))
        Me.RBLatin.Location = New System.Drawing.Point(10, 43)
        Me.RBLatin.Name = "RBLatin"
        Me.RBLatin.Size = New System.Drawing.Size(48, 17)
        Me.RBLatin.TabIndex = 34
        Me.RBLatin.TabStop = True
        Me.RBLatin.Text = "Latin"
        Me.RBLatin.UseVisualStyleBackColor = True
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(259, 70)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox1.TabIndex = 46
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.LabelMessageNB)
        Me.GroupBox2.Controls.Add(Me.LabelCounter)
        Me.GroupBox2.Location = New System.Drawing.Point(6, 192)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(95, 22)
        Me.GroupBox2.TabIndex = 45
        Me.GroupBox2.TabStop = False
        '
        'LabelMessageNB
        '
        Me.LabelMessageNB.BackColor = System.Drawing.Color.Transparent
        Me.LabelMessageNB.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(188, Byte), Integer))
        Me.LabelMessageNB.Location = New System.Drawing.Point(46, 8)
        Me.LabelMessageNB.Name = "LabelMessageNB"
        Me.LabelMessageNB.Size = New System.Drawing.Size(32, 14)
        Me.LabelMessageNB.TabIndex = 46
        Me.LabelMessageNB.Text = "1/6"
        '
        'LabelCounter
        '
        Me.LabelCounter.AutoSize = True
        Me.LabelCounter.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(188, Byte), Integer))
        Me.LabelCounter.Location = New System.Drawing.Point(6, 7)
        Me.LabelCounter.Name = "LabelCounter"
        Me.LabelCounter.Size = New System.Drawing.Size(13, 13)
        Me.LabelCounter.TabIndex = 45
        Me.LabelCounter.Text = "0"
        '
        'ButtonSave
        '
        Me.ButtonSave.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.ButtonSave.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(188, Byte), Integer))
        Me.ButtonSave.GlowColor = System.Drawing.Color.Red
        Me.ButtonSave.Location = New System.Drawing.Point(197, 280)
        Me.ButtonSave.Name = "ButtonSave"
        Me.ButtonSave.Size = New System.Drawing.Size(78, 23)
        Me.ButtonSave.TabIndex = 43
        Me.ButtonSave.Text = "Save"
        '
        'ButtonSend
        '
        Me.ButtonSend.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.ButtonSend.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(188, Byte), Integer))
        Me.ButtonSend.GlowColor = System.Drawing.Color.Red
        Me.ButtonSend.Location = New System.Drawing.Point(102, 280)
        Me.ButtonSend.Name = "ButtonSend"
        Me.ButtonSend.Size = New System.Drawing.Size(78, 23)
        Me.ButtonSend.TabIndex = 34
        Me.ButtonSend.Text = "Send"
        '
        'ButtonSendNow
        '
        Me.ButtonSendNow.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.ButtonSendNow.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(188, Byte), Integer))
        Me.ButtonSendNow.GlowColor = System.Drawing.Color.Red
        Me.ButtonSendNow.Location = New System.Drawing.Point(10, 280)
        Me.ButtonSendNow.Name = "ButtonSendNow"
        Me.ButtonSendNow.Size = New System.Drawing.Size(75, 23)
        Me.ButtonSendNow.TabIndex = 35
        Me.ButtonSendNow.Text = "Send Now"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.LabelExcelError)
        Me.GroupBox4.Controls.Add(Me.Panel1)
        Me.GroupBox4.Controls.Add(Me.GlassButton1)
        Me.GroupBox4.Controls.Add(Me.LBExcelNb)
        Me.GroupBox4.Controls.Add(Me.ButtonGetExcel)
        Me.GroupBox4.Location = New System.Drawing.Point(451, 262)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(240, 353)
        Me.GroupBox4.TabIndex = 46
        Me.GroupBox4.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.BackgroundImage = My.Resources.Resources.headerdown
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Location = New System.Drawing.Point(0, 10)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(240, 27)
        Me.Panel1.TabIndex = 57
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(188, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(5, 7)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(52, 13)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "Excel File"
        '
        'GlassButton1
        '
        Me.GlassButton1.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.GlassButton1.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.GlassButton1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GlassButton1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(188, Byte), Integer))
        Me.GlassButton1.Location = New System.Drawing.Point(101, 296)
        Me.GlassButton1.Name = "GlassButton1"
        Me.GlassButton1.Size = New System.Drawing.Size(91, 23)
        Me.GlassButton1.TabIndex = 48
        Me.GlassButton1.Text = "View Sample"
        '
        'LBExcelNb
        '
        Me.LBExcelNb.Location = New System.Drawing.Point(6, 57)
        Me.LBExcelNb.Name = "LBExcelNb"
        Me.LBExcelNb.Size = New System.Drawing.Size(174, 233)
        Me.LBExcelNb.TabIndex = 47
        '
        'ButtonGetExcel
        '
        Me.ButtonGetExcel.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.ButtonGetExcel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(188, Byte), Integer))
        Me.ButtonGetExcel.GlowColor = System.Drawing.Color.Red
        Me.ButtonGetExcel.Location = New System.Drawing.Point(5, 296)
        Me.ButtonGetExcel.Name = "ButtonGetExcel"
        Me.ButtonGetExcel.Size = New System.Drawing.Size(78, 23)
        Me.ButtonGetExcel.TabIndex = 46
        Me.ButtonGetExcel.Text = "Import from Excel"
        '
        'ButtonAdditionalNB
        '
        Me.ButtonAdditionalNB.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.ButtonAdditionalNB.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(188, Byte), Integer))
        Me.ButtonAdditionalNB.GlowColor = System.Drawing.Color.Red
        Me.ButtonAdditionalNB.Location = New System.Drawing.Point(487, 88)
        Me.ButtonAdditionalNB.Name = "ButtonAdditionalNB"
        Me.ButtonAdditionalNB.Size = New System.Drawing.Size(103, 23)
        Me.ButtonAdditionalNB.TabIndex = 24
        Me.ButtonAdditionalNB.Text = "Add"
        '
        'TextBoxcountrycallcode
        '
        Me.TextBoxcountrycallcode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxcountrycallcode.Enabled = False
        Me.TextBoxcountrycallcode.Location = New System.Drawing.Point(456, 62)
        Me.TextBoxcountrycallcode.Name = "TextBoxcountrycallcode"
        Me.TextBoxcountrycallcode.Size = New System.Drawing.Size(30, 20)
        Me.TextBoxcountrycallcode.TabIndex = 23
        Me.TextBoxcountrycallcode.Text = "961"
        '
        'cbcountryname
        '
        Me.cbcountryname.DataSource = Me.CountrytableBindingSource
        Me.cbcountryname.DisplayMember = "coutryname"
        Me.cbcountryname.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbcountryname.FormattingEnabled = True
        Me.cbcountryname.Location = New System.Drawing.Point(451, 35)
        Me.cbcountryname.Name = "cbcountryname"
        Me.cbcountryname.Size = New System.Drawing.Size(240, 21)
        Me.cbcountryname.TabIndex = 21
        Me.cbcountryname.ValueMember = "idcountry"
        '
        'CountrytableBindingSource
        '
        Me.CountrytableBindingSource.DataMember = "countrytable"
        Me.CountrytableBindingSource.DataSource = Me.Jalnerelds
        '
        'Jalnerelds
        '
        Me.Jalnerelds.DataSetName = "jalnerelds"
        Me.Jalnerelds.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TextBoxUnknownContact
        '
        Me.TextBoxUnknownContact.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxUnknownContact.Location = New System.Drawing.Point(487, 62)
        Me.TextBoxUnknownContact.Name = "TextBoxUnknownContact"
        Me.TextBoxUnknownContact.Size = New System.Drawing.Size(204, 20)
        Me.TextBoxUnknownContact.TabIndex = 19
        '
        'LBAdditionalNB
        '
        Me.LBAdditionalNB.FormattingEnabled = True
        Me.LBAdditionalNB.Location = New System.Drawing.Point(451, 124)
        Me.LBAdditionalNB.Name = "LBAdditionalNB"
        Me.LBAdditionalNB.Size = New System.Drawing.Size(237, 108)
        Me.LBAdditionalNB.TabIndex = 17
        '
        'CountrytableTableAdapter
        '
        Me.CountrytableTableAdapter.ClearBeforeFill = True
        '
        'Dbo_MIRERA_DefCountryGMTTableAdapter
        '
        Me.Dbo_MIRERA_DefCountryGMTTableAdapter.ClearBeforeFill = True
        '
        'LabelExcelError
        '
        Me.LabelExcelError.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelExcelError.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelExcelError.Location = New System.Drawing.Point(182, 57)
        Me.LabelExcelError.Multiline = True
        Me.LabelExcelError.Name = "LabelExcelError"
        Me.LabelExcelError.ReadOnly = True
        Me.LabelExcelError.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.LabelExcelError.Size = New System.Drawing.Size(52, 233)
        Me.LabelExcelError.TabIndex = 58
        Me.LabelExcelError.Visible = False
        '
        'FormSendSms
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.BackColor = System.Drawing.Color.Gainsboro
        Me.ClientSize = New System.Drawing.Size(691, 584)
        Me.Controls.Add(Me.Panel3)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormSendSms"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Create  SMS"
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.CMSTextBox.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        CType(Me.DboMIRERADefCountryGMTBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Jalnerelds1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.CountrytableBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Jalnerelds, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents LBAdditionalNB As System.Windows.Forms.ListBox
    Friend WithEvents ButtonAdditionalNB As Glass.GlassButton
    Friend WithEvents TextBoxcountrycallcode As System.Windows.Forms.TextBox
    Friend WithEvents cbcountryname As System.Windows.Forms.ComboBox
    Friend WithEvents TextBoxUnknownContact As System.Windows.Forms.TextBox
    Friend WithEvents Jalnerelds As jalnerel.jalnerelds
    Friend WithEvents CountrytableBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CountrytableTableAdapter As jalnerel.jalnereldsTableAdapters.countrytableTableAdapter
    Friend WithEvents CMSTextBox As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents CopyCltrcToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PasteCltrvToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Dbo_MIRERA_DefCountryGMTTableAdapter As jalnerel.jalnereldsTableAdapters.dbo_MIRERA_DefCountryGMTTableAdapter
    Friend WithEvents Jalnerelds1 As jalnerel.jalnerelds
    Friend WithEvents DboMIRERADefCountryGMTBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ButtonSave As Glass.GlassButton
    Friend WithEvents ButtonSend As Glass.GlassButton
    Friend WithEvents ButtonSendNow As Glass.GlassButton
    Friend WithEvents TextBoxMessegeBody As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents RBUnicode As System.Windows.Forms.RadioButton
    Friend WithEvents RBLatin As System.Windows.Forms.RadioButton
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents LabelMessageNB As System.Windows.Forms.Label
    Friend WithEvents LabelCounter As System.Windows.Forms.Label
    Friend WithEvents ofdExcel As System.Windows.Forms.OpenFileDialog
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents ButtonGetExcel As Glass.GlassButton
    Friend WithEvents LBExcelNb As System.Windows.Forms.TreeView
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents ButtonAddContact As Glass.GlassButton
    Friend WithEvents TVContact As System.Windows.Forms.TreeView
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Public WithEvents TVGroups As System.Windows.Forms.TreeView
    Friend WithEvents ButtonAddGroup As Glass.GlassButton
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cbGMT As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents cbminute As System.Windows.Forms.ComboBox
    Friend WithEvents cbhour As System.Windows.Forms.ComboBox
    Friend WithEvents dtptosend As System.Windows.Forms.DateTimePicker
    Friend WithEvents GlassButton1 As Glass.GlassButton
    Friend WithEvents SFDExcel As System.Windows.Forms.SaveFileDialog
    Friend WithEvents GlassButtonReset As Glass.GlassButton
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents LabelExcelError As System.Windows.Forms.TextBox
End Class
