Option Strict Off
Option Explicit On

Namespace jalnereldsTableAdapters
    
    '''<summary>
    '''The groups a batch is sent to (grouptable joined to BatchRcvList). Read only.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class grouptableByBatchTableAdapter
        Inherits SqliteTableAdapter
        
        Public Sub New()
            ' No table name or columns are given, because this adapter only reads through the join
            ' query below.
            MyBase.New(Nothing, Nothing)
        End Sub
        
        Public Overridable Function FillgourpBybatchid(ByVal dataTable As jalnerelds.grouptableByBatchDataTable, ByVal LinkBatch As Global.System.Nullable(Of Integer)) As Integer
            ' DISTINCT keeps one row per group even when several BatchRcvList rows link the same
            ' group to the batch, and the batch id fills the single placeholder.
            Return Me.FillBy(dataTable, "SELECT DISTINCT g.groupname, g.idgroup FROM grouptable g INNER JOIN BatchRcvList r ON r.LinkGroup = g.idgroup WHERE (r.LinkBatch = ?)", LinkBatch)
        End Function
    End Class
End Namespace
