<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class dlgLaster
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.gridLaster = New System.Windows.Forms.DataGridView()
        Me.colBenamning = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colGk = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colQk = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colPsi0 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OK_Button = New System.Windows.Forms.Button()
        CType(Me.gridLaster, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gridLaster
        '
        Me.gridLaster.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gridLaster.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colBenamning, Me.colGk, Me.colQk, Me.colPsi0})
        Me.gridLaster.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.gridLaster.Location = New System.Drawing.Point(12, 12)
        Me.gridLaster.Name = "gridLaster"
        Me.gridLaster.Size = New System.Drawing.Size(560, 300)
        '
        'colBenamning
        '
        Me.colBenamning.HeaderText = "Benämning"
        Me.colBenamning.Name = "colBenamning"
        '
        'colGk
        '
        Me.colGk.HeaderText = "Gk [kN]"
        Me.colGk.Name = "colGk"
        '
        'colQk
        '
        Me.colQk.HeaderText = "Qk [kN]"
        Me.colQk.Name = "colQk"
        '
        'colPsi0
        '
        Me.colPsi0.HeaderText = "ψ0"
        Me.colPsi0.Name = "colPsi0"
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.OK_Button.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.OK_Button.Location = New System.Drawing.Point(487, 322)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(85, 28)
        Me.OK_Button.Text = "OK"
        '
        'dlgLaster
        '
        Me.ClientSize = New System.Drawing.Size(584, 361)
        Me.Controls.Add(Me.gridLaster)
        Me.Controls.Add(Me.OK_Button)
        Me.Name = "dlgLaster"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Laster"
        CType(Me.gridLaster, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents gridLaster As DataGridView
    Friend WithEvents colBenamning As DataGridViewTextBoxColumn
    Friend WithEvents colGk As DataGridViewTextBoxColumn
    Friend WithEvents colQk As DataGridViewTextBoxColumn
    Friend WithEvents colPsi0 As DataGridViewTextBoxColumn
    Friend WithEvents OK_Button As Button
End Class
