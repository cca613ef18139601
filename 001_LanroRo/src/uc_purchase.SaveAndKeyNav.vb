Imports System
Imports System.Drawing.Printing
Imports System.Windows.Forms
Imports System.Math
Imports System.Management
Imports System.Data
Imports System.data.OleDb
Imports System.IO

Partial Public Class uc_purchase
    Inherits System.Windows.Forms.UserControl

    Private WithEvents pdPrint As PrintDocument
    Private Sub txttaxtot_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Builds one purchase record from the supplier GSTIN, bill number, bill date, grand total and
    ''' tax total, and stores it twice: as a line appended to the B2B CSV file, then as a row in
    ''' frmMain.puras. The CSV line is written first, so if building the row fails later, the file
    ''' already holds a line the table lacks.
    ''' </summary>
    Private Sub btnsave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsave.Click
        ' An empty address is replaced in the settings object itself, not just locally. Both the
        ' CSV place-of-supply column and the row's plc_supply therefore get "N.A", and later saves
        ' in the same session see the replaced value.
        If My.Settings.address = "" Then
            My.Settings.address = "N.A"
        End If
        Dim writeline As String = Nothing
        If Not IsNumeric(txtgrndtot.Text) OrElse Not IsNumeric(txttaxtot.Text) Then
            MessageBox.Show("Please enter a numeric grand total and tax total.")
            Exit Sub
        End If

        ' Both totals are checked first, so a grand total or tax total that CDbl cannot convert
        ' (for example an empty box) shows a message and nothing is written. Taxable
        ' value is grand total minus tax total: 1180 and 180 give 1000. The CSV takes the GSTIN as
        ' typed, even when empty, and the date as the picker displays it. The table row instead
        ' uses "N.A" and a fixed dd/MM/yyyy form, so the two records can differ. The spaces around
        ' each comma become part of the field values.
        writeline = txtgstin.Text & " , " & txtbillno.Text & " ,  " & dtpbilldate.Text & " ,  " & txtgrndtot.Text & " , " & My.Settings.address & " ,  N  ,  Regular ,   ,  , " & (CDbl(txtgrndtot.Text) - CDbl(txttaxtot.Text)) & " ,  , "
        Dim nrow As DataRow
        ' FileMode.Append creates B2B.csv when it is missing and positions writes at its end, so
        ' every save adds one line and keeps earlier ones. It does not create folders, so the
        ' directory under csvfilestorage must already exist, or File.Open throws before anything
        ' is written.
        Using sw As New StreamWriter(File.Open(My.Settings.csvfilestorage & "\BeltaRen EasySell GST Return CSV\gstr2\B2B.csv", FileMode.Append))
            sw.WriteLine(writeline)
            sw.Close()
        End Using
        ' NewRow gives a detached row with puras's columns. Each name assigned below must be a
        ' column of that table, or the assignment throws. The row joins the table only at
        ' Rows.Add.
        nrow = frmMain.puras.NewRow

        nrow("trans_type") = "B2B"
        ' Only the table row substitutes "N.A" for a blank GSTIN.
        If txtgstin.Text = "" Then
            nrow("gstin") = "N.A"
        Else
            nrow("gstin") = txtgstin.Text
        End If
        nrow("invoice_no") = txtbillno.Text
        ' The "/" in a custom format is the current culture's date separator, so on a culture
        ' using "." this yields dd.MM.yyyy rather than slashes.
        nrow("inv_date") = dtpbilldate.Value.ToString("dd/MM/yyyy")
        ' The invoice value is stored as the text from the box, whereas taxable_value below is
        ' stored as the computed Double.
        nrow("inv_val") = txtgrndtot.Text
        nrow("plc_supply") = My.Settings.address
        nrow("rvc_chrg") = "N.A"
        nrow("inv_type") = "Regular"
        nrow("egst_in") = "N.A"
        nrow("rate") = "N.A"
        ' Recomputed from the same two boxes as the CSV line, so the file and the row carry the
        ' same taxable value.
        nrow("taxable_value") = (CDbl(txtgrndtot.Text) - CDbl(txttaxtot.Text))
        nrow("css_amnt") = "N.A"
        ' Marks the row as a gstr2 entry, matching the gstr2 folder the CSV line went to.
        nrow("gst_type") = "gstr2"
        ' Adding the row is the last step, so puras gains the record only after the file write and
        ' every column assignment have succeeded.
        frmMain.puras.Rows.Add(nrow)
    End Sub

    Private Sub uc_purchase_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
    ''' <summary>
    ''' Every text field below forwards its own sender and event args unchanged to frmMain.NavKeys,
    ''' so all key handling for this screen lives in that one routine. A new field joins the
    ''' navigation only by adding a handler of the same form.
    ''' </summary>
    Private Sub txtsupname_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtsupname.KeyDown
        frmMain.NavKeys(sender, e)
    End Sub
    Private Sub txtsupcode_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtsupcode.KeyDown
        frmMain.NavKeys(sender, e)
    End Sub
    Private Sub txtstatcode_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtstatcode.KeyDown
        frmMain.NavKeys(sender, e)
    End Sub
    Private Sub txtgstin_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtgstin.KeyDown
        frmMain.NavKeys(sender, e)
    End Sub
    Private Sub txtsupadr_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtsupadr.KeyDown
        frmMain.NavKeys(sender, e)
    End Sub
    Private Sub txtitemname_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtitemname.KeyDown
        frmMain.NavKeys(sender, e)
    End Sub
    Private Sub txtitemcode_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtitemcode.KeyDown
        frmMain.NavKeys(sender, e)
    End Sub
    Private Sub txtsize_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtsize.KeyDown
        frmMain.NavKeys(sender, e)
    End Sub
    Private Sub txtbHSN_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtbHSN.KeyDown
        frmMain.NavKeys(sender, e)
    End Sub
    ''' <summary>
    ''' The numeric entry fields (quantity, price, discount, selling price, profit, tax rates and
    ''' totals) use the same forwarding as the supplier and item fields above.
    ''' </summary>
    Private Sub txtqty_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtqty.KeyDown
        frmMain.NavKeys(sender, e)
    End Sub
    Private Sub txtprc_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtprc.KeyDown
        frmMain.NavKeys(sender, e)
    End Sub
    Private Sub txtdisc_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtdisc.KeyDown
        frmMain.NavKeys(sender, e)
    End Sub
    Private Sub txtselprc_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtselprc.KeyDown
        frmMain.NavKeys(sender, e)
    End Sub
    Private Sub txtprofit_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtprofit.KeyDown
        frmMain.NavKeys(sender, e)
    End Sub
    Private Sub txtcgst_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtcgst.KeyDown
        frmMain.NavKeys(sender, e)
    End Sub
    Private Sub txtsgst_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtsgst.KeyDown
        frmMain.NavKeys(sender, e)
    End Sub
    Private Sub txtigst_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtigst.KeyDown
        frmMain.NavKeys(sender, e)
    End Sub
    Private Sub txttaxtot_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txttaxtot.KeyDown
        frmMain.NavKeys(sender, e)
    End Sub
    Private Sub txtdisctot_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtdisctot.KeyDown
        frmMain.NavKeys(sender, e)
    End Sub
    Private Sub txtother_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtother.KeyDown
        frmMain.NavKeys(sender, e)
    End Sub
    Private Sub txtpaid_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtpaid.KeyDown
        frmMain.NavKeys(sender, e)
    End Sub
    Private Sub txtcredit_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtcredit.KeyDown
        frmMain.NavKeys(sender, e)
    End Sub
    ''' <summary>
    ''' fillgst runs on every focus before the list is opened. The items are therefore reloaded each
    ''' time the box is entered, and the list shows whatever fillgst has just put in it.
    ''' </summary>
    Private Sub cmbgst_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbgst.GotFocus
        Purchase_module.fillgst()
        cmbgst.DroppedDown = True

    End Sub
    ''' <summary>
    ''' Same pattern as the GST box: fillCategory refills the categories on each focus, then the
    ''' list opens.
    ''' </summary>
    Private Sub cmb_category_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmb_category.GotFocus
        Purchase_module.fillCategory()
        cmb_category.DroppedDown = True
    End Sub
    ''' <summary>
    ''' Unlike the GST and category boxes, the payment and state boxes are not refilled here. They
    ''' only open, showing whatever items they already hold.
    ''' </summary>
    Private Sub cmbpay_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbpay.GotFocus
        cmbpay.DroppedDown = True
    End Sub

    Private Sub cmbstate_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbstate.GotFocus
        cmbstate.DroppedDown = True
    End Sub
End Class
