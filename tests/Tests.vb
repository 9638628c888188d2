''' <summary>
''' Drives the program as its user does: frmMain from its constructor, licence check first, then
''' its menu items and buttons and the modal windows that they open.
''' </summary>
Public Class Tests
    ''' <summary>Runs act on the next form that becomes visible, once its message loop is idle.</summary>
    Private Shared Sub OnNextForm(act As Action(Of Form))
        Dim before = Application.OpenForms.Cast(Of Form).Where(Function(x) x.Visible).ToList()
        Dim h As EventHandler = Nothing
        h = Sub()
                Dim f = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(x) x.Visible AndAlso Not before.Contains(x))
                If f Is Nothing Then Return
                RemoveHandler Application.Idle, h
                act(f)
            End Sub
        AddHandler Application.Idle, h
    End Sub

    ''' <summary>Starts the main window as synolorApp.Main does; the licence dialog is left with Avbryt.</summary>
    Private Shared Function Start() As frmMain
        synolorApp.Construction = New clsConstruction
        synolorApp.RecentFiles.FileName = ""
        clsEcNad.Nad = enumEcNad.eStd
        Dim licens As Form = Nothing
        OnNextForm(Sub(d)
                       licens = d
                       CType(d, dlgLicens).Cancel_Button.PerformClick()
                   End Sub)
        Dim f As New frmMain
        Assert.IsType(Of dlgLicens)(licens)
        f.Show()
        Return f
    End Function

    Private Shared Function Last(gk As Double, qk As Double, psi0 As Double) As clsLast
        Return New clsLast With {.Gk = gk, .Qk = qk, .Psi0 = psi0}
    End Function

    <Fact>
    Public Sub StartShowsProductAndLicenceAndRestoresClosedSize()
        Dim f = Start()
        Assert.Equal("synolor", f.Text)
        Assert.Equal("", f.statusFilePath.Text)
        Assert.Equal("Ej licensierad", f.ToolStripStatusLabel2.Text)
        f.Size = New Size(700, 500)
        f.Close()
        f.Finalize()
        Assert.Equal(New Size(700, 500), Start().Size)
    End Sub

    <Fact>
    Public Sub ResizeFitsPicture()
        Dim f = Start()
        f.Size = New Size(900, 600)
        Assert.Equal(New Size(860, 500), f.pictGrafik.Size)
    End Sub

    <Fact>
    Public Sub NadChoicesSetAnnexTooltipAndResults()
        Dim f = Start()
        synolorApp.Construction.Laster.AddRange({Last(100, 50, 0.7), Last(20, 30, 0.6)})
        Dim tips As New HashSet(Of String)
        Dim items = {f.Nad_std, f.Nad_eks_10, f.Nad_eks_11, f.Nad_eks_12, f.Nad_Norsk}
        For i = 0 To 4
            items(i).PerformClick()
            Assert.Equal(CType(i, enumEcNad), synolorApp.Construction.Nad)
            Assert.Equal(241.5, synolorApp.Construction.Lastnedrakning.Ed610a, 6)
            Assert.Equal(If(i = 0, 239.7, 246.18), synolorApp.Construction.Lastnedrakning.Ed610b, 6)
            tips.Add(f.buttonEcNad.ToolTipText)
        Next
        Assert.Equal(5, tips.Count)
        Assert.Equal(246.18, synolorApp.Construction.Lastnedrakning.Ed, 6)
    End Sub

    <Fact>
    Public Sub TakedownSumsBothListsWithLeadingRowByLargestOneMinusPsi0Qk()
        Dim c As New clsConstruction
        c.Laster.Add(Last(100, 50, 0.9))
        c.ProjektunikaLaster.Add(Last(20, 30, 0.3))
        clsEcNad.Nad = enumEcNad.eNorway
        c.Modifierad()
        Assert.Equal(120, c.Lastnedrakning.SumGk, 6)
        Assert.Equal(80, c.Lastnedrakning.SumQk, 6)
        Assert.Equal(1.35 * 120 + 1.5 * 54, c.Lastnedrakning.Ed610a, 6)
        Assert.Equal(0.89 * 1.35 * 120 + 1.5 * (21 + 45 + 9), c.Lastnedrakning.Ed610b, 6)
        Assert.Equal(c.Lastnedrakning.Ed610b, c.Lastnedrakning.Ed, 6)
    End Sub
End Class
