<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class uc_add_deadstock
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
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(uc_add_deadstock))
        Me.dgv_Stock = New System.Windows.Forms.DataGridView()
        Me.itemid = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.item_name = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.itemsize = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.qty = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.sale_rate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.dtpitem_exp = New System.Windows.Forms.DateTimePicker()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.cmbunit = New System.Windows.Forms.ComboBox()
        Me.txt_rack = New System.Windows.Forms.TextBox()
        Me.txtsize = New System.Windows.Forms.TextBox()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.rdb_yes = New System.Windows.Forms.RadioButton()
        Me.rdb_no = New System.Windows.Forms.RadioButton()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.rdb_serial_n = New System.Windows.Forms.RadioButton()
        Me.rdb_serial_y = New System.Windows.Forms.RadioButton()
        Me.cmb_category = New System.Windows.Forms.ComboBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txthsn = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.txtb_qty = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.rdb_size_n = New System.Windows.Forms.RadioButton()
        Me.rdb_size_y = New System.Windows.Forms.RadioButton()
        Me.txtb_itemid = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblitemname = New System.Windows.Forms.Label()
        Me.txtb_itemname = New System.Windows.Forms.TextBox()
        Me.cmbgst = New System.Windows.Forms.ComboBox()
        Me.lbl_UNIT = New System.Windows.Forms.Label()
        Me.lbl_gst = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.txt_sale = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txt_profit = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txt_man_cost = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtb_Purchase_price = New System.Windows.Forms.TextBox()
        Me.lbl_Price = New System.Windows.Forms.Label()
        Me.dgv_deadstock = New System.Windows.Forms.DataGridView()
        Me.deaditemid = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.itmsize = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemQty = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.saleRate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.deadstock = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.btn_deadstocksave = New System.Windows.Forms.Button()
        Me.btn_reset = New System.Windows.Forms.Button()
        Me.btn_save = New System.Windows.Forms.Button()
        Me.ttp_stockadd = New System.Windows.Forms.ToolTip(Me.components)
        Me.ttp_deadadd = New System.Windows.Forms.ToolTip(Me.components)
        Me.ttp_update = New System.Windows.Forms.ToolTip(Me.components)
        Me.ttp_delete = New System.Windows.Forms.ToolTip(Me.components)
        Me.ttp_reset = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.ErrorProvider2 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.ErrorProvider3 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.ErrorProvider4 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.ErrorProvider5 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.ErrorProvider6 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.ErrorProvider7 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.ErrorProvider8 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.ErrorProvider9 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.ErrorProvider10 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.Label14 = New System.Windows.Forms.Label()
        Me.pnl_bar = New System.Windows.Forms.Panel()
        Me.btnPrntDead = New System.Windows.Forms.Button()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.btn_cls = New System.Windows.Forms.Button()
        Me.btn_prt = New System.Windows.Forms.Button()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.PrintBarcodeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContextMenuStrip2 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        CType(Me.dgv_Stock, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.dgv_deadstock, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnl_bar.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.ContextMenuStrip2.SuspendLayout()
        Me.SuspendLayout()
        '
        'dgv_Stock
        '
        Me.dgv_Stock.AllowUserToAddRows = False
        Me.dgv_Stock.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgv_Stock.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(110, Byte), Integer))
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Calisto MT", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv_Stock.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.dgv_Stock.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_Stock.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.itemid, Me.item_name, Me.itemsize, Me.qty, Me.sale_rate})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Calisto MT", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgv_Stock.DefaultCellStyle = DataGridViewCellStyle2
        Me.dgv_Stock.EnableHeadersVisualStyles = False
        Me.dgv_Stock.Location = New System.Drawing.Point(139, 120)
        Me.dgv_Stock.Name = "dgv_Stock"
        Me.dgv_Stock.ReadOnly = True
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.ButtonShadow
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv_Stock.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.dgv_Stock.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgv_Stock.Size = New System.Drawing.Size(622, 154)
        Me.dgv_Stock.TabIndex = 171
        '
        'itemid
        '
        Me.itemid.HeaderText = "itemid"
        Me.itemid.Name = "itemid"
        Me.itemid.ReadOnly = True
        Me.itemid.Visible = False
        '
        'item_name
        '
        Me.item_name.HeaderText = "Item Name"
        Me.item_name.Name = "item_name"
        Me.item_name.ReadOnly = True
        '
        'itemsize
        '
        Me.itemsize.HeaderText = "Size"
        Me.itemsize.Name = "itemsize"
        Me.itemsize.ReadOnly = True
        '
        'qty
        '
        Me.qty.HeaderText = "Quantity"
        Me.qty.Name = "qty"
        Me.qty.ReadOnly = True
        '
        'sale_rate
        '
        Me.sale_rate.HeaderText = "Sale Rate"
        Me.sale_rate.Name = "sale_rate"
        Me.sale_rate.ReadOnly = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Calisto MT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(122, 59)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(150, 24)
        Me.Label1.TabIndex = 172
        Me.Label1.Text = "Add Deadstock"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Label21)
        Me.Panel2.Controls.Add(Me.Label18)
        Me.Panel2.Controls.Add(Me.Label17)
        Me.Panel2.Controls.Add(Me.Label16)
        Me.Panel2.Controls.Add(Me.Label37)
        Me.Panel2.Controls.Add(Me.dtpitem_exp)
        Me.Panel2.Controls.Add(Me.Label33)
        Me.Panel2.Controls.Add(Me.Label11)
        Me.Panel2.Controls.Add(Me.Label35)
        Me.Panel2.Controls.Add(Me.Label31)
        Me.Panel2.Controls.Add(Me.cmbunit)
        Me.Panel2.Controls.Add(Me.txt_rack)
        Me.Panel2.Controls.Add(Me.txtsize)
        Me.Panel2.Controls.Add(Me.Panel6)
        Me.Panel2.Controls.Add(Me.Panel4)
        Me.Panel2.Controls.Add(Me.cmb_category)
        Me.Panel2.Controls.Add(Me.Label10)
        Me.Panel2.Controls.Add(Me.txthsn)
        Me.Panel2.Controls.Add(Me.Label6)
        Me.Panel2.Controls.Add(Me.Label15)
        Me.Panel2.Controls.Add(Me.txtb_qty)
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Controls.Add(Me.Panel5)
        Me.Panel2.Controls.Add(Me.txtb_itemid)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Controls.Add(Me.lblitemname)
        Me.Panel2.Controls.Add(Me.txtb_itemname)
        Me.Panel2.Controls.Add(Me.cmbgst)
        Me.Panel2.Controls.Add(Me.lbl_UNIT)
        Me.Panel2.Controls.Add(Me.lbl_gst)
        Me.Panel2.Location = New System.Drawing.Point(34, 233)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(622, 203)
        Me.Panel2.TabIndex = 2
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Red
        Me.Label21.Location = New System.Drawing.Point(17, 167)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(11, 15)
        Me.Label21.TabIndex = 232
        Me.Label21.Text = "*"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Red
        Me.Label18.Location = New System.Drawing.Point(336, 16)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(11, 15)
        Me.Label18.TabIndex = 203
        Me.Label18.Text = "*"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Red
        Me.Label17.Location = New System.Drawing.Point(17, 75)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(11, 15)
        Me.Label17.TabIndex = 203
        Me.Label17.Text = "*"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Red
        Me.Label16.Location = New System.Drawing.Point(17, 45)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(11, 15)
        Me.Label16.TabIndex = 203
        Me.Label16.Text = "*"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.BackColor = System.Drawing.Color.Transparent
        Me.Label37.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.Red
        Me.Label37.Location = New System.Drawing.Point(17, 14)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(11, 15)
        Me.Label37.TabIndex = 203
        Me.Label37.Text = "*"
        '
        'dtpitem_exp
        '
        Me.dtpitem_exp.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpitem_exp.Location = New System.Drawing.Point(444, 167)
        Me.dtpitem_exp.Name = "dtpitem_exp"
        Me.dtpitem_exp.Size = New System.Drawing.Size(148, 20)
        Me.dtpitem_exp.TabIndex = 21
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.BackColor = System.Drawing.Color.Transparent
        Me.Label33.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.Black
        Me.Label33.Location = New System.Drawing.Point(349, 78)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(60, 17)
        Me.Label33.TabIndex = 226
        Me.Label33.Text = "Rack No."
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(349, 171)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(76, 17)
        Me.Label11.TabIndex = 231
        Me.Label11.Text = "Expiry Date"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.Black
        Me.Label35.Location = New System.Drawing.Point(29, 134)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(63, 17)
        Me.Label35.TabIndex = 228
        Me.Label35.Text = "Serial No."
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.Black
        Me.Label31.Location = New System.Drawing.Point(349, 138)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(63, 17)
        Me.Label31.TabIndex = 227
        Me.Label31.Text = "Expirable"
        '
        'cmbunit
        '
        Me.cmbunit.BackColor = System.Drawing.Color.White
        Me.cmbunit.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbunit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbunit.FormattingEnabled = True
        Me.cmbunit.Items.AddRange(New Object() {"------select----------", "soap", "oil", "shampoo", "grocery", "biscuit", "chocolate", "fastfood", "colddrinks", "cream"})
        Me.cmbunit.Location = New System.Drawing.Point(132, 69)
        Me.cmbunit.Name = "cmbunit"
        Me.cmbunit.Size = New System.Drawing.Size(133, 24)
        Me.cmbunit.TabIndex = 5
        '
        'txt_rack
        '
        Me.txt_rack.BackColor = System.Drawing.Color.White
        Me.txt_rack.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_rack.ForeColor = System.Drawing.Color.FromArgb(CType(CType(86, Byte), Integer), CType(CType(86, Byte), Integer), CType(CType(86, Byte), Integer))
        Me.txt_rack.Location = New System.Drawing.Point(444, 72)
        Me.txt_rack.Name = "txt_rack"
        Me.txt_rack.Size = New System.Drawing.Size(148, 23)
        Me.txt_rack.TabIndex = 13
        '
        'txtsize
        '
        Me.txtsize.BackColor = System.Drawing.Color.White
        Me.txtsize.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtsize.Location = New System.Drawing.Point(549, 102)
        Me.txtsize.Name = "txtsize"
        Me.txtsize.Size = New System.Drawing.Size(43, 23)
        Me.txtsize.TabIndex = 17
        '
        'Panel6
        '
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6.Controls.Add(Me.rdb_yes)
        Me.Panel6.Controls.Add(Me.rdb_no)
        Me.Panel6.Font = New System.Drawing.Font("Calisto MT", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel6.Location = New System.Drawing.Point(444, 134)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(148, 24)
        Me.Panel6.TabIndex = 18
        '
        'rdb_yes
        '
        Me.rdb_yes.AutoSize = True
        Me.rdb_yes.Location = New System.Drawing.Point(10, 3)
        Me.rdb_yes.Name = "rdb_yes"
        Me.rdb_yes.Size = New System.Drawing.Size(44, 15)
        Me.rdb_yes.TabIndex = 19
        Me.rdb_yes.TabStop = True
        Me.rdb_yes.Text = "YES"
        Me.rdb_yes.UseVisualStyleBackColor = True
        '
        'rdb_no
        '
        Me.rdb_no.AutoSize = True
        Me.rdb_no.Location = New System.Drawing.Point(71, 3)
        Me.rdb_no.Name = "rdb_no"
        Me.rdb_no.Size = New System.Drawing.Size(39, 15)
        Me.rdb_no.TabIndex = 20
        Me.rdb_no.TabStop = True
        Me.rdb_no.Text = "NO"
        Me.rdb_no.UseVisualStyleBackColor = True
        '
        'Panel4
        '
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.rdb_serial_n)
        Me.Panel4.Controls.Add(Me.rdb_serial_y)
        Me.Panel4.Font = New System.Drawing.Font("Calisto MT", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel4.Location = New System.Drawing.Point(132, 131)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(133, 24)
        Me.Panel4.TabIndex = 7
        '
        'rdb_serial_n
        '
        Me.rdb_serial_n.AutoSize = True
        Me.rdb_serial_n.Location = New System.Drawing.Point(67, 4)
        Me.rdb_serial_n.Name = "rdb_serial_n"
        Me.rdb_serial_n.Size = New System.Drawing.Size(39, 15)
        Me.rdb_serial_n.TabIndex = 9
        Me.rdb_serial_n.TabStop = True
        Me.rdb_serial_n.Text = "NO"
        Me.rdb_serial_n.UseVisualStyleBackColor = True
        '
        'rdb_serial_y
        '
        Me.rdb_serial_y.AutoSize = True
        Me.rdb_serial_y.Location = New System.Drawing.Point(8, 3)
        Me.rdb_serial_y.Name = "rdb_serial_y"
        Me.rdb_serial_y.Size = New System.Drawing.Size(44, 15)
        Me.rdb_serial_y.TabIndex = 8
        Me.rdb_serial_y.TabStop = True
        Me.rdb_serial_y.Text = "YES"
        Me.rdb_serial_y.UseVisualStyleBackColor = True
        '
        'cmb_category
        '
        Me.cmb_category.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.cmb_category.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_category.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb_category.FormattingEnabled = True
        Me.cmb_category.Items.AddRange(New Object() {"------select----------", "soap", "oil", "shampoo", "grocery", "biscuit", "chocolate", "fastfood", "colddrinks", "cream"})
        Me.cmb_category.Location = New System.Drawing.Point(132, 101)
        Me.cmb_category.Name = "cmb_category"
        Me.cmb_category.Size = New System.Drawing.Size(133, 24)
        Me.cmb_category.TabIndex = 6
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(29, 107)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(59, 17)
        Me.Label10.TabIndex = 187
        Me.Label10.Text = "Category"
        '
        'txthsn
        '
        Me.txthsn.BackColor = System.Drawing.Color.White
        Me.txthsn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txthsn.Location = New System.Drawing.Point(444, 43)
        Me.txthsn.Name = "txthsn"
        Me.txthsn.Size = New System.Drawing.Size(148, 21)
        Me.txthsn.TabIndex = 12
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(349, 44)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(68, 17)
        Me.Label6.TabIndex = 86
        Me.Label6.Text = "HSN Code"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(349, 103)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(60, 17)
        Me.Label15.TabIndex = 223
        Me.Label15.Text = "Item Size"
        '
        'txtb_qty
        '
        Me.txtb_qty.BackColor = System.Drawing.Color.White
        Me.txtb_qty.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtb_qty.Location = New System.Drawing.Point(444, 13)
        Me.txtb_qty.Name = "txtb_qty"
        Me.txtb_qty.Size = New System.Drawing.Size(148, 21)
        Me.txtb_qty.TabIndex = 11
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(349, 14)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(61, 17)
        Me.Label5.TabIndex = 84
        Me.Label5.Text = "Quantity"
        '
        'Panel5
        '
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Controls.Add(Me.rdb_size_n)
        Me.Panel5.Controls.Add(Me.rdb_size_y)
        Me.Panel5.Font = New System.Drawing.Font("Calisto MT", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel5.Location = New System.Drawing.Point(444, 102)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(99, 24)
        Me.Panel5.TabIndex = 14
        '
        'rdb_size_n
        '
        Me.rdb_size_n.AutoSize = True
        Me.rdb_size_n.Location = New System.Drawing.Point(49, 2)
        Me.rdb_size_n.Name = "rdb_size_n"
        Me.rdb_size_n.Size = New System.Drawing.Size(39, 15)
        Me.rdb_size_n.TabIndex = 16
        Me.rdb_size_n.TabStop = True
        Me.rdb_size_n.Text = "NO"
        Me.rdb_size_n.UseVisualStyleBackColor = True
        '
        'rdb_size_y
        '
        Me.rdb_size_y.AutoSize = True
        Me.rdb_size_y.Location = New System.Drawing.Point(2, 2)
        Me.rdb_size_y.Name = "rdb_size_y"
        Me.rdb_size_y.Size = New System.Drawing.Size(44, 15)
        Me.rdb_size_y.TabIndex = 15
        Me.rdb_size_y.TabStop = True
        Me.rdb_size_y.Text = "YES"
        Me.rdb_size_y.UseVisualStyleBackColor = True
        '
        'txtb_itemid
        '
        Me.txtb_itemid.BackColor = System.Drawing.Color.White
        Me.txtb_itemid.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtb_itemid.Location = New System.Drawing.Point(132, 12)
        Me.txtb_itemid.Name = "txtb_itemid"
        Me.txtb_itemid.Size = New System.Drawing.Size(133, 21)
        Me.txtb_itemid.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(29, 14)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(67, 17)
        Me.Label3.TabIndex = 63
        Me.Label3.Text = "Item Code"
        '
        'lblitemname
        '
        Me.lblitemname.AutoSize = True
        Me.lblitemname.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblitemname.ForeColor = System.Drawing.Color.Black
        Me.lblitemname.Location = New System.Drawing.Point(29, 45)
        Me.lblitemname.Name = "lblitemname"
        Me.lblitemname.Size = New System.Drawing.Size(71, 17)
        Me.lblitemname.TabIndex = 64
        Me.lblitemname.Text = "Item Name"
        '
        'txtb_itemname
        '
        Me.txtb_itemname.BackColor = System.Drawing.Color.White
        Me.txtb_itemname.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtb_itemname.Location = New System.Drawing.Point(132, 41)
        Me.txtb_itemname.Name = "txtb_itemname"
        Me.txtb_itemname.Size = New System.Drawing.Size(133, 21)
        Me.txtb_itemname.TabIndex = 4
        '
        'cmbgst
        '
        Me.cmbgst.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.cmbgst.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbgst.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbgst.FormattingEnabled = True
        Me.cmbgst.Items.AddRange(New Object() {"--select--", "5", "12", "18", "28"})
        Me.cmbgst.Location = New System.Drawing.Point(132, 164)
        Me.cmbgst.Name = "cmbgst"
        Me.cmbgst.Size = New System.Drawing.Size(133, 24)
        Me.cmbgst.TabIndex = 10
        '
        'lbl_UNIT
        '
        Me.lbl_UNIT.AutoSize = True
        Me.lbl_UNIT.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_UNIT.ForeColor = System.Drawing.Color.Black
        Me.lbl_UNIT.Location = New System.Drawing.Point(29, 71)
        Me.lbl_UNIT.Name = "lbl_UNIT"
        Me.lbl_UNIT.Size = New System.Drawing.Size(35, 17)
        Me.lbl_UNIT.TabIndex = 66
        Me.lbl_UNIT.Text = "Unit"
        '
        'lbl_gst
        '
        Me.lbl_gst.AutoSize = True
        Me.lbl_gst.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_gst.ForeColor = System.Drawing.Color.Black
        Me.lbl_gst.Location = New System.Drawing.Point(29, 167)
        Me.lbl_gst.Name = "lbl_gst"
        Me.lbl_gst.Size = New System.Drawing.Size(59, 17)
        Me.lbl_gst.TabIndex = 68
        Me.lbl_gst.Text = "GST (%)"
        '
        'Panel3
        '
        Me.Panel3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel3.BackColor = System.Drawing.Color.White
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.Label20)
        Me.Panel3.Controls.Add(Me.Label19)
        Me.Panel3.Controls.Add(Me.txt_sale)
        Me.Panel3.Controls.Add(Me.Label4)
        Me.Panel3.Controls.Add(Me.txt_profit)
        Me.Panel3.Controls.Add(Me.Label7)
        Me.Panel3.Controls.Add(Me.txt_man_cost)
        Me.Panel3.Controls.Add(Me.Label8)
        Me.Panel3.Controls.Add(Me.txtb_Purchase_price)
        Me.Panel3.Controls.Add(Me.lbl_Price)
        Me.Panel3.Location = New System.Drawing.Point(662, 233)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(406, 203)
        Me.Panel3.TabIndex = 22
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Red
        Me.Label20.Location = New System.Drawing.Point(14, 109)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(11, 15)
        Me.Label20.TabIndex = 203
        Me.Label20.Text = "*"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Red
        Me.Label19.Location = New System.Drawing.Point(14, 35)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(11, 15)
        Me.Label19.TabIndex = 203
        Me.Label19.Text = "*"
        '
        'txt_sale
        '
        Me.txt_sale.BackColor = System.Drawing.Color.White
        Me.txt_sale.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_sale.Location = New System.Drawing.Point(200, 107)
        Me.txt_sale.Name = "txt_sale"
        Me.txt_sale.Size = New System.Drawing.Size(182, 21)
        Me.txt_sale.TabIndex = 25
        Me.txt_sale.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(23, 109)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(58, 17)
        Me.Label4.TabIndex = 100
        Me.Label4.Text = "Sell Price"
        '
        'txt_profit
        '
        Me.txt_profit.BackColor = System.Drawing.Color.White
        Me.txt_profit.Enabled = False
        Me.txt_profit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_profit.Location = New System.Drawing.Point(200, 144)
        Me.txt_profit.Name = "txt_profit"
        Me.txt_profit.Size = New System.Drawing.Size(182, 21)
        Me.txt_profit.TabIndex = 26
        Me.txt_profit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(24, 145)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(42, 17)
        Me.Label7.TabIndex = 98
        Me.Label7.Text = "Profit"
        '
        'txt_man_cost
        '
        Me.txt_man_cost.BackColor = System.Drawing.Color.White
        Me.txt_man_cost.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_man_cost.Location = New System.Drawing.Point(200, 70)
        Me.txt_man_cost.Name = "txt_man_cost"
        Me.txt_man_cost.Size = New System.Drawing.Size(182, 21)
        Me.txt_man_cost.TabIndex = 24
        Me.txt_man_cost.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(23, 71)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(126, 17)
        Me.Label8.TabIndex = 99
        Me.Label8.Text = "Manufacturing Price"
        '
        'txtb_Purchase_price
        '
        Me.txtb_Purchase_price.BackColor = System.Drawing.Color.White
        Me.txtb_Purchase_price.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtb_Purchase_price.Location = New System.Drawing.Point(200, 34)
        Me.txtb_Purchase_price.Name = "txtb_Purchase_price"
        Me.txtb_Purchase_price.Size = New System.Drawing.Size(182, 21)
        Me.txtb_Purchase_price.TabIndex = 23
        Me.txtb_Purchase_price.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl_Price
        '
        Me.lbl_Price.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbl_Price.AutoSize = True
        Me.lbl_Price.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Price.ForeColor = System.Drawing.Color.Black
        Me.lbl_Price.Location = New System.Drawing.Point(24, 35)
        Me.lbl_Price.Name = "lbl_Price"
        Me.lbl_Price.Size = New System.Drawing.Size(88, 17)
        Me.lbl_Price.TabIndex = 97
        Me.lbl_Price.Text = "Purchase Price"
        '
        'dgv_deadstock
        '
        Me.dgv_deadstock.AllowUserToAddRows = False
        Me.dgv_deadstock.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgv_deadstock.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgv_deadstock.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopCenter
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(110, Byte), Integer))
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv_deadstock.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.dgv_deadstock.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_deadstock.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.deaditemid, Me.ItemName, Me.itmsize, Me.ItemQty, Me.saleRate, Me.deadstock})
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgv_deadstock.DefaultCellStyle = DataGridViewCellStyle5
        Me.dgv_deadstock.EnableHeadersVisualStyles = False
        Me.dgv_deadstock.Location = New System.Drawing.Point(767, 120)
        Me.dgv_deadstock.Name = "dgv_deadstock"
        Me.dgv_deadstock.ReadOnly = True
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.ButtonShadow
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv_deadstock.RowHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.dgv_deadstock.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgv_deadstock.Size = New System.Drawing.Size(406, 154)
        Me.dgv_deadstock.TabIndex = 179
        '
        'deaditemid
        '
        Me.deaditemid.HeaderText = "deaditemid"
        Me.deaditemid.Name = "deaditemid"
        Me.deaditemid.ReadOnly = True
        Me.deaditemid.Visible = False
        '
        'ItemName
        '
        Me.ItemName.HeaderText = "Item Name"
        Me.ItemName.Name = "ItemName"
        Me.ItemName.ReadOnly = True
        '
        'itmsize
        '
        Me.itmsize.HeaderText = "Size"
        Me.itmsize.Name = "itmsize"
        Me.itmsize.ReadOnly = True
        '
        'ItemQty
        '
        Me.ItemQty.HeaderText = "Quantity"
        Me.ItemQty.Name = "ItemQty"
        Me.ItemQty.ReadOnly = True
        '
        'saleRate
        '
        Me.saleRate.HeaderText = "Sale Rate"
        Me.saleRate.Name = "saleRate"
        Me.saleRate.ReadOnly = True
        '
        'deadstock
        '
        Me.deadstock.HeaderText = "deadstock"
        Me.deadstock.Name = "deadstock"
        Me.deadstock.ReadOnly = True
        Me.deadstock.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Calisto MT", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(137, 96)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 18)
        Me.Label2.TabIndex = 180
        Me.Label2.Text = "Current Stock"
        '
        'Label9
        '
        Me.Label9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Calisto MT", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(768, 96)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(133, 18)
        Me.Label9.TabIndex = 181
        Me.Label9.Text = "Current Deadstock"
        '
        'btn_deadstocksave
        '
        Me.btn_deadstocksave.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_deadstocksave.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.btn_deadstocksave.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_deadstocksave.FlatAppearance.BorderColor = System.Drawing.Color.Coral
        Me.btn_deadstocksave.FlatAppearance.BorderSize = 0
        Me.btn_deadstocksave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_deadstocksave.Font = New System.Drawing.Font("Sitka Text", 9.749999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_deadstocksave.ForeColor = System.Drawing.Color.White
        Me.btn_deadstocksave.ImageAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.btn_deadstocksave.Location = New System.Drawing.Point(1070, 543)
        Me.btn_deadstocksave.Name = "btn_deadstocksave"
        Me.btn_deadstocksave.Size = New System.Drawing.Size(136, 30)
        Me.btn_deadstocksave.TabIndex = 27
        Me.btn_deadstocksave.Text = "ADD DEADSTOCK"
        Me.btn_deadstocksave.UseVisualStyleBackColor = False
        Me.btn_deadstocksave.Visible = False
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
        Me.btn_reset.Location = New System.Drawing.Point(963, 543)
        Me.btn_reset.Name = "btn_reset"
        Me.btn_reset.Size = New System.Drawing.Size(100, 30)
        Me.btn_reset.TabIndex = 28
        Me.btn_reset.Text = "RESET"
        Me.btn_reset.UseVisualStyleBackColor = False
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
        Me.btn_save.Location = New System.Drawing.Point(1069, 543)
        Me.btn_save.Name = "btn_save"
        Me.btn_save.Size = New System.Drawing.Size(136, 30)
        Me.btn_save.TabIndex = 27
        Me.btn_save.Text = "ADD STOCK"
        Me.btn_save.UseVisualStyleBackColor = False
        '
        'Label12
        '
        Me.Label12.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Calisto MT", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Red
        Me.Label12.Location = New System.Drawing.Point(764, 278)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(225, 15)
        Me.Label12.TabIndex = 188
        Me.Label12.Text = "*Double click on row to ""ADD STOCK"""
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Calisto MT", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Red
        Me.Label13.Location = New System.Drawing.Point(136, 277)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(262, 15)
        Me.Label13.TabIndex = 189
        Me.Label13.Text = "*Double click on row to ""ADD DEADSTOCK"""
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Label23)
        Me.Panel1.Controls.Add(Me.Label47)
        Me.Panel1.Controls.Add(Me.Panel3)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Location = New System.Drawing.Point(104, 73)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1101, 466)
        Me.Panel1.TabIndex = 1
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Calisto MT", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Red
        Me.Label23.Location = New System.Drawing.Point(138, 24)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(398, 15)
        Me.Label23.TabIndex = 229
        Me.Label23.Text = "*Right click the row to print ""BARCODE"" of Stock as well as DeadStock"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.BackColor = System.Drawing.Color.Transparent
        Me.Label47.Font = New System.Drawing.Font("Calisto MT", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.ForeColor = System.Drawing.Color.Red
        Me.Label47.Location = New System.Drawing.Point(32, 439)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(166, 15)
        Me.Label47.TabIndex = 202
        Me.Label47.Text = "* Please Fill the required fields"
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
        'ErrorProvider10
        '
        Me.ErrorProvider10.ContainerControl = Me
        '
        'Label14
        '
        Me.Label14.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Calisto MT", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(783, 300)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(64, 18)
        Me.Label14.TabIndex = 101
        Me.Label14.Text = "Per Unit"
        '
        'pnl_bar
        '
        Me.pnl_bar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnl_bar.Controls.Add(Me.btnPrntDead)
        Me.pnl_bar.Controls.Add(Me.ComboBox1)
        Me.pnl_bar.Controls.Add(Me.Label34)
        Me.pnl_bar.Controls.Add(Me.btn_cls)
        Me.pnl_bar.Controls.Add(Me.btn_prt)
        Me.pnl_bar.Controls.Add(Me.Label22)
        Me.pnl_bar.Controls.Add(Me.TextBox1)
        Me.pnl_bar.Location = New System.Drawing.Point(543, 195)
        Me.pnl_bar.Name = "pnl_bar"
        Me.pnl_bar.Size = New System.Drawing.Size(423, 66)
        Me.pnl_bar.TabIndex = 228
        Me.pnl_bar.Visible = False
        '
        'btnPrntDead
        '
        Me.btnPrntDead.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrntDead.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.btnPrntDead.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnPrntDead.FlatAppearance.BorderColor = System.Drawing.Color.Coral
        Me.btnPrntDead.FlatAppearance.BorderSize = 0
        Me.btnPrntDead.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPrntDead.Font = New System.Drawing.Font("Sitka Text", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPrntDead.ForeColor = System.Drawing.Color.White
        Me.btnPrntDead.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnPrntDead.Location = New System.Drawing.Point(266, 19)
        Me.btnPrntDead.Name = "btnPrntDead"
        Me.btnPrntDead.Size = New System.Drawing.Size(65, 26)
        Me.btnPrntDead.TabIndex = 210
        Me.btnPrntDead.Text = "PRINT"
        Me.btnPrntDead.UseVisualStyleBackColor = False
        Me.btnPrntDead.Visible = False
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
        Me.btn_prt.UseVisualStyleBackColor = False
        Me.btn_prt.Visible = False
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Calisto MT", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Black
        Me.Label22.Location = New System.Drawing.Point(159, 6)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(28, 15)
        Me.Label22.TabIndex = 207
        Me.Label22.Text = "Qty"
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
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PrintBarcodeToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(146, 26)
        '
        'PrintBarcodeToolStripMenuItem
        '
        Me.PrintBarcodeToolStripMenuItem.Name = "PrintBarcodeToolStripMenuItem"
        Me.PrintBarcodeToolStripMenuItem.Size = New System.Drawing.Size(145, 22)
        Me.PrintBarcodeToolStripMenuItem.Text = "Print Barcode"
        '
        'ContextMenuStrip2
        '
        Me.ContextMenuStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1})
        Me.ContextMenuStrip2.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip2.Size = New System.Drawing.Size(146, 26)
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(145, 22)
        Me.ToolStripMenuItem1.Text = "Print Barcode"
        '
        'uc_add_deadstock
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Controls.Add(Me.pnl_bar)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.btn_deadstocksave)
        Me.Controls.Add(Me.btn_reset)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.dgv_deadstock)
        Me.Controls.Add(Me.btn_save)
        Me.Controls.Add(Me.dgv_Stock)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "uc_add_deadstock"
        Me.Size = New System.Drawing.Size(1310, 612)
        CType(Me.dgv_Stock, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.dgv_deadstock, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnl_bar.ResumeLayout(False)
        Me.pnl_bar.PerformLayout()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ContextMenuStrip2.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents dgv_Stock As System.Windows.Forms.DataGridView
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents btn_save As System.Windows.Forms.Button
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents dgv_deadstock As System.Windows.Forms.DataGridView
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents btn_reset As System.Windows.Forms.Button
    Friend WithEvents btn_deadstocksave As System.Windows.Forms.Button
    Friend WithEvents itemid As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents item_name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents itemsize As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents qty As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents sale_rate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ttp_stockadd As System.Windows.Forms.ToolTip
    Friend WithEvents ttp_deadadd As System.Windows.Forms.ToolTip
    Friend WithEvents ttp_update As System.Windows.Forms.ToolTip
    Friend WithEvents ttp_delete As System.Windows.Forms.ToolTip
    Friend WithEvents ttp_reset As System.Windows.Forms.ToolTip
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents ErrorProvider2 As System.Windows.Forms.ErrorProvider
    Friend WithEvents ErrorProvider3 As System.Windows.Forms.ErrorProvider
    Friend WithEvents ErrorProvider4 As System.Windows.Forms.ErrorProvider
    Friend WithEvents ErrorProvider5 As System.Windows.Forms.ErrorProvider
    Friend WithEvents ErrorProvider6 As System.Windows.Forms.ErrorProvider
    Friend WithEvents ErrorProvider7 As System.Windows.Forms.ErrorProvider
    Friend WithEvents ErrorProvider8 As System.Windows.Forms.ErrorProvider
    Friend WithEvents ErrorProvider9 As System.Windows.Forms.ErrorProvider
    Friend WithEvents ErrorProvider10 As System.Windows.Forms.ErrorProvider
    Friend WithEvents txt_sale As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txt_profit As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txt_man_cost As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtb_Purchase_price As System.Windows.Forms.TextBox
    Friend WithEvents lbl_Price As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents cmbunit As System.Windows.Forms.ComboBox
    Friend WithEvents txtsize As System.Windows.Forms.TextBox
    Friend WithEvents cmb_category As System.Windows.Forms.ComboBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txthsn As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtb_qty As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtb_itemid As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblitemname As System.Windows.Forms.Label
    Friend WithEvents txtb_itemname As System.Windows.Forms.TextBox
    Friend WithEvents cmbgst As System.Windows.Forms.ComboBox
    Friend WithEvents lbl_UNIT As System.Windows.Forms.Label
    Friend WithEvents lbl_gst As System.Windows.Forms.Label
    Friend WithEvents deaditemid As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ItemName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents itmsize As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ItemQty As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents saleRate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents deadstock As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents txt_rack As System.Windows.Forms.TextBox
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents rdb_yes As System.Windows.Forms.RadioButton
    Friend WithEvents rdb_no As System.Windows.Forms.RadioButton
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents rdb_serial_n As System.Windows.Forms.RadioButton
    Friend WithEvents rdb_serial_y As System.Windows.Forms.RadioButton
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents rdb_size_n As System.Windows.Forms.RadioButton
    Friend WithEvents rdb_size_y As System.Windows.Forms.RadioButton
    Friend WithEvents dtpitem_exp As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents pnl_bar As System.Windows.Forms.Panel
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents btn_cls As System.Windows.Forms.Button
    Friend WithEvents btn_prt As System.Windows.Forms.Button
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents PrintBarcodeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContextMenuStrip2 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnPrntDead As System.Windows.Forms.Button
    Friend WithEvents Label23 As System.Windows.Forms.Label
End Class
