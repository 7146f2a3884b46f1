''' <summary>
''' Starts the SMS gateway's stand-in (stubs/gateway, built beside the tests) on a free loopback port
''' with a fresh copy of its accounts, points DLLClass's proxy setting at it, and stops it when
''' disposed: each test that uses one starts from the accounts file's state.
''' </summary>
Public Class Gateway
    Implements IDisposable

    Private ReadOnly server As Process
    Private ReadOnly accounts As String = IO.Path.GetTempFileName()

    Public Sub New()
        Dim dir = AppDomain.CurrentDomain.BaseDirectory
        IO.File.Copy(IO.Path.Combine(dir, "accounts.txt"), accounts, True)
        Dim free As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        free.Start()
        Dim port = CType(free.LocalEndpoint, Net.IPEndPoint).Port
        free.Stop()
        server = Process.Start(New ProcessStartInfo("mono", String.Format("""{0}"" {1} ""{2}""", IO.Path.Combine(dir, "gateway.exe"), port, accounts)) With {.UseShellExecute = False})
        DLLClass.My.MySettings.Default("DLLClass_JalnerelWebReferences_Service") = "http://127.0.0.1:" & port & "/Service.asmx"
        Dim until = Date.Now.AddSeconds(60)
        Do
            Try
                Call New DLLClass.JalnerelWebReferences.Service().isAlive("")
                Exit Do
            Catch ex As Net.WebException When Date.Now < until AndAlso Not server.HasExited
                Threading.Thread.Sleep(200)
            End Try
        Loop
    End Sub

    ''' <summary>Logs in through the proxy (the accounts' passwords are their user names); the session id.</summary>
    Public Function LogIn(ByVal user As String) As String
        Return New DLLClass.JalnerelWebReferences.Service().LogInV(user, user, "2.1.2.2")(0)
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        server.Kill()
        server.WaitForExit()
        IO.File.Delete(accounts)
    End Sub
End Class
