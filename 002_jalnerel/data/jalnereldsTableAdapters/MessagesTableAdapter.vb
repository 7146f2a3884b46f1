Option Strict Off
Option Explicit On

Namespace jalnereldsTableAdapters
    
    '''<summary>
    '''Saved messages, the drafts (table Messages).
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class MessagesTableAdapter
        Inherits SqliteTableAdapter
        
        ''' <summary>
        ''' Rows saved through Update are found by MessageId, while only MessageBody,
        ''' LinkMessageType and CreateDate are written, so the adapter's own insert and update
        ''' commands never set MessageId.
        ''' </summary>
        Public Sub New()
            MyBase.New("Messages", "MessageId", "MessageBody", "LinkMessageType", "CreateDate")
        End Sub
        
        Public Overloads Overridable Function Fill(ByVal dataTable As jalnerelds.MessagesDataTable) As Integer
            Return Me.FillBy(dataTable, "SELECT MessageId, MessageBody, LinkMessageType, CreateDate FROM Messages")
        End Function
        
        ''' <summary>
        ''' Gives an empty Nullable when Messages has no rows, since MAX over no rows is NULL and
        ''' ExecuteScalar maps NULL to no value.
        ''' </summary>
        Public Overridable Function GetMaxId() As Global.System.Nullable(Of Integer)
            Return Me.ExecuteScalar("SELECT MAX(MessageId) FROM Messages")
        End Function
        
        ''' <summary>
        ''' MessageId is not among the inserted columns; the result is the number of rows inserted,
        ''' 1 when the insert succeeds.
        ''' </summary>
        Public Overridable Function InsertMessage(ByVal MessageBody As String, ByVal LinkMessageType As Global.System.Nullable(Of Short), ByVal CreateDate As String) As Integer
            Return Me.ExecuteNonQuery("INSERT INTO Messages (MessageBody, LinkMessageType, CreateDate) VALUES (?, ?, ?)", MessageBody, LinkMessageType, CreateDate)
        End Function
        
        Public Overridable Function DeleteMessage(ByVal MessageId As Integer) As Integer
            Return Me.ExecuteNonQuery("DELETE FROM Messages WHERE (MessageId = ?)", MessageId)
        End Function
        
        ''' <summary>
        ''' Rewrites only MessageBody, so LinkMessageType and CreateDate stay as they were; returns
        ''' 0 when no row has that MessageId.
        ''' </summary>
        Public Overridable Function UpdateMessage(ByVal MessageBody As String, ByVal MessageId As Integer) As Integer
            Return Me.ExecuteNonQuery("UPDATE Messages SET MessageBody = ? WHERE (MessageId = ?)", MessageBody, MessageId)
        End Function
    End Class
End Namespace
