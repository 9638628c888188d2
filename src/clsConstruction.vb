''' <summary>
''' The input of a load takedown; this is what an input file holds.
''' </summary>
Public Class clsConstruction
    Public Nad As enumEcNad
    Public Projekt As String = ""
    Public Handlaggare As String = ""
    Public Laster As New List(Of clsLast)
    Public ProjektunikaLaster As New List(Of clsLast)
    <XmlIgnore> Public Lastnedrakning As New clsLastnedrakning

    ''' <summary>
    ''' Takes over the annex in use, so that it is saved with the file, and recomputes.
    ''' </summary>
    Public Sub Modifierad()
        Nad = clsEcNad.Nad
        Lastnedrakning.Berakna(Me)

    End Sub
End Class

''' <summary>
''' One load row: permanent load Gk and variable load Qk in kN, combination factor ψ0.
''' </summary>
Public Class clsLast
    Public Property Benamning As String
    Public Property Gk As Double
    Public Property Qk As Double
    Public Property Psi0 As Double
End Class

''' <summary>
''' Design value of the sum of the loads of both lists, SS-EN 1990 expressions 6.10a and 6.10b.
''' </summary>
Public Class clsLastnedrakning
    Public Report As New clsReport
    Public SumGk, SumQk, Ed610a, Ed610b As Double

    ''' <summary>The dimensioning value, the larger of 6.10a and 6.10b.</summary>
    Public ReadOnly Property Ed As Double
        Get
            Return Math.Max(Ed610a, Ed610b)
        End Get
    End Property

    Public Sub Berakna(c As clsConstruction)
        Dim psiQk, ledande As Double
        SumGk = 0
        SumQk = 0
        For Each r In c.Laster.Concat(c.ProjektunikaLaster)
            SumGk += r.Gk
            SumQk += r.Qk
            psiQk += r.Psi0 * r.Qk
            ' The leading variable load is the one that 6.10b raises the most, (1 - ψ0)·Qk.
            ledande = Math.Max(ledande, (1 - r.Psi0) * r.Qk)
        Next
        Dim xi As Double = If(c.Nad = enumEcNad.eStd, 0.85, 0.89)
        Ed610a = 1.35 * SumGk + 1.5 * psiQk
        Ed610b = xi * 1.35 * SumGk + 1.5 * (psiQk + ledande)

    End Sub
End Class
