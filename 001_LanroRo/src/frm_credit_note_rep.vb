Imports Microsoft.Reporting.WinForms
''' <summary>
''' Credit-note report. On load it reads the credit sales that report_module.rep_cre_note wrote to
''' Credit_note.xml and passes today's date and the credit-note pickers' range to the report.
''' </summary>
Public Class frm_credit_note_rep

    Private Sub frm_credit_note_rep_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Dim dsa As New dt_easysell.report_tableDataTable
            dsa.ReadXml(My.Settings.db_path & "/Credit_note.xml")
            report_tableBindingSource.DataSource = dsa

            ' Same names as the overall report: datp carries the to-date text, dtdatp the from-date.
            ReportViewer1.LocalReport.SetParameters(New ReportParameter("dtep", Date.Now.ToShortDateString()))
            ReportViewer1.LocalReport.SetParameters(New ReportParameter("datp", frmMain.Uc_credit_note1.dtpTo.Text))
            ReportViewer1.LocalReport.SetParameters(New ReportParameter("dtdatp", frmMain.Uc_credit_note1.dtpFrom.Text))
            ReportViewer1.RefreshReport()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub
End Class
