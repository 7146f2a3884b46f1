''' <summary>
''' A Windows form that transfers an amount from the account given by user name and password to a
''' recipient, then acts on the integer code returned by DLLClass.ClassTransferItem. On success it
''' refreshes the session balance, logs the transfer to the local TransferBalance table and refills
''' the grid's data. The same table adapter fills Jalnerelds.TransferBalance both on load and after
''' each successful transfer.
''' </summary>
Public Class FormTransferBalance
    Private Sub TextBoxBalance_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBoxBalance.KeyPress
        ' Only digits, Enter (13) and Backspace (8) pass; any other key is swallowed.
        If Not Char.IsNumber(e.KeyChar) And (Asc(e.KeyChar) <> 13) And (Asc(e.KeyChar) <> 8) Then
            e.Handled = True
        End If
    End Sub

    Private Sub ButtonTransfer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonTransfer.Click
        If (TextBoxUserName.Text <> String.Empty And TextBoxPassword.Text <> String.Empty And TextBoxUserInfo.Text <> String.Empty And TextBoxBalance.Text <> String.Empty) Then
            Dim result As Integer
            Try
                ' The recipient lookup mode is 1 for user name, 2 for email, otherwise 3. A parse
                ' failure or overflow of the amount ends in the Catch.
                result = New DLLClass.ClassTransferItem().TranseferBalance(TextBoxUserName.Text, TextBoxPassword.Text, TextBoxUserInfo.Text, IIf(RadioButtonUserName.Checked = True, 1, IIf(RadioButtonEmail.Checked, 2, 3)), Integer.Parse(TextBoxBalance.Text))
            Catch ex As Exception
                MessageBox.Show("Transfer could not be completed: " & ex.Message, "Jalnerel.com")
                Return
            End Try
            ' Codes -1 to -4 are failures; any other value counts as success.
            If (result = -1) Then
                MessageBox.Show("UserName or password not correct", "Jalnerel.com")
            ElseIf (result = -2) Then
                MessageBox.Show("Balance not Available!!", "Jalnerel.com")
            ElseIf result = -3 Then
                MessageBox.Show("User not exist to continue your transfer...", "Jalnerel.com")
            ElseIf result = -4 Then
                MessageBox.Show("Transfer is only permited for default group", "Jalnerel.com")
            Else
                Dim service As New DLLClass.JalnerelWebReferences.Service
                ' The balance is refreshed only while the session is alive, but the success
                ' message shows either way.
                If service.isAlive(MDIJALNEREL.SetSessionLogIN) Then
                    Dim serviceSend As New DLLClass.JalnerelWebReferences.Service
                    MDIJALNEREL.SetBalance = CType(serviceSend.getBalance(MDIJALNEREL.SetSessionLogIN), Integer)
                End If
                MessageBox.Show("Transfer Succefully", "Jalnerel.Com")
                Dim TableAdTransferBalance As New jalnereldsTableAdapters.TransferBalanceTableAdapter
                ' The amount is parsed again here, so this must run before resetMe empties the
                ' box.
                TableAdTransferBalance.InsertTransfer(TextBoxUserInfo.Text, Date.Now, TextBoxUserName.Text, Integer.Parse(TextBoxBalance.Text))
                resetMe()
                Me.TransferBalanceTableAdapter.Fill(Me.Jalnerelds.TransferBalance)
            End If
        Else
            MessageBox.Show("All Information should be exist", "Jalnerel.com")
        End If
    End Sub

    Private Sub resetMe()
        TextBoxBalance.Text = String.Empty
        TextBoxPassword.Text = String.Empty
        TextBoxUserInfo.Text = String.Empty
        TextBoxUserName.Text = String.Empty
        RadioButtonEmail.Checked = False
        RadioButtonMobileNumber.Checked = False
        RadioButtonUserName.Checked = True
    End Sub

    Private Sub FormTransferBalance_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.TransferBalanceTableAdapter.Fill(Me.Jalnerelds.TransferBalance)
    End Sub

End Class
