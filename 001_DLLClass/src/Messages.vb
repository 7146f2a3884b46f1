Public Class Messages
    Public Shared Function GetMessageStringOnSendSms(ByVal type As Integer) As String

        ' These codes match the values returned by ClassSendMessage; any other value, including a
        ' positive gateway batch number, gives "error".
        Select Case type
            Case -10 '/session time out
                Return "Session Time Out"
            Case -11  '/Exception Error
                Return "Exception Error"
            Case -2 '/message sent to 0 receivers
                Return "Message sent to 0 receivers"
            Case -3 '/You don't have enough credit
                Return "You don't Have Enough Credit"
            Case -4 '/Error in receiver list
                Return "Error in receiver list"
            Case -7 '/bug
                Return "Faild to Send Message"
            Case -9 '/send succssfully
                Return "Send Successfully"
                Case Else  '/bug
            Return "error"

        End Select
    End Function
End Class
