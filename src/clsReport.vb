''' <summary>
''' Builds the report as a list of text lines from the construction in synolorApp: a header with
''' project, handläggare, input file and annex text, one fixed-width table per load list, then the
''' sums and design values of its Lastnedrakning, so the results are those of the last Berakna run.
''' The print preview draws these lines in a monospace font, which keeps the padded columns aligned.
''' </summary>
Public Enum enumRapportTyp
    eRPT_Indata_Resultat
End Enum

''' <summary>
''' The report of the open construction: header, both load tables and the results.
''' </summary>
Public Class clsReport
    Public RapportTyp As enumRapportTyp

    Public Function Rader() As List(Of String)
        Dim c As clsConstruction = synolorApp.Construction
        Dim l As clsLastnedrakning = c.Lastnedrakning
        Dim r As New List(Of String) From {
            Application.ProductName & " - Lastnedräkning", "",
            "Projekt:      " & c.Projekt,
            "Handläggare:  " & c.Handlaggare,
            "Indatafil:    " & synolorApp.RecentFiles.FileName,
            "NAD:          " & clsEcNad.NAdesc()}
        Tabell(r, "Laster", c.Laster)
        Tabell(r, "Projektunika laster", c.ProjektunikaLaster)
        r.AddRange({"", "Resultat", Rad("ΣGk", l.SumGk), Rad("ΣQk", l.SumQk), Rad("Ed enligt 6.10a", l.Ed610a),
                    Rad("Ed enligt 6.10b", l.Ed610b), Rad("Dimensionerande Ed", l.Ed)})
        Return r

    End Function

    Private Shared Sub Tabell(r As List(Of String), rubrik As String, lista As List(Of clsLast))
        ' The header uses the same widths as the rows (30 left, then 10, 10 and 6 right), so the
        ' columns line up.
        r.AddRange({"", rubrik, String.Format("{0,-30}{1,10}{2,10}{3,6}", "Benämning", "Gk [kN]", "Qk [kN]", "ψ0")})
        For Each x In lista
            r.Add(String.Format("{0,-30}{1,10:0.00}{2,10:0.00}{3,6:0.00}", x.Benamning, x.Gk, x.Qk, x.Psi0))
        Next

    End Sub

    Private Shared Function Rad(text As String, varde As Double) As String
        ' For 246.18, "Dimensionerande Ed" is padded to 24 and the value right-aligned in 10,
        ' giving ten spaces before "246.18 kN".
        Return String.Format("{0,-24}{1,10:0.00} kN", text, varde)
    End Function
End Class
