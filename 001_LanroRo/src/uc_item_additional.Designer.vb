<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class uc_item_additional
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(uc_item_additional))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.pb_add_category = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.rdbgst = New System.Windows.Forms.RadioButton()
        Me.rdbcategory = New System.Windows.Forms.RadioButton()
        Me.txt_category = New System.Windows.Forms.TextBox()
        Me.lstbitem = New System.Windows.Forms.ListBox()
        Me.txt_gst = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.btnCan = New System.Windows.Forms.PictureBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ToolTip2 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ToolTip3 = New System.Windows.Forms.ToolTip(Me.components)
        Me.btn_up = New System.Windows.Forms.Button()
        Me.btn_del = New System.Windows.Forms.Button()
        Me.btn_close = New System.Windows.Forms.Button()
        Me.ToolTip4 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ToolTip5 = New System.Windows.Forms.ToolTip(Me.components)
        Me.pnl_ki = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.lblsubunitname = New System.Windows.Forms.Label()
        Me.lblunitqty = New System.Windows.Forms.Label()
        Me.lbl_unitname = New System.Windows.Forms.Label()
        Me.lblequal = New System.Windows.Forms.Label()
        Me.lblsubunitqty = New System.Windows.Forms.TextBox()
        Me.chck_hassubunit = New System.Windows.Forms.CheckBox()
        Me.txtbsubuname = New System.Windows.Forms.TextBox()
        Me.txtbuname = New System.Windows.Forms.TextBox()
        Me.Laelsubunt = New System.Windows.Forms.Label()
        Me.lbl_hassub = New System.Windows.Forms.Label()
        Me.label1 = New System.Windows.Forms.Label()
        Me.pnl_upd = New System.Windows.Forms.Panel()
        Me.Uc_unitSettings1 = New LanroRo.Uc_unitSettings()
        Me.GroupBox1.SuspendLayout()
        CType(Me.btnCan, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnl_ki.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.pnl_upd.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.White
        Me.GroupBox1.Controls.Add(Me.pb_add_category)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.rdbgst)
        Me.GroupBox1.Controls.Add(Me.rdbcategory)
        Me.GroupBox1.Controls.Add(Me.txt_category)
        Me.GroupBox1.Controls.Add(Me.lstbitem)
        Me.GroupBox1.Controls.Add(Me.txt_gst)
        Me.GroupBox1.Controls.Add(Me.Label25)
        Me.GroupBox1.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Black
        Me.GroupBox1.Location = New System.Drawing.Point(8, 34)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(425, 210)
        Me.GroupBox1.TabIndex = 190
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "View Item Details"
        '
        'pb_add_category
        '
        Me.pb_add_category.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.pb_add_category.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_add_category.FlatAppearance.BorderColor = System.Drawing.Color.Coral
        Me.pb_add_category.FlatAppearance.BorderSize = 0
        Me.pb_add_category.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.pb_add_category.Font = New System.Drawing.Font("Sitka Text", 9.749999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pb_add_category.ForeColor = System.Drawing.Color.White
        Me.pb_add_category.Location = New System.Drawing.Point(315, 161)
        Me.pb_add_category.Name = "pb_add_category"
        Me.pb_add_category.Size = New System.Drawing.Size(100, 30)
        Me.pb_add_category.TabIndex = 188
        Me.pb_add_category.Text = "ADD"
        Me.ToolTip3.SetToolTip(Me.pb_add_category, "Click to add gst /category")
        Me.pb_add_category.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(8, 119)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(143, 15)
        Me.Label4.TabIndex = 112
        Me.Label4.Text = "Add New Item Details  :"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(178, 142)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(57, 15)
        Me.Label8.TabIndex = 182
        Me.Label8.Text = "Category"
        '
        'rdbgst
        '
        Me.rdbgst.AutoSize = True
        Me.rdbgst.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdbgst.ForeColor = System.Drawing.Color.Black
        Me.rdbgst.Location = New System.Drawing.Point(13, 40)
        Me.rdbgst.Name = "rdbgst"
        Me.rdbgst.Size = New System.Drawing.Size(71, 19)
        Me.rdbgst.TabIndex = 185
        Me.rdbgst.TabStop = True
        Me.rdbgst.Text = "GST(%)"
        Me.ToolTip1.SetToolTip(Me.rdbgst, "Click to view added gst")
        Me.rdbgst.UseVisualStyleBackColor = True
        '
        'rdbcategory
        '
        Me.rdbcategory.AutoSize = True
        Me.rdbcategory.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdbcategory.ForeColor = System.Drawing.Color.Black
        Me.rdbcategory.Location = New System.Drawing.Point(12, 66)
        Me.rdbcategory.Name = "rdbcategory"
        Me.rdbcategory.Size = New System.Drawing.Size(75, 19)
        Me.rdbcategory.TabIndex = 187
        Me.rdbcategory.TabStop = True
        Me.rdbcategory.Text = "Category"
        Me.ToolTip2.SetToolTip(Me.rdbcategory, "Click to view added category")
        Me.rdbcategory.UseVisualStyleBackColor = True
        '
        'txt_category
        '
        Me.txt_category.BackColor = System.Drawing.Color.White
        Me.txt_category.Font = New System.Drawing.Font("Cambria", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_category.Location = New System.Drawing.Point(178, 164)
        Me.txt_category.Name = "txt_category"
        Me.txt_category.Size = New System.Drawing.Size(127, 25)
        Me.txt_category.TabIndex = 181
        '
        'lstbitem
        '
        Me.lstbitem.Font = New System.Drawing.Font("Calisto MT", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstbitem.ForeColor = System.Drawing.Color.Black
        Me.lstbitem.FormattingEnabled = True
        Me.lstbitem.ItemHeight = 17
        Me.lstbitem.Location = New System.Drawing.Point(191, 23)
        Me.lstbitem.Name = "lstbitem"
        Me.lstbitem.Size = New System.Drawing.Size(162, 89)
        Me.lstbitem.TabIndex = 184
        '
        'txt_gst
        '
        Me.txt_gst.BackColor = System.Drawing.Color.White
        Me.txt_gst.Font = New System.Drawing.Font("Cambria", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_gst.Location = New System.Drawing.Point(13, 165)
        Me.txt_gst.Name = "txt_gst"
        Me.txt_gst.Size = New System.Drawing.Size(141, 25)
        Me.txt_gst.TabIndex = 176
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Black
        Me.Label25.Location = New System.Drawing.Point(10, 142)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(97, 15)
        Me.Label25.TabIndex = 177
        Me.Label25.Text = "GST Percentage"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Calisto MT", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(13, 6)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(119, 22)
        Me.Label3.TabIndex = 191
        Me.Label3.Text = "Item Details"
        '
        'btnCan
        '
        Me.btnCan.BackColor = System.Drawing.Color.Transparent
        Me.btnCan.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnCan.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCan.ErrorImage = Nothing
        Me.btnCan.Image = CType(resources.GetObject("btnCan.Image"), System.Drawing.Image)
        Me.btnCan.Location = New System.Drawing.Point(398, -1)
        Me.btnCan.Name = "btnCan"
        Me.btnCan.Size = New System.Drawing.Size(46, 30)
        Me.btnCan.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.btnCan.TabIndex = 193
        Me.btnCan.TabStop = False
        '
        'btn_up
        '
        Me.btn_up.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.btn_up.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_up.FlatAppearance.BorderColor = System.Drawing.Color.Coral
        Me.btn_up.FlatAppearance.BorderSize = 0
        Me.btn_up.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_up.Font = New System.Drawing.Font("Sitka Text", 9.749999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_up.ForeColor = System.Drawing.Color.White
        Me.btn_up.Location = New System.Drawing.Point(62, 168)
        Me.btn_up.Name = "btn_up"
        Me.btn_up.Size = New System.Drawing.Size(100, 27)
        Me.btn_up.TabIndex = 189
        Me.btn_up.Text = "UPDATE"
        Me.ToolTip3.SetToolTip(Me.btn_up, "Click to add gst /category")
        Me.btn_up.UseVisualStyleBackColor = False
        '
        'btn_del
        '
        Me.btn_del.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(73, Byte), Integer))
        Me.btn_del.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_del.FlatAppearance.BorderColor = System.Drawing.Color.Coral
        Me.btn_del.FlatAppearance.BorderSize = 0
        Me.btn_del.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_del.Font = New System.Drawing.Font("Sitka Text", 9.749999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_del.ForeColor = System.Drawing.Color.White
        Me.btn_del.Location = New System.Drawing.Point(168, 168)
        Me.btn_del.Name = "btn_del"
        Me.btn_del.Size = New System.Drawing.Size(100, 27)
        Me.btn_del.TabIndex = 195
        Me.btn_del.Text = "DELETE"
        Me.ToolTip3.SetToolTip(Me.btn_del, "Click to add gst /category")
        Me.btn_del.UseVisualStyleBackColor = False
        '
        'btn_close
        '
        Me.btn_close.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(73, Byte), Integer))
        Me.btn_close.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_close.FlatAppearance.BorderColor = System.Drawing.Color.Coral
        Me.btn_close.FlatAppearance.BorderSize = 0
        Me.btn_close.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_close.Font = New System.Drawing.Font("Sitka Text", 9.749999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_close.ForeColor = System.Drawing.Color.White
        Me.btn_close.Location = New System.Drawing.Point(273, 168)
        Me.btn_close.Name = "btn_close"
        Me.btn_close.Size = New System.Drawing.Size(100, 27)
        Me.btn_close.TabIndex = 196
        Me.btn_close.Text = "CLOSE"
        Me.ToolTip3.SetToolTip(Me.btn_close, "Click to add gst /category")
        Me.btn_close.UseVisualStyleBackColor = False
        '
        'pnl_ki
        '
        Me.pnl_ki.BackColor = System.Drawing.Color.White
        Me.pnl_ki.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnl_ki.Controls.Add(Me.Panel2)
        Me.pnl_ki.Controls.Add(Me.chck_hassubunit)
        Me.pnl_ki.Controls.Add(Me.txtbsubuname)
        Me.pnl_ki.Controls.Add(Me.txtbuname)
        Me.pnl_ki.Controls.Add(Me.Laelsubunt)
        Me.pnl_ki.Controls.Add(Me.lbl_hassub)
        Me.pnl_ki.Controls.Add(Me.label1)
        Me.pnl_ki.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnl_ki.Location = New System.Drawing.Point(26, 18)
        Me.pnl_ki.Name = "pnl_ki"
        Me.pnl_ki.Size = New System.Drawing.Size(350, 146)
        Me.pnl_ki.TabIndex = 194
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.Controls.Add(Me.lblsubunitname)
        Me.Panel2.Controls.Add(Me.lblunitqty)
        Me.Panel2.Controls.Add(Me.lbl_unitname)
        Me.Panel2.Controls.Add(Me.lblequal)
        Me.Panel2.Controls.Add(Me.lblsubunitqty)
        Me.Panel2.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel2.Location = New System.Drawing.Point(28, 94)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(300, 32)
        Me.Panel2.TabIndex = 5
        Me.Panel2.Visible = False
        '
        'lblsubunitname
        '
        Me.lblsubunitname.AutoSize = True
        Me.lblsubunitname.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblsubunitname.ForeColor = System.Drawing.Color.Black
        Me.lblsubunitname.Location = New System.Drawing.Point(187, 9)
        Me.lblsubunitname.Name = "lblsubunitname"
        Me.lblsubunitname.Size = New System.Drawing.Size(99, 17)
        Me.lblsubunitname.TabIndex = 21
        Me.lblsubunitname.Text = "Labelsubuname"
        '
        'lblunitqty
        '
        Me.lblunitqty.AutoSize = True
        Me.lblunitqty.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblunitqty.ForeColor = System.Drawing.Color.Black
        Me.lblunitqty.Location = New System.Drawing.Point(15, 7)
        Me.lblunitqty.Name = "lblunitqty"
        Me.lblunitqty.Size = New System.Drawing.Size(15, 17)
        Me.lblunitqty.TabIndex = 20
        Me.lblunitqty.Text = "1"
        '
        'lbl_unitname
        '
        Me.lbl_unitname.AutoSize = True
        Me.lbl_unitname.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_unitname.ForeColor = System.Drawing.Color.Black
        Me.lbl_unitname.Location = New System.Drawing.Point(36, 8)
        Me.lbl_unitname.Name = "lbl_unitname"
        Me.lbl_unitname.Size = New System.Drawing.Size(78, 17)
        Me.lbl_unitname.TabIndex = 19
        Me.lbl_unitname.Text = "Labeluname"
        '
        'lblequal
        '
        Me.lblequal.AutoSize = True
        Me.lblequal.Font = New System.Drawing.Font("Roboto", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblequal.ForeColor = System.Drawing.Color.Black
        Me.lblequal.Location = New System.Drawing.Point(113, 9)
        Me.lblequal.Name = "lblequal"
        Me.lblequal.Size = New System.Drawing.Size(14, 15)
        Me.lblequal.TabIndex = 22
        Me.lblequal.Text = "="
        '
        'lblsubunitqty
        '
        Me.lblsubunitqty.Font = New System.Drawing.Font("Roboto", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblsubunitqty.ForeColor = System.Drawing.Color.Black
        Me.lblsubunitqty.Location = New System.Drawing.Point(134, 4)
        Me.lblsubunitqty.Name = "lblsubunitqty"
        Me.lblsubunitqty.Size = New System.Drawing.Size(47, 23)
        Me.lblsubunitqty.TabIndex = 4
        '
        'chck_hassubunit
        '
        Me.chck_hassubunit.AutoSize = True
        Me.chck_hassubunit.Font = New System.Drawing.Font("Calisto MT", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chck_hassubunit.ForeColor = System.Drawing.Color.Black
        Me.chck_hassubunit.Location = New System.Drawing.Point(162, 42)
        Me.chck_hassubunit.Name = "chck_hassubunit"
        Me.chck_hassubunit.Size = New System.Drawing.Size(15, 14)
        Me.chck_hassubunit.TabIndex = 2
        Me.chck_hassubunit.UseVisualStyleBackColor = True
        '
        'txtbsubuname
        '
        Me.txtbsubuname.ForeColor = System.Drawing.Color.Black
        Me.txtbsubuname.Location = New System.Drawing.Point(162, 62)
        Me.txtbsubuname.Name = "txtbsubuname"
        Me.txtbsubuname.Size = New System.Drawing.Size(109, 23)
        Me.txtbsubuname.TabIndex = 3
        Me.txtbsubuname.Visible = False
        '
        'txtbuname
        '
        Me.txtbuname.ForeColor = System.Drawing.Color.Black
        Me.txtbuname.Location = New System.Drawing.Point(162, 12)
        Me.txtbuname.Name = "txtbuname"
        Me.txtbuname.Size = New System.Drawing.Size(109, 23)
        Me.txtbuname.TabIndex = 1
        '
        'Laelsubunt
        '
        Me.Laelsubunt.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Laelsubunt.AutoSize = True
        Me.Laelsubunt.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Laelsubunt.ForeColor = System.Drawing.Color.Black
        Me.Laelsubunt.Location = New System.Drawing.Point(49, 65)
        Me.Laelsubunt.Name = "Laelsubunt"
        Me.Laelsubunt.Size = New System.Drawing.Size(92, 17)
        Me.Laelsubunt.TabIndex = 18
        Me.Laelsubunt.Text = "Subunit Name"
        Me.Laelsubunt.Visible = False
        '
        'lbl_hassub
        '
        Me.lbl_hassub.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lbl_hassub.AutoSize = True
        Me.lbl_hassub.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_hassub.ForeColor = System.Drawing.Color.Black
        Me.lbl_hassub.Location = New System.Drawing.Point(49, 40)
        Me.lbl_hassub.Name = "lbl_hassub"
        Me.lbl_hassub.Size = New System.Drawing.Size(84, 17)
        Me.lbl_hassub.TabIndex = 17
        Me.lbl_hassub.Text = "Has Subunit "
        '
        'label1
        '
        Me.label1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.label1.AutoSize = True
        Me.label1.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label1.ForeColor = System.Drawing.Color.Black
        Me.label1.Location = New System.Drawing.Point(49, 12)
        Me.label1.Name = "label1"
        Me.label1.Size = New System.Drawing.Size(71, 17)
        Me.label1.TabIndex = 16
        Me.label1.Text = "Unit Name"
        '
        'pnl_upd
        '
        Me.pnl_upd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnl_upd.Controls.Add(Me.btn_close)
        Me.pnl_upd.Controls.Add(Me.pnl_ki)
        Me.pnl_upd.Controls.Add(Me.btn_del)
        Me.pnl_upd.Controls.Add(Me.btn_up)
        Me.pnl_upd.Location = New System.Drawing.Point(21, 267)
        Me.pnl_upd.Name = "pnl_upd"
        Me.pnl_upd.Size = New System.Drawing.Size(402, 204)
        Me.pnl_upd.TabIndex = 189
        Me.pnl_upd.Visible = False
        '
        'Uc_unitSettings1
        '
        Me.Uc_unitSettings1.BackColor = System.Drawing.Color.White
        Me.Uc_unitSettings1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Uc_unitSettings1.Location = New System.Drawing.Point(-1, 259)
        Me.Uc_unitSettings1.Name = "Uc_unitSettings1"
        Me.Uc_unitSettings1.TabIndex = 189
        '
        'uc_item_additional
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Controls.Add(Me.pnl_upd)
        Me.Controls.Add(Me.Uc_unitSettings1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.btnCan)
        Me.Controls.Add(Me.Label3)
        Me.Name = "uc_item_additional"
        Me.Size = New System.Drawing.Size(443, 479)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.btnCan, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnl_ki.ResumeLayout(False)
        Me.pnl_ki.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.pnl_upd.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents rdbgst As System.Windows.Forms.RadioButton
    Friend WithEvents rdbcategory As System.Windows.Forms.RadioButton
    Friend WithEvents txt_category As System.Windows.Forms.TextBox
    Friend WithEvents lstbitem As System.Windows.Forms.ListBox
    Friend WithEvents txt_gst As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents btnCan As System.Windows.Forms.PictureBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents pb_add_category As System.Windows.Forms.Button
    Friend WithEvents Uc_unitSettings1 As LanroRo.Uc_unitSettings
    Friend WithEvents ToolTip3 As System.Windows.Forms.ToolTip
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents ToolTip2 As System.Windows.Forms.ToolTip
    Friend WithEvents ToolTip4 As System.Windows.Forms.ToolTip
    Friend WithEvents ToolTip5 As System.Windows.Forms.ToolTip
    Friend WithEvents pnl_ki As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents lblsubunitname As System.Windows.Forms.Label
    Friend WithEvents lblunitqty As System.Windows.Forms.Label
    Friend WithEvents lbl_unitname As System.Windows.Forms.Label
    Friend WithEvents lblequal As System.Windows.Forms.Label
    Friend WithEvents lblsubunitqty As System.Windows.Forms.TextBox
    Friend WithEvents chck_hassubunit As System.Windows.Forms.CheckBox
    Friend WithEvents txtbsubuname As System.Windows.Forms.TextBox
    Friend WithEvents txtbuname As System.Windows.Forms.TextBox
    Friend WithEvents Laelsubunt As System.Windows.Forms.Label
    Friend WithEvents lbl_hassub As System.Windows.Forms.Label
    Friend WithEvents label1 As System.Windows.Forms.Label
    Friend WithEvents btn_up As System.Windows.Forms.Button
    Friend WithEvents btn_del As System.Windows.Forms.Button
    Friend WithEvents pnl_upd As System.Windows.Forms.Panel
    Friend WithEvents btn_close As System.Windows.Forms.Button

End Class
