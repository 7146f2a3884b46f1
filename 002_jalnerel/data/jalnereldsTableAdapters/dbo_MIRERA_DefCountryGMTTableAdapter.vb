Option Strict Off
Option Explicit On

Namespace jalnereldsTableAdapters
    
    '''<summary>
    '''Countries and their offsets from GMT (table dbo_MIRERA_DefCountryGMT).
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class dbo_MIRERA_DefCountryGMTTableAdapter
        Inherits SqliteTableAdapter
        
        ''' <summary>
        ''' Both fill methods read this same column list, and FillByGmt only appends an ordering.
        ''' </summary>
        Private Const SelectCountries As String = "SELECT CountryGMTID, CountryName, GMT FROM dbo_MIRERA_DefCountryGMT"
        
        Public Sub New()
            ' The table name comes first, followed by the three selected columns in query order.
            MyBase.New("dbo_MIRERA_DefCountryGMT", "CountryGMTID", "CountryName", "GMT")
        End Sub
        
        Public Overloads Overridable Function Fill(ByVal dataTable As jalnerelds.dbo_MIRERA_DefCountryGMTDataTable) As Integer
            Return Me.FillBy(dataTable, SelectCountries)
        End Function
        
        Public Overridable Function FillByGmt(ByVal dataTable As jalnerelds.dbo_MIRERA_DefCountryGMTDataTable) As Integer
            ' Rows come back sorted by GMT in ascending order, which is SQL's default direction,
            ' while Fill leaves the order to the database.
            Return Me.FillBy(dataTable, SelectCountries & " ORDER BY GMT")
        End Function
    End Class
End Namespace
