''' <summary>
''' The licence: licensee and key, kept in My.Settings once the key is valid for the name.
''' </summary>
Public Class dlgLicens
    Private Sub dlgLicens_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        If Not Visible Then Return
        txtNamn.Text = My.Settings.LicensNamn
        txtNyckel.Text = My.Settings.LicensNyckel
        lblStatus.Text = clsFrm.LicensStatus()

    End Sub

    ' A wrong or empty key is refused and the dialog stays open; Avbryt leaves the stored licence.
    Private Sub OK_Button_Click(sender As Object, e As EventArgs) Handles OK_Button.Click
        If Not clsFrm.LicensValid(txtNamn.Text, txtNyckel.Text) Then
            MsgBox("Licensnyckeln gäller inte för det namnet.", MsgBoxStyle.Exclamation)
            DialogResult = DialogResult.None
            Return
        End If
        My.Settings.LicensNamn = txtNamn.Text
        My.Settings.LicensNyckel = txtNyckel.Text
        My.Settings.Save()

    End Sub
End Class
