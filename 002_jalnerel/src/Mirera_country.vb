' Looks up country rows through the generated country table adapter, either by country id or by
' numeric calling code, and returns typed country tables.
Imports Microsoft.VisualBasic
Imports System
Imports System.Data
Imports System.Data.SqlClient
Imports System.ComponentModel
Imports jalnerel.jalnereldsTableAdapters
Public Class mirera_country

	Private _adapter As countrytableTableAdapter
    Public ReadOnly Property Adapter() As countrytableTableAdapter
        Get
            ' Left unassigned, so each Adapter read creates a new adapter.
            If (_adapter Is Nothing) Then
                Return New countrytableTableAdapter()
            Else
                Return _adapter
            End If
        End Get
    End Property
    'Get countrys code
    <System.ComponentModel.DataObjectMethodAttribute(ComponentModel.DataObjectMethodType.Select, False)> _
    Public Function getcoutrycallcode(ByVal idcountry As Integer) As jalnerelds.countrytableDataTable
        Return Adapter.Getcountrycallcode(idcountry)
    End Function
    <System.ComponentModel.DataObjectMethodAttribute(ComponentModel.DataObjectMethodType.Select, False)> _
    Public Function GetByCallingCode(ByVal Callingcode As Integer) As jalnerelds.countrytableDataTable
        ' This empty table is discarded once the adapter's result is assigned. Because the calling
        ' code is an Integer, it cannot carry a leading plus sign or leading zeros.
        Dim dtcountry As New jalnerelds.countrytableDataTable
        dtcountry = Adapter.GetDataByCallingCode(Callingcode)
        Return dtcountry
    End Function
End Class
