''' <summary>
''' Windows form that lists pending batches in a grid and, for a selected row, loads related detail
''' tables keyed by the batch id in that row's first cell. A plain cell click loads the four detail
''' tables silently, while the context menu's Fill does the same loads but shows each failure.
''' Delete asks for confirmation, removes the batch, reloads the pending list and updates the main
''' window's outbox count. The chosen id is kept in a field behind a property, so later steps read
''' the value stored at selection. Right-clicking a data row selects it and opens the menu at the
''' pointer.
''' </summary>
Public Class FormOutbox
    ''' <summary>
    ''' -1 means no batch chosen yet; it changes only when a click or menu action stores a row's
    ''' first cell value.
    ''' </summary>
    Dim BatchidSelected As Integer = -1
    ''' <summary>
    ''' Typed Object so a grid cell value can be assigned directly; the setter converts it with
    ''' CInt, so a DBNull cell throws there, before any detail load starts.
    ''' </summary>
    Public Property SetGetBatchid As Object
        Get
            Return BatchidSelected
        End Get
        Set(ByVal value As Object)
            BatchidSelected = CInt(value)
        End Set
    End Property
    Private Sub FormMessagesHistory_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Only pending batches are loaded, both here and after a delete or refresh.
        Me.BatchesTableAdapter.FillByPending(Me.Jalnerelds.Batches)

    End Sub

    Private Sub DGVMessageHistory_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGVMessageHistory.CellClick


        ' The row is taken from the first selected cell, and column 0 of that row is read as the
        ' batch id.
        If Me.DGVMessageHistory.SelectedCells.Count > 0 Then
            Dim SelectedRow As DataGridViewRow = Me.DGVMessageHistory.SelectedCells(0).OwningRow
            Me.SetGetBatchid = SelectedRow.Cells(0).Value

            ' Each load has its own Try, so one failing query does not stop the others; errors are
            ' ignored here, unlike in the Fill menu handler.
            Try
                Me.BatchRcvListAdditionalNbTableAdapter.FillForAdditionalNumber(Me.Jalnerelds.BatchRcvListAdditionalNb, SelectedRow.Cells(0).Value)
            Catch ex As Exception

            End Try


            Try
                Me.BatchRcvListUploadFileTableAdapter.FillforUploadFile(Me.Jalnerelds.BatchRcvListUploadFile, SelectedRow.Cells(0).Value)
            Catch ex As Exception

            End Try

            Try

                Me.GrouptableByBatchTableAdapter.FillgourpBybatchid(Me.Jalnerelds.grouptableByBatch, SelectedRow.Cells(0).Value)
            Catch ex As Exception

            End Try
            Try

                Me.MIRERA_ContactsFullNameBybatchTableAdapter.FillcontactbyBatchID(Me.Jalnerelds.MIRERA_ContactsFullNameBybatch, SelectedRow.Cells(0).Value)
            Catch ex As Exception

            End Try


        End If



    End Sub

    Private Sub DeleteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteToolStripMenuItem.Click
        If Me.DGVMessageHistory.SelectedCells.Count > 0 Then
            Dim SelectedRow As DataGridViewRow = Me.DGVMessageHistory.SelectedCells(0).OwningRow
            Me.SetGetBatchid = SelectedRow.Cells(0).Value
            If MessageBox.Show("are you sure you want to delete this message history?", "Jalnerel.com", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then

                ' The id comes from the field set just above from the selected row, so the deleted
                ' batch is the one confirmed in the prompt.
                Me.BatchesTableAdapter.DeleteBatch(CInt(Me.SetGetBatchid))
                Me.BatchesTableAdapter.FillByPending(Me.Jalnerelds.Batches)
                ' Keeps the outbox count in the main window in step with the reloaded pending
                ' list.
                MDIJALNEREL.SetOutboxCount()
            End If
        Else
            MessageBox.Show("you should Select your Message history to delete", "Jalnerel.com", MessageBoxButtons.OK)
        End If
    End Sub

    Private Sub FillToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FillToolStripMenuItem.Click
        If Me.DGVMessageHistory.SelectedCells.Count > 0 Then
            Dim SelectedRow As DataGridViewRow = Me.DGVMessageHistory.SelectedCells(0).OwningRow
            Me.SetGetBatchid = SelectedRow.Cells(0).Value
            Try
                Me.BatchRcvListAdditionalNbTableAdapter.FillForAdditionalNumber(Me.Jalnerelds.BatchRcvListAdditionalNb, SelectedRow.Cells(0).Value)
            Catch ex As Exception
                MessageBox.Show(ex.Message, "Jalnerel.com", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try

            Try
                Me.BatchRcvListUploadFileTableAdapter.FillforUploadFile(Me.Jalnerelds.BatchRcvListUploadFile, SelectedRow.Cells(0).Value)
            Catch ex As Exception
                MessageBox.Show(ex.Message, "Jalnerel.com", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
            Try

                Me.GrouptableByBatchTableAdapter.FillgourpBybatchid(Me.Jalnerelds.grouptableByBatch, SelectedRow.Cells(0).Value)
            Catch ex As Exception
                MessageBox.Show(ex.Message, "Jalnerel.com", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
            Try

                Me.MIRERA_ContactsFullNameBybatchTableAdapter.FillcontactbyBatchID(Me.Jalnerelds.MIRERA_ContactsFullNameBybatch, SelectedRow.Cells(0).Value)
            Catch ex As Exception
                MessageBox.Show(ex.Message, "Jalnerel.com", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        Else
            MessageBox.Show("you should Select your Message history To fill", "Jalnerel.com", MessageBoxButtons.OK)


        End If

    End Sub

    Private Sub DGVMessageHistory_CellMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DGVMessageHistory.CellMouseClick
        ' Selection is cleared on every mouse button; only a right click on a data row (RowIndex
        ' of 0 or more, so not the header) selects that whole row for the menu actions.
        DGVMessageHistory.ClearSelection()
        If e.Button = Windows.Forms.MouseButtons.Right AndAlso e.RowIndex >= 0 Then
            DGVMessageHistory.Rows(e.RowIndex).Selected = True
            DGVMessageHistory.ContextMenuStrip = CMSBatchGrid
            ' The menu opens at the mouse position, in the grid's own coordinates.
            DGVMessageHistory.ContextMenuStrip.Show(DGVMessageHistory, DGVMessageHistory.PointToClient(Control.MousePosition))
            ' The menu is detached after it is shown, so the grid does not open it by itself on
            ' later right-clicks.
            DGVMessageHistory.ContextMenuStrip = Nothing
        End If

    End Sub


    Private Sub GlassButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GlassButton1.Click
        ' The pending list is reloaded only when SendAutoReturn gives 2; any other result leaves
        ' the grid unchanged.
        If MDIJALNEREL.SendAutoReturn = 2 Then
            Me.BatchesTableAdapter.FillByPending(Me.Jalnerelds.Batches)
        End If
    End Sub

    Private Sub GlassButtonRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GlassButtonRefresh.Click
        ' Reloads the pending batches on demand without touching the detail tables.
        Me.BatchesTableAdapter.FillByPending(Me.Jalnerelds.Batches)
    End Sub
End Class
