Imports Microsoft.Reporting.WinForms
''' <summary>
''' Date-wise profit report, built like frm_date_wise_collectn_rpt. On load it reads the rows that
''' report_module.datewise_profit_rpt wrote to Profit.xml and passes the profit pickers' range,
''' today's date and the profit total from easysell_class to the report.
''' </summary>
Public Class frm_Datewise_profit_rpt

    Private Sub frm_Datewise_profit_rpt_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Dim dsa As New dt_easysell.report_tableDataTable
            dsa.ReadXml(My.Settings.db_path & "/Profit.xml")
            report_tableBindingSource.DataSource = dsa
            Dim strtddate As Date = frmMain.Uc_datewise_profit_rpt1.dtpFrom.Text
            Dim strttodate As Date = frmMain.Uc_datewise_profit_rpt1.dtpTo.Text

            ReportViewer1.LocalReport.SetParameters(New ReportParameter("fromP", strtddate.ToShortDateString))
            ReportViewer1.LocalReport.SetParameters(New ReportParameter("toP", strttodate.ToShortDateString))
            ReportViewer1.LocalReport.SetParameters(New ReportParameter("dateP", DateAndTime.Now.ToString("dd-MM-yyyy")))
            ReportViewer1.LocalReport.SetParameters(New ReportParameter("total_profitP", easysell_class.total_profit))
            ReportViewer1.RefreshReport()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub
End Class
