' Lists pending message batches in a tree and sends them through a web service, reporting a result
' for each batch. On load, each pending batch becomes a tree node keyed by its batch id, and the
' receiver counts are totalled for the progress bar. The Send button or SendALLMessages checks the
' login and session, copies the session into a field and starts BackgroundWorker1. The worker
' sends batch by batch and routes every UI change through Invoke to DoProgress, AfterSend and the
' small helpers. SendAuto, SendSms and SendSmsByBatches are synchronous send paths that share the
' same proxy and session checks.
Imports DLLClass
Imports Jalnerel.JalnerelWebServices
Public Class FormSendBatch

    ''' <summary>
    ''' Receivers still waiting to be sent. Load sets it to the total, and DoProgress subtracts a
    ''' batch's receivers only when that batch returns -9.
    ''' </summary>
    Dim receiverNumbers As Int32 = 0
    ''' <summary>
    ''' A copy of the parent form's session, taken on the UI thread before the worker starts, so
    ''' that DoWork reads this field instead of the parent form.
    ''' </summary>
    Dim SetSessionLogIN As String = Nothing
    ''' <summary>
    ''' A single web service proxy that every method here uses for session checks, balances and
    ''' sends.
    ''' </summary>
    Dim jalnerelWS As New DLLClass.JalnerelWebReferences.Service
    ''' <summary>
    ''' A value below zero selects all pending batches, and any other value selects that one pending
    ''' batch. The default 0 therefore asks for batch 0 unless the property is set before Load.
    ''' </summary>
    Dim BatchId As Int32 = 0

    ''' <summary>
    ''' Accepts any object and converts it with CInt, so a value that cannot convert throws
    ''' InvalidCastException when the property is set.
    ''' </summary>
    Public Property batchidtosend() As Object
        Get
            Return BatchId
        End Get
        Set(ByVal value As Object)
            BatchId = CInt(value)
        End Set
    End Property

    Private Sub FormSendBatch_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        ' Image keys "0" to "3" are the strings that the nodes and DoProgress use to pick an icon:
        ' "0" for a waiting batch, "1" and "2" for the two outcomes in DoProgress, and "3" for the
        ' closing node.
        Dim Image As New ImageList
        Image.ImageSize = New System.Drawing.Size(15, 15)
        TreeView1.ImageList = Image
        TreeView1.ImageList.Images.Add("0", My.Resources.Ready)
        TreeView1.ImageList.Images.Add("1", My.Resources.right)
        TreeView1.ImageList.Images.Add("2", My.Resources.faild1)
        TreeView1.ImageList.Images.Add("3", My.Resources.endline1)


        Dim count As Int32 = 0

        Dim bat As New jalnerel.jalnereldsTableAdapters.BatchesTableAdapter
        Dim rowsBatches As New jalnerelds.BatchesDataTable

        Dim mesgadt As New jalnerel.jalnereldsTableAdapters.MessagesTableAdapter

        ''list of receiver per batch
        Dim tadp As New jalnerel.jalnereldsTableAdapters.BatchReceiversTableAdapter
        Dim rowsR As New jalnerelds.BatchReceiversDataTable
        ' DoWork must use this same query, because DoProgress finds each node by the batch-id key
        ' added here.
        If BatchId < 0 Then
            rowsBatches = bat.GetDataByPending
        Else
            rowsBatches = bat.GetDataPendingByBatchId(BatchId)
        End If


        Dim subtxt As String = String.Empty

        For Each row As jalnerelds.BatchesRow In rowsBatches.Rows
            subtxt = row.MessageBody
            ' Trims the node caption to the first 10 characters, for example "Hello world!"
            ' becomes "Hello worl"; shorter bodies are kept whole.
            If subtxt.Length > 10 Then
                subtxt = subtxt.Substring(0, 10)
            End If
            TreeView1.Nodes.Add(row.BatchID.ToString, subtxt, "0", "0")
            rowsR = tadp.GetDataByLinkbatch(row.BatchID)
            ' The total counts receiver rows per batch, which is the same measure DoProgress later
            ' adds to the progress bar.
            count += rowsR.Rows.Count


        Next
        receiverNumbers = count
        PBBatch.Maximum = count
        LabelBatchCount.Text = "You have " & count & "  messages to Send."
        ' A last node with key "-1" and image "3" is added after all batches.
        TreeView1.Nodes.Add("-1", "", "3", "3")

    End Sub

    Private Sub ButtonSend_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSend.Click
        ' If no user is logged in, the login form opens as a child of the parent form and this
        ' form closes without sending.
        If MDIJALNEREL.GETSETUserStatus = False Then
            MessageBox.Show("log in to send", "Jalnerel.com")
            Formlogin.MdiParent = MDIJALNEREL
            Formlogin.Show()
            Formlogin.BringToFront()
            Me.Close()
            Exit Sub
        End If
        Try
            ' An expired session clears the login state on MDIJALNEREL and closes this form
            ' without sending.
            If Not jalnerelWS.isAlive(MDIJALNEREL.SetSessionLogIN) Then
                MessageBox.Show("Session time out", "Jalnerel.com")
                MDIJALNEREL.setsenderid = Nothing
                MDIJALNEREL.SetSessionLogIN = String.Empty
                MDIJALNEREL.GETSETUserStatus = False
                MDIJALNEREL.SetBalance = 0
                MDIJALNEREL.SetUser = "No user Logged In"
                MDIJALNEREL.ChangeStatus = "OFFLINE"
                Me.Close()
                Exit Sub
            End If

            ' Both buttons are disabled only after the session check passes, so a failed check
            ' leaves the form usable.
            ButtonSend.Enabled = False
            ButtonCancel.Enabled = False

            SetSessionLogIN = MDIJALNEREL.SetSessionLogIN

            BackgroundWorker1.RunWorkerAsync()
        Catch ex As Exception
            MessageBox.Show("Error on connection with the server", "Jalnerel.com")
            Exit Sub
        End Try
    End Sub
    Private Delegate Sub del(ByVal s As String)

    Private Delegate Sub DelegateSendAuto()
    ''' <summary>
    ''' Runs the same steps as ButtonSend_Click, so it can be called from outside the form.
    ''' </summary>
    Public Sub SendALLMessages()
        If MDIJALNEREL.GETSETUserStatus = False Then
            MessageBox.Show("log in to send", "Jalnerel.com")
            Formlogin.MdiParent = MDIJALNEREL
            Formlogin.Show()
            Formlogin.BringToFront()
            Me.Close()
            Exit Sub
        End If
        Try
            If Not jalnerelWS.isAlive(MDIJALNEREL.SetSessionLogIN) Then
                MessageBox.Show("Session time out", "Jalnerel.com")
                MDIJALNEREL.setsenderid = Nothing
                MDIJALNEREL.SetSessionLogIN = String.Empty
                MDIJALNEREL.GETSETUserStatus = False
                MDIJALNEREL.SetBalance = 0
                MDIJALNEREL.SetUser = "No user Logged In"
                MDIJALNEREL.ChangeStatus = "OFFLINE"
                Me.Close()
                Exit Sub
            End If
            ButtonSend.Enabled = False
            ButtonCancel.Enabled = False
            SetSessionLogIN = MDIJALNEREL.SetSessionLogIN
            BackgroundWorker1.RunWorkerAsync()
        Catch ex As Exception
            MessageBox.Show("Error on connection with the server", "Jalnerel.com")
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' Checks the session, then sends in one call through ClassSendMessage.SendMessages. Only the
    ''' results 0 and 1 produce a message; any other value ends silently.
    ''' </summary>
    Public Sub SendAuto()
        Dim rturn As Int32
        Try
            If Not jalnerelWS.isAlive(MDIJALNEREL.SetSessionLogIN) Then
                MessageBox.Show("Session time out", "Jalnerel.com")
                MDIJALNEREL.setsenderid = Nothing
                MDIJALNEREL.SetSessionLogIN = String.Empty
                MDIJALNEREL.GETSETUserStatus = False
                MDIJALNEREL.SetBalance = 0
                MDIJALNEREL.SetUser = "No user Logged In"
                MDIJALNEREL.ChangeStatus = "OFFLINE"
                Me.Close()
                Exit Sub
            End If
        Catch ex As Exception
            MessageBox.Show("Error on connection with the server", "Jalnerel.com")
            Me.Close()
            Exit Sub
        End Try

        Dim BatchClassSend As New ClassSendMessage
        rturn = BatchClassSend.SendMessages(MDIJALNEREL.SetSessionLogIN)

        If rturn = 0 Then
            MessageBox.Show("You don't have enough Credit For sending this messages", "Jalnerel.com")
        ElseIf rturn = 1 Then
            MDIJALNEREL.SetBalance = jalnerelWS.getBalance(MDIJALNEREL.SetSessionLogIN)
            MessageBox.Show("Send Successfully", "Jalnerel.Com")

            MDIJALNEREL.SetOutboxCount()
        End If
    End Sub

    Private Sub ButtonCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Sends each batch directly on the calling thread, building the receiver list itself. It
    ''' closes the form after the run or on the first error or credit shortfall.
    ''' </summary>
    Sub SendSms(ByVal SessionLogin As String)

        Try
            If Not jalnerelWS.isAlive(SessionLogin) Then
                MessageBox.Show("Session time out", "Jalnerel.com")
                MDIJALNEREL.setsenderid = Nothing
                MDIJALNEREL.SetSessionLogIN = String.Empty
                MDIJALNEREL.GETSETUserStatus = False
                MDIJALNEREL.SetBalance = 0
                MDIJALNEREL.SetUser = "No user Logged In"
                MDIJALNEREL.ChangeStatus = "OFFLINE"
                Me.Close()
                Exit Sub
            End If
        Catch ex As Exception
            MessageBox.Show("Error on connection with the server", "Jalnerel.com")
            Me.Close()
            Exit Sub
        End Try
        Dim CountAllMessages As Int32 = 0
        Dim batchtbl As New Mirera_BatchBLL
        Dim bat As New jalnerel.jalnereldsTableAdapters.BatchesTableAdapter
        Dim batches As New jalnerelds.BatchesDataTable
        Dim taR As New jalnerel.jalnereldsTableAdapters.BatchReceiversTableAdapter
        Dim dtR As New jalnerelds.BatchReceiversDataTable

        Dim MesgDeliveryReportAdp As New jalnerel.jalnereldsTableAdapters.DeliveryReportTableAdapter

        ' The license flag picks the batch query: all pending batches when it is set, otherwise
        ' GetDataByWithoutCustom.
        If MDIJALNEREL.GetSetIsUserLisence = True Then
            batches = bat.GetDataByPending
        Else
            batches = bat.GetDataByWithoutCustom
        End If

        Dim TotalMessages As Int32 = 0

        Try
            For Each row As jalnerelds.BatchesRow In batches.Rows
                dtR = taR.GetDataByLinkbatch(row.BatchID)
                Dim sender() As String = {""}
                Dim balance As Double
                ' The balance is fetched again for every batch. A batch whose ReceiverCount is
                ' greater than that balance stops the whole run, and batches already sent stay
                ' sent.
                balance = jalnerelWS.getBalance(SessionLogin)

                If row.ReceiverCount > balance Then

                    MessageBox.Show("You don't have enough Credit For sending this messages", "Jalnerel.com")
                    Me.Close()
                    Exit Sub
                End If
                TotalMessages += dtR.Rows.Count
                For Each r As jalnerelds.BatchReceiversRow In dtR.Rows
                    ' The array starts as {""}. The first mobile fills slot 0 and each later one
                    ' grows it by one, so three receivers give lengths 1, 1, 2, 3.
                    If Not sender(0) = "" Then
                        ReDim Preserve sender(sender.Length)
                        sender(sender.Length - 1) = r.ContactMobile
                    Else

                        sender(0) = r.ContactMobile

                    End If
                Next
                Dim d As DateTime
                d = row.SendDate
                ' Moves the send time back by GMT hours. For example, GMT 3 and 12:00 give 09:00,
                ' and GMT -5 adds 300 minutes.
                d = DateAdd(DateInterval.Minute, Convert.ToDouble(-row.GMT * 60), d)
                Dim returnAfterSend As Int32 = jalnerelWS.sendSMS(SessionLogin, row.MessageBody, CStr(row.ReceiverCount), d, sender, row.BatchType, If(row.IsSenderIDNull(), "", row.SenderID))

                Select Case returnAfterSend
                    ' A positive result marks the batch with status 1, refreshes the balance and
                    ' passes the result to UpdateBatchIdServer with the local batch id. -2 and -3
                    ' show a retry message, and other values show nothing.
                    Case Is > 0
                        CountAllMessages += 1
                        ' update batch bll
                        batchtbl.Update(1, row.BatchID)
                        MDIJALNEREL.SetBalance = jalnerelWS.getBalance(SessionLogin)
                        MesgDeliveryReportAdp.UpdateBatchIdServer(returnAfterSend, row.BatchID)
                        ' TotalMessages is the running sum of receivers across every batch
                        ' processed so far.
                        LabelSentMessage.Text = TotalMessages & " Messages Sent"

                    Case -2

                        MessageBox.Show("Error To send Try Again", "Jalnerel.com")


                    Case -3

                        MessageBox.Show("Error To send Try Again", "Jalnerel.com")


                End Select
                ' The progress bar advances for every batch, whatever the send result.
                PBBatch.Value += dtR.Rows.Count


            Next

        Catch ex As Exception

            MessageBox.Show(ex.Message, "Jalnerel.com")
            Me.Close()
            Exit Sub
        End Try
        If CountAllMessages > 0 Then
            MDIJALNEREL.SetBalance = jalnerelWS.getBalance(MDIJALNEREL.SetSessionLogIN)
            MessageBox.Show("Send Successfully", "Jalnerel.com")
            MDIJALNEREL.SetOutboxCount()
        End If

        Me.Close()

    End Sub
    ''' <summary>
    ''' Sends pending batches one call per batch and appends each result text to TextBox1, without
    ''' closing the form on success. A failed session check closes the form without a message.
    ''' </summary>
    Sub SendSmsByBatches(ByVal SessionLogin As String)
        Try
            TextBox1.Text = String.Empty
            If Not jalnerelWS.isAlive(SessionLogin) Then
                MessageBox.Show("Session time out", "Jalnerel.com")
                MDIJALNEREL.setsenderid = Nothing
                MDIJALNEREL.SetSessionLogIN = String.Empty
                MDIJALNEREL.GETSETUserStatus = False
                MDIJALNEREL.SetBalance = 0
                MDIJALNEREL.SetUser = "No user Logged In"
                MDIJALNEREL.ChangeStatus = "OFFLINE"
                Me.Close()

                Exit Sub
            End If
        Catch ex As Exception

            Me.Close()
            Exit Sub
        End Try
        Dim batchtbl As New Mirera_BatchBLL
        Dim bat As New jalnerel.jalnereldsTableAdapters.BatchesTableAdapter
        Dim batches As New jalnerelds.BatchesDataTable

        Dim classSendM As New ClassSendMessage()

        batches = bat.GetDataByPending

        Dim ReturnAfterSend As Int32

        Dim TotalCount As Int32 = 0


        Try
            For Each row As jalnerelds.BatchesRow In batches.Rows
                ReturnAfterSend = classSendM.SendMessagesByBatchId(SessionLogin, row.BatchID)

                ' Advances by the batch's ReceiverCount column, whereas DoProgress advances by the
                ' number of receiver rows.
                PBBatch.Value += row.ReceiverCount
                TextBox1.Text &= String.Format("BatchId:{0} is {1}", row.BatchID, DLLClass.Messages.GetMessageStringOnSendSms(ReturnAfterSend)) & Environment.NewLine

            Next
        Catch ex As Exception

            MessageBox.Show(ex.Message, "Jalnerel.com")
            Me.Close()
            Exit Sub
        End Try

    End Sub
    ''' <summary>
    ''' Runs on a worker thread, so every control or parent-form change goes through Invoke. The
    ''' string passed with del is ignored by each handler.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Try
            Invoke(New del(AddressOf ClearLog), "")
            ' On a timed-out session, the login state is cleared and both buttons are enabled
            ' again before the worker exits.
            If Not jalnerelWS.isAlive(SetSessionLogIN) Then
                Invoke(New del(AddressOf SessionTimedOut), "")
                Invoke(New del(AddressOf EnableButtons), "")
                BackgroundWorker1.CancelAsync()

                Exit Sub
            End If
            Dim tadp As New jalnerel.jalnereldsTableAdapters.BatchReceiversTableAdapter
            Dim batchtbl As New Mirera_BatchBLL
            Dim bat As New jalnerel.jalnereldsTableAdapters.BatchesTableAdapter
            Dim batches As New jalnerelds.BatchesDataTable

            Dim classSendM As New ClassSendMessage()

            ' This must select the same batches as Load, because DoProgress indexes tree nodes by
            ' these batch ids.
            If BatchId < 0 Then
                batches = bat.GetDataByPending
            Else
                batches = bat.GetDataPendingByBatchId(BatchId)
            End If

            Dim ReturnAfterSend As Int32

            Dim TotalCount As Int32 = 0


            Try
                For Each row As jalnerelds.BatchesRow In batches.Rows
                    ReturnAfterSend = classSendM.SendMessagesByBatchId(SetSessionLogIN, row.BatchID)
                    Dim dProg As New delProg(AddressOf DoProgress)
                    ' The receiver rows are queried again for each batch, so the progress step
                    ' matches the count that Load totalled.
                    Invoke(dProg, tadp.GetDataByLinkbatch(row.BatchID).Count, row.BatchID, ReturnAfterSend)

                Next

                'Send Succesfull
                Dim dDel As New del(AddressOf AfterSend)
                Invoke(dDel, "")

            Catch ex As Exception
                ' AfterSend also runs on this path, so Cancel is enabled again.
                MessageBox.Show(ex.Message, "Jalnerel.com")
                Invoke(New del(AddressOf AfterSend), "")

            End Try

        Catch ex As Exception
            ' Failures outside the send loop show a message and enable the buttons again.
            MessageBox.Show(ex.Message, "Jalnerel.com")
            Invoke(New del(AddressOf EnableButtons), "")
            BackgroundWorker1.CancelAsync()

        End Try


    End Sub
    ''' <summary>
    ''' work progress bar and write the messages
    ''' </summary>
    ''' <param name="ReceiverCount"></param>
    ''' <param name="batchid"></param>
    ''' <param name="returnAfterSend"></param>
    ''' <remarks></remarks>
    Private Delegate Sub delProg(ByVal ReceiverCount As Int32, ByVal batchid As Int32, ByVal returnAfterSend As Int32)
    ''' <summary>
    ''' Runs on the UI thread once per sent batch. It adds the receiver count to the progress bar,
    ''' logs the result text and updates that batch's node, which must already exist under the
    ''' batch-id key.
    ''' </summary>
    Sub DoProgress(ByVal ReceiverCount As Int32, ByVal batchid As Integer, ByVal returnAfterSend As Int32)

        PBBatch.Value += ReceiverCount

        TextBox1.Text &= String.Format("BatchId:{0} is {1}", batchid, Messages.GetMessageStringOnSendSms(returnAfterSend)) & Environment.NewLine
        ' Only -9 sets icon "1" and lowers the remaining count; for example, 50 remaining minus a
        ' 20-receiver batch leaves 30. Every other value sets icon "2".
        If returnAfterSend = -9 Then
            TreeView1.Nodes(batchid.ToString).ImageKey = "1"
            TreeView1.Nodes(batchid.ToString).SelectedImageKey = "1"
            receiverNumbers -= ReceiverCount
            LabelBatchCount.Text = "You have " & receiverNumbers & "  messages to Send."


        Else
            TreeView1.Nodes(batchid.ToString).ImageKey = "2"
            TreeView1.Nodes(batchid.ToString).SelectedImageKey = "2"


        End If

        'update the node
        TreeView1.Nodes(batchid.ToString).Text &= "   ::(" & Messages.GetMessageStringOnSendSms(returnAfterSend).ToUpper & ")"



    End Sub

    ''' <summary>
    ''' Called after the loop ends or fails. Only Cancel is enabled again, so Send stays disabled
    ''' for this form. The balance is then refreshed from the server.
    ''' </summary>
    Sub AfterSend(ByVal getValues As String)

        ButtonCancel.Enabled = True
        MDIJALNEREL.SetBalance = jalnerelWS.getBalance(MDIJALNEREL.SetSessionLogIN)
    End Sub

    Private Sub ClearLog(ByVal s As String)
        TextBox1.Text = String.Empty
    End Sub

    ''' <summary>
    ''' Clears the same parent-form login fields as the synchronous timeout paths, but does not
    ''' close this form.
    ''' </summary>
    Private Sub SessionTimedOut(ByVal s As String)
        MessageBox.Show("Session time out", "Jalnerel.com")
        MDIJALNEREL.setsenderid = Nothing
        MDIJALNEREL.SetSessionLogIN = String.Empty
        MDIJALNEREL.GETSETUserStatus = False
        MDIJALNEREL.SetBalance = 0
        MDIJALNEREL.SetUser = "No user Logged In"
        MDIJALNEREL.ChangeStatus = "OFFLINE"
    End Sub

    ''' <summary>
    ''' Used when the session times out or setup fails in DoWork, so the user can retry.
    ''' </summary>
    Private Sub EnableButtons(ByVal s As String)
        ButtonSend.Enabled = True
        ButtonCancel.Enabled = True
    End Sub

End Class
