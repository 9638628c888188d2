''' <summary>
''' Window handling shared by the program's forms: size, caption, status bar, dialogs and licence.
''' </summary>
Public Class clsFrm
    ' The seller's public key; the private half that signs licence keys is not part of the program.
    Private Const PublicKey As String = "<RSAKeyValue><Modulus>kU3TxMsE5vpdSnxsKH+kcmattBx8GKfvStGBAdxTYMxj3fJhjeWHWJ8nFSzQ7WC0Qug4euGXcu9OyEJVIruTp9igzvF9NRJ+CHCQdqxadMzz04EXD+jOhOdwfFU02Ro3HwssrCeUYGtLaw1dzTwIMBndS8BSkeVFPUaFdgdHvLMXvX46JXPnu6xhLrjsk70wjtHQOkIhCwt6+fFAGsA5aU9PW8zvd1iaYHnuZfAhNnuPOsnI+OW8SopEvD56WR1c4/CI+PqpnpsdjrFXHLbyzxHiY1ti9vgg2WH7Ypd3ggtMCpLum7+l8hZ1gjQYJX8nNGHMMyNqf6bndbOLAtmBPQ==</Modulus><Exponent>AQAB</Exponent></RSAKeyValue>"

    ''' <summary>
    ''' A key is valid when it is the seller's RSA signature (SHA-256) of the licensee's name.
    ''' </summary>
    Public Shared Function LicensValid(namn As String, nyckel As String) As Boolean
        Try
            Using rsa As New RSACryptoServiceProvider
                rsa.FromXmlString(PublicKey)
                Return rsa.VerifyData(Encoding.UTF8.GetBytes(namn), CryptoConfig.MapNameToOID("SHA256"), Convert.FromBase64String(nyckel))
            End Using
        Catch ex As Exception
            Return False
        End Try
    End Function

    Public Shared Function Licensierad() As Boolean
        Return LicensValid(My.Settings.LicensNamn, My.Settings.LicensNyckel)
    End Function

    Public Shared Function LicensStatus() As String
        Return If(Licensierad(), "Licensierad till " & My.Settings.LicensNamn, "Ej licensierad")
    End Function

    Public Sub CheckLicensStatus(frm As Form, dlg As Form)
        If Not Licensierad() Then dlg.ShowDialog()

    End Sub

    Public Sub MeGetSize(frm As Form)
        If My.Settings.WindowSize.IsEmpty Then Return
        frm.Location = My.Settings.WindowLocation
        frm.Size = My.Settings.WindowSize

    End Sub

    Public Sub MeSetSize(frm As Form)
        My.Settings.WindowLocation = frm.Location
        My.Settings.WindowSize = frm.Size
        My.Settings.Save()

    End Sub

    ''' <summary>
    ''' Caption: product and open file; status bar: the file's full path and the licence status.
    ''' The third argument is not used.
    ''' </summary>
    Public Sub SetCaptionAndStatusBar(frm As Form, statusStrip As StatusStrip, x As Object)
        Dim fil As String = synolorApp.RecentFiles.FileName
        frm.Text = Application.ProductName & If(fil = "", "", " - " & Path.GetFileName(fil))
        statusStrip.Items(0).Text = fil
        statusStrip.Items(1).Text = LicensStatus()

    End Sub

    Public Sub ShowDlgModal(owner As Form, dlg As Form)
        dlg.ShowDialog(owner)

    End Sub
End Class
