<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class uc_PurchaseHistory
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
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(uc_PurchaseHistory))
        Me.txtb_itemnm = New System.Windows.Forms.TextBox()
        Me.btn_Showall = New System.Windows.Forms.Button()
        Me.btn_seach = New System.Windows.Forms.Button()
        Me.btn_lastmonth = New System.Windows.Forms.Button()
        Me.dgv_Purchase_histry = New System.Windows.Forms.DataGridView()
        Me.Bill_Id = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Dat = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Supplier_Name = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Item_Name = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.itemsize = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Quantity = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Price = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.gst = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.total = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.unit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.qty_subunit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.btn_thismonth = New System.Windows.Forms.Button()
        Me.lblitemnme = New System.Windows.Forms.Label()
        Me.txtb_suppliername = New System.Windows.Forms.TextBox()
        Me.lblsup_nme = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.txtinvoice = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lbl_saleshistry = New System.Windows.Forms.Label()
        Me.panel1 = New System.Windows.Forms.Panel()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.btn_print = New System.Windows.Forms.Button()
        Me.btn_Delete = New System.Windows.Forms.Button()
        Me.Uc_PurchaseReturn1 = New LanroRo.uc_PurchaseReturn()
        CType(Me.dgv_Purchase_histry, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtb_itemnm
        '
        Me.txtb_itemnm.BackColor = System.Drawing.Color.White
        Me.txtb_itemnm.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtb_itemnm.Location = New System.Drawing.Point(239, 56)
        Me.txtb_itemnm.Name = "txtb_itemnm"
        Me.txtb_itemnm.Size = New System.Drawing.Size(196, 23)
        Me.txtb_itemnm.TabIndex = 2
        '
        'btn_Showall
        '
        Me.btn_Showall.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_Showall.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(73, Byte), Integer))
        Me.btn_Showall.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Showall.FlatAppearance.BorderColor = System.Drawing.Color.DarkGray
        Me.btn_Showall.FlatAppearance.BorderSize = 0
        Me.btn_Showall.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_Showall.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Showall.ForeColor = System.Drawing.Color.White
        Me.btn_Showall.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btn_Showall.Location = New System.Drawing.Point(618, 26)
        Me.btn_Showall.Name = "btn_Showall"
        Me.btn_Showall.Size = New System.Drawing.Size(94, 31)
        Me.btn_Showall.TabIndex = 5
        Me.btn_Showall.Text = "Search All"
        Me.btn_Showall.UseVisualStyleBackColor = False
        '
        'btn_seach
        '
        Me.btn_seach.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_seach.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(73, Byte), Integer))
        Me.btn_seach.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_seach.FlatAppearance.BorderColor = System.Drawing.Color.DarkGray
        Me.btn_seach.FlatAppearance.BorderSize = 0
        Me.btn_seach.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_seach.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_seach.ForeColor = System.Drawing.Color.White
        Me.btn_seach.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btn_seach.Location = New System.Drawing.Point(494, 26)
        Me.btn_seach.Name = "btn_seach"
        Me.btn_seach.Size = New System.Drawing.Size(102, 31)
        Me.btn_seach.TabIndex = 4
        Me.btn_seach.Text = "Search"
        Me.btn_seach.UseVisualStyleBackColor = False
        '
        'btn_lastmonth
        '
        Me.btn_lastmonth.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_lastmonth.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.btn_lastmonth.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_lastmonth.FlatAppearance.BorderColor = System.Drawing.Color.DarkGray
        Me.btn_lastmonth.FlatAppearance.BorderSize = 0
        Me.btn_lastmonth.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_lastmonth.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_lastmonth.ForeColor = System.Drawing.Color.White
        Me.btn_lastmonth.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btn_lastmonth.Location = New System.Drawing.Point(618, 77)
        Me.btn_lastmonth.Name = "btn_lastmonth"
        Me.btn_lastmonth.Size = New System.Drawing.Size(94, 31)
        Me.btn_lastmonth.TabIndex = 7
        Me.btn_lastmonth.Text = "Last Month"
        Me.btn_lastmonth.UseVisualStyleBackColor = False
        '
        'dgv_Purchase_histry
        '
        Me.dgv_Purchase_histry.AllowUserToAddRows = False
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgv_Purchase_histry.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.dgv_Purchase_histry.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgv_Purchase_histry.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgv_Purchase_histry.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(110, Byte), Integer))
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv_Purchase_histry.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.dgv_Purchase_histry.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_Purchase_histry.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Bill_Id, Me.Dat, Me.Supplier_Name, Me.Item_Name, Me.itemsize, Me.Quantity, Me.Price, Me.gst, Me.total, Me.unit, Me.qty_subunit})
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.ActiveCaptionText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgv_Purchase_histry.DefaultCellStyle = DataGridViewCellStyle3
        Me.dgv_Purchase_histry.EnableHeadersVisualStyles = False
        Me.dgv_Purchase_histry.Location = New System.Drawing.Point(29, 195)
        Me.dgv_Purchase_histry.Name = "dgv_Purchase_histry"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.ButtonShadow
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv_Purchase_histry.RowHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.dgv_Purchase_histry.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgv_Purchase_histry.Size = New System.Drawing.Size(847, 229)
        Me.dgv_Purchase_histry.TabIndex = 278
        '
        'Bill_Id
        '
        Me.Bill_Id.HeaderText = "Invoice No."
        Me.Bill_Id.Name = "Bill_Id"
        '
        'Dat
        '
        Me.Dat.HeaderText = "Date"
        Me.Dat.Name = "Dat"
        '
        'Supplier_Name
        '
        Me.Supplier_Name.HeaderText = "Supplier Name"
        Me.Supplier_Name.Name = "Supplier_Name"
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
        'Price
        '
        Me.Price.HeaderText = "Price"
        Me.Price.Name = "Price"
        '
        'gst
        '
        Me.gst.HeaderText = "GST(%)"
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
        'qty_subunit
        '
        Me.qty_subunit.HeaderText = "qty_subunit"
        Me.qty_subunit.Name = "qty_subunit"
        Me.qty_subunit.Visible = False
        '
        'btn_thismonth
        '
        Me.btn_thismonth.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_thismonth.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.btn_thismonth.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_thismonth.FlatAppearance.BorderColor = System.Drawing.Color.DarkGray
        Me.btn_thismonth.FlatAppearance.BorderSize = 0
        Me.btn_thismonth.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_thismonth.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_thismonth.ForeColor = System.Drawing.Color.White
        Me.btn_thismonth.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btn_thismonth.Location = New System.Drawing.Point(494, 77)
        Me.btn_thismonth.Name = "btn_thismonth"
        Me.btn_thismonth.Size = New System.Drawing.Size(102, 31)
        Me.btn_thismonth.TabIndex = 6
        Me.btn_thismonth.Text = "This Month"
        Me.btn_thismonth.UseVisualStyleBackColor = False
        '
        'lblitemnme
        '
        Me.lblitemnme.AutoSize = True
        Me.lblitemnme.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblitemnme.ForeColor = System.Drawing.Color.Black
        Me.lblitemnme.Location = New System.Drawing.Point(133, 58)
        Me.lblitemnme.Name = "lblitemnme"
        Me.lblitemnme.Size = New System.Drawing.Size(71, 17)
        Me.lblitemnme.TabIndex = 263
        Me.lblitemnme.Text = "Item Name"
        '
        'txtb_suppliername
        '
        Me.txtb_suppliername.BackColor = System.Drawing.Color.White
        Me.txtb_suppliername.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtb_suppliername.Location = New System.Drawing.Point(239, 95)
        Me.txtb_suppliername.Name = "txtb_suppliername"
        Me.txtb_suppliername.Size = New System.Drawing.Size(196, 23)
        Me.txtb_suppliername.TabIndex = 3
        '
        'lblsup_nme
        '
        Me.lblsup_nme.AutoSize = True
        Me.lblsup_nme.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblsup_nme.ForeColor = System.Drawing.Color.Black
        Me.lblsup_nme.Location = New System.Drawing.Point(131, 97)
        Me.lblsup_nme.Name = "lblsup_nme"
        Me.lblsup_nme.Size = New System.Drawing.Size(93, 17)
        Me.lblsup_nme.TabIndex = 264
        Me.lblsup_nme.Text = "Supplier Name"
        '
        'Panel2
        '
        Me.Panel2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.txtinvoice)
        Me.Panel2.Controls.Add(Me.lblitemnme)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Controls.Add(Me.txtb_suppliername)
        Me.Panel2.Controls.Add(Me.btn_thismonth)
        Me.Panel2.Controls.Add(Me.txtb_itemnm)
        Me.Panel2.Controls.Add(Me.lblsup_nme)
        Me.Panel2.Controls.Add(Me.btn_lastmonth)
        Me.Panel2.Controls.Add(Me.btn_seach)
        Me.Panel2.Controls.Add(Me.btn_Showall)
        Me.Panel2.Location = New System.Drawing.Point(29, 31)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(847, 150)
        Me.Panel2.TabIndex = 24
        '
        'txtinvoice
        '
        Me.txtinvoice.BackColor = System.Drawing.Color.White
        Me.txtinvoice.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtinvoice.Location = New System.Drawing.Point(239, 17)
        Me.txtinvoice.Name = "txtinvoice"
        Me.txtinvoice.Size = New System.Drawing.Size(196, 23)
        Me.txtinvoice.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(133, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(72, 17)
        Me.Label1.TabIndex = 275
        Me.Label1.Text = "Invoice No."
        '
        'lbl_saleshistry
        '
        Me.lbl_saleshistry.AutoSize = True
        Me.lbl_saleshistry.BackColor = System.Drawing.Color.White
        Me.lbl_saleshistry.Font = New System.Drawing.Font("Calisto MT", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_saleshistry.ForeColor = System.Drawing.Color.Black
        Me.lbl_saleshistry.Location = New System.Drawing.Point(229, 53)
        Me.lbl_saleshistry.Name = "lbl_saleshistry"
        Me.lbl_saleshistry.Size = New System.Drawing.Size(160, 22)
        Me.lbl_saleshistry.TabIndex = 23
        Me.lbl_saleshistry.Text = "Purchase History"
        '
        'panel1
        '
        Me.panel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.panel1.BackColor = System.Drawing.Color.White
        Me.panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.panel1.Controls.Add(Me.Label13)
        Me.panel1.Controls.Add(Me.Panel2)
        Me.panel1.Controls.Add(Me.dgv_Purchase_histry)
        Me.panel1.Location = New System.Drawing.Point(202, 67)
        Me.panel1.Name = "panel1"
        Me.panel1.Size = New System.Drawing.Size(907, 456)
        Me.panel1.TabIndex = 277
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Calisto MT", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Red
        Me.Label13.Location = New System.Drawing.Point(27, 427)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(232, 15)
        Me.Label13.TabIndex = 284
        Me.Label13.Text = "*Double click on row for Purchase Return"
        '
        'btn_print
        '
        Me.btn_print.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_print.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.btn_print.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_print.FlatAppearance.BorderColor = System.Drawing.Color.DarkGray
        Me.btn_print.FlatAppearance.BorderSize = 0
        Me.btn_print.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_print.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_print.ForeColor = System.Drawing.Color.White
        Me.btn_print.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btn_print.Location = New System.Drawing.Point(904, 527)
        Me.btn_print.Name = "btn_print"
        Me.btn_print.Size = New System.Drawing.Size(100, 30)
        Me.btn_print.TabIndex = 3000
        Me.btn_print.Text = "PRINT"
        Me.btn_print.UseVisualStyleBackColor = False
        '
        'btn_Delete
        '
        Me.btn_Delete.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_Delete.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(73, Byte), Integer))
        Me.btn_Delete.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Delete.FlatAppearance.BorderColor = System.Drawing.Color.DarkGray
        Me.btn_Delete.FlatAppearance.BorderSize = 0
        Me.btn_Delete.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_Delete.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Delete.ForeColor = System.Drawing.Color.White
        Me.btn_Delete.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btn_Delete.Location = New System.Drawing.Point(1008, 527)
        Me.btn_Delete.Name = "btn_Delete"
        Me.btn_Delete.Size = New System.Drawing.Size(100, 30)
        Me.btn_Delete.TabIndex = 3001
        Me.btn_Delete.Text = "DELETE"
        Me.btn_Delete.UseVisualStyleBackColor = False
        '
        'Uc_PurchaseReturn1
        '
        Me.Uc_PurchaseReturn1.BackColor = System.Drawing.Color.White
        Me.Uc_PurchaseReturn1.BackgroundImage = CType(resources.GetObject("Uc_PurchaseReturn1.BackgroundImage"), System.Drawing.Image)
        Me.Uc_PurchaseReturn1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Uc_PurchaseReturn1.Location = New System.Drawing.Point(8, 8)
        Me.Uc_PurchaseReturn1.Name = "Uc_PurchaseReturn1"
        Me.Uc_PurchaseReturn1.TabIndex = 3002
        '
        'uc_PurchaseHistory
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Controls.Add(Me.Uc_PurchaseReturn1)
        Me.Controls.Add(Me.lbl_saleshistry)
        Me.Controls.Add(Me.panel1)
        Me.Controls.Add(Me.btn_Delete)
        Me.Controls.Add(Me.btn_print)
        Me.Name = "uc_PurchaseHistory"
        Me.Size = New System.Drawing.Size(1310, 612)
        CType(Me.dgv_Purchase_histry, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.panel1.ResumeLayout(False)
        Me.panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtb_itemnm As System.Windows.Forms.TextBox
    Friend WithEvents btn_Showall As System.Windows.Forms.Button
    Friend WithEvents btn_seach As System.Windows.Forms.Button
    Friend WithEvents btn_lastmonth As System.Windows.Forms.Button
    Friend WithEvents dgv_Purchase_histry As System.Windows.Forms.DataGridView
    Friend WithEvents btn_thismonth As System.Windows.Forms.Button
    Friend WithEvents lblitemnme As System.Windows.Forms.Label
    Friend WithEvents txtb_suppliername As System.Windows.Forms.TextBox
    Friend WithEvents lblsup_nme As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Private WithEvents lbl_saleshistry As System.Windows.Forms.Label
    Private WithEvents panel1 As System.Windows.Forms.Panel
    Friend WithEvents txtinvoice As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Bill_Id As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Dat As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Supplier_Name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Item_Name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents itemsize As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Quantity As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Price As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents gst As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents total As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents unit As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents qty_subunit As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents btn_print As System.Windows.Forms.Button
    Friend WithEvents btn_Delete As System.Windows.Forms.Button
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Uc_PurchaseReturn1 As LanroRo.uc_PurchaseReturn

End Class
