Option Strict Off
Option Explicit On

Namespace jalnereldsTableAdapters
    
    '''<summary>
    '''The names of the batch states (table BatchStatus).
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class BatchStatusTableAdapter
        Inherits SqliteTableAdapter
        
        Public Sub New()
            ' Passes Nothing for both arguments, as the other adapters here that only read do.
            MyBase.New(Nothing, Nothing)
        End Sub
        
        Public Overloads Overridable Function Fill(ByVal dataTable As jalnerelds.BatchStatusDataTable) As Integer
            ' The alias only respells id as ID in the result. Type and nb come through as stored,
            ' with no filter or order.
            Return Me.FillBy(dataTable, "SELECT id AS ID, Type, nb FROM BatchStatus")
        End Function
    End Class
End Namespace
