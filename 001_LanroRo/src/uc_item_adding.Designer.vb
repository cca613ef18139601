<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class uc_item_adding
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lbl_itemcode = New System.Windows.Forms.Label()
        Me.txtb_itemcode = New System.Windows.Forms.TextBox()
        Me.lbl_itemname = New System.Windows.Forms.Label()
        Me.txtb_itemname = New System.Windows.Forms.TextBox()
        Me.lbl_size = New System.Windows.Forms.Label()
        Me.txtsize = New System.Windows.Forms.TextBox()
        Me.lbl_hsncode = New System.Windows.Forms.Label()
        Me.txtb_hsncode = New System.Windows.Forms.TextBox()
        Me.lbl_unit = New System.Windows.Forms.Label()
        Me.cmb_unit = New System.Windows.Forms.ComboBox()
        Me.lbl_price = New System.Windows.Forms.Label()
        Me.txtb_price = New System.Windows.Forms.TextBox()
        Me.lbl_gst = New System.Windows.Forms.Label()
        Me.cmbgst = New System.Windows.Forms.ComboBox()
        Me.btn_save = New System.Windows.Forms.Button()
        Me.btn_reset = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.cmb_search = New System.Windows.Forms.ComboBox()
        Me.txtsearch = New System.Windows.Forms.TextBox()
        Me.btn_search = New System.Windows.Forms.Button()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.dgv_view_item_id = New System.Windows.Forms.DataGridView()
        Me.item_code = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.item_name = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.itemsize = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.hsn_code = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.unit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.price = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.gst = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.btn_modify = New System.Windows.Forms.Button()
        Me.btn_delete = New System.Windows.Forms.Button()
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.ErrorProvider2 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.ErrorProvider3 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.ErrorProvider4 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.ErrorProvider5 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.dgv_view_item_id, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.Font = New System.Drawing.Font("Calisto MT", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(107, 28)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(119, 22)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Item Details"
        '
        'Panel2
        '
        Me.Panel2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Panel1)
        Me.Panel2.Location = New System.Drawing.Point(69, 41)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1166, 200)
        Me.Panel2.TabIndex = 2
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.lbl_itemcode)
        Me.Panel1.Controls.Add(Me.txtb_itemcode)
        Me.Panel1.Controls.Add(Me.lbl_itemname)
        Me.Panel1.Controls.Add(Me.txtb_itemname)
        Me.Panel1.Controls.Add(Me.lbl_size)
        Me.Panel1.Controls.Add(Me.txtsize)
        Me.Panel1.Controls.Add(Me.lbl_hsncode)
        Me.Panel1.Controls.Add(Me.txtb_hsncode)
        Me.Panel1.Controls.Add(Me.lbl_unit)
        Me.Panel1.Controls.Add(Me.cmb_unit)
        Me.Panel1.Controls.Add(Me.lbl_price)
        Me.Panel1.Controls.Add(Me.txtb_price)
        Me.Panel1.Controls.Add(Me.lbl_gst)
        Me.Panel1.Controls.Add(Me.cmbgst)
        Me.Panel1.Location = New System.Drawing.Point(26, 23)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1110, 150)
        Me.Panel1.TabIndex = 3
        '
        'lbl_itemcode
        '
        Me.lbl_itemcode.AutoSize = True
        Me.lbl_itemcode.BackColor = System.Drawing.Color.Transparent
        Me.lbl_itemcode.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_itemcode.ForeColor = System.Drawing.Color.Black
        Me.lbl_itemcode.Location = New System.Drawing.Point(22, 26)
        Me.lbl_itemcode.Name = "lbl_itemcode"
        Me.lbl_itemcode.Size = New System.Drawing.Size(67, 17)
        Me.lbl_itemcode.TabIndex = 4
        Me.lbl_itemcode.Text = "Item Code"
        '
        'txtb_itemcode
        '
        Me.txtb_itemcode.BackColor = System.Drawing.Color.White
        Me.txtb_itemcode.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtb_itemcode.ForeColor = System.Drawing.Color.Black
        Me.txtb_itemcode.Location = New System.Drawing.Point(145, 20)
        Me.txtb_itemcode.Name = "txtb_itemcode"
        Me.txtb_itemcode.Size = New System.Drawing.Size(168, 23)
        Me.txtb_itemcode.TabIndex = 5
        '
        'lbl_itemname
        '
        Me.lbl_itemname.AutoSize = True
        Me.lbl_itemname.BackColor = System.Drawing.Color.Transparent
        Me.lbl_itemname.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_itemname.ForeColor = System.Drawing.Color.Black
        Me.lbl_itemname.Location = New System.Drawing.Point(22, 77)
        Me.lbl_itemname.Name = "lbl_itemname"
        Me.lbl_itemname.Size = New System.Drawing.Size(70, 17)
        Me.lbl_itemname.TabIndex = 6
        Me.lbl_itemname.Text = "Item Name"
        '
        'txtb_itemname
        '
        Me.txtb_itemname.BackColor = System.Drawing.Color.White
        Me.txtb_itemname.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtb_itemname.ForeColor = System.Drawing.Color.Black
        Me.txtb_itemname.Location = New System.Drawing.Point(145, 74)
        Me.txtb_itemname.Name = "txtb_itemname"
        Me.txtb_itemname.Size = New System.Drawing.Size(168, 23)
        Me.txtb_itemname.TabIndex = 7
        '
        'lbl_size
        '
        Me.lbl_size.AutoSize = True
        Me.lbl_size.BackColor = System.Drawing.Color.Transparent
        Me.lbl_size.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_size.ForeColor = System.Drawing.Color.Black
        Me.lbl_size.Location = New System.Drawing.Point(22, 122)
        Me.lbl_size.Name = "lbl_size"
        Me.lbl_size.Size = New System.Drawing.Size(30, 17)
        Me.lbl_size.TabIndex = 8
        Me.lbl_size.Text = "Size"
        '
        'txtsize
        '
        Me.txtsize.BackColor = System.Drawing.Color.White
        Me.txtsize.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtsize.ForeColor = System.Drawing.Color.Black
        Me.txtsize.Location = New System.Drawing.Point(145, 118)
        Me.txtsize.Name = "txtsize"
        Me.txtsize.Size = New System.Drawing.Size(168, 23)
        Me.txtsize.TabIndex = 9
        '
        'lbl_hsncode
        '
        Me.lbl_hsncode.AutoSize = True
        Me.lbl_hsncode.BackColor = System.Drawing.Color.Transparent
        Me.lbl_hsncode.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_hsncode.ForeColor = System.Drawing.Color.Black
        Me.lbl_hsncode.Location = New System.Drawing.Point(390, 26)
        Me.lbl_hsncode.Name = "lbl_hsncode"
        Me.lbl_hsncode.Size = New System.Drawing.Size(63, 17)
        Me.lbl_hsncode.TabIndex = 10
        Me.lbl_hsncode.Text = "HSN Code"
        '
        'txtb_hsncode
        '
        Me.txtb_hsncode.BackColor = System.Drawing.Color.White
        Me.txtb_hsncode.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtb_hsncode.ForeColor = System.Drawing.Color.Black
        Me.txtb_hsncode.Location = New System.Drawing.Point(538, 20)
        Me.txtb_hsncode.Name = "txtb_hsncode"
        Me.txtb_hsncode.Size = New System.Drawing.Size(168, 23)
        Me.txtb_hsncode.TabIndex = 11
        '
        'lbl_unit
        '
        Me.lbl_unit.AutoSize = True
        Me.lbl_unit.BackColor = System.Drawing.Color.Transparent
        Me.lbl_unit.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_unit.ForeColor = System.Drawing.Color.Black
        Me.lbl_unit.Location = New System.Drawing.Point(390, 77)
        Me.lbl_unit.Name = "lbl_unit"
        Me.lbl_unit.Size = New System.Drawing.Size(30, 17)
        Me.lbl_unit.TabIndex = 12
        Me.lbl_unit.Text = "Unit"
        '
        'cmb_unit
        '
        Me.cmb_unit.BackColor = System.Drawing.Color.White
        Me.cmb_unit.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_unit.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb_unit.ForeColor = System.Drawing.Color.Black
        Me.cmb_unit.FormattingEnabled = True
        Me.cmb_unit.Location = New System.Drawing.Point(538, 74)
        Me.cmb_unit.Name = "cmb_unit"
        Me.cmb_unit.Size = New System.Drawing.Size(168, 23)
        Me.cmb_unit.TabIndex = 13
        '
        'lbl_price
        '
        Me.lbl_price.AutoSize = True
        Me.lbl_price.BackColor = System.Drawing.Color.Transparent
        Me.lbl_price.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_price.ForeColor = System.Drawing.Color.Black
        Me.lbl_price.Location = New System.Drawing.Point(785, 26)
        Me.lbl_price.Name = "lbl_price"
        Me.lbl_price.Size = New System.Drawing.Size(36, 17)
        Me.lbl_price.TabIndex = 14
        Me.lbl_price.Text = "Price"
        '
        'txtb_price
        '
        Me.txtb_price.BackColor = System.Drawing.Color.White
        Me.txtb_price.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtb_price.ForeColor = System.Drawing.Color.Black
        Me.txtb_price.Location = New System.Drawing.Point(919, 20)
        Me.txtb_price.Name = "txtb_price"
        Me.txtb_price.Size = New System.Drawing.Size(168, 23)
        Me.txtb_price.TabIndex = 15
        '
        'lbl_gst
        '
        Me.lbl_gst.AutoSize = True
        Me.lbl_gst.BackColor = System.Drawing.Color.Transparent
        Me.lbl_gst.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_gst.ForeColor = System.Drawing.Color.Black
        Me.lbl_gst.Location = New System.Drawing.Point(785, 77)
        Me.lbl_gst.Name = "lbl_gst"
        Me.lbl_gst.Size = New System.Drawing.Size(52, 17)
        Me.lbl_gst.TabIndex = 16
        Me.lbl_gst.Text = "GST (%)"
        '
        'cmbgst
        '
        Me.cmbgst.BackColor = System.Drawing.Color.White
        Me.cmbgst.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbgst.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbgst.ForeColor = System.Drawing.Color.Black
        Me.cmbgst.FormattingEnabled = True
        Me.cmbgst.Location = New System.Drawing.Point(919, 74)
        Me.cmbgst.Name = "cmbgst"
        Me.cmbgst.Size = New System.Drawing.Size(168, 23)
        Me.cmbgst.TabIndex = 17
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
        Me.btn_save.Location = New System.Drawing.Point(1029, 247)
        Me.btn_save.Name = "btn_save"
        Me.btn_save.Size = New System.Drawing.Size(100, 30)
        Me.btn_save.TabIndex = 18
        Me.btn_save.Text = "SAVE"
        Me.btn_save.UseVisualStyleBackColor = False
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
        Me.btn_reset.Location = New System.Drawing.Point(1135, 247)
        Me.btn_reset.Name = "btn_reset"
        Me.btn_reset.Size = New System.Drawing.Size(100, 30)
        Me.btn_reset.TabIndex = 19
        Me.btn_reset.Text = "RESET"
        Me.btn_reset.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(66, 290)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(64, 17)
        Me.Label4.TabIndex = 20
        Me.Label4.Text = "Search by "
        '
        'cmb_search
        '
        Me.cmb_search.BackColor = System.Drawing.Color.White
        Me.cmb_search.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_search.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb_search.ForeColor = System.Drawing.Color.Black
        Me.cmb_search.FormattingEnabled = True
        Me.cmb_search.Items.AddRange(New Object() {"--select--", "Item Name", "Size", "Unit"})
        Me.cmb_search.Location = New System.Drawing.Point(159, 287)
        Me.cmb_search.Name = "cmb_search"
        Me.cmb_search.Size = New System.Drawing.Size(173, 23)
        Me.cmb_search.TabIndex = 21
        '
        'txtsearch
        '
        Me.txtsearch.BackColor = System.Drawing.Color.White
        Me.txtsearch.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtsearch.ForeColor = System.Drawing.Color.Black
        Me.txtsearch.Location = New System.Drawing.Point(360, 287)
        Me.txtsearch.Name = "txtsearch"
        Me.txtsearch.Size = New System.Drawing.Size(245, 23)
        Me.txtsearch.TabIndex = 22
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
        Me.btn_search.Location = New System.Drawing.Point(638, 283)
        Me.btn_search.Name = "btn_search"
        Me.btn_search.Size = New System.Drawing.Size(100, 30)
        Me.btn_search.TabIndex = 23
        Me.btn_search.Text = "SEARCH"
        Me.btn_search.UseVisualStyleBackColor = False
        '
        'Panel3
        '
        Me.Panel3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel3.Controls.Add(Me.dgv_view_item_id)
        Me.Panel3.Location = New System.Drawing.Point(43, 322)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1224, 205)
        Me.Panel3.TabIndex = 24
        '
        'dgv_view_item_id
        '
        Me.dgv_view_item_id.AllowUserToAddRows = False
        Me.dgv_view_item_id.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgv_view_item_id.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgv_view_item_id.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(110, Byte), Integer))
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv_view_item_id.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.dgv_view_item_id.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_view_item_id.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.item_code, Me.item_name, Me.itemsize, Me.hsn_code, Me.unit, Me.price, Me.gst})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgv_view_item_id.DefaultCellStyle = DataGridViewCellStyle2
        Me.dgv_view_item_id.EnableHeadersVisualStyles = False
        Me.dgv_view_item_id.Location = New System.Drawing.Point(26, 2)
        Me.dgv_view_item_id.Name = "dgv_view_item_id"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.ButtonShadow
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv_view_item_id.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.dgv_view_item_id.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgv_view_item_id.Size = New System.Drawing.Size(1166, 201)
        Me.dgv_view_item_id.TabIndex = 25
        '
        'item_code
        '
        Me.item_code.HeaderText = "Item Code"
        Me.item_code.Name = "item_code"
        Me.item_code.ReadOnly = True
        '
        'item_name
        '
        Me.item_name.HeaderText = "Item Name"
        Me.item_name.Name = "item_name"
        '
        'itemsize
        '
        Me.itemsize.HeaderText = "Size"
        Me.itemsize.Name = "itemsize"
        Me.itemsize.ReadOnly = True
        '
        'hsn_code
        '
        Me.hsn_code.HeaderText = "HSN Code"
        Me.hsn_code.Name = "hsn_code"
        '
        'unit
        '
        Me.unit.HeaderText = "Unit"
        Me.unit.Name = "unit"
        Me.unit.ReadOnly = True
        '
        'price
        '
        Me.price.HeaderText = "Price"
        Me.price.Name = "price"
        '
        'gst
        '
        Me.gst.HeaderText = "GST (%)"
        Me.gst.Name = "gst"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Calisto MT", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Red
        Me.Label13.Location = New System.Drawing.Point(66, 537)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(370, 15)
        Me.Label13.TabIndex = 26
        Me.Label13.Text = "*Edit a row and click UPDATE, or select a row and click DELETE"
        '
        'btn_modify
        '
        Me.btn_modify.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_modify.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.btn_modify.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_modify.FlatAppearance.BorderColor = System.Drawing.Color.Coral
        Me.btn_modify.FlatAppearance.BorderSize = 0
        Me.btn_modify.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_modify.Font = New System.Drawing.Font("Sitka Text", 9.749999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_modify.ForeColor = System.Drawing.Color.White
        Me.btn_modify.Location = New System.Drawing.Point(1029, 534)
        Me.btn_modify.Name = "btn_modify"
        Me.btn_modify.Size = New System.Drawing.Size(100, 30)
        Me.btn_modify.TabIndex = 27
        Me.btn_modify.Text = "UPDATE"
        Me.btn_modify.UseVisualStyleBackColor = False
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
        Me.btn_delete.Location = New System.Drawing.Point(1135, 534)
        Me.btn_delete.Name = "btn_delete"
        Me.btn_delete.Size = New System.Drawing.Size(100, 30)
        Me.btn_delete.TabIndex = 28
        Me.btn_delete.Text = "DELETE"
        Me.btn_delete.UseVisualStyleBackColor = False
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
        'uc_item_adding
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.btn_save)
        Me.Controls.Add(Me.btn_reset)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.cmb_search)
        Me.Controls.Add(Me.txtsearch)
        Me.Controls.Add(Me.btn_search)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.btn_modify)
        Me.Controls.Add(Me.btn_delete)
        Me.Name = "uc_item_adding"
        Me.Size = New System.Drawing.Size(1305, 576)
        CType(Me.dgv_view_item_id, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lbl_itemcode As System.Windows.Forms.Label
    Friend WithEvents txtb_itemcode As System.Windows.Forms.TextBox
    Friend WithEvents lbl_itemname As System.Windows.Forms.Label
    Friend WithEvents txtb_itemname As System.Windows.Forms.TextBox
    Friend WithEvents lbl_size As System.Windows.Forms.Label
    Friend WithEvents txtsize As System.Windows.Forms.TextBox
    Friend WithEvents lbl_hsncode As System.Windows.Forms.Label
    Friend WithEvents txtb_hsncode As System.Windows.Forms.TextBox
    Friend WithEvents lbl_unit As System.Windows.Forms.Label
    Friend WithEvents cmb_unit As System.Windows.Forms.ComboBox
    Friend WithEvents lbl_price As System.Windows.Forms.Label
    Friend WithEvents txtb_price As System.Windows.Forms.TextBox
    Friend WithEvents lbl_gst As System.Windows.Forms.Label
    Friend WithEvents cmbgst As System.Windows.Forms.ComboBox
    Friend WithEvents btn_save As System.Windows.Forms.Button
    Friend WithEvents btn_reset As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cmb_search As System.Windows.Forms.ComboBox
    Friend WithEvents txtsearch As System.Windows.Forms.TextBox
    Friend WithEvents btn_search As System.Windows.Forms.Button
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents dgv_view_item_id As System.Windows.Forms.DataGridView
    Friend WithEvents item_code As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents item_name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents itemsize As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents hsn_code As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents unit As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents price As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents gst As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents btn_modify As System.Windows.Forms.Button
    Friend WithEvents btn_delete As System.Windows.Forms.Button
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents ErrorProvider2 As System.Windows.Forms.ErrorProvider
    Friend WithEvents ErrorProvider3 As System.Windows.Forms.ErrorProvider
    Friend WithEvents ErrorProvider4 As System.Windows.Forms.ErrorProvider
    Friend WithEvents ErrorProvider5 As System.Windows.Forms.ErrorProvider

End Class
