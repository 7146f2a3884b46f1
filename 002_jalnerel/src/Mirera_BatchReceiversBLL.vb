' Exposes a single insert that records a receiver mobile number against a batch and a contact,
' passing the three values straight to the generated BatchReceivers table adapter.
Imports Microsoft.VisualBasic
Imports System
Imports System.Data.SqlClient
Imports System.ComponentModel
Imports jalnerel.jalnereldsTableAdapters
Public Class Mirera_BatchReceiversBLL

	Private _adapter As BatchReceiversTableAdapter
    Public ReadOnly Property Adapter() As BatchReceiversTableAdapter
        Get
            ' _adapter is never set, so each Adapter read constructs a new adapter.
            If (_adapter Is Nothing) Then
                Return New BatchReceiversTableAdapter()
            Else
                Return _adapter
            End If
        End Get
    End Property

    ' Insert 
    <System.ComponentModel.DataObjectMethodAttribute(ComponentModel.DataObjectMethodType.Insert, True)> _
    Public Function InsertBatchReceivers(ByVal LinkBatch As Integer, ByVal contactmobile As String, ByVal linkcontact As Integer) As Integer
        Return Adapter.InsertBatchReceiver(LinkBatch, contactmobile, linkcontact)
    End Function
End Class
