<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormSynchronisation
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormSynchronisation))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.LabelSynchronAlert = New System.Windows.Forms.Label
        Me.PBSynchronization = New System.Windows.Forms.ProgressBar
        Me.ButtonSynchronization = New Glass.GlassButton
        Me.Label1 = New System.Windows.Forms.Label
        Me.RBLocalMaster = New System.Windows.Forms.RadioButton
        Me.RBServerMaster = New System.Windows.Forms.RadioButton
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.LabelSynchronAlert)
        Me.GroupBox1.Controls.Add(Me.PBSynchronization)
        Me.GroupBox1.Controls.Add(Me.ButtonSynchronization)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.RBLocalMaster)
        Me.GroupBox1.Controls.Add(Me.RBServerMaster)
        Me.GroupBox1.Location = New System.Drawing.Point(153, 75)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(457, 229)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.TabStop = False
        '
        'LabelSynchronAlert
        '
        Me.LabelSynchronAlert.AutoSize = True
        Me.LabelSynchronAlert.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(188, Byte), Integer))
        Me.LabelSynchronAlert.Location = New System.Drawing.Point(15, 162)
        Me.LabelSynchronAlert.Name = "LabelSynchronAlert"
        Me.LabelSynchronAlert.Size = New System.Drawing.Size(439, 13)
        Me.LabelSynchronAlert.TabIndex = 9
        Me.LabelSynchronAlert.Text = "Please wait...(dont close Jalnerel.com Application that will may cause Damage in " & _
            "DataBase."
        Me.LabelSynchronAlert.Visible = False
        '
        'PBSynchronization
        '
        Me.PBSynchronization.Location = New System.Drawing.Point(13, 183)
        Me.PBSynchronization.MarqueeAnimationSpeed = 20
        Me.PBSynchronization.Maximum = 20
        Me.PBSynchronization.Name = "PBSynchronization"
        Me.PBSynchronization.Size = New System.Drawing.Size(438, 23)
        Me.PBSynchronization.Style = System.Windows.Forms.ProgressBarStyle.Marquee
        Me.PBSynchronization.TabIndex = 8
        Me.PBSynchronization.Visible = False
        '
        'ButtonSynchronization
        '
        Me.ButtonSynchronization.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.ButtonSynchronization.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(188, Byte), Integer))
        Me.ButtonSynchronization.GlowColor = System.Drawing.Color.Red
        Me.ButtonSynchronization.InnerBorderColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.ButtonSynchronization.Location = New System.Drawing.Point(258, 94)
        Me.ButtonSynchronization.Name = "ButtonSynchronization"
        Me.ButtonSynchronization.Size = New System.Drawing.Size(93, 23)
        Me.ButtonSynchronization.TabIndex = 6
        Me.ButtonSynchronization.Text = "Synchron"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(188, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(6, 28)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(431, 13)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Choose your master side (Data on Master side may replace change data on the other" & _
            " side)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'RBLocalMaster
        '
        Me.RBLocalMaster.AutoSize = True
        Me.RBLocalMaster.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(188, Byte), Integer))
        Me.RBLocalMaster.Location = New System.Drawing.Point(6, 100)
        Me.RBLocalMaster.Name = "RBLocalMaster"
        Me.RBLocalMaster.Size = New System.Drawing.Size(96, 17)
        Me.RBLocalMaster.TabIndex = 4
        Me.RBLocalMaster.Text = "Local is Master"
        Me.RBLocalMaster.UseVisualStyleBackColor = True
        '
        'RBServerMaster
        '
        Me.RBServerMaster.AutoSize = True
        Me.RBServerMaster.Checked = True
        Me.RBServerMaster.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(188, Byte), Integer))
        Me.RBServerMaster.Location = New System.Drawing.Point(6, 67)
        Me.RBServerMaster.Name = "RBServerMaster"
        Me.RBServerMaster.Size = New System.Drawing.Size(101, 17)
        Me.RBServerMaster.TabIndex = 3
        Me.RBServerMaster.TabStop = True
        Me.RBServerMaster.Text = "Server is Master"
        Me.RBServerMaster.UseVisualStyleBackColor = True
        '
        'FormSynchronisation
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.FormBackGround
        Me.ClientSize = New System.Drawing.Size(792, 345)
        Me.Controls.Add(Me.GroupBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "FormSynchronisation"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Synchronization"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ButtonSynchronization As Glass.GlassButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents RBLocalMaster As System.Windows.Forms.RadioButton
    Friend WithEvents RBServerMaster As System.Windows.Forms.RadioButton
    Friend WithEvents PBSynchronization As System.Windows.Forms.ProgressBar
    Friend WithEvents LabelSynchronAlert As System.Windows.Forms.Label

End Class
