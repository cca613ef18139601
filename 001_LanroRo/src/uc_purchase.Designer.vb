Partial Class uc_purchase
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(uc_purchase))
        Me.txtprice = New System.Windows.Forms.Label()
        Me.txtitemname = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.txttot = New System.Windows.Forms.Label()
        Me.lblcredit = New System.Windows.Forms.Label()
        Me.txtgrndtot = New System.Windows.Forms.Label()
        Me.lblpaid = New System.Windows.Forms.Label()
        Me.txtcredit = New System.Windows.Forms.TextBox()
        Me.lblsgst = New System.Windows.Forms.Label()
        Me.txtpaid = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.cmbpay = New System.Windows.Forms.ComboBox()
        Me.txtother = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.lbligst = New System.Windows.Forms.Label()
        Me.txtcgst = New System.Windows.Forms.TextBox()
        Me.lblcgst = New System.Windows.Forms.Label()
        Me.txtigst = New System.Windows.Forms.TextBox()
        Me.txttaxtot = New System.Windows.Forms.TextBox()
        Me.txtdisctot = New System.Windows.Forms.TextBox()
        Me.txtsgst = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.cmbordid = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.dgvbill = New System.Windows.Forms.DataGridView()
        Me.SNO = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Item_Code = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ITEM_NAME = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.QTY = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.itemsize = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PRICE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DISC = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GST = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GST_VALUE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AMOUNT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.unit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.hsn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.profit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.sellprc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.sellprcb = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.sellprcc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.item_exp = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cat = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.qty_subunit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.discamt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.item_exp_chk = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.rack = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.item_size_chk = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.item_serial_chk = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.txtdisc = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.txtprc = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.txtsupadr = New System.Windows.Forms.TextBox()
        Me.cmbstate = New System.Windows.Forms.ComboBox()
        Me.txtsupname = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtgstin = New System.Windows.Forms.TextBox()
        Me.txtstatcode = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtsupcode = New System.Windows.Forms.TextBox()
        Me.txtqty = New System.Windows.Forms.TextBox()
        Me.cmbdel = New System.Windows.Forms.ComboBox()
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.cmb_billno = New System.Windows.Forms.ComboBox()
        Me.cmb_billfrm = New System.Windows.Forms.ComboBox()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.pnl_bar = New System.Windows.Forms.Panel()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.btn_cls = New System.Windows.Forms.Button()
        Me.btn_prt = New System.Windows.Forms.Button()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Uc_customerGroupAdd1 = New LanroRo.uc_customerGroupAdd()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.rdb_yes = New System.Windows.Forms.RadioButton()
        Me.rdb_no = New System.Windows.Forms.RadioButton()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.lbl_mandatory = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.rdb_serial_n = New System.Windows.Forms.RadioButton()
        Me.rdb_serial_y = New System.Windows.Forms.RadioButton()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.rdb_size_y = New System.Windows.Forms.RadioButton()
        Me.rdb_size_n = New System.Windows.Forms.RadioButton()
        Me.pb_barcode = New System.Windows.Forms.PictureBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.txt_rack = New System.Windows.Forms.TextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.btnminus = New System.Windows.Forms.Button()
        Me.btnadd = New System.Windows.Forms.Button()
        Me.cmbgst = New System.Windows.Forms.ComboBox()
        Me.cmbunit = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtsize = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.txtselprc = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.txtprofit = New System.Windows.Forms.TextBox()
        Me.cmb_category = New System.Windows.Forms.ComboBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtbHSN = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtitemcode = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.dtpitem_exp = New System.Windows.Forms.DateTimePicker()
        Me.txtbillno = New System.Windows.Forms.TextBox()
        Me.linkForPrice = New System.Windows.Forms.Label()
        Me.btnsave = New System.Windows.Forms.Button()
        Me.btnmodify = New System.Windows.Forms.Button()
        Me.btnmod = New System.Windows.Forms.Button()
        Me.btnnew = New System.Windows.Forms.Button()
        Me.btndel = New System.Windows.Forms.Button()
        Me.btndelete = New System.Windows.Forms.Button()
        Me.ttp_cmbpay = New System.Windows.Forms.ToolTip(Me.components)
        Me.ttp_del = New System.Windows.Forms.ToolTip(Me.components)
        Me.ttp_up = New System.Windows.Forms.ToolTip(Me.components)
        Me.ttp_rem = New System.Windows.Forms.ToolTip(Me.components)
        Me.ttp_dd = New System.Windows.Forms.ToolTip(Me.components)
        Me.ttp_add = New System.Windows.Forms.ToolTip(Me.components)
        Me.ttp_sav = New System.Windows.Forms.ToolTip(Me.components)
        Me.ttp_new = New System.Windows.Forms.ToolTip(Me.components)
        Me.ttp_customer = New System.Windows.Forms.ToolTip(Me.components)
        Me.ErrorProvider2 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.ErrorProvider3 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.ErrorProvider4 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ErrorProvider5 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.ToolTip2 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ToolTip3 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ErrorProvider6 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.ErrorProvider7 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.ErrorProvider8 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.ErrorProvider9 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.ErrorProvider10 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.ErrorProvider11 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.ErrorProvider12 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.dtpbilldate = New System.Windows.Forms.DateTimePicker()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Uc_RTGS1 = New LanroRo.uc_RTGS()
        Me.Panel1.SuspendLayout()
        CType(Me.dgvbill, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        Me.pnl_bar.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.pb_barcode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtprice
        '
        Me.txtprice.AutoSize = True
        Me.txtprice.Font = New System.Drawing.Font("Calisto MT", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtprice.ForeColor = System.Drawing.Color.Black
        Me.txtprice.Location = New System.Drawing.Point(744, 14)
        Me.txtprice.Name = "txtprice"
        Me.txtprice.Size = New System.Drawing.Size(81, 32)
        Me.txtprice.TabIndex = 23
        Me.txtprice.Text = "00.00"
        '
        'txtitemname
        '
        Me.txtitemname.BackColor = System.Drawing.Color.White
        Me.txtitemname.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtitemname.ForeColor = System.Drawing.Color.Black
        Me.txtitemname.Location = New System.Drawing.Point(21, 26)
        Me.txtitemname.Name = "txtitemname"
        Me.txtitemname.Size = New System.Drawing.Size(138, 23)
        Me.txtitemname.TabIndex = 13
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.txttot)
        Me.Panel1.Controls.Add(Me.lblcredit)
        Me.Panel1.Controls.Add(Me.txtgrndtot)
        Me.Panel1.Controls.Add(Me.lblpaid)
        Me.Panel1.Controls.Add(Me.txtcredit)
        Me.Panel1.Controls.Add(Me.lblsgst)
        Me.Panel1.Controls.Add(Me.txtpaid)
        Me.Panel1.Controls.Add(Me.Label29)
        Me.Panel1.Controls.Add(Me.cmbpay)
        Me.Panel1.Controls.Add(Me.txtother)
        Me.Panel1.Controls.Add(Me.Label25)
        Me.Panel1.Controls.Add(Me.lbligst)
        Me.Panel1.Controls.Add(Me.txtcgst)
        Me.Panel1.Controls.Add(Me.lblcgst)
        Me.Panel1.Controls.Add(Me.txtigst)
        Me.Panel1.Controls.Add(Me.txttaxtot)
        Me.Panel1.Controls.Add(Me.txtdisctot)
        Me.Panel1.Controls.Add(Me.txtsgst)
        Me.Panel1.Controls.Add(Me.Label24)
        Me.Panel1.Controls.Add(Me.Label21)
        Me.Panel1.Controls.Add(Me.Label22)
        Me.Panel1.Controls.Add(Me.Label23)
        Me.Panel1.Location = New System.Drawing.Point(344, 413)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(941, 119)
        Me.Panel1.TabIndex = 37
        '
        'txttot
        '
        Me.txttot.AutoSize = True
        Me.txttot.Font = New System.Drawing.Font("Calisto MT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txttot.ForeColor = System.Drawing.Color.Black
        Me.txttot.Location = New System.Drawing.Point(821, 26)
        Me.txttot.Name = "txttot"
        Me.txttot.Size = New System.Drawing.Size(61, 24)
        Me.txttot.TabIndex = 177
        Me.txttot.Text = "00.00"
        '
        'lblcredit
        '
        Me.lblcredit.AutoSize = True
        Me.lblcredit.BackColor = System.Drawing.Color.Transparent
        Me.lblcredit.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcredit.ForeColor = System.Drawing.Color.Black
        Me.lblcredit.Location = New System.Drawing.Point(670, 52)
        Me.lblcredit.Name = "lblcredit"
        Me.lblcredit.Size = New System.Drawing.Size(97, 17)
        Me.lblcredit.TabIndex = 176
        Me.lblcredit.Text = "Credit Amount"
        Me.lblcredit.Visible = False
        '
        'txtgrndtot
        '
        Me.txtgrndtot.AutoSize = True
        Me.txtgrndtot.Font = New System.Drawing.Font("Calisto MT", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtgrndtot.ForeColor = System.Drawing.Color.Black
        Me.txtgrndtot.Location = New System.Drawing.Point(813, 78)
        Me.txtgrndtot.Name = "txtgrndtot"
        Me.txtgrndtot.Size = New System.Drawing.Size(81, 32)
        Me.txtgrndtot.TabIndex = 122
        Me.txtgrndtot.Text = "00.00"
        '
        'lblpaid
        '
        Me.lblpaid.AutoSize = True
        Me.lblpaid.BackColor = System.Drawing.Color.Transparent
        Me.lblpaid.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblpaid.ForeColor = System.Drawing.Color.Black
        Me.lblpaid.Location = New System.Drawing.Point(570, 52)
        Me.lblpaid.Name = "lblpaid"
        Me.lblpaid.Size = New System.Drawing.Size(86, 17)
        Me.lblpaid.TabIndex = 175
        Me.lblpaid.Text = "Paid Amount"
        Me.lblpaid.Visible = False
        '
        'txtcredit
        '
        Me.txtcredit.BackColor = System.Drawing.Color.White
        Me.txtcredit.Enabled = False
        Me.txtcredit.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcredit.ForeColor = System.Drawing.Color.Black
        Me.txtcredit.Location = New System.Drawing.Point(674, 70)
        Me.txtcredit.Name = "txtcredit"
        Me.txtcredit.Size = New System.Drawing.Size(85, 23)
        Me.txtcredit.TabIndex = 45
        Me.txtcredit.Text = "0"
        Me.txtcredit.Visible = False
        '
        'lblsgst
        '
        Me.lblsgst.AutoSize = True
        Me.lblsgst.BackColor = System.Drawing.Color.Transparent
        Me.lblsgst.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblsgst.ForeColor = System.Drawing.Color.Black
        Me.lblsgst.Location = New System.Drawing.Point(100, 7)
        Me.lblsgst.Name = "lblsgst"
        Me.lblsgst.Size = New System.Drawing.Size(42, 17)
        Me.lblsgst.TabIndex = 118
        Me.lblsgst.Text = "SGST"
        '
        'txtpaid
        '
        Me.txtpaid.BackColor = System.Drawing.Color.White
        Me.txtpaid.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtpaid.ForeColor = System.Drawing.Color.Black
        Me.txtpaid.Location = New System.Drawing.Point(570, 70)
        Me.txtpaid.Name = "txtpaid"
        Me.txtpaid.Size = New System.Drawing.Size(85, 23)
        Me.txtpaid.TabIndex = 44
        Me.txtpaid.Text = "0"
        Me.txtpaid.Visible = False
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.Black
        Me.Label29.Location = New System.Drawing.Point(298, 68)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(91, 17)
        Me.Label29.TabIndex = 121
        Me.Label29.Text = "Other Charges"
        '
        'cmbpay
        '
        Me.cmbpay.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.cmbpay.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbpay.Font = New System.Drawing.Font("Calisto MT", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbpay.ForeColor = System.Drawing.Color.Black
        Me.cmbpay.FormattingEnabled = True
        Me.cmbpay.Items.AddRange(New Object() {"--select--", "Cash", "Credit", "RTGS"})
        Me.cmbpay.Location = New System.Drawing.Point(570, 28)
        Me.cmbpay.Name = "cmbpay"
        Me.cmbpay.Size = New System.Drawing.Size(85, 21)
        Me.cmbpay.TabIndex = 43
        '
        'txtother
        '
        Me.txtother.BackColor = System.Drawing.Color.White
        Me.txtother.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtother.ForeColor = System.Drawing.Color.Black
        Me.txtother.Location = New System.Drawing.Point(431, 68)
        Me.txtother.Name = "txtother"
        Me.txtother.Size = New System.Drawing.Size(85, 23)
        Me.txtother.TabIndex = 42
        Me.txtother.Text = "0"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Black
        Me.Label25.Location = New System.Drawing.Point(567, 6)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(93, 17)
        Me.Label25.TabIndex = 172
        Me.Label25.Text = "Payment Mode"
        '
        'lbligst
        '
        Me.lbligst.AutoSize = True
        Me.lbligst.BackColor = System.Drawing.Color.Transparent
        Me.lbligst.Enabled = False
        Me.lbligst.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbligst.ForeColor = System.Drawing.Color.Black
        Me.lbligst.Location = New System.Drawing.Point(185, 7)
        Me.lbligst.Name = "lbligst"
        Me.lbligst.Size = New System.Drawing.Size(40, 17)
        Me.lbligst.TabIndex = 69
        Me.lbligst.Text = "IGST"
        '
        'txtcgst
        '
        Me.txtcgst.BackColor = System.Drawing.Color.White
        Me.txtcgst.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcgst.ForeColor = System.Drawing.Color.Black
        Me.txtcgst.Location = New System.Drawing.Point(20, 27)
        Me.txtcgst.Name = "txtcgst"
        Me.txtcgst.ReadOnly = True
        Me.txtcgst.Size = New System.Drawing.Size(74, 23)
        Me.txtcgst.TabIndex = 37
        Me.txtcgst.Text = "0"
        '
        'lblcgst
        '
        Me.lblcgst.AutoSize = True
        Me.lblcgst.BackColor = System.Drawing.Color.Transparent
        Me.lblcgst.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcgst.ForeColor = System.Drawing.Color.Black
        Me.lblcgst.Location = New System.Drawing.Point(21, 6)
        Me.lblcgst.Name = "lblcgst"
        Me.lblcgst.Size = New System.Drawing.Size(45, 17)
        Me.lblcgst.TabIndex = 117
        Me.lblcgst.Text = "CGST"
        '
        'txtigst
        '
        Me.txtigst.BackColor = System.Drawing.Color.White
        Me.txtigst.Enabled = False
        Me.txtigst.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtigst.ForeColor = System.Drawing.Color.Black
        Me.txtigst.Location = New System.Drawing.Point(185, 27)
        Me.txtigst.Name = "txtigst"
        Me.txtigst.ReadOnly = True
        Me.txtigst.Size = New System.Drawing.Size(77, 23)
        Me.txtigst.TabIndex = 39
        Me.txtigst.Text = "0"
        '
        'txttaxtot
        '
        Me.txttaxtot.BackColor = System.Drawing.Color.White
        Me.txttaxtot.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txttaxtot.ForeColor = System.Drawing.Color.Black
        Me.txttaxtot.Location = New System.Drawing.Point(298, 29)
        Me.txttaxtot.Name = "txttaxtot"
        Me.txttaxtot.ReadOnly = True
        Me.txttaxtot.Size = New System.Drawing.Size(91, 23)
        Me.txttaxtot.TabIndex = 40
        '
        'txtdisctot
        '
        Me.txtdisctot.BackColor = System.Drawing.Color.White
        Me.txtdisctot.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtdisctot.ForeColor = System.Drawing.Color.Black
        Me.txtdisctot.Location = New System.Drawing.Point(431, 29)
        Me.txtdisctot.Name = "txtdisctot"
        Me.txtdisctot.ReadOnly = True
        Me.txtdisctot.Size = New System.Drawing.Size(85, 23)
        Me.txtdisctot.TabIndex = 41
        '
        'txtsgst
        '
        Me.txtsgst.BackColor = System.Drawing.Color.White
        Me.txtsgst.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtsgst.ForeColor = System.Drawing.Color.Black
        Me.txtsgst.Location = New System.Drawing.Point(100, 27)
        Me.txtsgst.Name = "txtsgst"
        Me.txtsgst.ReadOnly = True
        Me.txtsgst.Size = New System.Drawing.Size(79, 23)
        Me.txtsgst.TabIndex = 38
        Me.txtsgst.Text = "0"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Font = New System.Drawing.Font("Calisto MT", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Black
        Me.Label24.Location = New System.Drawing.Point(802, 58)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(97, 20)
        Me.Label24.TabIndex = 77
        Me.Label24.Text = "Grand Total"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Black
        Me.Label21.Location = New System.Drawing.Point(295, 7)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(98, 17)
        Me.Label21.TabIndex = 71
        Me.Label21.Text = "Total Gst Value"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Black
        Me.Label22.Location = New System.Drawing.Point(428, 7)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(102, 17)
        Me.Label22.TabIndex = 73
        Me.Label22.Text = "Total Disc Value"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Black
        Me.Label23.Location = New System.Drawing.Point(802, 7)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(92, 17)
        Me.Label23.TabIndex = 75
        Me.Label23.Text = "Total Amount"
        '
        'cmbordid
        '
        Me.cmbordid.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbordid.BackColor = System.Drawing.Color.White
        Me.cmbordid.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbordid.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbordid.FormattingEnabled = True
        Me.cmbordid.Location = New System.Drawing.Point(556, 36)
        Me.cmbordid.Name = "cmbordid"
        Me.cmbordid.Size = New System.Drawing.Size(97, 23)
        Me.cmbordid.TabIndex = 1
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(482, 40)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(56, 17)
        Me.Label4.TabIndex = 168
        Me.Label4.Text = "Order Id"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(21, 6)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(71, 17)
        Me.Label17.TabIndex = 21
        Me.Label17.Text = "Item Name"
        '
        'dgvbill
        '
        Me.dgvbill.AllowUserToAddRows = False
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvbill.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle6
        Me.dgvbill.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgvbill.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopCenter
        DataGridViewCellStyle16.BackColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(110, Byte), Integer))
        DataGridViewCellStyle16.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle16.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle16.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle16.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle16.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvbill.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle16
        Me.dgvbill.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvbill.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SNO, Me.Item_Code, Me.ITEM_NAME, Me.QTY, Me.itemsize, Me.PRICE, Me.DISC, Me.GST, Me.GST_VALUE, Me.AMOUNT, Me.unit, Me.hsn, Me.profit, Me.sellprc, Me.sellprcb, Me.sellprcc, Me.item_exp, Me.cat, Me.qty_subunit, Me.discamt, Me.item_exp_chk, Me.rack, Me.item_size_chk, Me.item_serial_chk})
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvbill.DefaultCellStyle = DataGridViewCellStyle1
        Me.dgvbill.EnableHeadersVisualStyles = False
        Me.dgvbill.Location = New System.Drawing.Point(19, 4)
        Me.dgvbill.Name = "dgvbill"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.ButtonShadow
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvbill.RowHeadersDefaultCellStyle = DataGridViewCellStyle8
        Me.dgvbill.RowTemplate.DefaultCellStyle.ForeColor = System.Drawing.Color.Black
        Me.dgvbill.RowTemplate.DefaultCellStyle.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvbill.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvbill.Size = New System.Drawing.Size(898, 109)
        Me.dgvbill.TabIndex = 200
        '
        'SNO
        '
        Me.SNO.HeaderText = "Sl. No."
        Me.SNO.Name = "SNO"
        '
        'Item_Code
        '
        Me.Item_Code.HeaderText = "Item_Code"
        Me.Item_Code.Name = "Item_Code"
        Me.Item_Code.Visible = False
        '
        'ITEM_NAME
        '
        Me.ITEM_NAME.HeaderText = "Item Name"
        Me.ITEM_NAME.Name = "ITEM_NAME"
        Me.ITEM_NAME.ReadOnly = True
        '
        'QTY
        '
        Me.QTY.HeaderText = "Qty"
        Me.QTY.Name = "QTY"
        '
        'itemsize
        '
        Me.itemsize.HeaderText = "Item Size"
        Me.itemsize.Name = "itemsize"
        '
        'PRICE
        '
        Me.PRICE.HeaderText = "Price/Unit"
        Me.PRICE.Name = "PRICE"
        '
        'DISC
        '
        Me.DISC.HeaderText = "Disc(%)"
        Me.DISC.Name = "DISC"
        '
        'GST
        '
        Me.GST.HeaderText = "GST (%)"
        Me.GST.Name = "GST"
        '
        'GST_VALUE
        '
        Me.GST_VALUE.HeaderText = "GST Value"
        Me.GST_VALUE.Name = "GST_VALUE"
        '
        'AMOUNT
        '
        Me.AMOUNT.HeaderText = "Amount"
        Me.AMOUNT.Name = "AMOUNT"
        '
        'unit
        '
        Me.unit.HeaderText = "unit"
        Me.unit.Name = "unit"
        Me.unit.Visible = False
        '
        'hsn
        '
        Me.hsn.HeaderText = "hsn"
        Me.hsn.Name = "hsn"
        Me.hsn.Visible = False
        '
        'profit
        '
        Me.profit.HeaderText = "profit"
        Me.profit.Name = "profit"
        Me.profit.Visible = False
        '
        'sellprc
        '
        Me.sellprc.HeaderText = "sellprc"
        Me.sellprc.Name = "sellprc"
        Me.sellprc.Visible = False
        '
        'sellprcb
        '
        Me.sellprcb.HeaderText = "sellprcb"
        Me.sellprcb.Name = "sellprcb"
        Me.sellprcb.Visible = False
        '
        'sellprcc
        '
        Me.sellprcc.HeaderText = "sellprcc"
        Me.sellprcc.Name = "sellprcc"
        Me.sellprcc.Visible = False
        '
        'item_exp
        '
        Me.item_exp.HeaderText = "item_exp"
        Me.item_exp.Name = "item_exp"
        Me.item_exp.Visible = False
        '
        'cat
        '
        Me.cat.HeaderText = "cat"
        Me.cat.Name = "cat"
        Me.cat.Visible = False
        '
        'qty_subunit
        '
        Me.qty_subunit.HeaderText = "qty_subunit"
        Me.qty_subunit.Name = "qty_subunit"
        Me.qty_subunit.Visible = False
        '
        'discamt
        '
        Me.discamt.HeaderText = "disc"
        Me.discamt.Name = "discamt"
        Me.discamt.Visible = False
        '
        'item_exp_chk
        '
        Me.item_exp_chk.HeaderText = "chose_exp"
        Me.item_exp_chk.Name = "item_exp_chk"
        Me.item_exp_chk.Visible = False
        '
        'rack
        '
        Me.rack.HeaderText = "rack"
        Me.rack.Name = "rack"
        Me.rack.Visible = False
        '
        'item_size_chk
        '
        Me.item_size_chk.HeaderText = "Choose_size"
        Me.item_size_chk.Name = "item_size_chk"
        Me.item_size_chk.Visible = False
        '
        'item_serial_chk
        '
        Me.item_serial_chk.HeaderText = "choose_ser"
        Me.item_serial_chk.Name = "item_serial_chk"
        Me.item_serial_chk.Visible = False
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Calisto MT", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Black
        Me.Label20.Location = New System.Drawing.Point(658, 12)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(90, 32)
        Me.Label20.TabIndex = 18
        Me.Label20.Text = "Total:"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Black
        Me.Label19.Location = New System.Drawing.Point(505, 55)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(57, 17)
        Me.Label19.TabIndex = 16
        Me.Label19.Text = "Disc (%)"
        '
        'txtdisc
        '
        Me.txtdisc.BackColor = System.Drawing.Color.White
        Me.txtdisc.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtdisc.ForeColor = System.Drawing.Color.Black
        Me.txtdisc.Location = New System.Drawing.Point(508, 76)
        Me.txtdisc.Name = "txtdisc"
        Me.txtdisc.Size = New System.Drawing.Size(116, 23)
        Me.txtdisc.TabIndex = 20
        Me.txtdisc.Text = "0"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(353, 57)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(99, 17)
        Me.Label16.TabIndex = 14
        Me.Label16.Text = "Cost Price/Unit"
        '
        'txtprc
        '
        Me.txtprc.BackColor = System.Drawing.Color.White
        Me.txtprc.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtprc.ForeColor = System.Drawing.Color.Black
        Me.txtprc.Location = New System.Drawing.Point(356, 76)
        Me.txtprc.Name = "txtprc"
        Me.txtprc.Size = New System.Drawing.Size(128, 23)
        Me.txtprc.TabIndex = 19
        Me.txtprc.Text = "0"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(178, 57)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(61, 17)
        Me.Label15.TabIndex = 12
        Me.Label15.Text = "Quantity"
        '
        'Label8
        '
        Me.Label8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(882, 40)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(54, 17)
        Me.Label8.TabIndex = 154
        Me.Label8.Text = "Bill No."
        '
        'Label7
        '
        Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(684, 38)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(65, 17)
        Me.Label7.TabIndex = 152
        Me.Label7.Text = "Bill From"
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.White
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.Label53)
        Me.Panel3.Controls.Add(Me.Label41)
        Me.Panel3.Controls.Add(Me.Label40)
        Me.Panel3.Controls.Add(Me.Label39)
        Me.Panel3.Controls.Add(Me.Label36)
        Me.Panel3.Controls.Add(Me.txtsupadr)
        Me.Panel3.Controls.Add(Me.cmbstate)
        Me.Panel3.Controls.Add(Me.txtsupname)
        Me.Panel3.Controls.Add(Me.Label12)
        Me.Panel3.Controls.Add(Me.Label1)
        Me.Panel3.Controls.Add(Me.txtgstin)
        Me.Panel3.Controls.Add(Me.txtstatcode)
        Me.Panel3.Controls.Add(Me.Label2)
        Me.Panel3.Controls.Add(Me.Label3)
        Me.Panel3.Controls.Add(Me.Label13)
        Me.Panel3.Controls.Add(Me.Label11)
        Me.Panel3.Controls.Add(Me.txtsupcode)
        Me.Panel3.Location = New System.Drawing.Point(25, 67)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(310, 465)
        Me.Panel3.TabIndex = 5
        '
        'Label53
        '
        Me.Label53.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label53.AutoSize = True
        Me.Label53.BackColor = System.Drawing.Color.Transparent
        Me.Label53.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.ForeColor = System.Drawing.Color.Red
        Me.Label53.Location = New System.Drawing.Point(9, 263)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(11, 15)
        Me.Label53.TabIndex = 228
        Me.Label53.Text = "*"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.BackColor = System.Drawing.Color.Transparent
        Me.Label41.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.Red
        Me.Label41.Location = New System.Drawing.Point(9, 329)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(11, 15)
        Me.Label41.TabIndex = 200
        Me.Label41.Text = "*"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.BackColor = System.Drawing.Color.Transparent
        Me.Label40.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.Red
        Me.Label40.Location = New System.Drawing.Point(9, 132)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(11, 15)
        Me.Label40.TabIndex = 200
        Me.Label40.Text = "*"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.BackColor = System.Drawing.Color.Transparent
        Me.Label39.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.Red
        Me.Label39.Location = New System.Drawing.Point(9, 72)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(11, 15)
        Me.Label39.TabIndex = 210
        Me.Label39.Text = "*"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.BackColor = System.Drawing.Color.Transparent
        Me.Label36.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.Red
        Me.Label36.Location = New System.Drawing.Point(9, 8)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(11, 15)
        Me.Label36.TabIndex = 210
        Me.Label36.Text = "*"
        '
        'txtsupadr
        '
        Me.txtsupadr.BackColor = System.Drawing.Color.White
        Me.txtsupadr.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtsupadr.ForeColor = System.Drawing.Color.Black
        Me.txtsupadr.Location = New System.Drawing.Point(23, 353)
        Me.txtsupadr.Multiline = True
        Me.txtsupadr.Name = "txtsupadr"
        Me.txtsupadr.Size = New System.Drawing.Size(262, 89)
        Me.txtsupadr.TabIndex = 10
        '
        'cmbstate
        '
        Me.cmbstate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbstate.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbstate.ForeColor = System.Drawing.Color.FromArgb(CType(CType(86, Byte), Integer), CType(CType(86, Byte), Integer), CType(CType(86, Byte), Integer))
        Me.cmbstate.FormattingEnabled = True
        Me.cmbstate.Items.AddRange(New Object() {"                               -- Select--", "Andaman and Nicobar Islands", "Andhra Pradesh", "Arunachal Pradesh", "Assam", "Bihar", "Chandigarh", "Chhattisgarh", "Delhi", "Goa", "Gujarat", "Haryana", "Himachal Pradesh", "Jammu and Kashmir", "Jharkhand", "Karnataka", "Kerala", "Lakshadweep", "Madhya Pradesh", "Maharashtra", "Manipur", "Meghalaya", "Mizoram", "Nagaland", "Odisha", "Puducherry", "Punjab", "Rajasthan", "Sikkim", "Tamil Nadu", "Telangana", "Tripura", "Uttar Pradesh", "Uttarakhand", "West Bengal"})
        Me.cmbstate.Location = New System.Drawing.Point(22, 156)
        Me.cmbstate.Name = "cmbstate"
        Me.cmbstate.Size = New System.Drawing.Size(263, 23)
        Me.cmbstate.TabIndex = 7
        '
        'txtsupname
        '
        Me.txtsupname.BackColor = System.Drawing.Color.White
        Me.txtsupname.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtsupname.ForeColor = System.Drawing.Color.Black
        Me.txtsupname.Location = New System.Drawing.Point(22, 34)
        Me.txtsupname.Name = "txtsupname"
        Me.txtsupname.Size = New System.Drawing.Size(263, 23)
        Me.txtsupname.TabIndex = 5
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(19, 8)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(93, 17)
        Me.Label12.TabIndex = 45
        Me.Label12.Text = "Supplier Name"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(20, 263)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(74, 17)
        Me.Label1.TabIndex = 43
        Me.Label1.Text = "GSTIN No."
        '
        'txtgstin
        '
        Me.txtgstin.BackColor = System.Drawing.Color.White
        Me.txtgstin.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtgstin.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtgstin.ForeColor = System.Drawing.Color.Black
        Me.txtgstin.Location = New System.Drawing.Point(23, 288)
        Me.txtgstin.MaxLength = 15
        Me.txtgstin.Name = "txtgstin"
        Me.txtgstin.Size = New System.Drawing.Size(262, 23)
        Me.txtgstin.TabIndex = 9
        '
        'txtstatcode
        '
        Me.txtstatcode.BackColor = System.Drawing.Color.White
        Me.txtstatcode.Enabled = False
        Me.txtstatcode.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtstatcode.ForeColor = System.Drawing.Color.Black
        Me.txtstatcode.Location = New System.Drawing.Point(23, 220)
        Me.txtstatcode.Name = "txtstatcode"
        Me.txtstatcode.Size = New System.Drawing.Size(262, 23)
        Me.txtstatcode.TabIndex = 8
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(20, 196)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(68, 17)
        Me.Label2.TabIndex = 42
        Me.Label2.Text = "State Code"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(19, 132)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(36, 17)
        Me.Label3.TabIndex = 41
        Me.Label3.Text = "State"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(20, 328)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(104, 17)
        Me.Label13.TabIndex = 8
        Me.Label13.Text = "Supplier Address"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(19, 72)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(89, 17)
        Me.Label11.TabIndex = 6
        Me.Label11.Text = "Supplier Code"
        '
        'txtsupcode
        '
        Me.txtsupcode.BackColor = System.Drawing.Color.White
        Me.txtsupcode.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtsupcode.ForeColor = System.Drawing.Color.Black
        Me.txtsupcode.Location = New System.Drawing.Point(22, 97)
        Me.txtsupcode.Name = "txtsupcode"
        Me.txtsupcode.ReadOnly = True
        Me.txtsupcode.Size = New System.Drawing.Size(263, 23)
        Me.txtsupcode.TabIndex = 6
        '
        'txtqty
        '
        Me.txtqty.BackColor = System.Drawing.Color.White
        Me.txtqty.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtqty.ForeColor = System.Drawing.Color.Black
        Me.txtqty.Location = New System.Drawing.Point(181, 76)
        Me.txtqty.Name = "txtqty"
        Me.txtqty.Size = New System.Drawing.Size(154, 23)
        Me.txtqty.TabIndex = 18
        Me.txtqty.Text = "1"
        '
        'cmbdel
        '
        Me.cmbdel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbdel.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.cmbdel.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbdel.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbdel.FormattingEnabled = True
        Me.cmbdel.Items.AddRange(New Object() {"Home", "Away"})
        Me.cmbdel.Location = New System.Drawing.Point(946, 36)
        Me.cmbdel.Name = "cmbdel"
        Me.cmbdel.Size = New System.Drawing.Size(116, 23)
        Me.cmbdel.TabIndex = 166
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'cmb_billno
        '
        Me.cmb_billno.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmb_billno.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_billno.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb_billno.FormattingEnabled = True
        Me.cmb_billno.Items.AddRange(New Object() {"Home", "Away"})
        Me.cmb_billno.Location = New System.Drawing.Point(946, 36)
        Me.cmb_billno.Name = "cmb_billno"
        Me.cmb_billno.Size = New System.Drawing.Size(116, 24)
        Me.cmb_billno.TabIndex = 165
        '
        'cmb_billfrm
        '
        Me.cmb_billfrm.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmb_billfrm.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.cmb_billfrm.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_billfrm.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb_billfrm.FormattingEnabled = True
        Me.cmb_billfrm.Items.AddRange(New Object() {"Home", "Away"})
        Me.cmb_billfrm.Location = New System.Drawing.Point(757, 36)
        Me.cmb_billfrm.Name = "cmb_billfrm"
        Me.cmb_billfrm.Size = New System.Drawing.Size(97, 23)
        Me.cmb_billfrm.TabIndex = 2
        '
        'Panel4
        '
        Me.Panel4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel4.BackColor = System.Drawing.Color.White
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.pnl_bar)
        Me.Panel4.Controls.Add(Me.Uc_customerGroupAdd1)
        Me.Panel4.Controls.Add(Me.Label51)
        Me.Panel4.Controls.Add(Me.Label50)
        Me.Panel4.Controls.Add(Me.Label49)
        Me.Panel4.Controls.Add(Me.Label48)
        Me.Panel4.Controls.Add(Me.Label47)
        Me.Panel4.Controls.Add(Me.Label46)
        Me.Panel4.Controls.Add(Me.Label45)
        Me.Panel4.Controls.Add(Me.Panel7)
        Me.Panel4.Controls.Add(Me.Label37)
        Me.Panel4.Controls.Add(Me.Panel6)
        Me.Panel4.Controls.Add(Me.Button1)
        Me.Panel4.Controls.Add(Me.lbl_mandatory)
        Me.Panel4.Controls.Add(Me.Panel5)
        Me.Panel4.Controls.Add(Me.Panel2)
        Me.Panel4.Controls.Add(Me.pb_barcode)
        Me.Panel4.Controls.Add(Me.Label35)
        Me.Panel4.Controls.Add(Me.txt_rack)
        Me.Panel4.Controls.Add(Me.Label32)
        Me.Panel4.Controls.Add(Me.Label31)
        Me.Panel4.Controls.Add(Me.btnminus)
        Me.Panel4.Controls.Add(Me.btnadd)
        Me.Panel4.Controls.Add(Me.cmbgst)
        Me.Panel4.Controls.Add(Me.cmbunit)
        Me.Panel4.Controls.Add(Me.Label5)
        Me.Panel4.Controls.Add(Me.txtsize)
        Me.Panel4.Controls.Add(Me.Label30)
        Me.Panel4.Controls.Add(Me.Label26)
        Me.Panel4.Controls.Add(Me.txtselprc)
        Me.Panel4.Controls.Add(Me.Label27)
        Me.Panel4.Controls.Add(Me.txtprofit)
        Me.Panel4.Controls.Add(Me.cmb_category)
        Me.Panel4.Controls.Add(Me.Label14)
        Me.Panel4.Controls.Add(Me.Label10)
        Me.Panel4.Controls.Add(Me.txtbHSN)
        Me.Panel4.Controls.Add(Me.Label6)
        Me.Panel4.Controls.Add(Me.txtprice)
        Me.Panel4.Controls.Add(Me.txtitemname)
        Me.Panel4.Controls.Add(Me.txtitemcode)
        Me.Panel4.Controls.Add(Me.Label18)
        Me.Panel4.Controls.Add(Me.Label17)
        Me.Panel4.Controls.Add(Me.Label20)
        Me.Panel4.Controls.Add(Me.Label19)
        Me.Panel4.Controls.Add(Me.txtdisc)
        Me.Panel4.Controls.Add(Me.Label16)
        Me.Panel4.Controls.Add(Me.txtprc)
        Me.Panel4.Controls.Add(Me.Label15)
        Me.Panel4.Controls.Add(Me.txtqty)
        Me.Panel4.Controls.Add(Me.dtpitem_exp)
        Me.Panel4.Font = New System.Drawing.Font("Calisto MT", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel4.Location = New System.Drawing.Point(343, 67)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(941, 342)
        Me.Panel4.TabIndex = 12
        '
        'pnl_bar
        '
        Me.pnl_bar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnl_bar.Controls.Add(Me.ComboBox1)
        Me.pnl_bar.Controls.Add(Me.Label34)
        Me.pnl_bar.Controls.Add(Me.btn_cls)
        Me.pnl_bar.Controls.Add(Me.btn_prt)
        Me.pnl_bar.Controls.Add(Me.Label33)
        Me.pnl_bar.Controls.Add(Me.TextBox1)
        Me.pnl_bar.Location = New System.Drawing.Point(332, 119)
        Me.pnl_bar.Name = "pnl_bar"
        Me.pnl_bar.Size = New System.Drawing.Size(423, 66)
        Me.pnl_bar.TabIndex = 226
        Me.pnl_bar.Visible = False
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.Font = New System.Drawing.Font("Calisto MT", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(10, 28)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(119, 21)
        Me.ComboBox1.TabIndex = 209
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Calisto MT", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(7, 6)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(63, 15)
        Me.Label34.TabIndex = 208
        Me.Label34.Text = "Set Printer"
        '
        'btn_cls
        '
        Me.btn_cls.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_cls.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(73, Byte), Integer))
        Me.btn_cls.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_cls.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_cls.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_cls.Font = New System.Drawing.Font("Sitka Text", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_cls.ForeColor = System.Drawing.Color.White
        Me.btn_cls.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_cls.Location = New System.Drawing.Point(337, 18)
        Me.btn_cls.Name = "btn_cls"
        Me.btn_cls.Size = New System.Drawing.Size(65, 28)
        Me.btn_cls.TabIndex = 207
        Me.btn_cls.Text = "CLOSE"
        Me.btn_cls.UseVisualStyleBackColor = False
        '
        'btn_prt
        '
        Me.btn_prt.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_prt.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.btn_prt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_prt.FlatAppearance.BorderColor = System.Drawing.Color.Coral
        Me.btn_prt.FlatAppearance.BorderSize = 0
        Me.btn_prt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_prt.Font = New System.Drawing.Font("Sitka Text", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_prt.ForeColor = System.Drawing.Color.White
        Me.btn_prt.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_prt.Location = New System.Drawing.Point(266, 20)
        Me.btn_prt.Name = "btn_prt"
        Me.btn_prt.Size = New System.Drawing.Size(65, 26)
        Me.btn_prt.TabIndex = 207
        Me.btn_prt.Text = "PRINT"
        Me.ToolTip1.SetToolTip(Me.btn_prt, "Click to print barcode")
        Me.btn_prt.UseVisualStyleBackColor = False
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Calisto MT", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.Black
        Me.Label33.Location = New System.Drawing.Point(159, 6)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(28, 15)
        Me.Label33.TabIndex = 207
        Me.Label33.Text = "Qty"
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.White
        Me.TextBox1.Font = New System.Drawing.Font("Calisto MT", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.ForeColor = System.Drawing.Color.Black
        Me.TextBox1.Location = New System.Drawing.Point(160, 25)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(52, 20)
        Me.TextBox1.TabIndex = 208
        Me.TextBox1.Text = "1"
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Uc_customerGroupAdd1
        '
        Me.Uc_customerGroupAdd1.BackColor = System.Drawing.Color.FloralWhite
        Me.Uc_customerGroupAdd1.Location = New System.Drawing.Point(135, 17)
        Me.Uc_customerGroupAdd1.Margin = New System.Windows.Forms.Padding(2)
        Me.Uc_customerGroupAdd1.Name = "Uc_customerGroupAdd1"
        Me.Uc_customerGroupAdd1.Size = New System.Drawing.Size(328, 177)
        Me.Uc_customerGroupAdd1.TabIndex = 227
        '
        'Label51
        '
        Me.Label51.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label51.AutoSize = True
        Me.Label51.BackColor = System.Drawing.Color.Transparent
        Me.Label51.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.ForeColor = System.Drawing.Color.Red
        Me.Label51.Location = New System.Drawing.Point(497, 111)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(11, 15)
        Me.Label51.TabIndex = 224
        Me.Label51.Text = "*"
        '
        'Label50
        '
        Me.Label50.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label50.AutoSize = True
        Me.Label50.BackColor = System.Drawing.Color.Transparent
        Me.Label50.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.ForeColor = System.Drawing.Color.Red
        Me.Label50.Location = New System.Drawing.Point(11, 108)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(11, 15)
        Me.Label50.TabIndex = 223
        Me.Label50.Text = "*"
        '
        'Label49
        '
        Me.Label49.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label49.AutoSize = True
        Me.Label49.BackColor = System.Drawing.Color.Transparent
        Me.Label49.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.ForeColor = System.Drawing.Color.Red
        Me.Label49.Location = New System.Drawing.Point(345, 57)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(11, 15)
        Me.Label49.TabIndex = 222
        Me.Label49.Text = "*"
        '
        'Label48
        '
        Me.Label48.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label48.AutoSize = True
        Me.Label48.BackColor = System.Drawing.Color.Transparent
        Me.Label48.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.ForeColor = System.Drawing.Color.Red
        Me.Label48.Location = New System.Drawing.Point(169, 59)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(11, 15)
        Me.Label48.TabIndex = 221
        Me.Label48.Text = "*"
        '
        'Label47
        '
        Me.Label47.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label47.AutoSize = True
        Me.Label47.BackColor = System.Drawing.Color.Transparent
        Me.Label47.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.ForeColor = System.Drawing.Color.Red
        Me.Label47.Location = New System.Drawing.Point(497, 6)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(11, 15)
        Me.Label47.TabIndex = 220
        Me.Label47.Text = "*"
        '
        'Label46
        '
        Me.Label46.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label46.AutoSize = True
        Me.Label46.BackColor = System.Drawing.Color.Transparent
        Me.Label46.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.ForeColor = System.Drawing.Color.Red
        Me.Label46.Location = New System.Drawing.Point(169, 7)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(11, 15)
        Me.Label46.TabIndex = 213
        Me.Label46.Text = "*"
        '
        'Label45
        '
        Me.Label45.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label45.AutoSize = True
        Me.Label45.BackColor = System.Drawing.Color.Transparent
        Me.Label45.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.Red
        Me.Label45.Location = New System.Drawing.Point(11, 6)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(11, 15)
        Me.Label45.TabIndex = 219
        Me.Label45.Text = "*"
        '
        'Panel7
        '
        Me.Panel7.Controls.Add(Me.dgvbill)
        Me.Panel7.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel7.Location = New System.Drawing.Point(2, 203)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(926, 118)
        Me.Panel7.TabIndex = 218
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.Black
        Me.Label37.Location = New System.Drawing.Point(353, 158)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(76, 17)
        Me.Label37.TabIndex = 217
        Me.Label37.Text = "Expiry Date"
        '
        'Panel6
        '
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6.Controls.Add(Me.rdb_yes)
        Me.Panel6.Controls.Add(Me.rdb_no)
        Me.Panel6.Location = New System.Drawing.Point(181, 178)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(154, 24)
        Me.Panel6.TabIndex = 28
        '
        'rdb_yes
        '
        Me.rdb_yes.AutoSize = True
        Me.rdb_yes.Font = New System.Drawing.Font("Calisto MT", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdb_yes.Location = New System.Drawing.Point(16, 5)
        Me.rdb_yes.Name = "rdb_yes"
        Me.rdb_yes.Size = New System.Drawing.Size(44, 15)
        Me.rdb_yes.TabIndex = 30
        Me.rdb_yes.TabStop = True
        Me.rdb_yes.Text = "YES"
        Me.rdb_yes.UseVisualStyleBackColor = True
        '
        'rdb_no
        '
        Me.rdb_no.AutoSize = True
        Me.rdb_no.Font = New System.Drawing.Font("Calisto MT", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdb_no.Location = New System.Drawing.Point(82, 5)
        Me.rdb_no.Name = "rdb_no"
        Me.rdb_no.Size = New System.Drawing.Size(39, 15)
        Me.rdb_no.TabIndex = 31
        Me.rdb_no.TabStop = True
        Me.rdb_no.Text = "NO"
        Me.rdb_no.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.Coral
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Sitka Text", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.Location = New System.Drawing.Point(826, 77)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(78, 29)
        Me.Button1.TabIndex = 215
        Me.Button1.Text = "PRINT"
        Me.ToolTip1.SetToolTip(Me.Button1, "Click here to set quantity for printing barcode")
        Me.Button1.UseVisualStyleBackColor = False
        '
        'lbl_mandatory
        '
        Me.lbl_mandatory.AutoSize = True
        Me.lbl_mandatory.Font = New System.Drawing.Font("Calisto MT", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_mandatory.ForeColor = System.Drawing.Color.Red
        Me.lbl_mandatory.Location = New System.Drawing.Point(18, 322)
        Me.lbl_mandatory.Name = "lbl_mandatory"
        Me.lbl_mandatory.Size = New System.Drawing.Size(301, 15)
        Me.lbl_mandatory.TabIndex = 214
        Me.lbl_mandatory.Text = "*Double click on row to add more information in items" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.lbl_mandatory.Visible = False
        '
        'Panel5
        '
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Controls.Add(Me.rdb_serial_n)
        Me.Panel5.Controls.Add(Me.rdb_serial_y)
        Me.Panel5.Location = New System.Drawing.Point(512, 179)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(114, 22)
        Me.Panel5.TabIndex = 33
        '
        'rdb_serial_n
        '
        Me.rdb_serial_n.AutoSize = True
        Me.rdb_serial_n.Font = New System.Drawing.Font("Calisto MT", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdb_serial_n.Location = New System.Drawing.Point(60, 3)
        Me.rdb_serial_n.Name = "rdb_serial_n"
        Me.rdb_serial_n.Size = New System.Drawing.Size(39, 15)
        Me.rdb_serial_n.TabIndex = 29
        Me.rdb_serial_n.TabStop = True
        Me.rdb_serial_n.Text = "NO"
        Me.rdb_serial_n.UseVisualStyleBackColor = True
        '
        'rdb_serial_y
        '
        Me.rdb_serial_y.AutoSize = True
        Me.rdb_serial_y.Font = New System.Drawing.Font("Calisto MT", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdb_serial_y.Location = New System.Drawing.Point(4, 3)
        Me.rdb_serial_y.Name = "rdb_serial_y"
        Me.rdb_serial_y.Size = New System.Drawing.Size(44, 15)
        Me.rdb_serial_y.TabIndex = 28
        Me.rdb_serial_y.TabStop = True
        Me.rdb_serial_y.Text = "YES"
        Me.rdb_serial_y.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.rdb_size_y)
        Me.Panel2.Controls.Add(Me.rdb_size_n)
        Me.Panel2.Location = New System.Drawing.Point(25, 177)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(91, 25)
        Me.Panel2.TabIndex = 25
        '
        'rdb_size_y
        '
        Me.rdb_size_y.AutoSize = True
        Me.rdb_size_y.Font = New System.Drawing.Font("Calisto MT", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdb_size_y.Location = New System.Drawing.Point(4, 4)
        Me.rdb_size_y.Name = "rdb_size_y"
        Me.rdb_size_y.Size = New System.Drawing.Size(44, 15)
        Me.rdb_size_y.TabIndex = 25
        Me.rdb_size_y.TabStop = True
        Me.rdb_size_y.Text = "YES"
        Me.rdb_size_y.UseVisualStyleBackColor = True
        '
        'rdb_size_n
        '
        Me.rdb_size_n.AutoSize = True
        Me.rdb_size_n.Font = New System.Drawing.Font("Calisto MT", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdb_size_n.Location = New System.Drawing.Point(51, 4)
        Me.rdb_size_n.Name = "rdb_size_n"
        Me.rdb_size_n.Size = New System.Drawing.Size(39, 15)
        Me.rdb_size_n.TabIndex = 26
        Me.rdb_size_n.TabStop = True
        Me.rdb_size_n.Text = "NO"
        Me.rdb_size_n.UseVisualStyleBackColor = True
        '
        'pb_barcode
        '
        Me.pb_barcode.Image = CType(resources.GetObject("pb_barcode.Image"), System.Drawing.Image)
        Me.pb_barcode.Location = New System.Drawing.Point(662, 62)
        Me.pb_barcode.Name = "pb_barcode"
        Me.pb_barcode.Size = New System.Drawing.Size(153, 62)
        Me.pb_barcode.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pb_barcode.TabIndex = 212
        Me.pb_barcode.TabStop = False
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.Black
        Me.Label35.Location = New System.Drawing.Point(507, 158)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(63, 17)
        Me.Label35.TabIndex = 211
        Me.Label35.Text = "Serial No."
        '
        'txt_rack
        '
        Me.txt_rack.BackColor = System.Drawing.Color.White
        Me.txt_rack.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_rack.ForeColor = System.Drawing.Color.Black
        Me.txt_rack.Location = New System.Drawing.Point(356, 127)
        Me.txt_rack.Name = "txt_rack"
        Me.txt_rack.Size = New System.Drawing.Size(128, 23)
        Me.txt_rack.TabIndex = 23
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.Black
        Me.Label32.Location = New System.Drawing.Point(353, 109)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(60, 17)
        Me.Label32.TabIndex = 206
        Me.Label32.Text = "Rack No."
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.Black
        Me.Label31.Location = New System.Drawing.Point(178, 158)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(93, 17)
        Me.Label31.TabIndex = 202
        Me.Label31.Text = "Expirable Item"
        '
        'btnminus
        '
        Me.btnminus.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnminus.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(73, Byte), Integer))
        Me.btnminus.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnminus.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnminus.FlatAppearance.BorderSize = 0
        Me.btnminus.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnminus.Font = New System.Drawing.Font("Sitka Text", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnminus.ForeColor = System.Drawing.Color.White
        Me.btnminus.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnminus.Location = New System.Drawing.Point(841, 172)
        Me.btnminus.Name = "btnminus"
        Me.btnminus.Size = New System.Drawing.Size(78, 29)
        Me.btnminus.TabIndex = 36
        Me.btnminus.Text = "REMOVE"
        Me.btnminus.UseVisualStyleBackColor = False
        '
        'btnadd
        '
        Me.btnadd.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnadd.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.btnadd.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnadd.FlatAppearance.BorderColor = System.Drawing.Color.Coral
        Me.btnadd.FlatAppearance.BorderSize = 0
        Me.btnadd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnadd.Font = New System.Drawing.Font("Sitka Text", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnadd.ForeColor = System.Drawing.Color.White
        Me.btnadd.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnadd.Location = New System.Drawing.Point(759, 172)
        Me.btnadd.Name = "btnadd"
        Me.btnadd.Size = New System.Drawing.Size(78, 29)
        Me.btnadd.TabIndex = 35
        Me.btnadd.Text = "ADD"
        Me.btnadd.UseVisualStyleBackColor = False
        '
        'cmbgst
        '
        Me.cmbgst.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.cmbgst.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbgst.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbgst.ForeColor = System.Drawing.Color.Black
        Me.cmbgst.FormattingEnabled = True
        Me.cmbgst.Location = New System.Drawing.Point(508, 127)
        Me.cmbgst.Name = "cmbgst"
        Me.cmbgst.Size = New System.Drawing.Size(118, 23)
        Me.cmbgst.TabIndex = 24
        '
        'cmbunit
        '
        Me.cmbunit.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.cmbunit.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbunit.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbunit.ForeColor = System.Drawing.Color.Black
        Me.cmbunit.FormattingEnabled = True
        Me.cmbunit.Items.AddRange(New Object() {"------select----------", "soap", "oil", "shampoo", "grocery", "biscuit", "chocolate", "fastfood", "colddrinks", "cream"})
        Me.cmbunit.Location = New System.Drawing.Point(508, 25)
        Me.cmbunit.Name = "cmbunit"
        Me.cmbunit.Size = New System.Drawing.Size(116, 23)
        Me.cmbunit.TabIndex = 16
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(505, 109)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(56, 17)
        Me.Label5.TabIndex = 189
        Me.Label5.Text = "GST(%)"
        '
        'txtsize
        '
        Me.txtsize.BackColor = System.Drawing.Color.White
        Me.txtsize.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtsize.ForeColor = System.Drawing.Color.Black
        Me.txtsize.Location = New System.Drawing.Point(121, 178)
        Me.txtsize.Name = "txtsize"
        Me.txtsize.Size = New System.Drawing.Size(38, 23)
        Me.txtsize.TabIndex = 27
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.Black
        Me.Label30.Location = New System.Drawing.Point(21, 158)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(30, 17)
        Me.Label30.TabIndex = 186
        Me.Label30.Text = "Size"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.Black
        Me.Label26.Location = New System.Drawing.Point(21, 109)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(92, 17)
        Me.Label26.TabIndex = 180
        Me.Label26.Text = "Sell Price/Unit"
        '
        'txtselprc
        '
        Me.txtselprc.BackColor = System.Drawing.Color.White
        Me.txtselprc.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtselprc.ForeColor = System.Drawing.Color.Black
        Me.txtselprc.Location = New System.Drawing.Point(21, 127)
        Me.txtselprc.Name = "txtselprc"
        Me.txtselprc.Size = New System.Drawing.Size(138, 23)
        Me.txtselprc.TabIndex = 21
        Me.txtselprc.Text = "0"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.Black
        Me.Label27.Location = New System.Drawing.Point(181, 108)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(42, 17)
        Me.Label27.TabIndex = 179
        Me.Label27.Text = "Profit"
        '
        'txtprofit
        '
        Me.txtprofit.BackColor = System.Drawing.Color.White
        Me.txtprofit.Enabled = False
        Me.txtprofit.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtprofit.ForeColor = System.Drawing.Color.Black
        Me.txtprofit.Location = New System.Drawing.Point(181, 127)
        Me.txtprofit.Name = "txtprofit"
        Me.txtprofit.Size = New System.Drawing.Size(154, 23)
        Me.txtprofit.TabIndex = 22
        Me.txtprofit.Text = "0"
        '
        'cmb_category
        '
        Me.cmb_category.BackColor = System.Drawing.Color.White
        Me.cmb_category.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_category.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb_category.ForeColor = System.Drawing.Color.Black
        Me.cmb_category.FormattingEnabled = True
        Me.cmb_category.Items.AddRange(New Object() {"------select----------", "soap", "oil", "shampoo", "grocery", "biscuit", "chocolate", "fastfood", "colddrinks", "cream"})
        Me.cmb_category.Location = New System.Drawing.Point(356, 26)
        Me.cmb_category.Name = "cmb_category"
        Me.cmb_category.Size = New System.Drawing.Size(128, 23)
        Me.cmb_category.TabIndex = 15
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(353, 6)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(59, 17)
        Me.Label14.TabIndex = 176
        Me.Label14.Text = "Category"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(21, 55)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(68, 17)
        Me.Label10.TabIndex = 174
        Me.Label10.Text = "HSN Code"
        '
        'txtbHSN
        '
        Me.txtbHSN.BackColor = System.Drawing.Color.White
        Me.txtbHSN.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtbHSN.ForeColor = System.Drawing.Color.Black
        Me.txtbHSN.Location = New System.Drawing.Point(21, 75)
        Me.txtbHSN.Name = "txtbHSN"
        Me.txtbHSN.Size = New System.Drawing.Size(138, 23)
        Me.txtbHSN.TabIndex = 17
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(507, 5)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(35, 17)
        Me.Label6.TabIndex = 171
        Me.Label6.Text = "Unit"
        '
        'txtitemcode
        '
        Me.txtitemcode.BackColor = System.Drawing.Color.White
        Me.txtitemcode.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtitemcode.ForeColor = System.Drawing.Color.Black
        Me.txtitemcode.Location = New System.Drawing.Point(181, 26)
        Me.txtitemcode.Name = "txtitemcode"
        Me.txtitemcode.Size = New System.Drawing.Size(154, 23)
        Me.txtitemcode.TabIndex = 14
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.Location = New System.Drawing.Point(178, 7)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(67, 17)
        Me.Label18.TabIndex = 6
        Me.Label18.Text = "Item Code"
        '
        'dtpitem_exp
        '
        Me.dtpitem_exp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpitem_exp.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpitem_exp.Location = New System.Drawing.Point(356, 179)
        Me.dtpitem_exp.Name = "dtpitem_exp"
        Me.dtpitem_exp.Size = New System.Drawing.Size(128, 22)
        Me.dtpitem_exp.TabIndex = 32
        '
        'txtbillno
        '
        Me.txtbillno.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtbillno.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtbillno.Location = New System.Drawing.Point(946, 37)
        Me.txtbillno.Name = "txtbillno"
        Me.txtbillno.Size = New System.Drawing.Size(116, 22)
        Me.txtbillno.TabIndex = 3
        Me.txtbillno.Text = "1"
        '
        'linkForPrice
        '
        Me.linkForPrice.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.linkForPrice.AutoSize = True
        Me.linkForPrice.Cursor = System.Windows.Forms.Cursors.Hand
        Me.linkForPrice.Font = New System.Drawing.Font("Rockwell", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.linkForPrice.ForeColor = System.Drawing.Color.Blue
        Me.linkForPrice.Location = New System.Drawing.Point(1094, 9)
        Me.linkForPrice.Name = "linkForPrice"
        Me.linkForPrice.Size = New System.Drawing.Size(216, 15)
        Me.linkForPrice.TabIndex = 177
        Me.linkForPrice.Text = "Click To Set Customerwise Price"
        '
        'btnsave
        '
        Me.btnsave.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnsave.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.btnsave.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnsave.FlatAppearance.BorderColor = System.Drawing.Color.Coral
        Me.btnsave.FlatAppearance.BorderSize = 0
        Me.btnsave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnsave.Font = New System.Drawing.Font("Sitka Text", 9.749999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnsave.ForeColor = System.Drawing.Color.White
        Me.btnsave.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnsave.Location = New System.Drawing.Point(1207, 561)
        Me.btnsave.Name = "btnsave"
        Me.btnsave.Size = New System.Drawing.Size(100, 30)
        Me.btnsave.TabIndex = 47
        Me.btnsave.Text = "PRINT"
        Me.btnsave.UseVisualStyleBackColor = False
        '
        'btnmodify
        '
        Me.btnmodify.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnmodify.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.btnmodify.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnmodify.FlatAppearance.BorderColor = System.Drawing.Color.Coral
        Me.btnmodify.FlatAppearance.BorderSize = 0
        Me.btnmodify.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnmodify.Font = New System.Drawing.Font("Sitka Text", 9.749999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnmodify.ForeColor = System.Drawing.Color.White
        Me.btnmodify.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnmodify.Location = New System.Drawing.Point(1101, 560)
        Me.btnmodify.Name = "btnmodify"
        Me.btnmodify.Size = New System.Drawing.Size(100, 30)
        Me.btnmodify.TabIndex = 48
        Me.btnmodify.Text = "UPDATE"
        Me.btnmodify.UseVisualStyleBackColor = False
        '
        'btnmod
        '
        Me.btnmod.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnmod.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.btnmod.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnmod.FlatAppearance.BorderColor = System.Drawing.Color.Coral
        Me.btnmod.FlatAppearance.BorderSize = 0
        Me.btnmod.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnmod.Font = New System.Drawing.Font("Sitka Text", 9.749999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnmod.ForeColor = System.Drawing.Color.White
        Me.btnmod.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnmod.Location = New System.Drawing.Point(1101, 561)
        Me.btnmod.Name = "btnmod"
        Me.btnmod.Size = New System.Drawing.Size(100, 30)
        Me.btnmod.TabIndex = 161
        Me.btnmod.Text = "UPDATE"
        Me.btnmod.UseVisualStyleBackColor = False
        '
        'btnnew
        '
        Me.btnnew.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(73, Byte), Integer))
        Me.btnnew.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnnew.FlatAppearance.BorderColor = System.Drawing.Color.Coral
        Me.btnnew.FlatAppearance.BorderSize = 0
        Me.btnnew.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnnew.Font = New System.Drawing.Font("Sitka Text", 9.749999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnnew.ForeColor = System.Drawing.Color.White
        Me.btnnew.ImageAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.btnnew.Location = New System.Drawing.Point(112, 560)
        Me.btnnew.Name = "btnnew"
        Me.btnnew.Size = New System.Drawing.Size(100, 30)
        Me.btnnew.TabIndex = 50
        Me.btnnew.Text = "RESET"
        Me.btnnew.UseVisualStyleBackColor = False
        '
        'btndel
        '
        Me.btndel.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(73, Byte), Integer))
        Me.btndel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btndel.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btndel.FlatAppearance.BorderSize = 0
        Me.btndel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btndel.Font = New System.Drawing.Font("Sitka Text", 9.749999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btndel.ForeColor = System.Drawing.Color.White
        Me.btndel.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btndel.Location = New System.Drawing.Point(6, 560)
        Me.btndel.Name = "btndel"
        Me.btndel.Size = New System.Drawing.Size(100, 30)
        Me.btndel.TabIndex = 49
        Me.btndel.Text = "DELETE"
        Me.btndel.UseVisualStyleBackColor = False
        '
        'btndelete
        '
        Me.btndelete.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(73, Byte), Integer))
        Me.btndelete.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btndelete.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btndelete.FlatAppearance.BorderSize = 0
        Me.btndelete.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btndelete.Font = New System.Drawing.Font("Sitka Text", 9.749999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btndelete.ForeColor = System.Drawing.Color.White
        Me.btndelete.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btndelete.Location = New System.Drawing.Point(6, 560)
        Me.btndelete.Name = "btndelete"
        Me.btndelete.Size = New System.Drawing.Size(100, 30)
        Me.btndelete.TabIndex = 162
        Me.btndelete.Text = "DELETE"
        Me.btndelete.UseVisualStyleBackColor = False
        '
        'ErrorProvider2
        '
        Me.ErrorProvider2.ContainerControl = Me
        '
        'ErrorProvider3
        '
        Me.ErrorProvider3.ContainerControl = Me
        '
        'ErrorProvider4
        '
        Me.ErrorProvider4.ContainerControl = Me
        '
        'ErrorProvider5
        '
        Me.ErrorProvider5.ContainerControl = Me
        '
        'ErrorProvider6
        '
        Me.ErrorProvider6.ContainerControl = Me
        '
        'ErrorProvider7
        '
        Me.ErrorProvider7.ContainerControl = Me
        '
        'ErrorProvider8
        '
        Me.ErrorProvider8.ContainerControl = Me
        '
        'ErrorProvider9
        '
        Me.ErrorProvider9.ContainerControl = Me
        '
        'ErrorProvider10
        '
        Me.ErrorProvider10.ContainerControl = Me
        '
        'ErrorProvider11
        '
        Me.ErrorProvider11.ContainerControl = Me
        '
        'ErrorProvider12
        '
        Me.ErrorProvider12.ContainerControl = Me
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FlowLayoutPanel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.FlowLayoutPanel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(6, 28)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(1301, 527)
        Me.FlowLayoutPanel1.TabIndex = 208
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Calisto MT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.Black
        Me.Label38.Location = New System.Drawing.Point(43, 18)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(169, 24)
        Me.Label38.TabIndex = 209
        Me.Label38.Text = "Purchase Details"
        '
        'Label9
        '
        Me.Label9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(1097, 41)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(60, 17)
        Me.Label9.TabIndex = 155
        Me.Label9.Text = "Bill Date"
        '
        'dtpbilldate
        '
        Me.dtpbilldate.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dtpbilldate.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpbilldate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpbilldate.Location = New System.Drawing.Point(1173, 37)
        Me.dtpbilldate.Name = "dtpbilldate"
        Me.dtpbilldate.Size = New System.Drawing.Size(110, 22)
        Me.dtpbilldate.TabIndex = 4
        '
        'Label42
        '
        Me.Label42.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label42.AutoSize = True
        Me.Label42.BackColor = System.Drawing.Color.White
        Me.Label42.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.Red
        Me.Label42.Location = New System.Drawing.Point(872, 40)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(11, 15)
        Me.Label42.TabIndex = 210
        Me.Label42.Text = "*"
        '
        'Label43
        '
        Me.Label43.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label43.AutoSize = True
        Me.Label43.BackColor = System.Drawing.Color.White
        Me.Label43.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.Red
        Me.Label43.Location = New System.Drawing.Point(674, 40)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(11, 15)
        Me.Label43.TabIndex = 211
        Me.Label43.Text = "*"
        '
        'Label44
        '
        Me.Label44.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label44.AutoSize = True
        Me.Label44.BackColor = System.Drawing.Color.Transparent
        Me.Label44.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.ForeColor = System.Drawing.Color.Red
        Me.Label44.Location = New System.Drawing.Point(1087, 41)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(11, 15)
        Me.Label44.TabIndex = 212
        Me.Label44.Text = "*"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.BackColor = System.Drawing.Color.White
        Me.Label52.Font = New System.Drawing.Font("Calisto MT", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.ForeColor = System.Drawing.Color.Red
        Me.Label52.Location = New System.Drawing.Point(22, 535)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(164, 14)
        Me.Label52.TabIndex = 225
        Me.Label52.Text = "* Please Fill the required fields"
        '
        'Uc_RTGS1
        '
        Me.Uc_RTGS1.BackColor = System.Drawing.Color.FloralWhite
        Me.Uc_RTGS1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Uc_RTGS1.Location = New System.Drawing.Point(591, 414)
        Me.Uc_RTGS1.Name = "Uc_RTGS1"
        Me.Uc_RTGS1.Size = New System.Drawing.Size(292, 115)
        Me.Uc_RTGS1.TabIndex = 178
        '
        'uc_purchase
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Label52)
        Me.Controls.Add(Me.Label44)
        Me.Controls.Add(Me.Label43)
        Me.Controls.Add(Me.Label42)
        Me.Controls.Add(Me.Label38)
        Me.Controls.Add(Me.Uc_RTGS1)
        Me.Controls.Add(Me.linkForPrice)
        Me.Controls.Add(Me.btnsave)
        Me.Controls.Add(Me.btnmodify)
        Me.Controls.Add(Me.cmbordid)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.btnmod)
        Me.Controls.Add(Me.btnnew)
        Me.Controls.Add(Me.btndel)
        Me.Controls.Add(Me.btndelete)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.cmbdel)
        Me.Controls.Add(Me.cmb_billno)
        Me.Controls.Add(Me.cmb_billfrm)
        Me.Controls.Add(Me.dtpbilldate)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.txtbillno)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.FlowLayoutPanel1)
        Me.Name = "uc_purchase"
        Me.Size = New System.Drawing.Size(1310, 600)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.dgvbill, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.pnl_bar.ResumeLayout(False)
        Me.pnl_bar.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.pb_barcode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
