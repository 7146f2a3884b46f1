' Manages contact groups and contacts from one form, reading and writing through typed dataset
' table adapters and helper classes. Two form-level fields, SetGroupid and SetContactid, hold the
' group or contact being edited, and -1 in either means a new record; the save methods read them
' to choose between update and insert, and the cancel and clear methods reset them. Group saves,
' deletes and contact saves each refresh the bound tables afterwards, and they refresh FormSendSms
' when it is open. Server ids found on deleted group or link rows are first copied into the
' deleted-group tables and only then are the rows removed.
Imports Microsoft.Office.Interop

Partial Public Class FormAddGroupsContacts
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Loads the four contact lists for the group selected in LBAllGroup: contacts in the group go
    ''' into Jalnerelds1, contacts outside it go into Jalnerelds, and the full-name lists go into
    ''' Jalnerelds1 and Jalnerelds2. The group id is kept in SetGroupid so SaveGroupChange renames
    ''' this group. With no selection, SetGroupid becomes -1 and every query is rerun with -1 as the
    ''' group key.
    ''' </summary>
    Private Sub FillSelectedGroup()

        If Not LBAllGroup.SelectedItem Is Nothing Then
            Me.MIRERA_ContactsTableAdapter.FillByGroupId(Me.Jalnerelds1.MIRERA_Contacts, LBAllGroup.SelectedValue)
            Me.MIRERA_ContactsTableAdapter.FillByNotInGroup(Me.Jalnerelds.MIRERA_Contacts, LBAllGroup.SelectedValue)
            Me.MIRERA_ContactsFullNameTableAdapter.FillByGroupName(Me.Jalnerelds1.MIRERA_ContactsFullName, LBAllGroup.SelectedValue)
            Me.MIRERA_ContactsFullNameTableAdapter.FillByNotInGroup(Me.Jalnerelds2.MIRERA_ContactsFullName, LBAllGroup.SelectedValue)
            SetGroupid = LBAllGroup.SelectedValue
            TextBoxAddGroup.Text = LBAllGroup.Text
            PanelAddGroup.Visible = True
        Else
            TextBoxAddGroup.Text = String.Empty
            SetGroupid = -1
            MIRERA_ContactsTableAdapter.FillByGroupId(Jalnerelds1.MIRERA_Contacts, -1)
            MIRERA_ContactsTableAdapter.FillByNotInGroup(Jalnerelds.MIRERA_Contacts, -1)
            MIRERA_ContactsFullNameTableAdapter.FillByGroupName(Jalnerelds1.MIRERA_ContactsFullName, -1)
            MIRERA_ContactsFullNameTableAdapter.FillByNotInGroup(Jalnerelds2.MIRERA_ContactsFullName, -1)

        End If
    End Sub
    ''' <summary>
    ''' Me.Invoke runs the delegate synchronously on the form's UI thread, and a click handler is
    ''' already on that thread, so SaveGroupChange runs in place before the handler returns.
    ''' </summary>
    Private Sub ButtonSaveGroup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSaveGroup.Click
        Dim m_DEL As DEl = New DEl(AddressOf SaveGroupChange)
        Me.Invoke(m_DEL)


    End Sub
    ''' <summary>
    ''' Renames the group when SetGroupid holds an id and adds a group when it is -1, then reloads
    ''' the group table and FormSendSms.
    ''' </summary>
    Private Sub SaveGroupChange()

        If TextBoxAddGroup.Text = String.Empty Then
            MessageBox.Show("Group Name is Empty", "Jalnerel.com")
        Else
            If Not SetGroupid = -1 Then
                Dim groups As New mirera_group
                Dim grpcontact As New mirera_contactgroup
                groups.updategroupname(TextBoxAddGroup.Text, SetGroupid)
            Else
                Dim groups As New mirera_group
                Dim grpcontact As New mirera_contactgroup
                ' After the insert, the largest group id is read back as the new group's id, so a
                ' second save on the same panel renames this group and adds no duplicate.
                groups.addgroup(TextBoxAddGroup.Text)
                SetGroupid = groups.getMaxId

            End If

            ' Reloading grouptable is needed so that LBAllGroup shows the new or renamed group.
            Me.GrouptableTableAdapter.Fill(Jalnerelds.grouptable)
            If FormSendSms.Visible = True Then
                FormSendSms.SetContact()
                FormSendSms.setgroups()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Clearing SetGroupid to -1 means the next group save adds a group and does not rename the one
    ''' last selected.
    ''' </summary>
    Private Sub ButtonCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCancel.Click
        TextBoxAddGroup.Text = String.Empty
        SetGroupid = -1
        PanelAddGroup.Visible = False
    End Sub

    Private Sub ButtonEditContact_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEditContact.Click

        ' SelectedCells is checked so that SelectedCells(0) on the next lines always has a cell to
        ' read.
        If DGVAllContacts.SelectedCells Is Nothing OrElse DGVAllContacts.SelectedCells.Count = 0 Then
            MessageBox.Show("No contact Select for Edit", "Jalnerel.com")
            Exit Sub
        End If
        ' Every field is emptied first, so a field this contact leaves null shows empty.
        ClearContactField()
        ' Takes the contact id from the first column of the row that holds the first selected
        ' cell, whichever column the user clicked.
        SetContactid = DGVAllContacts.Rows(DGVAllContacts.SelectedCells(0).RowIndex).Cells(0).Value

        Dim mourcontact As New mirera_contact
        Dim dtcontact As New Jalnerelds.MIRERA_ContactsDataTable
        dtcontact = mourcontact.getcontactbyId(SetContactid)
        If dtcontact.Rows.Count > 0 Then
            Dim rowcontact As Jalnerelds.MIRERA_ContactsRow = dtcontact.Item(0)
            TextBoxFName.Text = rowcontact.ContactFName

            TextBoxLName.Text = rowcontact.ContactLName
            ' Reading a typed-row column that holds DBNull throws, so each optional field is read
            ' in its own Try and one missing value leaves only that box empty.
            Try
                TextBoxMName.Text = rowcontact.ContactMiddleName
            Catch ex As Exception
            End Try

            Try
                TextBoxBirthday.Text = rowcontact.ContactBirthday
            Catch ex As Exception

            End Try
            Try
                TextBoxNickName.Text = rowcontact.ContactNickName
            Catch ex As Exception

            End Try

            Try
                ' FindString matches by case-insensitive prefix, so the title is added only when
                ' no item starts with it, which lets SelectedItem take a title that is not in the
                ' list.
                If CBTittle.FindString(rowcontact.ContactTitle) = -1 Then
                    CBTittle.Items.Add(rowcontact.ContactTitle)
                End If
                CBTittle.SelectedItem = rowcontact.ContactTitle
            Catch ex As Exception

            End Try
            Try
                TextBoxPhone.Text = rowcontact.ContactPhone
            Catch ex As Exception

            End Try
            Try
                TextBoxEmail.Text = rowcontact.ContactEmail
            Catch ex As Exception

            End Try
            Try
                TextBoxFax.Text = rowcontact.ContactFax
            Catch ex As Exception

            End Try
            Try
                cbcountryname.SelectedValue = rowcontact.LinkCountry
            Catch ex As Exception

            End Try
            Dim mourcnt As New mirera_country
            Dim dtcount As New Jalnerelds.countrytableDataTable
            ' The calling code is looked up for whatever country the combo now shows, and it must
            ' be filled in before the mobile number is split on its length.
            dtcount = mourcnt.getcoutrycallcode(cbcountryname.SelectedValue)
            Try
                TextBoxcountrycallcode.Text = dtcount.Item(0).countrycallingcode
            Catch ex As Exception

            End Try
            Try
                ' The mobile is stored as code, dash, number, so the code's length plus one is
                ' skipped: stored "44-71234" with code "44" gives Substring(3) = "71234".
                TextBoxMobile.Text = rowcontact.ContactMobile.Substring(TextBoxcountrycallcode.Text.Length + 1)
            Catch ex As Exception

            End Try
            Try
                TextBoxCompany.Text = rowcontact.ContactCompany
            Catch ex As Exception

            End Try
            Try
                TextBoxDepartment.Text = rowcontact.CantactDepartment
            Catch ex As Exception

            End Try
            Try
                TextBoxPOBox.Text = rowcontact.ContactPOBox
            Catch ex As Exception

            End Try

            If Not SetContactid = -1 Then
                Dim grpcontact As New mirera_contactgroup
                ' In DGVGroupsForContacts, cell 1 holds the group id and cell 0 holds the check
                ' box, which is ticked when a link between this contact and that group exists.
                For Each dr As DataGridViewRow In DGVGroupsForContacts.Rows
                    If grpcontact.GetDataByGroupContact(SetContactid, dr.Cells(1).Value) Then
                        Dim CCheck As DataGridViewCheckBoxCell = dr.Cells(0)
                        CCheck.Value = True

                    Else
                        Dim Cheak As DataGridViewCheckBoxCell = dr.Cells(0)
                        Cheak.Value = False

                    End If
                Next
            End If
            TabControl1.SelectedTab = TabPageAddContacts
        End If
    End Sub

    ''' <summary>
    ''' The check cells are set by code, so whenever the group grid rebinds while the add-contact
    ''' tab is showing, they are set again from the stored links, or all cleared when SetContactid
    ''' is -1.
    ''' </summary>
    Private Sub DGVGroupsForContacts_DataBindingComplete(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewBindingCompleteEventArgs) Handles DGVGroupsForContacts.DataBindingComplete

        If Not SetContactid = -1 And TabControl1.SelectedTab Is TabPageAddContacts Then
            Dim grpcontact As New mirera_contactgroup
            For Each dr As DataGridViewRow In DGVGroupsForContacts.Rows
                If grpcontact.GetDataByGroupContact(SetContactid, dr.Cells(1).Value) Then
                    Dim Cheak As DataGridViewCheckBoxCell = dr.Cells(0)
                    Cheak.Value = True
                Else
                    Dim Chek As DataGridViewCheckBoxCell = dr.Cells(0)
                    Chek.Value = False

                End If
            Next

        ElseIf SetContactid = -1 And TabControl1.SelectedTab Is TabPageAddContacts Then
            For Each dr As DataGridViewRow In DGVGroupsForContacts.Rows
                dr.Cells(0).Value = False

            Next
        End If
    End Sub

    Private Sub ButtonSaveContact_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSaveContact.Click
        Dim groupnum As Integer
        Dim grpcnt As New jalnereldsTableAdapters.contactgroupTableAdapter
        Dim cgtable As New jalnereldsTableAdapters.contactgroup1TableAdapter
        Dim dtcontactgroup1 As New jalnerelds.contactgroup1DataTable

        Dim MRFunction As New DLLClass.mrFunctions
        ' A contact can be saved only when both a calling code and a mobile number are given.
        If TextBoxcountrycallcode.Text = String.Empty Or TextBoxMobile.Text = String.Empty Then
            MessageBox.Show("Mobile Number And Country Calling Code Required", "Jalnerel.com")

        Else
            Dim mourcontact As New mirera_contact
            ' NumberIsValid returns the filtered number, or "-1" when the number is invalid; the
            ' duplicate lookup uses the stored "code-number" form.
            Dim filterNumberResult As String = MRFunction.NumberIsValid(TextBoxcountrycallcode.Text, TextBoxMobile.Text)
            ' The duplicate check runs only when a contact is being added (SetContactid = -1), so
            ' an edited contact keeps its own number.
            If mourcontact.GetDataExistmobileNumber(TextBoxcountrycallcode.Text.Trim + "-" + filterNumberResult) And SetContactid = -1 Then
                MessageBox.Show("Mobile Number already exist in your phone book", "Jalnerel.com")

                Exit Sub
            ElseIf MRFunction.NumberIsValid(TextBoxcountrycallcode.Text, TextBoxMobile.Text) = "-1" Then
                MessageBox.Show("Invalid Mobile Number", "Jalnerel.com")
                Exit Sub
            End If
            filterNumberResult = MRFunction.NumberIsValid(TextBoxcountrycallcode.Text, TextBoxMobile.Text)
            If TextBoxFName.Text = String.Empty Or TextBoxLName.Text = String.Empty Then
                MessageBox.Show("First name and Last Name are Required Information", "Jalnerel.com")
                Exit Sub
            End If

            ' The birthday is passed as Nothing unless the text parses as a date, so free text is
            ' never stored.
            Dim contactbirthday As String = Nothing
            If IsDate(TextBoxBirthday.Text) Then
                contactbirthday = TextBoxBirthday.Text
            End If

            Dim deletedcontactgroup As New jalnereldsTableAdapters.DeletedContactGroupTableAdapter

            ' On an edit, the contact's group links are deleted and rebuilt from the check boxes
            ' below. Each link that already carries a server id greater than zero is copied to
            ' DeletedContactGroup first, so its removal is kept on record.
            If SetContactid <> -1 Then
                dtcontactgroup1 = cgtable.GetDataBylinkidcontact(SetContactid)
                For Each row As Jalnerelds.contactgroup1Row In dtcontactgroup1.Rows
                    If row.serverContactGroupId > 0 Then
                        deletedcontactgroup.InsertQuery(row.serverContactGroupId, row.idcontactgroup)
                    End If
                Next

                grpcnt.Deletecontactgroup(SetContactid)


                Dim mourcntadp As New jalnereldsTableAdapters.MIRERA_ContactsTableAdapter()

                ' When no title is selected, a single space is passed as the title in place of
                ' Nothing.
                mourcntadp.UpdateContact(TextBoxFName.Text, TextBoxMName.Text, TextBoxLName.Text, _
                                         contactbirthday, CType(IIf(CBTittle.SelectedItem Is Nothing, _
                                        " ", CBTittle.SelectedItem), String), TextBoxNickName.Text, _
                                        TextBoxCompany.Text, TextBoxDepartment.Text, -1, TextBoxPhone.Text, _
                                        TextBoxcountrycallcode.Text + "-" + filterNumberResult, TextBoxFax.Text, _
                                        TextBoxEmail.Text, String.Empty, String.Empty, _
                                        TextBoxPOBox.Text, cbcountryname.SelectedValue, -1, -1, False, SetContactid)

            Else
                Dim mourcntadp As New jalnereldsTableAdapters.MIRERA_ContactsTableAdapter()

                mourcntadp.InsertContact(TextBoxFName.Text, TextBoxMName.Text, TextBoxLName.Text, _
                                         contactbirthday, CType(IIf(CBTittle.SelectedItem Is Nothing, _
                                         " ", CBTittle.SelectedItem), String), TextBoxNickName.Text, _
                                         TextBoxCompany.Text, TextBoxDepartment.Text, -1, TextBoxPhone.Text, _
                                         TextBoxcountrycallcode.Text + "-" + filterNumberResult, TextBoxFax.Text, _
                                         TextBoxEmail.Text, String.Empty, String.Empty, _
                                         TextBoxPOBox.Text, cbcountryname.SelectedValue, -1, -1, False)
                ' The new contact's id is taken as the largest id after the insert, so the group
                ' links below point at this contact.
                SetContactid = mourcntadp.GetMaxId

            End If

            groupnum = 0
            ' Each row whose check cell compares equal to "true" gets a link to the saved contact,
            ' and groupnum counts these links.
            For Each row As DataGridViewRow In DGVGroupsForContacts.Rows
                If row.Cells(0).Value = "true" Then
                    grpcnt.Insertcontactgroup(SetContactid, row.Cells(1).Value)
                    groupnum += 1
                End If
            Next
            ' When at least one link was written, FormSendSms reloads its groups; when none was
            ' written, it reloads its contacts.
            If FormSendSms.Visible Then
                If groupnum > 0 Then
                    FormSendSms.setgroups()
                Else
                    FormSendSms.SetContact()
                End If
            End If
            Dim dt As New Jalnerelds.MIRERA_ContactsDataTable
            Me.MIRERA_ContactsTableAdapter.Fill(dt)
            ' The data source is set to Nothing first so the grid drops its old binding and
            ' rebuilds from the freshly filled table.
            DGVAllContacts.DataSource = Nothing
            DGVAllContacts.DataSource = dt
            SetContactid = -1
            ClearContactField()
        End If

    End Sub

    ''' <summary>
    ''' Empties every contact field, unticks every group check box and sets SetContactid to -1, so
    ''' the next save inserts a new contact.
    ''' </summary>
    Sub ClearContactField()
        TextBoxFName.Text = String.Empty
        TextBoxLName.Text = String.Empty
        TextBoxMName.Text = String.Empty
        TextBoxBirthday.Text = String.Empty
        TextBoxNickName.Text = String.Empty
        CBTittle.SelectedIndex = -1
        TextBoxPhone.Text = String.Empty
        TextBoxEmail.Text = String.Empty
        TextBoxFax.Text = String.Empty
        cbcountryname.SelectedValue = -1
        TextBoxcountrycallcode.Text = String.Empty
        TextBoxMobile.Text = String.Empty
        TextBoxCompany.Text = String.Empty
        TextBoxDepartment.Text = String.Empty
        TextBoxPOBox.Text = String.Empty
        ' The calling-code box is cleared and then prefilled with "961", so a new contact starts
        ' with that code.
        TextBoxcountrycallcode.Text = "961"
        For Each dr As DataGridViewRow In DGVGroupsForContacts.Rows
            dr.Cells(0).Value = False

        Next
        SetContactid = -1
    End Sub

    ''' <summary>
    ''' The form is cleared before the tab switch, so the add-contact tab opens on a blank contact.
    ''' </summary>
    Private Sub ButtonAddnewContact_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAddnewContact.Click

        ClearContactField()
        TabControl1.SelectedTab = TabPageAddContacts

    End Sub

    Private Sub ButtonCan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCan.Click
        ClearContactField()
        TabControl1.SelectedTab = TabPageContacts
    End Sub

    ''' <summary>
    ''' Deletes the selected group: link rows that have a server id are copied to
    ''' DeletedContactGroup, all links for the group are removed, the group's server id is recorded
    ''' in DeletedGroup when it is above zero, and then the group row is deleted.
    ''' </summary>
    Private Sub ButtonDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDelete.Click
        If Not LBAllGroup.SelectedItem Is Nothing Then

            Dim cggrouptable As New jalnerel.jalnereldsTableAdapters.contactgroupTableAdapter
            Dim cgdt As New jalnerelds.contactgroupDataTable

            cgdt = cggrouptable.GetDataBygroupidWithServerId(LBAllGroup.SelectedValue)
            Dim deleteddetail As New jalnereldsTableAdapters.DeletedContactGroupTableAdapter
            For Each cgrow As jalnerelds.contactgroupRow In cgdt.Rows
                deleteddetail.InsertQuery(cgrow.Item("servercontactgroupid"), cgrow.idcontactgroup)
            Next
            cggrouptable.DeleteByGroup(LBAllGroup.SelectedValue)
            Dim grptable As New jalnerel.jalnereldsTableAdapters.grouptableTableAdapter
            ' The group's server id must be read before DeleteByID removes the row; this assumes
            ' the lookup returns at least one row.
            Dim serverid As String = grptable.GetDataBygroupidWithServerId(LBAllGroup.SelectedValue)(0).Item("serverid")
            Dim deletedgroup As New jalnereldsTableAdapters.DeletedGroupTableAdapter
            If serverid > 0 Then
                deletedgroup.InsertQuery(LBAllGroup.SelectedValue, serverid)
            End If
            grptable.DeleteByID(LBAllGroup.SelectedValue)
            GrouptableTableAdapter.Fill(Jalnerelds.grouptable)
            ' FillSelectedGroup is called again after the refill so the contact lists and
            ' SetGroupid follow the new selection, or are reset to -1 when none is left.
            FillSelectedGroup()

        End If
    End Sub

End Class
