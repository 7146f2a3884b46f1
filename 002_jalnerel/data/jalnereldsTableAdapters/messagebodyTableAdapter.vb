Option Strict Off
Option Explicit On

Namespace jalnereldsTableAdapters
    
    '''<summary>
    '''Message bodies (table messagebody); nothing reads them.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class messagebodyTableAdapter
        Inherits SqliteTableAdapter
        
        Public Sub New()
            MyBase.New("messagebody", "idmessage", "messagebody", "createdate")
        End Sub
    End Class
End Namespace
