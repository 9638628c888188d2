<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog()
        Me.mnuArkiv = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuArkiv_New = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuArkiv_Open = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuArkiv_OpenRecent = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuArkiv_Information = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuArkiv_Save = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuArkiv_SaveAs = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuArkiv_Exit = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuHjalp = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuHjalp_Om = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuHjalp_Arende = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuHjalp_Anvandarmanual = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuHjalp_Licens = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuIndata = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuIndata_Laster = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuIndata_ProjektunikaLaster = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.mnuRapport = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuRapport_Resultat = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.buttonOpen = New System.Windows.Forms.ToolStripButton()
        Me.buttonSave = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.buttonPrint = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.buttonEcNad = New System.Windows.Forms.ToolStripDropDownButton()
        Me.Nad_eks_10 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Nad_eks_11 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Nad_Norsk = New System.Windows.Forms.ToolStripMenuItem()
        Me.Nad_std = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.statusFilePath = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.pictGrafik = New System.Windows.Forms.PictureBox()
        Me.Nad_eks_12 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.pictGrafik, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PrintPreviewDialog1
        '
        Me.PrintPreviewDialog1.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialog1.Enabled = True
        Me.PrintPreviewDialog1.Icon = CType(resources.GetObject("PrintPreviewDialog1.Icon"), System.Drawing.Icon)
        Me.PrintPreviewDialog1.Name = "PrintPreviewDialog1"
        Me.PrintPreviewDialog1.Visible = False
        '
        'mnuArkiv
        '
        Me.mnuArkiv.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuArkiv_New, Me.mnuArkiv_Open, Me.mnuArkiv_OpenRecent, Me.ToolStripSeparator1, Me.mnuArkiv_Information, Me.ToolStripSeparator2, Me.mnuArkiv_Save, Me.mnuArkiv_SaveAs, Me.ToolStripSeparator3, Me.mnuArkiv_Exit})
        Me.mnuArkiv.Name = "mnuArkiv"
        Me.mnuArkiv.Size = New System.Drawing.Size(56, 24)
        Me.mnuArkiv.Text = "Arkiv"
        '
        'mnuArkiv_New
        '
        Me.mnuArkiv_New.Image = My.Resources.Resources.NewFile_6276
        Me.mnuArkiv_New.Name = "mnuArkiv_New"
        Me.mnuArkiv_New.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.mnuArkiv_New.Size = New System.Drawing.Size(225, 26)
        Me.mnuArkiv_New.Text = "Ny..."
        '
        'mnuArkiv_Open
        '
        Me.mnuArkiv_Open.Image = My.Resources.Resources.Open_6529
        Me.mnuArkiv_Open.Name = "mnuArkiv_Open"
        Me.mnuArkiv_Open.Size = New System.Drawing.Size(225, 26)
        Me.mnuArkiv_Open.Text = "Öppna..."
        '
        'mnuArkiv_OpenRecent
        '
        Me.mnuArkiv_OpenRecent.Name = "mnuArkiv_OpenRecent"
        Me.mnuArkiv_OpenRecent.Size = New System.Drawing.Size(225, 26)
        Me.mnuArkiv_OpenRecent.Text = "Öppna senaste..."
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(222, 6)
        '
        'mnuArkiv_Information
        '
        Me.mnuArkiv_Information.Image = My.Resources.Resources.Information_blue_6227_16x16_exp
        Me.mnuArkiv_Information.Name = "mnuArkiv_Information"
        Me.mnuArkiv_Information.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.I), System.Windows.Forms.Keys)
        Me.mnuArkiv_Information.Size = New System.Drawing.Size(225, 26)
        Me.mnuArkiv_Information.Text = "Information..."
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(222, 6)
        '
        'mnuArkiv_Save
        '
        Me.mnuArkiv_Save.Name = "mnuArkiv_Save"
        Me.mnuArkiv_Save.Size = New System.Drawing.Size(225, 26)
        Me.mnuArkiv_Save.Text = "Spara..."
        '
        'mnuArkiv_SaveAs
        '
        Me.mnuArkiv_SaveAs.Image = My.Resources.Resources.Save_6530
        Me.mnuArkiv_SaveAs.Name = "mnuArkiv_SaveAs"
        Me.mnuArkiv_SaveAs.Size = New System.Drawing.Size(225, 26)
        Me.mnuArkiv_SaveAs.Text = "Spara som..."
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(222, 6)
        '
        'mnuArkiv_Exit
        '
        Me.mnuArkiv_Exit.Image = My.Resources.Resources.Close_16xLG
        Me.mnuArkiv_Exit.Name = "mnuArkiv_Exit"
        Me.mnuArkiv_Exit.Size = New System.Drawing.Size(225, 26)
        Me.mnuArkiv_Exit.Text = "Avsluta..."
        '
        'mnuHjalp
        '
        Me.mnuHjalp.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuHjalp_Om, Me.mnuHjalp_Arende, Me.ToolStripSeparator5, Me.mnuHjalp_Anvandarmanual, Me.ToolStripSeparator6, Me.mnuHjalp_Licens})
        Me.mnuHjalp.Name = "mnuHjalp"
        Me.mnuHjalp.Size = New System.Drawing.Size(59, 24)
        Me.mnuHjalp.Text = "Hjälp"
        '
        'mnuHjalp_Om
        '
        Me.mnuHjalp_Om.Image = My.Resources.Resources.Information_blue_6227_16x16_exp
        Me.mnuHjalp_Om.Name = "mnuHjalp_Om"
        Me.mnuHjalp_Om.Size = New System.Drawing.Size(213, 26)
        Me.mnuHjalp_Om.Text = "Om..."
        '
        'mnuHjalp_Arende
        '
        Me.mnuHjalp_Arende.Name = "mnuHjalp_Arende"
        Me.mnuHjalp_Arende.Size = New System.Drawing.Size(213, 26)
        Me.mnuHjalp_Arende.Text = "Ärende..."
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(210, 6)
        '
        'mnuHjalp_Anvandarmanual
        '
        Me.mnuHjalp_Anvandarmanual.Image = My.Resources.Resources.DynamicHelp_5659
        Me.mnuHjalp_Anvandarmanual.Name = "mnuHjalp_Anvandarmanual"
        Me.mnuHjalp_Anvandarmanual.Size = New System.Drawing.Size(213, 26)
        Me.mnuHjalp_Anvandarmanual.Text = "Användarmanual..."
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(210, 6)
        '
        'mnuHjalp_Licens
        '
        Me.mnuHjalp_Licens.Image = My.Resources.Resources.UniqueKey_8270
        Me.mnuHjalp_Licens.Name = "mnuHjalp_Licens"
        Me.mnuHjalp_Licens.Size = New System.Drawing.Size(213, 26)
        Me.mnuHjalp_Licens.Text = "Licens..."
        '
        'mnuIndata
        '
        Me.mnuIndata.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuIndata_Laster, Me.mnuIndata_ProjektunikaLaster})
        Me.mnuIndata.Name = "mnuIndata"
        Me.mnuIndata.Size = New System.Drawing.Size(65, 24)
        Me.mnuIndata.Text = "&Indata"
        '
        'mnuIndata_Laster
        '
        Me.mnuIndata_Laster.Name = "mnuIndata_Laster"
        Me.mnuIndata_Laster.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.L), System.Windows.Forms.Keys)
        Me.mnuIndata_Laster.Size = New System.Drawing.Size(213, 26)
        Me.mnuIndata_Laster.Text = "Laster..."
        '
        'mnuIndata_ProjektunikaLaster
        '
        Me.mnuIndata_ProjektunikaLaster.Name = "mnuIndata_ProjektunikaLaster"
        Me.mnuIndata_ProjektunikaLaster.Size = New System.Drawing.Size(213, 26)
        Me.mnuIndata_ProjektunikaLaster.Text = "Projektunika laster"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuArkiv, Me.mnuIndata, Me.mnuRapport, Me.mnuHjalp})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1108, 28)
        Me.MenuStrip1.TabIndex = 4
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'mnuRapport
        '
        Me.mnuRapport.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuRapport_Resultat})
        Me.mnuRapport.Name = "mnuRapport"
        Me.mnuRapport.Size = New System.Drawing.Size(77, 24)
        Me.mnuRapport.Text = "Rapport"
        '
        'mnuRapport_Resultat
        '
        Me.mnuRapport_Resultat.Image = My.Resources.Resources.PrintPreviewDialogControl_699
        Me.mnuRapport_Resultat.Name = "mnuRapport_Resultat"
        Me.mnuRapport_Resultat.Size = New System.Drawing.Size(154, 26)
        Me.mnuRapport_Resultat.Text = "Resultat..."
        '
        'ToolStrip1
        '
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton1, Me.buttonOpen, Me.buttonSave, Me.ToolStripSeparator4, Me.buttonPrint, Me.ToolStripSeparator7, Me.buttonEcNad})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 28)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(1108, 27)
        Me.ToolStrip1.TabIndex = 7
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1.Image = My.Resources.Resources.NewFile_6276
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(29, 24)
        Me.ToolStripButton1.Text = "Ny"
        '
        'buttonOpen
        '
        Me.buttonOpen.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.buttonOpen.Image = My.Resources.Resources.Open_6529
        Me.buttonOpen.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.buttonOpen.Name = "buttonOpen"
        Me.buttonOpen.Size = New System.Drawing.Size(29, 24)
        Me.buttonOpen.Text = "Öppna indatafil"
        '
        'buttonSave
        '
        Me.buttonSave.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.buttonSave.Image = My.Resources.Resources.Save_6530
        Me.buttonSave.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.buttonSave.Name = "buttonSave"
        Me.buttonSave.Size = New System.Drawing.Size(29, 24)
        Me.buttonSave.Text = "Spara indatafil"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 27)
        '
        'buttonPrint
        '
        Me.buttonPrint.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.buttonPrint.Image = My.Resources.Resources.Print_11009
        Me.buttonPrint.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.buttonPrint.Name = "buttonPrint"
        Me.buttonPrint.Size = New System.Drawing.Size(29, 24)
        Me.buttonPrint.Text = "Skriv ut"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(6, 27)
        '
        'buttonEcNad
        '
        Me.buttonEcNad.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.buttonEcNad.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Nad_eks_10, Me.Nad_eks_11, Me.Nad_eks_12, Me.Nad_Norsk, Me.Nad_std})
        Me.buttonEcNad.Image = CType(resources.GetObject("buttonEcNad.Image"), System.Drawing.Image)
        Me.buttonEcNad.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.buttonEcNad.Name = "buttonEcNad"
        Me.buttonEcNad.Size = New System.Drawing.Size(34, 24)
        Me.buttonEcNad.Text = "ToolStripDropDownButton1"
        Me.buttonEcNad.ToolTipText = "Nad"
        '
        'Nad_eks_10
        '
        Me.Nad_eks_10.Image = CType(resources.GetObject("Nad_eks_10.Image"), System.Drawing.Image)
        Me.Nad_eks_10.Name = "Nad_eks_10"
        Me.Nad_eks_10.Size = New System.Drawing.Size(224, 26)
        Me.Nad_eks_10.Text = "EKS10"
        '
        'Nad_eks_11
        '
        Me.Nad_eks_11.Image = CType(resources.GetObject("Nad_eks_11.Image"), System.Drawing.Image)
        Me.Nad_eks_11.Name = "Nad_eks_11"
        Me.Nad_eks_11.Size = New System.Drawing.Size(224, 26)
        Me.Nad_eks_11.Text = "EKS 11"
        '
        'Nad_Norsk
        '
        Me.Nad_Norsk.Image = CType(resources.GetObject("Nad_Norsk.Image"), System.Drawing.Image)
        Me.Nad_Norsk.Name = "Nad_Norsk"
        Me.Nad_Norsk.Size = New System.Drawing.Size(224, 26)
        Me.Nad_Norsk.Text = "Norsk"
        '
        'Nad_std
        '
        Me.Nad_std.Image = CType(resources.GetObject("Nad_std.Image"), System.Drawing.Image)
        Me.Nad_std.Name = "Nad_std"
        Me.Nad_std.Size = New System.Drawing.Size(224, 26)
        Me.Nad_std.Text = "Standard"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.statusFilePath, Me.ToolStripStatusLabel2})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 709)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Padding = New System.Windows.Forms.Padding(1, 0, 19, 0)
        Me.StatusStrip1.Size = New System.Drawing.Size(1108, 26)
        Me.StatusStrip1.TabIndex = 8
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'statusFilePath
        '
        Me.statusFilePath.Name = "statusFilePath"
        Me.statusFilePath.Size = New System.Drawing.Size(153, 20)
        Me.statusFilePath.Text = "ToolStripStatusLabel1"
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Size = New System.Drawing.Size(153, 20)
        Me.ToolStripStatusLabel2.Text = "ToolStripStatusLabel2"
        '
        'pictGrafik
        '
        Me.pictGrafik.Location = New System.Drawing.Point(16, 64)
        Me.pictGrafik.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.pictGrafik.Name = "pictGrafik"
        Me.pictGrafik.Size = New System.Drawing.Size(1076, 626)
        Me.pictGrafik.TabIndex = 2
        Me.pictGrafik.TabStop = False
        '
        'Nad_eks_12
        '
        Me.Nad_eks_12.Image = My.Resources.Resources.se_eks12
        Me.Nad_eks_12.Name = "Nad_eks_12"
        Me.Nad_eks_12.Size = New System.Drawing.Size(224, 26)
        Me.Nad_eks_12.Text = "EKS12"
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1108, 735)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.pictGrafik)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Name = "frmMain"
        Me.Text = "Form1"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.pictGrafik, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents PrintPreviewDialog1 As PrintPreviewDialog
    Friend WithEvents mnuArkiv As ToolStripMenuItem
    Friend WithEvents mnuArkiv_Open As ToolStripMenuItem
    Friend WithEvents mnuArkiv_Exit As ToolStripMenuItem
    Friend WithEvents mnuArkiv_SaveAs As ToolStripMenuItem
    Friend WithEvents mnuHjalp As ToolStripMenuItem
    Friend WithEvents mnuHjalp_Om As ToolStripMenuItem
    Friend WithEvents mnuHjalp_Arende As ToolStripMenuItem
    Friend WithEvents mnuIndata As ToolStripMenuItem
    Friend WithEvents MenuStrip1 As MenuStrip

    Friend WithEvents mnuArkiv_New As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As ToolStripSeparator
    Friend WithEvents mnuArkiv_Information As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As ToolStripSeparator
    Friend WithEvents mnuArkiv_Save As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As ToolStripSeparator
    Friend WithEvents ToolStrip1 As ToolStrip
    Friend WithEvents buttonOpen As ToolStripButton
    Friend WithEvents buttonSave As ToolStripButton
    Friend WithEvents ToolStripSeparator4 As ToolStripSeparator
    Friend WithEvents buttonPrint As ToolStripButton
    Friend WithEvents StatusStrip1 As StatusStrip
    Friend WithEvents statusFilePath As ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel2 As ToolStripStatusLabel
    Friend WithEvents pictGrafik As PictureBox
    Friend WithEvents mnuIndata_Laster As ToolStripMenuItem
    Friend WithEvents ToolStripButton1 As ToolStripButton
    Friend WithEvents mnuRapport As ToolStripMenuItem
    Friend WithEvents mnuIndata_ProjektunikaLaster As ToolStripMenuItem
    Friend WithEvents mnuRapport_Resultat As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As ToolStripSeparator
    Friend WithEvents mnuHjalp_Anvandarmanual As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator6 As ToolStripSeparator
    Friend WithEvents mnuHjalp_Licens As ToolStripMenuItem
    Friend WithEvents mnuArkiv_OpenRecent As ToolStripMenuItem
    Friend WithEvents buttonEcNad As ToolStripDropDownButton
    Friend WithEvents Nad_eks_10 As ToolStripMenuItem
    Friend WithEvents Nad_eks_11 As ToolStripMenuItem
    Friend WithEvents Nad_Norsk As ToolStripMenuItem
    Friend WithEvents Nad_std As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator7 As ToolStripSeparator
    Friend WithEvents Nad_eks_12 As ToolStripMenuItem
End Class
