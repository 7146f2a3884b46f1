' Keeps the form's contact lists in step with one chosen group and gathers group ids for an Excel
' import. Selecting a group in LBAllGroup, or returning to the first tab, fills the in-group
' contacts into Jalnerelds1 and the out-of-group contacts into Jalnerelds and Jalnerelds2, then
' stores the id in SetGroupid. RefillGrid repeats those fills from SetGroupid, so a group must be
' selected first for a refill to show the same group. GlassButton2 builds ListOfGroupForExcel from
' an optional new group and the checked grid rows, then opens the Excel file dialog.
Imports System.IO
Imports System.Data.OleDb


Partial Public Class FormAddGroupsContacts
    Inherits System.Windows.Forms.Form

    Public Sub RefillGrid()
        ' The group table is reloaded first so that a group added just before, as in
        ' GlassButton2_Click, appears in the list.
        Me.GrouptableTableAdapter.Fill(Jalnerelds.grouptable)
        ' Jalnerelds1 takes the contacts inside the group and Jalnerelds those outside it, so both
        ' lists can be bound at once; every fill here passes the same SetGroupid to keep them
        ' matched.
        Me.MIRERA_ContactsTableAdapter.FillByGroupId(Jalnerelds1.MIRERA_Contacts, CType(SetGroupid, Integer?))
        Me.MIRERA_ContactsTableAdapter.FillByNotInGroup(Jalnerelds.MIRERA_Contacts, CType(SetGroupid, Integer?))
        Me.MIRERA_ContactsFullNameTableAdapter.FillByGroupName(Jalnerelds1.MIRERA_ContactsFullName, CType(SetGroupid, Integer?))
        Me.MIRERA_ContactsFullNameTableAdapter.FillByNotInGroup(Jalnerelds2.MIRERA_ContactsFullName, CType(SetGroupid, Integer?))

    End Sub
    Private Sub GlassButton2_Click(sender As Object, e As EventArgs) Handles GlassButton2.Click
        Dim CountOfGroups As Integer = 0
        ' The list is cleared on each click, so ids from an earlier import never carry over.
        ListOfGroupForExcel.Clear()
        If Not TextBoxNewGroupAdd.Text = String.Empty Then
            Dim m As New mirera_group

            m.addgroup(TextBoxNewGroupAdd.Text)
            ' The new group's id is read back through getMaxId, so addgroup must run before it.
            ListOfGroupForExcel.Add(m.getMaxId)
            CountOfGroups = CountOfGroups + 1
        End If

        For Each r As DataGridViewRow In DataGridViewGroupForExcel.Rows

            ' Column 0 holds the selection checkbox and column 1 the group id; a checked row adds
            ' its id after any new group's id.
            Dim chk As DataGridViewCheckBoxCell = r.Cells(0)
            If chk.Value = True Then

                ListOfGroupForExcel.Add(CType(r.Cells(1).Value, Integer))
                CountOfGroups = CountOfGroups + 1


            End If


        Next

        ' The first filter entry accepts both .xls and .xlsx, while the second shows only .xlsx
        ' files.
        ofdExcel.Filter = "Excel File (*.xls;*.xlsx)|*.xls;*.xlsx|(*.xlsx)|*.xlsx"
        ofdExcel.ShowDialog()
        ' These steps run whatever the dialog returns, including when it is cancelled.
        Panel6.Visible = False
        Me.RefillGrid()

        TextBoxNewGroupAdd.Text = String.Empty


    End Sub


    Private Sub LBAllGroup_SelectedIndexChanged_1(sender As Object, e As EventArgs) Handles LBAllGroup.SelectedIndexChanged

        If Not LBAllGroup.SelectedItem Is Nothing Then

            Me.MIRERA_ContactsTableAdapter.FillByGroupId(Jalnerelds1.MIRERA_Contacts, CType(LBAllGroup.SelectedValue, Integer?))
            Me.MIRERA_ContactsTableAdapter.FillByNotInGroup(Jalnerelds.MIRERA_Contacts, CType(LBAllGroup.SelectedValue, Integer?))


            Me.MIRERA_ContactsFullNameTableAdapter.FillByGroupName(Jalnerelds1.MIRERA_ContactsFullName, CType(LBAllGroup.SelectedValue, Integer?))
            Me.MIRERA_ContactsFullNameTableAdapter.FillByNotInGroup(Jalnerelds2.MIRERA_ContactsFullName, CType(LBAllGroup.SelectedValue, Integer?))
            ' SetGroupid is stored after the fills so that a later RefillGrid reloads this same
            ' group.
            SetGroupid = LBAllGroup.SelectedValue


            TextBoxAddGroup.Text = LBAllGroup.Text


            PanelAddGroup.Visible = True

        End If
    End Sub

    Private Sub TabControl1_SelectedIndexChanged(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Despite its name, this handles SelectedIndexChanged, and only switching to tab 0 refreshes
    ''' the lists.
    ''' </summary>
    Private Sub TabControl1_TabIndexChanged(sender As Object, e As EventArgs) Handles TabControl1.SelectedIndexChanged
        If TabControl1.SelectedIndex = 0 Then

            If Not LBAllGroup.SelectedItem Is Nothing Then

                Me.MIRERA_ContactsTableAdapter.FillByGroupId(Jalnerelds1.MIRERA_Contacts, CType(LBAllGroup.SelectedValue, Integer?))
                Me.MIRERA_ContactsTableAdapter.FillByNotInGroup(Jalnerelds.MIRERA_Contacts, CType(LBAllGroup.SelectedValue, Integer?))


                Me.MIRERA_ContactsFullNameTableAdapter.FillByGroupName(Jalnerelds1.MIRERA_ContactsFullName, CType(LBAllGroup.SelectedValue, Integer?))
                Me.MIRERA_ContactsFullNameTableAdapter.FillByNotInGroup(Jalnerelds2.MIRERA_ContactsFullName, CType(LBAllGroup.SelectedValue, Integer?))
                SetGroupid = LBAllGroup.SelectedValue


                TextBoxAddGroup.Text = LBAllGroup.Text


                PanelAddGroup.Visible = True
            Else
                ' SetGroupid is left unchanged in this branch, so a later RefillGrid still uses
                ' the last selected group.
                Me.MIRERA_ContactsTableAdapter.FillByGroupId(Jalnerelds1.MIRERA_Contacts, -1)
                Me.MIRERA_ContactsTableAdapter.FillByNotInGroup(Jalnerelds.MIRERA_Contacts, -1)


                Me.MIRERA_ContactsFullNameTableAdapter.FillByGroupName(Jalnerelds1.MIRERA_ContactsFullName, -1)
                Me.MIRERA_ContactsFullNameTableAdapter.FillByNotInGroup(Jalnerelds2.MIRERA_ContactsFullName, -1)


            End If
        End If
    End Sub

    Private Delegate Sub DEl()
End Class
