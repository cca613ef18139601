Imports Microsoft.Reporting.WinForms
''' <summary>
''' Customer ledger report, the customer side of frm_supplier_rep. On load it reads the rows that
''' report_module.show_Customer wrote to Customer_temp_Ledger.xml, looks up the customer's code,
''' mobile and address in frmMain.dtcust and passes them, with the name, the date range and today's
''' date, to the report as parameters. Any exception stops the remaining steps and shows its message.
''' </summary>
Public Class frm_customer_rpt

    Private Sub frm_customer_rpt_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Dim ds As New dt_easysell.report_tableDataTable
            ds.ReadXml(My.Settings.db_path & "/Customer_temp_Ledger.xml")
            Me.report_tableBindingSource.DataSource = ds

            Dim customer_name As String = frmMain.Uc_customer_ledger1.txtb_name.Text
            ' If the customer is not in the master table, First throws and the report is not
            ' refreshed.
            Dim rp As DataRow = (From txt In frmMain.dtcust.Rows.Cast(Of Object)()
                                 Let txt1 As DataRow = DirectCast(txt, DataRow)
                                 Where txt1("cust_name") = customer_name And txt1("cmpny_name") = My.Settings.company_selected
                                 Select txt1).First()

            With Me.ReportViewer1.LocalReport
                .SetParameters(New ReportParameter("Customer_nameP", customer_name))
                .SetParameters(New ReportParameter("fromP", frmMain.Uc_customer_ledger1.dtpFrom.Value.ToShortDateString()))
                .SetParameters(New ReportParameter("toP", frmMain.Uc_customer_ledger1.dtpTo.Value.ToShortDateString()))
                .SetParameters(New ReportParameter("idP", CStr(rp("cust_code"))))
                .SetParameters(New ReportParameter("contactnoP", CStr(rp("mob"))))
                .SetParameters(New ReportParameter("AddressP", CStr(rp("addr"))))
                .SetParameters(New ReportParameter("dateP", Now.ToString("dd-MM-yyyy")))
            End With
            Me.ReportViewer1.RefreshReport()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub
End Class
