''' <summary>
''' Looks up country rows through a countrytableTableAdapter, by country id or by calling code, and
''' returns the adapter's typed tables unchanged. The _adapter field is never set, so each call gets
''' a new adapter.
''' </summary>
Public Class mirera_country
    Dim _adapter As jalnerel.jalnereldsTableAdapters.countrytableTableAdapter
    Public ReadOnly Property Adapter() As jalnerel.jalnereldsTableAdapters.countrytableTableAdapter
        Get
            If _adapter Is Nothing Then
                Return New jalnerel.jalnereldsTableAdapters.countrytableTableAdapter
            Else
                Return _adapter
            End If
        End Get
    End Property
    <System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.[Select], False)> _
    Public Function getcoutrycallcode(ByVal idcountry As Integer) As mourseds.countrytableDataTable
        Return Adapter.Getcountrycallcode(idcountry)
    End Function
    <System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.[Select], False)> _
    Public Function GetByCallingCode(ByVal Callingcode As Integer) As mourseds.countrytableDataTable
        ' Callingcode is an Integer, so a code written with a leading plus sign or zeros must be
        ' converted to a number first.
        Return Adapter.GetDataByCallingCode(Callingcode)

    End Function
End Class
