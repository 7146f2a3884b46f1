<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormSendBatch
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormSendBatch))
        Me.PBBatch = New System.Windows.Forms.ProgressBar()
        Me.LabelBatchCount = New System.Windows.Forms.Label()
        Me.ButtonSend = New Glass.GlassButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ButtonCancel = New Glass.GlassButton()
        Me.LabelSentMessage = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.TreeView1 = New System.Windows.Forms.TreeView()
        Me.SuspendLayout()
        '
        'PBBatch
        '
        Me.PBBatch.ForeColor = System.Drawing.Color.Red
        Me.PBBatch.Location = New System.Drawing.Point(12, 36)
        Me.PBBatch.Maximum = 1
        Me.PBBatch.Name = "PBBatch"
        Me.PBBatch.Size = New System.Drawing.Size(505, 23)
        Me.PBBatch.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.PBBatch.TabIndex = 0
        '
        'LabelBatchCount
        '
        Me.LabelBatchCount.AutoSize = True
        Me.LabelBatchCount.BackColor = System.Drawing.Color.Transparent
        Me.LabelBatchCount.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(188, Byte), Integer))
        Me.LabelBatchCount.Location = New System.Drawing.Point(13, 13)
        Me.LabelBatchCount.Name = "LabelBatchCount"
        Me.LabelBatchCount.Size = New System.Drawing.Size(39, 13)
        Me.LabelBatchCount.TabIndex = 1
        Me.LabelBatchCount.Text = "Label1"
        '
        'ButtonSend
        '
        Me.ButtonSend.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.ButtonSend.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(188, Byte), Integer))
        Me.ButtonSend.GlowColor = System.Drawing.Color.Red
        Me.ButtonSend.InnerBorderColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.ButtonSend.Location = New System.Drawing.Point(346, 82)
        Me.ButtonSend.Name = "ButtonSend"
        Me.ButtonSend.Size = New System.Drawing.Size(75, 23)
        Me.ButtonSend.TabIndex = 2
        Me.ButtonSend.Text = "Send"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(188, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(13, 82)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(213, 13)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Your messages will be sent by chosen date "
        '
        'ButtonCancel
        '
        Me.ButtonCancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.ButtonCancel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(188, Byte), Integer))
        Me.ButtonCancel.GlowColor = System.Drawing.Color.Red
        Me.ButtonCancel.InnerBorderColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.ButtonCancel.Location = New System.Drawing.Point(427, 82)
        Me.ButtonCancel.Name = "ButtonCancel"
        Me.ButtonCancel.Size = New System.Drawing.Size(75, 23)
        Me.ButtonCancel.TabIndex = 4
        Me.ButtonCancel.Text = "Cancel"
        '
        'LabelSentMessage
        '
        Me.LabelSentMessage.AutoSize = True
        Me.LabelSentMessage.BackColor = System.Drawing.Color.Transparent
        Me.LabelSentMessage.Location = New System.Drawing.Point(13, 106)
        Me.LabelSentMessage.Name = "LabelSentMessage"
        Me.LabelSentMessage.Size = New System.Drawing.Size(0, 13)
        Me.LabelSentMessage.TabIndex = 5
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(12, 111)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(505, 10)
        Me.TextBox1.TabIndex = 7
        Me.TextBox1.Visible = False
        '
        'BackgroundWorker1
        '
        Me.BackgroundWorker1.WorkerSupportsCancellation = True
        '
        'TreeView1
        '
        Me.TreeView1.Location = New System.Drawing.Point(12, 127)
        Me.TreeView1.Name = "TreeView1"
        Me.TreeView1.ShowLines = False
        Me.TreeView1.Size = New System.Drawing.Size(505, 236)
        Me.TreeView1.TabIndex = 8
        '
        'FormSendBatch
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.BackgroundImage = My.Resources.FormBackGround
        Me.ClientSize = New System.Drawing.Size(544, 375)
        Me.ControlBox = False
        Me.Controls.Add(Me.TreeView1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.LabelSentMessage)
        Me.Controls.Add(Me.ButtonCancel)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ButtonSend)
        Me.Controls.Add(Me.LabelBatchCount)
        Me.Controls.Add(Me.PBBatch)
        Me.DoubleBuffered = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FormSendBatch"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PBBatch As System.Windows.Forms.ProgressBar
    Friend WithEvents LabelBatchCount As System.Windows.Forms.Label
    Friend WithEvents ButtonSend As Glass.GlassButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ButtonCancel As Glass.GlassButton
    Friend WithEvents LabelSentMessage As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents TreeView1 As System.Windows.Forms.TreeView
End Class
