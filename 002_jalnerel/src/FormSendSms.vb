''' <summary>
''' Builds an SMS batch from a message body and recipients taken from group members, ungrouped
''' contacts, an imported Excel sheet and hand-typed numbers, then stores it. Groups and their
''' members load on a pool thread, and each tree update is marshalled back with Me.Invoke. Every
''' recipient key has the form "code-number", so InsertBatches and GetreceiverCount can drop
''' duplicates across all four sources with a "(key)" string index. The Latin/Unicode radio buttons
''' pick which DLLClass.MessageLenght routines measure the text, set the typing limits and choose
''' the encoding code stored with the message. ButtonSend_Click stores the message, counts the
''' receivers, inserts the batch and its receivers, then calls ResetMe.
''' </summary>
Public Class FormSendSms


    ''' <summary>
    ''' Refreshed in Load and ResetMe, and its current UTC offset preselects the cbGMT entry.
    ''' </summary>
    Public STimeZone As TimeZone
    ''' <summary>
    ''' Holds the time the batch should go out. It is written only through SetGetTimetoSend, which
    ''' falls back to Date.Now for any value that is not a date.
    ''' </summary>
    Private timeToSend As DateTime


#Region "Set Get Properities"

    Private isparentnode As Boolean = False ' for treeview of group node default is false and meand child node
    ''' <summary>
    ''' Does the same job for TVContact as isparentnode does for TVGroups. It is set by a child's
    ''' AfterCheck and cleared by a mouse click on the tree.
    ''' </summary>
    Private isparentContactNode As Boolean = False
    Private isWorkContactNode As Boolean = False
    Private ExcelFileName As String = String.Empty
    ''' <summary>
    ''' -1 means the body has not been stored yet, so Send and Save insert a new message. Any other
    ''' value is the id of a stored message to reuse or update. Both handlers put it back to -1 when
    ''' they finish.
    ''' </summary>
    Private messageID As Integer = -1 ' true if message alreay exist ane editing mode
    Private Isloading As Boolean = False
    Private excelfile As Excel.Application
    ''' <summary>
    ''' Signature of ClassSynchronize.setgroup, so that it can be started with BeginInvoke in
    ''' setgroups.
    ''' </summary>
    Private Delegate Sub del()

    Public Shared allnumber As String = Nothing

    Public Property SetGetMessageID()
        Get
            Return Me.messageID
        End Get
        Set(ByVal value)
            Me.messageID = value
        End Set
    End Property
    Public Property SetGetExcelFileName()
        Get
            Return Me.ExcelFileName
        End Get
        Set(ByVal value)
            Me.ExcelFileName = value
        End Set
    End Property
    ''' <summary>
    ''' IsDate screens the value. A string such as "abc" stores Date.Now instead of throwing.
    ''' </summary>
    Public Property SetGetTimetoSend()
        Get
            Return Me.timeToSend
        End Get
        Set(ByVal value)

            If IsDate(value) = True Then
                Me.timeToSend = value
            Else
                Me.timeToSend = Date.Now
            End If
        End Set
    End Property
    Public Property SetTextMessage()
        Get
            Return Me.TextBoxMessegeBody.Text
        End Get
        Set(ByVal value)
            Me.TextBoxMessegeBody.Text = value

        End Set
    End Property
#End Region

    ''' <summary>
    ''' Fills the two lookup tables before the combo boxes are set, because cbGMT.SelectedValue can
    ''' only match a row that is already loaded.
    ''' </summary>
    Private Sub FormSendSms_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.CountrytableTableAdapter.Fill(Me.Jalnerelds.countrytable)
        Me.Dbo_MIRERA_DefCountryGMTTableAdapter.FillByGmt(Me.Jalnerelds1.dbo_MIRERA_DefCountryGMT)

        STimeZone = System.TimeZone.CurrentTimeZone
        ' Selects the cbGMT row whose value equals the local offset in hours. For example, UTC+2
        ' gives 2D and UTC-3:30 gives -3.5D.
        Me.cbGMT.SelectedValue = CDec(STimeZone.GetUtcOffset(Now).TotalHours)
        Me.dtptosend.Value = Now
        ' The minute and hour are used as indexes, so cbminute must list 0 to 59 and cbhour 0 to
        ' 23, in order. ButtonSend_Click reads the indexes back as the minute and hour.
        Dim currentminute As Integer = Date.Now.Minute
        Me.cbminute.SelectedIndex = currentminute
        Dim currenthour As Integer = Date.Now.Hour
        Me.cbhour.SelectedIndex = currenthour
        ' setgroups returns at once and the group tree fills in later, while SetContact and
        ' SetSenderId run on the UI thread straight away.
        setgroups()
        SetContact()
        SetSenderId()
    End Sub

    ''' <summary>
    ''' When MDIJALNEREL.GETSETUserStatus is False, the combo is disabled and left empty, and
    ''' ButtonSend_Click then uses its own default sender id.
    ''' </summary>
    Public Sub SetSenderId()
        If (MDIJALNEREL.GETSETUserStatus = False) Then

            ComboBox1.Enabled = False
            Exit Sub
        End If
        Dim senderid() As String = MDIJALNEREL.setsenderid
        For icoun As Integer = 0 To (senderid.Length - 1)
            ComboBox1.Items.Add(senderid(icoun))
        Next
    End Sub


    ''' <summary>
    ''' Completion callback of BeginInvoke in setgroups. It runs on the pool thread once setgroup
    ''' has raised all of its events.
    ''' </summary>
    Private Sub GroupsLoaded(ByVal ia As IAsyncResult)
        Me.Isloading = False

    End Sub

    ''' <summary>
    ''' Clears the group tree and then fills it from ClassSynchronize events. Handlers are attached
    ''' before BeginInvoke, so no event raised by setgroup is missed.
    ''' </summary>
    Public Sub setgroups()
        Isloading = True
        Me.TVGroups.Nodes.Clear()
        ' A new ClassSynchronize is made on each call, so its handlers do not pile up on a shared
        ' instance when the groups are loaded again.
        Dim classsyc As New DLLClass.ClassSynchronize
        Dim delgroups As New del(AddressOf classsyc.setgroup)
        AddHandler classsyc.setcontactrow, AddressOf AsynSetGroupContact
        AddHandler classsyc.SetNewGroup, AddressOf AsynSetnewGroup
        AddHandler classsyc.updategroupcount, AddressOf AsynchUpdateGroup

        ' setgroup runs on a pool thread. Its events reach the UI thread through Me.Invoke, and
        ' GroupsLoaded runs when it finishes.
        delgroups.BeginInvoke(AddressOf GroupsLoaded, delgroups)

    End Sub
    Private Delegate Sub delSetGroupItem(ByVal groupItem As String, ByVal groupid As String)
    ''' <summary>
    ''' The group id is the node key. UpGroupNode and setcontactstr later find the node by that key.
    ''' </summary>
    Public Sub SetGroupItem(ByVal groupname As String, ByVal groupid As String)
        Me.TVGroups.Nodes.Add(groupid, groupname)

    End Sub

    Private Delegate Sub DelUpdateGroupNode(ByVal groupname As String, ByVal groupid As String)
    ''' <summary>
    ''' Renames an existing group node looked up by key. It runs on the UI thread through
    ''' AsynchUpdateGroup.
    ''' </summary>
    Private Sub UpGroupNode(ByVal GroupName As String, ByVal groupid As String)
        TVGroups.Nodes(groupid).Text = GroupName

    End Sub

    ''' <summary>
    ''' Runs on the setgroup pool thread. Invoke blocks until the rename is done on the UI thread,
    ''' so the tree changes keep the order in which the events were raised.
    ''' </summary>
    Private Sub AsynchUpdateGroup(ByVal GroupName As String, ByVal groupid As String)
        Dim DelUpdateing As New DelUpdateGroupNode(AddressOf UpGroupNode)
        Me.Invoke(DelUpdateing, New Object() {GroupName, groupid})

    End Sub

    ''' <summary>
    ''' Because Invoke waits, a group node is already in the tree before any later setcontactrow
    ''' event tries to find it by key.
    ''' </summary>
    Private Sub AsynSetnewGroup(ByVal groupname As String, ByVal groupid As String)

        Dim delsetItem As New delSetGroupItem(AddressOf SetGroupItem)
        Me.Invoke(delsetItem, New Object() {groupname, groupid})

    End Sub

    Private Delegate Sub delSetGroupContactItem(ByVal Contactstr As String, ByVal passnode As String, ByVal contactid As String)

    ''' <summary>
    ''' Adds a member under its group node with the contact id as key. The text carries the number
    ''' between "&lt;" and "&gt;", which GetNumberFromTreeNode reads back. The passnode group must
    ''' already exist.
    ''' </summary>
    Public Sub setcontactstr(ByVal contactstr As String, ByVal passnode As String, ByVal contactid As String)

        Dim Noded As TreeNode = TVGroups.Nodes(passnode).Nodes.Add(contactid, contactstr)

    End Sub


    Private Sub AsynSetGroupContact(ByVal contactstr As String, ByVal passnode As String, ByVal contactid As String)
        Dim delsetcontactstr As New delSetGroupContactItem(AddressOf setcontactstr)
        Me.Invoke(delsetcontactstr, New Object() {contactstr, passnode, contactid})

    End Sub

    ''' <summary>
    ''' Builds one root "All Contacts" node holding every contact that GetDataNotInGroup returns.
    ''' InsertBatches and GetreceiverCount read only TVContact.Nodes(0).
    ''' </summary>
    Public Sub SetContact()
        Me.TVContact.Nodes.Clear()


        Dim contctrwnot As jalnerelds.MIRERA_ContactsRow
        Dim Dtblcontact As New jalnerelds.MIRERA_ContactsDataTable
        Dim conatcdl As New mirera_contact
        Dtblcontact = conatcdl.GetDataNotInGroup()

        Me.TVContact.Nodes.Add("All Contacts")
        For Each contctrwnot In Dtblcontact.Rows
            ' The key is ContactID and the text is "First Last<mobile>". For example, "Ann
            ' Lee<44-7700900>" yields "44-7700900" for de-duplication.
            Me.TVContact.Nodes(0).Nodes.Add(contctrwnot.ContactID, String.Format("{0}<{1}>", contctrwnot.Item("contactFname").ToString & " " & contctrwnot.Item("contactlname").ToString, contctrwnot.Item("ContactMobile").ToString))

        Next
    End Sub


    ''' <summary>
    ''' NumberIsValid returns "-1" for a rejected number, or else the cleaned number. The entry is
    ''' stored as "code-number", which is the same form used by the Excel list.
    ''' </summary>
    Private Sub ButtonAdditionalNB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAdditionalNB.Click
        Dim dllClass As New DLLClass.mrFunctions

        If (dllClass.NumberIsValid(TextBoxcountrycallcode.Text, Me.TextBoxUnknownContact.Text) <> "-1") Then
            ' checkexist returns True only when the entry is not listed yet, so each number is
            ' added once.
            If (checkexist(String.Format("{0}-{1}", TextBoxcountrycallcode.Text, dllClass.NumberIsValid(TextBoxcountrycallcode.Text, Me.TextBoxUnknownContact.Text))) = True) Then
                LBAdditionalNB.Items.Add(String.Format("{0}-{1}", TextBoxcountrycallcode.Text, dllClass.NumberIsValid(TextBoxcountrycallcode.Text, Me.TextBoxUnknownContact.Text)))
            End If
        Else
            MessageBox.Show("Invalid Number", "Jalnerel.com")

        End If

        ' The input box is cleared whether the number was added, rejected or already present.
        TextBoxUnknownContact.Text = Nothing

    End Sub

    ''' <summary>
    ''' Walks every item by moving SelectedIndex and comparing the ListBox Text. This leaves the
    ''' last compared item selected, and it returns True only when nothing matches.
    ''' </summary>
    Public Function checkexist(ByVal nodetext As String) As Boolean


        Dim x As Integer = 0
        If (LBAdditionalNB.Items.Count > 0) Then
            For x = 0 To (LBAdditionalNB.Items.Count - 1)
                LBAdditionalNB.SelectedIndex = x
                If (nodetext = LBAdditionalNB.Text) Then
                    Return False

                End If

            Next
        End If
        Return True
    End Function


    Private Sub ButtonGroups_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' The Delete key removes the selected number, so it is not queued by InsertBatches or counted
    ''' by GetreceiverCount.
    ''' </summary>
    Private Sub LBAdditionalNB_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles LBAdditionalNB.KeyUp
        If (e.KeyCode = Keys.Delete) Then

            If (LBAdditionalNB.SelectedItem IsNot Nothing) Then
                LBAdditionalNB.Items.Remove(LBAdditionalNB.SelectedItem)
            End If

        End If
    End Sub

    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Blocks a typed key once the measured length reaches the limit for the current encoding. The
    ''' two limits are not the same.
    ''' </summary>
    Private Sub TextBoxMessegeBody_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBoxMessegeBody.KeyPress

        Dim strtempMessege As String = TextBoxMessegeBody.Text
        Dim messagetempcount As Integer

        ' Character 22 is the Ctrl+V control code. In Latin mode the clipboard text is added to
        ' the estimate so a paste can be refused before it lands. The Unicode branch measures only
        ' the current text.
        If (Clipboard.ContainsText() And Asc(e.KeyChar) = 22) Then
            strtempMessege = strtempMessege & Clipboard.GetText()
        End If

        If (RBLatin.Checked = True) Then
            messagetempcount = DLLClass.MessageLenght.CalculateMessageLenght(strtempMessege)
        Else
            messagetempcount = DLLClass.MessageLenght.CalculateMessageLenghtUnicode(TextBoxMessegeBody.Text)
        End If
        If (RBLatin.Checked = True) Then
            ' Backspace (8) and Ctrl+X (24) are always let through, so the user can still shorten
            ' text that is at the limit.
            If (Asc(e.KeyChar) <> 8 And Asc(e.KeyChar) <> 24) Then

                If (messagetempcount >= 885) Then
                    e.Handled = True
                End If
            End If

        Else
            If (Asc(e.KeyChar) <> 8 And Asc(e.KeyChar) <> 24) Then

                If (messagetempcount >= 385) Then
                    e.Handled = True
                End If
            End If

        End If

    End Sub

    ''' <summary>
    ''' Refreshes the character counter after each key. TextChanged also updates it together with
    ''' the message count.
    ''' </summary>
    Private Sub TextBoxMessegeBody_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxMessegeBody.KeyUp
        If (RBLatin.Checked = True) Then
            LabelCounter.Text = DLLClass.MessageLenght.CalculateMessageLenght(TextBoxMessegeBody.Text)

        Else
            LabelCounter.Text = DLLClass.MessageLenght.CalculateMessageLenghtUnicode(TextBoxMessegeBody.Text)
        End If

    End Sub

    ''' <summary>
    ''' Opens the shared FormAddGroupsContacts instance on tab 0 inside MDIJALNEREL.
    ''' ButtonAddContact_Click opens the same form on tab 2.
    ''' </summary>
    Private Sub ButtonAddGroup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAddGroup.Click
        FormAddGroupsContacts.MdiParent = MDIJALNEREL
        FormAddGroupsContacts.SelectTab = 0
        FormAddGroupsContacts.Show()
        FormAddGroupsContacts.BringToFront()

    End Sub

    ''' <summary>
    ''' Sets the calling code for the selected country. Any failure, such as an empty lookup result,
    ''' is swallowed and leaves the box unchanged.
    ''' </summary>
    Private Sub cbcountryname_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbcountryname.SelectedIndexChanged
        Try
            Dim objcountry As New mirera_country()
            Dim countryrows As jalnerelds.countrytableRow = objcountry.getcoutrycallcode(cbcountryname.SelectedValue)(0)
            TextBoxcountrycallcode.Text = countryrows.countrycallingcode
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' With nothing selected the clipboard is cleared rather than left with older content.
    ''' </summary>
    Private Sub CopyCltrcToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyCltrcToolStripMenuItem.Click

        If (TextBoxMessegeBody.SelectedText <> Nothing) Then
            System.Windows.Forms.Clipboard.SetText(TextBoxMessegeBody.SelectedText)

        Else
            System.Windows.Forms.Clipboard.Clear()
        End If
    End Sub

    ''' <summary>
    ''' Handles the menu paste. It checks the combined length first and pastes the raw clipboard
    ''' text only when the result stays under the limit for the current encoding.
    ''' </summary>
    Private Sub PasteCltrvToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PasteCltrvToolStripMenuItem.Click

        Dim strtempMessege As String = TextBoxMessegeBody.Text

        If (Clipboard.ContainsText()) Then
            strtempMessege = strtempMessege & Clipboard.GetText()
        End If
        If RBLatin.Checked Then
            ' Carriage returns are removed but line feeds kept, so a CR LF pair counts as one
            ' character.
            strtempMessege = strtempMessege.Replace(vbCr, String.Empty)

            ' Each of these characters is doubled only for the length check, so every one counts
            ' twice. For example, "a{b" measures 4. The text that is pasted is not changed.
            strtempMessege = strtempMessege.Replace("~", "~~").Replace("^", "^^").Replace("|", "||").Replace("{", "{{").Replace("}", "}}").Replace("[", "[[").Replace("]", "]]").Replace("\", "\\")


            If strtempMessege.Length < 885 Then


                TextBoxMessegeBody.Paste(Clipboard.GetText())


            End If
        Else
            If strtempMessege.Length < 385 Then
                TextBoxMessegeBody.Paste(Clipboard.GetText())
            End If
        End If

    End Sub


    ''' <summary>
    ''' Recomputes the character count and the number of SMS parts on every change, whether the
    ''' change came from typing, paste or code. ButtonSend_Click reads LabelMessageNB.
    ''' </summary>
    Private Sub TextBoxMessegeBody_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxMessegeBody.TextChanged
        Dim strtempMessege As String = TextBoxMessegeBody.Text
        Dim messagetempcount As Integer
        If (RBLatin.Checked = True) Then
            messagetempcount = DLLClass.MessageLenght.CalculateMessageLenght(TextBoxMessegeBody.Text)
        Else
            messagetempcount = DLLClass.MessageLenght.CalculateMessageLenghtUnicode(TextBoxMessegeBody.Text)
        End If
        If (RBLatin.Checked = True) Then
            LabelCounter.Text = messagetempcount
            LabelMessageNB.Text = DLLClass.MessageLenght.CalculateMessageCountLatin(messagetempcount)
        Else

            LabelCounter.Text = messagetempcount
            LabelMessageNB.Text = DLLClass.MessageLenght.CalculateMessageCountUnicode(messagetempcount)
        End If


    End Sub

    ''' <summary>
    ''' When switching to Unicode, text longer than the Unicode limit is cut to its first 385
    ''' characters before the labels are refreshed.
    ''' </summary>
    Private Sub RBUnicode_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBUnicode.CheckedChanged
        If (RBUnicode.Checked = True) Then
            Dim countMesage As Integer = DLLClass.MessageLenght.CalculateMessageLenghtUnicode(TextBoxMessegeBody.Text)
            If (countMesage > 385) Then
                TextBoxMessegeBody.Text = TextBoxMessegeBody.Text.Substring(0, 385)
                LabelCounter.Text = DLLClass.MessageLenght.CalculateMessageLenghtUnicode(TextBoxMessegeBody.Text)
            Else
                LabelCounter.Text = DLLClass.MessageLenght.CalculateMessageLenghtUnicode(TextBoxMessegeBody.Text)
            End If
            LabelMessageNB.Text = DLLClass.MessageLenght.CalculateMessageCountUnicode(DLLClass.MessageLenght.CalculateMessageLenghtUnicode(TextBoxMessegeBody.Text))
        End If

    End Sub

    ''' <summary>
    ''' Latin allows the larger length, so no text is cut. Only the labels are recalculated.
    ''' </summary>
    Private Sub RBLatin_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBLatin.CheckedChanged
        If (RBLatin.Checked = True) Then
            Dim latinmessege As String = TextBoxMessegeBody.Text
            LabelCounter.Text = DLLClass.MessageLenght.CalculateMessageLenght(latinmessege)
            LabelMessageNB.Text = DLLClass.MessageLenght.CalculateMessageCountLatin(DLLClass.MessageLenght.CalculateMessageLenght(latinmessege))
        End If

    End Sub

    Private Sub ButtonAddContact_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAddContact.Click
        FormAddGroupsContacts.MdiParent = MDIJALNEREL
        FormAddGroupsContacts.SelectTab = 2
        FormAddGroupsContacts.Show()
        FormAddGroupsContacts.BringToFront()

    End Sub

    ''' <summary>
    ''' Only the FileOk handler does the import. Cancelling the dialog leaves the current list as it
    ''' is.
    ''' </summary>
    Private Sub ButtonGetExcel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonGetExcel.Click

        ofdExcel.Filter = "Excel File (*.xls;*.xlsx)|*.xls;*.xlsx|(*.xlsx)|*.xlsx"

        ofdExcel.ShowDialog(Me)


    End Sub

    ''' <summary>
    ''' Reads the first sheet into LBExcelNb as "code-number" nodes. Rows that fail validation or
    ''' the operator lookup are listed by row number in LabelExcelError. Earlier errors in the label
    ''' stay until ResetMe clears it.
    ''' </summary>
    Private Sub ofdExcel_FileOk(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ofdExcel.FileOk

        Try
            SetGetExcelFileName = ofdExcel.FileName
            LBExcelNb.Nodes.Clear()
            Dim operatorreult As String
            Dim classvalid As New DLLClass.mrFunctions
            Dim Excelapp As New Excel.Application
            ' The third argument opens the workbook read-only, so the import never saves changes
            ' to the user's file.
            Dim xlBook As Excel.Workbook = Excelapp.Workbooks.Open(ofdExcel.FileName, 0, True, 5, "", "", True, Excel.XlPlatform.xlWindows, _
            "\t", False, False, 0, True)
            Dim xlSheets As Excel.Sheets = xlBook.Worksheets
            Dim xlSheet As Excel.Worksheet = xlSheets(1)
            ' Only columns A and B are read, down to the used-range row count, as one
            ' two-dimensional array. This avoids reading each cell separately.
            Dim rng As Excel.Range = xlSheet.Range("A1", "b" & xlSheet.UsedRange.Rows.Count)
            Dim v As System.Array = rng.Cells.Value
            Dim i As Integer = 0
            Dim countyrcode As New Integer
            Dim z As Integer = 0
            Dim t As String
            ' Column A holds the number and column B the country code, and v is 1-based. Row 1
            ' holds the sample's headers, so reading starts at row 2. Blank rows are counted
            ' across the whole sheet, not in a run, so the third blank row anywhere stops the
            ' import.
            For i = 2 To xlSheet.UsedRange.Rows.Count
                If v.GetValue(i, 1) = Nothing Then
                    z = z + 1
                    If z = 3 Then
                        Exit For
                    End If
                Else
                    ' A row with a number but no country code uses 961.
                    If v.GetValue(i, 2) = Nothing Then
                        countyrcode = 961
                    Else
                        countyrcode = v.GetValue(i, 2)
                    End If
                    ' Spaces are removed before validation, so "3 123 456" is checked as
                    ' "3123456".
                    t = classvalid.NumberIsValid(countyrcode, v.GetValue(i, 1).ToString.Replace(" ", ""))
                    operatorreult = classvalid.GetOperator(countyrcode, v.GetValue(i, 1).ToString.Replace(" ", ""))
                    If t = "-1" Then
                        ' The heading is written once, and each failing row adds a new line with
                        ' its row number. For example, bad rows 4 and 9 give the heading, then "
                        ' 4" and " 9".
                        If LabelExcelError.Text = String.Empty Then
                            LabelExcelError.Text = "Erro in line:"
                        End If
                        LabelExcelError.Text &= System.Environment.NewLine
                        LabelExcelError.Text &= " " & i.ToString()
                    Else

                        If operatorreult = "-1" Then

                            If LabelExcelError.Text = String.Empty Then
                                LabelExcelError.Text = "Erro in line:"
                            End If
                            LabelExcelError.Text &= System.Environment.NewLine
                            LabelExcelError.Text &= " " & i.ToString()
                        Else
                            Dim nd As New TreeNode
                            ' Stored as "code-number" with the number as NumberIsValid cleaned it,
                            ' the same form as LBAdditionalNB entries, so duplicate numbers can be
                            ' matched across both lists.
                            nd.Text = CStr(countyrcode) & "-" & t
                            LBExcelNb.Nodes.Add(nd)

                        End If
                    End If
                End If

            Next
            ' Closes the workbooks and quits the Excel instance created here.
            Excelapp.Workbooks.Close()
            Excelapp.Application.Quit()
            Excelapp.Quit()
        Catch ex As Exception
            MessageBox.Show("file format not available", "Jalnerel.com")


        Finally
        End Try

    End Sub

    ''' <summary>
    ''' Shared by both buttons. The caption "Send" uses the chosen date and time, and any other
    ''' button uses a fixed constant date instead.
    ''' </summary>
    Private Sub ButtonSend_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSend.Click, ButtonSendNow.Click
        Dim batchid As Integer = 0
        ' Hour and minute come from the combo indexes, and seconds are set to 1. For example, 5
        ' March, hour index 14 and minute index 30 give 5 March 14:30:01.
        Dim Senddate As DateTime = New DateTime(dtptosend.Value.Year, dtptosend.Value.Month, dtptosend.Value.Day, Me.cbhour.SelectedIndex, Me.cbminute.SelectedIndex, 1)
        If DirectCast(sender, Button).Text = "Send" Then


            SetGetTimetoSend = Senddate

        Else


            SetGetTimetoSend = New DateTime(2000, 1, 1, 12, 0, 0)
        End If

        Dim insertedMEssegeId As Integer
        ' A new body is inserted, and the largest id that GetMax returns is then used as its id.
        ' An edited message reuses messageID.
        If (SetGetMessageID = -1) Then

            Dim mes As New mirera_MessageBody
            mes.insertnewmessage(TextBoxMessegeBody.Text, IIf((Me.RBLatin.Checked = True), 1, 6), Date.Now)
            insertedMEssegeId = mes.GetMax()
        Else
            insertedMEssegeId = SetGetMessageID
        End If


        Dim Classbatch As New Mirera_BatchBLL
        Dim receivercoun As Integer = Me.GetreceiverCount()
        ' Only the first character of the parts label is read. For example, "2" with 50 receivers
        ' gives 100.
        Dim totaleMessegeCuount As Integer = CInt(LabelMessageNB.Text.Substring(0, 1)) * receivercoun
        If (receivercoun > 0) Then

            Dim senderid As String

            ' No sender chosen falls back to "DefaultSenderId". When the user status is False, the
            ' IIf below stores "DefaultSendId" whatever is selected.
            If (ComboBox1.SelectedIndex < 0) Then
                senderid = "DefaultSenderId"
            Else
                senderid = ComboBox1.SelectedItem
            End If
            ' The encoding code is 1 for Latin and 6 otherwise, the same as when the message
            ' itself is stored.
            Classbatch.InsertBatch(insertedMEssegeId, 0, Date.Now, SetGetTimetoSend, cbGMT.SelectedValue, IIf(MDIJALNEREL.GETSETUserStatus = False, "DefaultSendId", senderid), IIf((Me.RBLatin.Checked = True), 1, 6), totaleMessegeCuount, TextBoxMessegeBody.Text)
            batchid = Classbatch.GetMaxId()
            ' GetMaxId provides the batch id, and InsertBatches then writes one row per distinct
            ' receiver under that id.
            InsertBatches(batchid)
            ' Clears edit mode, so the next send stores a new message body.
            SetGetMessageID() = -1
            ' When MDIJALNEREL's send timer flag is set, the batch is handed over to be sent
            ' straight away.
            If (MDIJALNEREL.GetSetSendTimer() = True) Then
                MDIJALNEREL.SendByBatchId(batchid)
            End If

            MDIJALNEREL.SetOutboxCount()
            Me.ResetMe()
        Else
            MessageBox.Show("0 Receivers Not Available", "Jalnerel.com")

        End If

    End Sub

    ''' <summary>
    ''' Unchecks every group, contact and member, and forgets the imported workbook.
    ''' </summary>
    Public Sub ResetMe()

        ' Clearing this label also hides it, through its TextChanged handler.
        LabelExcelError.Text = String.Empty
        TextBoxMessegeBody.Text = String.Empty
        For Each nd As TreeNode In TVGroups.Nodes


            nd.Checked = False

            For Each nd2 As TreeNode In nd.Nodes
                nd2.Checked = False

            Next
        Next

        For Each ndcont As TreeNode In TVContact.Nodes
            ndcont.Checked = False
            For Each ndcont2 As TreeNode In ndcont.Nodes
                ndcont2.Checked = False
            Next
        Next
        SetGetExcelFileName = String.Empty


        LBAdditionalNB.Items.Clear()
        LBExcelNb.Nodes.Clear()
        ' Refreshes the lookups and the date and time pickers the same way Load does. Group and
        ' contact trees are only unchecked, not reloaded.
        Me.CountrytableTableAdapter.Fill(Me.Jalnerelds.countrytable)
        Me.Dbo_MIRERA_DefCountryGMTTableAdapter.FillByGmt(Me.Jalnerelds1.dbo_MIRERA_DefCountryGMT)

        STimeZone = System.TimeZone.CurrentTimeZone ' get System Time Zone
        Me.cbGMT.SelectedValue = CDec(STimeZone.GetUtcOffset(Now).TotalHours)
        Me.dtptosend.Value = Now
        Dim currentminute As Integer = Date.Now.Minute
        Me.cbminute.SelectedIndex = currentminute
        Dim currenthour As Integer = Date.Now.Hour
        Me.cbhour.SelectedIndex = currenthour

    End Sub

    ''' <summary>
    ''' Checking or unchecking a group sets all of its members the same way. Unchecking a member
    ''' clears its group's check, so InsertBatches then takes members one by one.
    ''' </summary>
    Private Sub tvgroup_AfterCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TVGroups.AfterCheck


        ' The cascade runs only while isparentnode is False. TVGroups_NodeMouseClick resets it, so
        ' a cascade needs a mouse click first.
        If e.Node.Parent Is Nothing And isparentnode = False Then

            For Each n As TreeNode In e.Node.Nodes()

                If (e.Node.Checked = True) Then

                    n.Checked = True

                Else

                    n.Checked = False
                End If
            Next

        End If

        ' Setting the flag before the parent is unchecked stops that change from cascading down
        ' and clearing the member's siblings.
        If Not e.Node.Parent Is Nothing And isparentnode = False Then
            isparentnode = True

            If (e.Node.Checked = False) And (e.Node.Parent.Checked = True) Then
                e.Node.Parent.Checked = False
            End If

        End If


    End Sub

    ''' <summary>
    ''' Writes the receivers of batchid from groups, ungrouped contacts, the Excel list and
    ''' additional numbers, in that order. Each source adds rows to the receiver list, the batch
    ''' receivers and the delivery report. A number already queued from an earlier source is
    ''' skipped.
    ''' </summary>
    Public Function InsertBatches(ByVal batchid As Integer) As Boolean

        ' Each number queued is appended as "(number)", e.g. "(961-3123456)(961-70111222)".
        ' Looking up the whole "(number)" entry skips a number already queued from an earlier source
        ' in the same batch.
        Dim uniqID As String = String.Empty
        Dim unumID As String = String.Empty
        ' this string use to filter same number 
        Dim objBatchRcvList As New mirera_BatchRcvListBLL
        Dim ObjbatchRecivers As New Mirera_BatchReceiversBLL
        Dim tableadapterreport As New jalnereldsTableAdapters.DeliveryReportTableAdapter
        For Each n As TreeNode In Me.TVGroups.Nodes
            If (n.Parent Is Nothing) Then
                ' A group that is only partly checked is handled member by member. Each checked
                ' member's list row records the contact id in the second argument.
                If (n.Checked = False) Then
                    For Each n2 As TreeNode In n.Nodes
                        If (n2.Checked = True) Then
                            unumID = GetNumberFromTreeNode(n2.Text)
                            If (uniqID.IndexOf("(" & unumID & ")") = -1) Then

                                uniqID = uniqID & "(" & unumID & ")"
                                objBatchRcvList.InsertBatchRcvList(batchid, n2.Name, -1, -1, -1)
                                ObjbatchRecivers.InsertBatchReceivers(batchid, unumID, n2.Name)
                                ' The delivery report stores the number with hyphens removed, so
                                ' "44-7700900" becomes "447700900".
                                tableadapterreport.InsertNew(batchid, unumID.Replace("-", ""))
                            End If

                        End If
                    Next

                Else
                    ' A fully checked group is stored as one group entry, and its members are read
                    ' from the database, not from the tree.
                    objBatchRcvList.InsertBatchRcvList(batchid, -1, n.Name, -1, -1)
                    Dim Contactstab As New jalnereldsTableAdapters.MIRERA_ContactsTableAdapter
                    Dim contactsdt As New jalnerelds.MIRERA_ContactsDataTable
                    contactsdt = Contactstab.GetDataByGroupId(CInt(n.Name))
                    For Each cont As jalnerelds.MIRERA_ContactsRow In contactsdt.Rows
                        If (uniqID.IndexOf("(" & cont.ContactMobile & ")") = -1) Then
                            uniqID = uniqID & "(" & cont.ContactMobile & ")"
                            ObjbatchRecivers.InsertBatchReceivers(batchid, cont.ContactMobile, cont.ContactID)
                            tableadapterreport.InsertNew(batchid, cont.ContactMobile.Replace("-", ""))
                        End If
                    Next
                End If
            End If
        Next

        ' Only the children of the "All Contacts" root are read. Checking the root itself adds
        ' nothing unless its children are checked too.
        For Each cont As TreeNode In TVContact.Nodes(0).Nodes
            If (cont.Checked = True) Then
                unumID = GetNumberFromTreeNode(cont.Text)
                If (uniqID.IndexOf("(" & unumID & ")") = -1) Then

                    uniqID = uniqID & "(" & unumID & ")"
                    objBatchRcvList.InsertBatchRcvList(batchid, CInt(cont.Name), -1, -1, -1)
                    ObjbatchRecivers.InsertBatchReceivers(batchid, unumID, cont.Name)
                    tableadapterreport.InsertNew(batchid, unumID.Replace("-", ""))
                End If

            End If
        Next

        ' One row for the Excel source is written for every batch, holding whatever file name is
        ' stored. After ResetMe that name is empty.
        objBatchRcvList.InsertBatchRcvList(batchid, -1, -1, SetGetExcelFileName, -1)

        ' Excel node texts are already "code-number", so they are used as the key directly and
        ' have no contact id (-1).
        For Each t As TreeNode In LBExcelNb.Nodes
            unumID = t.Text
            If (uniqID.IndexOf("(" & unumID & ")") = -1) Then

                uniqID = uniqID & "(" & unumID & ")"
                ObjbatchRecivers.InsertBatchReceivers(batchid, t.Text, -1)
                tableadapterreport.InsertNew(batchid, t.Text.Replace("-", ""))
            End If

        Next

        For i As Integer = 0 To (LBAdditionalNB.Items.Count - 1)
            Dim obrcvList As New mirera_BatchRcvListBLL
            LBAdditionalNB.Items(i).ToString()
            ' Only additional numbers write a receiver-list row each, with the number in the fifth
            ' argument. A new BLL object is made on each pass.
            If (uniqID.IndexOf("(" & LBAdditionalNB.Items(i).ToString() & ")") = -1) Then
                uniqID = uniqID & "(" & LBAdditionalNB.Items(i).ToString() & ")"
                obrcvList.InsertBatchRcvList(batchid, -1, -1, -1, LBAdditionalNB.Items(i).ToString())
                ObjbatchRecivers.InsertBatchReceivers(batchid, LBAdditionalNB.Items(i).ToString(), -1)
                tableadapterreport.InsertNew(batchid, LBAdditionalNB.Items(i).ToString().Replace("-", ""))
            End If


        Next

        Return Nothing


    End Function 'InsertBatches
    ''' <summary>
    ''' Follows the same selection rules as InsertBatches, so the total matches what it inserts.
    ''' </summary>
    Public Function GetreceiverCount() As Integer

        ' The additional numbers are counted first here, while InsertBatches queues them last. A
        ' count of distinct keys does not depend on the order, so the two totals still match.
        Dim maxrec As Integer = 0
        Dim numId As String
        Dim uniqID As String = String.Empty
        Dim unumID As String = String.Empty
        ' this string use to filter same number 
        For i As Integer = 0 To (LBAdditionalNB.Items.Count - 1)
            LBAdditionalNB.Items(i).ToString()
            If (uniqID.IndexOf("(" & LBAdditionalNB.Items(i).ToString() & ")") = -1) Then
                uniqID = uniqID & "(" & LBAdditionalNB.Items(i).ToString() & ")"
                maxrec = maxrec + 1
            End If
        Next

        ' A checked group counts its members as read from the database. An unchecked group counts
        ' only its checked child nodes. This mirrors InsertBatches.
        For Each n As TreeNode In Me.TVGroups.Nodes
            If (n.Parent Is Nothing) Then
                If (n.Checked = True) Then
                    Dim Contactstab As New jalnereldsTableAdapters.MIRERA_ContactsTableAdapter

                    For Each cont As jalnerelds.MIRERA_ContactsRow In Contactstab.GetDataByGroupId(CInt(n.Name)).Rows
                        If (uniqID.IndexOf("(" & cont.ContactMobile & ")") = -1) Then
                            uniqID = uniqID & "(" & cont.ContactMobile & ")"
                            maxrec = maxrec + 1
                        End If
                    Next

                Else
                    For Each n2 As TreeNode In n.Nodes
                        If (n2.Checked = True) Then
                            numId = GetNumberFromTreeNode(n2.Text)
                            If (uniqID.IndexOf("(" & numId & ")") = -1) Then
                                uniqID = uniqID & "(" & numId & ")"
                                maxrec = maxrec + 1
                            End If
                        End If
                    Next
                End If
            End If

        Next
        ' As in InsertBatches, only the children of the single "All Contacts" root are counted.
        For Each cont As TreeNode In TVContact.Nodes(0).Nodes
            If (cont.Checked = True) Then
                numId = GetNumberFromTreeNode(cont.Text)
                If (uniqID.IndexOf("(" & numId & ")") = -1) Then
                    uniqID = uniqID & "(" & numId & ")"
                    maxrec = maxrec + 1
                End If

            End If
        Next

        ' For example, an Excel row "44-7700900" that was already counted as a contact adds
        ' nothing.
        For Each t As TreeNode In LBExcelNb.Nodes
            numId = t.Text
            If (uniqID.IndexOf("(" & numId & ")") = -1) Then
                uniqID = uniqID & "(" & numId & ")"
                maxrec = maxrec + 1
            End If

        Next


        Return maxrec


    End Function

    ''' <summary>
    ''' Any mouse click on the group tree re-enables the parent-to-child cascade in
    ''' tvgroup_AfterCheck.
    ''' </summary>
    Private Sub TVGroups_NodeMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeNodeMouseClickEventArgs) Handles TVGroups.NodeMouseClick
        isparentnode = False

    End Sub

    ''' <summary>
    ''' Returns the text between the first "&lt;" and the next "&gt;". For example, "Ann
    ''' Lee&lt;44-7700900&gt;" gives "44-7700900". This matches the node text built in SetContact
    ''' and setcontactstr.
    ''' </summary>
    Function GetNumberFromTreeNode(ByVal TreeNodeString As String) As String
        ' The value is one past the "<" position, so the ">" search starts after it. The
        ' subtraction turns the ">" position into a length.
        Dim Index_Left As Integer = TreeNodeString.IndexOf("<") + 1
        Dim Index_Right As Integer = TreeNodeString.IndexOf(">", Index_Left) - Index_Left
        Dim Key As String = TreeNodeString.Substring(TreeNodeString.IndexOf("<") + 1, Index_Right)
        Return Key
        'Retrieve the number
    End Function
    ''' <summary>
    ''' Stores a non-empty body without sending it. It inserts when messageID is -1 and updates the
    ''' stored message otherwise, then clears the text and refreshes the outbox count.
    ''' </summary>
    Private Sub ButtonSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSave.Click

        If (TextBoxMessegeBody.Text <> String.Empty) Then
            If SetGetMessageID = -1 Then
                Dim mes As New mirera_MessageBody
                mes.insertnewmessage(TextBoxMessegeBody.Text, IIf((Me.RBLatin.Checked = True), 1, 6), Date.Now)
                TextBoxMessegeBody.Text = String.Empty

            Else
                Dim mes As New mirera_MessageBody
                mes.UpdateMessage(TextBoxMessegeBody.Text, SetGetMessageID)
                TextBoxMessegeBody.Text = String.Empty

            End If
            jalnerel.MDIJALNEREL.SetOutboxCount()

        End If
        ' Runs even when the body was empty, so Save always leaves edit mode.
        SetGetMessageID() = -1


    End Sub


    ''' <summary>
    ''' Reloads the sender ids. When MDIJALNEREL.GETSETUserStatus is False, it opens the login form
    ''' and closes this form instead.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ComboBox1.Items.Clear()

        If (MDIJALNEREL.GETSETUserStatus = False) Then

            Formlogin.MdiParent = MDIJALNEREL
            Formlogin.Show()
            Formlogin.BringToFront()
            Me.Close()
            Exit Sub
        End If
        Dim senderid() As String = MDIJALNEREL.setsenderid
        For icoun As Integer = 0 To (senderid.Length - 1)
            ComboBox1.Items.Add(senderid(icoun))
        Next

    End Sub

    ''' <summary>
    ''' Opens Sample.xls from the startup folder in Excel with the /r read-only switch. If the file
    ''' is missing, CreateSimpleFile is called first, and a 0 result stops with a message.
    ''' </summary>
    Private Sub GlassButton1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GlassButton1.Click
        Try


            ' CreateSimpleFile returns an Object, so CInt turns its 1 or 0 into the success flag.
            If (Not System.IO.File.Exists(Application.StartupPath & "\Sample.xls")) Then
                Dim FileExist As Integer = CInt(CreateSimpleFile())
                If (FileExist = 0) Then
                    MessageBox.Show("Sample File Does not Exist", "Jalnerel.com")
                    Exit Sub
                End If
            End If

            System.Diagnostics.Process.Start("Excel.exe", "/r " & """" & Application.StartupPath & "\Sample.xls" & """")
        Catch ex As Exception
            MessageBox.Show("Error on loading Sample File please try again", "Jalnerel.com")

        End Try


    End Sub


    ''' <summary>
    ''' Writes the same two-row template as CreateSimpleFile, to Sample.xls in the startup folder.
    ''' It does not use the file name chosen in the dialog.
    ''' </summary>
    Private Sub SFDExcel_FileOk(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles SFDExcel.FileOk


        Dim Excelapp As New Excel.Application

        Excelapp.Visible = False
        Excelapp.DisplayAlerts = False
        Dim xlWorkBooks As Excel.Workbooks = Excelapp.Workbooks
        Dim xlBook As Excel.Workbook = xlWorkBooks.Add()
        Dim xlSheets As Excel.Sheets = xlBook.Worksheets
        Dim xlSheet As Excel.Worksheet = xlSheets(1)
        xlSheet.Name = "First Sheet"
        Dim cells As Excel.Range = xlSheet.Cells
        cells(1, 1) = "Mobile number"
        cells(1, 2) = "Country Code"
        cells(2, 1) = "xxxxxxxx"
        cells(2, 2) = "xxx"
        xlSheet.SaveAs(Application.StartupPath & "\Sample.xls")
        Excelapp.Quit()

    End Sub

    ''' <summary>
    ''' Builds the import template in a hidden Excel instance, with headers in row 1 and
    ''' placeholders in row 2. The import reads from row 2 onward. It returns 1 on success and 0 on
    ''' any exception.
    ''' </summary>
    Public Function CreateSimpleFile()
        Try

            Dim Excelapp As New Excel.Application

            Excelapp.Visible = False
            Excelapp.DisplayAlerts = False
            Dim xlWorkBooks As Excel.Workbooks = Excelapp.Workbooks
            Dim xlBook As Excel.Workbook = xlWorkBooks.Add()
            Dim xlSheets As Excel.Sheets = xlBook.Worksheets
            Dim xlSheet As Excel.Worksheet = xlSheets(1)
            xlSheet.Name = "First Sheet"
            Dim cells As Excel.Range = xlSheet.Cells
            cells(1, 1) = "Mobile number"
            cells(1, 2) = "Country Code"
            cells(2, 1) = "xxxxxxxx"
            cells(2, 2) = "xxx"
            xlSheet.SaveAs(Application.StartupPath & "\Sample.xls")
            Excelapp.Quit()
            Return 1
        Catch ex As Exception
            Return 0
        End Try


    End Function

    Private Sub GlassButtonReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GlassButtonReset.Click
        ResetMe()
    End Sub

    ''' <summary>
    ''' Follows the same rules as tvgroup_AfterCheck for the contact tree, using
    ''' isparentContactNode. The root's state is copied to every child.
    ''' </summary>
    Private Sub TVContact_AfterCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TVContact.AfterCheck
        If e.Node.Parent Is Nothing And isparentContactNode = False Then
            Dim ischecked As Boolean = e.Node.Checked
            For Each n As TreeNode In e.Node.Nodes()
                n.Checked = ischecked

            Next

        End If

        ' The flag is set before the root is unchecked, so that change does not clear the other
        ' contacts.
        If Not e.Node.Parent Is Nothing And isparentContactNode = False Then
            Me.isparentContactNode = True
            If (e.Node.Checked = False) And (e.Node.Parent.Checked = True) Then
                e.Node.Parent.Checked = False
            End If
        End If

    End Sub

    ''' <summary>
    ''' Reacts to any mouse click on the tree control, not only clicks on a node, and re-enables the
    ''' root-to-children cascade.
    ''' </summary>
    Private Sub TVContact_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TVContact.MouseClick
        isparentContactNode = False


    End Sub

    ''' <summary>
    ''' The label is visible only while it holds error text, so clearing it also hides it.
    ''' </summary>
    Private Sub LabelExcelError_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelExcelError.TextChanged
        If LabelExcelError.Text = String.Empty Then
            LabelExcelError.Visible = False
        Else
            LabelExcelError.Visible = True

        End If
    End Sub
End Class
