Public Class clsInfo
    ''' <summary>
    ''' Opens the user manual (My.Settings.ManualUrl) in the browser. The argument is not used.
    ''' </summary>
    Public Sub ManualWebService(x As Object)
        Process.Start("xdg-open", My.Settings.ManualUrl)

    End Sub
End Class
