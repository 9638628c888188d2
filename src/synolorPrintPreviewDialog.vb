''' <summary>
''' Print preview of the report (synolorApp.Construction.Lastnedrakning.Report).
''' </summary>
Module synolorPrintPreviewDialog
    Public Sub PreViewReport(owner As Form, fontSize As Single)
        Dim rader As List(Of String) = synolorApp.Construction.Lastnedrakning.Report.Rader()
        Dim font As New Font(FontFamily.GenericMonospace, fontSize)
        Dim rad As Integer
        Dim doc As New Printing.PrintDocument With {.DocumentName = Application.ProductName}

        AddHandler doc.BeginPrint, Sub() rad = 0
        ' Each page takes the lines that fit between its margins; the rest go on to the next page.
        AddHandler doc.PrintPage,
            Sub(sender As Object, e As Printing.PrintPageEventArgs)
                Dim y As Single = e.MarginBounds.Top
                Dim h As Single = font.GetHeight(e.Graphics)
                While rad < rader.Count AndAlso y + h <= e.MarginBounds.Bottom
                    e.Graphics.DrawString(rader(rad), font, Brushes.Black, e.MarginBounds.Left, y)
                    y += h
                    rad += 1
                End While
                e.HasMorePages = rad < rader.Count
            End Sub

        Using dlg As New PrintPreviewDialog With {.Document = doc, .Text = doc.DocumentName, .WindowState = FormWindowState.Maximized}
            ' Mono's preview gives its print button (the toolbar's first) no action and leaves the
            ' document on its preview controller; here the button prints to the printer.
            If Type.GetType("Mono.Runtime") IsNot Nothing Then
                For Each tb In dlg.Controls.OfType(Of ToolBar)()
                    AddHandler tb.ButtonClick,
                        Sub(s, e)
                            If e.Button IsNot tb.Buttons(0) Then Return
                            doc.PrintController = New Printing.StandardPrintController
                            doc.Print()
                        End Sub
                Next
            End If
            dlg.ShowDialog(owner)
        End Using

    End Sub
End Module
