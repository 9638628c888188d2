''' <summary>
''' A support case: the text goes into a new e-mail to My.Settings.SupportEmail in the user's mail program.
''' </summary>
Public Class dlgArende
    Private Sub OK_Button_Click(sender As Object, e As EventArgs) Handles OK_Button.Click
        Process.Start("xdg-open", "mailto:" & My.Settings.SupportEmail &
                      "?subject=" & Uri.EscapeDataString(Application.ProductName & " " & Application.ProductVersion) &
                      "&body=" & Uri.EscapeDataString(txtArende.Text))

    End Sub
End Class
