Imports Microsoft.Reporting.WinForms
''' <summary>
''' Fills the supplier ledger report for the supplier named in frmMain's ledger control. On load it
''' reads the ledger rows from a temporary XML file under db_path and then deletes that file. It
''' looks up the supplier's code, mobile and address in frmMain.dtsup. It passes these, with the
''' name, date range and today's date, to the report as parameters and refreshes the viewer. Any
''' exception stops the remaining steps and shows its message to the user.
''' </summary>
Public Class frm_supplier_rep
    Dim idP As New ReportParameter
    Dim contactnoP As New ReportParameter
    Dim AddressP As New ReportParameter
    Dim Supplier_nameP As New ReportParameter
    Dim fromP As New ReportParameter
    Dim toP As New ReportParameter
    Dim print_dateP As New ReportParameter
    Dim particulersP As New ReportParameter
    Dim Transaction_noP As New ReportParameter
    Dim DebitP As New ReportParameter
    Dim CreditP As New ReportParameter
    Dim DescP As New ReportParameter

    Dim dateP As New ReportParameter

    Private Sub frm_supplier_rep_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Dim rp() As DataRow
            ' Quotes are doubled so DataTable.Select reads the name as one literal, e.g. O'Neil
            ' becomes 'O''Neil'; if no row matches, rp(0) below throws.
            rp = frmMain.dtsup.Select("sup_name= '" & frmMain.Uc_supplier_ledger1.txtb_name.Text.Replace("'", "''") & "'")


            Dim ds As New dt_easysell.report_tableDataTable
            ' The XML must fit report_table's schema.
            ds.ReadXml(My.Settings.db_path & "/Supplier_temp_Ledger.xml")
            Me.report_tableBindingSource.DataSource = ds
            ' Deleting right after reading means reopening the form without a fresh export fails
            ' at ReadXml.
            My.Computer.FileSystem.DeleteFile((My.Settings.db_path & "/Supplier_temp_Ledger.xml"))

            Dim datenow As String = Now.ToString("dd-MM-yyyy")
            Dim customer_name As String = frmMain.Uc_supplier_ledger1.txtb_name.Text
            Dim fromdate As DateTime = frmMain.Uc_supplier_ledger1.dtpFrom.Value
            Dim todate As DateTime = frmMain.Uc_supplier_ledger1.dtpTo.Value


            ' Values pass through shared easysell_class fields; CStr throws on a DBNull column.
            easysell_class.id = CStr(rp(0).Item("Sup_code"))
            easysell_class.contactno = CStr(rp(0).Item("mob"))
            easysell_class.address = CStr(rp(0).Item("addr"))


            Supplier_nameP = New ReportParameter("Supplier_nameP", customer_name.ToString())
            fromP = New ReportParameter("fromP", fromdate.ToShortDateString())
            toP = New ReportParameter("toP", todate.ToShortDateString())

            idP = New ReportParameter("idP", easysell_class.id.ToString())
            contactnoP = New ReportParameter("contactnoP", easysell_class.contactno.ToString())
            AddressP = New ReportParameter("AddressP", easysell_class.address.ToString())
            dateP = New ReportParameter("dateP", datenow.ToString())



            ' Parameter names must match those declared in the embedded rdlc.
            Me.ReportViewer1.LocalReport.SetParameters(Supplier_nameP)
            Me.ReportViewer1.LocalReport.SetParameters(fromP)
            Me.ReportViewer1.LocalReport.SetParameters(toP)
            Me.ReportViewer1.LocalReport.SetParameters(idP)
            Me.ReportViewer1.LocalReport.SetParameters(contactnoP)
            Me.ReportViewer1.LocalReport.SetParameters(AddressP)
            Me.ReportViewer1.LocalReport.SetParameters(dateP)

            Me.ReportViewer1.RefreshReport()

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub


End Class
