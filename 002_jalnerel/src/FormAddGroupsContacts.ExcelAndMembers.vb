' Runs the contact and group screens' Excel and database work: deleting a contact, importing
' contacts from a worksheet into the groups in ListOfGroupForExcel, exporting every contact to a
' new workbook, writing a blank sample template, and moving contacts into or out of the group in
' SetGroupid. Import, export and the sample all use one 13-column layout, with First Name, Last
' Name and Contact Mobile in columns 1 to 3 and Country Code in column 4. Each of the four move
' buttons calls CreateGroup first, so SetGroupid holds a real id before any contactgroup row is
' written or deleted. After each change the affected grids are refilled from the table adapters.
Imports System.Data.OleDb
Imports System.IO
Imports jalnerel.jalnerelds

Partial Public Class FormAddGroupsContacts
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The delete runs in a fixed order: copy the group links to the deleted-links table, delete
    ''' the links, record the contact in the deleted-contacts table, delete the contact, then reload
    ''' the grid. Any exception stops the chain at that step and only shows its message, so steps
    ''' already done stay done.
    ''' </summary>
    Private Sub ButtonDeleteContact_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDeleteContact.Click
        Try
            If DGVAllContacts.SelectedCells Is Nothing OrElse DGVAllContacts.SelectedCells.Count = 0 Then
                MessageBox.Show("No contact Select for Edit", "Jalnerel.com")
                Exit Sub
            End If
            Dim rowindex As Integer
            rowindex = DGVAllContacts.SelectedCells(0).RowIndex
            ' The contact id comes from column 0 of the row that holds the first selected cell,
            ' even if several cells are selected.
            Me.SetContactid = DGVAllContacts.Rows(rowindex).Cells(0).Value
            Dim ctr As New jalnereldsTableAdapters.contactgroupTableAdapter
            Dim DelCon As New jalnereldsTableAdapters.DeletedContactGroupTableAdapter
            Dim Delcont As New jalnereldsTableAdapters.DeletedcontactTableAdapter
            Dim ds_ctr As New jalnerelds.contactgroupDataTable


            ' Links are copied to the deleted-links table before Deletecontactgroup runs, because
            ' after that call the rows holding servercontactgroupid are gone.
            ds_ctr = ctr.GetDataBycontactIdwithServerID(Me.SetContactid)
            For Each rowCont As jalnerelds.contactgroupRow In ds_ctr.Rows
                DelCon.InsertQuery(rowCont("servercontactgroupid"), rowCont.idcontactgroup)
            Next
            ctr.Deletecontactgroup(SetContactid)

            Dim Contact_adp As New jalnereldsTableAdapters.MIRERA_ContactsTableAdapter
            Dim Contact_adp_Tmp As New jalnereldsTableAdapters.MIRERA_ContactsTableAdapter
            Dim ds_contact_adp_tmp As String
            ' Reads serverid from the first row the query returns. If no row comes back, the
            ' indexing throws and the catch shows the message before the contact is deleted.
            ds_contact_adp_tmp = Contact_adp_Tmp.GetDataBycontactidWithServerID(SetContactid)(0)("serverid")
            ' Only a contact with a server id above zero is written to the deleted-contacts table.
            ' The local delete on the next lines happens either way.
            If ds_contact_adp_tmp > 0 Then
                Delcont.InsertQuery(Me.SetContactid, CInt(ds_contact_adp_tmp))
            End If
            Contact_adp.DeleteById(Me.SetContactid)

            Dim ds_all_contact As New jalnerelds.MIRERA_ContactsDataTable
            Me.MIRERA_ContactsTableAdapter.Fill(ds_all_contact)

            ' DataSource is cleared before the new table is assigned so the grid rebinds to the
            ' fresh data.
            Me.DGVAllContacts.DataSource = Nothing
            Me.DGVAllContacts.DataSource = ds_all_contact
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Jalnerel.com")
        End Try
    End Sub
    ''' <summary>
    ''' Has the same signature as SavefromExcel, so ofdExcel_FileOk can pass the file name through
    ''' Invoke.
    ''' </summary>
    Delegate Sub del1(ByVal FileName As String)

    Private Sub ButtonImport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonImport.Click
        ' Shows Panel6 and loads grouptable into the dataset. This handler does not open the file
        ' dialog.
        Me.Panel6.Visible = True
        Me.GrouptableTableAdapter.Fill(Me.Jalnerelds.grouptable)
    End Sub
    Private Sub ofdExcel_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ofdExcel.FileOk
        Dim dd As New del1(AddressOf SavefromExcel)
        ' Invoke runs SavefromExcel on the form's own thread and waits for it. The import
        ' therefore finishes while the FileOk event is still being handled.
        Me.Invoke(dd, New Object() {Me.ofdExcel.FileName})

    End Sub
    Private Sub SavefromExcel(ByVal FileName As String)
        ' Reads the path from ofdExcel.FileName, which is the same value the FileOk handler passes
        ' in as FileName.
        Me.SetGetExcelFileName = Me.ofdExcel.FileName
        Dim cInstance As New DLLClass.mrFunctions
        Dim xlApp As Excel.Application
        Dim xlWorkBookAddress As Excel.Workbook
        Dim xlWorkSheet4 As Excel.Worksheet
        Dim xlWorkSheets As Excel.Sheets
        Dim xlRange As Excel.Range
        xlApp = New Excel.ApplicationClass
        ' Opens the chosen workbook read-only, so the import never writes back to the source file.
        xlWorkBookAddress = xlApp.Workbooks.Open(Me.ofdExcel.FileName, 0, True, 5, "", "", True, Excel.XlPlatform.xlWindows, "\t", False, False, 0, True)
        xlWorkSheets = xlWorkBookAddress.Worksheets
        xlWorkSheet4 = xlWorkSheets(1)
        ' Takes columns A to M of the first sheet. Range.Value gives a 1-based two-dimensional
        ' array, so arr(row, column) matches the sheet's row and column numbers.
        xlRange = xlWorkSheet4.Range("A1", "M" & xlWorkSheet4.UsedRange.Rows.Count)
        Dim arr As Array = xlRange.Cells.Value
        Dim y As Integer = 0
        Dim newContact As New mirera_contact
        Dim errorline As String = String.Empty
        Dim linesupplied As String = String.Empty
        Dim linerexist As String = String.Empty
        Dim checkmobile As String
        Dim strcco As String
        Dim coun As mirera_country
        Dim i As Integer, icco As Object

        ' Starts at 2 to skip the header row. Because arr is 1-based, y is the spreadsheet row
        ' number shown to the user in the messages.
        For y = 2 To xlWorkSheet4.UsedRange.Rows.Count
            Try
                ' First name, last name and mobile (columns 1 to 3) are required. A row missing
                ' any of them is listed in linesupplied and skipped without error.
                If arr.GetValue(y, 1) = Nothing Or arr.GetValue(y, 2) = Nothing Or arr.GetValue(y, 3) = Nothing Then
                    linesupplied = linesupplied & " " & y & " "
                    Continue For
                End If
                ' An empty country code cell defaults to "961".
                If arr.GetValue(y, 4) = Nothing Then
                    strcco = "961"
                Else
                    strcco = arr.GetValue(y, 4)
                End If
                icco = arr.GetValue(y, 4)

                Dim msg As String = cInstance.NumberIsValid(strcco, arr.GetValue(y, 3))
                Dim ope As String = cInstance.GetOperator(strcco, arr.GetValue(y, 3))
                ' Either check returning "-1" rejects the row. Its number is appended to errorline
                ' followed by "-", so rows 4 and 7 give "4-7-".
                If msg = "-1" Then
                    errorline = errorline & y & "-"
                    Continue For
                ElseIf ope = "-1" Then
                    errorline = errorline & y & "-"
                    Continue For
                Else
                    checkmobile = arr.GetValue(y, 6)
                    coun = New mirera_country
                    Dim res As jalnerelds.countrytableRow
                    ' If the calling code matches no country, taking row 0 of the empty result
                    ' throws, and the catch records the row in errorline.
                    res = coun.GetByCallingCode(strcco)(0)
                    Dim newCountry As New mirera_country
                    Dim newContactGroup As New mirera_contactgroup
                    Dim idcon As Object = newCountry.GetByCallingCode(strcco)(0).idcountry
                    ' Numbers are stored and matched as "code-number", with the number as
                    ' NumberIsValid cleaned it. Code "961" and cell "03123456" give
                    ' "961-3123456". A match adds the number to linerexist and inserts nothing.
                    If newContact.GetDataExistmobileNumber(strcco & "-" & msg) = False Then
                        ' Cells are passed in column order 1, 5, 2, 6 (held in checkmobile), 13,
                        ' 12, then the combined mobile, 10, 9, 7, 8, 11 and the country id. A
                        ' blank middle name becomes "".
                        newContact.insertcontact(arr.GetValue(y, 1), _
                                                             IIf((arr.GetValue(y, 5) = Nothing), "", arr.GetValue(y, 5)), _
                                                             arr.GetValue(y, 2), _
                                                             Nothing, _
                                                             checkmobile, _
                                                             "", "", arr.GetValue(y, 13), _
                                                             -1, _
                                                             arr.GetValue(y, 12), _
                                                             strcco & "-" & msg, _
                                                             arr.GetValue(y, 10), _
                                                             arr.GetValue(y, 9), _
                                                             arr.GetValue(y, 7), _
                                                             arr.GetValue(y, 8), _
                                                             arr.GetValue(y, 11), _
                                                             idcon, _
                                                             -1, _
                                                             -1, _
                                                             False)
                        ' The new contact's id is taken as getMaxId right after the insert. The
                        ' contact is already saved here, so an exception in this loop leaves it
                        ' without group links, and its row is listed with the rejected ones.
                        For i = 0 To (Me.ListOfGroupForExcel.Count - 1)
                            newContactGroup.insertcontactgroup(newContact.getMaxId, Me.ListOfGroupForExcel(i))
                        Next
                    Else
                        ' The duplicate list shows the number as typed in column 3, trimmed,
                        ' rather than the cleaned form used for the match, with each entry
                        ' followed by a comma.
                        linerexist = linerexist & strcco & "-" & arr.GetValue(y, 3).ToString.Trim & ","
                    End If
                End If
            Catch ex As Exception
                errorline = errorline & y & "-"
            End Try

        Next y

        ' Errors, duplicates and missing fields are reported in three separate message boxes, each
        ' shown only when its list is non-empty.
        If errorline.Length > 0 Then
            MessageBox.Show("Error on line(s)" & errorline)
        End If
        If linerexist.Length > 0 Then
            MessageBox.Show("Number already exist: " & linerexist, "Jalnerel.com")
        End If

        If linesupplied.Length > 0 Then
            MessageBox.Show("Required Informations are missing in line(s)" & linesupplied, "Jalnerel.com")
        End If
        ' Quits the Excel instance started for this import, then reloads all contacts into
        ' DGVAllContacts so the new rows appear.
        xlApp.Application.Quit()
        Dim ds As New jalnerelds.MIRERA_ContactsDataTable
        MIRERA_ContactsTableAdapter.Fill(ds)
        Me.DGVAllContacts.DataSource = Nothing
        Me.DGVAllContacts.DataSource = ds
    End Sub

    Private Sub GlassButton1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GlassButton1.Click
        ' The first filter entry accepts both .xls and .xlsx. Choosing a file raises
        ' SFDExcel_FileOk, which writes the export.
        Me.SFDExcel.Filter = "Excel File (*.xls;*.xlsx)|*.xls;*.xlsx|(*.xlsx)|*.xlsx"
        Me.SFDExcel.ShowDialog()
    End Sub
    ''' <summary>
    ''' Builds a workbook in a hidden Excel instance. Row 1 holds the same headers as the sample
    ''' file, and each Contact_Country row is written from row 2 down. DBNull fields leave their
    ''' cells empty.
    ''' </summary>
    Private Sub SFDExcel_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles SFDExcel.FileOk
        Dim appexcel As Excel.Application
        appexcel = New Excel.ApplicationClass
        appexcel.Visible = False
        ' With alerts off, Excel shows no prompts during the save at the end.
        appexcel.DisplayAlerts = False

        Dim xlWorkBooks As Excel.Workbooks
        xlWorkBooks = appexcel.Workbooks
        Dim xlworkbook As Excel.Workbook
        xlworkbook = xlWorkBooks.Add
        Dim xlworksheet As Excel.Worksheet
        Dim xlworksheets As Excel.Sheets
        xlworksheets = xlworkbook.Worksheets
        xlworksheet = xlworksheets(1)
        xlworksheet.Name = "First Sheet"
        Dim xlrange As Excel.Range
        xlrange = xlworksheet.Cells
        xlrange(1, 1) = "First Name"
        xlrange(1, 2) = "Last Name"
        xlrange(1, 4) = "Country Code"
        xlrange(1, 3) = "Contact Mobile"
        xlrange(1, 5) = "Middle Name"
        xlrange(1, 6) = "Title"
        xlrange(1, 13) = "Departement"
        xlrange(1, 7) = "Area"
        xlrange(1, 8) = "City"
        xlrange(1, 9) = "Email"
        xlrange(1, 10) = "Fax"
        xlrange(1, 11) = "PObox"
        xlrange(1, 12) = "Phone"
        Dim i As Integer = 2
        Dim ma As New jalnereldsTableAdapters.Contact_CountryTableAdapter
        Dim DSC As New jalnerelds.Contact_CountryDataTable
        DSC = ma.GetData
        For Each obj As jalnerelds.Contact_CountryRow In DSC.Rows
            xlrange(i, 1) = obj.ContactFName
            xlrange(i, 2) = obj.ContactLName
            If obj("ContactMiddleName") IsNot DBNull.Value Then
                xlrange(i, 5) = obj.ContactMiddleName
            End If
            If obj("countrycallingcode") IsNot DBNull.Value Then
                xlrange(i, 4) = obj("countrycallingcode")
            End If
            If obj("ContactMobile") IsNot DBNull.Value Then
                ' Cuts the stored "code-number" mobile back to the bare number by skipping the
                ' code and the hyphen. With code "961", "961-3123456".Substring(4) gives
                ' "3123456", which the import can read back in.
                xlrange(i, 3) = obj("ContactMobile").ToString.Substring(obj("countrycallingcode").ToString.Length + 1)
            End If
            If obj("ContactTitle") IsNot DBNull.Value Then
                xlrange(i, 6) = obj.ContactTitle
            End If
            If obj("CantactDepartment") IsNot DBNull.Value Then
                xlrange(i, 13) = obj.CantactDepartment
            End If
            If obj("ContactArea") IsNot DBNull.Value Then
                xlrange(i, 7) = obj.ContactArea
            End If
            If obj("ContactCity") IsNot DBNull.Value Then
                xlrange(i, 8) = obj.ContactCity
            End If
            If obj("ContactEmail") IsNot DBNull.Value Then
                xlrange(i, 9) = obj.ContactEmail
            End If
            If obj("ContactFax") IsNot DBNull.Value Then
                xlrange(i, 10) = obj.ContactFax
            End If
            If obj("ContactPOBox") IsNot DBNull.Value Then
                xlrange(i, 11) = obj.ContactPOBox
            End If
            If obj("ContactPhone") IsNot DBNull.Value Then
                xlrange(i, 12) = obj.ContactPhone
            End If
            i = i + 1
        Next
        ' Saves to the path the user picked in SFDExcel, then quits the Excel instance.
        xlworksheet.SaveAs(Me.SFDExcel.FileName)
        appexcel.Quit()
    End Sub

    ''' <summary>
    ''' Deleting a row in the member grid removes that contact's link to the current group in the
    ''' database. It then refills both "not in group" lists for the group selected in LBAllGroup.
    ''' When no group exists yet (SetGroupid is -1), nothing is written, but the grid still drops
    ''' the row because e.Cancel is left unset.
    ''' </summary>
    Private Sub DGVContactInGroup_UserDeletingRow(ByVal sender As Object, _
    ByVal e As System.Windows.Forms.DataGridViewRowCancelEventArgs) _
    Handles DGVContactInGroup.UserDeletingRow
        Dim ctr As New jalnereldsTableAdapters.contactgroupTableAdapter
        If Not (Me.SetGroupid = -1) Then
            ctr.DeleteQuery(e.Row.Cells(0).Value, Me.SetGroupid)
            Me.MIRERA_ContactsTableAdapter.FillByNotInGroup(Me.Jalnerelds.MIRERA_Contacts, Me.LBAllGroup.SelectedValue)
            Me.MIRERA_ContactsFullNameTableAdapter.FillByNotInGroup(Me.Jalnerelds2.MIRERA_ContactsFullName, Me.LBAllGroup.SelectedValue)
        End If
    End Sub
    ''' <summary>
    ''' Clicking a cell selects its whole row so the remove buttons find it in SelectedRows. Clicks
    ''' on the header row give RowIndex -1, and the exception they raise is ignored.
    ''' </summary>
    Private Sub DGVContactInGroup_CellMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DGVContactInGroup.CellMouseClick
        Try
            Me.DGVContactInGroup.ClearSelection()
            DGVContactInGroup.Rows(e.RowIndex).Selected = True
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' The template is created only if SampleContacts.xls is missing from the startup folder. It is
    ''' then opened in Excel with the /r switch, which opens it read-only.
    ''' </summary>
    Private Sub GlassButtonViewSample_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GlassButtonViewSample.Click
        Try
            If File.Exists(Application.StartupPath & "\SampleContacts.xls") = False Then
                Dim a As Integer = CreateSimpleFile()
                If a = 0 Then
                    MessageBox.Show("Sample File Does not Exist", "Jalnerel.com") : Exit Sub
                End If
            End If
            System.Diagnostics.Process.Start("Excel.exe", "/r """ & Application.StartupPath & "\SampleContacts.xls""")
        Catch ex As Exception
            MessageBox.Show("Error on loading Sample File please try again", "Jalnerel.com") : Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' Returns 1 after the header-only template is saved, and 0 if any step throws. The caller
    ''' treats 0 as "no sample file".
    ''' </summary>
    Public Function CreateSimpleFile() As Integer
        Try
            Dim appexcel As Excel.Application
            appexcel = New Excel.ApplicationClass
            appexcel.Visible = False
            appexcel.DisplayAlerts = False

            Dim xlWorkBooks As Excel.Workbooks
            xlWorkBooks = appexcel.Workbooks
            Dim xlworkbook As Excel.Workbook
            xlworkbook = xlWorkBooks.Add
            Dim xlworksheet As Excel.Worksheet
            Dim xlworksheets As Excel.Sheets
            xlworksheets = xlworkbook.Worksheets
            xlworksheet = xlworksheets(1)
            xlworksheet.Name = "First Sheet"
            Dim xlrange As Excel.Range
            xlrange = xlworksheet.Cells
            xlrange(1, 1) = "First Name"
            xlrange(1, 2) = "Last Name"
            xlrange(1, 4) = "Country Code"
            xlrange(1, 3) = "Contact Mobile"
            xlrange(1, 5) = "Middle Name"
            xlrange(1, 6) = "Title"
            xlrange(1, 13) = "Departement"
            xlrange(1, 7) = "Area"
            xlrange(1, 8) = "City"
            xlrange(1, 9) = "Email"
            xlrange(1, 10) = "Fax"
            xlrange(1, 11) = "PObox"
            xlrange(1, 12) = "Phone"

            xlworksheet.SaveAs(Application.StartupPath & "\SampleContacts.xls")
            appexcel.Quit()
            Return 1
        Catch ex As Exception
            Return 0
        End Try
    End Function

    ''' <summary>
    ''' Links every row of DGVContacts to the current group, creating the group first if needed,
    ''' then refreshes the grids.
    ''' </summary>
    Private Sub GlassButtonSaveAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GlassButtonSaveAll.Click
        If Me.CreateGroup = -1 Then Exit Sub 'Error
        Dim adp As New mirera_group
        Dim adpctrg As New mirera_contactgroup
        Dim row As DataGridViewRow
        For Each row In Me.DGVContacts.Rows
            adpctrg.insertcontactgroup(row.Cells(0).Value, Me.SetGroupid)
        Next
        Call RefillGrid()
    End Sub

    ''' <summary>
    ''' Deletes the group link for every row currently shown in DGVContactInGroup.
    ''' </summary>
    Private Sub GlassButtonRemoveAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GlassButtonRemoveAll.Click
        If Me.CreateGroup = -1 Then Exit Sub 'Error
        Dim ctr As New jalnereldsTableAdapters.contactgroupTableAdapter
        Dim row As DataGridViewRow
        For Each row In Me.DGVContactInGroup.Rows
            ctr.DeleteQuery(row.Cells(0).Value, Me.SetGroupid)
        Next
        Call RefillGrid()
    End Sub

    ''' <summary>
    ''' Stops with a message when no row is selected, so an empty selection never reaches the insert
    ''' loop.
    ''' </summary>
    Private Sub GlassButtonSaveOne_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GlassButtonSaveOne.Click
        If Me.CreateGroup = -1 Then Exit Sub 'Error
        If DGVContacts.SelectedRows.Count <= 0 Then
            MessageBox.Show("Please Select a Contact", "Jalnerel.com") : Exit Sub
        End If
        Dim adpctrg As New mirera_contactgroup
        Dim row As DataGridViewRow
        For Each row In Me.DGVContacts.SelectedRows
            adpctrg.insertcontactgroup(row.Cells(0).Value, Me.SetGroupid)
        Next
        Call RefillGrid()
    End Sub

    ''' <summary>
    ''' Removes only the selected member rows. An empty selection just refreshes the grids.
    ''' </summary>
    Private Sub GlassButtonRemoveOne_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GlassButtonRemoveOne.Click
        If Me.CreateGroup = -1 Then Exit Sub 'Error
        Dim ctr As New jalnereldsTableAdapters.contactgroupTableAdapter
        Dim row As DataGridViewRow
        For Each row In Me.DGVContactInGroup.SelectedRows
            ctr.DeleteQuery(row.Cells(0).Value, Me.SetGroupid)
        Next
        Call RefillGrid()
    End Sub

    ''' <summary>
    ''' Returns -1 only when a new group is needed and the name box is exactly empty. Otherwise it
    ''' returns 0, whether the group already existed or was just added. A new group's id is taken as
    ''' getMaxId right after addgroup and kept in SetGroupid, so later clicks reuse it instead of
    ''' creating another group.
    ''' </summary>
    Private Function CreateGroup() As Integer
        Dim gr As New mirera_group
        Dim iGroupId As Integer
        If Me.SetGroupid = -1 Then
            If Me.TextBoxAddGroup.Text = String.Empty Then
                MessageBox.Show("Can't create group with empty name", "Jalnerel.com") : Return -1
            End If
            gr.addgroup(Me.TextBoxAddGroup.Text)
            iGroupId = gr.getMaxId
            Me.SetGroupid = iGroupId
        End If
        Return 0
    End Function


    ''' <summary>
    ''' Selects the clicked row in DGVContacts so GlassButtonSaveOne finds it in SelectedRows.
    ''' Header clicks with RowIndex -1 throw, and the exception is ignored.
    ''' </summary>
    Private Sub DGVContacts_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DGVContacts.CellMouseClick
        Try
            Dim dg As DataGridView = CType(sender, DataGridView)
            dg.Rows(e.RowIndex).Selected = True
        Catch ex As Exception
        End Try
    End Sub
End Class
