''' <summary>
''' A grid over the open construction's Laster; dlgProjektuniklast inherits it for the other list.
''' </summary>
Public Class dlgLaster
    Protected Overridable Function Lista() As List(Of clsLast)
        Return synolorApp.Construction.Laster
    End Function

    Private Sub dlgLaster_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        If Not Visible Then Return
        gridLaster.Rows.Clear()
        For Each r In Lista()
            gridLaster.Rows.Add(r.Benamning, CStr(r.Gk), CStr(r.Qk), CStr(r.Psi0))
        Next

    End Sub

    ' The grid's rows replace the list when the dialog closes.
    Private Sub dlgLaster_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Lista().Clear()
        For Each row As DataGridViewRow In gridLaster.Rows
            If Not row.IsNewRow Then Lista().Add(New clsLast With {.Benamning = row.Cells(0).Value,
                .Gk = Tal(row.Cells(1).Value), .Qk = Tal(row.Cells(2).Value), .Psi0 = Tal(row.Cells(3).Value)})
        Next

    End Sub

    ' An empty cell counts as 0.
    Private Shared Function Tal(v As Object) As Double
        Return If(IsNumeric(v), CDbl(v), 0)
    End Function

    ''' <summary>
    ''' Gk, Qk and ψ0 take numbers only: other text is refused, and the cell stays in edit until it
    ''' holds a number or Esc restores it.
    ''' </summary>
    Private Sub gridLaster_CellValidating(sender As Object, e As DataGridViewCellValidatingEventArgs) Handles gridLaster.CellValidating
        If e.ColumnIndex > 0 AndAlso e.FormattedValue <> "" AndAlso Not IsNumeric(e.FormattedValue) Then
            MsgBox("Ange ett tal.", MsgBoxStyle.Exclamation)
            e.Cancel = True
        End If

    End Sub
End Class
