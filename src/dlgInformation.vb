''' <summary>
''' Project information of the open construction; it is saved in the input file and printed.
''' </summary>
Public Class dlgInformation
    Private Sub dlgInformation_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        If Not Visible Then Return
        txtProjekt.Text = synolorApp.Construction.Projekt
        txtHandlaggare.Text = synolorApp.Construction.Handlaggare

    End Sub

    ' OK keeps the edits; Avbryt closes without them.
    Private Sub OK_Button_Click(sender As Object, e As EventArgs) Handles OK_Button.Click
        synolorApp.Construction.Projekt = txtProjekt.Text
        synolorApp.Construction.Handlaggare = txtHandlaggare.Text

    End Sub
End Class
