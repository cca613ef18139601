Imports Microsoft.Reporting.WinForms

''' <summary>
''' Shows the sales report for a date range: on load it reads rows from a temporary XML file into a
''' report table, binds them to the viewer, sets four parameters from the main window's date
''' pickers, today's date and a shared total, then deletes the file.
''' </summary>
Public Class frm_date_wise_collectn_rpt
    Dim fromP, toP, dateP, total_saleP As New ReportParameter
    Private Sub frm_date_wise_collectn_rpt_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Dim dsa As New dt_easysell.report_tableDataTable
            dsa.ReadXml(My.Settings.db_path & "/Sales_temp_Info.xml")
            report_tableBindingSource.DataSource = dsa
            Dim strtmdate As String
            strtmdate = DateAndTime.Now.ToString("dd-MM-yyyy")
            ' Picker text is parsed into a Date here, then turned back into the short date format
            ' for the report.
            Dim strtddate As Date = frmMain.Uc_datewise_sales_report1.dtpFrom.Text
            Dim strttodate As Date = frmMain.Uc_datewise_sales_report1.dtpTo.Text

            'get the values into  variable
            fromP = New ReportParameter("fromP", strtddate.ToShortDateString)
            toP = New ReportParameter("toP", strttodate.ToShortDateString)
            dateP = New ReportParameter("dateP", strtmdate.ToString)
            total_saleP = New ReportParameter("total_saleP", easysell_class.total_sale)

            'sets  value of variable to put into report
            ReportViewer1.LocalReport.SetParameters(fromP)
            ReportViewer1.LocalReport.SetParameters(toP)
            ReportViewer1.LocalReport.SetParameters(total_saleP)
            ReportViewer1.LocalReport.SetParameters(dateP)
            ReportViewer1.RefreshReport()
            ' The file is deleted only after binding and refresh, so each opening needs the file
            ' written anew, and an exception before this line leaves the delete to the Catch block.
            My.Computer.FileSystem.DeleteFile(My.Settings.db_path & "/Sales_temp_Info.xml")
        Catch ex As Exception
            Try
                If My.Computer.FileSystem.FileExists(My.Settings.db_path & "/Sales_temp_Info.xml") Then My.Computer.FileSystem.DeleteFile(My.Settings.db_path & "/Sales_temp_Info.xml")
            Catch
            End Try
            MessageBox.Show(ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
End Class
