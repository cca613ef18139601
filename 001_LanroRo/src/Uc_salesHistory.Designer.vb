<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Uc_salesHistory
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
    Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
    Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
    Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
    Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
    Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
    Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
    Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Uc_salesHistory))
        Me.dgv_saleshistry = New System.Windows.Forms.DataGridView
        Me.Bill_Id = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Dat = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Customer_Name = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Item_Name = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.itemsize = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Quantity = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.price = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.gst = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.total = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.unit = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.txtinvoice = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.lblcustomernme = New System.Windows.Forms.Label
        Me.txtb_itemnm = New System.Windows.Forms.TextBox
        Me.txtb_customername = New System.Windows.Forms.TextBox
        Me.btn_Showall = New System.Windows.Forms.Button
        Me.lblitemnme = New System.Windows.Forms.Label
        Me.btn_seach = New System.Windows.Forms.Button
        Me.btn_thismonth = New System.Windows.Forms.Button
        Me.btn_lastmonth = New System.Windows.Forms.Button
        Me.dgvbill = New System.Windows.Forms.DataGridView
        Me.SNO = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Item_Code = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.itm_name = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.itm_size = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.QTY = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.itm_unit = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.itm_prc = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DISC = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.itm_gst = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GST_VALUE = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AMOUNT = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.hsn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.qty_subunit = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.discamt = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.lbl_saleshistry = New System.Windows.Forms.Label
        Me.panel1 = New System.Windows.Forms.Panel
        Me.Label13 = New System.Windows.Forms.Label
        Me.btn_Delete = New System.Windows.Forms.Button
        Me.btn_print = New System.Windows.Forms.Button
        Me.Uc_salesReturn1 = New LanroRo.uc_salesReturn
        CType(Me.dgv_saleshistry, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.dgvbill, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'dgv_saleshistry
        '
        Me.dgv_saleshistry.AllowUserToAddRows = False
        Me.dgv_saleshistry.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgv_saleshistry.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgv_saleshistry.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(110, Byte), Integer))
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv_saleshistry.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.dgv_saleshistry.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_saleshistry.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Bill_Id, Me.Dat, Me.Customer_Name, Me.Item_Name, Me.itemsize, Me.Quantity, Me.price, Me.gst, Me.total, Me.unit})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.ActiveCaptionText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgv_saleshistry.DefaultCellStyle = DataGridViewCellStyle2
        Me.dgv_saleshistry.EnableHeadersVisualStyles = False
        Me.dgv_saleshistry.Location = New System.Drawing.Point(236, 276)
        Me.dgv_saleshistry.Name = "dgv_saleshistry"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.ButtonShadow
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv_saleshistry.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.dgv_saleshistry.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgv_saleshistry.Size = New System.Drawing.Size(845, 217)
        Me.dgv_saleshistry.TabIndex = 276
        '
        'Bill_Id
        '
        Me.Bill_Id.HeaderText = "Invoice No."
        Me.Bill_Id.Name = "Bill_Id"
        '
        'Dat
        '
        Me.Dat.HeaderText = "Invoice Date"
        Me.Dat.Name = "Dat"
        '
        'Customer_Name
        '
        Me.Customer_Name.HeaderText = "Customer Name"
        Me.Customer_Name.Name = "Customer_Name"
        '
        'Item_Name
        '
        Me.Item_Name.HeaderText = "Item Name"
        Me.Item_Name.Name = "Item_Name"
        '
        'itemsize
        '
        Me.itemsize.HeaderText = "Size"
        Me.itemsize.Name = "itemsize"
        '
        'Quantity
        '
        Me.Quantity.HeaderText = "Quantity"
        Me.Quantity.Name = "Quantity"
        '
        'price
        '
        Me.price.HeaderText = "Price/Unit"
        Me.price.Name = "price"
        '
        'gst
        '
        Me.gst.HeaderText = "GST Value"
        Me.gst.Name = "gst"
        '
        'total
        '
        Me.total.HeaderText = "Total Price"
        Me.total.Name = "total"
        '
        'unit
        '
        Me.unit.HeaderText = "unit"
        Me.unit.Name = "unit"
        Me.unit.Visible = False
        '
        'Panel2
        '
        Me.Panel2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.txtinvoice)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Controls.Add(Me.lblcustomernme)
        Me.Panel2.Controls.Add(Me.txtb_itemnm)
        Me.Panel2.Controls.Add(Me.txtb_customername)
        Me.Panel2.Controls.Add(Me.btn_Showall)
        Me.Panel2.Controls.Add(Me.lblitemnme)
        Me.Panel2.Controls.Add(Me.btn_seach)
        Me.Panel2.Controls.Add(Me.btn_thismonth)
        Me.Panel2.Controls.Add(Me.btn_lastmonth)
        Me.Panel2.Location = New System.Drawing.Point(33, 33)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(845, 150)
        Me.Panel2.TabIndex = 24
        '
        'txtinvoice
        '
        Me.txtinvoice.BackColor = System.Drawing.Color.White
        Me.txtinvoice.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtinvoice.Location = New System.Drawing.Point(226, 21)
        Me.txtinvoice.Name = "txtinvoice"
        Me.txtinvoice.Size = New System.Drawing.Size(212, 22)
        Me.txtinvoice.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(102, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(72, 17)
        Me.Label1.TabIndex = 291
        Me.Label1.Text = "Invoice No."
        '
        'lblcustomernme
        '
        Me.lblcustomernme.AutoSize = True
        Me.lblcustomernme.BackColor = System.Drawing.Color.Transparent
        Me.lblcustomernme.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcustomernme.ForeColor = System.Drawing.Color.Black
        Me.lblcustomernme.Location = New System.Drawing.Point(102, 109)
        Me.lblcustomernme.Name = "lblcustomernme"
        Me.lblcustomernme.Size = New System.Drawing.Size(101, 17)
        Me.lblcustomernme.TabIndex = 284
        Me.lblcustomernme.Text = "Customer Name"
        '
        'txtb_itemnm
        '
        Me.txtb_itemnm.BackColor = System.Drawing.Color.White
        Me.txtb_itemnm.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtb_itemnm.Location = New System.Drawing.Point(226, 63)
        Me.txtb_itemnm.Name = "txtb_itemnm"
        Me.txtb_itemnm.Size = New System.Drawing.Size(212, 22)
        Me.txtb_itemnm.TabIndex = 2
        '
        'txtb_customername
        '
        Me.txtb_customername.BackColor = System.Drawing.Color.White
        Me.txtb_customername.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtb_customername.Location = New System.Drawing.Point(226, 107)
        Me.txtb_customername.Name = "txtb_customername"
        Me.txtb_customername.Size = New System.Drawing.Size(212, 22)
        Me.txtb_customername.TabIndex = 3
        '
        'btn_Showall
        '
        Me.btn_Showall.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.btn_Showall.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(73, Byte), Integer))
        Me.btn_Showall.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Showall.FlatAppearance.BorderColor = System.Drawing.Color.DarkGray
        Me.btn_Showall.FlatAppearance.BorderSize = 0
        Me.btn_Showall.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_Showall.Font = New System.Drawing.Font("Sitka Text", 9.749999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Showall.ForeColor = System.Drawing.Color.White
        Me.btn_Showall.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btn_Showall.Location = New System.Drawing.Point(641, 28)
        Me.btn_Showall.Name = "btn_Showall"
        Me.btn_Showall.Size = New System.Drawing.Size(102, 31)
        Me.btn_Showall.TabIndex = 5
        Me.btn_Showall.Text = "Search All"
        Me.btn_Showall.UseVisualStyleBackColor = False
        '
        'lblitemnme
        '
        Me.lblitemnme.AutoSize = True
        Me.lblitemnme.BackColor = System.Drawing.Color.Transparent
        Me.lblitemnme.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblitemnme.ForeColor = System.Drawing.Color.Black
        Me.lblitemnme.Location = New System.Drawing.Point(102, 66)
        Me.lblitemnme.Name = "lblitemnme"
        Me.lblitemnme.Size = New System.Drawing.Size(71, 17)
        Me.lblitemnme.TabIndex = 283
        Me.lblitemnme.Text = "Item Name"
        '
        'btn_seach
        '
        Me.btn_seach.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.btn_seach.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(73, Byte), Integer))
        Me.btn_seach.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_seach.FlatAppearance.BorderColor = System.Drawing.Color.DarkGray
        Me.btn_seach.FlatAppearance.BorderSize = 0
        Me.btn_seach.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_seach.Font = New System.Drawing.Font("Sitka Text", 9.749999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_seach.ForeColor = System.Drawing.Color.White
        Me.btn_seach.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btn_seach.Location = New System.Drawing.Point(521, 28)
        Me.btn_seach.Name = "btn_seach"
        Me.btn_seach.Size = New System.Drawing.Size(102, 31)
        Me.btn_seach.TabIndex = 4
        Me.btn_seach.Text = "Search"
        Me.btn_seach.UseVisualStyleBackColor = False
        '
        'btn_thismonth
        '
        Me.btn_thismonth.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.btn_thismonth.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.btn_thismonth.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_thismonth.FlatAppearance.BorderColor = System.Drawing.Color.DarkGray
        Me.btn_thismonth.FlatAppearance.BorderSize = 0
        Me.btn_thismonth.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_thismonth.Font = New System.Drawing.Font("Sitka Text", 9.749999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_thismonth.ForeColor = System.Drawing.Color.White
        Me.btn_thismonth.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btn_thismonth.Location = New System.Drawing.Point(521, 80)
        Me.btn_thismonth.Name = "btn_thismonth"
        Me.btn_thismonth.Size = New System.Drawing.Size(102, 31)
        Me.btn_thismonth.TabIndex = 6
        Me.btn_thismonth.Text = "This Month"
        Me.btn_thismonth.UseVisualStyleBackColor = False
        '
        'btn_lastmonth
        '
        Me.btn_lastmonth.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.btn_lastmonth.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.btn_lastmonth.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_lastmonth.FlatAppearance.BorderColor = System.Drawing.Color.DarkGray
        Me.btn_lastmonth.FlatAppearance.BorderSize = 0
        Me.btn_lastmonth.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_lastmonth.Font = New System.Drawing.Font("Sitka Text", 9.749999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_lastmonth.ForeColor = System.Drawing.Color.White
        Me.btn_lastmonth.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btn_lastmonth.Location = New System.Drawing.Point(641, 80)
        Me.btn_lastmonth.Name = "btn_lastmonth"
        Me.btn_lastmonth.Size = New System.Drawing.Size(102, 31)
        Me.btn_lastmonth.TabIndex = 7
        Me.btn_lastmonth.Text = "Last Month"
        Me.btn_lastmonth.UseVisualStyleBackColor = False
        '
        'dgvbill
        '
        Me.dgvbill.AllowUserToAddRows = False
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvbill.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle4
        Me.dgvbill.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgvbill.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopCenter
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(58, Byte), Integer), CType(CType(70, Byte), Integer))
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvbill.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.dgvbill.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvbill.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SNO, Me.Item_Code, Me.itm_name, Me.itm_size, Me.QTY, Me.itm_unit, Me.itm_prc, Me.DISC, Me.itm_gst, Me.GST_VALUE, Me.AMOUNT, Me.hsn, Me.qty_subunit, Me.discamt})
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(252, Byte), Integer))
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvbill.DefaultCellStyle = DataGridViewCellStyle6
        Me.dgvbill.EnableHeadersVisualStyles = False
        Me.dgvbill.Location = New System.Drawing.Point(102, 514)
        Me.dgvbill.Name = "dgvbill"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvbill.RowHeadersDefaultCellStyle = DataGridViewCellStyle7
        Me.dgvbill.RowTemplate.DefaultCellStyle.ForeColor = System.Drawing.Color.Black
        Me.dgvbill.RowTemplate.DefaultCellStyle.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvbill.Size = New System.Drawing.Size(231, 142)
        Me.dgvbill.TabIndex = 282
        Me.dgvbill.Visible = False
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
        'itm_name
        '
        Me.itm_name.HeaderText = "ITEM NAME"
        Me.itm_name.Name = "itm_name"
        '
        'itm_size
        '
        Me.itm_size.HeaderText = "SIZE"
        Me.itm_size.Name = "itm_size"
        '
        'QTY
        '
        Me.QTY.HeaderText = "QTY"
        Me.QTY.Name = "QTY"
        '
        'itm_unit
        '
        Me.itm_unit.HeaderText = "UNIT"
        Me.itm_unit.Name = "itm_unit"
        '
        'itm_prc
        '
        Me.itm_prc.HeaderText = "PRICE/UNIT"
        Me.itm_prc.Name = "itm_prc"
        '
        'DISC
        '
        Me.DISC.HeaderText = "DISC(%)"
        Me.DISC.Name = "DISC"
        '
        'itm_gst
        '
        Me.itm_gst.HeaderText = "GST (%)"
        Me.itm_gst.Name = "itm_gst"
        '
        'GST_VALUE
        '
        Me.GST_VALUE.HeaderText = "GST VALUE"
        Me.GST_VALUE.Name = "GST_VALUE"
        '
        'AMOUNT
        '
        Me.AMOUNT.HeaderText = "AMOUNT"
        Me.AMOUNT.Name = "AMOUNT"
        '
        'hsn
        '
        Me.hsn.HeaderText = "hsn"
        Me.hsn.Name = "hsn"
        Me.hsn.Visible = False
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
        'lbl_saleshistry
        '
        Me.lbl_saleshistry.AutoSize = True
        Me.lbl_saleshistry.BackColor = System.Drawing.Color.White
        Me.lbl_saleshistry.Font = New System.Drawing.Font("Calisto MT", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_saleshistry.ForeColor = System.Drawing.Color.Black
        Me.lbl_saleshistry.Location = New System.Drawing.Point(230, 51)
        Me.lbl_saleshistry.Name = "lbl_saleshistry"
        Me.lbl_saleshistry.Size = New System.Drawing.Size(126, 22)
        Me.lbl_saleshistry.TabIndex = 23
        Me.lbl_saleshistry.Text = "Sales History"
        '
        'panel1
        '
        Me.panel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.panel1.BackColor = System.Drawing.Color.White
        Me.panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.panel1.Controls.Add(Me.Label13)
        Me.panel1.Controls.Add(Me.Panel2)
        Me.panel1.Location = New System.Drawing.Point(202, 62)
        Me.panel1.Name = "panel1"
        Me.panel1.Size = New System.Drawing.Size(905, 456)
        Me.panel1.TabIndex = 275
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Calisto MT", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Red
        Me.Label13.Location = New System.Drawing.Point(30, 433)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(212, 15)
        Me.Label13.TabIndex = 283
        Me.Label13.Text = "*Double click on row for Sales Return"
        '
        'btn_Delete
        '
        Me.btn_Delete.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_Delete.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(73, Byte), Integer))
        Me.btn_Delete.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Delete.FlatAppearance.BorderColor = System.Drawing.Color.DarkGray
        Me.btn_Delete.FlatAppearance.BorderSize = 0
        Me.btn_Delete.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_Delete.Font = New System.Drawing.Font("Sitka Text", 9.749999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Delete.ForeColor = System.Drawing.Color.White
        Me.btn_Delete.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btn_Delete.Location = New System.Drawing.Point(1008, 523)
        Me.btn_Delete.Name = "btn_Delete"
        Me.btn_Delete.Size = New System.Drawing.Size(100, 30)
        Me.btn_Delete.TabIndex = 3001
        Me.btn_Delete.Text = "DELETE"
        Me.btn_Delete.UseVisualStyleBackColor = False
        '
        'btn_print
        '
        Me.btn_print.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_print.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.btn_print.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_print.FlatAppearance.BorderColor = System.Drawing.Color.DarkGray
        Me.btn_print.FlatAppearance.BorderSize = 0
        Me.btn_print.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_print.Font = New System.Drawing.Font("Sitka Text", 9.749999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_print.ForeColor = System.Drawing.Color.White
        Me.btn_print.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btn_print.Location = New System.Drawing.Point(903, 524)
        Me.btn_print.Name = "btn_print"
        Me.btn_print.Size = New System.Drawing.Size(100, 30)
        Me.btn_print.TabIndex = 3000
        Me.btn_print.Text = "PRINT"
        Me.btn_print.UseVisualStyleBackColor = False
        '
        'Uc_salesReturn1
        '
        Me.Uc_salesReturn1.BackColor = System.Drawing.Color.White
        Me.Uc_salesReturn1.BackgroundImage = CType(resources.GetObject("Uc_salesReturn1.BackgroundImage"), System.Drawing.Image)
        Me.Uc_salesReturn1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Uc_salesReturn1.Location = New System.Drawing.Point(8, 8)
        Me.Uc_salesReturn1.Name = "Uc_salesReturn1"
        Me.Uc_salesReturn1.TabIndex = 3002
        '
        'Uc_salesHistory
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.Controls.Add(Me.Uc_salesReturn1)
        Me.Controls.Add(Me.lbl_saleshistry)
        Me.Controls.Add(Me.dgv_saleshistry)
        Me.Controls.Add(Me.dgvbill)
        Me.Controls.Add(Me.panel1)
        Me.Controls.Add(Me.btn_Delete)
        Me.Controls.Add(Me.btn_print)
        Me.Name = "Uc_salesHistory"
        Me.Size = New System.Drawing.Size(1310, 612)
        CType(Me.dgv_saleshistry, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.dgvbill, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panel1.ResumeLayout(False)
        Me.panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents dgv_saleshistry As System.Windows.Forms.DataGridView
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Private WithEvents lbl_saleshistry As System.Windows.Forms.Label
    Private WithEvents panel1 As System.Windows.Forms.Panel
    Friend WithEvents btn_Delete As System.Windows.Forms.Button
    Friend WithEvents btn_print As System.Windows.Forms.Button
    Friend WithEvents dgvbill As System.Windows.Forms.DataGridView
    Friend WithEvents Bill_Id As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Dat As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Customer_Name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Item_Name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents itemsize As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Quantity As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents price As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents gst As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents total As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents unit As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents txtinvoice As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblcustomernme As System.Windows.Forms.Label
    Friend WithEvents txtb_itemnm As System.Windows.Forms.TextBox
    Friend WithEvents txtb_customername As System.Windows.Forms.TextBox
    Friend WithEvents btn_Showall As System.Windows.Forms.Button
    Friend WithEvents lblitemnme As System.Windows.Forms.Label
    Friend WithEvents btn_seach As System.Windows.Forms.Button
    Friend WithEvents btn_thismonth As System.Windows.Forms.Button
    Friend WithEvents btn_lastmonth As System.Windows.Forms.Button
    Friend WithEvents SNO As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Item_Code As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents itm_name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents itm_size As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents QTY As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents itm_unit As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents itm_prc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DISC As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents itm_gst As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GST_VALUE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AMOUNT As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents hsn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents qty_subunit As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents discamt As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Uc_salesReturn1 As LanroRo.uc_salesReturn
End Class
