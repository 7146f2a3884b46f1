' Shows sent message batches in a grid and, for a chosen batch, a detail panel with its additional
' numbers, upload files, groups, contacts and delivery report. The batch id from column 0 of the
' selected row is stored in BatchidSelected, which Delete and the delivery-report refresh both
' read afterwards. A row is chosen by a cell click or by right-click and then Fill. Refresh asks
' the web service for delivery statuses of non-delivered numbers, writes them back, then reloads
' the report for the stored batch. The Status column shows status names looked up from the
' BatchStatus table, which Load fills first.
Imports DLLClass

Public Class FormMessagesHistory

    Private Sub FormMessagesHistory_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' BatchStatus is filled before Batches so the CellFormatting lookup already has status
        ' names when the grid first binds its rows.
        Me.BatchStatusTableAdapter.Fill(Me.Jalnerelds.BatchStatus)
        Me.BatchesTableAdapter.FillBySent(Me.Jalnerelds.Batches)
    End Sub
    ''' <summary>
    ''' Stays -1 until a row is chosen; ButtonRefresh reloads the delivery report with this value
    ''' even if no row was ever selected.
    ''' </summary>
    Dim BatchidSelected As Integer = -1

    ''' <summary>
    ''' Exposes the Integer field as Object, so the setter converts whatever the grid cell holds to
    ''' Integer when it is assigned.
    ''' </summary>
    Public Property SetGetBatchid() As Object
        Get
            Return BatchidSelected
        End Get
        Set(ByVal value As Object)
            Me.BatchidSelected = value
        End Set
    End Property

    Private Sub DGVMessageHistory_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGVMessageHistory.CellClick

        If DGVMessageHistory.SelectedCells.Count > 0 Then

            ' Only the first selected cell matters; its row's column 0 is the batch id used by
            ' every fill below.
            Dim selectedRow As DataGridViewRow = DGVMessageHistory.SelectedCells(0).OwningRow
            SetGetBatchid = selectedRow.Cells(0).Value

            ' Each fill has its own Try so one failing query does not stop the other detail tables
            ' from loading; here failures are dropped without notice.
            Try
                Me.BatchRcvListAdditionalNbTableAdapter.FillForAdditionalNumber(Me.Jalnerelds.BatchRcvListAdditionalNb, selectedRow.Cells(0).Value)
            Catch ex As Exception

            End Try

            Try
                Me.BatchRcvListUploadFileTableAdapter.FillforUploadFile(Me.Jalnerelds.BatchRcvListUploadFile, selectedRow.Cells(0).Value)
            Catch ex As Exception
            End Try

            Try

                Me.GrouptableByBatchTableAdapter.FillgourpBybatchid(Me.Jalnerelds.grouptableByBatch, selectedRow.Cells(0).Value)
            Catch ex As Exception
            End Try

            Try
                Me.MIRERA_ContactsFullNameBybatchTableAdapter.FillcontactbyBatchID(Me.Jalnerelds.MIRERA_ContactsFullNameBybatch, selectedRow.Cells(0).Value)
            Catch ex As Exception
            End Try

            Try
                Me.DeliveryReportTableAdapter.FillByBatchId(Me.Jalnerelds.DeliveryReport, selectedRow.Cells(0).Value)
            Catch ex As Exception

            End Try


            ' The detail panel stays visible until ButtonClose hides it.
            Me.Panel1.Visible = True
        End If
    End Sub

    Private Sub DeleteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteToolStripMenuItem.Click
        If DGVMessageHistory.SelectedCells.Count > 0 Then
            Dim selectedRow As DataGridViewRow = DGVMessageHistory.SelectedCells(0).OwningRow
            SetGetBatchid = selectedRow.Cells(0).Value

            ' Nothing is deleted unless the user answers Yes.
            If MessageBox.Show("are you sure you want to delete this message history?", "Jalnerel.com", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                Me.BatchesTableAdapter.DeleteBatch(SetGetBatchid)
                ' Reloading sent batches removes the deleted row from the grid, and the MDI parent
                ' then recalculates its outbox count.
                Me.BatchesTableAdapter.FillBySent(Me.Jalnerelds.Batches)
                MDIJALNEREL.SetOutboxCount()
            End If
        Else
            MessageBox.Show("you should Select your Message history to delete", "Jalnerel.com", MessageBoxButtons.OK)
        End If
    End Sub

    ''' <summary>
    ''' Loads the same five detail tables as a cell click, but shows each failure's message in its
    ''' own error box instead of dropping it.
    ''' </summary>
    Private Sub FillToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FillToolStripMenuItem.Click
        If DGVMessageHistory.SelectedCells.Count > 0 Then
            Dim selectedRow As DataGridViewRow = DGVMessageHistory.SelectedCells(0).OwningRow
            SetGetBatchid = selectedRow.Cells(0).Value

            Try
                Me.BatchRcvListAdditionalNbTableAdapter.FillForAdditionalNumber(Me.Jalnerelds.BatchRcvListAdditionalNb, selectedRow.Cells(0).Value)
            Catch ex As Exception
                MessageBox.Show(ex.Message, "Jalnerel.com", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try

            Try
                Me.BatchRcvListUploadFileTableAdapter.FillforUploadFile(Me.Jalnerelds.BatchRcvListUploadFile, selectedRow.Cells(0).Value)
            Catch ex As Exception
                MessageBox.Show(ex.Message, "Jalnerel.com", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try

            Try

                Me.GrouptableByBatchTableAdapter.FillgourpBybatchid(Me.Jalnerelds.grouptableByBatch, selectedRow.Cells(0).Value)
            Catch ex As Exception
                MessageBox.Show(ex.Message, "Jalnerel.com", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try

            Try
                Me.MIRERA_ContactsFullNameBybatchTableAdapter.FillcontactbyBatchID(Me.Jalnerelds.MIRERA_ContactsFullNameBybatch, selectedRow.Cells(0).Value)
            Catch ex As Exception
                MessageBox.Show(ex.Message, "Jalnerel.com", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try

            Try
                Me.DeliveryReportTableAdapter.FillByBatchId(Me.Jalnerelds.DeliveryReport, selectedRow.Cells(0).Value)
            Catch ex As Exception
                MessageBox.Show(ex.Message, "Jalnerel.com", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try


            Me.Panel1.Visible = True
        Else
            MessageBox.Show("you should Select your Message history To fill", "Jalnerel.com", MessageBoxButtons.OK)
        End If
    End Sub

    Private Sub DGVMessageHistory_CellMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DGVMessageHistory.CellMouseClick

        ' Selection is cleared on every click; only a right-click on a data row (RowIndex >= 0
        ' excludes the header) reselects the whole row, so Fill and Delete act on that row.
        Me.DGVMessageHistory.ClearSelection()

        If e.Button = Windows.Forms.MouseButtons.Right AndAlso e.RowIndex >= 0 Then

            Me.DGVMessageHistory.Rows(e.RowIndex).Selected = True
            ' The menu is attached just to show it and detached afterwards, so right-clicking
            ' elsewhere in the grid opens no menu.
            Me.DGVMessageHistory.ContextMenuStrip = CMSBatchGrid

            Me.DGVMessageHistory.ContextMenuStrip.Show(Me.DGVMessageHistory, Me.DGVMessageHistory.PointToClient(Cursor.Position))
            Me.DGVMessageHistory.ContextMenuStrip = Nothing

        End If
    End Sub

    ' Mono's combo column shows the BatchStatus value itself, not its Type: look the name up.
    Private Sub DGVMessageHistory_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles DGVMessageHistory.CellFormatting
        ' For example a cell value of 2 runs Select("nb = 2") and shows the first match's Type;
        ' non-numeric values or values with no match are displayed unchanged.
        If e.ColumnIndex = Status.Index AndAlso IsNumeric(e.Value) Then
            Dim found() As DataRow = Me.Jalnerelds.BatchStatus.Select("nb = " & CInt(e.Value))
            If found.Length > 0 Then e.Value = found(0)("Type") : e.FormattingApplied = True
        End If
    End Sub

    Private Sub ButtonClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClose.Click
        Me.Panel1.Visible = False
    End Sub

    Private Sub ButtonRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonRefresh.Click
        Dim refreshFailed As Boolean = False

        ' The outer Try covers failures outside the per-batch steps, such as loading the batch
        ' list itself.
        Try

            Dim adapterDR As New jalnereldsTableAdapters.DeliveryReportTableAdapter
            Dim apiJalnerelWS As New DLLClass.JalnerelWebReferences.Service
            Dim DRTable As New jalnerelds.DeliveryReportDataTable
            Dim BatchidTB3 As New jalnereldsTableAdapters.DeliveryReportForBatchidTableAdapter
            Dim BatchidTable3 As New jalnerelds.DeliveryReportForBatchidDataTable
            Dim numbers As String = String.Empty
            BatchidTable3 = BatchidTB3.GetBatchId()
            For Each batchRow As jalnerelds.DeliveryReportForBatchidRow In BatchidTable3
                Try
                    ' A failure for one batch sets the flag and skips to the next batch instead of
                    ' ending the whole refresh.
                    DRTable = adapterDR.GetDataybatchIdNonDelivered(batchRow.BatchId)

                Catch ex As Exception
                    refreshFailed = True
                    Continue For
                End Try
                ' If the web service call fails, this empty table is left in place and the update
                ' loop below does nothing for the batch.
                Dim dtDRStatus As New DataTable
                numbers = String.Empty
                For Each mobil As jalnerelds.DeliveryReportRow In DRTable.Rows
                    ' Dashes are removed and quotes doubled; numbers 555-01 and 555-02 give
                    ' "'55501','55502',".
                    numbers = numbers + "'" + mobil.number.Replace("-", "").Replace("'", "''") + "',"
                Next
                ' The closing '-1' ends the trailing comma and keeps the list non-empty when the
                ' batch has no non-delivered numbers.
                numbers = numbers + "'-1'"
                Try
                    ' The service is queried by the server-side batch id, not the local BatchId.
                    dtDRStatus = apiJalnerelWS.GetDeliveryReportWithAllStatus(batchRow.ServerBatchId, numbers)


                Catch ex As Exception
                    refreshFailed = True
                End Try

                For Each Row As DataRow In dtDRStatus.Rows
                    Try
                        ' Column 3 is passed as a date only when it parses as one; otherwise
                        ' Nothing is sent. Each row's update is caught separately so one bad row
                        ' does not stop the rest.
                        If (IsDate(Row.Item(3))) Then
                            adapterDR.UpdateStatus(Row.Item(2).ToString, Convert.ToDateTime(Row.Item(3)), batchRow.ServerBatchId, Row.Item(0).ToString)
                        Else
                            adapterDR.UpdateStatus(Row.Item(2).ToString, Nothing, batchRow.ServerBatchId, Row.Item(0).ToString)
                        End If
                    Catch ex As Exception
                        refreshFailed = True
                    End Try
                Next
            Next
        Catch ex As Exception
            refreshFailed = True
        End Try
        ' Runs outside the Try, so the report for the stored batch is reloaded even after partial
        ' failures.
        Me.DeliveryReportTableAdapter.FillByBatchId(Me.Jalnerelds.DeliveryReport, SetGetBatchid)
        ' All failures collapse into this single message rather than one message per error.
        If refreshFailed Then
            MessageBox.Show("delivery reports could not be fully refreshed", "Jalnerel.com", MessageBoxButtons.OK)
        End If

    End Sub

    Private Sub ButtonRefreshBtach_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonRefreshBtach.Click
        Dim ws As New DLLClass.JalnerelWebReferences.Service
        ' The session login held by the MDI parent is checked first; if it is no longer alive, no
        ' batches are verified.
        If Not ws.isAlive(MDIJALNEREL.SetSessionLogIN) Then
            MessageBox.Show("Session Time Out", "Jalnerel.com")
        Else
            Dim Batch As New ClassSendMessage
            Dim retour = Batch.VerifyAllUnknownBatch()
            ' Sent batches are reloaded so status changes from the verification appear in the
            ' grid.
            Me.BatchesTableAdapter.FillBySent(Me.Jalnerelds.Batches)
        End If

    End Sub
End Class
