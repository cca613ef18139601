Imports Microsoft.Reporting.WinForms

''' <summary>
''' Shows the debtor report for one state: on load it reads rows from a temporary XML file into a
''' report table, binds them, builds six text parameters from today's date, the state chosen on the
''' main window, the shop settings and a shared amount, then deletes the file.
''' </summary>
Public Class frm_debitor
    Dim shn, sha, shc, dat, city, amt As String
    Dim shnam, shadr, shcon, datep, cityp, amtp As New ReportParameter
    Private Sub frm_debitor_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Dim dsa As New dt_easysell.report_tableDataTable
            dsa.ReadXml(My.Settings.db_path & "/Deb_Creditor.xml")
            report_tableBindingSource.DataSource = dsa


            ' The date is converted to text here, in the format of the current culture.
            dat = System.DateTime.Now.Date
            ' With no state chosen, city is Nothing, so city.ToString below throws and ends the
            ' load.
            city = frmMain.Uc_creditordebrep1.cmbstate.SelectedItem
            shn = My.Settings.shop_name
            sha = My.Settings.address
            shc = My.Settings.contact
            amt = easysell_class.amtdeb

            'check the empty value
            If shn = "" Then shn = "Shop Name"
            If sha = "" Then sha = "N.A."
            If shc = "" Then shc = "N.A."

            'to set variable
            shnam = New ReportParameter("shnam", shn.ToString)
            shadr = New ReportParameter("shadr", sha.ToString)
            shcon = New ReportParameter("shcon", shc.ToString)

            datep = New ReportParameter("datep", dat.ToString)
            cityp = New ReportParameter("cityp", city.ToString)
            amtp = New ReportParameter("amtp", amt)
            'Put parameter to report
            ReportViewer1.LocalReport.SetParameters(cityp)
            ReportViewer1.LocalReport.SetParameters(amtp)
            ReportViewer1.LocalReport.SetParameters(datep)
            ReportViewer1.LocalReport.SetParameters(shcon)
            ReportViewer1.LocalReport.SetParameters(shadr)
            ReportViewer1.LocalReport.SetParameters(shnam)

            ReportViewer1.RefreshReport()
            My.Computer.FileSystem.DeleteFile(My.Settings.db_path & "/Deb_Creditor.xml")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
            Try
                If My.Computer.FileSystem.FileExists(My.Settings.db_path & "/Deb_Creditor.xml") Then
                    My.Computer.FileSystem.DeleteFile(My.Settings.db_path & "/Deb_Creditor.xml")
                End If
            Catch
            End Try
        End Try

    End Sub
End Class
