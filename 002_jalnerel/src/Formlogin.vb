''' <summary>
''' Logs a user in or out through a web service and pushes the result into shared state on
''' MDIJALNEREL. Connecting calls LogInV and reads the first returned string as either an error code
''' or a session id. On success it uses that session to fetch the balance and sender id, then closes
''' the form. The login button works as a toggle: its caption decides whether loginkey connects or
''' calls SetLoggedOut, and the load handler sets that caption from whether the stored session is
''' still alive. Any exception during login or logout resets everything to the logged-out state.
''' </summary>
Public Class Formlogin
    Public Shared UserBalance As Double 'to get the user balance in form new sms to update after dend.

    ''' <summary>
    ''' Filled by LogInV: index 0 holds an error code or the session id, and index 1 holds an
    ''' optional message that is shown only on success.
    ''' </summary>
    Public Shared ReturnUserLogin() As String 'to get the user credit
    Public Shared sessionid As String 'to get the sessionid of the user

    Public newlogin As New DLLClass.JalnerelWebReferences.Service


#Region "Form LOADER"

    Private Sub Buttonlogin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Buttonlogin.Click
        Call loginkey()
    End Sub

    Private Sub TextBoxusername_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBoxusername.KeyPress

        ' Setting Handled to True drops the keystroke, so semicolons and apostrophes cannot be
        ' typed into the user name.
        e.Handled = IIf(e.KeyChar = ";" Or e.KeyChar = "'", True, False)

    End Sub
    Private Sub TextBoxPassword_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBoxPassword.KeyPress

        e.Handled = IIf(e.KeyChar = ";" Or e.KeyChar = "'", True, False)

    End Sub

    Private Sub loginkey()

        Try

            ' Any caption other than exactly "Connect" takes the logout branch, so the next call
            ' after a successful login disconnects.
            If Buttonlogin.Text = "Connect" Then

                ReturnUserLogin = newlogin.LogInV(TextBoxusername.Text, TextBoxPassword.Text, "2.1.2.2")


                ' Only the three listed negative codes count as failures; any other value is
                ' treated as a session id.
                Select Case ReturnUserLogin(0)
                    'case there is no user
                    Case "-1"
                        MessageBox.Show("Incorrect User Name or Password", "Jalnerel.com")

                        'case the user is not validated yet
                    Case "-2"
                        MessageBox.Show("Not Validated yet", "Jalnerel.com")

                        'case of an error on the server
                    Case "-3"
                        MessageBox.Show("Error on server", "Jalnerel.com")
                        'case the log-in succeeds
                    Case Else

                        'store the return session of the login in a static variable
                        sessionid = ReturnUserLogin(0)
                        ' Index 1 is read only on success, so a successful reply must contain at
                        ' least two elements.
                        If ReturnUserLogin(1) <> String.Empty Then MessageBox.Show(ReturnUserLogin(1), "Jalnerel.com")

                        Dim ret As Double = 0
                        If TextBoxusername.Text = MDIJALNEREL.GetSetUserNameLisence Then
                            MDIJALNEREL.GetSetIsUserLisence = True
                        Else
                            MDIJALNEREL.GetSetIsUserLisence = True
                        End If

                        ' Balance and sender id are both fetched with the new session, so a
                        ' failure here lands in the Catch and undoes the login.
                        ret = newlogin.getBalance(sessionid)
                        'update the main gui with the balance
                        MDIJALNEREL.SetBalance = ret

                        MDIJALNEREL.SetUser = "logged in as " + TextBoxusername.Text
                        MDIJALNEREL.ChangeStatus = "ONLINE"

                        MDIJALNEREL.SetSessionLogIN = ReturnUserLogin(0)
                        MDIJALNEREL.GETSETUserStatus = True
                        MDIJALNEREL.setsenderid = newlogin.getSenderID(sessionid)

                        Buttonlogin.Text = "disonnect"


                        ' Automatic sending is resumed only after the session, status and sender
                        ' id have been stored.
                        If MDIJALNEREL.GetSetSendTimer = True Then
                            MDIJALNEREL.SendAuto()
                        End If

                        Me.Close()
                End Select

                'clear password

                TextBoxPassword.Text = Nothing
            Else
                'loged out

                SetLoggedOut()
            End If

            'conection with server problem
        Catch ex As Exception

            'return to the logged out state
            SetLoggedOut()

            MessageBox.Show("The Connection with server is not available", "Jalnerel.com", MessageBoxButtons.OK)

        End Try
    End Sub

    ''' <summary>
    ''' Clears the local session and every login-related value on MDIJALNEREL, then shows the login
    ''' panel again; the service itself is not called.
    ''' </summary>
    Private Sub SetLoggedOut()
        MDIJALNEREL.setsenderid = Nothing
        Buttonlogin.Text = "Connect"
        sessionid = Nothing
        MDIJALNEREL.SetSessionLogIN = String.Empty
        MDIJALNEREL.GETSETUserStatus = False
        MDIJALNEREL.SetBalance = 0
        MDIJALNEREL.SetUser = "No user Logged In"
        MDIJALNEREL.ChangeStatus = "OFFLINE"
        PanelLogIn.Visible = True
    End Sub

    Private Sub TextBoxPassword_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxPassword.KeyDown
        If (e.KeyCode = Keys.Return) Then
            ' Pressing Enter in the password box acts like clicking the button, which also
            ' disconnects when already connected.
            loginkey()
        End If
    End Sub


    Private Sub Formlogin_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        Me.Buttonlogin.Text = "Connect"
        ' Only a stored session is checked with isAlive; if it is alive, the panel is hidden and
        ' the button offers to disconnect, otherwise the form stays in the Connect state.
        If Not MDIJALNEREL.SetSessionLogIN = Nothing Then
            If newlogin.isAlive(MDIJALNEREL.SetSessionLogIN) Then
                Me.PanelLogIn.Visible = False
                Me.Buttonlogin.Text = "Disconnect"
            End If

        End If

    End Sub

#End Region


End Class
