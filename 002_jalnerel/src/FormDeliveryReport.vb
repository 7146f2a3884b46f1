''' <summary>
''' Displays the delivery report table and writes row deletions straight back to the database.
''' </summary>
Public Class FormDeliveryReport

    ''' <summary>
    ''' Shared by form load and GlassButton1 clicks, so the button reloads the table from the
    ''' database.
    ''' </summary>
    Private Sub FormDeliveryReport_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load, GlassButton1.Click
        DeliveryReportTableAdapter.Fill(Jalnerelds.DeliveryReport)
    End Sub

    Private Sub DataGridViewDeliveryReport_RowsRemoved(sender As System.Object, e As System.Windows.Forms.DataGridViewRowsRemovedEventArgs) Handles DataGridViewDeliveryReport.RowsRemoved
        DeliveryReportTableAdapter.Update(Jalnerelds.DeliveryReport) 'saving deletions immediately
    End Sub
End Class
