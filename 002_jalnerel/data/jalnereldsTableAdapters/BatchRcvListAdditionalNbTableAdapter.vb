Option Strict Off
Option Explicit On

Namespace jalnereldsTableAdapters
    
    '''<summary>
    '''The numbers typed for a batch (rows of BatchRcvList).
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class BatchRcvListAdditionalNbTableAdapter
        Inherits SqliteTableAdapter
        
        Public Sub New()
            ' The table and the three columns named here are the same ones, in the same order,
            ' that FillForAdditionalNumber selects.
            MyBase.New("BatchRcvList", "BatchRcvListID", "LinkBatch", "AdditionalNumber")
        End Sub
        
        Public Overridable Function FillForAdditionalNumber(ByVal dataTable As jalnerelds.BatchRcvListAdditionalNbDataTable, ByVal LinkBatch As Global.System.Nullable(Of Integer)) As Integer
            ' Keeps only rows whose AdditionalNumber is not the text '-1', the marker a
            ' receiver-list row holds in a slot it does not use. A NULL AdditionalNumber drops out
            ' too, because NULL <> '-1' is not true in SQL.
            Return Me.FillBy(dataTable, "SELECT BatchRcvListID, LinkBatch, AdditionalNumber FROM BatchRcvList WHERE (LinkBatch = ?) AND (AdditionalNumber <> '-1')", LinkBatch)
        End Function
    End Class
End Namespace
