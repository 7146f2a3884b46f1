Option Strict Off
Option Explicit On

Namespace jalnereldsTableAdapters
    
    '''<summary>
    '''Where a batch's receivers come from (table BatchRcvList): a contact, a group, an uploaded file or a typed number, each row with -1 in the slots it does not use.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class BatchRcvListTableAdapter
        Inherits SqliteTableAdapter
        
        Public Sub New()
            MyBase.New("BatchRcvList", "BatchRcvListID", "LinkBatch", "LinkContact", "LinkGroup", "UploadFile", "AdditionalNumber")
        End Sub
        
        Public Overridable Function InsertBatchRcvList(ByVal LinkBatch As Global.System.Nullable(Of Integer), ByVal LinkContact As Global.System.Nullable(Of Integer), ByVal LinkGroup As Global.System.Nullable(Of Integer), ByVal UploadFile As String, ByVal AdditionalNumber As String) As Integer
            Return Me.ExecuteNonQuery("INSERT INTO BatchRcvList (LinkBatch, LinkContact, LinkGroup, UploadFile, AdditionalNumber) VALUES (?, ?, ?, ?, ?)", LinkBatch, LinkContact, LinkGroup, UploadFile, AdditionalNumber)
        End Function
    End Class
End Namespace
