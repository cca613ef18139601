Partial Public Class ucSales
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents itemsize As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents viewqty As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents unit As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PRICE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DISC As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GST As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GST_VALUE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AMOUNT As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents hsn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents qty_subunit As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents discamt As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents serial_no As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents QTY As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents rdb_composite As System.Windows.Forms.RadioButton
    Friend WithEvents btnadd As System.Windows.Forms.Button
    Friend WithEvents btnminus As System.Windows.Forms.Button

    ''' <summary>
    ''' Saving a bill sends it down one of three routes: to B2B.csv when a GSTIN is entered,
    ''' otherwise to B2CS.csv or B2CL.csv depending on cmb_billto and the grand total. It then adds
    ''' a matching row to frmMain.puras. Any exception jumps straight to the Catch, which shows
    ''' its message. So if a CSV write throws, no puras row is added, but any line already appended
    ''' stays in the file.
    ''' </summary>
    Private Sub btnsave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsave.Click
        Try
            Dim supp As String
            supp = txtsupply.Text

            ' An empty place of supply is stored as "N.A" in both the CSV line and the puras row,
            ' so that column is never blank.
            If supp = "" Then
                supp = "N.A"
            End If

            ' Any non-empty GSTIN makes the bill B2B, whatever cmb_billto or the total say. The
            ' GSTIN text is not checked here.
            If txtgstin.Text <> "" Then
                Dim b2b As String = Nothing
                ' The fields are GSTIN, bill number, bill date as the picker shows it, grand
                ' total, place of supply, the fixed "N" and "Regular", two empty fields, the
                ' taxable total from txttot, and two more empty fields. Spaces around the commas
                ' are written as they stand.
                b2b = txtgstin.Text & " , " & txtbillno.Text & " ,  " & dtpbilldate.Text & " ,  " & txtgrndtot.Text & " , " & supp & " ,  N  ,  Regular ,   ,  , " & txttot.Text & " ,  , "

                ' FileMode.Append creates B2B.csv if it is missing, but the folder path from
                ' My.Settings.csvfilestorage and frmMain.fldrnme must already exist. The Using
                ' block disposes the stream even when WriteLine throws.
                Using writer As New IO.StreamWriter(
         IO.File.Open(My.Settings.csvfilestorage & "\BeltaRen EasySell GST Return CSV\" & frmMain.fldrnme & "\gstr1\B2B.csv",
                      IO.FileMode.Append))

                    writer.WriteLine(b2b)
                    writer.Close()
                End Using
            Else
                ' SelectedItem is compared as text. A "Home" bill goes to B2CS whatever its total,
                ' so the 250000 test below only applies to other bill-to choices.
                If cmb_billto.SelectedItem = "Home" Then
                    Dim b2cs As String = Nothing
                    ' The B2CS line holds only the fixed "OE", the place of supply and the taxable
                    ' total. It has no bill number or date, so two bills with the same place and
                    ' total give identical lines.
                    b2cs = "OE ," & supp & " , , " & txttot.Text & " ,  , "


                    Using writer As New IO.StreamWriter(
             IO.File.Open(My.Settings.csvfilestorage & "\BeltaRen EasySell GST Return CSV\" & frmMain.fldrnme & "\gstr1\B2CS.csv",
                          IO.FileMode.Append))

                        writer.WriteLine(b2cs)
                        writer.Close()
                    End Using

                Else
                    ' Val reads the leading number of the text and gives 0 for empty text. A total
                    ' of 300000 goes to B2CL, 249999.99 goes to B2CS, and exactly 250000 counts as
                    ' B2CL because the test is >=.
                    If Val(txtgrndtot.Text) >= 250000 Then
                        Dim b2cl As String = Nothing
                        ' Unlike the B2B line, the date here is formatted from dtpbilldate.Value
                        ' as dd/MM/yyyy, so it does not depend on the picker's display format. For
                        ' example, the 5th of March comes out as 05/03 followed by the year.
                        b2cl = txtbillno.Text & " ,  " & dtpbilldate.Value.ToString("dd/MM/yyyy") & " ,  " & txtgrndtot.Text & " , " & supp & " , , " & txttot.Text

                        Using writer As New IO.StreamWriter(
                 IO.File.Open(My.Settings.csvfilestorage & "\BeltaRen EasySell GST Return CSV\" & frmMain.fldrnme & "\gstr1\B2CL.csv",
                              IO.FileMode.Append))

                            writer.WriteLine(b2cl)
                            writer.Close()
                        End Using

                    ElseIf Val(txtgrndtot.Text) < 250000 Then
                        ' This is the same line as the Home branch writes, so a small non-Home
                        ' bill and a Home bill look alike in B2CS.csv.
                        Dim b2cs As String = Nothing
                        b2cs = "OE ," & supp & " , , " & txttot.Text & " ,  , "

                        Using writer As New IO.StreamWriter(
                 IO.File.Open(My.Settings.csvfilestorage & "\BeltaRen EasySell GST Return CSV\" & frmMain.fldrnme & "\gstr1\B2CS.csv",
                              IO.FileMode.Append))

                            writer.WriteLine(b2cs)
                            writer.Close()
                        End Using
                    End If
                End If
            End If

            Dim puraDr As DataRow

            ' The row comes from frmMain.puras, so it has that shared table's columns. It is only
            ' filled after the CSV line has been written.
            puraDr = frmMain.puras.NewRow()

            ' trans_type follows the same decision as the CSV routing above. "B2B" matches
            ' B2B.csv, "B2CL" matches B2CL.csv, and "OE" covers every line written to B2CS.csv.
            If txtgstin.Text <> "" Then
                puraDr.Item("trans_type") = "B2B"
                puraDr.Item("gstin") = txtgstin.Text
            Else
                If cmb_billto.SelectedItem = "Home" Then
                    puraDr.Item("trans_type") = "OE"
                Else
                    If Val(txtgrndtot.Text) >= 250000 Then
                        puraDr.Item("trans_type") = "B2CL"
                    ElseIf Val(txtgrndtot.Text) < 250000 Then
                        puraDr.Item("trans_type") = "OE"
                    End If
                End If
                ' Every non-B2B row gets "N.A" as its GSTIN, whichever consumer route it took.
                puraDr.Item("gstin") = "N.A"
            End If

            puraDr.Item("invoice_no") = txtbillno.Text
            ' The date is stored as dd/MM/yyyy text, as a purchase stores it: the GST return export
            ' finds the rows of each day by that text.
            puraDr.Item("inv_date") = dtpbilldate.Value.ToString("dd/MM/yyyy")
            puraDr.Item("inv_val") = txtgrndtot.Text
            puraDr.Item("plc_supply") = supp
            ' The columns from here to css_amnt that have no value on this screen are filled with
            ' "N.A" instead of being left empty.
            puraDr.Item("rvc_chrg") = "N.A"
            puraDr.Item("inv_type") = "N.A"
            puraDr.Item("egst_in") = "N.A"
            puraDr.Item("rate") = "N.A"
            puraDr.Item("taxable_value") = txttot.Text
            puraDr.Item("css_amnt") = "N.A"
            ' Every row from this screen is tagged "gstr1", matching the gstr1 subfolder the CSV
            ' files are written into.
            puraDr.Item("gst_type") = "gstr1"
            ' Adding the row is the last step, so the table only gets a row once every earlier
            ' assignment and the CSV write have succeeded.
            frmMain.puras.Rows.Add(puraDr)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    Private Sub ucSales_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub


    ''' <summary>
    ''' Each key_left_rt call passes the field before and the field after in the entry order. The
    ''' pairs agree with each other: txtcustname names txtcustcode as next, and txtcustcode names
    ''' txtcustname as previous. Moving a field means updating both of its neighbours' calls.
    ''' </summary>
    Private Sub txtcustname_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtcustname.KeyDown
        frmMain.key_left_rt(sender, dtpbilldate, txtcustcode, e)
    End Sub

    Private Sub txtcustcode_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtcustcode.KeyDown
        ' txtitemname is the next field for both txtcustcode and txtshipname, so the customer
        ' chain and the shipping chain both lead into item entry.
        frmMain.key_left_rt(sender, txtcustname, txtitemname, e)

    End Sub

    ''' <summary>
    ''' SetToolTip runs on every hover and sets the same text each time.
    ''' </summary>
    Private Sub btnsave_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnsave.MouseHover
        ttp_sav.SetToolTip(btnsave, "Click to generate bill")
    End Sub

    ''' <summary>
    ''' This handler has no Handles clause, so it only runs if it is wired to btnadd elsewhere.
    ''' btnremove's handler below is in the same position.
    ''' </summary>
    Private Sub btnadd_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs)
        ttp_add.SetToolTip(btnadd, "Click to add items in cart")
    End Sub

    Private Sub btndel_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btndel.MouseHover
        ttp_del.SetToolTip(btndel, "Click to delete generated bills")
    End Sub

    Private Sub btnminus_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs)
        ttp_rem.SetToolTip(btnminus, "Click to remove items from cart")
    End Sub

    Private Sub btnmodify_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnmodify.MouseHover
        ttp_up.SetToolTip(btnmodify, "Click to update generated bills")
    End Sub

    ''' <summary>
    ''' Opening the list as soon as the combo gets focus lets a keyboard user pick with the arrow
    ''' keys without first pressing Alt+Down. The other GotFocus handlers below do the same for
    ''' their combos.
    ''' </summary>
    Private Sub cmbpay_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbpay.GotFocus
        cmbpay.DroppedDown = True
    End Sub

    Private Sub cmbpay_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbpay.MouseHover

        ' Index 0 is treated as "nothing chosen yet". With no selection at all (index -1) the Else
        ' branch runs, and the empty SelectedItem leaves the tooltip as just "Payment type: ".
        If cmbpay.SelectedIndex = 0 Then
            ttp_cmbpay.SetToolTip(cmbpay, "Select payment type")
        Else
            ttp_cmbpay.SetToolTip(cmbpay, "Payment type: " & cmbpay.SelectedItem)
        End If
    End Sub


    Private Sub cmb_billto_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmb_billto.GotFocus
        cmb_billto.DroppedDown = True
    End Sub

    Private Sub cmb_unit_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmb_unit.GotFocus
        cmb_unit.DroppedDown = True
    End Sub

    Private Sub cmbgrp_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbgrp.GotFocus
        cmbgrp.DroppedDown = True
    End Sub

    Private Sub cmbgst_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbgst.GotFocus
        cmbgst.DroppedDown = True
    End Sub

    Private Sub cmbsize_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbsize.GotFocus
        cmbsize.DroppedDown = True
    End Sub

    Private Sub cmbstate_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbstate.GotFocus
        cmbstate.DroppedDown = True
    End Sub


    ''' <summary>
    ''' The chain continues cmbstate, txtstatcode, cmbgrp, txtgstin, txtbilladr, chkship, txtship,
    ''' txtshipname. chkship is both the next field of txtbilladr and the previous field of txtship.
    ''' </summary>
    Private Sub txtbilladr_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtbilladr.KeyDown
        frmMain.key_left_rt(sender, txtgstin, chkship, e)

    End Sub

    ''' <summary>
    ''' The totals and tax fields use NavKeys, which is given only the sender and key event and no
    ''' neighbour controls, unlike the key_left_rt fields.
    ''' </summary>
    Private Sub txtbillno_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtbillno.KeyDown
        frmMain.NavKeys(sender, e)
    End Sub

    Private Sub txtcgst_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtcgst.KeyDown
        frmMain.NavKeys(sender, e)
    End Sub

    Private Sub txtcredit_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtcredit.KeyDown
        frmMain.NavKeys(sender, e)
    End Sub


    Private Sub txtdisc_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtdisc.KeyDown
        ' The item chain runs txtitemcode, cmbsize, txthsn, txtqty, cmb_unit, txtprc, txtdisc,
        ' cmbgst. The combos in it have no KeyDown handler here, so the move back from them is not
        ' handled in this code.
        frmMain.key_left_rt(sender, txtprc, cmbgst, e)
    End Sub

    Private Sub txtdisctot_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtdisctot.KeyDown
        frmMain.NavKeys(sender, e)
    End Sub

    Private Sub txtfrchr_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtfrchr.KeyDown
        frmMain.NavKeys(sender, e)
    End Sub

    Private Sub txtgstin_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtgstin.KeyDown
        frmMain.key_left_rt(sender, cmbgrp, txtbilladr, e)
    End Sub

    Private Sub txthsn_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txthsn.KeyDown
        frmMain.key_left_rt(sender, cmbsize, txtqty, e)
    End Sub

    Private Sub txtigst_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtigst.KeyDown
        frmMain.NavKeys(sender, e)
    End Sub

    Private Sub txtitemcode_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtitemcode.KeyDown
        frmMain.key_left_rt(sender, txtitemname, cmbsize, e)
    End Sub

    Private Sub txtitemname_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtitemname.KeyDown
        frmMain.key_left_rt(sender, txtcustcode, txtitemcode, e)
    End Sub

    Private Sub txtload_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtload.KeyDown
        frmMain.NavKeys(sender, e)
    End Sub

    Private Sub txtother_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtother.KeyDown
        frmMain.NavKeys(sender, e)
    End Sub

    Private Sub txtpaid_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtpaid.KeyDown
        frmMain.NavKeys(sender, e)
    End Sub


    Private Sub txtprc_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtprc.KeyDown
        frmMain.key_left_rt(sender, cmb_unit, txtdisc, e)
    End Sub

    Private Sub txtqty_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtqty.KeyDown
        frmMain.key_left_rt(sender, txthsn, cmb_unit, e)
    End Sub

    Private Sub txtsgst_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtsgst.KeyDown
        frmMain.NavKeys(sender, e)
    End Sub

    Private Sub txtship_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtship.KeyDown
        frmMain.key_left_rt(sender, chkship, txtshipname, e)
    End Sub

    Private Sub txtshipname_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtshipname.KeyDown
        frmMain.key_left_rt(sender, txtship, txtitemname, e)
    End Sub

    Private Sub txtstatcode_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtstatcode.KeyDown
        frmMain.key_left_rt(sender, cmbstate, cmbgrp, e)
    End Sub

    Private Sub txtsupply_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtsupply.KeyDown
        frmMain.key_left_rt(sender, txtload, txtother, e)
    End Sub


    Private Sub txttaxtot_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txttaxtot.KeyDown
        frmMain.NavKeys(sender, e)
    End Sub

    Private Sub txttrans_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txttrans.KeyDown
        frmMain.key_left_rt(sender, txtfrchr, txtload, e)
    End Sub

    Private Sub txtvehno_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtvehno.KeyDown
        ' The transport chain runs btnadd, txtvehno, txtfrchr, txttrans, txtload, txtsupply,
        ' txtother. txtfrchr, txtload and txtother handle their own keys with NavKeys instead of
        ' key_left_rt.
        frmMain.key_left_rt(sender, btnadd, txtfrchr, e)
    End Sub

    Private Sub btnnew_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnnew.MouseHover
        ttp_new.SetToolTip(btnnew, "Click to clear all datas.")
    End Sub


    ''' <summary>
    ''' Selecting the whole text when a box is entered means the first key typed replaces the old
    ''' value instead of adding to it. Every Enter handler below does the same for its own box.
    ''' </summary>
    Private Sub txtbilladr_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtbilladr.Enter
        txtbilladr.SelectAll()
    End Sub

    Private Sub txtbillno_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtbillno.Enter
        txtbillno.SelectAll()
    End Sub

    Private Sub txtcgst_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtcgst.Enter
        txtcgst.SelectAll()
    End Sub

    Private Sub txtcredit_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtcredit.Enter
        txtcredit.SelectAll()
    End Sub

    Private Sub txtcustcode_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtcustcode.Enter
        txtcustcode.SelectAll()
    End Sub

    Private Sub txtcustname_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtcustname.Enter
        txtcustname.SelectAll()
    End Sub

    Private Sub txtdisc_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtdisc.Enter
        txtdisc.SelectAll()
    End Sub

    Private Sub txtdisctot_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtdisctot.Enter
        txtdisctot.SelectAll()
    End Sub

    Private Sub txtfrchr_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtfrchr.Enter
        txtfrchr.SelectAll()
    End Sub

    Private Sub txtgstin_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtgstin.Enter
        txtgstin.SelectAll()
    End Sub

    Private Sub txthsn_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txthsn.Enter
        txthsn.SelectAll()
    End Sub

    Private Sub txtigst_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtigst.Enter
        txtigst.SelectAll()
    End Sub

    Private Sub txtitemcode_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtitemcode.Enter
        txtitemcode.SelectAll()
    End Sub

    Private Sub txtitemname_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtitemname.Enter
        txtitemname.SelectAll()
    End Sub

    Private Sub txtload_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtload.Enter
        txtload.SelectAll()
    End Sub

    Private Sub txtother_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtother.Enter
        txtother.SelectAll()
    End Sub

    Private Sub txtpaid_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtpaid.Enter
        txtpaid.SelectAll()
    End Sub

    Private Sub txtprc_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtprc.Enter
        txtprc.SelectAll()
    End Sub

    Private Sub txtqty_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtqty.Enter
        txtqty.SelectAll()
    End Sub

    Private Sub txtsgst_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtsgst.Enter
        txtsgst.SelectAll()
    End Sub

    Private Sub txtship_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtship.Enter
        txtship.SelectAll()
    End Sub

    Private Sub txtshipname_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtshipname.Enter
        txtshipname.SelectAll()
    End Sub

    Private Sub txtstatcode_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtstatcode.Enter
        txtstatcode.SelectAll()
    End Sub

    Private Sub txtsupply_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtsupply.Enter
        txtsupply.SelectAll()
    End Sub

    Private Sub txttaxtot_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txttaxtot.Enter
        txttaxtot.SelectAll()
    End Sub

    Private Sub txttrans_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txttrans.Enter
        txttrans.SelectAll()
    End Sub

    Private Sub txtvehno_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtvehno.Enter
        txtvehno.SelectAll()
    End Sub


    ''' <summary>
    ''' Only the Enter key is acted on. Other keys keep their normal editing behaviour in the
    ''' combo's text.
    ''' </summary>
    Private Sub ComboBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmb_serial.KeyDown
        If e.KeyCode = Keys.Enter Then

            ' Each existing item is compared with the typed text by value. On an exact match the
            ' text is cleared and nothing is added, so the list never holds the same serial twice.
            For Each s In cmb_serial.Items
                If s = cmb_serial.Text Then
                    cmb_serial.Text = ""
                    Exit Sub
                End If
            Next
            ' New text is added at the end of the list and the box is cleared for the next serial.
            ' Pressing Enter on an empty box adds an empty entry the first time, because no
            ' existing item equals it yet.
            cmb_serial.Items.Add(cmb_serial.Text)
            cmb_serial.Text = ""
        End If
    End Sub

    Private Sub cmb_serial_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmb_serial.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' The three name boxes all pass themselves to frmMain.charInName on every text change, so any
    ''' rule on the characters allowed in names lives in that one routine.
    ''' </summary>
    Private Sub txtcustname_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtcustname.TextChanged
        frmMain.charInName(sender)
    End Sub

    Private Sub txtshipname_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtshipname.TextChanged
        frmMain.charInName(sender)
    End Sub

    Private Sub txtitemname_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtitemname.TextChanged
        frmMain.charInName(sender)
    End Sub
End Class
