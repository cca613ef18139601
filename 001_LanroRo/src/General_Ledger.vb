Imports Microsoft.Reporting.WinForms

''' <summary>
''' Loads ledger rows from a temporary XML export, binds them to the report, then passes the date
''' range from the main window's ledger control and the cre, debt and subcredeb values from
''' easysell_class as report parameters before rendering; the export file is deleted afterwards, so
''' it must be rewritten before each opening.
''' </summary>
Public Class General_Ledger
    Dim datp As New ReportParameter
    Dim dtdatp As New ReportParameter
    Dim dtep As New ReportParameter
    Dim debtp As New ReportParameter
    Dim crep As New ReportParameter
    Dim subcredebp As New ReportParameter

    Dim cre As String
    Dim deb As String
    Dim subcredeb As String

    Private Sub General_Ledger_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Dim cd As New dt_easysell.report_tableDataTable
            ' If the file is missing or malformed, ReadXml throws and the catch shows the error
            ' message instead of rendering.
            cd.ReadXml(My.Settings.db_path + "/Customer_temp_Ledger.xml")
            report_tableBindingSource.DataSource = cd
            Dim s, start As Date
            s = Date.Now
            ' dtpTo goes into datp and dtpFrom into dtdatp, while dtep carries today's date.
            start = frmMain.Uc_gen_ledger1.dtpTo.Value
            Dim d As Date
            d = frmMain.Uc_gen_ledger1.dtpFrom.Value

            cre = easysell_class.cre
            deb = easysell_class.debt
            subcredeb = easysell_class.subcredeb

            ' ToShortDateString follows the current culture, giving month/day/year under en-US.
            dtep = New ReportParameter("dtep", s.ToShortDateString)
            datp = New ReportParameter("datp", start.ToShortDateString)
            dtdatp = New ReportParameter("dtdatp", d.ToShortDateString)

            crep = New ReportParameter("crep", cre.ToString)
            subcredebp = New ReportParameter("subcredebp", subcredeb.ToString)
            debtp = New ReportParameter("debtp", deb.ToString)

            ' Each name must match a parameter declared in rep_gen_led.rdlc, or SetParameters
            ' throws.
            ReportViewer1.LocalReport.SetParameters(crep)
            ReportViewer1.LocalReport.SetParameters(subcredebp)
            ReportViewer1.LocalReport.SetParameters(debtp)
            ReportViewer1.LocalReport.SetParameters(datp)
            ReportViewer1.LocalReport.SetParameters(dtep)
            ReportViewer1.LocalReport.SetParameters(dtdatp)


            ReportViewer1.RefreshReport()
            ' Deleted only after rendering, because the rows already sit in memory in cd.
            My.Computer.FileSystem.DeleteFile(My.Settings.db_path + "/Customer_temp_Ledger.xml")
        Catch ex As Exception
            MessageBox.Show(ex.Message, "General Ledger", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
End Class
