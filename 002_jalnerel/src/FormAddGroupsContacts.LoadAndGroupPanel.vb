' Backs a form that manages contact groups: on load it fills the typed datasets, binds the
' all-contacts grid and opens the first group. The add and edit buttons refill the in-group and
' not-in-group tables and then show the group panel. They also set GroupId through SetGroupid,
' which other code reads to tell a new group from an existing one. The property wrappers let
' callers set the Excel file name, the active tab and the current group and contact ids before or
' after the form opens.
Imports System.Data.SqlClient
Imports Microsoft.Office.Interop

Partial Public Class FormAddGroupsContacts
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Untyped, so the value passes through as Object and is stored in the shared ExcelFileName
    ''' field unchanged.
    ''' </summary>
    Public Property SetGetExcelFileName
        Set(ByVal value)
            ExcelFileName = (value)
        End Set
        Get
            Return ExcelFileName
        End Get
    End Property
    ''' <summary>
    ''' Setting this switches the visible tab, so callers can open the form on a chosen page.
    ''' </summary>
    Public Property SelectTab
        Set(ByVal value)
            TabControl1.SelectedIndex = (value)
        End Set
        Get
            Return TabControl1.SelectedIndex
        End Get
    End Property
    ''' <summary>
    ''' Holds -1 while the panel edits a new group, or else the selected group's id from
    ''' LBAllGroup.SelectedValue.
    ''' </summary>
    Public Property SetGroupid()
        Set(ByVal value)
            GroupId = value
        End Set
        Get
            Return GroupId
        End Get
    End Property
    Public Property SetContactid()
        Set(ByVal value)
            Contactid = value
        End Set
        Get
            Return Contactid
        End Get
    End Property


    ''' <summary>
    ''' Fills the datasets the grids and lists bind to, then selects the first group. Jalnerelds1
    ''' holds the contacts inside the group and Jalnerelds and Jalnerelds2 hold those outside it.
    ''' </summary>
    Private Sub FormAddGroupsContacts_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        MIRERA_ContactsFullNameTableAdapter.Fill(Jalnerelds1.MIRERA_ContactsFullName)
        MIRERA_ContactsFullNameTableAdapter.Fill(Jalnerelds1.MIRERA_ContactsFullName)
        MIRERA_ContactsFullNameTableAdapter.Fill(Jalnerelds2.MIRERA_ContactsFullName)
        MIRERA_ContactsFullNameTableAdapter.Fill(Jalnerelds.MIRERA_ContactsFullName)
        CountrytableTableAdapter.Fill(Jalnerelds1.countrytable)
        MIRERA_ContactsTableAdapter.FillByFullName(Jalnerelds.MIRERA_Contacts)
        GrouptableTableAdapter.Fill(Jalnerelds.grouptable)
        ' Loading with -1 puts the in-group tables into the same state ButtonAddGroup_Click uses
        ' for a new group.
        MIRERA_ContactsTableAdapter.FillByGroupId(Jalnerelds1.MIRERA_Contacts, -1)
        MIRERA_ContactsFullNameTableAdapter.FillByGroupName(Jalnerelds1.MIRERA_ContactsFullName, -1)

      
        ' DGVAllContacts gets its own table, so the not-in-group refills of
        ' Jalnerelds.MIRERA_Contacts do not change what it shows.
        Dim groupadaaa As jalnerelds.MIRERA_ContactsDataTable
        groupadaaa = New jalnerelds.MIRERA_ContactsDataTable
        MIRERA_ContactsTableAdapter.Fill(groupadaaa)
        ' Clearing first drops the earlier binding before the fresh table is attached.
        DGVAllContacts.DataSource = Nothing
        DGVAllContacts.DataSource = groupadaaa


        ' With no groups there is nothing to select, so FillSelectedGroup is skipped and the group
        ' views stay as filled above.
        If LBAllGroup.Items.Count > 0 Then
            LBAllGroup.SelectedIndex = 0
            FillSelectedGroup()
        End If

        ' The first column of each grid is hidden here, after the data is bound; the index throws
        ' if a grid has no columns.
        DGVContacts.Columns(0).Visible = False
        DGVContactInGroup.Columns(0).Visible = False

    End Sub

    Private Sub LBAllGroup_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
       
    End Sub
    Private Sub cbcountryname_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbcountryname.SelectedIndexChanged
        Try
            Dim GetCountryCallcode As New mirera_country()
            ' Takes the first matching country row; if the lookup fails or finds no row, the catch
            ' leaves the calling-code box unchanged.
            Dim GetCallCodeTable As jalnerelds.countrytableRow = GetCountryCallcode.getcoutrycallcode(cbcountryname.SelectedValue)(0)
            TextBoxcountrycallcode.Text = GetCallCodeTable.countrycallingcode
        Catch ex As Exception
        End Try
    End Sub

    Private Sub ButtonAddGroup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAddGroup.Click
        ' All four group tables are refilled with -1 so the panel does not keep contacts from a
        ' group opened earlier.
        MIRERA_ContactsTableAdapter.FillByGroupId(Jalnerelds1.MIRERA_Contacts, -1)
        MIRERA_ContactsFullNameTableAdapter.FillByGroupName(Jalnerelds1.MIRERA_ContactsFullName, -1)

        MIRERA_ContactsFullNameTableAdapter.FillByNotInGroup(Jalnerelds2.MIRERA_ContactsFullName, -1)
        MIRERA_ContactsTableAdapter.FillByNotInGroup(Jalnerelds.MIRERA_Contacts, -1)
        PanelAddGroup.Visible = True
        TextBoxAddGroup.Text = String.Empty
        ' -1 marks the panel as working on a new group. ButtonEdit_Click stores the selected
        ' group's id instead.
        SetGroupid() = -1
    End Sub

    Private Sub ButtonEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEdit.Click
        ' Without a selected group, SelectedValue would have no id to load, so the handler returns
        ' without opening the panel.
        If LBAllGroup.SelectedItem Is Nothing Then Exit Sub

        MIRERA_ContactsTableAdapter.FillByGroupId(Jalnerelds1.MIRERA_Contacts, LBAllGroup.SelectedValue)
        MIRERA_ContactsTableAdapter.FillByNotInGroup(Jalnerelds.MIRERA_Contacts, LBAllGroup.SelectedValue)
        MIRERA_ContactsFullNameTableAdapter.FillByGroupName(Jalnerelds1.MIRERA_ContactsFullName, LBAllGroup.SelectedValue)
        MIRERA_ContactsFullNameTableAdapter.FillByNotInGroup(Jalnerelds2.MIRERA_ContactsFullName, LBAllGroup.SelectedValue)
        SetGroupid() = LBAllGroup.SelectedValue
        ' The group's shown name is loaded as the editable text, so the panel starts from the
        ' current name.
        TextBoxAddGroup.Text = LBAllGroup.Text
        PanelAddGroup.Visible = True
    End Sub

End Class
