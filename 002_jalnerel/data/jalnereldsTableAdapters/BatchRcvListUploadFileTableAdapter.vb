Option Strict Off
Option Explicit On

Namespace jalnereldsTableAdapters
    
    '''<summary>
    '''The files uploaded for a batch (rows of BatchRcvList).
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class BatchRcvListUploadFileTableAdapter
        Inherits SqliteTableAdapter
        
        Public Sub New()
            ' Names the same table and columns, in the same order, that FillforUploadFile selects.
            MyBase.New("BatchRcvList", "BatchRcvListID", "LinkBatch", "UploadFile")
        End Sub
        
        Public Overridable Function FillforUploadFile(ByVal dataTable As jalnerelds.BatchRcvListUploadFileDataTable, ByVal LinkBatch As Global.System.Nullable(Of Integer)) As Integer
            ' Three cases drop a row: UploadFile is '-1', UploadFile is the empty string, or
            ' UploadFile is NULL, since NULL <> '-1' is not true in SQL. So a batch whose
            ' receivers came only from contacts, groups or typed numbers fills zero rows.
            Return Me.FillBy(dataTable, "SELECT BatchRcvListID, LinkBatch, UploadFile FROM BatchRcvList WHERE (LinkBatch = ?) AND (UploadFile <> '-1') AND (UploadFile <> '')", LinkBatch)
        End Function
    End Class
End Namespace
