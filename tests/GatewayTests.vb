''' <summary>
''' DLLClass's sending, checking and transfer calls through its own proxy against the gateway's
''' stand-in, each on a fresh database file and a fresh gateway.
''' </summary>
Public Class GatewayTests
    Implements IDisposable

    ''' <summary>
    ''' Field initializers run before the constructor, so the gateway starts before Database.Fresh;
    ''' xUnit calls Dispose after each test, which stops it.
    ''' </summary>
    Private ReadOnly gateway As New Gateway
    Private ReadOnly batches As New DLLClass.Mirera_BatchBLL
    Private ReadOnly reports As New jalnerel.jalnereldsTableAdapters.DeliveryReportTableAdapter

    Public Sub New()
        Database.Fresh()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        gateway.Dispose()
    End Sub

    ''' <summary>A batch to send now costing the given credits, as the send window stores it; its id.</summary>
    Private Function PendingBatch(ByVal credits As Integer, ByVal ParamArray mobiles As String()) As Integer
        ' The credit count is stored as given, and the gateway charges that count rather than
        ' recounting receivers.
        batches.InsertBatch(Nothing, 0, Date.Now, New Date(2000, 1, 1, 12, 0, 0), 0, "DefaultSenderId", 1, credits, "Hello")
        Dim id = batches.GetMaxId()
        For Each m In mobiles
            Call New jalnerel.jalnereldsTableAdapters.BatchReceiversTableAdapter().InsertBatchReceiver(id, m, Nothing)
            ' The report row keeps the mobile without its dash, the form the gateway keeps its
            ' receivers in.
            reports.InsertNew(id, m.Replace("-", ""))
        Next
        Return id
    End Function

    Private Function Status(ByVal batchId As Integer) As Integer
        ' Status 0 is pending, 1 sent and 2 failed in these tests.
        Return batches.Adapter.GetDataByBatchId(batchId)(0).BatchStatus
    End Function

    <Fact>
    Public Sub SendingABatchSubmitsItAndMarksItsReportsWithTheGatewaysNumber()
        Dim session = gateway.LogIn("demo")
        Dim id = PendingBatch(2, "961-3123456", "961-70111222")
        ' -9 means submitted: the batch turns sent, both reports share one positive server batch
        ' id, and the balance drops from 100 to 98.
        Assert.Equal(-9, New DLLClass.ClassSendMessage().SendMessagesByBatchId(session, id))
        Assert.Equal(1, Status(id))
        Dim rows = reports.GetDataByBatchId(id)
        Assert.Equal(2, rows.Count)
        Assert.True(rows(0).ServerBatchId > 0)
        For Each r As jalnerel.jalnerelds.DeliveryReportRow In rows
            Assert.Equal(rows(0).ServerBatchId, r.ServerBatchId)
            Assert.Equal("Wait For Delivery Report", r.DeliveryStatus)
        Next
        Assert.Equal(98, New DLLClass.JalnerelWebReferences.Service().getBalance(session))
    End Sub

    <Fact>
    Public Sub ABatchCostingMoreThanTheBalanceIsRefusedAndStaysPending()
        ' 21 credits exceed that account's balance of 20 (it reaches 25 after receiving 5 in the
        ' transfer test).
        Dim id = PendingBatch(21, "961-3123456")
        Dim result = New DLLClass.ClassSendMessage().SendMessagesByBatchId(gateway.LogIn("friend"), id)
        Assert.Equal(-3, result)
        Assert.Equal("You don't Have Enough Credit", DLLClass.Messages.GetMessageStringOnSendSms(result))
        Assert.Equal(0, Status(id))
    End Sub

    <Fact>
    Public Sub SendingTheOutboxNeedsALiveSessionAndAPendingBatch()
        Dim sender As New DLLClass.ClassSendMessage
        ' An unknown session answers -10; a live one answers -4 when the fresh file holds no
        ' pending batch.
        Assert.Equal(-10, sender.SendMessages("expired"))
        Assert.Equal(-4, sender.SendMessages(gateway.LogIn("demo")))
    End Sub

    <Fact>
    Public Sub UnknownBatchesBecomeSentOrFailedAsTheGatewayAnswers()
        Dim session = gateway.LogIn("demo")
        Dim ws As New DLLClass.JalnerelWebReferences.Service
        ' A real gateway batch is created and submitted first, so one local batch can point at its
        ' server id and the other at an id 100 higher that the gateway never issued.
        Dim sent = ws.CreateBatch(session, "Hello", "1", Date.Now, {"961-3123456"}, 1, "")
        ws.UpdateBatchStatus(session, sent)
        Dim known = PendingBatch(1, "961-3123456")
        Dim lost = PendingBatch(1, "961-70111222")
        reports.UpdateBatchIdServer(sent, "Wait For Delivery Report", known)
        reports.UpdateBatchIdServer(sent + 100, "Wait For Delivery Report", lost)
        ' Status 3 marks both batches unknown before the check.
        batches.Update(3, known)
        batches.Update(3, lost)
        Assert.Equal(1, New DLLClass.ClassSendMessage().VerifyAllUnknownBatch())
        Assert.Equal(1, Status(known))
        Assert.Equal(2, Status(lost))
    End Sub

    <Fact>
    Public Sub TransferMovesCreditsToTheAccountNamed()
        ' Moves 5 credits: the sender goes from 100 to 95 and the receiver from 20 to 25.
        Assert.Equal(1, New DLLClass.ClassTransferItem().TranseferBalance("demo", "demo", "friend", 1, 5))
        Dim ws As New DLLClass.JalnerelWebReferences.Service
        Assert.Equal(95, ws.getBalance(gateway.LogIn("demo")))
        Assert.Equal(25, ws.getBalance(gateway.LogIn("friend")))
    End Sub

    <Fact>
    Public Sub TransferWithAWrongPasswordIsRefused()
        ' A wrong password answers -1 and leaves the balance at 100.
        Assert.Equal(-1, New DLLClass.ClassTransferItem().TranseferBalance("demo", "wrong", "friend", 1, 5))
        Assert.Equal(100, New DLLClass.JalnerelWebReferences.Service().getBalance(gateway.LogIn("demo")))
    End Sub
End Class
