<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class uc_PurchaseReturn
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(uc_PurchaseReturn))
        Me.dgv_Purchase_Return = New System.Windows.Forms.DataGridView()
        Me.Item_Name = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.itemsize = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Quantity = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.qty = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Price = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.gst = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.total = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.unit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.qty_subunit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.lblAmntReturn = New System.Windows.Forms.Label()
        Me.lblUpdatedTotalPrice = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.txtbReturnedQnty = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.lbl_unit = New System.Windows.Forms.Label()
        Me.lblsoldTotalPrice = New System.Windows.Forms.Label()
        Me.lblSoldQuanty = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.QuantityReturned = New System.Windows.Forms.Label()
        Me.lbltotal_qty = New System.Windows.Forms.Label()
        Me.btn_back = New System.Windows.Forms.Button()
        Me.btn_Update = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lbl_salesReturn = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lbl_BillDate = New System.Windows.Forms.Label()
        Me.lblcustomernme = New System.Windows.Forms.Label()
        Me.lbl_billid = New System.Windows.Forms.Label()
        CType(Me.dgv_Purchase_Return, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.SuspendLayout()
        '
        'dgv_Purchase_Return
        '
        Me.dgv_Purchase_Return.AllowUserToAddRows = False
        Me.dgv_Purchase_Return.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgv_Purchase_Return.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgv_Purchase_Return.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(110, Byte), Integer))
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv_Purchase_Return.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.dgv_Purchase_Return.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_Purchase_Return.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Item_Name, Me.itemsize, Me.Quantity, Me.qty, Me.Price, Me.gst, Me.total, Me.unit, Me.qty_subunit})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.ActiveCaptionText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgv_Purchase_Return.DefaultCellStyle = DataGridViewCellStyle2
        Me.dgv_Purchase_Return.EnableHeadersVisualStyles = False
        Me.dgv_Purchase_Return.Location = New System.Drawing.Point(235, 154)
        Me.dgv_Purchase_Return.Name = "dgv_Purchase_Return"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.ButtonShadow
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv_Purchase_Return.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.dgv_Purchase_Return.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgv_Purchase_Return.Size = New System.Drawing.Size(840, 181)
        Me.dgv_Purchase_Return.TabIndex = 285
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
        Me.Quantity.HeaderText = "Quantity Buy"
        Me.Quantity.Name = "Quantity"
        '
        'qty
        '
        Me.qty.HeaderText = "Quantity Left"
        Me.qty.Name = "qty"
        '
        'Price
        '
        Me.Price.HeaderText = "Price"
        Me.Price.Name = "Price"
        '
        'gst
        '
        Me.gst.HeaderText = "GST Amount"
        Me.gst.Name = "gst"
        '
        'total
        '
        Me.total.HeaderText = "Total Amount"
        Me.total.Name = "total"
        '
        'unit
        '
        Me.unit.HeaderText = "unit"
        Me.unit.Name = "unit"
        Me.unit.Visible = False
        '
        'qty_subunit
        '
        Me.qty_subunit.HeaderText = "qty_subunit"
        Me.qty_subunit.Name = "qty_subunit"
        Me.qty_subunit.Visible = False
        '
        'lblAmntReturn
        '
        Me.lblAmntReturn.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblAmntReturn.AutoSize = True
        Me.lblAmntReturn.BackColor = System.Drawing.Color.Transparent
        Me.lblAmntReturn.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAmntReturn.ForeColor = System.Drawing.Color.Black
        Me.lblAmntReturn.Location = New System.Drawing.Point(263, 66)
        Me.lblAmntReturn.Name = "lblAmntReturn"
        Me.lblAmntReturn.Size = New System.Drawing.Size(33, 17)
        Me.lblAmntReturn.TabIndex = 309
        Me.lblAmntReturn.Text = "0.00"
        '
        'lblUpdatedTotalPrice
        '
        Me.lblUpdatedTotalPrice.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblUpdatedTotalPrice.AutoSize = True
        Me.lblUpdatedTotalPrice.BackColor = System.Drawing.Color.Transparent
        Me.lblUpdatedTotalPrice.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUpdatedTotalPrice.ForeColor = System.Drawing.Color.Black
        Me.lblUpdatedTotalPrice.Location = New System.Drawing.Point(485, 64)
        Me.lblUpdatedTotalPrice.Name = "lblUpdatedTotalPrice"
        Me.lblUpdatedTotalPrice.Size = New System.Drawing.Size(33, 17)
        Me.lblUpdatedTotalPrice.TabIndex = 309
        Me.lblUpdatedTotalPrice.Text = "0.00"
        '
        'Label11
        '
        Me.Label11.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(119, 66)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(140, 17)
        Me.Label11.TabIndex = 308
        Me.Label11.Text = "Amount to be Return :"
        '
        'Panel2
        '
        Me.Panel2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.lblAmntReturn)
        Me.Panel2.Controls.Add(Me.lblUpdatedTotalPrice)
        Me.Panel2.Controls.Add(Me.Label11)
        Me.Panel2.Controls.Add(Me.txtbReturnedQnty)
        Me.Panel2.Controls.Add(Me.Label9)
        Me.Panel2.Controls.Add(Me.lbl_unit)
        Me.Panel2.Controls.Add(Me.lblsoldTotalPrice)
        Me.Panel2.Controls.Add(Me.lblSoldQuanty)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Controls.Add(Me.QuantityReturned)
        Me.Panel2.Controls.Add(Me.lbltotal_qty)
        Me.Panel2.ForeColor = System.Drawing.Color.Black
        Me.Panel2.Location = New System.Drawing.Point(30, 275)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(840, 117)
        Me.Panel2.TabIndex = 276
        '
        'txtbReturnedQnty
        '
        Me.txtbReturnedQnty.BackColor = System.Drawing.Color.White
        Me.txtbReturnedQnty.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtbReturnedQnty.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtbReturnedQnty.ForeColor = System.Drawing.Color.Black
        Me.txtbReturnedQnty.Location = New System.Drawing.Point(700, 19)
        Me.txtbReturnedQnty.Name = "txtbReturnedQnty"
        Me.txtbReturnedQnty.Size = New System.Drawing.Size(40, 22)
        Me.txtbReturnedQnty.TabIndex = 301
        Me.txtbReturnedQnty.Text = "0"
        Me.txtbReturnedQnty.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label9
        '
        Me.Label9.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(373, 66)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(96, 17)
        Me.Label9.TabIndex = 308
        Me.Label9.Text = "Updated Price  :"
        '
        'lbl_unit
        '
        Me.lbl_unit.AutoSize = True
        Me.lbl_unit.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_unit.ForeColor = System.Drawing.Color.Black
        Me.lbl_unit.Location = New System.Drawing.Point(750, 22)
        Me.lbl_unit.Name = "lbl_unit"
        Me.lbl_unit.Size = New System.Drawing.Size(21, 17)
        Me.lbl_unit.TabIndex = 302
        Me.lbl_unit.Text = "pc"
        Me.lbl_unit.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblsoldTotalPrice
        '
        Me.lblsoldTotalPrice.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblsoldTotalPrice.AutoSize = True
        Me.lblsoldTotalPrice.BackColor = System.Drawing.Color.Transparent
        Me.lblsoldTotalPrice.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblsoldTotalPrice.ForeColor = System.Drawing.Color.Black
        Me.lblsoldTotalPrice.Location = New System.Drawing.Point(485, 18)
        Me.lblsoldTotalPrice.Name = "lblsoldTotalPrice"
        Me.lblsoldTotalPrice.Size = New System.Drawing.Size(33, 17)
        Me.lblsoldTotalPrice.TabIndex = 307
        Me.lblsoldTotalPrice.Text = "0.00"
        '
        'lblSoldQuanty
        '
        Me.lblSoldQuanty.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblSoldQuanty.AutoSize = True
        Me.lblSoldQuanty.BackColor = System.Drawing.Color.Transparent
        Me.lblSoldQuanty.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSoldQuanty.ForeColor = System.Drawing.Color.Black
        Me.lblSoldQuanty.Location = New System.Drawing.Point(276, 20)
        Me.lblSoldQuanty.Name = "lblSoldQuanty"
        Me.lblSoldQuanty.Size = New System.Drawing.Size(15, 17)
        Me.lblSoldQuanty.TabIndex = 298
        Me.lblSoldQuanty.Text = "0"
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(373, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(81, 17)
        Me.Label1.TabIndex = 306
        Me.Label1.Text = "Selling Price:"
        '
        'QuantityReturned
        '
        Me.QuantityReturned.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.QuantityReturned.AutoSize = True
        Me.QuantityReturned.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QuantityReturned.ForeColor = System.Drawing.Color.Black
        Me.QuantityReturned.Location = New System.Drawing.Point(564, 19)
        Me.QuantityReturned.Name = "QuantityReturned"
        Me.QuantityReturned.Size = New System.Drawing.Size(112, 17)
        Me.QuantityReturned.TabIndex = 263
        Me.QuantityReturned.Text = "Quantity Return :"
        '
        'lbltotal_qty
        '
        Me.lbltotal_qty.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lbltotal_qty.AutoSize = True
        Me.lbltotal_qty.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltotal_qty.ForeColor = System.Drawing.Color.Black
        Me.lbltotal_qty.Location = New System.Drawing.Point(119, 20)
        Me.lbltotal_qty.Name = "lbltotal_qty"
        Me.lbltotal_qty.Size = New System.Drawing.Size(99, 17)
        Me.lbltotal_qty.TabIndex = 264
        Me.lbltotal_qty.Text = "Quantity Sold  :"
        '
        'btn_back
        '
        Me.btn_back.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.btn_back.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(73, Byte), Integer))
        Me.btn_back.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_back.FlatAppearance.BorderColor = System.Drawing.Color.Coral
        Me.btn_back.FlatAppearance.BorderSize = 0
        Me.btn_back.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_back.Font = New System.Drawing.Font("Sitka Text", 9.749999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_back.ForeColor = System.Drawing.Color.White
        Me.btn_back.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btn_back.Location = New System.Drawing.Point(1006, 507)
        Me.btn_back.Name = "btn_back"
        Me.btn_back.Size = New System.Drawing.Size(100, 30)
        Me.btn_back.TabIndex = 287
        Me.btn_back.Text = "BACK"
        Me.btn_back.UseVisualStyleBackColor = False
        '
        'btn_Update
        '
        Me.btn_Update.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.btn_Update.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.btn_Update.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Update.FlatAppearance.BorderColor = System.Drawing.Color.Coral
        Me.btn_Update.FlatAppearance.BorderSize = 0
        Me.btn_Update.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_Update.Font = New System.Drawing.Font("Sitka Text", 9.749999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Update.ForeColor = System.Drawing.Color.White
        Me.btn_Update.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btn_Update.Location = New System.Drawing.Point(901, 507)
        Me.btn_Update.Name = "btn_Update"
        Me.btn_Update.Size = New System.Drawing.Size(100, 30)
        Me.btn_Update.TabIndex = 269
        Me.btn_Update.Text = "UPDATE"
        Me.btn_Update.UseVisualStyleBackColor = False
        '
        'Label5
        '
        Me.Label5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Calisto MT", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(47, 264)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(111, 20)
        Me.Label5.TabIndex = 310
        Me.Label5.Text = "Return Details"
        '
        'lbl_salesReturn
        '
        Me.lbl_salesReturn.AutoSize = True
        Me.lbl_salesReturn.Font = New System.Drawing.Font("Calisto MT", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_salesReturn.ForeColor = System.Drawing.Color.Black
        Me.lbl_salesReturn.Location = New System.Drawing.Point(217, 69)
        Me.lbl_salesReturn.Name = "lbl_salesReturn"
        Me.lbl_salesReturn.Size = New System.Drawing.Size(155, 22)
        Me.lbl_salesReturn.TabIndex = 23
        Me.lbl_salesReturn.Text = "Purchase Return"
        '
        'Panel4
        '
        Me.Panel4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel4.BackColor = System.Drawing.Color.White
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.Label4)
        Me.Panel4.Controls.Add(Me.Label5)
        Me.Panel4.Controls.Add(Me.Label3)
        Me.Panel4.Controls.Add(Me.Label2)
        Me.Panel4.Controls.Add(Me.Panel2)
        Me.Panel4.Controls.Add(Me.lbl_BillDate)
        Me.Panel4.Controls.Add(Me.lblcustomernme)
        Me.Panel4.Controls.Add(Me.lbl_billid)
        Me.Panel4.Location = New System.Drawing.Point(204, 82)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(902, 421)
        Me.Panel4.TabIndex = 278
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Calisto MT", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(680, 35)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(53, 18)
        Me.Label4.TabIndex = 284
        Me.Label4.Text = " Date :"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Calisto MT", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(31, 35)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(95, 18)
        Me.Label3.TabIndex = 283
        Me.Label3.Text = "Purchase Id :"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Calisto MT", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(341, 36)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(113, 18)
        Me.Label2.TabIndex = 282
        Me.Label2.Text = "Supplier Name :"
        '
        'lbl_BillDate
        '
        Me.lbl_BillDate.AutoSize = True
        Me.lbl_BillDate.BackColor = System.Drawing.Color.Transparent
        Me.lbl_BillDate.Font = New System.Drawing.Font("Calisto MT", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_BillDate.ForeColor = System.Drawing.Color.Black
        Me.lbl_BillDate.Location = New System.Drawing.Point(734, 35)
        Me.lbl_BillDate.Name = "lbl_BillDate"
        Me.lbl_BillDate.Size = New System.Drawing.Size(103, 18)
        Me.lbl_BillDate.TabIndex = 281
        Me.lbl_BillDate.Text = " show bill date"
        '
        'lblcustomernme
        '
        Me.lblcustomernme.BackColor = System.Drawing.Color.Transparent
        Me.lblcustomernme.Font = New System.Drawing.Font("Calisto MT", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcustomernme.ForeColor = System.Drawing.Color.Black
        Me.lblcustomernme.Location = New System.Drawing.Point(465, 35)
        Me.lblcustomernme.Name = "lblcustomernme"
        Me.lblcustomernme.Size = New System.Drawing.Size(99, 19)
        Me.lblcustomernme.TabIndex = 279
        Me.lblcustomernme.Text = "Show name"
        '
        'lbl_billid
        '
        Me.lbl_billid.AutoSize = True
        Me.lbl_billid.Font = New System.Drawing.Font("Calisto MT", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_billid.ForeColor = System.Drawing.Color.Black
        Me.lbl_billid.Location = New System.Drawing.Point(134, 36)
        Me.lbl_billid.Name = "lbl_billid"
        Me.lbl_billid.Size = New System.Drawing.Size(127, 18)
        Me.lbl_billid.TabIndex = 280
        Me.lbl_billid.Text = "Show Purchase Id"
        '
        'uc_PurchaseReturn
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Controls.Add(Me.btn_back)
        Me.Controls.Add(Me.lbl_salesReturn)
        Me.Controls.Add(Me.dgv_Purchase_Return)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.btn_Update)
        Me.Name = "uc_PurchaseReturn"
        Me.Size = New System.Drawing.Size(1310, 612)
        CType(Me.dgv_Purchase_Return, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents dgv_Purchase_Return As System.Windows.Forms.DataGridView
    Friend WithEvents lblAmntReturn As System.Windows.Forms.Label
    Friend WithEvents lblUpdatedTotalPrice As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents txtbReturnedQnty As System.Windows.Forms.TextBox
    Friend WithEvents btn_Update As System.Windows.Forms.Button
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents lblsoldTotalPrice As System.Windows.Forms.Label
    Friend WithEvents lblSoldQuanty As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents QuantityReturned As System.Windows.Forms.Label
    Friend WithEvents lbltotal_qty As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lbl_BillDate As System.Windows.Forms.Label
    Friend WithEvents lblcustomernme As System.Windows.Forms.Label
    Friend WithEvents lbl_billid As System.Windows.Forms.Label
    Private WithEvents lbl_salesReturn As System.Windows.Forms.Label
    Friend WithEvents btn_back As System.Windows.Forms.Button
    Friend WithEvents Item_Name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents itemsize As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Quantity As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents qty As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Price As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents gst As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents total As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents unit As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents qty_subunit As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lbl_unit As System.Windows.Forms.Label

End Class
