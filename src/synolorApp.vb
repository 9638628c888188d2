''' <summary>
''' The program's start and the objects that the windows share.
''' </summary>
Module synolorApp
    Public frm As New clsFrm
    Public RecentFiles As New clsRecentFiles
    Public Construction As New clsConstruction
    Public Info As New clsInfo

    Sub Main()
        Application.EnableVisualStyles()

        ' Its own instance, not My.Forms.frmMain, which would build a second form once this one is disposed.
        Dim f As New frmMain
        Application.Run(f)

        ' A normal close comes back here; Finalize saves the window size (Avsluta's End skips it).
        f.Finalize()

    End Sub
End Module
