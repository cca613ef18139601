<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class uc_supplier_adding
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
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(uc_supplier_adding))
        Me.btn_reset = New System.Windows.Forms.Button()
        Me.btn_delete = New System.Windows.Forms.Button()
        Me.btn_save = New System.Windows.Forms.Button()
        Me.lbl_Phone = New System.Windows.Forms.Label()
        Me.txtb_phone = New System.Windows.Forms.TextBox()
        Me.dgv_supplier_name = New System.Windows.Forms.DataGridView()
        Me.sup_code = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.sup_name = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.gstin = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.mob = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.addr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.State = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.btn_modify = New System.Windows.Forms.Button()
        Me.lbl_cus_code = New System.Windows.Forms.Label()
        Me.lblCustomername = New System.Windows.Forms.Label()
        Me.txtb_pannum = New System.Windows.Forms.TextBox()
        Me.lbl_gstnnumber = New System.Windows.Forms.Label()
        Me.lbl_PANNO = New System.Windows.Forms.Label()
        Me.lbl_state = New System.Windows.Forms.Label()
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txt_con_per = New System.Windows.Forms.TextBox()
        Me.cmb_state = New System.Windows.Forms.ComboBox()
        Me.lblAddress = New System.Windows.Forms.Label()
        Me.txtb_aadharnum = New System.Windows.Forms.TextBox()
        Me.lblMobile = New System.Windows.Forms.Label()
        Me.lbl_aadharnum = New System.Windows.Forms.Label()
        Me.lbl_statecode = New System.Windows.Forms.Label()
        Me.lblRemarks = New System.Windows.Forms.Label()
        Me.txtb_suppliercode = New System.Windows.Forms.TextBox()
        Me.txtb_suppliername = New System.Windows.Forms.TextBox()
        Me.txtb_address = New System.Windows.Forms.TextBox()
        Me.txtb_mobile = New System.Windows.Forms.TextBox()
        Me.txtb_gstin_number = New System.Windows.Forms.TextBox()
        Me.txtb_remarks = New System.Windows.Forms.TextBox()
        Me.txtb_statecode = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtsearch = New System.Windows.Forms.TextBox()
        Me.cmb_search = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.btn_search = New System.Windows.Forms.Button()
        Me.ErrorProvider2 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.ErrorProvider3 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.ErrorProvider4 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.ErrorProvider5 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.ErrorProvider6 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.ErrorProvider7 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.Label13 = New System.Windows.Forms.Label()
        CType(Me.dgv_supplier_name, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.ErrorProvider2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        Me.btn_reset.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_reset.Location = New System.Drawing.Point(1136, 348)
        Me.btn_reset.Name = "btn_reset"
        Me.btn_reset.Size = New System.Drawing.Size(100, 30)
        Me.btn_reset.TabIndex = 20
        Me.btn_reset.Text = "RESET"
        Me.btn_reset.UseVisualStyleBackColor = False
        '
        'btn_delete
        '
        Me.btn_delete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_delete.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(73, Byte), Integer))
        Me.btn_delete.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_delete.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_delete.FlatAppearance.BorderSize = 0
        Me.btn_delete.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_delete.Font = New System.Drawing.Font("Sitka Text", 9.749999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_delete.ForeColor = System.Drawing.Color.White
        Me.btn_delete.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_delete.Location = New System.Drawing.Point(1136, 560)
        Me.btn_delete.Name = "btn_delete"
        Me.btn_delete.Size = New System.Drawing.Size(100, 30)
        Me.btn_delete.TabIndex = 221
        Me.btn_delete.Text = "DELETE"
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
        Me.btn_save.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_save.Location = New System.Drawing.Point(1031, 348)
        Me.btn_save.Name = "btn_save"
        Me.btn_save.Size = New System.Drawing.Size(100, 30)
        Me.btn_save.TabIndex = 19
        Me.btn_save.Text = "SAVE"
        Me.btn_save.UseVisualStyleBackColor = False
        '
        'lbl_Phone
        '
        Me.lbl_Phone.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lbl_Phone.AutoSize = True
        Me.lbl_Phone.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Phone.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Phone.ForeColor = System.Drawing.Color.Black
        Me.lbl_Phone.Location = New System.Drawing.Point(417, 28)
        Me.lbl_Phone.Name = "lbl_Phone"
        Me.lbl_Phone.Size = New System.Drawing.Size(68, 17)
        Me.lbl_Phone.TabIndex = 108
        Me.lbl_Phone.Text = "Phone No."
        '
        'txtb_phone
        '
        Me.txtb_phone.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtb_phone.BackColor = System.Drawing.Color.White
        Me.txtb_phone.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtb_phone.ForeColor = System.Drawing.Color.Black
        Me.txtb_phone.Location = New System.Drawing.Point(526, 24)
        Me.txtb_phone.MaxLength = 10
        Me.txtb_phone.Name = "txtb_phone"
        Me.txtb_phone.Size = New System.Drawing.Size(168, 23)
        Me.txtb_phone.TabIndex = 5
        '
        'dgv_supplier_name
        '
        Me.dgv_supplier_name.AllowUserToAddRows = False
        Me.dgv_supplier_name.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgv_supplier_name.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgv_supplier_name.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopCenter
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(110, Byte), Integer))
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(252, Byte), Integer))
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv_supplier_name.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.dgv_supplier_name.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_supplier_name.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.sup_code, Me.sup_name, Me.gstin, Me.mob, Me.addr, Me.State})
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgv_supplier_name.DefaultCellStyle = DataGridViewCellStyle6
        Me.dgv_supplier_name.EnableHeadersVisualStyles = False
        Me.dgv_supplier_name.Location = New System.Drawing.Point(70, 405)
        Me.dgv_supplier_name.Name = "dgv_supplier_name"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.ButtonShadow
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv_supplier_name.RowHeadersDefaultCellStyle = DataGridViewCellStyle7
        Me.dgv_supplier_name.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgv_supplier_name.Size = New System.Drawing.Size(1166, 150)
        Me.dgv_supplier_name.TabIndex = 220
        '
        'sup_code
        '
        Me.sup_code.HeaderText = "Supplier Code"
        Me.sup_code.Name = "sup_code"
        Me.sup_code.Visible = False
        '
        'sup_name
        '
        Me.sup_name.HeaderText = "Supplier Name"
        Me.sup_name.Name = "sup_name"
        Me.sup_name.ReadOnly = True
        '
        'gstin
        '
        Me.gstin.HeaderText = "GSTIN No."
        Me.gstin.Name = "gstin"
        Me.gstin.ReadOnly = True
        '
        'mob
        '
        Me.mob.FillWeight = 55.27355!
        Me.mob.HeaderText = "Mobile No."
        Me.mob.Name = "mob"
        '
        'addr
        '
        Me.addr.FillWeight = 55.27355!
        Me.addr.HeaderText = "Address"
        Me.addr.Name = "addr"
        '
        'State
        '
        Me.State.FillWeight = 55.27355!
        Me.State.HeaderText = "State"
        Me.State.Name = "State"
        Me.State.ReadOnly = True
        '
        'btn_modify
        '
        Me.btn_modify.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_modify.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.btn_modify.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_modify.FlatAppearance.BorderColor = System.Drawing.Color.Coral
        Me.btn_modify.FlatAppearance.BorderSize = 0
        Me.btn_modify.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_modify.Font = New System.Drawing.Font("Sitka Text", 9.749999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_modify.ForeColor = System.Drawing.Color.White
        Me.btn_modify.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_modify.Location = New System.Drawing.Point(1031, 560)
        Me.btn_modify.Name = "btn_modify"
        Me.btn_modify.Size = New System.Drawing.Size(100, 30)
        Me.btn_modify.TabIndex = 220
        Me.btn_modify.Text = "UPDATE"
        Me.btn_modify.UseVisualStyleBackColor = False
        '
        'lbl_cus_code
        '
        Me.lbl_cus_code.AutoSize = True
        Me.lbl_cus_code.BackColor = System.Drawing.Color.Transparent
        Me.lbl_cus_code.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_cus_code.ForeColor = System.Drawing.Color.Black
        Me.lbl_cus_code.Location = New System.Drawing.Point(44, 29)
        Me.lbl_cus_code.Name = "lbl_cus_code"
        Me.lbl_cus_code.Size = New System.Drawing.Size(89, 17)
        Me.lbl_cus_code.TabIndex = 75
        Me.lbl_cus_code.Text = "Supplier Code"
        '
        'lblCustomername
        '
        Me.lblCustomername.AutoSize = True
        Me.lblCustomername.BackColor = System.Drawing.Color.Transparent
        Me.lblCustomername.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCustomername.ForeColor = System.Drawing.Color.Black
        Me.lblCustomername.Location = New System.Drawing.Point(44, 68)
        Me.lblCustomername.Name = "lblCustomername"
        Me.lblCustomername.Size = New System.Drawing.Size(41, 17)
        Me.lblCustomername.TabIndex = 76
        Me.lblCustomername.Text = "Name"
        '
        'txtb_pannum
        '
        Me.txtb_pannum.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtb_pannum.BackColor = System.Drawing.Color.White
        Me.txtb_pannum.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtb_pannum.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtb_pannum.ForeColor = System.Drawing.Color.Black
        Me.txtb_pannum.Location = New System.Drawing.Point(526, 136)
        Me.txtb_pannum.Name = "txtb_pannum"
        Me.txtb_pannum.Size = New System.Drawing.Size(168, 23)
        Me.txtb_pannum.TabIndex = 7
        '
        'lbl_gstnnumber
        '
        Me.lbl_gstnnumber.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lbl_gstnnumber.AutoSize = True
        Me.lbl_gstnnumber.BackColor = System.Drawing.Color.Transparent
        Me.lbl_gstnnumber.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_gstnnumber.ForeColor = System.Drawing.Color.Black
        Me.lbl_gstnnumber.Location = New System.Drawing.Point(417, 76)
        Me.lbl_gstnnumber.Name = "lbl_gstnnumber"
        Me.lbl_gstnnumber.Size = New System.Drawing.Size(74, 17)
        Me.lbl_gstnnumber.TabIndex = 80
        Me.lbl_gstnnumber.Text = "GSTIN No."
        '
        'lbl_PANNO
        '
        Me.lbl_PANNO.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lbl_PANNO.AutoSize = True
        Me.lbl_PANNO.BackColor = System.Drawing.Color.Transparent
        Me.lbl_PANNO.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_PANNO.ForeColor = System.Drawing.Color.Black
        Me.lbl_PANNO.Location = New System.Drawing.Point(417, 142)
        Me.lbl_PANNO.Name = "lbl_PANNO"
        Me.lbl_PANNO.Size = New System.Drawing.Size(60, 17)
        Me.lbl_PANNO.TabIndex = 100
        Me.lbl_PANNO.Text = "PAN No."
        '
        'lbl_state
        '
        Me.lbl_state.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lbl_state.AutoSize = True
        Me.lbl_state.BackColor = System.Drawing.Color.Transparent
        Me.lbl_state.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_state.ForeColor = System.Drawing.Color.Black
        Me.lbl_state.Location = New System.Drawing.Point(765, 76)
        Me.lbl_state.Name = "lbl_state"
        Me.lbl_state.Size = New System.Drawing.Size(36, 17)
        Me.lbl_state.TabIndex = 81
        Me.lbl_state.Text = "State"
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'Panel2
        '
        Me.Panel2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Label31)
        Me.Panel2.Controls.Add(Me.Panel1)
        Me.Panel2.Location = New System.Drawing.Point(70, 37)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1166, 306)
        Me.Panel2.TabIndex = 18
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.Color.Transparent
        Me.Label31.Font = New System.Drawing.Font("Calisto MT", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.Red
        Me.Label31.Location = New System.Drawing.Point(25, 283)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(164, 14)
        Me.Label31.TabIndex = 197
        Me.Label31.Text = "* Please Fill the required fields"
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.txt_con_per)
        Me.Panel1.Controls.Add(Me.cmb_state)
        Me.Panel1.Controls.Add(Me.lbl_Phone)
        Me.Panel1.Controls.Add(Me.txtb_phone)
        Me.Panel1.Controls.Add(Me.lbl_cus_code)
        Me.Panel1.Controls.Add(Me.lblCustomername)
        Me.Panel1.Controls.Add(Me.lblAddress)
        Me.Panel1.Controls.Add(Me.txtb_aadharnum)
        Me.Panel1.Controls.Add(Me.lblMobile)
        Me.Panel1.Controls.Add(Me.txtb_pannum)
        Me.Panel1.Controls.Add(Me.lbl_aadharnum)
        Me.Panel1.Controls.Add(Me.lbl_gstnnumber)
        Me.Panel1.Controls.Add(Me.lbl_PANNO)
        Me.Panel1.Controls.Add(Me.lbl_state)
        Me.Panel1.Controls.Add(Me.lbl_statecode)
        Me.Panel1.Controls.Add(Me.lblRemarks)
        Me.Panel1.Controls.Add(Me.txtb_suppliercode)
        Me.Panel1.Controls.Add(Me.txtb_suppliername)
        Me.Panel1.Controls.Add(Me.txtb_address)
        Me.Panel1.Controls.Add(Me.txtb_mobile)
        Me.Panel1.Controls.Add(Me.txtb_gstin_number)
        Me.Panel1.Controls.Add(Me.txtb_remarks)
        Me.Panel1.Controls.Add(Me.txtb_statecode)
        Me.Panel1.Location = New System.Drawing.Point(28, 22)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1110, 258)
        Me.Panel1.TabIndex = 1
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Red
        Me.Label9.Location = New System.Drawing.Point(33, 201)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(11, 15)
        Me.Label9.TabIndex = 202
        Me.Label9.Text = "*"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Red
        Me.Label7.Location = New System.Drawing.Point(33, 115)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(11, 15)
        Me.Label7.TabIndex = 199
        Me.Label7.Text = "*"
        '
        'Label6
        '
        Me.Label6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Red
        Me.Label6.Location = New System.Drawing.Point(755, 75)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(11, 15)
        Me.Label6.TabIndex = 201
        Me.Label6.Text = "*"
        '
        'Label5
        '
        Me.Label5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Red
        Me.Label5.Location = New System.Drawing.Point(408, 75)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(11, 15)
        Me.Label5.TabIndex = 200
        Me.Label5.Text = "*"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Red
        Me.Label3.Location = New System.Drawing.Point(33, 67)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(11, 15)
        Me.Label3.TabIndex = 199
        Me.Label3.Text = "*"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Red
        Me.Label8.Location = New System.Drawing.Point(33, 29)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(11, 15)
        Me.Label8.TabIndex = 198
        Me.Label8.Text = "*"
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(765, 27)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(95, 17)
        Me.Label1.TabIndex = 110
        Me.Label1.Text = "Contact Person"
        '
        'txt_con_per
        '
        Me.txt_con_per.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txt_con_per.BackColor = System.Drawing.Color.White
        Me.txt_con_per.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_con_per.ForeColor = System.Drawing.Color.Black
        Me.txt_con_per.Location = New System.Drawing.Point(895, 23)
        Me.txt_con_per.MaxLength = 32767
        Me.txt_con_per.Name = "txt_con_per"
        Me.txt_con_per.Size = New System.Drawing.Size(170, 23)
        Me.txt_con_per.TabIndex = 9
        '
        'cmb_state
        '
        Me.cmb_state.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.cmb_state.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_state.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb_state.FormattingEnabled = True
        Me.cmb_state.Items.AddRange(New Object() {"               ---- Select----", "Andaman and Nicobar Islands", "Andhra Pradesh", "Arunachal Pradesh", "Assam", "Bihar", "Chandigarh", "Chhattisgarh", "Delhi", "Goa", "Gujarat", "Haryana", "Himachal Pradesh", "Jammu and Kashmir", "Jharkhand", "Karnataka", "Kerala", "Lakshadweep", "Madhya Pradesh", "Maharashtra", "Manipur", "Meghalaya", "Mizoram", "Nagaland", "Odisha", "Puducherry", "Punjab", "Rajasthan", "Sikkim", "Tamil Nadu", "Telangana", "Tripura", "Uttar Pradesh", "Uttarakhand", "West Bengal"})
        Me.cmb_state.Location = New System.Drawing.Point(895, 71)
        Me.cmb_state.Name = "cmb_state"
        Me.cmb_state.Size = New System.Drawing.Size(170, 23)
        Me.cmb_state.TabIndex = 10
        '
        'lblAddress
        '
        Me.lblAddress.AutoSize = True
        Me.lblAddress.BackColor = System.Drawing.Color.Transparent
        Me.lblAddress.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAddress.ForeColor = System.Drawing.Color.Black
        Me.lblAddress.Location = New System.Drawing.Point(44, 116)
        Me.lblAddress.Name = "lblAddress"
        Me.lblAddress.Size = New System.Drawing.Size(52, 17)
        Me.lblAddress.TabIndex = 77
        Me.lblAddress.Text = "Address"
        '
        'txtb_aadharnum
        '
        Me.txtb_aadharnum.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtb_aadharnum.BackColor = System.Drawing.Color.White
        Me.txtb_aadharnum.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtb_aadharnum.ForeColor = System.Drawing.Color.Black
        Me.txtb_aadharnum.Location = New System.Drawing.Point(526, 201)
        Me.txtb_aadharnum.Name = "txtb_aadharnum"
        Me.txtb_aadharnum.Size = New System.Drawing.Size(168, 23)
        Me.txtb_aadharnum.TabIndex = 8
        '
        'lblMobile
        '
        Me.lblMobile.AutoSize = True
        Me.lblMobile.BackColor = System.Drawing.Color.Transparent
        Me.lblMobile.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMobile.ForeColor = System.Drawing.Color.Black
        Me.lblMobile.Location = New System.Drawing.Point(44, 201)
        Me.lblMobile.Name = "lblMobile"
        Me.lblMobile.Size = New System.Drawing.Size(73, 17)
        Me.lblMobile.TabIndex = 78
        Me.lblMobile.Text = "Mobile No."
        '
        'lbl_aadharnum
        '
        Me.lbl_aadharnum.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lbl_aadharnum.AutoSize = True
        Me.lbl_aadharnum.BackColor = System.Drawing.Color.Transparent
        Me.lbl_aadharnum.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_aadharnum.ForeColor = System.Drawing.Color.Black
        Me.lbl_aadharnum.Location = New System.Drawing.Point(417, 208)
        Me.lbl_aadharnum.Name = "lbl_aadharnum"
        Me.lbl_aadharnum.Size = New System.Drawing.Size(74, 17)
        Me.lbl_aadharnum.TabIndex = 101
        Me.lbl_aadharnum.Text = "Aadhar No."
        '
        'lbl_statecode
        '
        Me.lbl_statecode.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lbl_statecode.AutoSize = True
        Me.lbl_statecode.BackColor = System.Drawing.Color.Transparent
        Me.lbl_statecode.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_statecode.ForeColor = System.Drawing.Color.Black
        Me.lbl_statecode.Location = New System.Drawing.Point(765, 122)
        Me.lbl_statecode.Name = "lbl_statecode"
        Me.lbl_statecode.Size = New System.Drawing.Size(68, 17)
        Me.lbl_statecode.TabIndex = 82
        Me.lbl_statecode.Text = "State Code"
        '
        'lblRemarks
        '
        Me.lblRemarks.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblRemarks.AutoSize = True
        Me.lblRemarks.BackColor = System.Drawing.Color.Transparent
        Me.lblRemarks.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRemarks.ForeColor = System.Drawing.Color.Black
        Me.lblRemarks.Location = New System.Drawing.Point(765, 169)
        Me.lblRemarks.Name = "lblRemarks"
        Me.lblRemarks.Size = New System.Drawing.Size(58, 17)
        Me.lblRemarks.TabIndex = 83
        Me.lblRemarks.Text = "Remarks"
        '
        'txtb_suppliercode
        '
        Me.txtb_suppliercode.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtb_suppliercode.BackColor = System.Drawing.Color.White
        Me.txtb_suppliercode.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtb_suppliercode.ForeColor = System.Drawing.Color.Black
        Me.txtb_suppliercode.Location = New System.Drawing.Point(179, 24)
        Me.txtb_suppliercode.Name = "txtb_suppliercode"
        Me.txtb_suppliercode.ReadOnly = True
        Me.txtb_suppliercode.Size = New System.Drawing.Size(168, 23)
        Me.txtb_suppliercode.TabIndex = 1
        '
        'txtb_suppliername
        '
        Me.txtb_suppliername.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtb_suppliername.BackColor = System.Drawing.Color.White
        Me.txtb_suppliername.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtb_suppliername.ForeColor = System.Drawing.Color.Black
        Me.txtb_suppliername.Location = New System.Drawing.Point(179, 64)
        Me.txtb_suppliername.Name = "txtb_suppliername"
        Me.txtb_suppliername.Size = New System.Drawing.Size(168, 23)
        Me.txtb_suppliername.TabIndex = 2
        '
        'txtb_address
        '
        Me.txtb_address.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtb_address.BackColor = System.Drawing.Color.White
        Me.txtb_address.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtb_address.ForeColor = System.Drawing.Color.Black
        Me.txtb_address.Location = New System.Drawing.Point(179, 107)
        Me.txtb_address.Multiline = True
        Me.txtb_address.Name = "txtb_address"
        Me.txtb_address.Size = New System.Drawing.Size(168, 71)
        Me.txtb_address.TabIndex = 3
        '
        'txtb_mobile
        '
        Me.txtb_mobile.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtb_mobile.BackColor = System.Drawing.Color.White
        Me.txtb_mobile.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtb_mobile.ForeColor = System.Drawing.Color.Black
        Me.txtb_mobile.Location = New System.Drawing.Point(179, 197)
        Me.txtb_mobile.MaxLength = 10
        Me.txtb_mobile.Name = "txtb_mobile"
        Me.txtb_mobile.Size = New System.Drawing.Size(168, 23)
        Me.txtb_mobile.TabIndex = 4
        '
        'txtb_gstin_number
        '
        Me.txtb_gstin_number.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtb_gstin_number.BackColor = System.Drawing.Color.White
        Me.txtb_gstin_number.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtb_gstin_number.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtb_gstin_number.ForeColor = System.Drawing.Color.Black
        Me.txtb_gstin_number.Location = New System.Drawing.Point(526, 74)
        Me.txtb_gstin_number.MaxLength = 15
        Me.txtb_gstin_number.Name = "txtb_gstin_number"
        Me.txtb_gstin_number.Size = New System.Drawing.Size(168, 23)
        Me.txtb_gstin_number.TabIndex = 6
        '
        'txtb_remarks
        '
        Me.txtb_remarks.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtb_remarks.BackColor = System.Drawing.Color.White
        Me.txtb_remarks.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtb_remarks.ForeColor = System.Drawing.Color.Black
        Me.txtb_remarks.Location = New System.Drawing.Point(895, 166)
        Me.txtb_remarks.Multiline = True
        Me.txtb_remarks.Name = "txtb_remarks"
        Me.txtb_remarks.Size = New System.Drawing.Size(174, 62)
        Me.txtb_remarks.TabIndex = 12
        '
        'txtb_statecode
        '
        Me.txtb_statecode.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtb_statecode.BackColor = System.Drawing.Color.White
        Me.txtb_statecode.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtb_statecode.ForeColor = System.Drawing.Color.Black
        Me.txtb_statecode.Location = New System.Drawing.Point(895, 119)
        Me.txtb_statecode.Name = "txtb_statecode"
        Me.txtb_statecode.Size = New System.Drawing.Size(170, 23)
        Me.txtb_statecode.TabIndex = 11
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.White
        Me.Label2.Font = New System.Drawing.Font("Calisto MT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(92, 22)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(165, 24)
        Me.Label2.TabIndex = 109
        Me.Label2.Text = "Supplier Details"
        '
        'txtsearch
        '
        Me.txtsearch.BackColor = System.Drawing.Color.White
        Me.txtsearch.Font = New System.Drawing.Font("Calisto MT", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtsearch.ForeColor = System.Drawing.Color.Black
        Me.txtsearch.Location = New System.Drawing.Point(282, 362)
        Me.txtsearch.Name = "txtsearch"
        Me.txtsearch.Size = New System.Drawing.Size(185, 20)
        Me.txtsearch.TabIndex = 22
        '
        'cmb_search
        '
        Me.cmb_search.BackColor = System.Drawing.Color.White
        Me.cmb_search.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_search.Font = New System.Drawing.Font("Calisto MT", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb_search.ForeColor = System.Drawing.Color.Black
        Me.cmb_search.FormattingEnabled = True
        Me.cmb_search.Items.AddRange(New Object() {"--select--", "Name", "Address", "Mobile No.", "GSTIN No."})
        Me.cmb_search.Location = New System.Drawing.Point(136, 361)
        Me.cmb_search.Name = "cmb_search"
        Me.cmb_search.Size = New System.Drawing.Size(131, 22)
        Me.cmb_search.TabIndex = 21
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(67, 364)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(64, 17)
        Me.Label4.TabIndex = 87
        Me.Label4.Text = "Search by "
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
        Me.btn_search.Location = New System.Drawing.Point(491, 356)
        Me.btn_search.Name = "btn_search"
        Me.btn_search.Size = New System.Drawing.Size(100, 30)
        Me.btn_search.TabIndex = 23
        Me.btn_search.Text = "SEARCH"
        Me.btn_search.UseVisualStyleBackColor = False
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
        'Label13
        '
        Me.Label13.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.White
        Me.Label13.Font = New System.Drawing.Font("Calisto MT", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Red
        Me.Label13.Location = New System.Drawing.Point(67, 561)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(306, 15)
        Me.Label13.TabIndex = 191
        Me.Label13.Text = "*Double click on row to update or delete supplier details" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'uc_supplier_adding
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.btn_reset)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.txtsearch)
        Me.Controls.Add(Me.cmb_search)
        Me.Controls.Add(Me.btn_save)
        Me.Controls.Add(Me.btn_search)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.btn_delete)
        Me.Controls.Add(Me.dgv_supplier_name)
        Me.Controls.Add(Me.btn_modify)
        Me.Controls.Add(Me.Panel2)
        Me.DoubleBuffered = True
        Me.Name = "uc_supplier_adding"
        Me.Size = New System.Drawing.Size(1310, 612)
        CType(Me.dgv_supplier_name, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.ErrorProvider2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents btn_reset As System.Windows.Forms.Button
    Friend WithEvents btn_delete As System.Windows.Forms.Button
    Friend WithEvents btn_save As System.Windows.Forms.Button
    Friend WithEvents lbl_Phone As System.Windows.Forms.Label
    Friend WithEvents txtb_phone As System.Windows.Forms.TextBox
    Friend WithEvents dgv_supplier_name As System.Windows.Forms.DataGridView
    Friend WithEvents btn_modify As System.Windows.Forms.Button
    Friend WithEvents lbl_cus_code As System.Windows.Forms.Label
    Friend WithEvents lblCustomername As System.Windows.Forms.Label
    Friend WithEvents txtb_pannum As System.Windows.Forms.TextBox
    Friend WithEvents lbl_gstnnumber As System.Windows.Forms.Label
    Friend WithEvents lbl_PANNO As System.Windows.Forms.Label
    Friend WithEvents lbl_state As System.Windows.Forms.Label
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lblAddress As System.Windows.Forms.Label
    Friend WithEvents txtb_aadharnum As System.Windows.Forms.TextBox
    Friend WithEvents lblMobile As System.Windows.Forms.Label
    Friend WithEvents lbl_aadharnum As System.Windows.Forms.Label
    Friend WithEvents lbl_statecode As System.Windows.Forms.Label
    Friend WithEvents lblRemarks As System.Windows.Forms.Label
    Friend WithEvents txtb_suppliercode As System.Windows.Forms.TextBox
    Friend WithEvents txtb_suppliername As System.Windows.Forms.TextBox
    Friend WithEvents txtb_address As System.Windows.Forms.TextBox
    Friend WithEvents txtb_mobile As System.Windows.Forms.TextBox
    Friend WithEvents txtb_gstin_number As System.Windows.Forms.TextBox
    Friend WithEvents txtb_remarks As System.Windows.Forms.TextBox
    Friend WithEvents txtb_statecode As System.Windows.Forms.TextBox
    Friend WithEvents txtsearch As System.Windows.Forms.TextBox
    Friend WithEvents cmb_search As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents btn_search As System.Windows.Forms.Button
    Public WithEvents cmb_state As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txt_con_per As System.Windows.Forms.TextBox
    Friend WithEvents ErrorProvider2 As System.Windows.Forms.ErrorProvider
    Friend WithEvents ErrorProvider3 As System.Windows.Forms.ErrorProvider
    Friend WithEvents ErrorProvider4 As System.Windows.Forms.ErrorProvider
    Friend WithEvents ErrorProvider5 As System.Windows.Forms.ErrorProvider
    Friend WithEvents ErrorProvider6 As System.Windows.Forms.ErrorProvider
    Friend WithEvents ErrorProvider7 As System.Windows.Forms.ErrorProvider
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents sup_code As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents sup_name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents gstin As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents mob As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents addr As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents State As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label

End Class
