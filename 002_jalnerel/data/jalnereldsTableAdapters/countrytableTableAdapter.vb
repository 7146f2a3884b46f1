Option Strict Off
Option Explicit On

Namespace jalnereldsTableAdapters
    
    '''<summary>
    '''Countries and their calling codes (table countrytable).
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class countrytableTableAdapter
        Inherits SqliteTableAdapter
        
        ''' <summary>
        ''' Every query here starts from this column list, and each lookup appends a WHERE clause
        ''' with one ? placeholder for its single argument.
        ''' </summary>
        Private Const SelectCountries As String = "SELECT idcountry, countrycallingcode, coutryname FROM countrytable"
        
        Public Sub New()
            ' The table name comes first, followed by the three columns the select reads, in the
            ' same order.
            MyBase.New("countrytable", "idcountry", "countrycallingcode", "coutryname")
        End Sub
        
        Public Overloads Overridable Function Fill(ByVal dataTable As jalnerelds.countrytableDataTable) As Integer
            Return Me.FillBy(dataTable, SelectCountries)
        End Function
        
        Public Overridable Function Getcountrycallcode(ByVal idcountry As Integer) As jalnerelds.countrytableDataTable
            ' The id fills the single placeholder, and the result is a new table rather than one
            ' passed in.
            Return Me.GetDataBy(Of jalnerelds.countrytableDataTable)(SelectCountries & " WHERE (idcountry = ?)", idcountry)
        End Function
        
        Public Overridable Function GetDataByCallingCode(ByVal countrycallingcode As Global.System.Nullable(Of Integer)) As jalnerelds.countrytableDataTable
            ' The calling code is bound to the placeholder, so every country stored with that code
            ' is returned.
            Return Me.GetDataBy(Of jalnerelds.countrytableDataTable)(SelectCountries & " WHERE (countrycallingcode = ?)", countrycallingcode)
        End Function
    End Class
End Namespace
