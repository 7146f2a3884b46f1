''' <summary>
''' The phone book (FormAddGroupsContacts) as the main window opens it, on a fresh database file.
''' </summary>
Public Class PhoneBookTests

    ''' <summary>
    ''' Database.Fresh returns the folder where Workbook and the export step write their files, so
    ''' those files sit beside this test's database.
    ''' </summary>
    Private ReadOnly dir As String = Database.Fresh()
    Private ReadOnly contacts As New jalnerel.jalnereldsTableAdapters.MIRERA_ContactsTableAdapter
    Private ReadOnly links As New jalnerel.jalnereldsTableAdapters.contactgroupTableAdapter

    ''' <summary>
    ''' xUnit builds a new instance of the class for each Fact, so Ui.TakeMessages runs once before
    ''' every test.
    ''' </summary>
    Public Sub New()
        Ui.TakeMessages()
    End Sub

    ''' <summary>Opens the phone book from the main window's menu.</summary>
    Private Shared Function Open() As jalnerel.FormAddGroupsContacts
        ' My.Forms hands back the default instance, so every test drives the same main window
        ' object until it is disposed.
        Dim main = jalnerel.My.MyProject.Forms.MDIJALNEREL
        main.Show()
        ' PerformClick runs the menu item's own handler. Single then throws if that handler left
        ' zero phone-book children, or more than one.
        main.GroupsContactsToolStripMenuItem.PerformClick()
        Return main.MdiChildren.OfType(Of jalnerel.FormAddGroupsContacts).Single()
    End Function

    ''' <summary>Clicks the row's first shown cell with the mouse button's messages, as the user does.</summary>
    Private Shared Sub ClickRow(ByVal grid As DataGridView, ByVal index As Integer)
        ' The first visible column is used because a hidden column has no display rectangle. With
        ' cutOverflow False the full cell rectangle comes back, in the grid's client coordinates.
        Dim cell = grid.GetCellDisplayRectangle(grid.Columns.Cast(Of DataGridViewColumn).First(Function(c) c.Visible).Index, index, False)
        ' Mouse messages carry the point in lParam, with y in the high 16 bits and x in the low. A
        ' cell at X 40, Y 22, 100 wide and 20 high gives x 90 and y 32, so (32 << 16) Or 90 =
        ' 2097242.
        Dim point As New IntPtr((cell.Y + cell.Height \ 2) << 16 Or (cell.X + cell.Width \ 2))
        ' WndProc is protected, so it is reached through reflection. The grid then handles the
        ' messages as real mouse input, doing its own hit-testing, selection and click events.
        Dim wndProc = GetType(Control).GetMethod("WndProc", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        ' &H201 and &H202 are WM_LBUTTONDOWN and WM_LBUTTONUP, so the pair makes one full click.
        ' wParam 1 (MK_LBUTTON) marks the left button as held on the down message, and 0 marks it
        ' released.
        For Each msg In {&H201, &H202}
            wndProc.Invoke(grid, {Message.Create(grid.Handle, msg, New IntPtr(If(msg = &H201, 1, 0)), point)})
        Next
    End Sub

    ''' <summary>The grid's row that shows the text.</summary>
    Private Shared Function Row(ByVal grid As DataGridView, ByVal text As String) As DataGridViewRow
        ' The match is on a cell's whole value, not a substring. Single throws unless exactly one
        ' row has such a cell, so the text passed in must be unique in the grid.
        Return grid.Rows.Cast(Of DataGridViewRow).Single(Function(r) r.Cells.Cast(Of DataGridViewCell).Any(Function(c) CStr(c.Value) = text))
    End Function

    ''' <summary>Each row's values in the columns, joined by spaces.</summary>
    Private Shared Function Values(ByVal table As DataTable, ByVal ParamArray columns As String()) As String()
        ' String.Join turns each field to text, so DBNull or empty fields add nothing between the
        ' spaces. A first name with empty birthday and PO box reads "Maya  ", with two trailing
        ' spaces.
        Return table.Rows.Cast(Of DataRow).Select(Function(r) String.Join(" ", columns.Select(Function(c) r(c)))).ToArray()
    End Function

    ''' <summary>
    ''' Columns are found by their designer Name, not their header text, and values are read raw
    ''' rather than formatted.
    ''' </summary>
    Private Shared Function Cells(ByVal grid As DataGridView, ByVal column As String) As String()
        Return grid.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(column).Value)).ToArray()
    End Function

    ''' <summary>A workbook of the import's layout: a header row, then the given lines.</summary>
    Private Function Workbook(ByVal ParamArray lines As Object()()) As String
        ' A new GUID per call keeps two workbooks in one test from overwriting each other.
        Dim file = IO.Path.Combine(dir, Guid.NewGuid().ToString("N") & ".xls")
        ' The sheet is built through Excel's COM interop, so these tests need Excel on the
        ' machine.
        Dim sheet As Microsoft.Office.Interop.Excel.Worksheet = New Microsoft.Office.Interop.Excel.Application().Workbooks.Add().Worksheets(1)
        sheet.Cells(1, 1) = "First Name"
        For r = 0 To lines.Length - 1
            For c = 0 To lines(r).Length - 1
                ' Excel cells are 1-based, hence r + 2 and c + 1. As the checks in this file use
                ' them, column 3 holds the mobile and column 4 the country code.
                sheet.Cells(r + 2, c + 1) = lines(r)(c)
            Next
        Next
        sheet.SaveAs(file)
        Return file
    End Function

    <Fact>
    Public Sub BuildingAPhoneBookByHandAndFromAWorkbook()
        ' The whole scenario runs in one Ui.Run body, so each step sees the form exactly as the
        ' previous step left it.
        Ui.Run(Sub()
                   Dim book = Open()
                   ' A group, named and renamed.
                   book.ButtonAddGroup.PerformClick()
                   book.TextBoxAddGroup.Text = "Friends"
                   book.ButtonSaveGroup.PerformClick()
                   ' The second save with the add panel still open ends with the list showing
                   ' Family. The check at 129 shows this renamed the group rather than adding a
                   ' second one.
                   book.TextBoxAddGroup.Text = "Family"
                   book.ButtonSaveGroup.PerformClick()
                   Assert.Equal("Family", book.LBAllGroup.Text)

                   ' Two contacts, the first in the group.
                   book.TabControl1.SelectedTab = book.TabPageContacts
                   book.ButtonAddnewContact.PerformClick()
                   book.TextBoxFName.Text = "Rami"
                   book.TextBoxLName.Text = "Haddad"
                   book.cbcountryname.SelectedValue = 1
                   book.TextBoxMobile.Text = "3123456"
                   book.TextBoxBirthday.Text = "01021990"
                   book.TextBoxPOBox.Text = "PO 12"
                   ' Ticking the first row of the contact's group grid links Rami to the only
                   ' group that exists.
                   book.DGVGroupsForContacts.Rows(0).Cells(0).Value = True
                   book.ButtonSaveContact.PerformClick()
                   book.ButtonAddnewContact.PerformClick()
                   book.TextBoxFName.Text = "Maya"
                   book.TextBoxLName.Text = "Khoury"
                   book.TextBoxMobile.Text = "70111222"
                   book.ButtonSaveContact.PerformClick()
                   ' Mobiles are stored as code, dash, number. Maya gets 961 too, although no
                   ' country was picked for her.
                   Assert.Equal({"961-3123456", "961-70111222"}, Cells(book.DGVAllContacts, "ContactMobileDataGridViewTextBoxColumn"))

                   ' Maya moved into the group, Rami out of it.
                   book.TabControl1.SelectedTab = book.TabPageGroups
                   ' DGVContactInGroup lists the group's members and DGVContacts the others, so
                   ' DGVContacts row 0 is Maya.
                   Assert.Equal({"Rami Haddad"}, Cells(book.DGVContactInGroup, "ContactFNameDataGridViewTextBoxColumn1"))
                   ' A real mouse click selects Maya before the single-move button, instead of the
                   ' test setting Selected.
                   ClickRow(book.DGVContacts, 0)
                   book.GlassButtonSaveOne.PerformClick()
                   Row(book.DGVContactInGroup, "Rami Haddad").Selected = True
                   book.GlassButtonRemoveOne.PerformClick()
                   Assert.Equal({"Maya Khoury"}, Cells(book.DGVContactInGroup, "ContactFNameDataGridViewTextBoxColumn1"))
                   Assert.Equal({"Rami Haddad"}, Cells(book.DGVContacts, "ContactFNameDataGridViewTextBoxColumn"))
                   ' Cancel must hide the add-group panel that ButtonAddGroup opened at the start.
                   book.ButtonCancel.PerformClick()
                   Assert.False(book.PanelAddGroup.Visible)

                   ' Maya edited after Rami was opened: her last name and her groups (none now),
                   ' none of Rami's fields; Rami deleted.
                   book.TabControl1.SelectedTab = book.TabPageContacts
                   ' Rami is opened for edit first, so the checks that follow prove the later Edit
                   ' of Maya replaces his form contents entirely.
                   book.DGVAllContacts.CurrentCell = Row(book.DGVAllContacts, "Rami").Cells(1)
                   book.ButtonEditContact.PerformClick()
                   book.TabControl1.SelectedTab = book.TabPageContacts
                   book.DGVAllContacts.CurrentCell = Row(book.DGVAllContacts, "Maya").Cells(1)
                   book.ButtonEditContact.PerformClick()
                   ' The edit form splits the stored "961-70111222" back into number and code.
                   ' Maya's group box shows ticked because she was moved into the group.
                   Assert.Equal({"Maya", "70111222", "961", "True"}, {book.TextBoxFName.Text, book.TextBoxMobile.Text, book.TextBoxcountrycallcode.Text, CStr(book.DGVGroupsForContacts.Rows(0).Cells(0).Value)})
                   book.TextBoxLName.Text = "Nassar"
                   book.DGVGroupsForContacts.Rows(0).Cells(0).Value = False
                   book.ButtonSaveContact.PerformClick()
                   book.TabControl1.SelectedTab = book.TabPageContacts
                   book.DGVAllContacts.CurrentCell = Row(book.DGVAllContacts, "Rami").Cells(1)
                   book.ButtonDeleteContact.PerformClick()
                   Assert.Equal({"Nassar"}, Cells(book.DGVAllContacts, "ContactLNameDataGridViewTextBoxColumn"))
                   ' Only Maya remains. Her birthday and PO box are empty, which gives the two
                   ' trailing spaces.
                   Assert.Equal({"Maya  "}, Values(contacts.GetData(), "ContactFName", "ContactBirthday", "ContactPOBox"))
                   ' Group 1 has no links left: Rami's went with his deletion, and Maya's was
                   ' cleared by her edit.
                   Assert.Empty(links.Getcontactgroup(1))

                   ' Two contacts from a workbook, into the group and a new one.
                   book.ButtonImport.PerformClick()
                   ' Ticking the first group row puts the imported contacts into Family.
                   ' TextBoxNewGroupAdd names a second group that the import creates.
                   book.DataGridViewGroupForExcel.Rows(0).Cells(0).Value = True
                   book.TextBoxNewGroupAdd.Text = "Imported"
                   ' Lina's mobile is given as a number and Paul's as text, with country codes 961
                   ' and 33. Lina's fifth cell is left empty and her sixth holds "Mrs".
                   AnswerFileDialog(book.ofdExcel, Workbook({"Lina", "Saab", 3555666, 961, Nothing, "Mrs"}, {"Paul", "Martin", "612345678", 33}))
                   book.GlassButton2.PerformClick()
                   Assert.Equal({"961-70111222", "961-3555666", "33-612345678"}, Cells(book.DGVAllContacts, "ContactMobileDataGridViewTextBoxColumn"))
                   Assert.Equal({"Family", "Imported"}, book.LBAllGroup.Items.Cast(Of DataRowView).Select(Function(g) CStr(g("groupname"))))
                   ' Both Family (1) and Imported (2) receive both imported contacts, which makes
                   ' two links each.
                   Assert.Equal({2, 2}, {links.Getcontactgroup(1).Count, links.Getcontactgroup(2).Count})

                   ' All three exported; the sample written.
                   Dim export = IO.Path.Combine(dir, "export.xlsx")
                   AnswerFileDialog(book.SFDExcel, export)
                   book.GlassButton1.PerformClick()
                   ' A separate Excel instance reads the export back. Row 1 is the header, so the
                   ' three contacts are rows 2 to 4, in grid order.
                   Dim sheet As Microsoft.Office.Interop.Excel.Worksheet = New Microsoft.Office.Interop.Excel.Application().Workbooks.Open(export).Worksheets(1)
                   Assert.Equal({"Maya", "Lina", "Paul"}, {CStr(sheet.Cells(2, 1).Value), CStr(sheet.Cells(3, 1).Value), CStr(sheet.Cells(4, 1).Value)})
                   ' Column 2 holds the last name, 3 the mobile without its code, 4 the code, and
                   ' 6 the workbook's sixth value.
                   Assert.Equal({"Nassar", "3555666", "33", "Mrs"}, {CStr(sheet.Cells(2, 2).Value), CStr(sheet.Cells(3, 3).Value), CStr(sheet.Cells(4, 4).Value), CStr(sheet.Cells(3, 6).Value)})
                   ' No message box appeared anywhere in the scenario.
                   Assert.Empty(Ui.Messages)
                   Dim sample = Application.StartupPath & "\SampleContacts.xls"
                   ' The file is deleted first so that Exists proves the sample button wrote it.
                   IO.File.Delete(sample)
                   book.GlassButtonViewSample.PerformClick()
                   Assert.True(IO.File.Exists(sample))
                   book.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub AnEmptyGroupNameMissingNamesABadNumberAndARepeatedNumberAreRefused()
        Ui.Run(Sub()
                   Dim book = Open()
                   book.ButtonAddGroup.PerformClick()
                   book.ButtonSaveGroup.PerformClick()
                   book.TabControl1.SelectedTab = book.TabPageContacts
                   book.ButtonAddnewContact.PerformClick()
                   book.TextBoxMobile.Text = "3123456"
                   ' With both names empty the save is refused, even though the number is valid.
                   book.ButtonSaveContact.PerformClick()
                   book.TextBoxFName.Text = "Rami"
                   book.TextBoxLName.Text = "Haddad"
                   ' "4123456" is refused as invalid. The next save, with "03123456", succeeds.
                   book.TextBoxMobile.Text = "4123456"
                   book.ButtonSaveContact.PerformClick()
                   book.TextBoxMobile.Text = "03123456"
                   book.ButtonSaveContact.PerformClick()
                   book.TextBoxFName.Text = "Maya"
                   book.TextBoxLName.Text = "Khoury"
                   ' Maya's "3123456" is refused as a repeat of Rami's "03123456", so the leading
                   ' zero does not make a different number.
                   book.TextBoxMobile.Text = "3123456"
                   book.ButtonSaveContact.PerformClick()
                   ' One message appears per refused step, in order. The successful save adds
                   ' none.
                   Assert.Equal({"Group Name is Empty", "First name and Last Name are Required Information", "Invalid Mobile Number", "Mobile Number already exist in your phone book"}, Ui.Messages)
                   Assert.Empty(book.Jalnerelds.grouptable)
                   Assert.Equal({"Rami"}, Cells(book.DGVAllContacts, "ContactFNameDataGridViewTextBoxColumn2"))
                   book.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub DeletingRowsThatHaveServerIdsLogsThemForTheNextSync()
        Dim groups As New jalnerel.jalnereldsTableAdapters.grouptableTableAdapter
        ' Family gets id 1 and server id 601. Local (2) and Empty (3) have no server id.
        groups.InsertWithServerId("Family", 601)
        groups.Addgroup("Local")
        groups.Addgroup("Empty")
        ' Rami becomes contact 1 with server id 501, and Maya contact 2 with 502.
        contacts.InsertwithServerId("Rami", "", "Haddad", "", "", "", "", 0, "", "961-3123456", "", "", "", "", "", 1, Nothing, 501)
        contacts.InsertwithServerId("Maya", "", "Khoury", "", "", "", "", 0, "", "961-70111222", "", "", "", "", "", 1, Nothing, 502)
        Dim serverLinks As New jalnerel.jalnereldsTableAdapters.contactgroup1TableAdapter
        ' Rows 1 and 4 are Rami's links, with server link ids 701 and 703. Row 2 is Maya's in
        ' Family (702). Row 3, Maya's in Local, has no server link id and so must never be logged.
        serverLinks.Insert(1, 1, 701, 501, 601)
        serverLinks.Insert(2, 1, 702, 502, 601)
        serverLinks.Insert(2, 2, 0, 502, 0)
        serverLinks.Insert(1, 2, 703, 501, 0)
        Ui.Run(Sub()
                   Dim book = Open()
                   ' Each of Rami's links is logged, whichever group is selected, an empty one too.
                   book.LBAllGroup.SelectedValue = 3
                   book.TabControl1.SelectedTab = book.TabPageContacts
                   book.DGVAllContacts.CurrentCell = Row(book.DGVAllContacts, "Rami").Cells(1)
                   book.ButtonDeleteContact.PerformClick()
                   book.TabControl1.SelectedTab = book.TabPageGroups
                   ' Each pass deletes whichever group is now first, so three passes remove all
                   ' three.
                   For i = 1 To 3
                       book.LBAllGroup.SelectedIndex = 0
                       book.ButtonDelete.PerformClick()
                   Next
                   Assert.Empty(book.LBAllGroup.Items)
                   ' A name saved now is a new group.
                   book.TextBoxAddGroup.Text = "New"
                   book.ButtonSaveGroup.PerformClick()
                   Assert.Equal({"New"}, book.LBAllGroup.Items.Cast(Of DataRowView).Select(Function(g) CStr(g("groupname"))))
                   book.Close()
               End Sub)
        ' The logs are read after the form closed. Only Rami (501) is logged as a contact, because
        ' Maya was never deleted.
        Assert.Equal({"1 501"}, Values(New jalnerel.jalnereldsTableAdapters.DeletedcontactTableAdapter().GetData(), "Deletecontactid", "Serverid"))
        ' Only Family had a server id, so the deletes of Local and Empty are not logged.
        Assert.Equal({"1 601"}, Values(New jalnerel.jalnereldsTableAdapters.DeletedGroupTableAdapter().GetData(), "DeleteGroupid", "Serverid"))
        ' Rami's deletion logs his links 701 and 703 (local rows 1 and 4). Deleting Family then
        ' logs Maya's remaining link 702 (row 2).
        Assert.Equal({"701 1", "703 4", "702 2"}, Values(New jalnerel.jalnereldsTableAdapters.DeletedContactGroupTableAdapter().GetData(), "ServerContactGroupID", "ContactGroup"))
        ' Deleting every group leaves Maya's contact row in place.
        Assert.Equal({"Maya"}, Values(contacts.GetData(), "ContactFName"))
    End Sub

    <Fact>
    Public Sub AnImportReportsBadRepeatedAndIncompleteLinesAndAddsTheRest()
        ' Rami already holds 961-3123456, so the workbook line with "03123456" is a repeat of his
        ' number.
        contacts.InsertContact("Rami", "", "Haddad", Nothing, "", "", "", "", 0, "", "961-3123456", "", "", "", "", "", 1, -1, -1, False)
        Ui.Run(Sub()
                   Dim book = Open()
                   book.TabControl1.SelectedTab = book.TabPageContacts
                   book.ButtonImport.PerformClick()
                   book.TextBoxNewGroupAdd.Text = "First"
                   ' The data lines become rows 2 to 6. Row 3 has an invalid number, row 4 repeats
                   ' Rami, row 5 has no last name, and row 6 uses code 999.
                   AnswerFileDialog(book.ofdExcel, Workbook({"Lina", "Saab", "03555666"}, {"Bad", "Number", 4555666, 961}, {"Again", "Rami", "03123456"}, {"No", Nothing, 3777888}, {"Far", "Away", 5551234, 999}))
                   book.GlassButton2.PerformClick()
                   ' The messages must match character for character, including the trailing dash
                   ' and comma. Rows 3 and 6 are errors, row 4 a repeat and row 5 incomplete.
                   Assert.Equal({"Error on line(s)3-6-", "Number already exist: 961-03123456,", "Required Informations are missing in line(s) 5 "}, Ui.Messages)
                   ' Only Lina was added, stored with 961 and without her leading zero.
                   Assert.Equal({"961-3123456", "961-3555666"}, Cells(book.DGVAllContacts, "ContactMobileDataGridViewTextBoxColumn"))
                   ' A second import, into no group: the first one's group is not chosen again.
                   book.ButtonImport.PerformClick()
                   AnswerFileDialog(book.ofdExcel, Workbook({"Omar", "Aziz", 3999000}))
                   book.GlassButton2.PerformClick()
                   ' Group 1 (First) keeps only Lina's link after the second import.
                   Assert.Single(links.Getcontactgroup(1))
                   book.Close()
               End Sub)
    End Sub

End Class
