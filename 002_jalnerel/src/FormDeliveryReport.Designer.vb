<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormDeliveryReport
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
        Me.DataGridViewDeliveryReport = New System.Windows.Forms.DataGridView
        Me.NumberDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DeliveryStatusDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DeliveryDateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DeliveryReportBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Jalnerelds = New jalnerel.jalnerelds
        Me.GlassButton1 = New Glass.GlassButton
        Me.DeliveryReportTableAdapter = New jalnerel.jalnereldsTableAdapters.DeliveryReportTableAdapter
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Label20 = New System.Windows.Forms.Label
        CType(Me.DataGridViewDeliveryReport, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DeliveryReportBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Jalnerelds, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        Me.SuspendLayout()
        '
        'DataGridViewDeliveryReport
        '
        Me.DataGridViewDeliveryReport.AllowUserToAddRows = False
        Me.DataGridViewDeliveryReport.AutoGenerateColumns = False
        Me.DataGridViewDeliveryReport.BackgroundColor = System.Drawing.Color.White
        Me.DataGridViewDeliveryReport.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewDeliveryReport.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NumberDataGridViewTextBoxColumn, Me.DeliveryStatusDataGridViewTextBoxColumn, Me.DeliveryDateDataGridViewTextBoxColumn})
        Me.DataGridViewDeliveryReport.DataSource = Me.DeliveryReportBindingSource
        Me.DataGridViewDeliveryReport.Location = New System.Drawing.Point(-2, 29)
        Me.DataGridViewDeliveryReport.Name = "DataGridViewDeliveryReport"
        Me.DataGridViewDeliveryReport.ReadOnly = True
        Me.DataGridViewDeliveryReport.Size = New System.Drawing.Size(547, 235)
        Me.DataGridViewDeliveryReport.TabIndex = 0
        '
        'NumberDataGridViewTextBoxColumn
        '
        Me.NumberDataGridViewTextBoxColumn.DataPropertyName = "number"
        Me.NumberDataGridViewTextBoxColumn.HeaderText = "number"
        Me.NumberDataGridViewTextBoxColumn.Name = "NumberDataGridViewTextBoxColumn"
        Me.NumberDataGridViewTextBoxColumn.ReadOnly = True
        Me.NumberDataGridViewTextBoxColumn.Width = 200
        '
        'DeliveryStatusDataGridViewTextBoxColumn
        '
        Me.DeliveryStatusDataGridViewTextBoxColumn.DataPropertyName = "DeliveryStatus"
        Me.DeliveryStatusDataGridViewTextBoxColumn.HeaderText = "Status"
        Me.DeliveryStatusDataGridViewTextBoxColumn.Name = "DeliveryStatusDataGridViewTextBoxColumn"
        Me.DeliveryStatusDataGridViewTextBoxColumn.ReadOnly = True
        Me.DeliveryStatusDataGridViewTextBoxColumn.Width = 200
        '
        'DeliveryDateDataGridViewTextBoxColumn
        '
        Me.DeliveryDateDataGridViewTextBoxColumn.DataPropertyName = "DeliveryDate"
        Me.DeliveryDateDataGridViewTextBoxColumn.HeaderText = "Date"
        Me.DeliveryDateDataGridViewTextBoxColumn.Name = "DeliveryDateDataGridViewTextBoxColumn"
        Me.DeliveryDateDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DeliveryReportBindingSource
        '
        Me.DeliveryReportBindingSource.DataMember = "DeliveryReport"
        Me.DeliveryReportBindingSource.DataSource = Me.Jalnerelds
        '
        'Jalnerelds
        '
        Me.Jalnerelds.DataSetName = "jalnerelds"
        Me.Jalnerelds.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GlassButton1
        '
        Me.GlassButton1.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.GlassButton1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(188, Byte), Integer))
        Me.GlassButton1.GlowColor = System.Drawing.Color.Red
        Me.GlassButton1.InnerBorderColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.GlassButton1.Location = New System.Drawing.Point(95, 2)
        Me.GlassButton1.Name = "GlassButton1"
        Me.GlassButton1.Size = New System.Drawing.Size(75, 23)
        Me.GlassButton1.TabIndex = 1
        Me.GlassButton1.Text = "Refresh"
        '
        'DeliveryReportTableAdapter
        '
        Me.DeliveryReportTableAdapter.ClearBeforeFill = True
        '
        'Panel4
        '
        Me.Panel4.BackgroundImage = My.Resources.Resources.headerdown
        Me.Panel4.Controls.Add(Me.Label20)
        Me.Panel4.Controls.Add(Me.GlassButton1)
        Me.Panel4.Location = New System.Drawing.Point(-2, 1)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(547, 27)
        Me.Panel4.TabIndex = 61
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(188, Byte), Integer))
        Me.Label20.Location = New System.Drawing.Point(5, 7)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(80, 13)
        Me.Label20.TabIndex = 0
        Me.Label20.Text = "Delivery Report"
        '
        'FormDeliveryReport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.FormBackGround
        Me.ClientSize = New System.Drawing.Size(571, 294)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.DataGridViewDeliveryReport)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormDeliveryReport"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Delivery Report"
        CType(Me.DataGridViewDeliveryReport, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DeliveryReportBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Jalnerelds, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DataGridViewDeliveryReport As System.Windows.Forms.DataGridView
    Friend WithEvents GlassButton1 As Glass.GlassButton
    Friend WithEvents Jalnerelds As jalnerel.jalnerelds
    Friend WithEvents DeliveryReportBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DeliveryReportTableAdapter As jalnerel.jalnereldsTableAdapters.DeliveryReportTableAdapter
    Friend WithEvents NumberDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DeliveryStatusDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DeliveryDateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label20 As System.Windows.Forms.Label
End Class
