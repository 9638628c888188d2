''' <summary>
''' dlgLaster over the open construction's Projektunika laster.
''' </summary>
Public Class dlgProjektuniklast
    Protected Overrides Function Lista() As List(Of clsLast)
        Return synolorApp.Construction.ProjektunikaLaster
    End Function
End Class
