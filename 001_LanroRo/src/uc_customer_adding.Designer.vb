<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class uc_customer_adding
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(uc_customer_adding))
        Me.btn_reset = New System.Windows.Forms.Button()
        Me.btn_save = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtb_name = New System.Windows.Forms.TextBox()
        Me.lbl_state = New System.Windows.Forms.Label()
        Me.lbl_Code = New System.Windows.Forms.Label()
        Me.dgv_customer_name = New System.Windows.Forms.DataGridView()
        Me.cust_code = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cust_name = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.mob = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.addr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.state = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.txtb_stcode = New System.Windows.Forms.TextBox()
        Me.txtb_aadharnum = New System.Windows.Forms.TextBox()
        Me.txtb_pannum = New System.Windows.Forms.TextBox()
        Me.txtb_gstinnum = New System.Windows.Forms.TextBox()
        Me.txtb_phone = New System.Windows.Forms.TextBox()
        Me.txtb_mobile = New System.Windows.Forms.TextBox()
        Me.txtb_remarks = New System.Windows.Forms.TextBox()
        Me.lbl_aadharnum = New System.Windows.Forms.Label()
        Me.lbl_PANNO = New System.Windows.Forms.Label()
        Me.lbl_remarks = New System.Windows.Forms.Label()
        Me.lbl_gstinnumber = New System.Windows.Forms.Label()
        Me.lbl_phone = New System.Windows.Forms.Label()
        Me.lbl_mobile = New System.Windows.Forms.Label()
        Me.lbl_Address = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.rdb_composite = New System.Windows.Forms.RadioButton()
        Me.txtb_address = New System.Windows.Forms.TextBox()
        Me.cmbgrp = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.cmb_state = New System.Windows.Forms.ComboBox()
        Me.txt_con_per = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtb_code = New System.Windows.Forms.TextBox()
        Me.lbl_stcode = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.btn_delete = New System.Windows.Forms.Button()
        Me.btn_modify = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.btn_search = New System.Windows.Forms.Button()
        Me.cmb_search = New System.Windows.Forms.ComboBox()
        Me.txtsearch = New System.Windows.Forms.TextBox()
        Me.ErrorProvider2 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.ErrorProvider3 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.ErrorProvider4 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.ErrorProvider5 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.ErrorProvider6 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.ErrorProvider7 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.ErrorProvider8 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        CType(Me.dgv_customer_name, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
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
        Me.btn_reset.Location = New System.Drawing.Point(1135, 351)
        Me.btn_reset.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.btn_reset.Name = "btn_reset"
        Me.btn_reset.Size = New System.Drawing.Size(100, 30)
        Me.btn_reset.TabIndex = 17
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
        Me.btn_save.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_save.Location = New System.Drawing.Point(1029, 351)
        Me.btn_save.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.btn_save.Name = "btn_save"
        Me.btn_save.Size = New System.Drawing.Size(100, 30)
        Me.btn_save.TabIndex = 16
        Me.btn_save.Text = "SAVE"
        Me.btn_save.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.Font = New System.Drawing.Font("Calisto MT", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(107, 28)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(164, 22)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Customer Details"
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(389, 26)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(96, 17)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Customer Type"
        '
        'txtb_name
        '
        Me.txtb_name.BackColor = System.Drawing.Color.White
        Me.txtb_name.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtb_name.ForeColor = System.Drawing.Color.Black
        Me.txtb_name.Location = New System.Drawing.Point(145, 74)
        Me.txtb_name.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtb_name.Name = "txtb_name"
        Me.txtb_name.Size = New System.Drawing.Size(168, 23)
        Me.txtb_name.TabIndex = 4
        '
        'lbl_state
        '
        Me.lbl_state.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lbl_state.AutoSize = True
        Me.lbl_state.BackColor = System.Drawing.Color.Transparent
        Me.lbl_state.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_state.ForeColor = System.Drawing.Color.Black
        Me.lbl_state.Location = New System.Drawing.Point(785, 122)
        Me.lbl_state.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbl_state.Name = "lbl_state"
        Me.lbl_state.Size = New System.Drawing.Size(36, 17)
        Me.lbl_state.TabIndex = 0
        Me.lbl_state.Text = "State"
        '
        'lbl_Code
        '
        Me.lbl_Code.AutoSize = True
        Me.lbl_Code.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Code.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Code.ForeColor = System.Drawing.Color.Black
        Me.lbl_Code.Location = New System.Drawing.Point(22, 26)
        Me.lbl_Code.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbl_Code.Name = "lbl_Code"
        Me.lbl_Code.Size = New System.Drawing.Size(72, 17)
        Me.lbl_Code.TabIndex = 67
        Me.lbl_Code.Text = "Cust. Code"
        '
        'dgv_customer_name
        '
        Me.dgv_customer_name.AllowUserToAddRows = False
        Me.dgv_customer_name.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgv_customer_name.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgv_customer_name.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(110, Byte), Integer))
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv_customer_name.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.dgv_customer_name.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_customer_name.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.cust_code, Me.cust_name, Me.mob, Me.addr, Me.state})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgv_customer_name.DefaultCellStyle = DataGridViewCellStyle2
        Me.dgv_customer_name.EnableHeadersVisualStyles = False
        Me.dgv_customer_name.Location = New System.Drawing.Point(26, 2)
        Me.dgv_customer_name.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.dgv_customer_name.Name = "dgv_customer_name"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.ButtonShadow
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv_customer_name.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.dgv_customer_name.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgv_customer_name.Size = New System.Drawing.Size(1166, 128)
        Me.dgv_customer_name.TabIndex = 72
        '
        'cust_code
        '
        Me.cust_code.HeaderText = "cust_code"
        Me.cust_code.Name = "cust_code"
        Me.cust_code.Visible = False
        '
        'cust_name
        '
        Me.cust_name.HeaderText = "Customer Name"
        Me.cust_name.Name = "cust_name"
        Me.cust_name.ReadOnly = True
        '
        'mob
        '
        Me.mob.HeaderText = "Mobile No."
        Me.mob.Name = "mob"
        '
        'addr
        '
        Me.addr.HeaderText = "Address"
        Me.addr.Name = "addr"
        '
        'state
        '
        Me.state.HeaderText = "State"
        Me.state.Name = "state"
        Me.state.ReadOnly = True
        '
        'txtb_stcode
        '
        Me.txtb_stcode.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtb_stcode.BackColor = System.Drawing.Color.White
        Me.txtb_stcode.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtb_stcode.ForeColor = System.Drawing.Color.Black
        Me.txtb_stcode.Location = New System.Drawing.Point(919, 161)
        Me.txtb_stcode.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtb_stcode.Name = "txtb_stcode"
        Me.txtb_stcode.Size = New System.Drawing.Size(168, 23)
        Me.txtb_stcode.TabIndex = 15
        '
        'txtb_aadharnum
        '
        Me.txtb_aadharnum.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtb_aadharnum.BackColor = System.Drawing.Color.White
        Me.txtb_aadharnum.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtb_aadharnum.ForeColor = System.Drawing.Color.Black
        Me.txtb_aadharnum.Location = New System.Drawing.Point(538, 213)
        Me.txtb_aadharnum.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtb_aadharnum.MaxLength = 16
        Me.txtb_aadharnum.Name = "txtb_aadharnum"
        Me.txtb_aadharnum.Size = New System.Drawing.Size(168, 23)
        Me.txtb_aadharnum.TabIndex = 11
        '
        'txtb_pannum
        '
        Me.txtb_pannum.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtb_pannum.BackColor = System.Drawing.Color.White
        Me.txtb_pannum.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtb_pannum.ForeColor = System.Drawing.Color.Black
        Me.txtb_pannum.Location = New System.Drawing.Point(538, 164)
        Me.txtb_pannum.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtb_pannum.MaxLength = 10
        Me.txtb_pannum.Name = "txtb_pannum"
        Me.txtb_pannum.Size = New System.Drawing.Size(168, 23)
        Me.txtb_pannum.TabIndex = 10
        '
        'txtb_gstinnum
        '
        Me.txtb_gstinnum.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtb_gstinnum.BackColor = System.Drawing.Color.White
        Me.txtb_gstinnum.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtb_gstinnum.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtb_gstinnum.ForeColor = System.Drawing.Color.Black
        Me.txtb_gstinnum.Location = New System.Drawing.Point(538, 118)
        Me.txtb_gstinnum.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtb_gstinnum.Name = "txtb_gstinnum"
        Me.txtb_gstinnum.Size = New System.Drawing.Size(168, 23)
        Me.txtb_gstinnum.TabIndex = 9
        '
        'txtb_phone
        '
        Me.txtb_phone.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtb_phone.BackColor = System.Drawing.Color.White
        Me.txtb_phone.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtb_phone.ForeColor = System.Drawing.Color.Black
        Me.txtb_phone.Location = New System.Drawing.Point(538, 73)
        Me.txtb_phone.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtb_phone.MaxLength = 10
        Me.txtb_phone.Name = "txtb_phone"
        Me.txtb_phone.Size = New System.Drawing.Size(168, 23)
        Me.txtb_phone.TabIndex = 8
        '
        'txtb_mobile
        '
        Me.txtb_mobile.BackColor = System.Drawing.Color.White
        Me.txtb_mobile.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtb_mobile.ForeColor = System.Drawing.Color.Black
        Me.txtb_mobile.Location = New System.Drawing.Point(143, 211)
        Me.txtb_mobile.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtb_mobile.MaxLength = 10
        Me.txtb_mobile.Name = "txtb_mobile"
        Me.txtb_mobile.Size = New System.Drawing.Size(168, 23)
        Me.txtb_mobile.TabIndex = 6
        '
        'txtb_remarks
        '
        Me.txtb_remarks.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtb_remarks.BackColor = System.Drawing.Color.White
        Me.txtb_remarks.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtb_remarks.ForeColor = System.Drawing.Color.Black
        Me.txtb_remarks.Location = New System.Drawing.Point(919, 213)
        Me.txtb_remarks.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtb_remarks.Multiline = True
        Me.txtb_remarks.Name = "txtb_remarks"
        Me.txtb_remarks.Size = New System.Drawing.Size(168, 25)
        Me.txtb_remarks.TabIndex = 116
        '
        'lbl_aadharnum
        '
        Me.lbl_aadharnum.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lbl_aadharnum.AutoSize = True
        Me.lbl_aadharnum.BackColor = System.Drawing.Color.Transparent
        Me.lbl_aadharnum.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_aadharnum.ForeColor = System.Drawing.Color.Black
        Me.lbl_aadharnum.Location = New System.Drawing.Point(390, 217)
        Me.lbl_aadharnum.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbl_aadharnum.Name = "lbl_aadharnum"
        Me.lbl_aadharnum.Size = New System.Drawing.Size(74, 17)
        Me.lbl_aadharnum.TabIndex = 79
        Me.lbl_aadharnum.Text = "Aadhar No."
        '
        'lbl_PANNO
        '
        Me.lbl_PANNO.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lbl_PANNO.AutoSize = True
        Me.lbl_PANNO.BackColor = System.Drawing.Color.Transparent
        Me.lbl_PANNO.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_PANNO.ForeColor = System.Drawing.Color.Black
        Me.lbl_PANNO.Location = New System.Drawing.Point(390, 168)
        Me.lbl_PANNO.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbl_PANNO.Name = "lbl_PANNO"
        Me.lbl_PANNO.Size = New System.Drawing.Size(60, 17)
        Me.lbl_PANNO.TabIndex = 78
        Me.lbl_PANNO.Text = "PAN No."
        '
        'lbl_remarks
        '
        Me.lbl_remarks.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lbl_remarks.AutoSize = True
        Me.lbl_remarks.BackColor = System.Drawing.Color.Transparent
        Me.lbl_remarks.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_remarks.ForeColor = System.Drawing.Color.Black
        Me.lbl_remarks.Location = New System.Drawing.Point(785, 215)
        Me.lbl_remarks.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbl_remarks.Name = "lbl_remarks"
        Me.lbl_remarks.Size = New System.Drawing.Size(58, 17)
        Me.lbl_remarks.TabIndex = 69
        Me.lbl_remarks.Text = "Remarks"
        '
        'lbl_gstinnumber
        '
        Me.lbl_gstinnumber.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lbl_gstinnumber.AutoSize = True
        Me.lbl_gstinnumber.BackColor = System.Drawing.Color.Transparent
        Me.lbl_gstinnumber.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_gstinnumber.ForeColor = System.Drawing.Color.Black
        Me.lbl_gstinnumber.Location = New System.Drawing.Point(390, 120)
        Me.lbl_gstinnumber.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbl_gstinnumber.Name = "lbl_gstinnumber"
        Me.lbl_gstinnumber.Size = New System.Drawing.Size(74, 17)
        Me.lbl_gstinnumber.TabIndex = 77
        Me.lbl_gstinnumber.Text = "GSTIN No."
        '
        'lbl_phone
        '
        Me.lbl_phone.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lbl_phone.AutoSize = True
        Me.lbl_phone.BackColor = System.Drawing.Color.Transparent
        Me.lbl_phone.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_phone.ForeColor = System.Drawing.Color.Black
        Me.lbl_phone.Location = New System.Drawing.Point(390, 77)
        Me.lbl_phone.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbl_phone.Name = "lbl_phone"
        Me.lbl_phone.Size = New System.Drawing.Size(68, 17)
        Me.lbl_phone.TabIndex = 76
        Me.lbl_phone.Text = "Phone No."
        '
        'lbl_mobile
        '
        Me.lbl_mobile.AutoSize = True
        Me.lbl_mobile.BackColor = System.Drawing.Color.White
        Me.lbl_mobile.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_mobile.ForeColor = System.Drawing.Color.Black
        Me.lbl_mobile.Location = New System.Drawing.Point(22, 217)
        Me.lbl_mobile.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbl_mobile.Name = "lbl_mobile"
        Me.lbl_mobile.Size = New System.Drawing.Size(73, 17)
        Me.lbl_mobile.TabIndex = 75
        Me.lbl_mobile.Text = "Mobile No."
        '
        'lbl_Address
        '
        Me.lbl_Address.AutoSize = True
        Me.lbl_Address.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Address.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Address.ForeColor = System.Drawing.Color.Black
        Me.lbl_Address.Location = New System.Drawing.Point(22, 126)
        Me.lbl_Address.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbl_Address.Name = "lbl_Address"
        Me.lbl_Address.Size = New System.Drawing.Size(52, 17)
        Me.lbl_Address.TabIndex = 74
        Me.lbl_Address.Text = "Address"
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Label28)
        Me.Panel1.Controls.Add(Me.Panel4)
        Me.Panel1.Controls.Add(Me.txtb_address)
        Me.Panel1.Controls.Add(Me.cmbgrp)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.cmb_state)
        Me.Panel1.Controls.Add(Me.txt_con_per)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.txtb_code)
        Me.Panel1.Controls.Add(Me.lbl_Code)
        Me.Panel1.Controls.Add(Me.txtb_stcode)
        Me.Panel1.Controls.Add(Me.txtb_remarks)
        Me.Panel1.Controls.Add(Me.lbl_mobile)
        Me.Panel1.Controls.Add(Me.lbl_aadharnum)
        Me.Panel1.Controls.Add(Me.lbl_Address)
        Me.Panel1.Controls.Add(Me.txtb_name)
        Me.Panel1.Controls.Add(Me.lbl_PANNO)
        Me.Panel1.Controls.Add(Me.txtb_aadharnum)
        Me.Panel1.Controls.Add(Me.lbl_gstinnumber)
        Me.Panel1.Controls.Add(Me.lbl_remarks)
        Me.Panel1.Controls.Add(Me.lbl_phone)
        Me.Panel1.Controls.Add(Me.txtb_pannum)
        Me.Panel1.Controls.Add(Me.lbl_state)
        Me.Panel1.Controls.Add(Me.txtb_gstinnum)
        Me.Panel1.Controls.Add(Me.lbl_stcode)
        Me.Panel1.Controls.Add(Me.txtb_phone)
        Me.Panel1.Controls.Add(Me.txtb_mobile)
        Me.Panel1.Location = New System.Drawing.Point(26, 23)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1110, 258)
        Me.Panel1.TabIndex = 2
        '
        'Label9
        '
        Me.Label9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Red
        Me.Label9.Location = New System.Drawing.Point(774, 121)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(11, 15)
        Me.Label9.TabIndex = 194
        Me.Label9.Text = "*"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Red
        Me.Label8.Location = New System.Drawing.Point(11, 215)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(11, 15)
        Me.Label8.TabIndex = 196
        Me.Label8.Text = "*"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Red
        Me.Label7.Location = New System.Drawing.Point(11, 124)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(11, 15)
        Me.Label7.TabIndex = 195
        Me.Label7.Text = "*"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Red
        Me.Label6.Location = New System.Drawing.Point(11, 77)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(11, 15)
        Me.Label6.TabIndex = 194
        Me.Label6.Text = "*"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.Red
        Me.Label28.Location = New System.Drawing.Point(11, 26)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(11, 15)
        Me.Label28.TabIndex = 193
        Me.Label28.Text = "*"
        '
        'Panel4
        '
        Me.Panel4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.rdb_composite)
        Me.Panel4.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel4.Location = New System.Drawing.Point(787, 20)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(300, 35)
        Me.Panel4.TabIndex = 12
        '
        'rdb_composite
        '
        Me.rdb_composite.AutoSize = True
        Me.rdb_composite.Location = New System.Drawing.Point(13, 7)
        Me.rdb_composite.Name = "rdb_composite"
        Me.rdb_composite.Size = New System.Drawing.Size(211, 21)
        Me.rdb_composite.TabIndex = 12
        Me.rdb_composite.TabStop = True
        Me.rdb_composite.Text = "Person under Composite Scheme"
        Me.ToolTip1.SetToolTip(Me.rdb_composite, "Click here if customer is ""Composition Taxable Person""")
        Me.rdb_composite.UseVisualStyleBackColor = True
        '
        'txtb_address
        '
        Me.txtb_address.BackColor = System.Drawing.Color.White
        Me.txtb_address.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtb_address.ForeColor = System.Drawing.Color.Black
        Me.txtb_address.Location = New System.Drawing.Point(143, 118)
        Me.txtb_address.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtb_address.Multiline = True
        Me.txtb_address.Name = "txtb_address"
        Me.txtb_address.Size = New System.Drawing.Size(168, 69)
        Me.txtb_address.TabIndex = 5
        '
        'cmbgrp
        '
        Me.cmbgrp.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.cmbgrp.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbgrp.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbgrp.FormattingEnabled = True
        Me.cmbgrp.Items.AddRange(New Object() {"          ----Select----", "Group A", "Group B", "Group C"})
        Me.cmbgrp.Location = New System.Drawing.Point(538, 20)
        Me.cmbgrp.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.cmbgrp.Name = "cmbgrp"
        Me.cmbgrp.Size = New System.Drawing.Size(168, 23)
        Me.cmbgrp.TabIndex = 7
        '
        'Label5
        '
        Me.Label5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(784, 73)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(95, 17)
        Me.Label5.TabIndex = 112
        Me.Label5.Text = "Contact Person"
        '
        'cmb_state
        '
        Me.cmb_state.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.cmb_state.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_state.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb_state.FormattingEnabled = True
        Me.cmb_state.Items.AddRange(New Object() {"                ---- Select----", "Andaman and Nicobar Islands", "Andhra Pradesh", "Arunachal Pradesh", "Assam", "Bihar", "Chandigarh", "Chhattisgarh", "Delhi", "Goa", "Gujarat", "Haryana", "Himachal Pradesh", "Jammu and Kashmir", "Jharkhand", "Karnataka", "Kerala", "Lakshadweep", "Madhya Pradesh", "Maharashtra", "Manipur", "Meghalaya", "Mizoram", "Nagaland", "Odisha", "Puducherry", "Punjab", "Rajasthan", "Sikkim", "Tamil Nadu", "Telangana", "Tripura", "Uttar Pradesh", "Uttarakhand", "West Bengal"})
        Me.cmb_state.Location = New System.Drawing.Point(919, 114)
        Me.cmb_state.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.cmb_state.Name = "cmb_state"
        Me.cmb_state.Size = New System.Drawing.Size(168, 23)
        Me.cmb_state.TabIndex = 14
        '
        'txt_con_per
        '
        Me.txt_con_per.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txt_con_per.BackColor = System.Drawing.Color.White
        Me.txt_con_per.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_con_per.ForeColor = System.Drawing.Color.Black
        Me.txt_con_per.Location = New System.Drawing.Point(920, 67)
        Me.txt_con_per.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txt_con_per.MaxLength = 32767
        Me.txt_con_per.Name = "txt_con_per"
        Me.txt_con_per.Size = New System.Drawing.Size(168, 23)
        Me.txt_con_per.TabIndex = 13
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(22, 77)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(41, 17)
        Me.Label3.TabIndex = 80
        Me.Label3.Text = "Name"
        '
        'txtb_code
        '
        Me.txtb_code.BackColor = System.Drawing.Color.White
        Me.txtb_code.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtb_code.ForeColor = System.Drawing.Color.Black
        Me.txtb_code.Location = New System.Drawing.Point(145, 20)
        Me.txtb_code.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtb_code.Name = "txtb_code"
        Me.txtb_code.ReadOnly = True
        Me.txtb_code.Size = New System.Drawing.Size(168, 23)
        Me.txtb_code.TabIndex = 3
        '
        'lbl_stcode
        '
        Me.lbl_stcode.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lbl_stcode.AutoSize = True
        Me.lbl_stcode.BackColor = System.Drawing.Color.Transparent
        Me.lbl_stcode.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_stcode.ForeColor = System.Drawing.Color.Black
        Me.lbl_stcode.Location = New System.Drawing.Point(784, 167)
        Me.lbl_stcode.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbl_stcode.Name = "lbl_stcode"
        Me.lbl_stcode.Size = New System.Drawing.Size(68, 17)
        Me.lbl_stcode.TabIndex = 68
        Me.lbl_stcode.Text = "State Code"
        '
        'Panel2
        '
        Me.Panel2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Label31)
        Me.Panel2.Controls.Add(Me.Panel1)
        Me.Panel2.Location = New System.Drawing.Point(69, 41)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1166, 306)
        Me.Panel2.TabIndex = 2
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.Color.Transparent
        Me.Label31.Font = New System.Drawing.Font("Calisto MT", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.Red
        Me.Label31.Location = New System.Drawing.Point(33, 284)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(164, 14)
        Me.Label31.TabIndex = 194
        Me.Label31.Text = "* Please Fill the required fields"
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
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
        Me.btn_delete.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_delete.Location = New System.Drawing.Point(1135, 553)
        Me.btn_delete.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.btn_delete.Name = "btn_delete"
        Me.btn_delete.Size = New System.Drawing.Size(100, 30)
        Me.btn_delete.TabIndex = 3001
        Me.btn_delete.Text = "DELETE"
        Me.btn_delete.UseVisualStyleBackColor = False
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
        Me.btn_modify.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_modify.Location = New System.Drawing.Point(1029, 553)
        Me.btn_modify.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.btn_modify.Name = "btn_modify"
        Me.btn_modify.Size = New System.Drawing.Size(100, 30)
        Me.btn_modify.TabIndex = 3000
        Me.btn_modify.Text = "UPDATE"
        Me.btn_modify.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(66, 387)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(64, 17)
        Me.Label4.TabIndex = 83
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
        Me.btn_search.Location = New System.Drawing.Point(638, 379)
        Me.btn_search.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.btn_search.Name = "btn_search"
        Me.btn_search.Size = New System.Drawing.Size(100, 30)
        Me.btn_search.TabIndex = 20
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
        Me.cmb_search.Items.AddRange(New Object() {"--select--", "Name", "Address", "Mobile No.", "GSTIN No."})
        Me.cmb_search.Location = New System.Drawing.Point(159, 384)
        Me.cmb_search.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.cmb_search.Name = "cmb_search"
        Me.cmb_search.Size = New System.Drawing.Size(173, 22)
        Me.cmb_search.TabIndex = 18
        '
        'txtsearch
        '
        Me.txtsearch.BackColor = System.Drawing.Color.White
        Me.txtsearch.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtsearch.ForeColor = System.Drawing.Color.Black
        Me.txtsearch.Location = New System.Drawing.Point(360, 385)
        Me.txtsearch.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtsearch.Name = "txtsearch"
        Me.txtsearch.Size = New System.Drawing.Size(245, 23)
        Me.txtsearch.TabIndex = 19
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
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Calisto MT", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Red
        Me.Label13.Location = New System.Drawing.Point(66, 552)
        Me.Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(310, 15)
        Me.Label13.TabIndex = 191
        Me.Label13.Text = "*Double click on row to update or delete customer details" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Panel3
        '
        Me.Panel3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel3.Controls.Add(Me.dgv_customer_name)
        Me.Panel3.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel3.Location = New System.Drawing.Point(43, 418)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1224, 132)
        Me.Panel3.TabIndex = 192
        '
        'uc_customer_adding
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Transparent
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Controls.Add(Me.btn_reset)
        Me.Controls.Add(Me.btn_save)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.txtsearch)
        Me.Controls.Add(Me.cmb_search)
        Me.Controls.Add(Me.btn_search)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.btn_delete)
        Me.Controls.Add(Me.btn_modify)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel3)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Name = "uc_customer_adding"
        Me.Size = New System.Drawing.Size(1310, 612)
        CType(Me.dgv_customer_name, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btn_reset As System.Windows.Forms.Button
    Friend WithEvents btn_save As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtb_name As System.Windows.Forms.TextBox
    Friend WithEvents lbl_state As System.Windows.Forms.Label
    Friend WithEvents lbl_Code As System.Windows.Forms.Label
    Friend WithEvents dgv_customer_name As System.Windows.Forms.DataGridView
    Friend WithEvents txtb_stcode As System.Windows.Forms.TextBox
    Friend WithEvents txtb_aadharnum As System.Windows.Forms.TextBox
    Friend WithEvents txtb_pannum As System.Windows.Forms.TextBox
    Friend WithEvents txtb_gstinnum As System.Windows.Forms.TextBox
    Friend WithEvents txtb_phone As System.Windows.Forms.TextBox
    Friend WithEvents txtb_mobile As System.Windows.Forms.TextBox
    Friend WithEvents txtb_remarks As System.Windows.Forms.TextBox
    Friend WithEvents lbl_aadharnum As System.Windows.Forms.Label
    Friend WithEvents lbl_PANNO As System.Windows.Forms.Label
    Friend WithEvents lbl_remarks As System.Windows.Forms.Label
    Friend WithEvents lbl_gstinnumber As System.Windows.Forms.Label
    Friend WithEvents lbl_phone As System.Windows.Forms.Label
    Friend WithEvents lbl_mobile As System.Windows.Forms.Label
    Friend WithEvents lbl_Address As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtb_code As System.Windows.Forms.TextBox
    Friend WithEvents lbl_stcode As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents btn_search As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents btn_delete As System.Windows.Forms.Button
    Friend WithEvents btn_modify As System.Windows.Forms.Button
    Friend WithEvents cmb_search As System.Windows.Forms.ComboBox
    Friend WithEvents txtsearch As System.Windows.Forms.TextBox
    Public WithEvents cmb_state As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txt_con_per As System.Windows.Forms.TextBox
    Friend WithEvents cmbgrp As System.Windows.Forms.ComboBox
    Friend WithEvents txtb_address As System.Windows.Forms.TextBox
    Friend WithEvents ErrorProvider2 As System.Windows.Forms.ErrorProvider
    Friend WithEvents ErrorProvider3 As System.Windows.Forms.ErrorProvider
    Friend WithEvents ErrorProvider4 As System.Windows.Forms.ErrorProvider
    Friend WithEvents ErrorProvider5 As System.Windows.Forms.ErrorProvider
    Friend WithEvents ErrorProvider6 As System.Windows.Forms.ErrorProvider
    Friend WithEvents ErrorProvider7 As System.Windows.Forms.ErrorProvider
    Friend WithEvents ErrorProvider8 As System.Windows.Forms.ErrorProvider
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents cust_code As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cust_name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents mob As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents addr As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents state As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents rdb_composite As System.Windows.Forms.RadioButton
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label

End Class
