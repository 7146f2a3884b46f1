''' <summary>
''' The forms as the main window opens them, on a fresh database file.
''' </summary>
Public Class FormsTests

    Public Sub New()
        ' xUnit builds a new instance per test, so each test opens the forms on its own fresh file
        ' and starts from the messages taken here.
        Database.Fresh()
        Ui.TakeMessages()
    End Sub

    <Fact>
    Public Sub EveryMenuEntryOpensItsFormInTheMainWindow()
        Ui.Run(Sub()
                   Dim main = jalnerel.My.MyProject.Forms.MDIJALNEREL
                   main.Show()
                   For Each menu As ToolStripMenuItem In main.MenuStrip1.Items
                       For Each entry As ToolStripMenuItem In menu.DropDownItems
                           ' Exit and check-on-click entries are left out, since every other entry
                           ' must add exactly one MDI child.
                           If entry Is main.ExitToolStripMenuItem OrElse entry.CheckOnClick Then Continue For
                           Dim before = main.MdiChildren.Length
                           entry.PerformClick()
                           Assert.True(main.MdiChildren.Length = before + 1, entry.Text)
                       Next
                   Next
                   ' The total pins how many entries open forms, so adding or removing such an
                   ' entry changes this count.
                   Assert.Equal(11, main.MdiChildren.Length)
                   ' Opening the forms must show no message.
                   Assert.Empty(Ui.Messages)
                   For Each child In main.MdiChildren
                       child.Close()
                   Next
               End Sub)
    End Sub

    <Fact>
    Public Sub LogInShowsTheAccountInTheMainWindowAndAWrongPasswordIsRefused()
        ' Using stops the gateway process even when an assertion throws inside the run.
        Using gateway As New Gateway
            Ui.Run(Sub()
                       Dim main = jalnerel.My.MyProject.Forms.MDIJALNEREL
                       main.Show()
                       main.LogInToolStripMenuItem.PerformClick()
                       Dim login = main.MdiChildren.OfType(Of jalnerel.Formlogin).Single()
                       login.TextBoxusername.Text = "demo"
                       login.TextBoxPassword.Text = "wrong"
                       login.Buttonlogin.PerformClick()
                       ' A wrong password shows one message and leaves the status offline.
                       Assert.Equal({"Incorrect User Name or Password"}, Ui.Messages)
                       Assert.Equal("OFFLINE", main.ToolStripStatusOnline.Text)

                       login.TextBoxPassword.Text = "demo"
                       login.Buttonlogin.PerformClick()
                       ' A good login closes the form and shows the account's user, its balance of
                       ' 100 and its two sender ids in the main window.
                       Assert.True(login.IsDisposed)
                       Assert.Equal("logged in as demo", main.ToolStripStatusUser.Text)
                       Assert.Equal("ONLINE", main.ToolStripStatusOnline.Text)
                       Assert.Equal("Balance: 100", main.ToolStripStatusBalance.Text)
                       Assert.Equal({"Jalnerel", "Demo"}, main.setsenderid)

                       main.LogInToolStripMenuItem.PerformClick()
                       login = main.MdiChildren.OfType(Of jalnerel.Formlogin).Single()
                       ' While online, the same menu entry opens the login form as a disconnect
                       ' button, which takes the window offline and empties the session.
                       Assert.Equal("Disconnect", login.Buttonlogin.Text)
                       login.Buttonlogin.PerformClick()
                       Assert.Equal("OFFLINE", main.ToolStripStatusOnline.Text)
                       Assert.Equal("", main.SetSessionLogIN)
                       login.Close()
                   End Sub)
        End Using
    End Sub
End Class
