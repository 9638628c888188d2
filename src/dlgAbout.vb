''' <summary>
''' Shows the product name with its version below once loaded.
''' </summary>
Public Class dlgAbout
    Private Sub dlgAbout_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        lblText.Text = Application.ProductName & vbCrLf & "Version " & Application.ProductVersion

    End Sub
End Class
