' Holds a Windows form's own state fields and the declarations of its designer-built controls:
' glass buttons, grids with checkbox and text columns, open and save file dialogs, binding
' sources, table adapters and a typed dataset. The constructor builds the controls through
' InitializeComponent before anything else can use them. Dispose releases the designer component
' container first and then hands cleanup to the base form.
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports Microsoft.VisualBasic
Imports System.Windows.Forms.Application
Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.Data.SqlTypes

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FormAddGroupsContacts
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Starts at -1 rather than the Integer default of 0, so the initial state is not confused with
    ''' a stored value of 0.
    ''' </summary>
    Private GroupId As Integer = -1
    ''' <summary>
    ''' Uses the same -1 starting value as GroupId.
    ''' </summary>
    Private contactid As Integer = -1
    ''' <summary>
    ''' Starts as String.Empty rather than Nothing, so string members and comparisons can run on it
    ''' before any file name is stored.
    ''' </summary>
    Private ExcelFileName As String = String.Empty
    ''' <summary>
    ''' The groups chosen for the current import; each import's choice starts empty. A List does
    ''' not reject repeats, so the same group id can appear more than once unless the caller
    ''' checks first.
    ''' </summary>
    Private ListOfGroupForExcel As New List(Of Integer)

    ''' <summary>
    ''' InitializeComponent must run first: until it does, every WithEvents control field below is
    ''' Nothing, and any code touching them would fail.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are released only on an explicit Dispose call, not on the finalizer path
        ' where disposing is False. The Nothing check covers a form whose container was never
        ' created.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs on both paths and even when components is Nothing, so the base form still frees its
        ' window handle and child controls.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses attach event handlers to these fields. Assigning a new
    ''' object to a field moves those handlers to the new object.
    ''' </summary>
    Friend WithEvents ButtonCan As Glass.GlassButton
    Friend WithEvents ButtonAddnewContact As Glass.GlassButton
    Friend WithEvents ButtonDelete As Glass.GlassButton
    Friend WithEvents ButtonDeleteContact As Glass.GlassButton
    Friend WithEvents GlassButton1 As Glass.GlassButton
    Friend WithEvents ButtonImport As Glass.GlassButton
    ''' <summary>
    ''' The file dialogs and the binding sources are components rather than controls, so they appear
    ''' on no panel.
    ''' </summary>
    Friend WithEvents ofdExcel As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SFDExcel As System.Windows.Forms.SaveFileDialog
    Friend WithEvents DGVContactInGroup As System.Windows.Forms.DataGridView
    Friend WithEvents GlassButtonViewSample As Glass.GlassButton
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents GlassButtonRemoveAll As Glass.GlassButton
    Friend WithEvents GlassButtonRemoveOne As Glass.GlassButton
    Friend WithEvents GlassButtonSaveOne As Glass.GlassButton
    Friend WithEvents GlassButtonSaveAll As Glass.GlassButton
    Friend WithEvents SelectedGroup As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents idgroup As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GroupnameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents DataGridViewGroupForExcel As System.Windows.Forms.DataGridView
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents TextBoxNewGroupAdd As System.Windows.Forms.TextBox
    Friend WithEvents GlassButton2 As Glass.GlassButton
    Friend WithEvents Checked As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents IdgroupDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GroupnameDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MIRERAContactsFullNameBybatchBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MIRERA_ContactsFullNameBybatchTableAdapter As jalnerel.jalnereldsTableAdapters.MIRERA_ContactsFullNameBybatchTableAdapter
    Friend WithEvents MIRERAContactsFullNameBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MIRERA_ContactsFullNameTableAdapter As jalnerel.jalnereldsTableAdapters.MIRERA_ContactsFullNameTableAdapter
    Friend WithEvents Jalnerelds2 As jalnerel.jalnerelds
    Friend WithEvents MIRERAContactsFullNameBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents ContactIDDataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ContactFNameDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ContactIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ContactFNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
