<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormCustomMessage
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormCustomMessage))
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.LabelMessageNB = New System.Windows.Forms.Label
        Me.LabelCounter = New System.Windows.Forms.Label
        Me.TextBoxMessegeBody = New System.Windows.Forms.TextBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.ButonSendNow = New Glass.GlassButton
        Me.Button1 = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.ButtonSend = New Glass.GlassButton
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.cbGMT = New System.Windows.Forms.ComboBox
        Me.DboMIRERADefCountryGMTBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Jalnerelds = New jalnerel.jalnerelds
        Me.Label5 = New System.Windows.Forms.Label
        Me.cbminute = New System.Windows.Forms.ComboBox
        Me.cbhour = New System.Windows.Forms.ComboBox
        Me.dtptosend = New System.Windows.Forms.DateTimePicker
        Me.ButtonLastName = New System.Windows.Forms.Button
        Me.ButtonMiddleName = New System.Windows.Forms.Button
        Me.ButtonAddFname = New System.Windows.Forms.Button
        Me.ButtonAddTittle = New System.Windows.Forms.Button
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.TVGroups = New System.Windows.Forms.TreeView
        Me.ButtonAddGroup = New Glass.GlassButton
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.ButtonAddContact = New Glass.GlassButton
        Me.TVContact = New System.Windows.Forms.TreeView
        Me.Dbo_MIRERA_DefCountryGMTTableAdapter = New jalnerel.jalnereldsTableAdapters.dbo_MIRERA_DefCountryGMTTableAdapter
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        CType(Me.DboMIRERADefCountryGMTBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Jalnerelds, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.LabelMessageNB)
        Me.GroupBox2.Controls.Add(Me.LabelCounter)
        Me.GroupBox2.Location = New System.Drawing.Point(17, 207)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(95, 28)
        Me.GroupBox2.TabIndex = 47
        Me.GroupBox2.TabStop = False
        '
        'LabelMessageNB
        '
        Me.LabelMessageNB.Location = New System.Drawing.Point(46, 12)
        Me.LabelMessageNB.Name = "LabelMessageNB"
        Me.LabelMessageNB.Size = New System.Drawing.Size(32, 14)
        Me.LabelMessageNB.TabIndex = 46
        Me.LabelMessageNB.Text = "1/6"
        '
        'LabelCounter
        '
        Me.LabelCounter.AutoSize = True
        Me.LabelCounter.Location = New System.Drawing.Point(6, 12)
        Me.LabelCounter.Name = "LabelCounter"
        Me.LabelCounter.Size = New System.Drawing.Size(13, 13)
        Me.LabelCounter.TabIndex = 45
        Me.LabelCounter.Text = "0"
        '
        'TextBoxMessegeBody
        '
        Me.TextBoxMessegeBody.BackColor = System.Drawing.Color.White
        Me.TextBoxMessegeBody.Location = New System.Drawing.Point(17, 74)
        Me.TextBoxMessegeBody.Multiline = True
        Me.TextBoxMessegeBody.Name = "TextBoxMessegeBody"
        Me.TextBoxMessegeBody.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBoxMessegeBody.Size = New System.Drawing.Size(243, 136)
        Me.TextBoxMessegeBody.TabIndex = 46
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.ButonSendNow)
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.ComboBox1)
        Me.GroupBox1.Controls.Add(Me.ButtonSend)
        Me.GroupBox1.Controls.Add(Me.GroupBox7)
        Me.GroupBox1.Controls.Add(Me.ButtonLastName)
        Me.GroupBox1.Controls.Add(Me.ButtonMiddleName)
        Me.GroupBox1.Controls.Add(Me.ButtonAddFname)
        Me.GroupBox1.Controls.Add(Me.ButtonAddTittle)
        Me.GroupBox1.Controls.Add(Me.TextBoxMessegeBody)
        Me.GroupBox1.Controls.Add(Me.GroupBox2)
        Me.GroupBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(188, Byte), Integer))
        Me.GroupBox1.Location = New System.Drawing.Point(13, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(444, 309)
        Me.GroupBox1.TabIndex = 48
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Custom Message Body"
        '
        'ButonSendNow
        '
        Me.ButonSendNow.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.ButonSendNow.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(188, Byte), Integer))
        Me.ButonSendNow.GlowColor = System.Drawing.Color.Red
        Me.ButonSendNow.InnerBorderColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.ButonSendNow.Location = New System.Drawing.Point(274, 187)
        Me.ButonSendNow.Name = "ButonSendNow"
        Me.ButonSendNow.Size = New System.Drawing.Size(96, 23)
        Me.ButonSendNow.TabIndex = 58
        Me.ButonSendNow.Text = "Send Now"
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(188, Byte), Integer))
        Me.Button1.Location = New System.Drawing.Point(274, 115)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(121, 23)
        Me.Button1.TabIndex = 57
        Me.Button1.Text = "Get your sender id"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(188, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(274, 74)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(53, 13)
        Me.Label2.TabIndex = 56
        Me.Label2.Text = "Sender Id"
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(274, 90)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox1.TabIndex = 55
        '
        'ButtonSend
        '
        Me.ButtonSend.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.ButtonSend.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(188, Byte), Integer))
        Me.ButtonSend.GlowColor = System.Drawing.Color.Red
        Me.ButtonSend.InnerBorderColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.ButtonSend.Location = New System.Drawing.Point(274, 157)
        Me.ButtonSend.Name = "ButtonSend"
        Me.ButtonSend.Size = New System.Drawing.Size(96, 23)
        Me.ButtonSend.TabIndex = 54
        Me.ButtonSend.Text = "Send"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Label1)
        Me.GroupBox7.Controls.Add(Me.cbGMT)
        Me.GroupBox7.Controls.Add(Me.Label5)
        Me.GroupBox7.Controls.Add(Me.cbminute)
        Me.GroupBox7.Controls.Add(Me.cbhour)
        Me.GroupBox7.Controls.Add(Me.dtptosend)
        Me.GroupBox7.Location = New System.Drawing.Point(17, 236)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(356, 59)
        Me.GroupBox7.TabIndex = 53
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
        Me.DboMIRERADefCountryGMTBindingSource.DataSource = Me.Jalnerelds
        '
        'Jalnerelds
        '
        Me.Jalnerelds.DataSetName = "jalnerelds"
        Me.Jalnerelds.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        Me.dtptosend.CalendarForeColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.dtptosend.CalendarTitleBackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.dtptosend.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtptosend.Location = New System.Drawing.Point(73, 12)
        Me.dtptosend.MinDate = New Date(2007, 7, 2, 0, 0, 0, 0)
        Me.dtptosend.Name = "dtptosend"
        Me.dtptosend.Size = New System.Drawing.Size(83, 20)
        Me.dtptosend.TabIndex = 52
        Me.dtptosend.Value = New Date(2007, 7, 4, 0, 0, 0, 0)
        '
        'ButtonLastName
        '
        Me.ButtonLastName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonLastName.Location = New System.Drawing.Point(114, 19)
        Me.ButtonLastName.Name = "ButtonLastName"
        Me.ButtonLastName.Size = New System.Drawing.Size(105, 23)
        Me.ButtonLastName.TabIndex = 51
        Me.ButtonLastName.Text = "Add Last Name"
        Me.ButtonLastName.UseVisualStyleBackColor = True
        '
        'ButtonMiddleName
        '
        Me.ButtonMiddleName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonMiddleName.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(188, Byte), Integer))
        Me.ButtonMiddleName.Location = New System.Drawing.Point(114, 45)
        Me.ButtonMiddleName.Name = "ButtonMiddleName"
        Me.ButtonMiddleName.Size = New System.Drawing.Size(105, 23)
        Me.ButtonMiddleName.TabIndex = 50
        Me.ButtonMiddleName.Text = "Add Middle Name"
        Me.ButtonMiddleName.UseVisualStyleBackColor = True
        '
        'ButtonAddFname
        '
        Me.ButtonAddFname.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonAddFname.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(188, Byte), Integer))
        Me.ButtonAddFname.Location = New System.Drawing.Point(17, 45)
        Me.ButtonAddFname.Name = "ButtonAddFname"
        Me.ButtonAddFname.Size = New System.Drawing.Size(91, 23)
        Me.ButtonAddFname.TabIndex = 49
        Me.ButtonAddFname.Text = "Add First Name"
        Me.ButtonAddFname.UseVisualStyleBackColor = True
        '
        'ButtonAddTittle
        '
        Me.ButtonAddTittle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonAddTittle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(188, Byte), Integer))
        Me.ButtonAddTittle.Location = New System.Drawing.Point(17, 19)
        Me.ButtonAddTittle.Name = "ButtonAddTittle"
        Me.ButtonAddTittle.Size = New System.Drawing.Size(91, 23)
        Me.ButtonAddTittle.TabIndex = 48
        Me.ButtonAddTittle.Text = "Title(---)"
        Me.ButtonAddTittle.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox6.Controls.Add(Me.TVGroups)
        Me.GroupBox6.Controls.Add(Me.ButtonAddGroup)
        Me.GroupBox6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(188, Byte), Integer))
        Me.GroupBox6.Location = New System.Drawing.Point(12, 327)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(215, 250)
        Me.GroupBox6.TabIndex = 49
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Groups"
        '
        'TVGroups
        '
        Me.TVGroups.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TVGroups.CheckBoxes = True
        Me.TVGroups.Location = New System.Drawing.Point(6, 16)
        Me.TVGroups.Name = "TVGroups"
        Me.TVGroups.Size = New System.Drawing.Size(203, 199)
        Me.TVGroups.TabIndex = 4
        '
        'ButtonAddGroup
        '
        Me.ButtonAddGroup.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.ButtonAddGroup.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.ButtonAddGroup.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(188, Byte), Integer))
        Me.ButtonAddGroup.GlowColor = System.Drawing.Color.Red
        Me.ButtonAddGroup.InnerBorderColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.ButtonAddGroup.Location = New System.Drawing.Point(6, 221)
        Me.ButtonAddGroup.Name = "ButtonAddGroup"
        Me.ButtonAddGroup.Size = New System.Drawing.Size(75, 23)
        Me.ButtonAddGroup.TabIndex = 3
        Me.ButtonAddGroup.Text = "Add Group"
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox5.Controls.Add(Me.ButtonAddContact)
        Me.GroupBox5.Controls.Add(Me.TVContact)
        Me.GroupBox5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(188, Byte), Integer))
        Me.GroupBox5.Location = New System.Drawing.Point(262, 327)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(182, 250)
        Me.GroupBox5.TabIndex = 50
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Contacts"
        '
        'ButtonAddContact
        '
        Me.ButtonAddContact.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.ButtonAddContact.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.ButtonAddContact.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(188, Byte), Integer))
        Me.ButtonAddContact.GlowColor = System.Drawing.Color.Red
        Me.ButtonAddContact.InnerBorderColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.ButtonAddContact.Location = New System.Drawing.Point(3, 221)
        Me.ButtonAddContact.Name = "ButtonAddContact"
        Me.ButtonAddContact.Size = New System.Drawing.Size(75, 23)
        Me.ButtonAddContact.TabIndex = 8
        Me.ButtonAddContact.Text = "Add Contact"
        '
        'TVContact
        '
        Me.TVContact.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TVContact.CheckBoxes = True
        Me.TVContact.Location = New System.Drawing.Point(3, 16)
        Me.TVContact.Name = "TVContact"
        Me.TVContact.Size = New System.Drawing.Size(170, 199)
        Me.TVContact.TabIndex = 7
        '
        'Dbo_MIRERA_DefCountryGMTTableAdapter
        '
        Me.Dbo_MIRERA_DefCountryGMTTableAdapter.ClearBeforeFill = True
        '
        'FormCustomMessage
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.ClientSize = New System.Drawing.Size(509, 593)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox1)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormCustomMessage"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Custom Message"
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        CType(Me.DboMIRERADefCountryGMTBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Jalnerelds, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents LabelMessageNB As System.Windows.Forms.Label
    Friend WithEvents LabelCounter As System.Windows.Forms.Label
    Friend WithEvents TextBoxMessegeBody As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ButtonLastName As System.Windows.Forms.Button
    Friend WithEvents ButtonMiddleName As System.Windows.Forms.Button
    Friend WithEvents ButtonAddFname As System.Windows.Forms.Button
    Friend WithEvents ButtonAddTittle As System.Windows.Forms.Button
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Public WithEvents TVGroups As System.Windows.Forms.TreeView
    Friend WithEvents ButtonAddGroup As Glass.GlassButton
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents ButtonAddContact As Glass.GlassButton
    Friend WithEvents TVContact As System.Windows.Forms.TreeView
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cbGMT As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents cbminute As System.Windows.Forms.ComboBox
    Friend WithEvents cbhour As System.Windows.Forms.ComboBox
    Friend WithEvents dtptosend As System.Windows.Forms.DateTimePicker
    Friend WithEvents ButtonSend As Glass.GlassButton
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Jalnerelds As jalnerel.jalnerelds
    Friend WithEvents DboMIRERADefCountryGMTBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Dbo_MIRERA_DefCountryGMTTableAdapter As jalnerel.jalnereldsTableAdapters.dbo_MIRERA_DefCountryGMTTableAdapter
    Friend WithEvents ButonSendNow As Glass.GlassButton
End Class
