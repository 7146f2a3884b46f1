<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormTransferBalance
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.LabelUserInfo = New System.Windows.Forms.Label
        Me.TextBoxUserInfo = New System.Windows.Forms.TextBox
        Me.RadioButtonUserName = New System.Windows.Forms.RadioButton
        Me.RadioButtonEmail = New System.Windows.Forms.RadioButton
        Me.RadioButtonMobileNumber = New System.Windows.Forms.RadioButton
        Me.TextBoxPassword = New System.Windows.Forms.TextBox
        Me.TextBoxUserName = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.TextBoxBalance = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.ButtonTransfer = New System.Windows.Forms.Button
        Me.DataGridViewAllTransfer = New System.Windows.Forms.DataGridView
        Me.UserInfoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DateTransferDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.UserNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BalanceDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TransferBalanceBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Jalnerelds = New jalnerel.jalnerelds
        Me.TransferBalanceTableAdapter = New jalnerel.jalnereldsTableAdapters.TransferBalanceTableAdapter
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label4 = New System.Windows.Forms.Label
        CType(Me.DataGridViewAllTransfer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TransferBalanceBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Jalnerelds, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'LabelUserInfo
        '
        Me.LabelUserInfo.AutoSize = True
        Me.LabelUserInfo.BackColor = System.Drawing.Color.Transparent
        Me.LabelUserInfo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(188, Byte), Integer))
        Me.LabelUserInfo.Location = New System.Drawing.Point(23, 98)
        Me.LabelUserInfo.Name = "LabelUserInfo"
        Me.LabelUserInfo.Size = New System.Drawing.Size(50, 13)
        Me.LabelUserInfo.TabIndex = 0
        Me.LabelUserInfo.Text = "User Info"
        '
        'TextBoxUserInfo
        '
        Me.TextBoxUserInfo.Location = New System.Drawing.Point(85, 94)
        Me.TextBoxUserInfo.Name = "TextBoxUserInfo"
        Me.TextBoxUserInfo.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxUserInfo.TabIndex = 2
        '
        'RadioButtonUserName
        '
        Me.RadioButtonUserName.AutoSize = True
        Me.RadioButtonUserName.BackColor = System.Drawing.Color.Transparent
        Me.RadioButtonUserName.Checked = True
        Me.RadioButtonUserName.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(188, Byte), Integer))
        Me.RadioButtonUserName.Location = New System.Drawing.Point(248, 91)
        Me.RadioButtonUserName.Name = "RadioButtonUserName"
        Me.RadioButtonUserName.Size = New System.Drawing.Size(75, 17)
        Me.RadioButtonUserName.TabIndex = 4
        Me.RadioButtonUserName.TabStop = True
        Me.RadioButtonUserName.Text = "UserName"
        Me.RadioButtonUserName.UseVisualStyleBackColor = False
        '
        'RadioButtonEmail
        '
        Me.RadioButtonEmail.AutoSize = True
        Me.RadioButtonEmail.BackColor = System.Drawing.Color.Transparent
        Me.RadioButtonEmail.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(188, Byte), Integer))
        Me.RadioButtonEmail.Location = New System.Drawing.Point(248, 114)
        Me.RadioButtonEmail.Name = "RadioButtonEmail"
        Me.RadioButtonEmail.Size = New System.Drawing.Size(50, 17)
        Me.RadioButtonEmail.TabIndex = 5
        Me.RadioButtonEmail.Text = "Email"
        Me.RadioButtonEmail.UseVisualStyleBackColor = False
        '
        'RadioButtonMobileNumber
        '
        Me.RadioButtonMobileNumber.AutoSize = True
        Me.RadioButtonMobileNumber.BackColor = System.Drawing.Color.Transparent
        Me.RadioButtonMobileNumber.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(188, Byte), Integer))
        Me.RadioButtonMobileNumber.Location = New System.Drawing.Point(248, 138)
        Me.RadioButtonMobileNumber.Name = "RadioButtonMobileNumber"
        Me.RadioButtonMobileNumber.Size = New System.Drawing.Size(96, 17)
        Me.RadioButtonMobileNumber.TabIndex = 6
        Me.RadioButtonMobileNumber.Text = "Mobile Number"
        Me.RadioButtonMobileNumber.UseVisualStyleBackColor = False
        '
        'TextBoxPassword
        '
        Me.TextBoxPassword.Location = New System.Drawing.Point(248, 51)
        Me.TextBoxPassword.Name = "TextBoxPassword"
        Me.TextBoxPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TextBoxPassword.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxPassword.TabIndex = 1
        '
        'TextBoxUserName
        '
        Me.TextBoxUserName.Location = New System.Drawing.Point(85, 51)
        Me.TextBoxUserName.Name = "TextBoxUserName"
        Me.TextBoxUserName.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxUserName.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(188, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(192, 51)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(53, 13)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "Password"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(188, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(13, 51)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(60, 13)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "User Name"
        '
        'TextBoxBalance
        '
        Me.TextBoxBalance.Location = New System.Drawing.Point(85, 141)
        Me.TextBoxBalance.Name = "TextBoxBalance"
        Me.TextBoxBalance.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxBalance.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(188, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(27, 146)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(46, 13)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "Balance"
        '
        'ButtonTransfer
        '
        Me.ButtonTransfer.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(188, Byte), Integer))
        Me.ButtonTransfer.Location = New System.Drawing.Point(248, 180)
        Me.ButtonTransfer.Name = "ButtonTransfer"
        Me.ButtonTransfer.Size = New System.Drawing.Size(75, 23)
        Me.ButtonTransfer.TabIndex = 7
        Me.ButtonTransfer.Text = "Transfer"
        Me.ButtonTransfer.UseVisualStyleBackColor = True
        '
        'DataGridViewAllTransfer
        '
        Me.DataGridViewAllTransfer.AllowUserToAddRows = False
        Me.DataGridViewAllTransfer.AllowUserToDeleteRows = False
        Me.DataGridViewAllTransfer.AutoGenerateColumns = False
        Me.DataGridViewAllTransfer.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(250, Byte), Integer))
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewAllTransfer.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridViewAllTransfer.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewAllTransfer.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.UserInfoDataGridViewTextBoxColumn, Me.DateTransferDataGridViewTextBoxColumn, Me.UserNameDataGridViewTextBoxColumn, Me.BalanceDataGridViewTextBoxColumn})
        Me.DataGridViewAllTransfer.DataSource = Me.TransferBalanceBindingSource
        Me.DataGridViewAllTransfer.Location = New System.Drawing.Point(-1, 226)
        Me.DataGridViewAllTransfer.Name = "DataGridViewAllTransfer"
        Me.DataGridViewAllTransfer.ReadOnly = True
        Me.DataGridViewAllTransfer.Size = New System.Drawing.Size(457, 184)
        Me.DataGridViewAllTransfer.TabIndex = 12
        '
        'UserInfoDataGridViewTextBoxColumn
        '
        Me.UserInfoDataGridViewTextBoxColumn.DataPropertyName = "UserInfo"
        Me.UserInfoDataGridViewTextBoxColumn.HeaderText = "User Info"
        Me.UserInfoDataGridViewTextBoxColumn.Name = "UserInfoDataGridViewTextBoxColumn"
        Me.UserInfoDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DateTransferDataGridViewTextBoxColumn
        '
        Me.DateTransferDataGridViewTextBoxColumn.DataPropertyName = "DateTransfer"
        Me.DateTransferDataGridViewTextBoxColumn.HeaderText = "Transfer Date"
        Me.DateTransferDataGridViewTextBoxColumn.Name = "DateTransferDataGridViewTextBoxColumn"
        Me.DateTransferDataGridViewTextBoxColumn.ReadOnly = True
        '
        'UserNameDataGridViewTextBoxColumn
        '
        Me.UserNameDataGridViewTextBoxColumn.DataPropertyName = "UserName"
        Me.UserNameDataGridViewTextBoxColumn.HeaderText = "User Name"
        Me.UserNameDataGridViewTextBoxColumn.Name = "UserNameDataGridViewTextBoxColumn"
        Me.UserNameDataGridViewTextBoxColumn.ReadOnly = True
        '
        'BalanceDataGridViewTextBoxColumn
        '
        Me.BalanceDataGridViewTextBoxColumn.DataPropertyName = "Balance"
        Me.BalanceDataGridViewTextBoxColumn.HeaderText = "Balance"
        Me.BalanceDataGridViewTextBoxColumn.Name = "BalanceDataGridViewTextBoxColumn"
        Me.BalanceDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TransferBalanceBindingSource
        '
        Me.TransferBalanceBindingSource.DataMember = "TransferBalance"
        Me.TransferBalanceBindingSource.DataSource = Me.Jalnerelds
        '
        'Jalnerelds
        '
        Me.Jalnerelds.DataSetName = "jalnerelds"
        Me.Jalnerelds.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TransferBalanceTableAdapter
        '
        Me.TransferBalanceTableAdapter.ClearBeforeFill = True
        '
        'Panel1
        '
        Me.Panel1.BackgroundImage = My.Resources.Resources.headerdown
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Location = New System.Drawing.Point(-1, 1)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(554, 27)
        Me.Panel1.TabIndex = 59
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(188, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(5, 7)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(88, 13)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "Transfer Balance"
        '
        'FormTransferBalance
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(488, 436)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.DataGridViewAllTransfer)
        Me.Controls.Add(Me.ButtonTransfer)
        Me.Controls.Add(Me.TextBoxBalance)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBoxUserName)
        Me.Controls.Add(Me.TextBoxPassword)
        Me.Controls.Add(Me.RadioButtonMobileNumber)
        Me.Controls.Add(Me.RadioButtonEmail)
        Me.Controls.Add(Me.RadioButtonUserName)
        Me.Controls.Add(Me.TextBoxUserInfo)
        Me.Controls.Add(Me.LabelUserInfo)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormTransferBalance"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Transfer Balance"
        CType(Me.DataGridViewAllTransfer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TransferBalanceBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Jalnerelds, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LabelUserInfo As System.Windows.Forms.Label
    Friend WithEvents TextBoxUserInfo As System.Windows.Forms.TextBox
    Friend WithEvents RadioButtonUserName As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonEmail As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonMobileNumber As System.Windows.Forms.RadioButton
    Friend WithEvents TextBoxPassword As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxUserName As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBoxBalance As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ButtonTransfer As System.Windows.Forms.Button
    Friend WithEvents DataGridViewAllTransfer As System.Windows.Forms.DataGridView
    Friend WithEvents Jalnerelds As jalnerel.jalnerelds
    Friend WithEvents TransferBalanceBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TransferBalanceTableAdapter As jalnerel.jalnereldsTableAdapters.TransferBalanceTableAdapter
    Friend WithEvents UserInfoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DateTransferDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UserNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BalanceDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label4 As System.Windows.Forms.Label
End Class
