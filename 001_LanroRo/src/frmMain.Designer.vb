Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.lblshopname = New System.Windows.Forms.Label()
        Me.btn_cal = New System.Windows.Forms.Button()
        Me.menu_dash = New System.Windows.Forms.ToolStripMenuItem()
        Me.menu_master = New System.Windows.Forms.ToolStripMenuItem()
        Me.menu_item = New System.Windows.Forms.ToolStripMenuItem()
        Me.menu_cust = New System.Windows.Forms.ToolStripMenuItem()
        Me.menu_supplier = New System.Windows.Forms.ToolStripMenuItem()
        Me.menu_report = New System.Windows.Forms.ToolStripMenuItem()
        Me.menu_gstr1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.menu_gstr2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.menu_gstr3B = New System.Windows.Forms.ToolStripMenuItem()
        Me.menu_sale = New System.Windows.Forms.ToolStripMenuItem()
        Me.menu_sales = New System.Windows.Forms.ToolStripMenuItem()
        Me.menu_saleshistory = New System.Windows.Forms.ToolStripMenuItem()
        Me.menu_Dsale = New System.Windows.Forms.ToolStripMenuItem()
        Me.menu_saleany = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.menu_purchases = New System.Windows.Forms.ToolStripMenuItem()
        Me.menu_purchase = New System.Windows.Forms.ToolStripMenuItem()
        Me.menu_purchasehis = New System.Windows.Forms.ToolStripMenuItem()
        Me.menu_placeord = New System.Windows.Forms.ToolStripMenuItem()
        Me.menu_vieword = New System.Windows.Forms.ToolStripMenuItem()
        Me.menu_addexp = New System.Windows.Forms.ToolStripMenuItem()
        Me.menu_stock = New System.Windows.Forms.ToolStripMenuItem()
        Me.menu_stocks = New System.Windows.Forms.ToolStripMenuItem()
        Me.menu_showstock = New System.Windows.Forms.ToolStripMenuItem()
        Me.menu_deadstock = New System.Windows.Forms.ToolStripMenuItem()
        Me.menu_stocksup = New System.Windows.Forms.ToolStripMenuItem()
        Me.menu_crereturn = New System.Windows.Forms.ToolStripMenuItem()
        Me.menu_account = New System.Windows.Forms.ToolStripMenuItem()
        Me.menu_settings = New System.Windows.Forms.ToolStripMenuItem()
        Me.menu_help = New System.Windows.Forms.ToolStripMenuItem()
        Me.menu_about = New System.Windows.Forms.ToolStripMenuItem()
        Me.ShortcutKeysToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.menu_ord = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnlogout = New System.Windows.Forms.Button()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel6 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel3 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tool_name = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel5 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel4 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tool_time = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel7 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel8 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tool_curtime = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.btn_reg = New System.Windows.Forms.Label()
        Me.btn_gstreturn = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.lbl_name = New System.Windows.Forms.Label()
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.timeBackup = New System.Windows.Forms.Timer(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ToolTip2 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Uc_gstr3B1 = New LanroRo.uc_gstr3B()
        Me.Uc_item_additional1 = New LanroRo.uc_item_additional()
        Me.Uc_expenses1 = New LanroRo.uc_expenses()
        Me.Uc_item_exp1 = New LanroRo.uc_item_exp()
        Me.Uc_stockAdd1 = New LanroRo.uc_stockAdd()
        Me.Uc_credit_return1 = New LanroRo.uc_credit_return()
        Me.Uc_Report_History1 = New LanroRo.uc_Report_History()
        Me.Uc_pur_daybook1 = New LanroRo.uc_pur_daybook()
        Me.Uc_overall_report1 = New LanroRo.uc_overall_report()
        Me.Uc_sales_rep_in_short1 = New LanroRo.uc_sales_rep_in_short()
        Me.Uc_settings1 = New LanroRo.uc_settings()
        Me.UcSales1 = New LanroRo.ucSales()
        Me.Uc_purchase1 = New LanroRo.uc_purchase()
        Me.Uc_add_deadstock1 = New LanroRo.uc_add_deadstock()
        Me.Uc_search_show_Stocks1 = New LanroRo.uc_search_show_Stocks()
        Me.Uc_customer_adding1 = New LanroRo.uc_customer_adding()
        Me.Uc_salesAnalysisvb1 = New LanroRo.uc_salesAnalysisvb()
        Me.Uc_PurchaseHistory1 = New LanroRo.uc_PurchaseHistory()
        Me.Uc_account1 = New LanroRo.uc_account()
        Me.Uc_show_orders1 = New LanroRo.uc_show_orders()
        Me.Uc_salesHistory1 = New LanroRo.Uc_salesHistory()
        Me.Uc_sales_rep_in_detail1 = New LanroRo.uc_sales_rep_in_detail()
        Me.Uc_gen_ledger1 = New LanroRo.uc_gen_ledger()
        Me.Uc_trial_balance1 = New LanroRo.uc_trial_balance()
        Me.Uc_creditordebrep1 = New LanroRo.uc_creditordebrep()
        Me.Uc_supplier_adding1 = New LanroRo.uc_supplier_adding()
        Me.Uc_supplier_ledger1 = New LanroRo.uc_supplier_ledger()
        Me.Uc_credit_note1 = New LanroRo.uc_credit_note()
        Me.Uc_stock_rep_supplier1 = New LanroRo.uc_stock_rep_supplier()
        Me.Uc_daybook1 = New LanroRo.uc_daybook()
        Me.Uc_datewise_sales_report1 = New LanroRo.uc_datewise_sales_report()
        Me.Uc_datewise_profit_rpt1 = New LanroRo.uc_datewise_profit_rpt()
        Me.Uc_customer_ledger1 = New LanroRo.uc_customer_ledger()
        Me.Uc_marketwise_rep1 = New LanroRo.uc_marketwise_rep()
        Me.Uc_party_payment1 = New LanroRo.uc_party_payment()
        Me.Uc_Rpt_Select1 = New LanroRo.Uc_Rpt_Select()
        Me.Uc_purchase_order1 = New LanroRo.Uc_purchase_order()
        Me.Uc_gstr2_smry1 = New LanroRo.uc_gstr2_smry()
        Me.Uc_gst_return_summary1 = New LanroRo.uc_gst_return_summary()
        Me.Uc_viewfeedback1 = New LanroRo.uc_viewfeedback()
        Me.Uc_item_adding1 = New LanroRo.uc_item_adding()
        Me.Uc_dashboard1 = New LanroRo.uc_dashboard()
        Me.Uc_gst_return1 = New LanroRo.uc_gst_return()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.pb_loading = New System.Windows.Forms.PictureBox()
        Me.MenuStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_loading, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblshopname
        '
        Me.lblshopname.AutoSize = True
        Me.lblshopname.BackColor = System.Drawing.Color.White
        Me.lblshopname.Font = New System.Drawing.Font("Calisto MT", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblshopname.ForeColor = System.Drawing.Color.FromArgb(CType(CType(86, Byte), Integer), CType(CType(86, Byte), Integer), CType(CType(86, Byte), Integer))
        Me.lblshopname.Location = New System.Drawing.Point(462, 6)
        Me.lblshopname.Name = "lblshopname"
        Me.lblshopname.Size = New System.Drawing.Size(172, 32)
        Me.lblshopname.TabIndex = 48
        Me.lblshopname.Text = "EASYSELL"
        '
        'btn_cal
        '
        Me.btn_cal.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_cal.BackColor = System.Drawing.Color.FromArgb(CType(CType(76, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.btn_cal.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn_cal.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_cal.FlatAppearance.BorderSize = 0
        Me.btn_cal.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_cal.Image = My.Resources.Resources.cal
        Me.btn_cal.Location = New System.Drawing.Point(1244, 46)
        Me.btn_cal.Name = "btn_cal"
        Me.btn_cal.Size = New System.Drawing.Size(26, 25)
        Me.btn_cal.TabIndex = 3001
        Me.ToolTip2.SetToolTip(Me.btn_cal, "Click for Calculator")
        Me.btn_cal.UseVisualStyleBackColor = False
        '
        'menu_dash
        '
        Me.menu_dash.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.menu_dash.ForeColor = System.Drawing.Color.White
        Me.menu_dash.Name = "menu_dash"
        Me.menu_dash.Size = New System.Drawing.Size(83, 21)
        Me.menu_dash.Text = "&Dashboard"
        '
        'menu_master
        '
        Me.menu_master.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.menu_item, Me.menu_cust, Me.menu_supplier})
        Me.menu_master.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.menu_master.ForeColor = System.Drawing.Color.White
        Me.menu_master.Name = "menu_master"
        Me.menu_master.Size = New System.Drawing.Size(59, 21)
        Me.menu_master.Text = "&Master"
        '
        'menu_item
        '
        Me.menu_item.Image = CType(resources.GetObject("menu_item.Image"), System.Drawing.Image)
        Me.menu_item.Name = "menu_item"
        Me.menu_item.Size = New System.Drawing.Size(133, 22)
        Me.menu_item.Text = "Item"
        '
        'menu_cust
        '
        Me.menu_cust.Image = My.Resources.Resources._33308
        Me.menu_cust.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.menu_cust.Name = "menu_cust"
        Me.menu_cust.Size = New System.Drawing.Size(133, 22)
        Me.menu_cust.Text = "&Customer"
        '
        'menu_supplier
        '
        Me.menu_supplier.Image = My.Resources.Resources.lxjbduebrvcjjcupshna
        Me.menu_supplier.Name = "menu_supplier"
        Me.menu_supplier.Size = New System.Drawing.Size(133, 22)
        Me.menu_supplier.Text = "Supplier"
        '
        'menu_report
        '
        Me.menu_report.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.menu_gstr1, Me.menu_gstr2, Me.menu_gstr3B})
        Me.menu_report.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.menu_report.ForeColor = System.Drawing.Color.White
        Me.menu_report.Name = "menu_report"
        Me.menu_report.Size = New System.Drawing.Size(150, 21)
        Me.menu_report.Text = "GST &Return Summary"
        '
        'menu_gstr1
        '
        Me.menu_gstr1.Image = CType(resources.GetObject("menu_gstr1.Image"), System.Drawing.Image)
        Me.menu_gstr1.Name = "menu_gstr1"
        Me.menu_gstr1.Size = New System.Drawing.Size(133, 22)
        Me.menu_gstr1.Text = "GSTR 1"
        '
        'menu_gstr2
        '
        Me.menu_gstr2.Image = CType(resources.GetObject("menu_gstr2.Image"), System.Drawing.Image)
        Me.menu_gstr2.Name = "menu_gstr2"
        Me.menu_gstr2.Size = New System.Drawing.Size(133, 22)
        Me.menu_gstr2.Text = "GSTR 2"
        '
        'menu_gstr3B
        '
        Me.menu_gstr3B.Image = CType(resources.GetObject("menu_gstr3B.Image"), System.Drawing.Image)
        Me.menu_gstr3B.Name = "menu_gstr3B"
        Me.menu_gstr3B.Size = New System.Drawing.Size(133, 22)
        Me.menu_gstr3B.Text = "GSTR 3B"
        '
        'menu_sale
        '
        Me.menu_sale.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.menu_sales, Me.menu_saleshistory, Me.menu_Dsale, Me.menu_saleany})
        Me.menu_sale.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.menu_sale.ForeColor = System.Drawing.Color.White
        Me.menu_sale.Name = "menu_sale"
        Me.menu_sale.Size = New System.Drawing.Size(47, 21)
        Me.menu_sale.Text = "&Sales"
        '
        'menu_sales
        '
        Me.menu_sales.Image = CType(resources.GetObject("menu_sales.Image"), System.Drawing.Image)
        Me.menu_sales.Name = "menu_sales"
        Me.menu_sales.Size = New System.Drawing.Size(169, 22)
        Me.menu_sales.Text = "New Sales"
        '
        'menu_saleshistory
        '
        Me.menu_saleshistory.Image = CType(resources.GetObject("menu_saleshistory.Image"), System.Drawing.Image)
        Me.menu_saleshistory.Name = "menu_saleshistory"
        Me.menu_saleshistory.Size = New System.Drawing.Size(169, 22)
        Me.menu_saleshistory.Text = "Sales History"
        '
        'menu_Dsale
        '
        Me.menu_Dsale.Image = CType(resources.GetObject("menu_Dsale.Image"), System.Drawing.Image)
        Me.menu_Dsale.Name = "menu_Dsale"
        Me.menu_Dsale.Size = New System.Drawing.Size(169, 22)
        Me.menu_Dsale.Text = "Dead Stock Sales"
        '
        'menu_saleany
        '
        Me.menu_saleany.Image = CType(resources.GetObject("menu_saleany.Image"), System.Drawing.Image)
        Me.menu_saleany.Name = "menu_saleany"
        Me.menu_saleany.Size = New System.Drawing.Size(169, 22)
        Me.menu_saleany.Text = "Sales Analyses"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MenuStrip1.AutoSize = False
        Me.MenuStrip1.BackColor = System.Drawing.Color.FromArgb(CType(CType(76, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.MenuStrip1.Dock = System.Windows.Forms.DockStyle.None
        Me.MenuStrip1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.menu_dash, Me.menu_master, Me.menu_sale, Me.menu_purchases, Me.menu_stock, Me.menu_crereturn, Me.menu_report, Me.menu_account, Me.menu_settings, Me.menu_help, Me.menu_ord})
        Me.MenuStrip1.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 46)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1307, 25)
        Me.MenuStrip1.TabIndex = 50
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'menu_purchases
        '
        Me.menu_purchases.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.menu_purchase, Me.menu_purchasehis, Me.menu_placeord, Me.menu_vieword, Me.menu_addexp})
        Me.menu_purchases.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.menu_purchases.ForeColor = System.Drawing.Color.White
        Me.menu_purchases.Name = "menu_purchases"
        Me.menu_purchases.Size = New System.Drawing.Size(70, 21)
        Me.menu_purchases.Text = "&Purchase"
        '
        'menu_purchase
        '
        Me.menu_purchase.Image = CType(resources.GetObject("menu_purchase.Image"), System.Drawing.Image)
        Me.menu_purchase.Name = "menu_purchase"
        Me.menu_purchase.Size = New System.Drawing.Size(172, 22)
        Me.menu_purchase.Text = "New Purchase"
        '
        'menu_purchasehis
        '
        Me.menu_purchasehis.Image = CType(resources.GetObject("menu_purchasehis.Image"), System.Drawing.Image)
        Me.menu_purchasehis.Name = "menu_purchasehis"
        Me.menu_purchasehis.Size = New System.Drawing.Size(172, 22)
        Me.menu_purchasehis.Text = "Purchase History"
        '
        'menu_placeord
        '
        Me.menu_placeord.Image = CType(resources.GetObject("menu_placeord.Image"), System.Drawing.Image)
        Me.menu_placeord.Name = "menu_placeord"
        Me.menu_placeord.Size = New System.Drawing.Size(172, 22)
        Me.menu_placeord.Text = "Place Order"
        '
        'menu_vieword
        '
        Me.menu_vieword.Image = CType(resources.GetObject("menu_vieword.Image"), System.Drawing.Image)
        Me.menu_vieword.Name = "menu_vieword"
        Me.menu_vieword.Size = New System.Drawing.Size(172, 22)
        Me.menu_vieword.Text = "View order"
        '
        'menu_addexp
        '
        Me.menu_addexp.Image = CType(resources.GetObject("menu_addexp.Image"), System.Drawing.Image)
        Me.menu_addexp.Name = "menu_addexp"
        Me.menu_addexp.Size = New System.Drawing.Size(172, 22)
        Me.menu_addexp.Text = "Add Expenses"
        '
        'menu_stock
        '
        Me.menu_stock.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.menu_stocks, Me.menu_showstock, Me.menu_deadstock, Me.menu_stocksup})
        Me.menu_stock.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.menu_stock.ForeColor = System.Drawing.Color.White
        Me.menu_stock.Name = "menu_stock"
        Me.menu_stock.Size = New System.Drawing.Size(56, 21)
        Me.menu_stock.Text = "S&tocks"
        '
        'menu_stocks
        '
        Me.menu_stocks.Image = CType(resources.GetObject("menu_stocks.Image"), System.Drawing.Image)
        Me.menu_stocks.Name = "menu_stocks"
        Me.menu_stocks.Size = New System.Drawing.Size(208, 22)
        Me.menu_stocks.Text = "Add Stock"
        '
        'menu_showstock
        '
        Me.menu_showstock.Image = My.Resources.Resources.view_ord
        Me.menu_showstock.Name = "menu_showstock"
        Me.menu_showstock.Size = New System.Drawing.Size(208, 22)
        Me.menu_showstock.Text = "View Stock"
        '
        'menu_deadstock
        '
        Me.menu_deadstock.Image = CType(resources.GetObject("menu_deadstock.Image"), System.Drawing.Image)
        Me.menu_deadstock.Name = "menu_deadstock"
        Me.menu_deadstock.Size = New System.Drawing.Size(208, 22)
        Me.menu_deadstock.Text = "Add Deadstock"
        '
        'menu_stocksup
        '
        Me.menu_stocksup.Image = CType(resources.GetObject("menu_stocksup.Image"), System.Drawing.Image)
        Me.menu_stocksup.Name = "menu_stocksup"
        Me.menu_stocksup.Size = New System.Drawing.Size(208, 22)
        Me.menu_stocksup.Text = "View Stock by Supplier"
        Me.menu_stocksup.Visible = False
        '
        'menu_crereturn
        '
        Me.menu_crereturn.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.menu_crereturn.ForeColor = System.Drawing.Color.White
        Me.menu_crereturn.Name = "menu_crereturn"
        Me.menu_crereturn.Size = New System.Drawing.Size(100, 21)
        Me.menu_crereturn.Text = "&Credit Return"
        '
        'menu_account
        '
        Me.menu_account.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.menu_account.ForeColor = System.Drawing.Color.White
        Me.menu_account.Name = "menu_account"
        Me.menu_account.Size = New System.Drawing.Size(73, 21)
        Me.menu_account.Text = "&Accounts"
        '
        'menu_settings
        '
        Me.menu_settings.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.menu_settings.ForeColor = System.Drawing.Color.White
        Me.menu_settings.Name = "menu_settings"
        Me.menu_settings.Size = New System.Drawing.Size(66, 21)
        Me.menu_settings.Text = "Settin&gs"
        '
        'menu_help
        '
        Me.menu_help.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.menu_about, Me.ShortcutKeysToolStripMenuItem})
        Me.menu_help.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.menu_help.ForeColor = System.Drawing.Color.White
        Me.menu_help.Name = "menu_help"
        Me.menu_help.Size = New System.Drawing.Size(48, 21)
        Me.menu_help.Text = "&Help"
        '
        'menu_about
        '
        Me.menu_about.Image = CType(resources.GetObject("menu_about.Image"), System.Drawing.Image)
        Me.menu_about.Name = "menu_about"
        Me.menu_about.Size = New System.Drawing.Size(155, 22)
        Me.menu_about.Text = "About"
        '
        'ShortcutKeysToolStripMenuItem
        '
        Me.ShortcutKeysToolStripMenuItem.Image = CType(resources.GetObject("ShortcutKeysToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ShortcutKeysToolStripMenuItem.Name = "ShortcutKeysToolStripMenuItem"
        Me.ShortcutKeysToolStripMenuItem.Size = New System.Drawing.Size(155, 22)
        Me.ShortcutKeysToolStripMenuItem.Text = "Shortcut Keys"
        '
        'menu_ord
        '
        Me.menu_ord.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.menu_ord.ForeColor = System.Drawing.Color.White
        Me.menu_ord.Name = "menu_ord"
        Me.menu_ord.Size = New System.Drawing.Size(53, 21)
        Me.menu_ord.Text = "Order"
        Me.menu_ord.Visible = False
        '
        'btnlogout
        '
        Me.btnlogout.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnlogout.BackColor = System.Drawing.Color.FromArgb(CType(CType(76, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.btnlogout.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnlogout.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnlogout.FlatAppearance.BorderSize = 0
        Me.btnlogout.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnlogout.Image = My.Resources.Resources.a8fe5096_ca04_42cf_b4aa_be41b4f126531
        Me.btnlogout.Location = New System.Drawing.Point(1276, 47)
        Me.btnlogout.Name = "btnlogout"
        Me.btnlogout.Size = New System.Drawing.Size(28, 22)
        Me.btnlogout.TabIndex = 3000
        Me.ToolTip1.SetToolTip(Me.btnlogout, "Click to Logout")
        Me.btnlogout.UseVisualStyleBackColor = False
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.ToolStripStatusLabel2, Me.ToolStripStatusLabel6, Me.ToolStripStatusLabel3, Me.tool_name, Me.ToolStripStatusLabel5, Me.ToolStripStatusLabel4, Me.tool_time, Me.ToolStripStatusLabel7, Me.ToolStripStatusLabel8, Me.tool_curtime})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 682)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.StatusStrip1.Size = New System.Drawing.Size(1309, 22)
        Me.StatusStrip1.TabIndex = 44
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(339, 17)
        Me.ToolStripStatusLabel1.Text = "© 2015-2018 | Developed by Beltaren Technologies Pvt. Ltd."
        Me.ToolStripStatusLabel1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Size = New System.Drawing.Size(36, 17)
        Me.ToolStripStatusLabel2.Spring = True
        '
        'ToolStripStatusLabel6
        '
        Me.ToolStripStatusLabel6.AutoSize = False
        Me.ToolStripStatusLabel6.Name = "ToolStripStatusLabel6"
        Me.ToolStripStatusLabel6.Size = New System.Drawing.Size(388, 17)
        Me.ToolStripStatusLabel6.Text = resources.GetString("ToolStripStatusLabel6.Text")
        '
        'ToolStripStatusLabel3
        '
        Me.ToolStripStatusLabel3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel3.Name = "ToolStripStatusLabel3"
        Me.ToolStripStatusLabel3.Size = New System.Drawing.Size(96, 17)
        Me.ToolStripStatusLabel3.Text = "LOGIN NAME:"
        '
        'tool_name
        '
        Me.tool_name.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tool_name.Name = "tool_name"
        Me.tool_name.Size = New System.Drawing.Size(111, 17)
        Me.tool_name.Text = "ToolStripStatusLabel3"
        '
        'ToolStripStatusLabel5
        '
        Me.ToolStripStatusLabel5.Name = "ToolStripStatusLabel5"
        Me.ToolStripStatusLabel5.Size = New System.Drawing.Size(61, 17)
        Me.ToolStripStatusLabel5.Text = "                  "
        '
        'ToolStripStatusLabel4
        '
        Me.ToolStripStatusLabel4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel4.Name = "ToolStripStatusLabel4"
        Me.ToolStripStatusLabel4.Size = New System.Drawing.Size(90, 17)
        Me.ToolStripStatusLabel4.Text = "LOGIN TIME:"
        '
        'tool_time
        '
        Me.tool_time.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tool_time.Name = "tool_time"
        Me.tool_time.Size = New System.Drawing.Size(111, 17)
        Me.tool_time.Text = "ToolStripStatusLabel3"
        '
        'ToolStripStatusLabel7
        '
        Me.ToolStripStatusLabel7.Name = "ToolStripStatusLabel7"
        Me.ToolStripStatusLabel7.Size = New System.Drawing.Size(36, 17)
        Me.ToolStripStatusLabel7.Spring = True
        Me.ToolStripStatusLabel7.Text = "              "
        '
        'ToolStripStatusLabel8
        '
        Me.ToolStripStatusLabel8.Name = "ToolStripStatusLabel8"
        Me.ToolStripStatusLabel8.Size = New System.Drawing.Size(25, 17)
        Me.ToolStripStatusLabel8.Text = "      "
        '
        'tool_curtime
        '
        Me.tool_curtime.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tool_curtime.Name = "tool_curtime"
        Me.tool_curtime.Size = New System.Drawing.Size(111, 13)
        Me.tool_curtime.Text = "ToolStripStatusLabel8"
        Me.tool_curtime.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btn_reg
        '
        Me.btn_reg.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_reg.AutoSize = True
        Me.btn_reg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_reg.Font = New System.Drawing.Font("Rockwell", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_reg.ForeColor = System.Drawing.Color.Blue
        Me.btn_reg.Location = New System.Drawing.Point(1037, 23)
        Me.btn_reg.Name = "btn_reg"
        Me.btn_reg.Size = New System.Drawing.Size(121, 15)
        Me.btn_reg.TabIndex = 49
        Me.btn_reg.Text = "Click To Register "
        '
        'btn_gstreturn
        '
        Me.btn_gstreturn.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_gstreturn.AutoSize = True
        Me.btn_gstreturn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_gstreturn.Font = New System.Drawing.Font("Rockwell", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_gstreturn.ForeColor = System.Drawing.Color.Blue
        Me.btn_gstreturn.Location = New System.Drawing.Point(1164, 23)
        Me.btn_gstreturn.Name = "btn_gstreturn"
        Me.btn_gstreturn.Size = New System.Drawing.Size(137, 15)
        Me.btn_gstreturn.TabIndex = 50
        Me.btn_gstreturn.Text = "Click To GST Return"
        Me.btn_gstreturn.Visible = False
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Controls.Add(Me.lbl_name)
        Me.Panel1.Controls.Add(Me.btn_gstreturn)
        Me.Panel1.Controls.Add(Me.btn_reg)
        Me.Panel1.Controls.Add(Me.lblshopname)
        Me.Panel1.Location = New System.Drawing.Point(1, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1306, 48)
        Me.Panel1.TabIndex = 15
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(3, -2)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(249, 50)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 66
        Me.PictureBox1.TabStop = False
        '
        'lbl_name
        '
        Me.lbl_name.AutoSize = True
        Me.lbl_name.BackColor = System.Drawing.Color.White
        Me.lbl_name.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_name.ForeColor = System.Drawing.Color.FromArgb(CType(CType(86, Byte), Integer), CType(CType(86, Byte), Integer), CType(CType(86, Byte), Integer))
        Me.lbl_name.Location = New System.Drawing.Point(336, 12)
        Me.lbl_name.Name = "lbl_name"
        Me.lbl_name.Size = New System.Drawing.Size(105, 17)
        Me.lbl_name.TabIndex = 56
        Me.lbl_name.Text = "Company Name:"
        '
        'Timer2
        '
        Me.Timer2.Interval = 8000
        '
        'timeBackup
        '
        Me.timeBackup.Interval = 30000
        '
        'Uc_gstr3B1
        '
        Me.Uc_gstr3B1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Uc_gstr3B1.BackgroundImage = CType(resources.GetObject("Uc_gstr3B1.BackgroundImage"), System.Drawing.Image)
        Me.Uc_gstr3B1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Uc_gstr3B1.Location = New System.Drawing.Point(0, 71)
        Me.Uc_gstr3B1.Name = "Uc_gstr3B1"
        Me.Uc_gstr3B1.Size = New System.Drawing.Size(1310, 612)
        Me.Uc_gstr3B1.TabIndex = 169
        '
        'Uc_item_additional1
        '
        Me.Uc_item_additional1.BackColor = System.Drawing.Color.White
        Me.Uc_item_additional1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Uc_item_additional1.Location = New System.Drawing.Point(433, 113)
        Me.Uc_item_additional1.Name = "Uc_item_additional1"
        Me.Uc_item_additional1.TabIndex = 66
        '
        'Uc_expenses1
        '
        Me.Uc_expenses1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Uc_expenses1.BackColor = System.Drawing.Color.White
        Me.Uc_expenses1.BackgroundImage = CType(resources.GetObject("Uc_expenses1.BackgroundImage"), System.Drawing.Image)
        Me.Uc_expenses1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Uc_expenses1.Location = New System.Drawing.Point(0, 71)
        Me.Uc_expenses1.Name = "Uc_expenses1"
        Me.Uc_expenses1.TabIndex = 168
        '
        'Uc_item_exp1
        '
        Me.Uc_item_exp1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Uc_item_exp1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Uc_item_exp1.Location = New System.Drawing.Point(460, 248)
        Me.Uc_item_exp1.Name = "Uc_item_exp1"
        Me.Uc_item_exp1.Size = New System.Drawing.Size(391, 205)
        Me.Uc_item_exp1.TabIndex = 49
        Me.Uc_item_exp1.Visible = False
        '
        'Uc_stockAdd1
        '
        Me.Uc_stockAdd1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Uc_stockAdd1.BackColor = System.Drawing.Color.White
        Me.Uc_stockAdd1.BackgroundImage = CType(resources.GetObject("Uc_stockAdd1.BackgroundImage"), System.Drawing.Image)
        Me.Uc_stockAdd1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Uc_stockAdd1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Uc_stockAdd1.ForeColor = System.Drawing.Color.Black
        Me.Uc_stockAdd1.Location = New System.Drawing.Point(0, 72)
        Me.Uc_stockAdd1.Name = "Uc_stockAdd1"
        Me.Uc_stockAdd1.TabIndex = 160
        '
        'Uc_credit_return1
        '
        Me.Uc_credit_return1.BackColor = System.Drawing.Color.White
        Me.Uc_credit_return1.Location = New System.Drawing.Point(275, 144)
        Me.Uc_credit_return1.Name = "Uc_credit_return1"
        Me.Uc_credit_return1.TabIndex = 167
        '
        'Uc_Report_History1
        '
        Me.Uc_Report_History1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Uc_Report_History1.Location = New System.Drawing.Point(395, 276)
        Me.Uc_Report_History1.Name = "Uc_Report_History1"
        Me.Uc_Report_History1.TabIndex = 166
        '
        'Uc_pur_daybook1
        '
        Me.Uc_pur_daybook1.BackColor = System.Drawing.SystemColors.Control
        Me.Uc_pur_daybook1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Uc_pur_daybook1.Location = New System.Drawing.Point(387, 268)
        Me.Uc_pur_daybook1.Name = "Uc_pur_daybook1"
        Me.Uc_pur_daybook1.TabIndex = 165
        '
        'Uc_overall_report1
        '
        Me.Uc_overall_report1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Uc_overall_report1.Location = New System.Drawing.Point(343, 251)
        Me.Uc_overall_report1.Name = "Uc_overall_report1"
        Me.Uc_overall_report1.TabIndex = 164
        '
        'Uc_sales_rep_in_short1
        '
        Me.Uc_sales_rep_in_short1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Uc_sales_rep_in_short1.Location = New System.Drawing.Point(294, 243)
        Me.Uc_sales_rep_in_short1.Name = "Uc_sales_rep_in_short1"
        Me.Uc_sales_rep_in_short1.TabIndex = 163
        '
        'Uc_settings1
        '
        Me.Uc_settings1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Uc_settings1.BackgroundImage = CType(resources.GetObject("Uc_settings1.BackgroundImage"), System.Drawing.Image)
        Me.Uc_settings1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Uc_settings1.Location = New System.Drawing.Point(0, 70)
        Me.Uc_settings1.Name = "Uc_settings1"
        Me.Uc_settings1.TabIndex = 162
        '
        'UcSales1
        '
        Me.UcSales1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UcSales1.BackColor = System.Drawing.Color.White
        Me.UcSales1.BackgroundImage = CType(resources.GetObject("UcSales1.BackgroundImage"), System.Drawing.Image)
        Me.UcSales1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.UcSales1.Font = New System.Drawing.Font("Roboto", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UcSales1.ForeColor = System.Drawing.Color.White
        Me.UcSales1.Location = New System.Drawing.Point(0, 72)
        Me.UcSales1.Name = "UcSales1"
        Me.UcSales1.Size = New System.Drawing.Size(1308, 612)
        Me.UcSales1.TabIndex = 159
        '
        'Uc_purchase1
        '
        Me.Uc_purchase1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Uc_purchase1.BackColor = System.Drawing.Color.White
        Me.Uc_purchase1.BackgroundImage = CType(resources.GetObject("Uc_purchase1.BackgroundImage"), System.Drawing.Image)
        Me.Uc_purchase1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Uc_purchase1.Location = New System.Drawing.Point(2, 71)
        Me.Uc_purchase1.Name = "Uc_purchase1"
        Me.Uc_purchase1.TabIndex = 54
        '
        'Uc_add_deadstock1
        '
        Me.Uc_add_deadstock1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Uc_add_deadstock1.BackColor = System.Drawing.Color.White
        Me.Uc_add_deadstock1.BackgroundImage = CType(resources.GetObject("Uc_add_deadstock1.BackgroundImage"), System.Drawing.Image)
        Me.Uc_add_deadstock1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Uc_add_deadstock1.Location = New System.Drawing.Point(0, 72)
        Me.Uc_add_deadstock1.Name = "Uc_add_deadstock1"
        Me.Uc_add_deadstock1.TabIndex = 152
        '
        'Uc_search_show_Stocks1
        '
        Me.Uc_search_show_Stocks1.BackColor = System.Drawing.Color.White
        Me.Uc_search_show_Stocks1.BackgroundImage = CType(resources.GetObject("Uc_search_show_Stocks1.BackgroundImage"), System.Drawing.Image)
        Me.Uc_search_show_Stocks1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Uc_search_show_Stocks1.Location = New System.Drawing.Point(0, 70)
        Me.Uc_search_show_Stocks1.Name = "Uc_search_show_Stocks1"
        Me.Uc_search_show_Stocks1.Size = New System.Drawing.Size(1310, 612)
        Me.Uc_search_show_Stocks1.TabIndex = 161
        '
        'Uc_customer_adding1
        '
        Me.Uc_customer_adding1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Uc_customer_adding1.BackColor = System.Drawing.Color.Transparent
        Me.Uc_customer_adding1.BackgroundImage = CType(resources.GetObject("Uc_customer_adding1.BackgroundImage"), System.Drawing.Image)
        Me.Uc_customer_adding1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Uc_customer_adding1.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Uc_customer_adding1.Location = New System.Drawing.Point(0, 69)
        Me.Uc_customer_adding1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Uc_customer_adding1.Name = "Uc_customer_adding1"
        Me.Uc_customer_adding1.TabIndex = 153
        '
        'Uc_salesAnalysisvb1
        '
        Me.Uc_salesAnalysisvb1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Uc_salesAnalysisvb1.BackgroundImage = CType(resources.GetObject("Uc_salesAnalysisvb1.BackgroundImage"), System.Drawing.Image)
        Me.Uc_salesAnalysisvb1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Uc_salesAnalysisvb1.Location = New System.Drawing.Point(0, 70)
        Me.Uc_salesAnalysisvb1.Name = "Uc_salesAnalysisvb1"
        Me.Uc_salesAnalysisvb1.Size = New System.Drawing.Size(1310, 612)
        Me.Uc_salesAnalysisvb1.TabIndex = 156
        '
        'Uc_PurchaseHistory1
        '
        Me.Uc_PurchaseHistory1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Uc_PurchaseHistory1.BackColor = System.Drawing.Color.White
        Me.Uc_PurchaseHistory1.BackgroundImage = CType(resources.GetObject("Uc_PurchaseHistory1.BackgroundImage"), System.Drawing.Image)
        Me.Uc_PurchaseHistory1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Uc_PurchaseHistory1.Location = New System.Drawing.Point(0, 71)
        Me.Uc_PurchaseHistory1.Name = "Uc_PurchaseHistory1"
        Me.Uc_PurchaseHistory1.TabIndex = 155
        '
        'Uc_account1
        '
        Me.Uc_account1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Uc_account1.BackgroundImage = CType(resources.GetObject("Uc_account1.BackgroundImage"), System.Drawing.Image)
        Me.Uc_account1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Uc_account1.Location = New System.Drawing.Point(0, 71)
        Me.Uc_account1.Name = "Uc_account1"
        Me.Uc_account1.Size = New System.Drawing.Size(1310, 612)
        Me.Uc_account1.TabIndex = 151
        '
        'Uc_show_orders1
        '
        Me.Uc_show_orders1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Uc_show_orders1.BackColor = System.Drawing.Color.White
        Me.Uc_show_orders1.BackgroundImage = CType(resources.GetObject("Uc_show_orders1.BackgroundImage"), System.Drawing.Image)
        Me.Uc_show_orders1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Uc_show_orders1.Location = New System.Drawing.Point(0, 106)
        Me.Uc_show_orders1.Name = "Uc_show_orders1"
        Me.Uc_show_orders1.Size = New System.Drawing.Size(1306, 492)
        Me.Uc_show_orders1.TabIndex = 57
        '
        'Uc_salesHistory1
        '
        Me.Uc_salesHistory1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Uc_salesHistory1.BackgroundImage = CType(resources.GetObject("Uc_salesHistory1.BackgroundImage"), System.Drawing.Image)
        Me.Uc_salesHistory1.Location = New System.Drawing.Point(1, 71)
        Me.Uc_salesHistory1.Name = "Uc_salesHistory1"
        Me.Uc_salesHistory1.TabIndex = 58
        '
        'Uc_sales_rep_in_detail1
        '
        Me.Uc_sales_rep_in_detail1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Uc_sales_rep_in_detail1.Location = New System.Drawing.Point(438, 272)
        Me.Uc_sales_rep_in_detail1.Name = "Uc_sales_rep_in_detail1"
        Me.Uc_sales_rep_in_detail1.TabIndex = 148
        '
        'Uc_gen_ledger1
        '
        Me.Uc_gen_ledger1.BackColor = System.Drawing.Color.White
        Me.Uc_gen_ledger1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Uc_gen_ledger1.Location = New System.Drawing.Point(443, 277)
        Me.Uc_gen_ledger1.Name = "Uc_gen_ledger1"
        Me.Uc_gen_ledger1.TabIndex = 147
        '
        'Uc_trial_balance1
        '
        Me.Uc_trial_balance1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Uc_trial_balance1.Location = New System.Drawing.Point(435, 269)
        Me.Uc_trial_balance1.Name = "Uc_trial_balance1"
        Me.Uc_trial_balance1.TabIndex = 146
        '
        'Uc_creditordebrep1
        '
        Me.Uc_creditordebrep1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Uc_creditordebrep1.Location = New System.Drawing.Point(427, 261)
        Me.Uc_creditordebrep1.Name = "Uc_creditordebrep1"
        Me.Uc_creditordebrep1.TabIndex = 145
        '
        'Uc_supplier_adding1
        '
        Me.Uc_supplier_adding1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Uc_supplier_adding1.BackgroundImage = CType(resources.GetObject("Uc_supplier_adding1.BackgroundImage"), System.Drawing.Image)
        Me.Uc_supplier_adding1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Uc_supplier_adding1.Location = New System.Drawing.Point(1, 83)
        Me.Uc_supplier_adding1.Name = "Uc_supplier_adding1"
        Me.Uc_supplier_adding1.Size = New System.Drawing.Size(1305, 581)
        Me.Uc_supplier_adding1.TabIndex = 18
        '
        'Uc_supplier_ledger1
        '
        Me.Uc_supplier_ledger1.BackColor = System.Drawing.Color.White
        Me.Uc_supplier_ledger1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Uc_supplier_ledger1.Location = New System.Drawing.Point(328, 248)
        Me.Uc_supplier_ledger1.Name = "Uc_supplier_ledger1"
        Me.Uc_supplier_ledger1.TabIndex = 143
        '
        'Uc_credit_note1
        '
        Me.Uc_credit_note1.BackColor = System.Drawing.Color.White
        Me.Uc_credit_note1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Uc_credit_note1.Location = New System.Drawing.Point(320, 241)
        Me.Uc_credit_note1.Name = "Uc_credit_note1"
        Me.Uc_credit_note1.Size = New System.Drawing.Size(615, 210)
        Me.Uc_credit_note1.TabIndex = 140
        '
        'Uc_stock_rep_supplier1
        '
        Me.Uc_stock_rep_supplier1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Uc_stock_rep_supplier1.Location = New System.Drawing.Point(312, 233)
        Me.Uc_stock_rep_supplier1.Name = "Uc_stock_rep_supplier1"
        Me.Uc_stock_rep_supplier1.TabIndex = 139
        '
        'Uc_daybook1
        '
        Me.Uc_daybook1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Uc_daybook1.Location = New System.Drawing.Point(371, 248)
        Me.Uc_daybook1.Name = "Uc_daybook1"
        Me.Uc_daybook1.TabIndex = 132
        '
        'Uc_datewise_sales_report1
        '
        Me.Uc_datewise_sales_report1.BackColor = System.Drawing.Color.White
        Me.Uc_datewise_sales_report1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Uc_datewise_sales_report1.Location = New System.Drawing.Point(363, 240)
        Me.Uc_datewise_sales_report1.Name = "Uc_datewise_sales_report1"
        Me.Uc_datewise_sales_report1.Size = New System.Drawing.Size(685, 210)
        Me.Uc_datewise_sales_report1.TabIndex = 131
        '
        'Uc_datewise_profit_rpt1
        '
        Me.Uc_datewise_profit_rpt1.BackColor = System.Drawing.Color.White
        Me.Uc_datewise_profit_rpt1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Uc_datewise_profit_rpt1.Location = New System.Drawing.Point(355, 237)
        Me.Uc_datewise_profit_rpt1.Name = "Uc_datewise_profit_rpt1"
        Me.Uc_datewise_profit_rpt1.TabIndex = 130
        '
        'Uc_customer_ledger1
        '
        Me.Uc_customer_ledger1.BackColor = System.Drawing.Color.White
        Me.Uc_customer_ledger1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Uc_customer_ledger1.Location = New System.Drawing.Point(347, 238)
        Me.Uc_customer_ledger1.Name = "Uc_customer_ledger1"
        Me.Uc_customer_ledger1.TabIndex = 129
        '
        'Uc_marketwise_rep1
        '
        Me.Uc_marketwise_rep1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Uc_marketwise_rep1.Location = New System.Drawing.Point(301, 230)
        Me.Uc_marketwise_rep1.Name = "Uc_marketwise_rep1"
        Me.Uc_marketwise_rep1.TabIndex = 124
        '
        'Uc_party_payment1
        '
        Me.Uc_party_payment1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Uc_party_payment1.Location = New System.Drawing.Point(299, 227)
        Me.Uc_party_payment1.Name = "Uc_party_payment1"
        Me.Uc_party_payment1.TabIndex = 123
        '
        'Uc_Rpt_Select1
        '
        Me.Uc_Rpt_Select1.BackColor = System.Drawing.Color.White
        Me.Uc_Rpt_Select1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Uc_Rpt_Select1.Location = New System.Drawing.Point(158, 89)
        Me.Uc_Rpt_Select1.Name = "Uc_Rpt_Select1"
        Me.Uc_Rpt_Select1.TabIndex = 122
        '
        'Uc_purchase_order1
        '
        Me.Uc_purchase_order1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Uc_purchase_order1.BackColor = System.Drawing.Color.White
        Me.Uc_purchase_order1.BackgroundImage = CType(resources.GetObject("Uc_purchase_order1.BackgroundImage"), System.Drawing.Image)
        Me.Uc_purchase_order1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Uc_purchase_order1.Location = New System.Drawing.Point(2, 84)
        Me.Uc_purchase_order1.Name = "Uc_purchase_order1"
        Me.Uc_purchase_order1.TabIndex = 60
        '
        'Uc_gstr2_smry1
        '
        Me.Uc_gstr2_smry1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Uc_gstr2_smry1.BackgroundImage = CType(resources.GetObject("Uc_gstr2_smry1.BackgroundImage"), System.Drawing.Image)
        Me.Uc_gstr2_smry1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Uc_gstr2_smry1.Location = New System.Drawing.Point(0, 70)
        Me.Uc_gstr2_smry1.Name = "Uc_gstr2_smry1"
        Me.Uc_gstr2_smry1.Size = New System.Drawing.Size(1310, 578)
        Me.Uc_gstr2_smry1.TabIndex = 52
        '
        'Uc_gst_return_summary1
        '
        Me.Uc_gst_return_summary1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Uc_gst_return_summary1.BackgroundImage = CType(resources.GetObject("Uc_gst_return_summary1.BackgroundImage"), System.Drawing.Image)
        Me.Uc_gst_return_summary1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Uc_gst_return_summary1.Location = New System.Drawing.Point(0, 73)
        Me.Uc_gst_return_summary1.Name = "Uc_gst_return_summary1"
        Me.Uc_gst_return_summary1.TabIndex = 51
        '
        'Uc_viewfeedback1
        '
        Me.Uc_viewfeedback1.BackgroundImage = CType(resources.GetObject("Uc_viewfeedback1.BackgroundImage"), System.Drawing.Image)
        Me.Uc_viewfeedback1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Uc_viewfeedback1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Uc_viewfeedback1.Location = New System.Drawing.Point(186, 137)
        Me.Uc_viewfeedback1.Name = "Uc_viewfeedback1"
        Me.Uc_viewfeedback1.Size = New System.Drawing.Size(938, 429)
        Me.Uc_viewfeedback1.TabIndex = 46
        '
        'Uc_item_adding1
        '
        Me.Uc_item_adding1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Uc_item_adding1.BackgroundImage = CType(resources.GetObject("Uc_item_adding1.BackgroundImage"), System.Drawing.Image)
        Me.Uc_item_adding1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Uc_item_adding1.Location = New System.Drawing.Point(0, 69)
        Me.Uc_item_adding1.Name = "Uc_item_adding1"
        Me.Uc_item_adding1.TabIndex = 13
        '
        'Uc_dashboard1
        '
        Me.Uc_dashboard1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Uc_dashboard1.BackgroundImage = CType(resources.GetObject("Uc_dashboard1.BackgroundImage"), System.Drawing.Image)
        Me.Uc_dashboard1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Uc_dashboard1.Location = New System.Drawing.Point(0, 70)
        Me.Uc_dashboard1.Name = "Uc_dashboard1"
        Me.Uc_dashboard1.TabIndex = 154
        '
        'Uc_gst_return1
        '
        Me.Uc_gst_return1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Uc_gst_return1.Location = New System.Drawing.Point(0, 70)
        Me.Uc_gst_return1.Name = "Uc_gst_return1"
        Me.Uc_gst_return1.Size = New System.Drawing.Size(1310, 612)
        Me.Uc_gst_return1.TabIndex = 3002
        '
        'BackgroundWorker1
        '
        Me.BackgroundWorker1.WorkerReportsProgress = True
        Me.BackgroundWorker1.WorkerSupportsCancellation = True
        '
        'pb_loading
        '
        Me.pb_loading.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_loading.BackColor = System.Drawing.Color.White
        Me.pb_loading.Image = CType(resources.GetObject("pb_loading.Image"), System.Drawing.Image)
        Me.pb_loading.Location = New System.Drawing.Point(0, 2)
        Me.pb_loading.Name = "pb_loading"
        Me.pb_loading.Size = New System.Drawing.Size(1380, 700)
        Me.pb_loading.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.pb_loading.TabIndex = 3003
        Me.pb_loading.TabStop = False
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1309, 704)
        Me.Controls.Add(Me.pb_loading)
        Me.Controls.Add(Me.Uc_dashboard1)
        Me.Controls.Add(Me.Uc_gst_return1)
        Me.Controls.Add(Me.Uc_gstr3B1)
        Me.Controls.Add(Me.Uc_item_additional1)
        Me.Controls.Add(Me.Uc_expenses1)
        Me.Controls.Add(Me.Uc_item_exp1)
        Me.Controls.Add(Me.Uc_stockAdd1)
        Me.Controls.Add(Me.Uc_credit_return1)
        Me.Controls.Add(Me.Uc_Report_History1)
        Me.Controls.Add(Me.Uc_pur_daybook1)
        Me.Controls.Add(Me.Uc_overall_report1)
        Me.Controls.Add(Me.Uc_sales_rep_in_short1)
        Me.Controls.Add(Me.Uc_settings1)
        Me.Controls.Add(Me.UcSales1)
        Me.Controls.Add(Me.Uc_purchase1)
        Me.Controls.Add(Me.Uc_add_deadstock1)
        Me.Controls.Add(Me.Uc_search_show_Stocks1)
        Me.Controls.Add(Me.Uc_customer_adding1)
        Me.Controls.Add(Me.Uc_salesAnalysisvb1)
        Me.Controls.Add(Me.Uc_PurchaseHistory1)
        Me.Controls.Add(Me.Uc_account1)
        Me.Controls.Add(Me.Uc_show_orders1)
        Me.Controls.Add(Me.Uc_salesHistory1)
        Me.Controls.Add(Me.Uc_sales_rep_in_detail1)
        Me.Controls.Add(Me.Uc_gen_ledger1)
        Me.Controls.Add(Me.Uc_trial_balance1)
        Me.Controls.Add(Me.Uc_creditordebrep1)
        Me.Controls.Add(Me.Uc_supplier_adding1)
        Me.Controls.Add(Me.Uc_supplier_ledger1)
        Me.Controls.Add(Me.Uc_credit_note1)
        Me.Controls.Add(Me.Uc_stock_rep_supplier1)
        Me.Controls.Add(Me.Uc_daybook1)
        Me.Controls.Add(Me.Uc_datewise_sales_report1)
        Me.Controls.Add(Me.Uc_datewise_profit_rpt1)
        Me.Controls.Add(Me.Uc_customer_ledger1)
        Me.Controls.Add(Me.Uc_marketwise_rep1)
        Me.Controls.Add(Me.Uc_party_payment1)
        Me.Controls.Add(Me.Uc_Rpt_Select1)
        Me.Controls.Add(Me.Uc_purchase_order1)
        Me.Controls.Add(Me.Uc_gstr2_smry1)
        Me.Controls.Add(Me.Uc_gst_return_summary1)
        Me.Controls.Add(Me.Uc_viewfeedback1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.btnlogout)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Uc_item_adding1)
        Me.Controls.Add(Me.btn_cal)
        Me.Controls.Add(Me.MenuStrip1)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "BeltaRen EasySell"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_loading, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
