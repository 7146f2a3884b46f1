<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class viewallmessage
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
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(viewallmessage))
        Me.MessagebodyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Jalnerelds = New jalnerel.jalnerelds
        Me.MessagebodyTableAdapter = New jalnerel.jalnereldsTableAdapters.messagebodyTableAdapter
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Panel8 = New System.Windows.Forms.Panel
        Me.Label10 = New System.Windows.Forms.Label
        Me.ButtonDelete = New Glass.GlassButton
        Me.ButtonSend = New Glass.GlassButton
        Me.DGVMessageBody = New System.Windows.Forms.DataGridView
        Me.MessageIdDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MessageBodyDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CreateDateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MessagesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MessagesTableAdapter = New jalnerel.jalnereldsTableAdapters.MessagesTableAdapter
        Me.MourqueuemessageBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.MessagebodyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Jalnerelds, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.Panel8.SuspendLayout()
        CType(Me.DGVMessageBody, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MessagesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MourqueuemessageBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MessagebodyBindingSource
        '
        Me.MessagebodyBindingSource.DataMember = "messagebody"
        Me.MessagebodyBindingSource.DataSource = Me.Jalnerelds
        '
        'Jalnerelds
        '
        Me.Jalnerelds.DataSetName = "jalnerelds"
        Me.Jalnerelds.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'MessagebodyTableAdapter
        '
        Me.MessagebodyTableAdapter.ClearBeforeFill = True
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.Panel8)
        Me.GroupBox1.Controls.Add(Me.ButtonDelete)
        Me.GroupBox1.Controls.Add(Me.ButtonSend)
        Me.GroupBox1.Controls.Add(Me.DGVMessageBody)
        Me.GroupBox1.Location = New System.Drawing.Point(1, 2)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(526, 249)
        Me.GroupBox1.TabIndex = 4
        Me.GroupBox1.TabStop = False
        '
        'Panel8
        '
        Me.Panel8.BackgroundImage = My.Resources.Resources.headerdown
        Me.Panel8.Controls.Add(Me.Label10)
        Me.Panel8.Location = New System.Drawing.Point(0, 0)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(526, 27)
        Me.Panel8.TabIndex = 59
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
        'ButtonDelete
        '
        Me.ButtonDelete.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.ButtonDelete.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(188, Byte), Integer))
        Me.ButtonDelete.GlowColor = System.Drawing.Color.Red
        Me.ButtonDelete.Location = New System.Drawing.Point(8, 212)
        Me.ButtonDelete.Name = "ButtonDelete"
        Me.ButtonDelete.Size = New System.Drawing.Size(75, 23)
        Me.ButtonDelete.TabIndex = 4
        Me.ButtonDelete.Text = "Delete"
        '
        'ButtonSend
        '
        Me.ButtonSend.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.ButtonSend.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(188, Byte), Integer))
        Me.ButtonSend.GlowColor = System.Drawing.Color.Red
        Me.ButtonSend.Location = New System.Drawing.Point(91, 213)
        Me.ButtonSend.Name = "ButtonSend"
        Me.ButtonSend.Size = New System.Drawing.Size(75, 23)
        Me.ButtonSend.TabIndex = 3
        Me.ButtonSend.Text = "Send"
        '
        'DGVMessageBody
        '
        Me.DGVMessageBody.AllowUserToAddRows = False
        Me.DGVMessageBody.AllowUserToDeleteRows = False
        Me.DGVMessageBody.AllowUserToOrderColumns = True
        Me.DGVMessageBody.AutoGenerateColumns = False
        Me.DGVMessageBody.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(248, Byte), Integer))
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGVMessageBody.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DGVMessageBody.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVMessageBody.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.MessageIdDataGridViewTextBoxColumn, Me.MessageBodyDataGridViewTextBoxColumn, Me.CreateDateDataGridViewTextBoxColumn})
        Me.DGVMessageBody.DataSource = Me.MessagesBindingSource
        Me.DGVMessageBody.Location = New System.Drawing.Point(1, 28)
        Me.DGVMessageBody.Name = "DGVMessageBody"
        Me.DGVMessageBody.ReadOnly = True
        Me.DGVMessageBody.RowHeadersVisible = False
        Me.DGVMessageBody.Size = New System.Drawing.Size(525, 178)
        Me.DGVMessageBody.TabIndex = 1
        '
        'MessageIdDataGridViewTextBoxColumn
        '
        Me.MessageIdDataGridViewTextBoxColumn.DataPropertyName = "MessageId"
        Me.MessageIdDataGridViewTextBoxColumn.HeaderText = "MessageId"
        Me.MessageIdDataGridViewTextBoxColumn.Name = "MessageIdDataGridViewTextBoxColumn"
        Me.MessageIdDataGridViewTextBoxColumn.ReadOnly = True
        Me.MessageIdDataGridViewTextBoxColumn.Visible = False
        '
        'MessageBodyDataGridViewTextBoxColumn
        '
        Me.MessageBodyDataGridViewTextBoxColumn.DataPropertyName = "MessageBody"
        Me.MessageBodyDataGridViewTextBoxColumn.HeaderText = "MessageBody"
        Me.MessageBodyDataGridViewTextBoxColumn.Name = "MessageBodyDataGridViewTextBoxColumn"
        Me.MessageBodyDataGridViewTextBoxColumn.ReadOnly = True
        Me.MessageBodyDataGridViewTextBoxColumn.Width = 350
        '
        'CreateDateDataGridViewTextBoxColumn
        '
        Me.CreateDateDataGridViewTextBoxColumn.DataPropertyName = "CreateDate"
        Me.CreateDateDataGridViewTextBoxColumn.HeaderText = "CreateDate"
        Me.CreateDateDataGridViewTextBoxColumn.Name = "CreateDateDataGridViewTextBoxColumn"
        Me.CreateDateDataGridViewTextBoxColumn.ReadOnly = True
        '
        'MessagesBindingSource
        '
        Me.MessagesBindingSource.DataMember = "Messages"
        Me.MessagesBindingSource.DataSource = Me.Jalnerelds
        '
        'MessagesTableAdapter
        '
        Me.MessagesTableAdapter.ClearBeforeFill = True
        '
        'viewallmessage
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoValidate = System.Windows.Forms.AutoValidate.Disable
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = My.Resources.Resources.FormBackGround
        Me.ClientSize = New System.Drawing.Size(608, 287)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "viewallmessage"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        CType(Me.MessagebodyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Jalnerelds, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        CType(Me.DGVMessageBody, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MessagesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MourqueuemessageBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Jalnerelds As jalnerel.jalnerelds
    Friend WithEvents MessagebodyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MessagebodyTableAdapter As jalnerel.jalnereldsTableAdapters.messagebodyTableAdapter
    Friend WithEvents MourqueuemessageBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ButtonDelete As Glass.GlassButton
    Friend WithEvents ButtonSend As Glass.GlassButton
    Friend WithEvents DGVMessageBody As System.Windows.Forms.DataGridView
    Friend WithEvents MessagesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MessagesTableAdapter As jalnerel.jalnereldsTableAdapters.MessagesTableAdapter
    Friend WithEvents MessageIdDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MessageBodyDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CreateDateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Label10 As System.Windows.Forms.Label
End Class
