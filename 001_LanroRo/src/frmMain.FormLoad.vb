Imports System.Net.Dns
Imports System.Environment
Imports LinearBarcode.Code128
Imports LinearBarcode.Code39
Imports System.Drawing.Printing
Imports System.Data.OleDb
Imports Microsoft.Reporting.WinForms
Imports System.Management
Imports Ionic.Zip
Imports System.Windows.Forms.DataVisualization.Charting
Imports Microsoft.Win32

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Runs once when the form loads, in a fixed order: starts the timers, sets the date format,
    ''' fills the status labels, reads every data table from XML, derives the financial-year folder
    ''' name, attaches each screen's control events to module procedures, and ends with the licence
    ''' check and the background worker. The module procedures are attached to the controls only by
    ''' the AddHandler lines below, so no control event calls a module procedure until its line has
    ''' run.
    ''' </summary>
    Private Sub frmMain_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Timer2 and timeBackup start before the data reads and the handler wiring. Timer1 starts
        ' further down, after the window is maximized.
        Timer2.Start()
        timeBackup.Start()
        Me.KeyPreview = True
        ' Writes the short date pattern for the current Windows user under Control
        ' Panel\International, so short dates show as a two-digit day, an abbreviated month name
        ' and a two-digit year. This is a per-user system setting, so it also applies to other
        ' programs that user runs, and it is written again on every load.
        Registry.SetValue("HKEY_CURRENT_USER\Control Panel\International", "sShortDate", "dd-MMM-yy")

        lblshopname.Text = My.Settings.company_selected
        tool_name.Text = easysell_class.namm
        ' In a custom format each ':' is the time separator, so "hh:mm tt" gives the 12-hour
        ' hour, one separator, the minutes and the AM/PM designator. At five past two in the
        ' afternoon with ':' as the separator, the label reads 02:05 PM.
        tool_time.Text = Date.Now.ToString("hh:mm tt")                 'showing time component
        Me.WindowState = FormWindowState.Maximized
        Timer1.Start()
        ' repComma runs before any of the XML reads below, so any work it does is finished before
        ' the tables are filled.
        encrypt_decrypt_file.repComma()

        ' Each table is filled from a file directly under My.Settings.db_path. These reads sit
        ' outside the Try at the end of this method. A missing file, or one that cannot be loaded
        ' into its table, therefore raises an exception out of this Load handler before any of the
        ' event wiring below runs.
        puras.ReadXml(My.Settings.db_path & "/Csv_purchase.xml")
        dtrecpt.ReadXml(My.Settings.db_path & "/Receipt.xml")
        dtcustled.ReadXml(My.Settings.db_path & "/Customer_Ledger.xml")
        dtsaledet.ReadXml(My.Settings.db_path & "/Sales_Detail.xml")
        dtsaleinfo.ReadXml(My.Settings.db_path & "/Sales_Info.xml")
        dtpurdet.ReadXml(My.Settings.db_path & "/Purchase_Detail.xml")
        dtpurinfo.ReadXml(My.Settings.db_path & "/Purchase_Info.xml")
        ' DataTable.ReadXml needs a schema, either inline in the file or already defined on the
        ' table, to create columns. Without one it throws rather than inferring the columns from
        ' the data.
        dtitem.ReadXml(My.Settings.db_path & "/Item_information.xml")
        dtcust.ReadXml(My.Settings.db_path & "/Customer_information.xml")
        dtsup.ReadXml(My.Settings.db_path & "/Supplier_information.xml")
        dtorder.ReadXml(My.Settings.db_path & "/Order_information.xml")
        dtstock.ReadXml(My.Settings.db_path & "/Stock_details.xml")
        dtsupled.ReadXml(My.Settings.db_path & "/Supplier_Ledger.xml")
        dtitemdetail.ReadXml(My.Settings.db_path & "/Set_item_detail.xml")
        dtunit.ReadXml(My.Settings.db_path & "/Unit_info.xml")
        dtexp.ReadXml(My.Settings.db_path & "/Expenses.xml")
        ' The company table too, unless frm_Company_Master has read it (a gold start with its
        ' company comes straight here).
        If frm_Company_Master.dtcom_info.Count = 0 Then frm_Company_Master.dtcom_info.ReadXml(My.Settings.db_path & "/Company_Info.xml")
        ' Builds the name of the Indian financial year, which runs from April to March. Months are
        ' compared as two-digit strings, and the zero padding keeps string order the same as month
        ' order, so "10" >= "04" holds. From April onwards the name is this year plus next year's
        ' two digits: when yyyy gives 2024 and yy gives 24, "24" + 1 is numeric addition giving
        ' 25, and fldrnme becomes 2024-25.
        If Now.Date.ToString("MM") >= "04" Then
            fldrnme = Now.Date.ToString("yyyy") & "-" & Now.Date.ToString("yy") + 1
        ElseIf Now.Date.ToString("MM") <= "03" Then
            ' January to March belong to the year that began the previous April. Subtracting 1
            ' from yyyy is numeric and happens before the & joins, so when yyyy gives 2025 and yy
            ' gives 25 the name is 2024-25. Every month is either >= "04" or <= "03", so exactly
            ' one branch always sets fldrnme.
            fldrnme = Now.Date.ToString("yyyy") - 1 & "-" & Now.Date.ToString("yy")
        End If
        ' B2CS is called only after fldrnme is set and all the tables above are loaded, so both
        ' are in place when it runs.
        B2CS()

        ' setcmpny runs before any of the sales set-up calls or handlers further down.
        Sales_module.setcmpny()
        ' Customer screen. The Leave handlers in this block run when focus moves off a field. The
        ' TextChanged handlers run on every keystroke and also whenever code sets the text, so the
        ' regex procedures run for programmatic changes too.
        AddHandler Uc_customer_adding1.cmb_search.SelectedIndexChanged, AddressOf module_cust.fillSearchData
        AddHandler Uc_customer_adding1.btn_search.Click, AddressOf module_cust.search_bar
        AddHandler Uc_customer_adding1.btn_save.Click, AddressOf module_cust.add_cus
        AddHandler Uc_customer_adding1.txtb_code.Leave, AddressOf module_cust.regexCustCode
        AddHandler Uc_customer_adding1.txtb_code.Leave, AddressOf module_cust.CheckCustExist
        AddHandler Uc_customer_adding1.cmb_state.SelectedIndexChanged, AddressOf module_cust.setStateCode
        AddHandler Uc_customer_adding1.txtb_aadharnum.Leave, AddressOf module_cust.regexAadhar
        ' CellValueChanged is raised for every committed change to any cell of the grid, so
        ' regexGridMobile is called whichever column changed.
        AddHandler Uc_customer_adding1.dgv_customer_name.CellValueChanged, AddressOf module_cust.regexGridMobile
        AddHandler Uc_customer_adding1.txtb_pannum.TextChanged, AddressOf module_cust.regexPAN
        AddHandler Uc_customer_adding1.txtb_mobile.TextChanged, AddressOf module_cust.regexMobile
        AddHandler Uc_customer_adding1.txtb_mobile.Leave, AddressOf module_cust.mobLengthCheck
        AddHandler Uc_customer_adding1.txtb_phone.TextChanged, AddressOf module_cust.regexPhone
        AddHandler Uc_customer_adding1.txtb_gstinnum.Leave, AddressOf module_cust.regexGSTIN
        AddHandler Uc_customer_adding1.btn_delete.Click, AddressOf module_cust.deleteCust
        AddHandler Uc_customer_adding1.btn_modify.Click, AddressOf module_cust.modifyCust
        AddHandler Uc_customer_adding1.btn_reset.Click, AddressOf module_cust.ClearData

        ' this part is for item-Add module inside Me form

        AddHandler Uc_item_adding1.btn_save.Click, AddressOf module_item.item_add
        ' Item screen. regexItemPrice, attached below, runs on every text change of txtb_price,
        ' while formatPrice runs only when focus leaves it. Any text formatPrice writes into the
        ' box raises TextChanged, so regexItemPrice runs again on that text.
        AddHandler Uc_item_adding1.txtb_price.Leave, AddressOf module_item.formatPrice
        AddHandler Uc_item_adding1.cmb_search.SelectedIndexChanged, AddressOf module_item.fillSearchData
        AddHandler Uc_item_adding1.cmbgst.SelectedIndexChanged, AddressOf module_item.add_gst
        AddHandler Uc_item_adding1.cmb_unit.SelectedIndexChanged, AddressOf module_item.add_unit
        AddHandler Uc_item_adding1.btn_search.Click, AddressOf module_item.search_bar
        ' search_bar is attached both to the button and to the search box text, so it runs on
        ' every keystroke as well as on click.
        AddHandler Uc_item_adding1.txtsearch.TextChanged, AddressOf module_item.search_bar
        AddHandler Uc_item_adding1.txtb_hsncode.TextChanged, AddressOf module_item.regexHSN
        AddHandler Uc_item_adding1.txtb_price.TextChanged, AddressOf module_item.regexItemPrice

        AddHandler Uc_item_adding1.btn_delete.Click, AddressOf module_item.deleteItem
        AddHandler Uc_item_adding1.btn_modify.Click, AddressOf module_item.modifyItem
        AddHandler Uc_item_adding1.btn_reset.Click, AddressOf module_item.ClearData

        'suppliers

        AddHandler Uc_supplier_adding1.btn_save.Click, AddressOf Module_supplier_add.addSupplier
        AddHandler Uc_supplier_adding1.cmb_state.SelectedIndexChanged, AddressOf Module_supplier_add.setStateCode
        AddHandler Uc_supplier_adding1.txtb_aadharnum.Leave, AddressOf Module_supplier_add.regexAadhar
        AddHandler Uc_supplier_adding1.txtb_pannum.TextChanged, AddressOf Module_supplier_add.regexPAN
        AddHandler Uc_supplier_adding1.txtb_mobile.TextChanged, AddressOf Module_supplier_add.regexMobile
        AddHandler Uc_supplier_adding1.txtb_mobile.Leave, AddressOf Module_supplier_add.mobLengthCheck
        AddHandler Uc_supplier_adding1.dgv_supplier_name.CellValueChanged, AddressOf Module_supplier_add.regexGridMobile
        AddHandler Uc_supplier_adding1.txtb_phone.TextChanged, AddressOf Module_supplier_add.regexPhone
        AddHandler Uc_supplier_adding1.txtb_gstin_number.Leave, AddressOf Module_supplier_add.regexGSTIN
        AddHandler Uc_supplier_adding1.cmb_search.SelectedIndexChanged, AddressOf Module_supplier_add.fillSearchData
        AddHandler Uc_supplier_adding1.btn_search.Click, AddressOf Module_supplier_add.search_bar
        AddHandler Uc_supplier_adding1.btn_delete.Click, AddressOf Module_supplier_add.deleteSup
        AddHandler Uc_supplier_adding1.btn_modify.Click, AddressOf Module_supplier_add.modifySup
        AddHandler Uc_supplier_adding1.btn_reset.Click, AddressOf Module_supplier_add.ClearData
        ' Leave is raised when focus moves, which happens before a button's Click. If the user
        ' clicks Save straight from the code box, CheckSupCodeExist therefore runs before
        ' addSupplier.
        AddHandler Uc_supplier_adding1.txtb_suppliercode.Leave, AddressOf Module_supplier_add.CheckSupCodeExist

        ' sales
        Sales_module.Default_Rpt_temp()
        ' Default_Rpt_temp and these sales set-up calls run in this order before any sales handler
        ' is attached. None of the TextChanged or SelectedIndexChanged handlers below can fire
        ' while these calls fill the screen.
        Sales_module.salesLoad()
        Sales_module.ClearData()
        Sales_module.ShowExpItemInLoad()
        Sales_module.transhistory()
        Sales_module.displayQtyGoingOutFromStock()
        AddHandler UcSales1.cmb_billto.SelectedIndexChanged, AddressOf Sales_module.gstTypeChange
        AddHandler UcSales1.chkship.CheckedChanged, AddressOf Sales_module.checkShippingCust
        AddHandler UcSales1.btnadd.Click, AddressOf Sales_module.addToGrid
        AddHandler UcSales1.txtqty.TextChanged, AddressOf Sales_module.regexQty
        ' txtcustname.TextChanged gets three handlers, this one and two further down. .NET raises
        ' them in the order they were added, so each change runs splitCustName, then
        ' displayExistCust, then copyNameInShipping.
        AddHandler UcSales1.txtcustname.TextChanged, AddressOf Sales_module.splitCustName
        AddHandler UcSales1.txtprc.TextChanged, AddressOf Sales_module.regexItemPrice
        AddHandler UcSales1.txthsn.TextChanged, AddressOf Sales_module.regexHSN
        AddHandler UcSales1.txtprc.Leave, AddressOf Sales_module.priceChange
        AddHandler UcSales1.txtitemname.Leave, AddressOf Sales_module.checkingForNewItem
        AddHandler UcSales1.txtdisc.TextChanged, AddressOf Sales_module.regexDiscount
        AddHandler UcSales1.btnminus.Click, AddressOf Sales_module.removeFromGrid
        AddHandler UcSales1.txtfrchr.Leave, AddressOf Sales_module.addFreightCharge
        AddHandler UcSales1.txtload.Leave, AddressOf Sales_module.addLoadCharge
        AddHandler UcSales1.txtother.Leave, AddressOf Sales_module.addOtherCharge
        AddHandler UcSales1.txtfrchr.TextChanged, AddressOf Sales_module.regexfreightCharge
        AddHandler UcSales1.txtload.TextChanged, AddressOf Sales_module.regexLoadingPack
        AddHandler UcSales1.txtother.TextChanged, AddressOf Sales_module.regexOtherCharge
        AddHandler UcSales1.txtcgst.TextChanged, AddressOf Sales_module.formatCGST
        AddHandler UcSales1.txtsgst.TextChanged, AddressOf Sales_module.formatSGST
        AddHandler UcSales1.txtigst.TextChanged, AddressOf Sales_module.formatIGST
        AddHandler UcSales1.txttaxtot.TextChanged, AddressOf Sales_module.formatTotalGST
        AddHandler UcSales1.txtgrndtot.TextChanged, AddressOf Sales_module.roundoffInGrandTotal
        AddHandler UcSales1.txtprice.TextChanged, AddressOf Sales_module.formatAmount
        ' SelectBill_to is attached both to the state-code text change and to the GSTIN box losing
        ' focus, so the same procedure runs after either field changes.
        AddHandler UcSales1.txtstatcode.TextChanged, AddressOf Sales_module.SelectBill_to
        AddHandler UcSales1.txtgstin.Leave, AddressOf Sales_module.SelectBill_to

        ' btnnew below is bound to ClearData, the same procedure already called directly during
        ' set-up. VB's relaxed delegate conversion lets a procedure that is called with no
        ' arguments also serve as an event handler.
        AddHandler UcSales1.btnsave.Click, AddressOf Sales_module.sav

        ' for save bill
        AddHandler UcSales1.txtitemname.Enter, AddressOf Sales_module.cust_detail
        ' cust_detail runs when focus enters the item-name box, which is before any item text is
        ' typed there.
        AddHandler UcSales1.btnnew.Click, AddressOf Sales_module.ClearData

        'modify button click
        AddHandler UcSales1.btnmodify.Click, AddressOf Sales_module.selectBillNumInmodify
        ' Modifying a bill takes three events: btnmodify calls selectBillNumInmodify, choosing a
        ' number in cmb_billno calls displaySalesDataInMod, and btnmod calls modifyBill.
        AddHandler UcSales1.cmb_billno.SelectedIndexChanged, AddressOf Sales_module.displaySalesDataInMod
        AddHandler UcSales1.btnmod.Click, AddressOf Sales_module.modifyBill

        'for deleting
        AddHandler UcSales1.btndel.Click, AddressOf Sales_module.selectBillNumInDel
        ' Deleting a bill follows the same three-step pattern: btndel, then a choice in cmbdel,
        ' then btndelete.
        AddHandler UcSales1.cmbdel.SelectedIndexChanged, AddressOf Sales_module.displaySaleDataInDel
        AddHandler UcSales1.cmbgst.SelectedIndexChanged, AddressOf Sales_module.add_gst
        AddHandler UcSales1.cmb_unit.SelectedIndexChanged, AddressOf Sales_module.add_unit
        AddHandler UcSales1.btndelete.Click, AddressOf Sales_module.deleteBill

        ' dgentr runs when a grid cell gains focus, and dgchng runs once an edit in a cell has
        ' ended.
        AddHandler UcSales1.dgvbill.CellEnter, AddressOf Sales_module.dgentr
        AddHandler UcSales1.dgvbill.CellEndEdit, AddressOf Sales_module.dgchng

        'save the geocode
        AddHandler UcSales1.cmbstate.SelectedIndexChanged, AddressOf Sales_module.setStateCode
        AddHandler UcSales1.txtcustname.TextChanged, AddressOf Sales_module.displayExistCust
        AddHandler UcSales1.txtbillno.Leave, AddressOf Sales_module.checkBillNumExist
        AddHandler UcSales1.txtitemname.TextChanged, AddressOf Sales_module.displayItemDetailFromName
        AddHandler UcSales1.txtqty.TextChanged, AddressOf Sales_module.qtyRestriction
        AddHandler UcSales1.txtitemcode.Leave, AddressOf Sales_module.displayItemDetailFromCode
        AddHandler UcSales1.txtgstin.Leave, AddressOf Sales_module.regexGSTIN
        ' Both Leave handlers on txtgstin run in the order added, regexGSTIN first and then
        ' blankGSTIN. SelectBill_to was attached to the same event earlier and runs before both.
        AddHandler UcSales1.txtgstin.Leave, AddressOf Sales_module.blankGSTIN
        AddHandler UcSales1.cmbpay.SelectedIndexChanged, AddressOf Sales_module.paymentType
        AddHandler UcSales1.txtpaid.Leave, AddressOf Sales_module.paidAmountChanges
        AddHandler UcSales1.txttot.Enter, AddressOf Sales_module.formatTotalAmt
        AddHandler UcSales1.txtcustname.TextChanged, AddressOf Sales_module.copyNameInShipping
        ' qtyChange runs both when the quantity box loses focus and when cmb_unit changes. On
        ' cmb_unit, add_unit was attached earlier and runs before qtyChange.
        AddHandler UcSales1.txtqty.Leave, AddressOf Sales_module.qtyChange
        AddHandler UcSales1.cmb_unit.SelectedIndexChanged, AddressOf Sales_module.qtyChange

        AddHandler UcSales1.txtbilladr.TextChanged, AddressOf Sales_module.copyAddrInShiping
        ' A UserControl raises Load once, just before it first becomes visible. ucload therefore
        ' runs only if Uc_salesAnalysisvb1 has not yet been shown when this line executes.
        AddHandler Uc_salesAnalysisvb1.Load, AddressOf Module_salesAnalysis.ucload
        AddHandler Uc_salesAnalysisvb1.btnview.Click, AddressOf Module_salesAnalysis.view
        AddHandler Uc_salesAnalysisvb1.dgv_salesForecast.CellContentClick, AddressOf Module_salesAnalysis.dgvformat

        'sales history
        AddHandler Uc_salesHistory1.btn_Delete.Click, AddressOf salesHistory_module.saleItemDelete
        ' Sales history. The grid's CellEnter calls dgvfrmat, and a double-click on a cell calls
        ' dgvselect_cell.
        AddHandler Uc_salesHistory1.btn_seach.Click, AddressOf salesHistory_module.dgv_view
        AddHandler Uc_salesHistory1.dgv_saleshistry.CellEnter, AddressOf salesHistory_module.dgvfrmat
        AddHandler Uc_salesHistory1.btn_Showall.Click, AddressOf salesHistory_module.showall_histry
        AddHandler Uc_salesHistory1.btn_thismonth.Click, AddressOf salesHistory_module.thsmnthsaleshistry
        AddHandler Uc_salesHistory1.btn_lastmonth.Click, AddressOf salesHistory_module.lastmonth
        AddHandler Uc_salesHistory1.btn_print.Click, AddressOf salesHistory_module.sal_his_print
        AddHandler Uc_salesHistory1.dgv_saleshistry.CellDoubleClick, AddressOf salesHistory_module.dgvselect_cell
        ' The return panel is nested inside the history control. Its grid's CellClick calls
        ' dgvfrmat and then dgvselect_cell, the same pair the history grid uses on CellEnter and
        ' CellDoubleClick.
        AddHandler Uc_salesHistory1.Uc_salesReturn1.btn_back.Click, AddressOf salesHistory_module.backk
        AddHandler Uc_salesHistory1.Uc_salesReturn1.btn_Update.Click, AddressOf salesHistory_module.updatsalehistry
        AddHandler Uc_salesHistory1.Uc_salesReturn1.dgv_salesReturn.CellClick, AddressOf salesHistory_module.dgvfrmat
        AddHandler Uc_salesHistory1.Uc_salesReturn1.dgv_salesReturn.CellClick, AddressOf salesHistory_module.dgvselect_cell

        'purchase bill
        Purchase_module.ClearData()
        ' Purchase set-up calls ClearData before purchaseLoad, the reverse of the sales block.
        ' Both run before any purchase handler is attached.
        Purchase_module.purchaseLoad()
        AddHandler Uc_purchase1.cmb_billfrm.SelectedIndexChanged, AddressOf Purchase_module.gstTypeChange
        AddHandler Uc_purchase1.txtstatcode.TextChanged, AddressOf Purchase_module.SelectBill_to
        AddHandler Uc_purchase1.txtgstin.Leave, AddressOf Purchase_module.SelectBill_to
        AddHandler Uc_purchase1.btnadd.Click, AddressOf Purchase_module.addToGrid
        AddHandler Uc_purchase1.dgvbill.CellEnter, AddressOf Purchase_module.dgentr
        AddHandler Uc_purchase1.txtqty.TextChanged, AddressOf Purchase_module.regexQty
        AddHandler Uc_purchase1.txtsupname.TextChanged, AddressOf Purchase_module.splitSupName
        AddHandler Uc_purchase1.txtprc.TextChanged, AddressOf Purchase_module.formatPrice
        ' priceChange runs when either the price box or the quantity box loses focus.
        AddHandler Uc_purchase1.txtprc.Leave, AddressOf Purchase_module.priceChange
        AddHandler Uc_purchase1.txtqty.Leave, AddressOf Purchase_module.priceChange
        ' setGroupWisePrice runs when focus leaves the selling-price box.
        AddHandler Uc_purchase1.txtselprc.Leave, AddressOf Purchase_module.setGroupWisePrice
        AddHandler Uc_purchase1.btnminus.Click, AddressOf Purchase_module.dgdel
        AddHandler Uc_purchase1.cmbgst.SelectedIndexChanged, AddressOf Purchase_module.addGST
        AddHandler Uc_purchase1.cmb_category.SelectedIndexChanged, AddressOf Purchase_module.addCategory
        AddHandler Uc_purchase1.cmbunit.SelectedIndexChanged, AddressOf Purchase_module.addUnit
        AddHandler Uc_purchase1.cmbpay.SelectedIndexChanged, AddressOf Purchase_module.paymentType
        AddHandler Uc_purchase1.txttaxtot.TextChanged, AddressOf Purchase_module.formatTotalGST
        AddHandler Uc_purchase1.txtcgst.TextChanged, AddressOf Purchase_module.formatCGST
        AddHandler Uc_purchase1.txtsgst.TextChanged, AddressOf Purchase_module.formatSGST
        AddHandler Uc_purchase1.txtigst.TextChanged, AddressOf Purchase_module.formatIGST
        AddHandler Uc_purchase1.txtpaid.Leave, AddressOf Purchase_module.calCreditAmount
        AddHandler Uc_purchase1.txttot.Enter, AddressOf Purchase_module.formatAmount
        AddHandler Uc_purchase1.txtbHSN.TextChanged, AddressOf Purchase_module.regexHSN
        AddHandler Uc_purchase1.txtother.Leave, AddressOf Purchase_module.addOtherCharges

        ' The group-price panel nested in the purchase screen has its Assign and cancel buttons
        ' bound to Purchase_module. The stock screen's own copy of that panel is bound to
        ' Stock_add_Module further down.
        AddHandler Uc_purchase1.linkForPrice.Click, AddressOf Purchase_module.clickToSetPrice
        AddHandler Uc_purchase1.Uc_customerGroupAdd1.btn_Assign.Click, AddressOf Purchase_module.checkingInGrpwisePrice
        AddHandler Uc_purchase1.Uc_customerGroupAdd1.btncancel.Click, AddressOf Purchase_module.cancl
        AddHandler Uc_purchase1.txtother.TextChanged, AddressOf Purchase_module.regexOtherCharges
        AddHandler Uc_purchase1.txtprice.TextChanged, AddressOf Purchase_module.regexPrice
        AddHandler Uc_purchase1.btnsave.Click, AddressOf Purchase_module.savee
        AddHandler Uc_purchase1.btnnew.Click, AddressOf Purchase_module.ClearData
        AddHandler Uc_purchase1.txtitemname.TextChanged, AddressOf Purchase_module.sup_detail
        AddHandler Uc_purchase1.btnmodify.Click, AddressOf Purchase_module.selectBillNumInmodify
        AddHandler Uc_purchase1.cmb_billno.SelectedIndexChanged, AddressOf Purchase_module.displayPurDataInMod
        AddHandler Uc_purchase1.btnmod.Click, AddressOf Purchase_module.modifyBill
        AddHandler Uc_purchase1.btndel.Click, AddressOf Purchase_module.selectBillNumInDelete
        AddHandler Uc_purchase1.cmbdel.SelectedIndexChanged, AddressOf Purchase_module.displayPurDataInDelete
        AddHandler Uc_purchase1.btndelete.Click, AddressOf Purchase_module.deleteBill
        AddHandler Uc_purchase1.dgvbill.CellEnter, AddressOf Purchase_module.dgentr
        AddHandler Uc_purchase1.txtgrndtot.TextChanged, AddressOf Purchase_module.roundoffGrandTotal

        AddHandler Uc_purchase1.dgvbill.CellEndEdit, AddressOf Purchase_module.dgchng
        AddHandler Uc_purchase1.cmbstate.SelectedIndexChanged, AddressOf Purchase_module.st_code
        AddHandler Uc_purchase1.txtbillno.Leave, AddressOf Purchase_module.checkBillExist
        AddHandler Uc_purchase1.txtitemname.Leave, AddressOf Purchase_module.displayItemByName
        ' All four radio buttons share chk_item_info. CheckedChanged is raised both for the button
        ' that becomes checked and for the one in its group that becomes unchecked, so one click
        ' usually calls it twice.
        AddHandler Uc_purchase1.rdb_size_y.CheckedChanged, AddressOf Purchase_module.chk_item_info
        AddHandler Uc_purchase1.rdb_size_n.CheckedChanged, AddressOf Purchase_module.chk_item_info
        AddHandler Uc_purchase1.rdb_no.CheckedChanged, AddressOf Purchase_module.chk_item_info
        AddHandler Uc_purchase1.rdb_yes.CheckedChanged, AddressOf Purchase_module.chk_item_info
        AddHandler Uc_purchase1.txtgstin.Leave, AddressOf Purchase_module.regexGSTIN
        AddHandler Uc_purchase1.txtgstin.Leave, AddressOf Purchase_module.blankGSTIN
        AddHandler Uc_purchase1.txtitemcode.Leave, AddressOf Purchase_module.checkCodeExist

        ' ordchng runs each time the selected order id changes.
        AddHandler Uc_purchase1.cmbordid.SelectedIndexChanged, AddressOf Purchase_module.ordchng

        AddHandler Uc_purchase1.txtbHSN.TextChanged, AddressOf Purchase_module.regexHSN
        AddHandler Uc_purchase1.txtsupname.TextChanged, AddressOf Purchase_module.displaySupplierByName
        AddHandler Uc_purchase1.dgvbill.CellDoubleClick, AddressOf Purchase_module.ord_purchase
        ' Readonly_btns runs only after every purchase handler is attached.
        Purchase_module.Readonly_btns()

        'orders
        Purchase_module.show_order()
        ' show_order is called directly above, before any order handler is attached. After that,
        ' each finished cell edit in the orders grid calls dgvOrderUpdate.
        AddHandler Uc_show_orders1.dgvshow_orders.CellEndEdit, AddressOf Purchase_module.dgvOrderUpdate
        AddHandler Uc_show_orders1.btnupdate.Click, AddressOf Purchase_module.update_values

        AddHandler Uc_show_orders1.btnDelete.Click, AddressOf Purchase_module.delete_values
        ' Both size radio buttons of the order screen call chksize, so switching between them
        ' calls it for the checked and the unchecked button alike.
        AddHandler Uc_purchase_order1.rdb_size_n.CheckedChanged, AddressOf Purchase_module.chksize
        AddHandler Uc_purchase_order1.rdb_size_y.CheckedChanged, AddressOf Purchase_module.chksize
        AddHandler Uc_purchase_order1.txtbItemname.TextChanged, AddressOf Purchase_module.splitItemInOrder

        AddHandler Uc_purchase_order1.txtbQuantity.TextChanged, AddressOf Purchase_module.Quantity_txt
        AddHandler Uc_purchase_order1.btnAddite.Click, AddressOf Purchase_module.addToGridInOrd
        AddHandler Uc_purchase_order1.btnRemove.Click, AddressOf Purchase_module.items_remove

        AddHandler Uc_purchase_order1.btnSave.Click, AddressOf Purchase_module.save_items
        AddHandler Uc_purchase_order1.btnreset.Click, AddressOf Purchase_module.clear_txtboxes
        AddHandler Uc_purchase_order1.cmbunit.SelectedIndexChanged, AddressOf Purchase_module.unit_add

        'purchase history form
        AddHandler Uc_PurchaseHistory1.Uc_PurchaseReturn1.btn_back.Click, AddressOf PurchaseHistry_Module.back
        ' Purchase history mirrors the sales history wiring with PurchaseHistry_Module. The return
        ' panel's grid CellClick again calls dgvfrmat and then dgvselect_cell.
        AddHandler Uc_PurchaseHistory1.btn_seach.Click, AddressOf PurchaseHistry_Module.dgv_view
        AddHandler Uc_PurchaseHistory1.dgv_Purchase_histry.CellEnter, AddressOf PurchaseHistry_Module.dgvfrmat
        AddHandler Uc_PurchaseHistory1.btn_Showall.Click, AddressOf PurchaseHistry_Module.showall_histry
        AddHandler Uc_PurchaseHistory1.btn_thismonth.Click, AddressOf PurchaseHistry_Module.thsmnthpurchasehistry
        AddHandler Uc_PurchaseHistory1.btn_lastmonth.Click, AddressOf PurchaseHistry_Module.lastmonth
        AddHandler Uc_PurchaseHistory1.dgv_Purchase_histry.CellDoubleClick, AddressOf PurchaseHistry_Module.dgvselect_cell
        AddHandler Uc_PurchaseHistory1.Uc_PurchaseReturn1.btn_back.Click, AddressOf PurchaseHistry_Module.back
        AddHandler Uc_PurchaseHistory1.btn_Delete.Click, AddressOf PurchaseHistry_Module.datagrid_row_select

        AddHandler Uc_PurchaseHistory1.Uc_PurchaseReturn1.btn_Update.Click, AddressOf PurchaseHistry_Module.updatPurchasehistry
        AddHandler Uc_PurchaseHistory1.Uc_PurchaseReturn1.dgv_Purchase_Return.CellClick, AddressOf PurchaseHistry_Module.dgvfrmat
        AddHandler Uc_PurchaseHistory1.Uc_PurchaseReturn1.dgv_Purchase_Return.CellClick, AddressOf PurchaseHistry_Module.dgvselect_cell


        'stock add
        Stock_add_Module.stock_detail_load()


        ' stock_detail_load has already run just above, before any stock handler is attached.
        AddHandler Uc_stockAdd1.btn_save.Click, AddressOf Stock_add_Module.Stckadd
        AddHandler Uc_stockAdd1.txtb_itemid.Leave, AddressOf Stock_add_Module.checkCodeExist
        AddHandler Uc_stockAdd1.txtb_suppliername.TextChanged, AddressOf Stock_add_Module.splitSupName
        AddHandler Uc_stockAdd1.dgv_StockAdd.CellValueChanged, AddressOf Stock_add_Module.regexGridname
        AddHandler Uc_stockAdd1.btn_reset.Click, AddressOf Stock_add_Module.ClearData
        AddHandler Uc_stockAdd1.btn_delete.Click, AddressOf Stock_add_Module.Stock_details_del
        AddHandler Uc_stockAdd1.cmbunit.SelectedIndexChanged, AddressOf Stock_add_Module.addStockUnit
        AddHandler Uc_stockAdd1.cmbgst.SelectedIndexChanged, AddressOf Stock_add_Module.addStockGST
        AddHandler Uc_stockAdd1.cmb_category.SelectedIndexChanged, AddressOf Stock_add_Module.addStockCategory
        AddHandler Uc_stockAdd1.btn_update.Click, AddressOf Stock_add_Module.updateStock
        AddHandler Uc_stockAdd1.txtb_Purchase_price.TextChanged, AddressOf Stock_add_Module.regexPurPrice
        AddHandler Uc_stockAdd1.txt_man_cost.TextChanged, AddressOf Stock_add_Module.regexManufPrice
        AddHandler Uc_stockAdd1.txt_sale.TextChanged, AddressOf Stock_add_Module.regexSalePrice
        AddHandler Uc_stockAdd1.txthsn.TextChanged, AddressOf Stock_add_Module.regexHSN
        ' cmbunit.SelectedIndexChanged runs two handlers in order: addStockUnit, attached above,
        ' and then defaultSubunitSelected.
        AddHandler Uc_stockAdd1.cmbunit.SelectedIndexChanged, AddressOf Stock_add_Module.defaultSubunitSelected
        AddHandler Uc_stockAdd1.cmb_search.SelectedIndexChanged, AddressOf Stock_add_Module.fillSearchData
        AddHandler Uc_stockAdd1.btn_search.Click, AddressOf Stock_add_Module.search_bar
        ' defaultGroupwisePrice runs on every change to txt_sale, and setProfit runs once focus
        ' leaves it.
        AddHandler Uc_stockAdd1.txt_sale.Leave, AddressOf Stock_add_Module.setProfit
        AddHandler Uc_stockAdd1.txt_sale.TextChanged, AddressOf Stock_add_Module.defaultGroupwisePrice
        AddHandler Uc_stockAdd1.txtb_qty.TextChanged, AddressOf Stock_add_Module.regexQty
        AddHandler Uc_stockAdd1.btnprc.Click, AddressOf Stock_add_Module.clickToSetPrice
        AddHandler Uc_stockAdd1.Uc_customerGroupAdd1.btn_Assign.Click, AddressOf Stock_add_Module.checkingInGrpwisePrice
        AddHandler Uc_stockAdd1.Uc_customerGroupAdd1.btncancel.Click, AddressOf Stock_add_Module.can

        'view stock details
        Stock_add_Module.viewStockLoad()
        ' viewStockLoad on the line above, and showall, are called directly. viewStockLoad is also
        ' the Click handler of five radio buttons below, which relaxed delegate conversion allows.
        Stock_add_Module.showall()
        AddHandler Uc_search_show_Stocks1.txtb_search.TextChanged, AddressOf Stock_add_Module.splitItemName
        AddHandler Uc_search_show_Stocks1.rdbtn_itemnm.Click, AddressOf Stock_add_Module.viewStockLoad
        AddHandler Uc_search_show_Stocks1.rdbtn_Category.Click, AddressOf Stock_add_Module.viewStockLoad
        AddHandler Uc_search_show_Stocks1.rdb_barcode.Click, AddressOf Stock_add_Module.viewStockLoad
        AddHandler Uc_search_show_Stocks1.rdb_rack.Click, AddressOf Stock_add_Module.viewStockLoad
        AddHandler Uc_search_show_Stocks1.rdbtn_supplier.Click, AddressOf Stock_add_Module.viewStockLoad
        AddHandler Uc_search_show_Stocks1.btnsearch.Click, AddressOf Stock_add_Module.btnsrch
        ' rdbtn_Category's Click runs viewStockLoad first, then FillSearchResult_category.
        ' rdbtn_supplier likewise runs viewStockLoad before FillSearchResult_supnm.
        AddHandler Uc_search_show_Stocks1.rdbtn_Category.Click, AddressOf Stock_add_Module.FillSearchResult_category
        AddHandler Uc_search_show_Stocks1.rdbtn_supplier.Click, AddressOf Stock_add_Module.FillSearchResult_supnm

        ' btnsearch.Click runs btnsrch first, then dgv_Stockdetails.
        AddHandler Uc_search_show_Stocks1.btnsearch.Click, AddressOf Stock_add_Module.dgv_Stockdetails
        AddHandler Uc_search_show_Stocks1.btndel.Click, AddressOf Stock_add_Module.delstock

        AddHandler Uc_add_deadstock1.dgv_deadstock.CellDoubleClick, AddressOf Add_deadstock_module.showdead
        AddHandler Uc_add_deadstock1.dgv_Stock.CellDoubleClick, AddressOf Add_deadstock_module.dgvstockshow
        AddHandler Uc_add_deadstock1.btn_deadstocksave.Click, AddressOf Add_deadstock_module.Stckadd
        AddHandler Uc_add_deadstock1.btn_save.Click, AddressOf Add_deadstock_module.deadstk_to_stk
        ' profit_prc runs when focus leaves the dead-stock sale price box, after any typing there.
        AddHandler Uc_add_deadstock1.txt_sale.Leave, AddressOf Add_deadstock_module.profit_prc
        AddHandler Uc_add_deadstock1.btn_reset.Click, AddressOf Add_deadstock_module.restt

        'additional units,category details,item details

        Module_Unitsettings.lstbitemshow()
        ' lstbitemshow and back are called directly. back is the same procedure the add-unit
        ' cancel button calls, so the screen starts in the state that procedure leaves it in.
        Module_Unitsettings.back()
        AddHandler Uc_item_additional1.pb_add_category.Click, AddressOf Module_Unitsettings.add_item_detail
        AddHandler Uc_item_additional1.rdbcategory.Click, AddressOf Module_Unitsettings.rdcat
        AddHandler Uc_item_additional1.rdbgst.Click, AddressOf Module_Unitsettings.rdgst
        AddHandler Uc_item_additional1.txt_gst.TextChanged, AddressOf Module_Unitsettings.regexForItmgst
        AddHandler Uc_item_additional1.txt_category.TextChanged, AddressOf Module_Unitsettings.regexForItmcategory


        ' Uc_unitSettings1 follows the same Load rule as Uc_salesAnalysisvb1: unitsettLoad runs
        ' only if that control has not yet become visible when this line executes.
        AddHandler Uc_item_additional1.Uc_unitSettings1.Load, AddressOf Module_Unitsettings.unitsettLoad
        AddHandler Uc_item_additional1.Uc_unitSettings1.btnAdd.Click, AddressOf Module_Unitsettings.addUnitShow
        AddHandler Uc_item_additional1.Uc_unitSettings1.Unitlist.DoubleClick, AddressOf Module_Unitsettings.display_unit
        AddHandler Uc_item_additional1.Uc_unitSettings1.Uc_addUnit1.btncan.Click, AddressOf Module_Unitsettings.back
        AddHandler Uc_item_additional1.Uc_unitSettings1.Uc_addUnit1.txtbuname.Leave, AddressOf Module_Unitsettings.unit_exist
        AddHandler Uc_item_additional1.Uc_unitSettings1.Uc_addUnit1.txtbsubuname.Leave, AddressOf Module_Unitsettings.subunit_exist

        AddHandler Uc_item_additional1.Uc_unitSettings1.Uc_addUnit1.btnSave.Click, AddressOf Module_Unitsettings.unitInfoSave
        AddHandler Uc_item_additional1.Uc_unitSettings1.Uc_addUnit1.btncan.Click, AddressOf Module_Unitsettings.back
        AddHandler Uc_item_additional1.Uc_unitSettings1.Uc_addUnit1.txtbsubuname.TextChanged, AddressOf Module_Unitsettings.txtbsubunittextchanged
        AddHandler Uc_item_additional1.Uc_unitSettings1.Uc_addUnit1.chck_hassubunit.CheckedChanged, AddressOf Module_Unitsettings.hasSubUnit
        ' chckbtncancel runs after the back handlers already attached to the same cancel Click.
        AddHandler Uc_item_additional1.Uc_unitSettings1.Uc_addUnit1.btncan.Click, AddressOf Module_Unitsettings.chckbtncancel
        AddHandler Uc_item_additional1.btn_del.Click, AddressOf Module_Unitsettings.delUnit
        ' txtbsubuname.TextChanged runs txtbsubunittextchanged first, then regexSubunitName.
        AddHandler Uc_item_additional1.Uc_unitSettings1.Uc_addUnit1.txtbsubuname.TextChanged, AddressOf Module_Unitsettings.regexSubunitName
        AddHandler Uc_item_additional1.Uc_unitSettings1.Uc_addUnit1.txtbuname.TextChanged, AddressOf Module_Unitsettings.regexUnitName
        'setting

        Module_settings.image_hide()
        ' image_hide runs first and Readonly_btns last. All four settings calls run before any
        ' settings handler is attached.
        Module_settings.mainformAsPerUsertype()     'function to assign roles foaccuntant and other users
        Module_settings.settingsLoad()
        Module_settings.Readonly_btns()
        ' Each report-template radio button calls img_set both when it becomes checked and when it
        ' becomes unchecked.
        AddHandler Uc_Rpt_Select1.rdbtn_sal3.CheckedChanged, AddressOf Module_settings.img_set
        AddHandler Uc_Rpt_Select1.rdbtn_sal4.CheckedChanged, AddressOf Module_settings.img_set
        AddHandler Uc_Rpt_Select1.rdbtn_sal5.CheckedChanged, AddressOf Module_settings.img_set
        AddHandler Uc_Rpt_Select1.rdbtn_sal2.CheckedChanged, AddressOf Module_settings.img_set
        AddHandler Uc_Rpt_Select1.rdbtn_sal1.CheckedChanged, AddressOf Module_settings.img_set
        AddHandler Uc_settings1.lblChoose_temple.Click, AddressOf Module_settings.Rep_select
        AddHandler Uc_Rpt_Select1.btnclose.Click, AddressOf Module_settings.mclose
        AddHandler Uc_Rpt_Select1.btnSet.Click, AddressOf Module_settings.SetRpt_temp

        ' Hovering a preview picture calls its show_img procedure. Leaving it calls img_set, the
        ' same procedure the radio buttons use, so the view returns to what img_set shows for the
        ' current radio state.
        AddHandler Uc_Rpt_Select1.picb_sal_rpt3.MouseHover, AddressOf Module_settings.show_img3
        AddHandler Uc_Rpt_Select1.picb_sal_rpt3.MouseLeave, AddressOf Module_settings.img_set
        AddHandler Uc_Rpt_Select1.picb_sal_rpt4.MouseHover, AddressOf Module_settings.show_img4
        AddHandler Uc_Rpt_Select1.picb_sal_rpt4.MouseLeave, AddressOf Module_settings.img_set
        AddHandler Uc_Rpt_Select1.picb_sal_rpt5.MouseHover, AddressOf Module_settings.show_img5
        AddHandler Uc_Rpt_Select1.picb_sal_rpt5.MouseLeave, AddressOf Module_settings.img_set
        AddHandler Uc_Rpt_Select1.picb_pur_rpt2.MouseHover, AddressOf Module_settings.show_img_p_1
        AddHandler Uc_Rpt_Select1.picb_pur_rpt2.MouseLeave, AddressOf Module_settings.img_set

        AddHandler Uc_Rpt_Select1.picb_sal_rpt1.MouseHover, AddressOf Module_settings.show_img1
        AddHandler Uc_Rpt_Select1.picb_sal_rpt1.MouseLeave, AddressOf Module_settings.img_set
        AddHandler Uc_settings1.lblSet_credit_settings.Click, AddressOf Module_settings.creadit_settingsPageShow
        AddHandler Uc_settings1.Uc_Credit_Settinggs1.btnsave.Click, AddressOf Module_settings.Credit_settings_set
        AddHandler Uc_settings1.Uc_Credit_Settinggs1.btnClose.Click, AddressOf Module_settings.creadit_settingsPagehide
        AddHandler Uc_settings1.Uc_Credit_Settinggs1.txtbCredited_amt.TextChanged, AddressOf Module_settings.regexCreditAmount
        AddHandler Uc_settings1.Uc_Credit_Settinggs1.txtbCreadited_bill_no.TextChanged, AddressOf Module_settings.regexCreditBillNum
        AddHandler Uc_settings1.btnsave.Click, AddressOf Module_settings.Savedata
        AddHandler Uc_settings1.rdb_posN.CheckedChanged, AddressOf Module_settings.rpt_posPrint
        AddHandler Uc_settings1.rdb_posY.CheckedChanged, AddressOf Module_settings.rpt_posPrint
        AddHandler Uc_settings1.txtbContact.TextChanged, AddressOf Module_settings.regexMobile
        AddHandler Uc_settings1.btnclear.Click, AddressOf Module_settings.Cleardata
        ' btnChangepath is bound to back_up_folder on this form. The licence check below calls the
        ' same procedure when no backup path is set.
        AddHandler Uc_settings1.btnChangepath.Click, AddressOf back_up_folder
        AddHandler Uc_settings1.btnBackup.Click, AddressOf Module_settings.Backup
        ' checkEmail runs on every change to txtbEmail, and blankEmail runs when focus leaves it.
        AddHandler Uc_settings1.txtbEmail.TextChanged, AddressOf Module_settings.checkEmail

        AddHandler Uc_settings1.txtbEmail.Leave, AddressOf Module_settings.blankEmail
        AddHandler Uc_settings1.txtbLandline.Leave, AddressOf Module_settings.regexPhoneNum
        AddHandler Uc_settings1.txtbGST.Leave, AddressOf Module_settings.regexForGSTIN
        AddHandler Uc_settings1.txtbWebsite.Leave, AddressOf Module_settings.regexForWebsite

        ' The yes and no radio buttons both call displayExpItem, so one switch calls it for each
        ' button.
        AddHandler Uc_settings1.rdbtnyes.CheckedChanged, AddressOf Module_settings.displayExpItem
        AddHandler Uc_settings1.rdbtnno.CheckedChanged, AddressOf Module_settings.displayExpItem
        AddHandler Uc_settings1.cmbCountry.SelectedIndexChanged, AddressOf Module_settings.setCurName
        AddHandler Uc_settings1.rdb_save_n.CheckedChanged, AddressOf Module_settings.sav_print
        AddHandler Uc_settings1.rdb_save_y.CheckedChanged, AddressOf Module_settings.sav_print

        ' frm_connectionSettings here is VB's default instance of that form. These handlers are
        ' attached only to that instance, and a separately constructed copy would have none.
        AddHandler frm_connectionSettings.btnBrowse.Click, AddressOf Module_ConnectionSettings.testshow_path
        AddHandler frm_connectionSettings.btnChange.Click, AddressOf Module_ConnectionSettings.testchnge
        AddHandler frm_connectionSettings.btnCancel.Click, AddressOf Module_ConnectionSettings.testcan
        AddHandler frm_connectionSettings.btnConnect.Click, AddressOf Module_ConnectionSettings.testconnect


        ' credit details

        AddHandler Uc_credit_return1.dgvCredit_details.DoubleClick, AddressOf Modules_credit_details.Payment_PageShow
        Modules_credit_details.PaymodeLoad()
        AddHandler Uc_credit_return1.Uc_Payment1.btnpay.Click, AddressOf Modules_credit_details.updatedvalue
        ' Six handlers on cmbTransaction_type.SelectedIndexChanged run in the order added:
        ' type_select, clearAll, FillSearch_Cust_Supp, FillSearch_Invoice_no, the column-header
        ' naming, then displayTransTypeWise. Moving any of these lines changes the order in which
        ' they run.
        AddHandler Uc_credit_return1.cmbTransaction_type.SelectedIndexChanged, AddressOf Modules_credit_details.type_select
        AddHandler Uc_credit_return1.cmbTransaction_type.SelectedIndexChanged, AddressOf Modules_credit_details.clearAll
        AddHandler Uc_credit_return1.cmbTransaction_type.SelectedIndexChanged, AddressOf Modules_credit_details.FillSearch_Cust_Supp
        AddHandler Uc_credit_return1.cmbTransaction_type.SelectedIndexChanged, AddressOf Modules_credit_details.FillSearch_Invoice_no
        AddHandler Uc_credit_return1.cmbTransaction_type.SelectedIndexChanged, AddressOf Modules_credit_details.datagridview_ColumnHeader_name_select
        AddHandler Uc_credit_return1.cmbTransaction_type.SelectedIndexChanged, AddressOf Modules_credit_details.displayTransTypeWise
        ' txtbInvoice_name.TextChanged runs Cust_name_set first, then
        ' Show_gridview_for_invoice_no, which is attached two lines further down.
        AddHandler Uc_credit_return1.txtbInvoice_name.TextChanged, AddressOf Modules_credit_details.Cust_name_set
        AddHandler Uc_credit_return1.btnviewall.Click, AddressOf Modules_credit_details.displayAll
        AddHandler Uc_credit_return1.txtbInvoice_name.TextChanged, AddressOf Modules_credit_details.Show_gridview_for_invoice_no

        AddHandler Uc_credit_return1.txtbName.TextChanged, AddressOf Modules_credit_details.Show_gridview_for_custname_invoice_no
        ' Show_gridview_Datewise runs on every change of the date picker's value, including
        ' changes made from code.
        AddHandler Uc_credit_return1.dtpDate.ValueChanged, AddressOf Modules_credit_details.Show_gridview_Datewise

        ' A double-click on a grid cell raises both DoubleClick and CellDoubleClick, so
        ' Payment_PageShow and Payment_slip_display both run.
        AddHandler Uc_credit_return1.dgvCredit_details.CellDoubleClick, AddressOf Modules_credit_details.Payment_slip_display
        ' KeyDown on the cancel button is raised for any key while the button has focus. Any key
        ' press there therefore calls Payment_PageHide, as a Click does.
        AddHandler Uc_credit_return1.Uc_Payment1.btncancel.KeyDown, AddressOf Modules_credit_details.Payment_PageHide
        AddHandler Uc_credit_return1.Uc_Payment1.txtbPayment.TextChanged, AddressOf Modules_credit_details.regexamt
        AddHandler Uc_credit_return1.Uc_Payment1.btncancel.Click, AddressOf Modules_credit_details.Payment_PageHide

        ' txtbPayment.TextChanged runs regexamt first, then Payment_limit_set.
        AddHandler Uc_credit_return1.Uc_Payment1.txtbPayment.TextChanged, AddressOf Modules_credit_details.Payment_limit_set
        AddHandler Uc_credit_return1.Uc_Payment1.cmbpaymode.SelectedIndexChanged, AddressOf Modules_credit_details.Payment_Mode_choose

        'expenses
        AddHandler Uc_expenses1.btn_modify.Click, AddressOf module_expenses.updateExpenses
        ' Expenses screen, wired in the same way as the customer and supplier screens, with
        ' procedures from module_expenses.
        AddHandler Uc_expenses1.btn_delete.Click, AddressOf module_expenses.deleteExp
        AddHandler Uc_expenses1.btn_search.Click, AddressOf module_expenses.search_bar
        AddHandler Uc_expenses1.cmb_search.SelectedIndexChanged, AddressOf module_expenses.fillSearchData
        AddHandler Uc_expenses1.btnreset.Click, AddressOf module_expenses.ClearData
        AddHandler Uc_expenses1.btnsave.Click, AddressOf module_expenses.addExpense
        ' Each change to txtsup runs splitSupName and then regexSup. addNewSupplier runs only when
        ' focus leaves the box.
        AddHandler Uc_expenses1.txtsup.TextChanged, AddressOf module_expenses.splitSupName
        AddHandler Uc_expenses1.txtsup.TextChanged, AddressOf module_expenses.regexSup
        AddHandler Uc_expenses1.txtpaid.TextChanged, AddressOf module_expenses.regexPaid
        AddHandler Uc_expenses1.txtcredit.TextChanged, AddressOf module_expenses.regexCredit
        AddHandler Uc_expenses1.txtvat.TextChanged, AddressOf module_expenses.regexVAT
        AddHandler Uc_expenses1.txt_invoice.TextChanged, AddressOf module_expenses.regexInvoice
        AddHandler Uc_expenses1.txt_invoice.Leave, AddressOf module_expenses.CheckInvoiceExist

        AddHandler Uc_expenses1.txtsup.Leave, AddressOf module_expenses.addNewSupplier
        AddHandler Uc_expenses1.cmbpay.SelectedIndexChanged, AddressOf module_expenses.paymentType
        AddHandler Uc_expenses1.txtamount.TextChanged, AddressOf module_expenses.regexAmount
        AddHandler Uc_expenses1.txtgst.TextChanged, AddressOf module_expenses.regexGST
        ' regexAmount runs on every change to txtamount, and formatAmt runs once focus leaves it.
        AddHandler Uc_expenses1.txtamount.Leave, AddressOf module_expenses.formatAmt
        ' addCreditAmt runs when focus leaves the paid box, not on each keystroke.
        AddHandler Uc_expenses1.txtpaid.Leave, AddressOf module_expenses.addCreditAmt
        AddHandler Uc_expenses1.txtcredit.Leave, AddressOf module_expenses.formatCredit

        'accounting

        AddHandler Uc_gst_return_summary1.Uc_gst_return_briefsmry1.cmb_desc.SelectedIndexChanged, AddressOf module_gstreturn_smry.ful_descrption
        ' GSTR-1 summary: btnshow calls showdatewise, and choosing a description in the brief
        ' panel calls ful_descrption.
        AddHandler Uc_gst_return_summary1.btnshow.Click, AddressOf module_gstreturn_smry.showdatewise
        ' smry_detail handles both DoubleClick and KeyDown, so it is called with either event's
        ' arguments, and any key pressed while the grid has focus calls it.
        AddHandler Uc_gst_return_summary1.dgv_gst_summary.DoubleClick, AddressOf module_gstreturn_smry.smry_detail
        AddHandler Uc_gst_return_summary1.dgv_gst_summary.KeyDown, AddressOf module_gstreturn_smry.smry_detail
        ' The GSTR-2 summary follows the same pattern with the gstr2 procedures, including a
        ' KeyDown on its grid.
        AddHandler Uc_gstr2_smry1.btnshow.Click, AddressOf module_gstreturn_smry.showdatewise_gstr2
        AddHandler Uc_gstr2_smry1.dgv_gst_summary.DoubleClick, AddressOf module_gstreturn_smry.smry_detailgstr2
        AddHandler Uc_gstr2_smry1.Uc_gstr2_smrybrf1.cmb_desc.SelectedIndexChanged, AddressOf module_gstreturn_smry.ful_descrption_gstr2
        AddHandler Uc_gstr2_smry1.dgv_gst_summary.KeyDown, AddressOf module_gstreturn_smry.smry_detailgstr2
        ' GSTR-3B: btnshow calls gstr3B, and a double-click on a cell calls gst3BSmry.
        AddHandler Uc_gstr3B1.btnshow.Click, AddressOf module_gstreturn_smry.gstr3B
        AddHandler Uc_gstr3B1.dgvGSTR.CellDoubleClick, AddressOf module_gstreturn_smry.gst3BSmry

        'reports accounts
        AddHandler Uc_gen_ledger1.btnView_report.Click, AddressOf report_module.rep_gen_ledger
        ' Each report screen's view button is bound to one report_module procedure. Nothing in
        ' this method builds a report, so they run only on click.
        AddHandler Uc_creditordebrep1.btnviewdeb.Click, AddressOf report_module.debit
        AddHandler Uc_creditordebrep1.btnviewcre.Click, AddressOf report_module.credit
        AddHandler Uc_credit_note1.btnView_report.Click, AddressOf report_module.rep_cre_note
        AddHandler Uc_stock_rep_supplier1.btnView_report.Click, AddressOf report_module.store_Detailes
        AddHandler Uc_trial_balance1.btnView_report.Click, AddressOf report_module.tr_balance
        AddHandler Uc_supplier_ledger1.btnView_report.Click, AddressOf report_module.show_Supplier
        AddHandler Uc_customer_ledger1.btnView_report.Click, AddressOf report_module.show_Customer
        AddHandler Uc_daybook1.btnView_report.Click, AddressOf report_module.daybookrep_load
        AddHandler Uc_overall_report1.btnsub.Click, AddressOf report_module.ovrrep_load
        AddHandler Uc_pur_daybook1.btn_view.Click, AddressOf report_module.pur_daybook


        'sales report
        AddHandler Uc_Report_History1.btnView_report.Click, AddressOf report_module.custrep_load
        ' Sales reports follow the same one-button-one-procedure pattern.
        AddHandler Uc_marketwise_rep1.btnView_report.Click, AddressOf report_module.marketwiseRep
        AddHandler Uc_sales_rep_in_detail1.btnView_report.Click, AddressOf report_module.rep_saledet
        AddHandler Uc_sales_rep_in_short1.btnView_report.Click, AddressOf report_module.rep_saleshort
        AddHandler Uc_party_payment1.btnView_report.Click, AddressOf report_module.partyPaymentRep
        AddHandler Uc_datewise_sales_report1.btnView_report.Click, AddressOf report_module.datewise_sal_rpt
        AddHandler Uc_datewise_profit_rpt1.btnView_report.Click, AddressOf report_module.datewise_profit_rpt

        ' Each side-menu item calls one globalModule procedure. These are the only links this
        ' method makes between the menu and the screens.
        AddHandler menu_cust.Click, AddressOf globalModule.mcust
        AddHandler menu_gstr3B.Click, AddressOf globalModule.mgstr3B
        AddHandler menu_item.Click, AddressOf globalModule.mitem
        AddHandler menu_sales.Click, AddressOf globalModule.msale
        AddHandler menu_saleshistory.Click, AddressOf globalModule.msalehis
        AddHandler menu_dash.Click, AddressOf globalModule.mdashboard
        AddHandler menu_settings.Click, AddressOf globalModule.msetting
        AddHandler menu_purchase.Click, AddressOf globalModule.mpurchase
        AddHandler menu_purchasehis.Click, AddressOf globalModule.mpurchasehis
        AddHandler menu_supplier.Click, AddressOf globalModule.msupplier
        AddHandler menu_placeord.Click, AddressOf globalModule.mplacord
        AddHandler menu_crereturn.Click, AddressOf globalModule.mcre_return
        AddHandler menu_vieword.Click, AddressOf globalModule.mvieword
        AddHandler menu_stocks.Click, AddressOf globalModule.mstockadd
        AddHandler menu_showstock.Click, AddressOf globalModule.mstockview
        AddHandler menu_account.Click, AddressOf globalModule.maccount
        AddHandler menu_deadstock.Click, AddressOf globalModule.mdeadstkadd
        AddHandler menu_Dsale.Click, AddressOf globalModule.msaledeadstock
        AddHandler menu_about.Click, AddressOf globalModule.mabout
        AddHandler menu_saleany.Click, AddressOf globalModule.mSaleAnylyses
        AddHandler menu_gstr1.Click, AddressOf globalModule.mgstsummary
        AddHandler menu_gstr2.Click, AddressOf globalModule.mgstr2
        AddHandler menu_addexp.Click, AddressOf globalModule.maddExpense
        ' logoutt in Signin_Module runs on the logout button.
        AddHandler btnlogout.Click, AddressOf Signin_Module.logoutt

        ' An empty directoryLocation is replaced with the folder the executable started from. It
        ' is written to disk by My.Settings.Save, which the licence check below calls when Data2
        ' is non-empty.
        If My.Settings.directoryLocation = "" Then
            My.Settings.directoryLocation = Application.StartupPath
        End If
        KeyPreview = True
        Dim key As RegistryKey
        ' The key is opened for writing under HKEY_LOCAL_MACHINE, using the path exactly as
        ' written here. OpenSubKey returns Nothing when that path does not exist.
        key = Registry.LocalMachine.OpenSubKey("SOFTWARE\UTI5a1pXRmphR2s9\UTI5a1pXRmphR2tnUldGemVWTmxiR3c9", True)
        ' When the key is missing, only a message is shown and execution carries on. The first
        ' GetValue below then throws on the Nothing reference, and the empty Catch swallows it, so
        ' both the trial check and BackgroundWorker1 are skipped.
        If key Is Nothing Then
            MsgBox("Registry key not set")
        Else

        End If

        ' Everything from here to the end sits inside one Try with an empty Catch. Any failure,
        ' such as a missing value or an unparsable expiry date, ends Load silently, after all the
        ' event wiring above is already in place.
        Try
            ' GetValue returns Nothing for an absent value name, and calling ToString on it
            ' throws. Data2, Data5 and Data4 must therefore all exist for any of the check to run.
            Dim c1 As Object = key.GetValue("Data2")
            Dim data2 As String = c1.ToString
            Dim c10 As Object = key.GetValue("Data5")
            Dim data5 As String = c10.ToString
            Dim c11 As Object = key.GetValue("Data4")
            Dim data4 As String = c11.ToString
            ' VB treats a String compared with Nothing as an empty string, so this test is true
            ' only when Data5 has text. An empty Data5 skips the button and expiry logic and goes
            ' straight to the settings update below.
            If data5 <> Nothing Then
                ' A blank or all-space Data2 shows the register buttons on this form and on
                ' frmDemoProduct's default instance. Any other text hides them.
                If data2.Trim.Equals("") Then
                    frmDemoProduct.BtnRegi.Visible = True
                    btn_reg.Show()
                Else
                    frmDemoProduct.BtnRegi.Visible = False
                    btn_reg.Hide()
                End If
                Dim datee As New Date
                datee = DateTime.Now
                ' String.Equals is ordinal and case-sensitive, so only the exact lowercase values
                ' diamond or gold in Data4 lead to back_up_folder when backup_path is empty. Or
                ' evaluates both comparisons.
                If data4.Equals("diamond") Or data4.Equals("gold") Then
                    If My.Settings.backup_path = "" Then
                        back_up_folder()
                    End If
                End If
                ' CDate parses Data5 using the current culture's rules, and only the date part of
                ' now is compared. The trial therefore counts as expired from the start of the
                ' Data5 day onwards. A value CDate cannot parse throws and lands in the empty
                ' Catch.
                If datee.Date >= CDate(data5) Then
                    ' The message box offers only an OK button. The message text ends with link,
                    ' which is not defined in this method.
                    If MessageBox.Show("Your trial period has been expired. Please contact " & link, "Beltaren EasySell", MessageBoxButtons.OK, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.OK Then
                        ' Both branches show BtnRegi, hide this form, open frm_buy_prod and show
                        ' btn_reg afterwards. Gold and diamond also hide frm_Company_Master first.
                        ' ShowDialog blocks until frm_buy_prod closes, so Load pauses here.
                        If data4.Equals("gold") Or data4.Equals("diamond") Then
                            frmDemoProduct.BtnRegi.Show()
                            frm_Company_Master.Hide()
                            Me.Hide()
                            frm_buy_prod.ShowDialog()
                            btn_reg.Show()
                        Else
                            frmDemoProduct.BtnRegi.Show()
                            Me.Hide()
                            frm_buy_prod.ShowDialog()
                            btn_reg.Show()
                        End If
                        ' However the notice closes, the application ends, from here in its own
                        ' message loop: under Mono, Application.Exit inside the notice's dialog loop
                        ' ends only that loop. Exit Sub skips the settings update and
                        ' BackgroundWorker1, so an expired trial never starts the worker from this
                        ' method.
                        Application.Exit()
                        Exit Sub
                    End If
                End If
            End If
            ' c1 is an Object compared with a String, resolved at run time as a string comparison.
            ' When Data2 is non-empty, instDate and Date1 are set to today's date and saved on
            ' every load that reaches this point, so they hold the latest such start rather than
            ' the first. Save also persists the directoryLocation default set above.
            If c1 = "" Then
            Else
                My.Settings.instDate = DateTime.Now.Date
                My.Settings.Date1 = DateTime.Now.Date
                My.Settings.Save()
            End If
            ' DoEvents processes the messages queued so far, so paint and timer messages, and any
            ' events they raise, run here before the worker starts and before Load returns.
            Application.DoEvents()
            ' RunWorkerAsync starts DoWork on a thread-pool thread and returns at once. It is
            ' reached only when nothing above threw and the trial has not expired. If the worker
            ' is already busy it throws InvalidOperationException, which the empty Catch swallows.
            BackgroundWorker1.RunWorkerAsync()
        Catch ex As Exception

        End Try
    End Sub


End Class
