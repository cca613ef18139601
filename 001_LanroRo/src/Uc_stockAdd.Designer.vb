<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class uc_stockAdd
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(uc_stockAdd))
        Me.txtb_qty = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.txt_rack = New System.Windows.Forms.TextBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.cmbunit = New System.Windows.Forms.ComboBox()
        Me.txtsize = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.dtpitem_exp = New System.Windows.Forms.DateTimePicker()
        Me.txtsubunit = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txthsn = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lbl_itemcode = New System.Windows.Forms.Label()
        Me.cmb_category = New System.Windows.Forms.ComboBox()
        Me.txtb_itemid = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblitemname = New System.Windows.Forms.Label()
        Me.txtb_itemname = New System.Windows.Forms.TextBox()
        Me.cmbgst = New System.Windows.Forms.ComboBox()
        Me.lbl_UNIT = New System.Windows.Forms.Label()
        Me.lbl_gst = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.rdb_serial_n = New System.Windows.Forms.RadioButton()
        Me.rdb_serial_y = New System.Windows.Forms.RadioButton()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.rdb_size_n = New System.Windows.Forms.RadioButton()
        Me.rdb_size_y = New System.Windows.Forms.RadioButton()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.rdb_yes = New System.Windows.Forms.RadioButton()
        Me.rdb_no = New System.Windows.Forms.RadioButton()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.txt_sale = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txt_profit = New System.Windows.Forms.TextBox()
        Me.txt_man_cost = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtb_Purchase_price = New System.Windows.Forms.TextBox()
        Me.lbl_Price = New System.Windows.Forms.Label()
        Me.txtb_suppliername = New System.Windows.Forms.TextBox()
        Me.labesupplier = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btn_update = New System.Windows.Forms.Button()
        Me.btn_reset = New System.Windows.Forms.Button()
        Me.btn_delete = New System.Windows.Forms.Button()
        Me.btn_save = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ToolTip2 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ToolTip3 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ToolTip4 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ToolTip5 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ToolTip6 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.ErrorProvider2 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.ErrorProvider3 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.ErrorProvider4 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.ErrorProvider5 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.ErrorProvider6 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.ErrorProvider7 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.ErrorProvider8 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.ErrorProvider9 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.btnprc = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.dgv_StockAdd = New System.Windows.Forms.DataGridView()
        Me.item_code = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.item_name = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Category = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.itemsize = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.unit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.subunit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.gst = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.hsn_code = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.item_exp = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.qty = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.sup_name = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.purchase_price = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.sell_price = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.btn_search = New System.Windows.Forms.Button()
        Me.cmb_search = New System.Windows.Forms.ComboBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Uc_customerGroupAdd1 = New LanroRo.uc_customerGroupAdd()
        Me.txtsearch = New System.Windows.Forms.TextBox()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel6.SuspendLayout()
        CType(Me.dgv_StockAdd, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtb_qty
        '
        Me.txtb_qty.BackColor = System.Drawing.Color.White
        Me.txtb_qty.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtb_qty.Location = New System.Drawing.Point(489, 94)
        Me.txtb_qty.Name = "txtb_qty"
        Me.txtb_qty.Size = New System.Drawing.Size(154, 23)
        Me.txtb_qty.TabIndex = 13
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(383, 100)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(61, 17)
        Me.Label5.TabIndex = 84
        Me.Label5.Text = "Quantity"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Label15)
        Me.Panel2.Controls.Add(Me.Label14)
        Me.Panel2.Controls.Add(Me.Label12)
        Me.Panel2.Controls.Add(Me.Label11)
        Me.Panel2.Controls.Add(Me.Label37)
        Me.Panel2.Controls.Add(Me.Label33)
        Me.Panel2.Controls.Add(Me.txt_rack)
        Me.Panel2.Controls.Add(Me.Label35)
        Me.Panel2.Controls.Add(Me.Label31)
        Me.Panel2.Controls.Add(Me.cmbunit)
        Me.Panel2.Controls.Add(Me.txtsize)
        Me.Panel2.Controls.Add(Me.Label10)
        Me.Panel2.Controls.Add(Me.dtpitem_exp)
        Me.Panel2.Controls.Add(Me.txtsubunit)
        Me.Panel2.Controls.Add(Me.Label9)
        Me.Panel2.Controls.Add(Me.Label8)
        Me.Panel2.Controls.Add(Me.txthsn)
        Me.Panel2.Controls.Add(Me.Label6)
        Me.Panel2.Controls.Add(Me.txtb_qty)
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Controls.Add(Me.lbl_itemcode)
        Me.Panel2.Controls.Add(Me.cmb_category)
        Me.Panel2.Controls.Add(Me.txtb_itemid)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.lblitemname)
        Me.Panel2.Controls.Add(Me.txtb_itemname)
        Me.Panel2.Controls.Add(Me.cmbgst)
        Me.Panel2.Controls.Add(Me.lbl_UNIT)
        Me.Panel2.Controls.Add(Me.lbl_gst)
        Me.Panel2.Controls.Add(Me.Panel1)
        Me.Panel2.Controls.Add(Me.Panel4)
        Me.Panel2.Controls.Add(Me.Panel5)
        Me.Panel2.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel2.Location = New System.Drawing.Point(30, 30)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(676, 250)
        Me.Panel2.TabIndex = 2
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Red
        Me.Label15.Location = New System.Drawing.Point(373, 102)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(11, 15)
        Me.Label15.TabIndex = 225
        Me.Label15.Text = "*"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Red
        Me.Label14.Location = New System.Drawing.Point(373, 71)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(11, 15)
        Me.Label14.TabIndex = 224
        Me.Label14.Text = "*"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Red
        Me.Label12.Location = New System.Drawing.Point(19, 118)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(11, 15)
        Me.Label12.TabIndex = 223
        Me.Label12.Text = "*"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Red
        Me.Label11.Location = New System.Drawing.Point(19, 52)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(11, 15)
        Me.Label11.TabIndex = 222
        Me.Label11.Text = "*"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.BackColor = System.Drawing.Color.Transparent
        Me.Label37.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.Red
        Me.Label37.Location = New System.Drawing.Point(19, 19)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(11, 15)
        Me.Label37.TabIndex = 202
        Me.Label37.Text = "*"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.BackColor = System.Drawing.Color.Transparent
        Me.Label33.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.Black
        Me.Label33.Location = New System.Drawing.Point(31, 180)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(60, 17)
        Me.Label33.TabIndex = 192
        Me.Label33.Text = "Rack No."
        '
        'txt_rack
        '
        Me.txt_rack.BackColor = System.Drawing.Color.White
        Me.txt_rack.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_rack.ForeColor = System.Drawing.Color.FromArgb(CType(CType(86, Byte), Integer), CType(CType(86, Byte), Integer), CType(CType(86, Byte), Integer))
        Me.txt_rack.Location = New System.Drawing.Point(131, 174)
        Me.txt_rack.Name = "txt_rack"
        Me.txt_rack.Size = New System.Drawing.Size(174, 23)
        Me.txt_rack.TabIndex = 8
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.Black
        Me.Label35.Location = New System.Drawing.Point(30, 210)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(63, 17)
        Me.Label35.TabIndex = 220
        Me.Label35.Text = "Serial No."
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.Black
        Me.Label31.Location = New System.Drawing.Point(383, 160)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(63, 17)
        Me.Label31.TabIndex = 205
        Me.Label31.Text = "Expirable"
        '
        'cmbunit
        '
        Me.cmbunit.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.cmbunit.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbunit.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbunit.FormattingEnabled = True
        Me.cmbunit.Items.AddRange(New Object() {"------select----------", "soap", "oil", "shampoo", "grocery", "biscuit", "chocolate", "fastfood", "colddrinks", "cream"})
        Me.cmbunit.Location = New System.Drawing.Point(131, 112)
        Me.cmbunit.Name = "cmbunit"
        Me.cmbunit.Size = New System.Drawing.Size(174, 23)
        Me.cmbunit.TabIndex = 6
        '
        'txtsize
        '
        Me.txtsize.BackColor = System.Drawing.Color.White
        Me.txtsize.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtsize.Location = New System.Drawing.Point(593, 35)
        Me.txtsize.Name = "txtsize"
        Me.txtsize.Size = New System.Drawing.Size(51, 23)
        Me.txtsize.TabIndex = 11
        Me.ToolTip1.SetToolTip(Me.txtsize, "Enter Item Size")
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(383, 41)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(60, 17)
        Me.Label10.TabIndex = 176
        Me.Label10.Text = "Item Size"
        '
        'dtpitem_exp
        '
        Me.dtpitem_exp.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpitem_exp.Location = New System.Drawing.Point(490, 186)
        Me.dtpitem_exp.Name = "dtpitem_exp"
        Me.dtpitem_exp.Size = New System.Drawing.Size(154, 23)
        Me.dtpitem_exp.TabIndex = 16
        '
        'txtsubunit
        '
        Me.txtsubunit.BackColor = System.Drawing.Color.White
        Me.txtsubunit.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtsubunit.Location = New System.Drawing.Point(131, 145)
        Me.txtsubunit.Name = "txtsubunit"
        Me.txtsubunit.ReadOnly = True
        Me.txtsubunit.Size = New System.Drawing.Size(174, 23)
        Me.txtsubunit.TabIndex = 7
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(383, 191)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(76, 17)
        Me.Label9.TabIndex = 178
        Me.Label9.Text = "Expiry Date"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(31, 151)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(56, 17)
        Me.Label8.TabIndex = 176
        Me.Label8.Text = "Subunit"
        '
        'txthsn
        '
        Me.txthsn.BackColor = System.Drawing.Color.White
        Me.txthsn.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txthsn.Location = New System.Drawing.Point(489, 123)
        Me.txthsn.Name = "txthsn"
        Me.txthsn.Size = New System.Drawing.Size(154, 23)
        Me.txthsn.TabIndex = 14
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(383, 129)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(68, 17)
        Me.Label6.TabIndex = 86
        Me.Label6.Text = "HSN Code"
        '
        'lbl_itemcode
        '
        Me.lbl_itemcode.AutoSize = True
        Me.lbl_itemcode.BackColor = System.Drawing.Color.Transparent
        Me.lbl_itemcode.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_itemcode.ForeColor = System.Drawing.Color.Black
        Me.lbl_itemcode.Location = New System.Drawing.Point(31, 19)
        Me.lbl_itemcode.Name = "lbl_itemcode"
        Me.lbl_itemcode.Size = New System.Drawing.Size(67, 17)
        Me.lbl_itemcode.TabIndex = 63
        Me.lbl_itemcode.Text = "Item Code"
        '
        'cmb_category
        '
        Me.cmb_category.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.cmb_category.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_category.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb_category.FormattingEnabled = True
        Me.cmb_category.Items.AddRange(New Object() {"------select----------", "soap", "oil", "shampoo", "grocery", "biscuit", "chocolate", "fastfood", "colddrinks", "cream"})
        Me.cmb_category.Location = New System.Drawing.Point(131, 78)
        Me.cmb_category.Name = "cmb_category"
        Me.cmb_category.Size = New System.Drawing.Size(174, 23)
        Me.cmb_category.TabIndex = 5
        '
        'txtb_itemid
        '
        Me.txtb_itemid.BackColor = System.Drawing.Color.White
        Me.txtb_itemid.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtb_itemid.Location = New System.Drawing.Point(131, 13)
        Me.txtb_itemid.Name = "txtb_itemid"
        Me.txtb_itemid.Size = New System.Drawing.Size(174, 23)
        Me.txtb_itemid.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(30, 84)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(59, 17)
        Me.Label2.TabIndex = 69
        Me.Label2.Text = "Category"
        '
        'lblitemname
        '
        Me.lblitemname.AutoSize = True
        Me.lblitemname.BackColor = System.Drawing.Color.Transparent
        Me.lblitemname.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblitemname.ForeColor = System.Drawing.Color.Black
        Me.lblitemname.Location = New System.Drawing.Point(30, 50)
        Me.lblitemname.Name = "lblitemname"
        Me.lblitemname.Size = New System.Drawing.Size(71, 17)
        Me.lblitemname.TabIndex = 64
        Me.lblitemname.Text = "Item Name"
        '
        'txtb_itemname
        '
        Me.txtb_itemname.BackColor = System.Drawing.Color.White
        Me.txtb_itemname.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtb_itemname.Location = New System.Drawing.Point(131, 44)
        Me.txtb_itemname.Name = "txtb_itemname"
        Me.txtb_itemname.Size = New System.Drawing.Size(174, 23)
        Me.txtb_itemname.TabIndex = 4
        '
        'cmbgst
        '
        Me.cmbgst.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.cmbgst.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbgst.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbgst.FormattingEnabled = True
        Me.cmbgst.Items.AddRange(New Object() {"--select--", "5", "12", "18", "28"})
        Me.cmbgst.Location = New System.Drawing.Point(490, 65)
        Me.cmbgst.Name = "cmbgst"
        Me.cmbgst.Size = New System.Drawing.Size(154, 23)
        Me.cmbgst.TabIndex = 12
        '
        'lbl_UNIT
        '
        Me.lbl_UNIT.AutoSize = True
        Me.lbl_UNIT.BackColor = System.Drawing.Color.Transparent
        Me.lbl_UNIT.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_UNIT.ForeColor = System.Drawing.Color.Black
        Me.lbl_UNIT.Location = New System.Drawing.Point(31, 118)
        Me.lbl_UNIT.Name = "lbl_UNIT"
        Me.lbl_UNIT.Size = New System.Drawing.Size(35, 17)
        Me.lbl_UNIT.TabIndex = 66
        Me.lbl_UNIT.Text = "Unit"
        '
        'lbl_gst
        '
        Me.lbl_gst.AutoSize = True
        Me.lbl_gst.BackColor = System.Drawing.Color.Transparent
        Me.lbl_gst.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_gst.ForeColor = System.Drawing.Color.Black
        Me.lbl_gst.Location = New System.Drawing.Point(383, 71)
        Me.lbl_gst.Name = "lbl_gst"
        Me.lbl_gst.Size = New System.Drawing.Size(59, 17)
        Me.lbl_gst.TabIndex = 68
        Me.lbl_gst.Text = "GST (%)"
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.rdb_serial_n)
        Me.Panel1.Controls.Add(Me.rdb_serial_y)
        Me.Panel1.Font = New System.Drawing.Font("Calisto MT", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel1.Location = New System.Drawing.Point(131, 203)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(172, 24)
        Me.Panel1.TabIndex = 9
        '
        'rdb_serial_n
        '
        Me.rdb_serial_n.AutoSize = True
        Me.rdb_serial_n.Location = New System.Drawing.Point(93, 4)
        Me.rdb_serial_n.Name = "rdb_serial_n"
        Me.rdb_serial_n.Size = New System.Drawing.Size(39, 15)
        Me.rdb_serial_n.TabIndex = 106
        Me.rdb_serial_n.TabStop = True
        Me.rdb_serial_n.Text = "NO"
        Me.rdb_serial_n.UseVisualStyleBackColor = True
        '
        'rdb_serial_y
        '
        Me.rdb_serial_y.AutoSize = True
        Me.rdb_serial_y.Location = New System.Drawing.Point(34, 3)
        Me.rdb_serial_y.Name = "rdb_serial_y"
        Me.rdb_serial_y.Size = New System.Drawing.Size(44, 15)
        Me.rdb_serial_y.TabIndex = 105
        Me.rdb_serial_y.TabStop = True
        Me.rdb_serial_y.Text = "YES"
        Me.rdb_serial_y.UseVisualStyleBackColor = True
        '
        'Panel4
        '
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.rdb_size_n)
        Me.Panel4.Controls.Add(Me.rdb_size_y)
        Me.Panel4.Font = New System.Drawing.Font("Calisto MT", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel4.Location = New System.Drawing.Point(489, 34)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(102, 24)
        Me.Panel4.TabIndex = 10
        '
        'rdb_size_n
        '
        Me.rdb_size_n.AutoSize = True
        Me.rdb_size_n.Location = New System.Drawing.Point(52, 3)
        Me.rdb_size_n.Name = "rdb_size_n"
        Me.rdb_size_n.Size = New System.Drawing.Size(39, 15)
        Me.rdb_size_n.TabIndex = 213
        Me.rdb_size_n.TabStop = True
        Me.rdb_size_n.Text = "NO"
        Me.rdb_size_n.UseVisualStyleBackColor = True
        '
        'rdb_size_y
        '
        Me.rdb_size_y.AutoSize = True
        Me.rdb_size_y.Location = New System.Drawing.Point(5, 3)
        Me.rdb_size_y.Name = "rdb_size_y"
        Me.rdb_size_y.Size = New System.Drawing.Size(44, 15)
        Me.rdb_size_y.TabIndex = 212
        Me.rdb_size_y.TabStop = True
        Me.rdb_size_y.Text = "YES"
        Me.rdb_size_y.UseVisualStyleBackColor = True
        '
        'Panel5
        '
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Controls.Add(Me.rdb_yes)
        Me.Panel5.Controls.Add(Me.rdb_no)
        Me.Panel5.Font = New System.Drawing.Font("Calisto MT", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel5.Location = New System.Drawing.Point(489, 153)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(154, 24)
        Me.Panel5.TabIndex = 15
        '
        'rdb_yes
        '
        Me.rdb_yes.AutoSize = True
        Me.rdb_yes.Location = New System.Drawing.Point(29, 4)
        Me.rdb_yes.Name = "rdb_yes"
        Me.rdb_yes.Size = New System.Drawing.Size(44, 15)
        Me.rdb_yes.TabIndex = 120
        Me.rdb_yes.TabStop = True
        Me.rdb_yes.Text = "YES"
        Me.rdb_yes.UseVisualStyleBackColor = True
        '
        'rdb_no
        '
        Me.rdb_no.AutoSize = True
        Me.rdb_no.Location = New System.Drawing.Point(90, 4)
        Me.rdb_no.Name = "rdb_no"
        Me.rdb_no.Size = New System.Drawing.Size(39, 15)
        Me.rdb_no.TabIndex = 121
        Me.rdb_no.TabStop = True
        Me.rdb_no.Text = "NO"
        Me.rdb_no.UseVisualStyleBackColor = True
        '
        'Panel3
        '
        Me.Panel3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel3.BackColor = System.Drawing.Color.White
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.GroupBox1)
        Me.Panel3.Controls.Add(Me.txtb_suppliername)
        Me.Panel3.Controls.Add(Me.labesupplier)
        Me.Panel3.ForeColor = System.Drawing.Color.Black
        Me.Panel3.Location = New System.Drawing.Point(712, 30)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(501, 249)
        Me.Panel3.TabIndex = 17
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label17)
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.Controls.Add(Me.txt_sale)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.txt_profit)
        Me.GroupBox1.Controls.Add(Me.txt_man_cost)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.txtb_Purchase_price)
        Me.GroupBox1.Controls.Add(Me.lbl_Price)
        Me.GroupBox1.Font = New System.Drawing.Font("Calisto MT", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Black
        Me.GroupBox1.Location = New System.Drawing.Point(61, 72)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(377, 143)
        Me.GroupBox1.TabIndex = 19
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Per piece"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Red
        Me.Label17.Location = New System.Drawing.Point(53, 77)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(11, 15)
        Me.Label17.TabIndex = 204
        Me.Label17.Text = "*"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Red
        Me.Label16.Location = New System.Drawing.Point(53, 24)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(11, 15)
        Me.Label16.TabIndex = 203
        Me.Label16.Text = "*"
        '
        'txt_sale
        '
        Me.txt_sale.BackColor = System.Drawing.Color.White
        Me.txt_sale.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_sale.Location = New System.Drawing.Point(240, 74)
        Me.txt_sale.Name = "txt_sale"
        Me.txt_sale.Size = New System.Drawing.Size(83, 23)
        Me.txt_sale.TabIndex = 21
        Me.txt_sale.Text = "0"
        Me.txt_sale.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(63, 77)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(59, 17)
        Me.Label4.TabIndex = 92
        Me.Label4.Text = "Sale Rate"
        '
        'txt_profit
        '
        Me.txt_profit.BackColor = System.Drawing.Color.White
        Me.txt_profit.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_profit.Location = New System.Drawing.Point(240, 101)
        Me.txt_profit.Name = "txt_profit"
        Me.txt_profit.Size = New System.Drawing.Size(83, 23)
        Me.txt_profit.TabIndex = 22
        Me.txt_profit.Text = "0"
        Me.txt_profit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_man_cost
        '
        Me.txt_man_cost.BackColor = System.Drawing.Color.White
        Me.txt_man_cost.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_man_cost.Location = New System.Drawing.Point(240, 47)
        Me.txt_man_cost.Name = "txt_man_cost"
        Me.txt_man_cost.Size = New System.Drawing.Size(83, 23)
        Me.txt_man_cost.TabIndex = 20
        Me.txt_man_cost.Text = "0"
        Me.txt_man_cost.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(64, 103)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(42, 17)
        Me.Label3.TabIndex = 88
        Me.Label3.Text = "Profit"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(63, 49)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(126, 17)
        Me.Label7.TabIndex = 90
        Me.Label7.Text = "Manufacturing Cost"
        '
        'txtb_Purchase_price
        '
        Me.txtb_Purchase_price.BackColor = System.Drawing.Color.White
        Me.txtb_Purchase_price.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtb_Purchase_price.Location = New System.Drawing.Point(240, 18)
        Me.txtb_Purchase_price.Name = "txtb_Purchase_price"
        Me.txtb_Purchase_price.Size = New System.Drawing.Size(83, 23)
        Me.txtb_Purchase_price.TabIndex = 19
        Me.txtb_Purchase_price.Text = "0"
        Me.txtb_Purchase_price.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl_Price
        '
        Me.lbl_Price.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbl_Price.AutoSize = True
        Me.lbl_Price.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Price.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Price.ForeColor = System.Drawing.Color.Black
        Me.lbl_Price.Location = New System.Drawing.Point(64, 22)
        Me.lbl_Price.Name = "lbl_Price"
        Me.lbl_Price.Size = New System.Drawing.Size(88, 17)
        Me.lbl_Price.TabIndex = 85
        Me.lbl_Price.Text = "Purchase Price"
        '
        'txtb_suppliername
        '
        Me.txtb_suppliername.BackColor = System.Drawing.Color.White
        Me.txtb_suppliername.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtb_suppliername.Location = New System.Drawing.Point(185, 24)
        Me.txtb_suppliername.Name = "txtb_suppliername"
        Me.txtb_suppliername.Size = New System.Drawing.Size(253, 23)
        Me.txtb_suppliername.TabIndex = 18
        '
        'labesupplier
        '
        Me.labesupplier.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.labesupplier.AutoSize = True
        Me.labesupplier.BackColor = System.Drawing.Color.Transparent
        Me.labesupplier.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labesupplier.ForeColor = System.Drawing.Color.Black
        Me.labesupplier.Location = New System.Drawing.Point(61, 29)
        Me.labesupplier.Name = "labesupplier"
        Me.labesupplier.Size = New System.Drawing.Size(93, 17)
        Me.labesupplier.TabIndex = 86
        Me.labesupplier.Text = "Supplier Name"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Calisto MT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(74, 13)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(103, 24)
        Me.Label1.TabIndex = 168
        Me.Label1.Text = "Add Stock"
        '
        'btn_update
        '
        Me.btn_update.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_update.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.btn_update.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_update.FlatAppearance.BorderColor = System.Drawing.Color.Coral
        Me.btn_update.FlatAppearance.BorderSize = 0
        Me.btn_update.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_update.Font = New System.Drawing.Font("Sitka Text", 9.749999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_update.ForeColor = System.Drawing.Color.White
        Me.btn_update.ImageAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.btn_update.Location = New System.Drawing.Point(1070, 541)
        Me.btn_update.Name = "btn_update"
        Me.btn_update.Size = New System.Drawing.Size(103, 32)
        Me.btn_update.TabIndex = 3005
        Me.btn_update.Text = "UPDATE"
        Me.ToolTip5.SetToolTip(Me.btn_update, "Select the row you want to update")
        Me.btn_update.UseVisualStyleBackColor = False
        '
        'btn_reset
        '
        Me.btn_reset.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_reset.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(73, Byte), Integer))
        Me.btn_reset.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_reset.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_reset.FlatAppearance.BorderSize = 0
        Me.btn_reset.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_reset.Font = New System.Drawing.Font("Sitka Text", 9.749999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_reset.ForeColor = System.Drawing.Color.White
        Me.btn_reset.ImageAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.btn_reset.Location = New System.Drawing.Point(1184, 339)
        Me.btn_reset.Name = "btn_reset"
        Me.btn_reset.Size = New System.Drawing.Size(91, 32)
        Me.btn_reset.TabIndex = 3001
        Me.btn_reset.Text = "RESET"
        Me.ToolTip3.SetToolTip(Me.btn_reset, "Click to clear data")
        Me.btn_reset.UseVisualStyleBackColor = False
        '
        'btn_delete
        '
        Me.btn_delete.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_delete.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(73, Byte), Integer))
        Me.btn_delete.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_delete.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_delete.FlatAppearance.BorderSize = 0
        Me.btn_delete.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_delete.Font = New System.Drawing.Font("Sitka Text", 9.749999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_delete.ForeColor = System.Drawing.Color.White
        Me.btn_delete.ImageAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.btn_delete.Location = New System.Drawing.Point(1179, 541)
        Me.btn_delete.Name = "btn_delete"
        Me.btn_delete.Size = New System.Drawing.Size(97, 32)
        Me.btn_delete.TabIndex = 3006
        Me.btn_delete.Text = "DELETE"
        Me.ToolTip4.SetToolTip(Me.btn_delete, "Select the row you want to delete")
        Me.btn_delete.UseVisualStyleBackColor = False
        '
        'btn_save
        '
        Me.btn_save.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_save.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.btn_save.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_save.FlatAppearance.BorderColor = System.Drawing.Color.Coral
        Me.btn_save.FlatAppearance.BorderSize = 0
        Me.btn_save.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_save.Font = New System.Drawing.Font("Sitka Text", 9.749999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_save.ForeColor = System.Drawing.Color.White
        Me.btn_save.ImageAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.btn_save.Location = New System.Drawing.Point(1056, 339)
        Me.btn_save.Name = "btn_save"
        Me.btn_save.Size = New System.Drawing.Size(122, 32)
        Me.btn_save.TabIndex = 3000
        Me.btn_save.Text = "ADD STOCK"
        Me.ToolTip2.SetToolTip(Me.btn_save, "Click to add stock")
        Me.btn_save.UseVisualStyleBackColor = False
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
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
        'Panel6
        '
        Me.Panel6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6.Controls.Add(Me.btnprc)
        Me.Panel6.Controls.Add(Me.Label47)
        Me.Panel6.Controls.Add(Me.Panel3)
        Me.Panel6.Controls.Add(Me.Panel2)
        Me.Panel6.Location = New System.Drawing.Point(32, 25)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(1244, 310)
        Me.Panel6.TabIndex = 1
        '
        'btnprc
        '
        Me.btnprc.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnprc.AutoSize = True
        Me.btnprc.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnprc.Font = New System.Drawing.Font("Calisto MT", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnprc.ForeColor = System.Drawing.Color.Blue
        Me.btnprc.Location = New System.Drawing.Point(1033, 12)
        Me.btnprc.Name = "btnprc"
        Me.btnprc.Size = New System.Drawing.Size(180, 15)
        Me.btnprc.TabIndex = 18
        Me.btnprc.Text = "Click To Set Customerwise Price"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.BackColor = System.Drawing.Color.Transparent
        Me.Label47.Font = New System.Drawing.Font("Calisto MT", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.ForeColor = System.Drawing.Color.Red
        Me.Label47.Location = New System.Drawing.Point(31, 283)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(166, 15)
        Me.Label47.TabIndex = 201
        Me.Label47.Text = "* Please Fill the required fields"
        '
        'dgv_StockAdd
        '
        Me.dgv_StockAdd.AllowUserToAddRows = False
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgv_StockAdd.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.dgv_StockAdd.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgv_StockAdd.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgv_StockAdd.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(110, Byte), Integer))
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv_StockAdd.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.dgv_StockAdd.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_StockAdd.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.item_code, Me.item_name, Me.Category, Me.itemsize, Me.unit, Me.subunit, Me.gst, Me.hsn_code, Me.item_exp, Me.qty, Me.sup_name, Me.purchase_price, Me.sell_price})
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgv_StockAdd.DefaultCellStyle = DataGridViewCellStyle3
        Me.dgv_StockAdd.EnableHeadersVisualStyles = False
        Me.dgv_StockAdd.Location = New System.Drawing.Point(32, 408)
        Me.dgv_StockAdd.Name = "dgv_StockAdd"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.ButtonShadow
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv_StockAdd.RowHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.dgv_StockAdd.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgv_StockAdd.Size = New System.Drawing.Size(1244, 129)
        Me.dgv_StockAdd.TabIndex = 6007
        '
        'item_code
        '
        Me.item_code.HeaderText = "Item Id"
        Me.item_code.Name = "item_code"
        Me.item_code.ReadOnly = True
        Me.item_code.Visible = False
        '
        'item_name
        '
        Me.item_name.HeaderText = "Item Name"
        Me.item_name.Name = "item_name"
        '
        'Category
        '
        Me.Category.HeaderText = "Category"
        Me.Category.Name = "Category"
        Me.Category.ReadOnly = True
        Me.Category.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        '
        'itemsize
        '
        Me.itemsize.HeaderText = "Item Size"
        Me.itemsize.Name = "itemsize"
        '
        'unit
        '
        Me.unit.HeaderText = "Unit"
        Me.unit.Name = "unit"
        Me.unit.ReadOnly = True
        Me.unit.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        '
        'subunit
        '
        Me.subunit.HeaderText = "Sub Unit"
        Me.subunit.Name = "subunit"
        Me.subunit.ReadOnly = True
        '
        'gst
        '
        Me.gst.HeaderText = "GST(%)"
        Me.gst.Name = "gst"
        Me.gst.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        '
        'hsn_code
        '
        Me.hsn_code.HeaderText = "HSN Code"
        Me.hsn_code.Name = "hsn_code"
        Me.hsn_code.Visible = False
        '
        'item_exp
        '
        Me.item_exp.HeaderText = "Item Expire Date"
        Me.item_exp.Name = "item_exp"
        Me.item_exp.ReadOnly = True
        '
        'qty
        '
        Me.qty.HeaderText = "Quantity"
        Me.qty.Name = "qty"
        '
        'sup_name
        '
        Me.sup_name.HeaderText = "Suppiler"
        Me.sup_name.Name = "sup_name"
        Me.sup_name.ReadOnly = True
        Me.sup_name.Visible = False
        '
        'purchase_price
        '
        Me.purchase_price.HeaderText = "Purchase Price"
        Me.purchase_price.Name = "purchase_price"
        '
        'sell_price
        '
        Me.sell_price.HeaderText = "Sell Price"
        Me.sell_price.Name = "sell_price"
        '
        'btn_search
        '
        Me.btn_search.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.btn_search.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_search.FlatAppearance.BorderColor = System.Drawing.Color.Coral
        Me.btn_search.FlatAppearance.BorderSize = 0
        Me.btn_search.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_search.Font = New System.Drawing.Font("Sitka Text", 9.749999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_search.ForeColor = System.Drawing.Color.White
        Me.btn_search.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_search.Location = New System.Drawing.Point(604, 373)
        Me.btn_search.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.btn_search.Name = "btn_search"
        Me.btn_search.Size = New System.Drawing.Size(100, 30)
        Me.btn_search.TabIndex = 3004
        Me.btn_search.Text = "SEARCH"
        Me.btn_search.UseVisualStyleBackColor = False
        '
        'cmb_search
        '
        Me.cmb_search.BackColor = System.Drawing.Color.White
        Me.cmb_search.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_search.Font = New System.Drawing.Font("Calisto MT", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb_search.ForeColor = System.Drawing.Color.Black
        Me.cmb_search.FormattingEnabled = True
        Me.cmb_search.Items.AddRange(New Object() {"--select--", "Item Name", "Category", "Item Size", "Unit"})
        Me.cmb_search.Location = New System.Drawing.Point(125, 378)
        Me.cmb_search.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.cmb_search.Name = "cmb_search"
        Me.cmb_search.Size = New System.Drawing.Size(173, 22)
        Me.cmb_search.TabIndex = 3002
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.Location = New System.Drawing.Point(32, 381)
        Me.Label18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(64, 17)
        Me.Label18.TabIndex = 6006
        Me.Label18.Text = "Search by "
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Calisto MT", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Red
        Me.Label13.Location = New System.Drawing.Point(29, 541)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(290, 15)
        Me.Label13.TabIndex = 6005
        Me.Label13.Text = "*Double click on row to update or delete stock details" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Uc_customerGroupAdd1
        '
        Me.Uc_customerGroupAdd1.BackColor = System.Drawing.Color.FloralWhite
        Me.Uc_customerGroupAdd1.Location = New System.Drawing.Point(673, 65)
        Me.Uc_customerGroupAdd1.Name = "Uc_customerGroupAdd1"
        Me.Uc_customerGroupAdd1.TabIndex = 6008
        '
        'txtsearch
        '
        Me.txtsearch.BackColor = System.Drawing.Color.White
        Me.txtsearch.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtsearch.ForeColor = System.Drawing.Color.Black
        Me.txtsearch.Location = New System.Drawing.Point(313, 377)
        Me.txtsearch.Name = "txtsearch"
        Me.txtsearch.Size = New System.Drawing.Size(246, 23)
        Me.txtsearch.TabIndex = 3003
        '
        'uc_stockAdd
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Controls.Add(Me.txtsearch)
        Me.Controls.Add(Me.Uc_customerGroupAdd1)
        Me.Controls.Add(Me.dgv_StockAdd)
        Me.Controls.Add(Me.btn_search)
        Me.Controls.Add(Me.cmb_search)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.btn_update)
        Me.Controls.Add(Me.btn_reset)
        Me.Controls.Add(Me.btn_delete)
        Me.Controls.Add(Me.btn_save)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Panel6)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.DoubleBuffered = True
        Me.ForeColor = System.Drawing.Color.Black
        Me.Name = "uc_stockAdd"
        Me.Size = New System.Drawing.Size(1310, 612)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        CType(Me.dgv_StockAdd, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtb_qty As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents cmb_category As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtb_itemid As System.Windows.Forms.TextBox
    Friend WithEvents lbl_itemcode As System.Windows.Forms.Label
    Friend WithEvents lblitemname As System.Windows.Forms.Label
    Friend WithEvents txtb_itemname As System.Windows.Forms.TextBox
    Friend WithEvents cmbgst As System.Windows.Forms.ComboBox
    Friend WithEvents lbl_UNIT As System.Windows.Forms.Label
    Friend WithEvents lbl_gst As System.Windows.Forms.Label
    Friend WithEvents btn_update As System.Windows.Forms.Button
    Friend WithEvents btn_reset As System.Windows.Forms.Button
    Friend WithEvents btn_delete As System.Windows.Forms.Button
    Friend WithEvents btn_save As System.Windows.Forms.Button
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents txtb_suppliername As System.Windows.Forms.TextBox
    Friend WithEvents labesupplier As System.Windows.Forms.Label
    Friend WithEvents txtb_Purchase_price As System.Windows.Forms.TextBox
    Friend WithEvents lbl_Price As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txthsn As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txt_sale As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txt_profit As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txt_man_cost As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtsubunit As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents dtpitem_exp As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtsize As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents cmbunit As System.Windows.Forms.ComboBox
    Friend WithEvents rdb_no As System.Windows.Forms.RadioButton
    Friend WithEvents rdb_yes As System.Windows.Forms.RadioButton
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents txt_rack As System.Windows.Forms.TextBox
    Friend WithEvents rdb_size_n As System.Windows.Forms.RadioButton
    Friend WithEvents rdb_serial_n As System.Windows.Forms.RadioButton
    Friend WithEvents rdb_size_y As System.Windows.Forms.RadioButton
    Friend WithEvents rdb_serial_y As System.Windows.Forms.RadioButton
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents ToolTip5 As System.Windows.Forms.ToolTip
    Friend WithEvents ToolTip3 As System.Windows.Forms.ToolTip
    Friend WithEvents ToolTip4 As System.Windows.Forms.ToolTip
    Friend WithEvents ToolTip2 As System.Windows.Forms.ToolTip
    Friend WithEvents ToolTip6 As System.Windows.Forms.ToolTip
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents ErrorProvider2 As System.Windows.Forms.ErrorProvider
    Friend WithEvents ErrorProvider3 As System.Windows.Forms.ErrorProvider
    Friend WithEvents ErrorProvider4 As System.Windows.Forms.ErrorProvider
    Friend WithEvents ErrorProvider5 As System.Windows.Forms.ErrorProvider
    Friend WithEvents ErrorProvider6 As System.Windows.Forms.ErrorProvider
    Friend WithEvents ErrorProvider7 As System.Windows.Forms.ErrorProvider
    Friend WithEvents ErrorProvider8 As System.Windows.Forms.ErrorProvider
    Friend WithEvents ErrorProvider9 As System.Windows.Forms.ErrorProvider
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents dgv_StockAdd As System.Windows.Forms.DataGridView
    Friend WithEvents item_code As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents item_name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Category As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents itemsize As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents unit As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents subunit As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents gst As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents hsn_code As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents item_exp As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents qty As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents sup_name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents purchase_price As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents sell_price As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents btn_search As System.Windows.Forms.Button
    Friend WithEvents cmb_search As System.Windows.Forms.ComboBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents btnprc As System.Windows.Forms.Label
    Friend WithEvents Uc_customerGroupAdd1 As LanroRo.uc_customerGroupAdd
    Friend WithEvents txtsearch As System.Windows.Forms.TextBox
End Class
