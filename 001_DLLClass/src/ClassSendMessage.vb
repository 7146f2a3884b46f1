' Pushes locally stored message batches to the jalnerelWS web service and writes the outcome back
' to the local tables. SendMessages and SendMessagesByBatchId first collect each batch's receiver
' mobiles into an array. They then move the send date back by the batch's GMT hours and call
' CreateBatch. When the service returns a positive id, they set the local batch status, store that
' id on the delivery report and report the status back to the service. VerifyAllUnknownBatch later
' asks the service about batches whose status is unknown, and Messages turns the negative codes
' into text.
Imports System.Data.SqlClient

Public Class ClassSendMessage
    Dim jalnerelWS As New JalnerelWebReferences.Service
    Public Function SendMessages(ByVal SetSessionLogIN As String) As Integer

        ' An expired session stops the run with -10 before any table is read.
        If (jalnerelWS.isAlive(SetSessionLogIN) = False) Then
            Return -10
        End If

        Dim countSuccess As Integer = 0
        Dim mireraBatchBll As New Mirera_BatchBLL
        Dim batchTA As New jalnerel.jalnereldsTableAdapters.BatchesTableAdapter
        Dim batchDT As New mourseds.BatchesDataTable
        Dim brTA As New jalnerel.jalnereldsTableAdapters.BatchReceiversTableAdapter
        Dim brDT As New mourseds.BatchReceiversDataTable
        Dim drTA As New jalnerel.jalnereldsTableAdapters.DeliveryReportTableAdapter
        Dim recList() As String
        Dim sendDtae As DateTime
        Dim Statuse As Integer


        batchDT = batchTA.GetDataByPending
        Try
            ' With no pending batches this returns -4 at once.
            If batchDT.Rows.Count <= 0 Then Return -4
            For Each row As mourseds.BatchesRow In batchDT.Rows
                brDT = brTA.GetDataByLinkbatch(row.BatchID)

                ' The array starts with one empty slot that the first mobile fills, and each later
                ' mobile grows the array by one. For mobiles A, B and C it goes {"A"}, then
                ' {"A","B"}, then {"A","B","C"}. With no receivers it stays {""}.
                recList = {""}
                For Each rowBR As mourseds.BatchReceiversRow In brDT.Rows
                    If recList(0) <> "" Then
                        ReDim Preserve recList(recList.Length)
                        recList(recList.Length - 1) = rowBR.ContactMobile

                    Else
                        recList(0) = rowBR.ContactMobile

                    End If

                Next

                sendDtae = row.SendDate
                ' The GMT value is counted in hours and subtracted as minutes. With GMT 3, a send
                ' date of 10:00 becomes 07:00.
                sendDtae = DateAdd(DateInterval.Minute, row.GMT * 60 * -1, sendDtae)

                ' A positive result is taken as the server's batch id and stored by
                ' UpdateBatchIdServer below. A null SenderID is sent as an empty string.
                Statuse = jalnerelWS.CreateBatch(SetSessionLogIN, row.MessageBody, row.ReceiverCount, sendDtae, recList, row.BatchType, IIf(row.SenderID Is DBNull.Value, "", row.SenderID))
                If Statuse > 0 Then
                    countSuccess = countSuccess + 1
                    mireraBatchBll.Update(1, row.BatchID)
                    drTA.UpdateBatchIdServer(Statuse, "Wait For Delivery Report", row.BatchID)
                    jalnerelWS.UpdateBatchStatus(SetSessionLogIN, Statuse)
                Else
                    ' The first failure code ends the loop, but batches already sent keep their
                    ' updated rows.
                    Return Statuse
                End If


            Next
        Catch ex As Exception
            ' Any exception, including one during table updates, is reported as -11.
            Return -11
        End Try

        If countSuccess > 0 Then Return 1 Else
    End Function
    Public Function SendMessagesByBatchId(ByVal SetSessionLogIN As String, ByVal BatchId As Integer) As Integer
        Dim countSuccess As Integer = 0
        Dim result As Integer
        Dim mireraBatchBll As New Mirera_BatchBLL
        Dim batchTA As New jalnerel.jalnereldsTableAdapters.BatchesTableAdapter
        Dim batchDT As New mourseds.BatchesDataTable
        Dim brTA As New jalnerel.jalnereldsTableAdapters.BatchReceiversTableAdapter
        Dim brDT As New mourseds.BatchReceiversDataTable
        Dim drTA As New jalnerel.jalnereldsTableAdapters.DeliveryReportTableAdapter
        Dim recList() As String
        Dim sendDtae As DateTime
        Dim Statuse As Integer

        batchDT = batchTA.GetDataByBatchId(BatchId)
        Try
            If batchDT.Rows.Count <= 0 Then Return -4
            Dim row As mourseds.BatchesRow
            ' Only the first row returned for this id is sent.
            row = batchDT.Item(0)
            brDT = brTA.GetDataByLinkbatch(row.BatchID)
            recList = {""}
            For Each rowBR As mourseds.BatchReceiversRow In brDT.Rows
                If recList(0) <> "" Then
                    ReDim Preserve recList(recList.Length)
                    recList(recList.Length - 1) = rowBR.ContactMobile

                Else
                    recList(0) = rowBR.ContactMobile

                End If

            Next

            sendDtae = row.SendDate
            sendDtae = DateAdd(DateInterval.Minute, row.GMT * 60 * -1, sendDtae)
            Statuse = jalnerelWS.CreateBatch(SetSessionLogIN, row.MessageBody, row.ReceiverCount, sendDtae, recList, row.BatchType, IIf(row.SenderID Is DBNull.Value, "", row.SenderID))

            result = 0
            If Statuse > 0 Then
                countSuccess = countSuccess + 1
                mireraBatchBll.Update(1, row.BatchID)
                drTA.UpdateBatchIdServer(Statuse, "Wait For Delivery Report", row.BatchID)
                ' The status call's result becomes this method's return value.
                result = jalnerelWS.UpdateBatchStatus(SetSessionLogIN, Statuse)
                ' Status 3 is set unless the service answered -9, which Messages shows as "Send
                ' Successfully".
                If Not result = -9 Then
                    mireraBatchBll.Update(3, row.BatchID)
                End If
                Return result
            Else
                Return Statuse
            End If
        Catch ex As Exception
            Return -11
        End Try

    End Function
    Public Function VerifyAllUnknownBatch() As Integer

        Dim unretBachBll As New Mirera_BatchBLL
        Dim batchDT As New mourseds.BatchesDataTable
        Dim result As Integer = 0
        batchDT = unretBachBll.getUnknownBtachStatus
        Dim batchTA As New jalnerel.jalnereldsTableAdapters.DeliveryReportTableAdapter


        ''''''''''''''''''''' toro tedad pagham haie unkonwn ''''''''''''''''''''''''''
        For Each row As mourseds.BatchesRow In batchDT.Rows
            ' Each batch is tried on its own, so an error in one is ignored and the loop moves on.
            Try
                ' The server id is looked up from the delivery report row of the same local batch,
                ' and the call passes an empty session string.
                result = jalnerelWS.GetBatchStatus("", batchTA.GetDataByBatchId(row.BatchID).Item(0).ServerBatchId)
                ' The gateway answers True (held here as -1) for a batch it has sent: status 1; False sets 2.
                If CBool(result) Then
                    unretBachBll.Update(1, row.BatchID)
                Else
                    unretBachBll.Update(2, row.BatchID)
                End If
            Catch ex As Exception
            End Try
        Next
        ' The method returns 1 no matter how many batches failed or changed.
        Return 1
    End Function
End Class
