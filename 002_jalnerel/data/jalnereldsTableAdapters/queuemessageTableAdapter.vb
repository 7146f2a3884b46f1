Option Strict Off
Option Explicit On

Namespace jalnereldsTableAdapters
    
    '''<summary>
    '''Queued messages (table queuemessage); nothing reads them.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class queuemessageTableAdapter
        Inherits SqliteTableAdapter
        
        Public Sub New()
            ' The table name comes first, followed by its four columns. The class adds no queries,
            ' so only the base members reach this table.
            MyBase.New("queuemessage", "idqueue", "queuenumbertosend", "queuemessagebody", "queueetat")
        End Sub
    End Class
End Namespace
