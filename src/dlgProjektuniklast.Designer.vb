<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class dlgProjektuniklast
    Inherits synolor.dlgLaster

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.SuspendLayout()
        '
        'dlgProjektuniklast
        '
        Me.Name = "dlgProjektuniklast"
        Me.Text = "Projektunika laster"
        Me.ResumeLayout(False)

    End Sub
End Class
