''' <summary>
''' On load, fills the about labels and makes the form an MDI child of the main window; the license
''' text appears only when that window reports a license.
''' </summary>
Public Class Formaboutus

    Private Sub Formaboutus_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If (MDIJALNEREL.GetIsLicense = True) Then
            Label1.Text = "Jalnerel SMS Manager 2.1.2.2" & vbNewLine & "Copyright © Example Software Ltd." & vbNewLine & "Full Version License To:" & MDIJALNEREL.getlicenseString
        Else
            ' Unlicensed copies get a blank label rather than a hidden one.
            Label1.Text = String.Empty
        End If

        Me.MdiParent = MDIJALNEREL

        Labelaboutus.Text = "Example Software Ltd." & vbNewLine & "Phone/Fax : 000 0 000000" & vbNewLine & "Email : info@examplesoftware.example" & vbNewLine & "Example Street- Example Building- 4th Floor" & vbNewLine & "http://www.examplesoftware.example"
    End Sub
End Class
