''' <summary>
''' Drives the program as its user does: frmMain from its constructor, licence check first, then
''' its menu items and buttons and the windows that they open.
''' </summary>
Public Class Tests
    ''' <summary>Runs act on the next window that opens, once its message loop is idle.</summary>
    Private Shared Sub OnNext(Of T As Form)(act As Action(Of T))
        ' The windows already visible are noted here, so the Idle handler only picks a window that
        ' appears after this call.
        Dim before = Application.OpenForms.Cast(Of Form).Where(Function(x) x.Visible).ToList()
        Dim h As EventHandler = Nothing
        ' The handler keeps returning on each idle pass until a new window is visible, and it
        ' removes itself before act runs, so idle passes during act don't call it again.
        h = Sub()
            Dim f = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(x) x.Visible AndAlso Not before.Contains(x))
            If f Is Nothing Then Return
            RemoveHandler Application.Idle, h
            ' The cast throws if the new window is not a T.
            act(CType(f, T))
        End Sub
        AddHandler Application.Idle, h
    End Sub

    ''' <summary>
    ''' Counts the message boxes closed by AnswerMessage; tests set it to 0 before the step that
    ''' should raise them.
    ''' </summary>
    Private Shared Messages As Integer

    ' A message box is let go of by its owner, so that no finalizer touches a finalized owner at unload.
    Private Shared Sub AnswerMessage()
        ' Any Form type is taken, since the next new window is the message box.
        OnNext(Of Form)(Sub(m)
            Messages += 1
            m.Owner = Nothing
            m.Close()
        End Sub)
    End Sub

    ''' <summary>Starts the main window as synolorApp.Main does; the licence dialog is left with Avbryt.</summary>
    Private Shared Function Start() As frmMain
        ' Shared state is reset so each test starts with an empty construction, no open file and
        ' the standard annex, whatever an earlier test left.
        synolorApp.Construction = New clsConstruction
        synolorApp.RecentFiles.FileName = ""
        clsEcNad.Nad = enumEcNad.eStd
        ' Registered before the form is built, because the licence check comes first; Avbryt
        ' leaves the program unlicensed.
        OnNext(Of dlgLicens)(Sub(d) d.Cancel_Button.PerformClick())
        Dim f As New frmMain
        f.Show()
        Return f
    End Function

    Private Shared Function Last(gk As Double, qk As Double, psi0 As Double) As clsLast
        Return New clsLast With {.Gk = gk, .Qk = qk, .Psi0 = psi0}
    End Function

    <Fact>
    Public Sub StartShowsProductAndLicenceFitsPictureAndRestoresClosedSize()
        Dim f = Start()
        Assert.Equal("synolor", f.Text)
        Assert.Equal({"", "Ej licensierad"}, {f.statusFilePath.Text, f.ToolStripStatusLabel2.Text})
        f.Size = New Size(700, 500)
        ' At 700×500 the picture is 660×400.
        Assert.Equal(New Size(660, 400), f.pictGrafik.Size)
        f.Close()
        ' Close then Finalize as Main does, which stores the size that the next Start restores.
        f.Finalize()
        Assert.Equal(New Size(700, 500), Start().Size)
    End Sub

    <Fact>
    Public Sub NadChoicesSetAnnexTooltipAndResults()
        Dim f = Start()
        ' Worked numbers: ΣGk 120, Σψ0·Qk 35 + 18 = 53, so 6.10a = 162 + 79.5 = 241.5; leading (1
        ' − ψ0)·Qk is max(15, 12) = 15, so 6.10b = 0.85·162 + 1.5·68 = 239.7 for eStd and 0.89·162
        ' + 102 = 246.18 for the others.
        synolorApp.Construction.Laster.AddRange({Last(100, 50, 0.7), Last(20, 30, 0.6)})
        Dim tips As New HashSet(Of String)
        Dim items = {f.Nad_std, f.Nad_eks_10, f.Nad_eks_11, f.Nad_eks_12, f.Nad_Norsk}
        For i = 0 To 4
            items(i).PerformClick()
            ' The menu items are listed in the enum's order, so i maps to the chosen annex.
            Assert.Equal(CType(i, enumEcNad), synolorApp.Construction.Nad)
            Assert.Equal(241.5, synolorApp.Construction.Lastnedrakning.Ed610a, 6)
            Assert.Equal(If(i = 0, 239.7, 246.18), synolorApp.Construction.Lastnedrakning.Ed610b, 6)
            tips.Add(f.buttonEcNad.ToolTipText)
        Next
        ' Each of the five annexes gives its own tooltip.
        Assert.Equal(5, tips.Count)
        ' Ed takes the larger value, here 6.10b.
        Assert.Equal(246.18, synolorApp.Construction.Lastnedrakning.Ed, 6)
    End Sub

    <Fact>
    Public Sub TakedownSumsBothListsWithLeadingRowByLargestOneMinusPsi0Qk()
        Dim c As New clsConstruction
        c.Laster.Add(Last(100, 50, 0.9))
        c.ProjektunikaLaster.Add(Last(20, 30, 0.3))
        ' Modifierad copies the global annex into c.Nad before computing, so Norway's 0.89
        ' applies.
        clsEcNad.Nad = enumEcNad.eNorway
        c.Modifierad()
        Assert.Equal({120.0, 80}, {c.Lastnedrakning.SumGk, c.Lastnedrakning.SumQk})
        Assert.Equal(1.35 * 120 + 1.5 * 54, c.Lastnedrakning.Ed610a, 6)
        ' Leading term is max(0.1·50, 0.7·30) = 21 from the second list, even though the first row
        ' has the larger Qk; 6.10b = 144.18 + 112.5 = 256.68 beats 6.10a = 243.
        Assert.Equal(0.89 * 1.35 * 120 + 1.5 * (21 + 45 + 9), c.Lastnedrakning.Ed, 6)
    End Sub

    <Fact>
    Public Sub FilesSaveOpenFromRecentListAndForgetDeletedOnes()
        Dim f = Start()
        Dim dir = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
        Dim a = Path.Combine(dir, "a.xml"), b = Path.Combine(dir, "b.xml")
        synolorApp.Construction.Projekt = "A"
        synolorApp.Construction.ProjektunikaLaster.Add(Last(1, 2, 0.5))
        f.Nad_eks_10.PerformClick()
        ' Passing a name saves without the dialog.
        synolorApp.RecentFiles.SaveAsInputfile(a)
        ' A fresh construction with another annex is saved as b, so reading a back must restore
        ' a's values and annex.
        synolorApp.Construction = New clsConstruction
        f.Nad_Norsk.PerformClick()
        synolorApp.RecentFiles.SaveAsInputfile(b)
        Dim items = f.mnuArkiv_OpenRecent.DropDownItems
        Dim recent = Function() items.Cast(Of ToolStripItem).Select(Function(i) i.Text).ToList()
        ' The list is newest first.
        Assert.Equal({b, a}, recent().Take(2))

        ' items(1) is a; opening it reads the file and moves it to the top.
        items(1).PerformClick()
        Assert.Equal({a, b}, recent().Take(2))
        Assert.Equal("A", synolorApp.Construction.Projekt)
        Assert.Equal(2, synolorApp.Construction.ProjektunikaLaster(0).Qk)
        ' Read copies the file's annex into the global clsEcNad.Nad.
        Assert.Equal(enumEcNad.eSweden_EKS10, clsEcNad.Nad)
        Assert.Equal(clsEcNad.NAdesc(), f.buttonEcNad.ToolTipText)
        Assert.Equal({"synolor - a.xml", a}, {f.Text, f.statusFilePath.Text})

        synolorApp.Construction.Projekt = "A2"
        ' Save writes to a without a dialog, since a is the open file.
        f.mnuArkiv_Save.PerformClick()
        synolorApp.RecentFiles.Read(a)
        Assert.Equal("A2", synolorApp.Construction.Projekt)

        ' b is now items(1); once deleted, clicking it must raise one message and drop it from the
        ' list.
        File.Delete(b)
        Messages = 0
        AnswerMessage()
        items(1).PerformClick()
        Assert.Equal(1, Messages)
        Assert.DoesNotContain(b, recent())

        ' Six more saves push the list past MaxFiles, and Used trims it back to five.
        For i = 1 To 6
            synolorApp.RecentFiles.SaveAsInputfile(Path.Combine(dir, i & ".xml"))
        Next
        Assert.Equal(5, items.Count)
    End Sub

    <Fact>
    Public Sub InformationOkKeepsAndAvbrytDrops()
        Dim f = Start()
        OnNext(Of dlgInformation)(Sub(d)
            d.txtProjekt.Text = "Hus 1"
            d.OK_Button.PerformClick()
        End Sub)
        f.mnuArkiv_Information.PerformClick()
        Dim shown As String = Nothing
        ' The second opening must show the value that OK kept, and Avbryt must drop the "X".
        OnNext(Of dlgInformation)(Sub(d)
            shown = d.txtProjekt.Text
            d.txtProjekt.Text = "X"
            d.Cancel_Button.PerformClick()
        End Sub)
        f.mnuArkiv_Information.PerformClick()
        Assert.Equal({"Hus 1", "Hus 1"}, {shown, synolorApp.Construction.Projekt})
    End Sub

    <Fact>
    Public Sub LoadDialogsFillTheirOwnListAndRefuseText()
        Dim f = Start()
        synolorApp.Construction.Laster.Add(Last(5, 0, 0))
        Messages = 0
        Dim refusedInDialog = 0
        OnNext(Of dlgLaster)(Sub(d)
            Dim g = d.gridLaster
            ' Inserted after the existing row with Gk 5.
            g.Rows.Insert(1, "Tak", "10", "20", "0.5")
            g.CurrentCell = g.Rows(0).Cells(1)
            g.BeginEdit(True)
            ' Text is typed into row 0's Gk cell; CommitEdit runs CellValidating, which refuses it
            ' with one message, and CancelEdit restores 5.
            g.EditingControl.Text = "abc"
            AnswerMessage()
            g.CommitEdit(DataGridViewDataErrorContexts.Commit)
            refusedInDialog = Messages
            g.CancelEdit()
            ' Closing writes the grid rows back into Laster.
            d.OK_Button.PerformClick()
        End Sub)
        f.mnuIndata_Laster.PerformClick()
        OnNext(Of dlgProjektuniklast)(Sub(d)
            d.gridLaster.Rows.Add("Vind", "0", "10", "0.3")
            d.OK_Button.PerformClick()
        End Sub)
        f.mnuIndata_ProjektunikaLaster.PerformClick()
        Assert.Equal(1, refusedInDialog)
        Assert.Equal({5.0, 10}, synolorApp.Construction.Laster.Select(Function(r) r.Gk))
        Assert.Equal("Vind", synolorApp.Construction.ProjektunikaLaster.Single().Benamning)
        ' ΣGk is 5 + 10 + 0 = 15, Σψ0·Qk is 0.5·20 + 0.3·10 = 13.
        Assert.Equal(1.35 * 15 + 1.5 * 13, synolorApp.Construction.Lastnedrakning.Ed610a, 6)
    End Sub

    <Fact>
    Public Sub ReportFromMenuAndToolbarShowsInputAndResultsOverPages()
        Dim f = Start()
        synolorApp.Construction.Projekt = "Hus 1"
        synolorApp.Construction.Laster.AddRange({Last(100, 50, 0.7), Last(20, 30, 0.6)})
        f.Nad_eks_12.PerformClick()
        Dim rader = synolorApp.Construction.Lastnedrakning.Report.Rader()
        Assert.Contains("Projekt:      Hus 1", rader)
        Assert.Contains("NAD:          " & clsEcNad.NAdesc(), rader)
        Assert.Contains("Dimensionerande Ed          246.18 kN", rader)

        ' A hundred extra rows make the report run over several pages.
        synolorApp.Construction.ProjektunikaLaster.AddRange(Enumerable.Repeat(Last(1, 0, 0), 100))
        Dim pages As New List(Of Integer)
        For i = 0 To 1
            OnNext(Of PrintPreviewDialog)(Sub(p)
                ' A preview controller is set so the pages rendered can be counted.
                Dim pc As New Printing.PreviewPrintController
                p.Document.PrintController = pc
                p.Document.Print()
                pages.Add(pc.GetPreviewPageInfo().Length)
                p.Close()
            End Sub)
            ' The toolbar's click reaches ToolStrip1.ItemClicked as a mouse click does.
            If i = 0 Then f.mnuRapport_Resultat.PerformClick() Else GetType(ToolStrip).GetMethod("OnItemClicked",
                Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f.ToolStrip1, {New ToolStripItemClickedEventArgs(f.buttonPrint)})
        Next
        ' The menu and the toolbar must give the same three pages.
        Assert.Equal({3, 3}, pages)
    End Sub

    <Fact>
    Public Sub HelpMenuShowsVersionAndHandsMailAndManualToXdgOpen()
        Dim dir = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
        Dim log = Path.Combine(dir, "log")
        ' A script named xdg-open, put first on PATH, appends each argument to the log, so the
        ' test sees what would be opened.
        File.WriteAllText(Path.Combine(dir, "xdg-open"), "#!/bin/sh" & vbLf & "echo ""$1"" >> " & log & vbLf)
        Process.Start("chmod", "+x " & Path.Combine(dir, "xdg-open")).WaitForExit()
        Environment.SetEnvironmentVariable("PATH", dir & ":" & Environment.GetEnvironmentVariable("PATH"))
        Dim f = Start()
        Dim about As String = Nothing
        OnNext(Of dlgAbout)(Sub(d)
            about = d.lblText.Text
            d.Close()
        End Sub)
        f.mnuHjalp_Om.PerformClick()
        Assert.Matches("^synolor\r\nVersion 1\.0\.0", about)

        OnNext(Of dlgArende)(Sub(d)
            d.txtArende.Text = "Fel i rapport"
            d.OK_Button.PerformClick()
        End Sub)
        f.mnuHjalp_Arende.PerformClick()
        f.mnuHjalp_Anvandarmanual.PerformClick()
        ' Process.Start does not wait, so the log is polled for up to five seconds until both
        ' lines are there.
        For i = 1 To 50
            If File.Exists(log) AndAlso File.ReadAllLines(log).Length = 2 Then Exit For
            Threading.Thread.Sleep(100)
        Next
        ' Sorted because the two processes can finish in either order; "http" sorts before
        ' "mailto".
        Dim opened = File.ReadAllLines(log).OrderBy(Function(l) l).ToArray()
        Assert.Equal("http://localhost:8765/manual.html", opened(0))
        ' Uri.EscapeDataString turns the spaces into %20.
        Assert.Matches("^mailto:support@synolor\.example\?subject=synolor%201\.0\.0.*&body=Fel%20i%20rapport$", opened(1))
    End Sub

    <Fact>
    Public Sub LicenceRefusesMadeUpAndEmptyKeys()
        Assert.False(clsFrm.LicensValid("Test AB", Convert.ToBase64String(New Byte(255) {})))
        Dim f = Start()
        Messages = 0
        OnNext(Of dlgLicens)(Sub(l)
            ' A base64 text that is not a signature and an empty key are each refused with one
            ' message while the dialog stays open, so Avbryt closes it.
            For Each key In {"bm90IGEga2V5", ""}
                l.txtNamn.Text = "Test AB"
                l.txtNyckel.Text = key
                AnswerMessage()
                l.OK_Button.PerformClick()
            Next
            l.Cancel_Button.PerformClick()
        End Sub)
        f.mnuHjalp_Licens.PerformClick()
        Assert.Equal(2, Messages)
        ' Nothing was stored, so the status bar still shows no licence.
        Assert.Equal("Ej licensierad", f.ToolStripStatusLabel2.Text)
    End Sub
End Class

