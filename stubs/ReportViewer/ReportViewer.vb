' Stand-in for the ReportViewer control of Microsoft.Reporting.WinForms, which no package
' registry serves. It lays out no report definition: RefreshReport lists the report's name, its
' parameters and the rows of its data sources as plain text, and PrintDialog prints that text.
Imports System.Drawing
Imports System.Drawing.Printing
Imports System.Windows.Forms

Public Class ReportViewer

    Public Event RenderingComplete(ByVal sender As Object, ByVal e As RenderingCompleteEventArgs)

    Public ReadOnly Property LocalReport As New LocalReport

    Public Sub RefreshReport()
        txtReport.Text = LocalReport.ToText()
        RaiseEvent RenderingComplete(Me, New RenderingCompleteEventArgs)
    End Sub

    Public Sub Clear()
        txtReport.Clear()
    End Sub

    Public Function PrintDialog() As DialogResult
        Return PrintDialog(New PrinterSettings)
    End Function

    ''' <summary>
    ''' Opens the standard print dialog preset to the given printer and, on OK, prints the shown
    ''' text page by page.
    ''' </summary>
    Public Function PrintDialog(ByVal printerSettings As PrinterSettings) As DialogResult
        Using doc As New PrintDocument, dlg As New System.Windows.Forms.PrintDialog
            doc.PrinterSettings = printerSettings
            dlg.Document = doc
            Dim result As DialogResult = dlg.ShowDialog()
            If result = DialogResult.OK Then
                Dim rest As String = txtReport.Text
                AddHandler doc.PrintPage,
                    Sub(s As Object, e As PrintPageEventArgs)
                        Dim chars, lines As Integer
                        e.Graphics.MeasureString(rest, txtReport.Font, e.MarginBounds.Size, StringFormat.GenericTypographic, chars, lines)
                        e.Graphics.DrawString(rest.Substring(0, chars), txtReport.Font, Brushes.Black, e.MarginBounds, StringFormat.GenericTypographic)
                        rest = rest.Substring(chars)
                        e.HasMorePages = rest.Length > 0
                    End Sub
                doc.Print()
            End If
            Return result
        End Using
    End Function

End Class

Public Class RenderingCompleteEventArgs
    Inherits EventArgs
End Class
