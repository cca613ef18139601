Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports System.Management
Imports System.Net.NetworkInformation
Imports Microsoft.Win32
Imports IDAutomation.Windows.Forms.LinearBarCode
Imports Ionic.Zip
Imports System.Exception
Imports Microsoft.Reporting.WinForms
Partial Module Sales_module

    ''' <summary>
    ''' Puts the sales entry screen back to a blank new-bill state. It clears the grid and every
    ''' amount and customer field, restores the default combo choices and shows the new-bill
    ''' controls instead of the modify ones. It ends by refreshing the helper lists and default
    ''' codes. selectBillNumInmodify calls it before listing invoices, so modify also starts from
    ''' this state.
    ''' </summary>
    Public Sub ClearData()

        frmMain.UcSales1.btnmodify.Enabled = True
        frmMain.UcSales1.txtbillno.Enabled = True

        frmMain.UcSales1.txthsn.Text = ""
        frmMain.UcSales1.rdb_composite.Checked = False
        frmMain.UcSales1.cmbsize.SelectedItem = 0
        frmMain.UcSales1.dgvbill.Rows.Clear()
        frmMain.UcSales1.btnsave.Enabled = True
        ' Cleared here and set back to index 0 further down, so the bill-to combo ends on its
        ' first entry.
        frmMain.UcSales1.cmb_billto.SelectedIndex = -1
        frmMain.UcSales1.lbl_ser.Hide()
        frmMain.UcSales1.cmb_serial.Hide()
        gener_bill_no()
        repeatToPrintSaleRep = True
        frmMain.UcSales1.txtpaid.Text = "0"
        frmMain.UcSales1.txtcredit.Text = "0"
        frmMain.UcSales1.txtgstin.Text = ""
        frmMain.UcSales1.txtbillno.Show()
        frmMain.UcSales1.txtstatcode.Text = ""
        frmMain.UcSales1.txtcustcode.Text = ""
        frmMain.UcSales1.txtcustname.Text = ""

        frmMain.UcSales1.txtfrchr.Text = "0"
        frmMain.UcSales1.txtload.Text = "0"
        frmMain.UcSales1.txtother.Text = "0"
        frmMain.UcSales1.txtgrndtot.Text = "00.00"
        frmMain.UcSales1.txtship.Text = ""
        frmMain.UcSales1.txtshipname.Text = ""
        frmMain.UcSales1.txtbilladr.Text = ""
        ' A numeric literal assigned to Text is converted to a string, so these boxes show "0",
        ' while txttot and txtgrndtot show the literal "00.00".
        frmMain.UcSales1.txtigst.Text = 0.00
        frmMain.UcSales1.txtcgst.Text = 0.00
        frmMain.UcSales1.txtsgst.Text = 0.00
        frmMain.UcSales1.txttaxtot.Text = 0.00
        frmMain.UcSales1.txtdisctot.Text = 0.00
        frmMain.UcSales1.txttot.Text = "00.00"
        frmMain.UcSales1.cmb_unit.SelectedIndex = 0
        frmMain.UcSales1.cmbsize.SelectedIndex = 0
        frmMain.UcSales1.cmbpay.SelectedIndex = 1
        frmMain.UcSales1.cmbstate.SelectedIndex = 0
        frmMain.UcSales1.txtfrchr.Text = "0"
        frmMain.UcSales1.txtload.Text = "0"
        frmMain.UcSales1.txtother.Text = "0"
        frmMain.UcSales1.cmbgrp.SelectedIndex = 0
        frmMain.UcSales1.cmb_billto.SelectedIndex = 0
        frmMain.UcSales1.cmb_billto.Enabled = True
        frmMain.UcSales1.cmb_billno.Hide()
        frmMain.UcSales1.cmbdel.Hide()
        frmMain.UcSales1.dgvbill.Rows.Clear()
        frmMain.UcSales1.txtitemcode.Text = ""
        frmMain.UcSales1.txtitemname.Text = ""
        frmMain.UcSales1.txtqty.Text = "1"
        frmMain.UcSales1.txtprc.Text = "0"
        frmMain.UcSales1.txtdisc.Text = "0"
        frmMain.UcSales1.txtpaid.Text = "0"
        frmMain.UcSales1.txtcredit.Text = "0"
        frmMain.UcSales1.cmbgst.SelectedIndex = 0
        frmMain.UcSales1.txtsupply.Text = ""
        frmMain.UcSales1.txt_rack.Text = ""
        frmMain.UcSales1.txtvehno.Text = ""
        frmMain.UcSales1.txttrans.Text = ""
        frmMain.UcSales1.btnmod.Hide()
        frmMain.UcSales1.btnmodify.Show()
        frmMain.UcSales1.btndelete.Hide()
        frmMain.UcSales1.btndel.Show()
        ' The item code box on the item-adding control stays read-only after a reset.
        frmMain.Uc_item_adding1.txtb_itemcode.ReadOnly = True
        ' Restarting at 0 makes the rows of a newly loaded invoice number from 1.
        sn = 0
        fillgst()
        frmMain.UcSales1.chkship.Checked = True
        FillSearchResult_ItemName()
        ErrorProvClear()
        defaultCustCode()
        defaultItemCode()
    End Sub
    ''' <summary>
    ''' Handles a quantity typed as a lone point. For example "." becomes "0." with the caret moved
    ''' to position 2, so the next digit goes after the point. That gives the "sold.free" form a
    ''' whole sold part.
    ''' </summary>
    Public Sub qtyRestriction()
        With frmMain
            If .UcSales1.txtqty.Text = "." Then
                .UcSales1.txtqty.Text = "0."
                .UcSales1.txtqty.SelectionStart = .UcSales1.txtqty.Text.Length
            End If
        End With
    End Sub

    ''' <summary>
    ''' Starts modify mode only after the user confirms. Answering No leaves the screen untouched.
    ''' On Yes the screen is reset, the typed bill number box is replaced by a combo of existing
    ''' invoice numbers, and Save is disabled. The chosen number is then loaded by
    ''' displaySalesDataInMod.
    ''' </summary>
    Public Sub selectBillNumInmodify()
        If MessageBox.Show("Do you want to update? Please Select your Bill no.", "BeltaRen EasySell", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
            ClearData()
            Dim currDate As Date = Now
            Dim currYestDate As Date = Today.AddDays(-1)
            frmMain.UcSales1.cmb_billto.Enabled = True
            frmMain.UcSales1.btnsave.Enabled = False
            frmMain.UcSales1.cmb_billno.Show()
            frmMain.UcSales1.txtbillno.Hide()
            frmMain.UcSales1.cmb_billno.Items.Clear()
            'bill no for sales table itemi combo
            If easysell_class.dead_stock = True Then
                ' Distinct keeps each invoice number once in the combo, even when several rows of
                ' dtsaleinfo carry the same number.
                Dim distinctBillsBill = (From Sales In frmMain.dtsaleinfo.Rows
                             Where Sales("cmpny_name") = My.Settings.company_selected And Sales("deadstock") = "yes"
                             Select Sales("invoice_no")).Distinct
                For Each Bill_num In distinctBillsBill
                    frmMain.UcSales1.cmb_billno.Items.Add(Bill_num)
                Next
            Else
                Dim distinctBillsBill = (From Sales In frmMain.dtsaleinfo.Rows
                             Where Sales("cmpny_name") = My.Settings.company_selected And Sales("deadstock") = "no"
                             Select Sales("invoice_no")).Distinct
                For Each Bill_num In distinctBillsBill
                    frmMain.UcSales1.cmb_billno.Items.Add(Bill_num)
                Next
            End If
        End If
    End Sub

    ''' <summary>
    ''' Loads the invoice picked in cmb_billno back into the screen for editing. The header fields
    ''' come from the first matching dtsaleinfo row. The line items come from every dtsaledet row
    ''' with the same company and invoice number. Totals are then recalculated from the grid.
    ''' </summary>
    Public Sub displaySalesDataInMod()
        frmMain.UcSales1.cmb_billno.Hide()
        frmMain.UcSales1.btnmodify.Hide()
        frmMain.UcSales1.btnmod.Show()
        frmMain.UcSales1.txtbillno.Show()
        ' If nothing is selected, the filter compares invoice_no with an empty string. No row then
        ' matches, and only the control swap above takes effect.
        Dim custcoderowsearch = frmMain.dtsaleinfo.Select("invoice_no = '" & frmMain.UcSales1.cmb_billno.SelectedItem & "' and cmpny_name='" & My.Settings.company_selected.Replace("'", "''") & "'")
        If custcoderowsearch.Count > 0 Then
            ' Any exception inside this block ends the load at that point with its message.
            ' Fields and rows already filled stay as they are.
            Try
                'data select invoice table
                frmMain.UcSales1.cmb_billto.SelectedItem = custcoderowsearch(0)("bill_to")
                frmMain.UcSales1.txtbillno.Text = custcoderowsearch(0)("invoice_no")
                frmMain.UcSales1.txtbillno.Enabled = False
                frmMain.UcSales1.dtpbilldate.Value = custcoderowsearch(0)("inv_date")
                frmMain.UcSales1.txtcustcode.Text = custcoderowsearch(0)("cust_code")
                frmMain.UcSales1.txtcustname.Text = custcoderowsearch(0)("cust_name")
                frmMain.UcSales1.txtbilladr.Text = custcoderowsearch(0)("bill_addr")
                frmMain.UcSales1.txtshipname.Text = custcoderowsearch(0)("ship_name")
                frmMain.UcSales1.txtship.Text = custcoderowsearch(0)("ship_addr")
                frmMain.UcSales1.txttaxtot.Text = custcoderowsearch(0)("tot_gst_val")
                frmMain.UcSales1.txtdisctot.Text = custcoderowsearch(0)("tot_disc_val")
                frmMain.UcSales1.txttot.Text = custcoderowsearch(0)("tot_amt")
                frmMain.UcSales1.txtfrchr.Text = custcoderowsearch(0)("fr_chrg")
                frmMain.UcSales1.txtload.Text = custcoderowsearch(0)("load_chrg")
                frmMain.UcSales1.txtother.Text = custcoderowsearch(0)("other_chrg")
                frmMain.UcSales1.txtgrndtot.Text = custcoderowsearch(0)("grnd_tot")
                frmMain.UcSales1.cmbpay.SelectedItem = custcoderowsearch(0)("paymode")
                frmMain.UcSales1.txtpaid.Text = custcoderowsearch(0)("paid")
                frmMain.UcSales1.txtcredit.Text = custcoderowsearch(0)("credit")
                'items adding to datagridview
                sn += 1
                displayExistCust()
                For Each saleRowdet In frmMain.dtsaledet.Rows
                    If saleRowdet("cmpny_name") = My.Settings.company_selected Then
                        ' Matches on txtbillno.Text, which was filled from the header row above.
                        ' So item rows always follow the loaded header.
                        If saleRowdet("invoice_no") = frmMain.UcSales1.txtbillno.Text Then

                            Dim strtotalQty, Qty As Double
                            Dim strItemfreeqty, Itemfreeqty As Double
                            ' Separates the stored "sold.free" quantity. For example "10.2" gives
                            ' a sold part of "10" and a free part of "2".
                            Dim arrySplitQty() As String = splitQty(saleRowdet("qty"))
                            strtotalQty = arrySplitQty(0)
                            strItemfreeqty = arrySplitQty(1)
                            ' Uses the whole stored qty value, not its sold part, and as addToGrid
                            ' the amount less its discount. Qty 10.2, price 50, disc 10 and gst 18
                            ' give 10.2 × 50 × 90 × 18 / 10000 = 82.62.
                            Dim totGrossVal As Double = CDbl(saleRowdet("qty") * saleRowdet("price") * (100 - saleRowdet("disc")) * saleRowdet("gst")) / 10000
                            Dim totDiscval As Double = CDbl(saleRowdet("qty") * saleRowdet("disc") * saleRowdet("price")) / 100
                            ' Sixteen cells, indices 0 to 15, filled in the grid's column order.
                            ' The grid needs at least that many columns for Rows.Add to place
                            ' them.
                            Dim qtyElem(15) As String
                            qtyElem(0) = sn
                            qtyElem(1) = saleRowdet("item_code")
                            qtyElem(2) = saleRowdet("item_name")
                            qtyElem(3) = saleRowdet("itemsize")
                            qtyElem(4) = saleRowdet("qty")
                            qtyElem(5) = saleRowdet("unit")
                            qtyElem(6) = saleRowdet("price")
                            qtyElem(7) = saleRowdet("disc")
                            qtyElem(8) = saleRowdet("gst")
                            qtyElem(9) = totGrossVal
                            qtyElem(10) = saleRowdet("item_tot_amt")
                            qtyElem(11) = saleRowdet("hsn_code")
                            ' The free part goes to column 12 and the sold part to column 15,
                            ' while column 4 keeps the combined text.
                            qtyElem(12) = strItemfreeqty
                            qtyElem(13) = totDiscval
                            qtyElem(14) = "N.A"
                            qtyElem(15) = strtotalQty
                            frmMain.UcSales1.dgvbill.Rows.Add(qtyElem)
                            sn += 1
                        End If
                    End If
                Next
            Catch ex As Exception
                MessageBox.Show(ex.Message, "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End If
        ' Totals are recomputed only when at least one item row was loaded, and the bill's
        ' charges added back as their boxes' helpers do. Otherwise the header values loaded above
        ' stay on screen.
        If frmMain.UcSales1.dgvbill.RowCount > 0 Then
            calculationForTotal()
            addFreightCharge()
            addLoadCharge()
            addOtherCharge()
        End If
    End Sub
    ''' <summary>
    ''' Returns, typed only as Object, a two-element string array: the sold part, then the free
    ''' part. Each part passes through a Double before being turned back into text. So "5" gives
    ''' {"5","0"}, "" gives {"0","0"}, "3." gives {"3","0"} and "07.05" gives {"7","5"}.
    ''' </summary>
    Public Function splitQty(ByVal qty As String)
        Dim stritemqty, itemqty As Double
        Dim stritemfreeqty, itemfreeQty As Double
        If qty <> "" Then
            If qty.Contains(".") Then
                ' Only the first two pieces are read, so "1.2.3" gives {"1","2"}. A piece that is
                ' not a number throws on conversion.
                Dim splt() = qty.Split(".")
                stritemqty = splt(0)
                If splt(1) <> "" Then
                    stritemfreeqty = splt(1)
                End If
            Else
                stritemqty = qty
            End If
        End If
        ' Each Double becomes its string form here. A part that was never assigned stays 0 and
        ' becomes "0".
        Dim splitarray() As String = {stritemqty, stritemfreeqty}
        Return splitarray
    End Function
End Module
