<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class uc_search_show_Stocks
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(uc_search_show_Stocks))
        Me.dgv_StockAdd = New System.Windows.Forms.DataGridView()
        Me.item_id = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.item_name = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.catgory = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.itemsize = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.unit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.gst = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.qty = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.sup_name = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.purchase_price = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Sale_price = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Rack_no = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.rdbtn_supplier = New System.Windows.Forms.RadioButton()
        Me.rdbtn_itemnm = New System.Windows.Forms.RadioButton()
        Me.rdbtn_Category = New System.Windows.Forms.RadioButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.rdb_rack = New System.Windows.Forms.RadioButton()
        Me.rdb_barcode = New System.Windows.Forms.RadioButton()
        Me.btnsearch = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.txtb_search = New System.Windows.Forms.TextBox()
        Me.lbl_seach = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.btndel = New System.Windows.Forms.Button()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.PrintBarcodeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.pnl_bar = New System.Windows.Forms.Panel()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.btn_cls = New System.Windows.Forms.Button()
        Me.btn_prt = New System.Windows.Forms.Button()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        CType(Me.dgv_StockAdd, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.pnl_bar.SuspendLayout()
        Me.SuspendLayout()
        '
        'dgv_StockAdd
        '
        Me.dgv_StockAdd.AllowUserToAddRows = False
        Me.dgv_StockAdd.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgv_StockAdd.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgv_StockAdd.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(110, Byte), Integer))
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv_StockAdd.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.dgv_StockAdd.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_StockAdd.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.item_id, Me.item_name, Me.catgory, Me.itemsize, Me.unit, Me.gst, Me.qty, Me.sup_name, Me.purchase_price, Me.Sale_price, Me.Rack_no})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgv_StockAdd.DefaultCellStyle = DataGridViewCellStyle2
        Me.dgv_StockAdd.EnableHeadersVisualStyles = False
        Me.dgv_StockAdd.Location = New System.Drawing.Point(31, 226)
        Me.dgv_StockAdd.Name = "dgv_StockAdd"
        Me.dgv_StockAdd.ReadOnly = True
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.ButtonShadow
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv_StockAdd.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.dgv_StockAdd.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgv_StockAdd.Size = New System.Drawing.Size(1118, 174)
        Me.dgv_StockAdd.TabIndex = 7
        '
        'item_id
        '
        Me.item_id.HeaderText = "Item Code"
        Me.item_id.Name = "item_id"
        Me.item_id.ReadOnly = True
        '
        'item_name
        '
        Me.item_name.HeaderText = "Item Name"
        Me.item_name.Name = "item_name"
        Me.item_name.ReadOnly = True
        '
        'catgory
        '
        Me.catgory.HeaderText = "Category"
        Me.catgory.Name = "catgory"
        Me.catgory.ReadOnly = True
        '
        'itemsize
        '
        Me.itemsize.HeaderText = "Size"
        Me.itemsize.Name = "itemsize"
        Me.itemsize.ReadOnly = True
        '
        'unit
        '
        Me.unit.HeaderText = "Unit"
        Me.unit.Name = "unit"
        Me.unit.ReadOnly = True
        '
        'gst
        '
        Me.gst.HeaderText = "GST(%)"
        Me.gst.Name = "gst"
        Me.gst.ReadOnly = True
        '
        'qty
        '
        Me.qty.HeaderText = "Quantity"
        Me.qty.Name = "qty"
        Me.qty.ReadOnly = True
        '
        'sup_name
        '
        Me.sup_name.HeaderText = "Supplier"
        Me.sup_name.Name = "sup_name"
        Me.sup_name.ReadOnly = True
        '
        'purchase_price
        '
        Me.purchase_price.HeaderText = "Purchase Price"
        Me.purchase_price.Name = "purchase_price"
        Me.purchase_price.ReadOnly = True
        '
        'Sale_price
        '
        Me.Sale_price.HeaderText = "Sale Price"
        Me.Sale_price.Name = "Sale_price"
        Me.Sale_price.ReadOnly = True
        '
        'Rack_no
        '
        Me.Rack_no.HeaderText = "Rack_no"
        Me.Rack_no.Name = "Rack_no"
        Me.Rack_no.ReadOnly = True
        '
        'Panel3
        '
        Me.Panel3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel3.BackColor = System.Drawing.Color.White
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.Label13)
        Me.Panel3.Controls.Add(Me.dgv_StockAdd)
        Me.Panel3.Location = New System.Drawing.Point(64, 76)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1183, 436)
        Me.Panel3.TabIndex = 167
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Calisto MT", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Red
        Me.Label13.Location = New System.Drawing.Point(28, 403)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(237, 15)
        Me.Label13.TabIndex = 228
        Me.Label13.Text = "*Right click the row to print ""BARCODE"""
        '
        'rdbtn_supplier
        '
        Me.rdbtn_supplier.AutoSize = True
        Me.rdbtn_supplier.BackColor = System.Drawing.Color.Transparent
        Me.rdbtn_supplier.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdbtn_supplier.ForeColor = System.Drawing.Color.Black
        Me.rdbtn_supplier.Location = New System.Drawing.Point(55, 95)
        Me.rdbtn_supplier.Name = "rdbtn_supplier"
        Me.rdbtn_supplier.Size = New System.Drawing.Size(111, 21)
        Me.rdbtn_supplier.TabIndex = 5
        Me.rdbtn_supplier.TabStop = True
        Me.rdbtn_supplier.Text = "Supplier Name"
        Me.rdbtn_supplier.UseVisualStyleBackColor = False
        '
        'rdbtn_itemnm
        '
        Me.rdbtn_itemnm.AutoSize = True
        Me.rdbtn_itemnm.BackColor = System.Drawing.Color.Transparent
        Me.rdbtn_itemnm.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdbtn_itemnm.ForeColor = System.Drawing.Color.Black
        Me.rdbtn_itemnm.Location = New System.Drawing.Point(56, 25)
        Me.rdbtn_itemnm.Name = "rdbtn_itemnm"
        Me.rdbtn_itemnm.Size = New System.Drawing.Size(89, 21)
        Me.rdbtn_itemnm.TabIndex = 3
        Me.rdbtn_itemnm.TabStop = True
        Me.rdbtn_itemnm.Text = "Item Name"
        Me.rdbtn_itemnm.UseVisualStyleBackColor = False
        '
        'rdbtn_Category
        '
        Me.rdbtn_Category.AutoSize = True
        Me.rdbtn_Category.BackColor = System.Drawing.Color.Transparent
        Me.rdbtn_Category.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdbtn_Category.ForeColor = System.Drawing.Color.Black
        Me.rdbtn_Category.Location = New System.Drawing.Point(56, 71)
        Me.rdbtn_Category.Name = "rdbtn_Category"
        Me.rdbtn_Category.Size = New System.Drawing.Size(77, 21)
        Me.rdbtn_Category.TabIndex = 4
        Me.rdbtn_Category.TabStop = True
        Me.rdbtn_Category.Text = "Category"
        Me.rdbtn_Category.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.White
        Me.GroupBox1.Controls.Add(Me.rdb_rack)
        Me.GroupBox1.Controls.Add(Me.rdbtn_supplier)
        Me.GroupBox1.Controls.Add(Me.rdbtn_itemnm)
        Me.GroupBox1.Controls.Add(Me.rdbtn_Category)
        Me.GroupBox1.Controls.Add(Me.rdb_barcode)
        Me.GroupBox1.Font = New System.Drawing.Font("Calisto MT", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Black
        Me.GroupBox1.Location = New System.Drawing.Point(74, 15)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(208, 142)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "   Search By"
        '
        'rdb_rack
        '
        Me.rdb_rack.AutoSize = True
        Me.rdb_rack.BackColor = System.Drawing.Color.Transparent
        Me.rdb_rack.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdb_rack.ForeColor = System.Drawing.Color.Black
        Me.rdb_rack.Location = New System.Drawing.Point(55, 118)
        Me.rdb_rack.Name = "rdb_rack"
        Me.rdb_rack.Size = New System.Drawing.Size(78, 21)
        Me.rdb_rack.TabIndex = 7
        Me.rdb_rack.TabStop = True
        Me.rdb_rack.Text = "Rack No."
        Me.rdb_rack.UseVisualStyleBackColor = False
        '
        'rdb_barcode
        '
        Me.rdb_barcode.AutoSize = True
        Me.rdb_barcode.BackColor = System.Drawing.Color.Transparent
        Me.rdb_barcode.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdb_barcode.ForeColor = System.Drawing.Color.Black
        Me.rdb_barcode.Location = New System.Drawing.Point(56, 48)
        Me.rdb_barcode.Name = "rdb_barcode"
        Me.rdb_barcode.Size = New System.Drawing.Size(71, 21)
        Me.rdb_barcode.TabIndex = 6
        Me.rdb_barcode.TabStop = True
        Me.rdb_barcode.Text = "Barcode"
        Me.rdb_barcode.UseVisualStyleBackColor = False
        '
        'btnsearch
        '
        Me.btnsearch.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.btnsearch.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnsearch.FlatAppearance.BorderColor = System.Drawing.Color.Coral
        Me.btnsearch.FlatAppearance.BorderSize = 0
        Me.btnsearch.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnsearch.Font = New System.Drawing.Font("Sitka Text", 9.749999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnsearch.ForeColor = System.Drawing.Color.White
        Me.btnsearch.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnsearch.Location = New System.Drawing.Point(552, 23)
        Me.btnsearch.Name = "btnsearch"
        Me.btnsearch.Size = New System.Drawing.Size(100, 30)
        Me.btnsearch.TabIndex = 7
        Me.btnsearch.Text = "SEARCH"
        Me.btnsearch.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.btnsearch)
        Me.Panel1.Controls.Add(Me.txtb_search)
        Me.Panel1.Controls.Add(Me.lbl_seach)
        Me.Panel1.Location = New System.Drawing.Point(339, 44)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(746, 82)
        Me.Panel1.TabIndex = 166
        '
        'txtb_search
        '
        Me.txtb_search.BackColor = System.Drawing.Color.White
        Me.txtb_search.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtb_search.Location = New System.Drawing.Point(115, 29)
        Me.txtb_search.Name = "txtb_search"
        Me.txtb_search.Size = New System.Drawing.Size(413, 23)
        Me.txtb_search.TabIndex = 6
        '
        'lbl_seach
        '
        Me.lbl_seach.AutoSize = True
        Me.lbl_seach.BackColor = System.Drawing.Color.Transparent
        Me.lbl_seach.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_seach.ForeColor = System.Drawing.Color.Black
        Me.lbl_seach.Location = New System.Drawing.Point(26, 29)
        Me.lbl_seach.Name = "lbl_seach"
        Me.lbl_seach.Size = New System.Drawing.Size(71, 17)
        Me.lbl_seach.TabIndex = 4
        Me.lbl_seach.Text = "Item Name"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Calisto MT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(109, 63)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(120, 24)
        Me.Label1.TabIndex = 160
        Me.Label1.Text = "View Stock "
        '
        'Panel2
        '
        Me.Panel2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.GroupBox1)
        Me.Panel2.Controls.Add(Me.Panel1)
        Me.Panel2.Location = New System.Drawing.Point(96, 107)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1118, 175)
        Me.Panel2.TabIndex = 1
        '
        'btndel
        '
        Me.btndel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btndel.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(73, Byte), Integer))
        Me.btndel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btndel.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btndel.FlatAppearance.BorderSize = 0
        Me.btndel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btndel.Font = New System.Drawing.Font("Sitka Text", 9.749999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btndel.ForeColor = System.Drawing.Color.White
        Me.btndel.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btndel.Location = New System.Drawing.Point(1149, 517)
        Me.btndel.Name = "btndel"
        Me.btndel.Size = New System.Drawing.Size(98, 32)
        Me.btndel.TabIndex = 8
        Me.btndel.Text = "DELETE"
        Me.btndel.UseVisualStyleBackColor = False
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
        'pnl_bar
        '
        Me.pnl_bar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnl_bar.Controls.Add(Me.ComboBox1)
        Me.pnl_bar.Controls.Add(Me.Label34)
        Me.pnl_bar.Controls.Add(Me.btn_cls)
        Me.pnl_bar.Controls.Add(Me.btn_prt)
        Me.pnl_bar.Controls.Add(Me.Label33)
        Me.pnl_bar.Controls.Add(Me.TextBox1)
        Me.pnl_bar.Location = New System.Drawing.Point(448, 372)
        Me.pnl_bar.Name = "pnl_bar"
        Me.pnl_bar.Size = New System.Drawing.Size(423, 66)
        Me.pnl_bar.TabIndex = 227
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
        'uc_search_show_Stocks
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Controls.Add(Me.pnl_bar)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btndel)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel3)
        Me.DoubleBuffered = True
        Me.Name = "uc_search_show_Stocks"
        Me.Size = New System.Drawing.Size(1310, 612)
        CType(Me.dgv_StockAdd, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.pnl_bar.ResumeLayout(False)
        Me.pnl_bar.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents dgv_StockAdd As System.Windows.Forms.DataGridView
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents rdbtn_supplier As System.Windows.Forms.RadioButton
    Friend WithEvents rdbtn_itemnm As System.Windows.Forms.RadioButton
    Friend WithEvents rdbtn_Category As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents btnsearch As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents txtb_search As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents btndel As System.Windows.Forms.Button
    Friend WithEvents rdb_rack As System.Windows.Forms.RadioButton
    Friend WithEvents rdb_barcode As System.Windows.Forms.RadioButton
    Friend WithEvents lbl_seach As System.Windows.Forms.Label
    Friend WithEvents item_id As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents item_name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents catgory As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents itemsize As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents unit As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents gst As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents qty As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents sup_name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents purchase_price As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Sale_price As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rack_no As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents PrintBarcodeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents pnl_bar As System.Windows.Forms.Panel
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents btn_cls As System.Windows.Forms.Button
    Friend WithEvents btn_prt As System.Windows.Forms.Button
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
End Class
