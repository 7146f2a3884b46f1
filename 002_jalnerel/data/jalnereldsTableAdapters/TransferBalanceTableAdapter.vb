Option Strict Off
Option Explicit On

Namespace jalnereldsTableAdapters
    
    '''<summary>
    '''The log of balance transfers to other accounts (table TransferBalance).
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class TransferBalanceTableAdapter
        Inherits SqliteTableAdapter
        
        Public Sub New()
            ' Rows are found by ID; UserInfo, DateTransfer, UserName and Balance are the columns
            ' written, so ID is never set by the adapter's own commands.
            MyBase.New("TransferBalance", "ID", "UserInfo", "DateTransfer", "UserName", "Balance")
        End Sub
        
        Public Overloads Overridable Function Fill(ByVal dataTable As jalnerelds.TransferBalanceDataTable) As Integer
            ' With ClearBeforeFill on, the table ends up holding exactly the log's current rows;
            ' returns the number of rows added.
            Return Me.FillBy(dataTable, "SELECT ID, UserInfo, DateTransfer, UserName, Balance FROM TransferBalance")
        End Function
        
        Public Overridable Function InsertTransfer(ByVal UserInfo As String, ByVal DateTransfer As Global.System.Nullable(Of Date), ByVal UserName As String, ByVal Balance As Global.System.Nullable(Of Integer)) As Integer
            ' ID is not among the inserted columns; a DateTransfer or Balance with no value is
            ' stored as NULL.
            Return Me.ExecuteNonQuery("INSERT INTO TransferBalance (UserInfo, DateTransfer, UserName, Balance) VALUES (?, ?, ?, ?)", UserInfo, DateTransfer, UserName, Balance)
        End Function
    End Class
End Namespace
