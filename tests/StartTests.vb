Imports System.Reflection
Imports Microsoft.VisualBasic.ApplicationServices

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The assembly attribute above runs every test class one at a time, since they share the main
''' window and the database settings.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub StartShowsMainWindowWhoseAboutIsUnlicensed()
        Ui.Run(Sub()
                   Dim app As New jalnerel.My.MyApplication
                   ' OnCreateMainForm and MainForm are protected members of
                   ' WindowsFormsApplicationBase. Calling them through reflection runs the
                   ' application's main-form choice without starting its message loop.
                   GetType(WindowsFormsApplicationBase).GetMethod("OnCreateMainForm", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(app, Nothing)
                   ' TryCast yields Nothing for any other form type, which makes NotNull fail.
                   Dim main = TryCast(GetType(WindowsFormsApplicationBase).GetProperty("MainForm", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(app), jalnerel.MDIJALNEREL)
                   Assert.NotNull(main)
                   main.Show()
                   Assert.True(main.IsMdiContainer)
                   ' The menu strip must have exactly five top-level items.
                   Assert.Equal(5, main.MenuStrip1.Items.Count)
                   main.AboutToolStripMenuItem.PerformClick()
                   Dim about = main.MdiChildren.OfType(Of jalnerel.Formaboutus).Single()
                   Assert.Equal(String.Empty, about.Label1.Text)
                   Assert.StartsWith("Example Software Ltd.", about.Labelaboutus.Text)
                   about.Close()
               End Sub)
    End Sub
End Class
