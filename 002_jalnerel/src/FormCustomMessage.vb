''' <summary>
''' Lets the user write one message with name placeholders, pick recipients from a group tree and a
''' list of contacts not in any group, and queue a personalized copy for each selected contact. On
''' load the time zone list and time pickers are filled, groups load on a background thread, and
''' ungrouped contacts and sender ids load directly. Background results reach the group tree only
''' through Me.Invoke, so tree changes stay on the UI thread. Sending reads the shared text, tree
''' check states and time controls, writes database rows for each contact in a fixed order, then
''' clears the form through resetme.
''' </summary>
Public Class FormCustomMessage
    Dim stimezone As TimeZone
    Dim CursorPosition As Integer = 0
    Dim MessageId As Integer = -1
    Dim isparentnode As Boolean = False

    Private Delegate Sub del()
    Private Delegate Sub delSetGroupContactItem(ByVal Contactstr As String, ByVal passnode As String, ByVal contactid As String)
    Private Delegate Sub delSetGroupItem(ByVal groupItem As String, ByVal groupid As String)
    Private Delegate Sub DelUpdateGroupNode(ByVal groupname As String, ByVal groupid As String)

    Public Property SetGetMessageID() As Object
        Get
            Return MessageId
        End Get
        Set(ByVal Value As Object)
            MessageId = Value
        End Set
    End Property

    ''' <summary>
    ''' Completion callback for the BeginInvoke in setgroups; it does nothing, so the form is never
    ''' told when loading has finished.
    ''' </summary>
    Private Sub GroupsLoaded(ByVal ia As IAsyncResult)

    End Sub

    Public Sub setgroups()
        TVGroups.Nodes.Clear()
        Dim [myclass] As New DLLClass.ClassSynchronize
        Dim d As New del(AddressOf [myclass].setgroup)
        AddHandler [myclass].setcontactrow, AddressOf AsynSetGroupContact
        AddHandler [myclass].SetNewGroup, AddressOf AsynSetnewGroup
        AddHandler [myclass].updategroupcount, AddressOf AsynchUpdateGroup
        d.BeginInvoke(AddressOf GroupsLoaded, d)
    End Sub

    Private Sub UpGroupNode(ByVal GroupName As String, ByVal groupid As String)
        ' Looks the node up by its groupid key, so the group node must already exist when the
        ' rename arrives.
        TVGroups.Nodes(groupid).Text = GroupName
    End Sub

    Private Sub AsynchUpdateGroup(ByVal GroupName As String, ByVal groupid As String)
        Dim d As DelUpdateGroupNode = New DelUpdateGroupNode(AddressOf UpGroupNode)
        Me.Invoke(d, New Object() {GroupName, groupid})
    End Sub

    Public Sub SetGroupItem(ByVal groupname As String, ByVal groupid As String)
        ' Top-level group nodes use groupid as their key, and setcontactstr and UpGroupNode later
        ' find them by that key.
        TVGroups.Nodes.Add(groupid, groupname)
    End Sub

    Private Sub AsynSetnewGroup(ByVal groupname As String, ByVal groupid As String)
        Dim d As delSetGroupItem = New delSetGroupItem(AddressOf SetGroupItem)
        Me.Invoke(d, New Object() {groupname, groupid})
    End Sub

    Public Sub setcontactstr(ByVal contactstr As String, ByVal passnode As String, ByVal contactid As String)
        ' A contact node is added under the group whose key equals passnode and is keyed by
        ' contactid, which ButtonSend_Click later reads as nd.Name. This relies on SetNewGroup for
        ' that group having arrived first.
        TVGroups.Nodes(passnode).Nodes.Add(contactid, contactstr)
    End Sub

    Private Sub AsynSetGroupContact(ByVal contactstr As String, ByVal passnode As String, ByVal contactid As String)
        Dim d As delSetGroupContactItem = New delSetGroupContactItem(AddressOf setcontactstr)
        Me.Invoke(d, New Object() {contactstr, passnode, contactid})
    End Sub

    Public Sub SetContact()
        TVContact.Nodes.Clear()
        Dim ctrow As jalnerelds.MIRERA_ContactsRow
        Dim dtContact As New jalnerelds.MIRERA_ContactsDataTable
        Dim getcont As New mirera_contact
        dtContact = getcont.GetDataNotInGroup
        For Each ctrow In dtContact.Rows
            ' Each node is keyed by ContactID and shown as "First Last<mobile>".
            TVContact.Nodes.Add(ctrow.ContactID, String.Format("{0}<{1}>", ctrow("contactFname").ToString & " " & ctrow("contactlname").ToString, ctrow("ContactMobile").ToString))
        Next

    End Sub

    Private Sub TextBoxMessegeBody_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBoxMessegeBody.KeyPress

        Dim str As String = TextBoxMessegeBody.Text
        Dim messagelenght As Integer
        ' Character 22 is Ctrl+V. The clipboard text is added to the current text, so the length
        ' check covers the pasted result, not just the existing text.
        If Clipboard.ContainsText And Asc(e.KeyChar) = 22 Then
            str = str & Clipboard.GetText
            messagelenght = DLLClass.MessageLenght.CalculateMessageLenght(str)
        Else
            messagelenght = DLLClass.MessageLenght.CalculateMessageLenght(str)
        End If
        ' Backspace (8) and Ctrl+X (24) are always allowed because they cannot lengthen the
        ' message. Any other key is blocked once the calculated length reaches 885.
        If Asc(e.KeyChar) <> 8 And Asc(e.KeyChar) <> 24 Then
            If messagelenght < 885 Then
            Else
                e.Handled = True
            End If
        Else

        End If
    End Sub

    Private Sub ButtonAddTittle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAddTittle.Click
        Dim str As String = TextBoxMessegeBody.Text
        ' The 980 limit leaves room for the 5-character "(---)". CursorPosition then moves past
        ' the token, so the next insert goes after it. Example: cursor 10 becomes 15.
        If DLLClass.MessageLenght.CalculateMessageLenght(str) < 980 Then
            TextBoxMessegeBody.Text = TextBoxMessegeBody.Text.Insert(CursorPosition, "(---)")
            CursorPosition = CursorPosition + 5
        End If
    End Sub
    Private Sub ButtonLastName_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonLastName.Click
        Dim str As String = TextBoxMessegeBody.Text
        ' Same pattern as the title button, with a 970 limit and a 15-character token. The
        ' firstName and middle-name buttons match this.
        If DLLClass.MessageLenght.CalculateMessageLenght(str) < 970 Then
            TextBoxMessegeBody.Text = TextBoxMessegeBody.Text.Insert(CursorPosition, "(Add Last Name)")
            CursorPosition = CursorPosition + 15
        End If
    End Sub
    Private Sub TextBoxMessegeBody_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxMessegeBody.Leave
        ' Keeps the caret position when focus leaves the box, because clicking a placeholder
        ' button moves focus and the inserts need the last position.
        CursorPosition = TextBoxMessegeBody.SelectionStart
    End Sub
    Private Sub TextBoxMessegeBody_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxMessegeBody.TextChanged
        Dim str As String = TextBoxMessegeBody.Text
        Dim messagelenght As Integer = DLLClass.MessageLenght.CalculateMessageLenght(TextBoxMessegeBody.Text)
        LabelCounter.Text = messagelenght
        ' The message count is derived from the calculated length, not from Text.Length.
        ' ButtonSend_Click reads the first character of this label as the message count.
        LabelMessageNB.Text = DLLClass.MessageLenght.CalculateMessageCountLatin(messagelenght)
    End Sub


    Private Sub ButtonAddFname_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAddFname.Click
        Dim str As String = TextBoxMessegeBody.Text
        If DLLClass.MessageLenght.CalculateMessageLenght(str) < 970 Then
            TextBoxMessegeBody.Text = TextBoxMessegeBody.Text.Insert(CursorPosition, "(Add firstName)")
            CursorPosition = CursorPosition + 15
        End If
    End Sub

    Private Sub ButtonMiddleName_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonMiddleName.Click
        Dim str As String = TextBoxMessegeBody.Text
        If DLLClass.MessageLenght.CalculateMessageLenght(str) < 970 Then
            TextBoxMessegeBody.Text = TextBoxMessegeBody.Text.Insert(CursorPosition, "(Add midd Name)")
            CursorPosition = CursorPosition + 15
        End If
    End Sub

    Private Sub FormCustomMessage_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.Dbo_MIRERA_DefCountryGMTTableAdapter.Fill(Me.Jalnerelds.dbo_MIRERA_DefCountryGMT)
        stimezone = TimeZone.CurrentTimeZone
        ' Selects the GMT row whose value equals the local UTC offset in hours, for example 2.0
        ' for UTC+2.
        cbGMT.SelectedValue = CDec(stimezone.GetUtcOffset(Now).TotalHours)
        dtptosend.Value = Now
        Dim dd As Integer = Date.Now.Minute
        ' The combo index is used directly as the minute value and, below, as the hour value, so
        ' item order must match 0, 1, 2 and so on.
        cbminute.SelectedIndex = dd
        Dim gg As Integer = Date.Now.Hour
        cbhour.SelectedIndex = gg
        ' Setting these controls after the GMT fill and before the loads means each load starts
        ' from a cleared tree or combo.
        setgroups()
        SetContact()
        SetSenderId()

    End Sub

    Public Sub SetSenderId()
        ' Users whose status is False cannot choose a sender id. The send code then uses
        ' "DefaultSendId" for them.
        If MDIJALNEREL.GETSETUserStatus = False Then
            ComboBox1.Enabled = False
        Else
            Dim str As String() = MDIJALNEREL.setsenderid
            Dim x As Integer
            For x = 0 To str.Length - 1
                ComboBox1.Items.Add(str(x))
            Next x
        End If

    End Sub
    Private Sub ButtonSend_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSend.Click, ButonSendNow.Click
        ' Rebuilds the send time from the picker's date plus the hour and minute combo indexes,
        ' with seconds fixed at 59. For example, hour index 14 and minute index 5 give "<date>
        ' 14:5:59".
        dtptosend.Value = String.Format("{0} {1}:{2}:59", dtptosend.Value.ToShortDateString, cbhour.SelectedIndex, cbminute.SelectedIndex)
        Dim tstDate As Date
        ' The Send button uses the scheduled time. The other handled button uses the fixed date
        ' 2000-01-01 12:00.
        If CType(sender, System.Windows.Forms.Button).Text = "Send" Then
            tstDate = dtptosend.Value
        Else
            tstDate = New DateTime(2000, 1, 1, 12, 0, 0)
        End If
        Dim ct As New mirera_contact
        Dim dt As New jalnerelds.MIRERA_ContactsDataTable
        Dim mb As New mirera_MessageBody
        Dim mbr As New Mirera_BatchBLL
        Dim mbrc As New mirera_BatchRcvListBLL
        Dim mbr2 As New Mirera_BatchReceiversBLL
        Dim tstr1 As String = String.Empty
        Dim AllContactChecked As String = String.Empty
        ' Only the label's first character is converted, so "3" gives 3.
        Dim thiscats As Integer = LabelMessageNB.Text.Substring(0, 1)
        Dim tb As New jalnerel.jalnereldsTableAdapters.DeliveryReportTableAdapter
        Dim mbcid As Integer
        Dim senderid As String
        If ComboBox1.SelectedIndex < 0 Then
            senderid = "DefaultSenderId"
        Else
            senderid = ComboBox1.SelectedItem
        End If

        For Each nd As TreeNode In TVGroups.Nodes
            If nd.Parent Is Nothing Then
                For Each crnode As TreeNode In nd.Nodes
                    If crnode.Checked Then
                        ' AllContactChecked holds "(id)" tokens for contacts already processed, so
                        ' a contact checked under several groups gets one message. Wrapping ids in
                        ' parentheses stops id 1 from matching inside id 12.
                        If AllContactChecked.IndexOf("(" & crnode.Name & ")") = -1 Then
                            AllContactChecked += "(" & crnode.Name & ")"
                            dt = ct.getcontactbyId(crnode.Name)
                            tstr1 = TextBoxMessegeBody.Text
                            ' Each placeholder is replaced with the contact's own field. A null
                            ' middle name becomes a single space, so the token never stays in the
                            ' sent text.
                            tstr1 = tstr1.Replace("(---)", dt(0).ContactTitle)
                            tstr1 = tstr1.Replace("(Add Last Name)", dt(0).ContactLName)
                            tstr1 = tstr1.Replace("(Add firstName)", dt(0).ContactFName)
                            If dt(0)("contactmiddlename") IsNot DBNull.Value Then
                                tstr1 = tstr1.Replace("(Add midd Name)", dt(0).ContactMiddleName)
                            Else
                                tstr1 = tstr1.Replace("(Add midd Name)", " ")
                            End If
                            mb.insertnewmessage(tstr1, 1, Date.Now)
                            ' The new body id is read back with GetMax right after the insert. The
                            ' batch, receiver list, receivers and delivery report rows all depend
                            ' on the ids read this way, so this order must be kept.
                            mbcid = mb.GetMax()
                            mbr.InsertForCustomMessage(mbcid, 0, Date.Now, tstDate, cbGMT.SelectedValue, CStr(IIf(MDIJALNEREL.GETSETUserStatus = False, "DefaultSendId", senderid)), 1, thiscats, tstr1)
                            Dim mbrid As Integer = mbr.GetMaxId()
                            mbrc.InsertBatchRcvList(mbrid, dt(0).ContactID, -1, CStr(-1), CStr(-1))
                            mbr2.InsertBatchReceivers(mbrid, dt(0).ContactMobile, dt(0).ContactID)
                            ' The delivery report stores the mobile number with dashes removed.
                            tb.InsertNew(mbrid, dt(0).ContactMobile.Replace("-", ""))
                        End If
                    End If
                Next
            End If
        Next

        For Each nd As TreeNode In TVContact.Nodes
            If nd.Checked Then

                ' Skips ungrouped contacts already handled through a group. Ids are not added to
                ' AllContactChecked here, so this tree has no duplicate check of its own.
                If AllContactChecked.IndexOf("(" & nd.Name & ")") = -1 Then

                    dt = ct.getcontactbyId(nd.Name)
                    tstr1 = TextBoxMessegeBody.Text
                    tstr1 = tstr1.Replace("(---)", dt(0).ContactTitle)
                    tstr1 = tstr1.Replace("(Add Last Name)", dt(0).ContactLName)
                    tstr1 = tstr1.Replace("(Add firstName)", dt(0).ContactFName)
                    If dt(0)("contactmiddlename") IsNot DBNull.Value Then
                        tstr1 = tstr1.Replace("(Add midd Name)", dt(0).ContactMiddleName)
                    Else
                        tstr1 = tstr1.Replace("(Add midd Name)", " ")
                    End If

                    mb.insertnewmessage(tstr1, 1, Date.Now)
                    mbcid = mb.GetMax()
                    mbr.InsertForCustomMessage(mbcid, 0, Date.Now, tstDate, cbGMT.SelectedValue, CStr(IIf(MDIJALNEREL.GETSETUserStatus = False, "DefaultSendId", senderid)), 1, thiscats, tstr1)
                    Dim mbrid As Integer = mbr.GetMaxId()
                    mbrc.InsertBatchRcvList(mbrid, dt(0).ContactID, -1, CStr(-1), CStr(-1))
                    mbr2.InsertBatchReceivers(mbrid, dt(0).ContactMobile, dt(0).ContactID)
                    tb.InsertNew(mbrid, dt(0).ContactMobile.Replace("-", ""))

                End If

            End If
        Next


        ' The outbox is processed immediately only when the parent's send timer flag is set. The
        ' outbox count is refreshed either way.
        If MDIJALNEREL.GetSetSendTimer = True Then
            MDIJALNEREL.SendAuto()
        End If
        MDIJALNEREL.SetOutboxCount()
        Call resetme()
    End Sub
    Private Sub resetme()
        TextBoxMessegeBody.Text = String.Empty
        Dim ndetxt As TreeNode
        For Each ndetxt In TVGroups.Nodes
            ndetxt.Checked = False
            For Each ndchild As TreeNode In ndetxt.Nodes
                ndchild.Checked = False
            Next
        Next
        Dim ndectest As TreeNode
        For Each ndectest In TVContact.Nodes
            ndectest.Checked = False

        Next
        ' Clearing CursorPosition, MessageId and isparentnode here puts the next message back in
        ' the same state as a newly opened form.
        CursorPosition = 0
        MessageId = -1
        isparentnode = False
    End Sub

    Private Sub ButtonAddGroup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAddGroup.Click
        FormAddGroupsContacts.MdiParent = MDIJALNEREL
        FormAddGroupsContacts.SelectTab = 0
        FormAddGroupsContacts.Show()
        FormAddGroupsContacts.BringToFront()
        ' This form closes after handing over to the groups and contacts form, which opens on tab
        ' 0 here and tab 2 in the contact handler.
        Me.Close()
    End Sub

    Private Sub ButtonAddContact_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAddContact.Click
        FormAddGroupsContacts.MdiParent = MDIJALNEREL
        FormAddGroupsContacts.SelectTab = 2
        FormAddGroupsContacts.Show()
        FormAddGroupsContacts.BringToFront()
        Me.Close()
    End Sub

    Private Sub tvgroup_AfterCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TVGroups.AfterCheck

        ' Checking or unchecking a group copies the same state to all of its contacts. This is
        ' skipped while isparentnode is set, so changes made by the code do not cascade again.
        If e.Node.Parent Is Nothing And Not isparentnode Then
            For Each ndChild As TreeNode In e.Node.Nodes
                If e.Node.Checked Then
                    ndChild.Checked = True
                Else
                    ndChild.Checked = False
                End If
            Next
        End If

        If Not e.Node.Parent Is Nothing And Not isparentnode Then
            ' The first contact-level event sets the flag. After that, cascades and parent
            ' unchecking stay off until a mouse click on a node clears it. Unchecking the parent
            ' here therefore does not uncheck the other contacts in the group.
            isparentnode = True
            If e.Node.Checked = False And e.Node.Parent.Checked = True Then
                e.Node.Parent.Checked = False
            End If
        End If

    End Sub

    Private Sub TVGroups_NodeMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeNodeMouseClickEventArgs) Handles TVGroups.NodeMouseClick
        isparentnode = False
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' Users without status are sent to the login form. Other users get the sender ids added to
        ' ComboBox1 again, after any entries already there.
        If MDIJALNEREL.GETSETUserStatus = False Then
            Formlogin.MdiParent = MDIJALNEREL
            Formlogin.Show()
            Formlogin.BringToFront()
            Me.Close()
        Else
            Dim str As String() = MDIJALNEREL.setsenderid
            Dim x As Integer
            For x = 0 To str.Length - 1
                ComboBox1.Items.Add(str(x))
            Next x
        End If
    End Sub
End Class
