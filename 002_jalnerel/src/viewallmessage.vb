''' <summary>
''' Lists stored messages in a grid and lets the user delete one or pass it to the send form. Both
''' buttons act on the row of the first selected cell, reading the message ID from its first column
''' and the text from its second.
''' </summary>
Public Class viewallmessage

    Private Sub viewallmessage_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.MessagesTableAdapter.Fill(Me.Jalnerelds.Messages)

    End Sub

    Private Sub ButtonDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDelete.Click
        If DGVMessageBody.SelectedCells.Count > 0 Then
            Dim mb As New mirera_MessageBody

            ' Selecting the whole row puts it in SelectedRows, so the ID can be read from its
            ' first cell.
            DGVMessageBody.Rows(DGVMessageBody.SelectedCells.Item(0).RowIndex).Selected = True
            mb.DeleteMessage(CInt(DGVMessageBody.SelectedRows.Item(0).Cells.Item(0).Value))
            ' Refilling after the delete keeps the grid in step with the stored messages.
            Me.MessagesTableAdapter.Fill(Me.Jalnerelds.Messages)
            MDIJALNEREL.SetOutboxCount()
        End If

    End Sub

    Private Sub ButtonSend_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSend.Click
        If DGVMessageBody.SelectedCells.Count > 0 Then
            Dim DR As DataGridViewRow = DGVMessageBody.SelectedCells.Item(0).OwningRow
            FormSendSms.SetTextMessage = String.Empty
            FormSendSms.SetTextMessage = DR.Cells.Item(1).Value
            FormSendSms.SetGetMessageID = DR.Cells.Item(0).Value

            FormSendSms.MdiParent = MDIJALNEREL
            FormSendSms.Show()
            FormSendSms.BringToFront()
            Me.Close()

        End If
    End Sub
End Class
