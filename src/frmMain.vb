''' <summary>
''' Main window that routes menu and toolbar commands to the shared synolorApp object. It opens and
''' saves input files through RecentFiles, shows modal dialogs, and previews the result report. Each
''' of the five annex menu items sets the value clsEcNad.Nad, then Nad_show redraws the toolbar
''' button and Modifierad passes the change on to the construction. After a file action, a resize or
''' the license dialog, the caption and status bar are rebuilt through SetCaptionAndStatusBar so
''' they match the current state. MeGetSize is called when the form loads and MeSetSize when it is
''' finalized.
''' </summary>
Public Class frmMain
    Private ToolTipText As New ToolTip

    Public Sub New()

        ' Anrop krävs av Windows Form Designer.
        InitializeComponent()

        pictGrafik.BackColor = Color.LightGray
        Text = Application.ProductName

        ' The license status is checked while the form is being constructed, which is before the
        ' Load handler runs. The license dialog is passed in along with this form.
        synolorApp.frm.CheckLicensStatus(Me, dlgLicens)

    End Sub

    Private Sub frmMain_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        synolorApp.frm.MeGetSize(Me)

        ' Handtera senaste filer
        With synolorApp.RecentFiles
            ' RecentFiles needs the form and the menu item before CreateOpenRecentList builds the
            ' list, so these two assignments must come first.
            .frm = Me
            .mnuOpenRecent = mnuArkiv_OpenRecent
            .CreateOpenRecentList()
        End With

        ' Called at load so the annex button shows the Nad value that is already set, not the
        ' image from the designer.
        Nad_show()

    End Sub

    ''' <summary>
    ''' This runs on every step of a drag, not only at its end. Example: a form 1124
    ''' wide gives a picture 1084 wide. The 100 subtracted from the height leaves room for the menu,
    ''' toolbar and status bar.
    ''' </summary>
    Private Sub frmMain_Resize(sender As Object, e As EventArgs) Handles MyBase.Resize
        pictGrafik.Width = Me.Width - 40
        pictGrafik.Height = Me.Height - 100
        synolorApp.frm.SetCaptionAndStatusBar(Me, StatusStrip1, Nothing)
    End Sub

    Private Sub Nad_std_Click(sender As Object, e As EventArgs) Handles Nad_std.Click
        ' Nad is set through the type rather than this form. Modifierad is then called so the
        ' construction picks up the new choice.
        clsEcNad.Nad = enumEcNad.eStd
        Nad_show()
        Modifierad()

    End Sub

    Private Sub Nad_eks_10_Click(sender As Object, e As EventArgs) Handles Nad_eks_10.Click
        clsEcNad.Nad = enumEcNad.eSweden_EKS10
        Nad_show()
        Modifierad()

    End Sub

    Private Sub Nad_eks_11_Click(sender As Object, e As EventArgs) Handles Nad_eks_11.Click
        clsEcNad.Nad = enumEcNad.eSweden_EKS11
        Nad_show()
        Modifierad()

    End Sub

    Private Sub Nad_eks_12_Click(sender As Object, e As EventArgs) Handles Nad_eks_12.Click
        clsEcNad.Nad = enumEcNad.eSweden_EKS12
        Nad_show()
        Modifierad()

    End Sub
    Private Sub Nad_Norsk_Click(sender As Object, e As EventArgs) Handles Nad_Norsk.Click
        clsEcNad.Nad = enumEcNad.eNorway
        Nad_show()
        Modifierad()

    End Sub
    ''' <summary>
    ''' Picks the button image from the menu item that matches Nad. A value outside these five cases
    ''' leaves the old image in place, but the tooltip is still updated.
    ''' </summary>
    Private Sub Nad_show()
        Select Case clsEcNad.Nad
            Case enumEcNad.eStd
                buttonEcNad.Image = Nad_std.Image
            Case enumEcNad.eSweden_EKS10
                buttonEcNad.Image = Nad_eks_10.Image
            Case enumEcNad.eSweden_EKS11
                buttonEcNad.Image = Nad_eks_11.Image
            Case enumEcNad.eSweden_EKS12
                buttonEcNad.Image = Nad_eks_12.Image
            Case enumEcNad.eNorway
                buttonEcNad.Image = Nad_Norsk.Image
        End Select

        buttonEcNad.ToolTipText = clsEcNad.NAdesc()

    End Sub
    ''' <summary>
    ''' Does the same refresh as OpenFile and also calls Modifierad. It is Public, so code outside
    ''' this form can call it after a recent file has been opened.
    ''' </summary>
    Public Sub OpenRecentFile()

        ' Vid öppning av fil uppdatera menyraden, deppa indata och tolerans
        Modifierad()

        ' Uppdatera text i Form1.ActiveForm-rad längst ner på sidan
        synolorApp.frm.SetCaptionAndStatusBar(Me, StatusStrip1, Nothing)
        Nad_show()

    End Sub
    ''' <summary>
    ''' Only forwards to Construction.Modifierad. Every input change on this form goes through this
    ''' one point.
    ''' </summary>
    Private Sub Modifierad()

        'Uppdatera inställningar
        synolorApp.Construction.Modifierad()

    End Sub
    Private Sub mnuArkiv_OpenFil_Click(sender As Object, e As EventArgs) Handles mnuArkiv_Open.Click
        OpenFile()

    End Sub
    Private Sub OpenFile()

        'Öppna indata-fil.
        synolorApp.RecentFiles.OpenInputfile()

        ' Uppdatera text i Form1.ActiveForm-rad längst ner på sidan
        synolorApp.frm.SetCaptionAndStatusBar(Me, StatusStrip1, Nothing)

        ' Uppdatera NAD-knapp (anv för att kontrollera retroaktivda ändringar)
        Nad_show()

    End Sub
    Private Sub mnuArkiv_Save_Click(sender As Object, e As EventArgs) Handles mnuArkiv_Save.Click
        'Spara indatafil
        synolorApp.RecentFiles.SaveInputfile()
        synolorApp.frm.SetCaptionAndStatusBar(Me, StatusStrip1, Nothing)

    End Sub
    Private Sub mnuArkiv_SaveAs_Click(sender As Object, e As EventArgs) Handles mnuArkiv_SaveAs.Click

        'Spara indatafilen med nytt namn
        synolorApp.RecentFiles.SaveAsInputfile(Nothing)

        ' Uppdatera text i Form1.ActiveForm-rad längst ner på sidan
        synolorApp.frm.SetCaptionAndStatusBar(Me, StatusStrip1, Nothing)

    End Sub
    Private Sub mnuArkiv_Information_Click(sender As Object, e As EventArgs) Handles mnuArkiv_Information.Click
        synolorApp.frm.ShowDlgModal(Me, dlgInformation)

    End Sub
    ''' <summary>
    ''' End stops the program at once, so the closing events of this form do not run.
    ''' </summary>
    Private Sub mnuArkiv_Exit_Click(sender As Object, e As EventArgs) Handles mnuArkiv_Exit.Click
        End

    End Sub
    Private Sub ToolStrip1_ItemClicked(sender As Object, e As ToolStripItemClickedEventArgs) Handles ToolStrip1.ItemClicked

        ' Items are matched by their Name string. A renamed button, or one not listed here, is
        ' ignored without an error.
        Select Case e.ClickedItem.Name
            Case "buttonOpen"
                OpenFile()

            Case "buttonSave"
                'Spara indatafil
                synolorApp.RecentFiles.SaveInputfile()

                ' Uppdatera text i Form1.ActiveForm-rad längst ner på sidan
                synolorApp.frm.SetCaptionAndStatusBar(Me, StatusStrip1, Nothing)

            Case "buttonPrint"
                ' The report type must be set before PreViewReport so the preview shows input and
                ' results.
                synolorApp.Construction.Lastnedrakning.Report.RapportTyp = enumRapportTyp.eRPT_Indata_Resultat
                PreViewReport()

        End Select

    End Sub

    Private Sub mnuHjalp_Om_Click(sender As Object, e As EventArgs) Handles mnuHjalp_Om.Click
        synolorApp.frm.ShowDlgModal(Me, dlgAbout)

    End Sub
    Private Sub mnuHjalp_Arende_Click(sender As Object, e As EventArgs) Handles mnuHjalp_Arende.Click
        synolorApp.frm.ShowDlgModal(Me, dlgArende)

    End Sub
    Public Overloads Sub Finalize()

        ' The base finalizer runs first, and only then is MeSetSize called with this form.
        MyBase.Finalize()
        synolorApp.frm.MeSetSize(Me)

    End Sub
    Private Sub PreViewReport()
        synolorPrintPreviewDialog.PreViewReport(Me, 10)

    End Sub
    Private Sub mnuIndata_Laster_Click(sender As Object, e As EventArgs) Handles mnuIndata_Laster.Click
        ' Modifierad runs after the modal dialog closes, however the dialog was left.
        synolorApp.frm.ShowDlgModal(Me, dlgLaster)
        Modifierad()

    End Sub
    Private Sub mnuIndata_ProjektunikaLaster_Click(sender As Object, e As EventArgs) Handles mnuIndata_ProjektunikaLaster.Click
        synolorApp.frm.ShowDlgModal(Me, dlgProjektuniklast)
        Modifierad()

    End Sub
    Private Sub mnuRapport_Resultat_Click(sender As Object, e As EventArgs) Handles mnuRapport_Resultat.Click
        synolorApp.Construction.Lastnedrakning.Report.RapportTyp = enumRapportTyp.eRPT_Indata_Resultat
        PreViewReport()

    End Sub

    Private Sub mnuHjalp_Anvandarmanual_Click(sender As Object, e As EventArgs) Handles mnuHjalp_Anvandarmanual.Click
        synolorApp.Info.ManualWebService(Nothing)

    End Sub
    Private Sub mnuHjalp_Licens_Click(sender As Object, e As EventArgs) Handles mnuHjalp_Licens.Click
        synolorApp.frm.ShowDlgModal(Me, dlgLicens)
        ' Rebuilds the caption and status bar once the license dialog has closed.
        synolorApp.frm.SetCaptionAndStatusBar(Me, StatusStrip1, Nothing)

    End Sub
End Class
