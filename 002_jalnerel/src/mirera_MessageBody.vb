' Inserts, deletes and updates message bodies and reads the highest message id. Each method
' forwards its arguments to the generated messages table adapter and returns that adapter's
' result.
Imports Microsoft.VisualBasic
Imports System
Imports System.Data
Imports System.Data.SqlClient
Imports System.ComponentModel
Imports jalnerel.jalnereldsTableAdapters
Public Class mirera_MessageBody

	Private _adapter As MessagesTableAdapter
    Public ReadOnly Property Adapter() As MessagesTableAdapter
        Get
            ' _adapter is unassigned in this class, so each call works through a freshly built
            ' adapter.
            If (_adapter Is Nothing) Then
                Return New MessagesTableAdapter()
            Else
                Return _adapter
            End If
        End Get
    End Property
    'insert Message Body 
    <System.ComponentModel.DataObjectMethodAttribute(ComponentModel.DataObjectMethodType.Select, False)> _
    Public Function insertnewmessage(ByVal MessageBody As String, ByVal linkmessageType As Integer, ByVal createdate As String) As Integer
        ' createdate arrives as a String and is handed on without parsing, so its format is
        ' whatever the adapter and database accept.
        Return Adapter.InsertMessage(MessageBody, linkmessageType, createdate)
    End Function
    <System.ComponentModel.DataObjectMethodAttribute(ComponentModel.DataObjectMethodType.Select, False)> _
    Public Function DeleteMessage(ByVal MessageId As Integer) As Integer
        Return Adapter.DeleteMessage(MessageId)
    End Function
    <System.ComponentModel.DataObjectMethodAttribute(ComponentModel.DataObjectMethodType.Select, False)> _
    Public Function UpdateMessage(ByVal messagebody As String, ByVal IdMessage As Integer) As Integer
        Return Adapter.UpdateMessage(messagebody, IdMessage)
    End Function
    Public Function GetMax() As Integer
        Return Adapter.GetMaxId()
    End Function
End Class
