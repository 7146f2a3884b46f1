' Passes a balance transfer to the web service and returns its integer result. If creating the
' service or the call throws, the exception is caught and the Integer default 0 is returned.
Imports DLLClass.JalnerelWebReferences


Public Class ClassTransferItem


    Public Function TranseferBalance(ByVal username As String, ByVal password As String, ByVal userinfo As String, ByVal type As Integer, ByVal balance As Integer) As Integer
        Dim result As Integer

        Try
            Dim mywebobj As New DLLClass.JalnerelWebReferences.Service
            result = mywebobj.TransferBalance(username, password, userinfo, type, balance)

        Catch ex As Exception

        End Try
        Return result


    End Function

End Class
