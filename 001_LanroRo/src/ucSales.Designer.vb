<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucSales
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
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucSales))
        Me.lblsgst = New System.Windows.Forms.Label()
        Me.txtcustname = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtship = New System.Windows.Forms.TextBox()
        Me.txtgstin = New System.Windows.Forms.TextBox()
        Me.txtbilladr = New System.Windows.Forms.TextBox()
        Me.txtstatcode = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cmbdel = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtshipname = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtcustcode = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.txttot = New System.Windows.Forms.Label()
        Me.lblcredit = New System.Windows.Forms.Label()
        Me.lblpaid = New System.Windows.Forms.Label()
        Me.txtcredit = New System.Windows.Forms.TextBox()
        Me.txtpaid = New System.Windows.Forms.TextBox()
        Me.cmbpay = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtgrndtot = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.txtother = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.lbligst = New System.Windows.Forms.Label()
        Me.txtcgst = New System.Windows.Forms.TextBox()
        Me.lblcgst = New System.Windows.Forms.Label()
        Me.txtigst = New System.Windows.Forms.TextBox()
        Me.txttaxtot = New System.Windows.Forms.TextBox()
        Me.txtdisctot = New System.Windows.Forms.TextBox()
        Me.txtload = New System.Windows.Forms.TextBox()
        Me.txtsgst = New System.Windows.Forms.TextBox()
        Me.txtfrchr = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.txtvehno = New System.Windows.Forms.TextBox()
        Me.txtsupply = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.txttrans = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.Label14 = New System.Windows.Forms.Label()
        Me.cmb_billno = New System.Windows.Forms.ComboBox()
        Me.cmb_billto = New System.Windows.Forms.ComboBox()
        Me.txtprice = New System.Windows.Forms.Label()
        Me.txtitemname = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.dgvbill = New System.Windows.Forms.DataGridView()
        Me.SNO = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Item_Code = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ITEM_NAME = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.itemsize = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.viewqty = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.unit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PRICE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DISC = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GST = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GST_VALUE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AMOUNT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.hsn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.qty_subunit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.discamt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.serial_no = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.QTY = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.btnadd = New System.Windows.Forms.Button()
        Me.btnminus = New System.Windows.Forms.Button()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.cmb_serial = New System.Windows.Forms.ComboBox()
        Me.lbl_ser = New System.Windows.Forms.Label()
        Me.txtsize = New System.Windows.Forms.TextBox()
        Me.lbl_rack = New System.Windows.Forms.Label()
        Me.txtitemcode = New System.Windows.Forms.TextBox()
        Me.txt_rack = New System.Windows.Forms.TextBox()
        Me.cmbsize = New System.Windows.Forms.ComboBox()
        Me.cmbgst = New System.Windows.Forms.ComboBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.cmb_unit = New System.Windows.Forms.ComboBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.lblhsn = New System.Windows.Forms.Label()
        Me.txthsn = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.txtdisc = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.txtprc = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.txtqty = New System.Windows.Forms.TextBox()
        Me.dtpbilldate = New System.Windows.Forms.DateTimePicker()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtbillno = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.rdb_composite = New System.Windows.Forms.RadioButton()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.cmbstate = New System.Windows.Forms.ComboBox()
        Me.cmbgrp = New System.Windows.Forms.ComboBox()
        Me.chkship = New System.Windows.Forms.CheckBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.btnsave = New System.Windows.Forms.Button()
        Me.btnmodify = New System.Windows.Forms.Button()
        Me.btnnew = New System.Windows.Forms.Button()
        Me.btnmod = New System.Windows.Forms.Button()
        Me.btndel = New System.Windows.Forms.Button()
        Me.btndelete = New System.Windows.Forms.Button()
        Me.ttp_sav = New System.Windows.Forms.ToolTip(Me.components)
        Me.ttp_add = New System.Windows.Forms.ToolTip(Me.components)
        Me.ttp_dd = New System.Windows.Forms.ToolTip(Me.components)
        Me.ttp_rem = New System.Windows.Forms.ToolTip(Me.components)
        Me.ttp_up = New System.Windows.Forms.ToolTip(Me.components)
        Me.ttp_del = New System.Windows.Forms.ToolTip(Me.components)
        Me.ttp_cmbpay = New System.Windows.Forms.ToolTip(Me.components)
        Me.ttp_new = New System.Windows.Forms.ToolTip(Me.components)
        Me.ErrorProvider2 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.ErrorProvider3 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.ErrorProvider4 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.ErrorProvider5 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.ErrorProvider6 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.ErrorProvider7 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.ErrorProvider8 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.ErrorProvider9 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.ErrorProvider10 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Uc_RTGS1 = New LanroRo.uc_RTGS()
        Me.Panel1.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvbill, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.ErrorProvider2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel5.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblsgst
        '
        Me.lblsgst.AutoSize = True
        Me.lblsgst.BackColor = System.Drawing.Color.Transparent
        Me.lblsgst.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblsgst.ForeColor = System.Drawing.Color.Black
        Me.lblsgst.Location = New System.Drawing.Point(115, 7)
        Me.lblsgst.Name = "lblsgst"
        Me.lblsgst.Size = New System.Drawing.Size(42, 17)
        Me.lblsgst.TabIndex = 118
        Me.lblsgst.Text = "SGST"
        '
        'txtcustname
        '
        Me.txtcustname.BackColor = System.Drawing.Color.White
        Me.txtcustname.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcustname.ForeColor = System.Drawing.Color.Black
        Me.txtcustname.Location = New System.Drawing.Point(22, 26)
        Me.txtcustname.Name = "txtcustname"
        Me.txtcustname.Size = New System.Drawing.Size(151, 23)
        Me.txtcustname.TabIndex = 4
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(19, 6)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(101, 17)
        Me.Label12.TabIndex = 45
        Me.Label12.Text = "Customer Name"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(22, 195)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(74, 17)
        Me.Label1.TabIndex = 43
        Me.Label1.Text = "GSTIN No."
        '
        'txtship
        '
        Me.txtship.BackColor = System.Drawing.Color.White
        Me.txtship.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtship.ForeColor = System.Drawing.Color.Black
        Me.txtship.Location = New System.Drawing.Point(24, 359)
        Me.txtship.Multiline = True
        Me.txtship.Name = "txtship"
        Me.txtship.ReadOnly = True
        Me.txtship.Size = New System.Drawing.Size(262, 47)
        Me.txtship.TabIndex = 13
        '
        'txtgstin
        '
        Me.txtgstin.BackColor = System.Drawing.Color.White
        Me.txtgstin.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtgstin.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtgstin.ForeColor = System.Drawing.Color.Black
        Me.txtgstin.Location = New System.Drawing.Point(24, 213)
        Me.txtgstin.Name = "txtgstin"
        Me.txtgstin.Size = New System.Drawing.Size(262, 23)
        Me.txtgstin.TabIndex = 10
        '
        'txtbilladr
        '
        Me.txtbilladr.BackColor = System.Drawing.Color.White
        Me.txtbilladr.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtbilladr.ForeColor = System.Drawing.Color.Black
        Me.txtbilladr.Location = New System.Drawing.Point(23, 264)
        Me.txtbilladr.Multiline = True
        Me.txtbilladr.Name = "txtbilladr"
        Me.txtbilladr.Size = New System.Drawing.Size(263, 42)
        Me.txtbilladr.TabIndex = 11
        '
        'txtstatcode
        '
        Me.txtstatcode.BackColor = System.Drawing.Color.White
        Me.txtstatcode.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtstatcode.ForeColor = System.Drawing.Color.Black
        Me.txtstatcode.Location = New System.Drawing.Point(23, 127)
        Me.txtstatcode.Name = "txtstatcode"
        Me.txtstatcode.ReadOnly = True
        Me.txtstatcode.Size = New System.Drawing.Size(150, 23)
        Me.txtstatcode.TabIndex = 7
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(22, 108)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(68, 17)
        Me.Label2.TabIndex = 42
        Me.Label2.Text = "State Code"
        '
        'cmbdel
        '
        Me.cmbdel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbdel.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.cmbdel.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbdel.Font = New System.Drawing.Font("Calisto MT", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbdel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(86, Byte), Integer), CType(CType(86, Byte), Integer), CType(CType(86, Byte), Integer))
        Me.cmbdel.FormattingEnabled = True
        Me.cmbdel.Items.AddRange(New Object() {"Home", "Away"})
        Me.cmbdel.Location = New System.Drawing.Point(925, 4)
        Me.cmbdel.Name = "cmbdel"
        Me.cmbdel.Size = New System.Drawing.Size(116, 22)
        Me.cmbdel.TabIndex = 2
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(20, 58)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(36, 17)
        Me.Label3.TabIndex = 41
        Me.Label3.Text = "State"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(20, 242)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(96, 17)
        Me.Label13.TabIndex = 534
        Me.Label13.Text = "Billing Address"
        '
        'txtshipname
        '
        Me.txtshipname.BackColor = System.Drawing.Color.White
        Me.txtshipname.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtshipname.ForeColor = System.Drawing.Color.Black
        Me.txtshipname.Location = New System.Drawing.Point(23, 431)
        Me.txtshipname.Name = "txtshipname"
        Me.txtshipname.ReadOnly = True
        Me.txtshipname.Size = New System.Drawing.Size(262, 23)
        Me.txtshipname.TabIndex = 14
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(20, 410)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(133, 17)
        Me.Label4.TabIndex = 40
        Me.Label4.Text = "Shipping Cust. Name"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(179, 5)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(97, 17)
        Me.Label11.TabIndex = 6
        Me.Label11.Text = "Customer Code"
        '
        'txtcustcode
        '
        Me.txtcustcode.BackColor = System.Drawing.Color.White
        Me.txtcustcode.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcustcode.ForeColor = System.Drawing.Color.Black
        Me.txtcustcode.Location = New System.Drawing.Point(182, 26)
        Me.txtcustcode.Name = "txtcustcode"
        Me.txtcustcode.ReadOnly = True
        Me.txtcustcode.Size = New System.Drawing.Size(104, 23)
        Me.txtcustcode.TabIndex = 5
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.txttot)
        Me.Panel1.Controls.Add(Me.lblcredit)
        Me.Panel1.Controls.Add(Me.lblpaid)
        Me.Panel1.Controls.Add(Me.txtcredit)
        Me.Panel1.Controls.Add(Me.txtpaid)
        Me.Panel1.Controls.Add(Me.cmbpay)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.txtgrndtot)
        Me.Panel1.Controls.Add(Me.lblsgst)
        Me.Panel1.Controls.Add(Me.Label29)
        Me.Panel1.Controls.Add(Me.txtother)
        Me.Panel1.Controls.Add(Me.Label26)
        Me.Panel1.Controls.Add(Me.Label30)
        Me.Panel1.Controls.Add(Me.Label28)
        Me.Panel1.Controls.Add(Me.Label31)
        Me.Panel1.Controls.Add(Me.lbligst)
        Me.Panel1.Controls.Add(Me.txtcgst)
        Me.Panel1.Controls.Add(Me.lblcgst)
        Me.Panel1.Controls.Add(Me.txtigst)
        Me.Panel1.Controls.Add(Me.txttaxtot)
        Me.Panel1.Controls.Add(Me.txtdisctot)
        Me.Panel1.Controls.Add(Me.txtload)
        Me.Panel1.Controls.Add(Me.txtsgst)
        Me.Panel1.Controls.Add(Me.txtfrchr)
        Me.Panel1.Controls.Add(Me.Label24)
        Me.Panel1.Controls.Add(Me.Label21)
        Me.Panel1.Controls.Add(Me.Label22)
        Me.Panel1.Controls.Add(Me.txtvehno)
        Me.Panel1.Controls.Add(Me.txtsupply)
        Me.Panel1.Controls.Add(Me.Label23)
        Me.Panel1.Controls.Add(Me.txttrans)
        Me.Panel1.Controls.Add(Me.Label27)
        Me.Panel1.ForeColor = System.Drawing.Color.Black
        Me.Panel1.Location = New System.Drawing.Point(331, 346)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(941, 160)
        Me.Panel1.TabIndex = 23
        '
        'txttot
        '
        Me.txttot.AutoSize = True
        Me.txttot.Font = New System.Drawing.Font("Calisto MT", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txttot.ForeColor = System.Drawing.Color.Black
        Me.txttot.Location = New System.Drawing.Point(802, 24)
        Me.txttot.Name = "txttot"
        Me.txttot.Size = New System.Drawing.Size(81, 32)
        Me.txttot.TabIndex = 169
        Me.txttot.Text = "00.00"
        '
        'lblcredit
        '
        Me.lblcredit.AutoSize = True
        Me.lblcredit.BackColor = System.Drawing.Color.Transparent
        Me.lblcredit.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcredit.ForeColor = System.Drawing.Color.Black
        Me.lblcredit.Location = New System.Drawing.Point(614, 102)
        Me.lblcredit.Name = "lblcredit"
        Me.lblcredit.Size = New System.Drawing.Size(97, 17)
        Me.lblcredit.TabIndex = 130
        Me.lblcredit.Text = "Credit Amount"
        Me.lblcredit.Visible = False
        '
        'lblpaid
        '
        Me.lblpaid.AutoSize = True
        Me.lblpaid.BackColor = System.Drawing.Color.Transparent
        Me.lblpaid.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblpaid.ForeColor = System.Drawing.Color.Black
        Me.lblpaid.Location = New System.Drawing.Point(614, 54)
        Me.lblpaid.Name = "lblpaid"
        Me.lblpaid.Size = New System.Drawing.Size(86, 17)
        Me.lblpaid.TabIndex = 129
        Me.lblpaid.Text = "Paid Amount"
        Me.lblpaid.Visible = False
        '
        'txtcredit
        '
        Me.txtcredit.BackColor = System.Drawing.Color.White
        Me.txtcredit.Enabled = False
        Me.txtcredit.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcredit.ForeColor = System.Drawing.Color.Black
        Me.txtcredit.Location = New System.Drawing.Point(617, 121)
        Me.txtcredit.Name = "txtcredit"
        Me.txtcredit.Size = New System.Drawing.Size(85, 23)
        Me.txtcredit.TabIndex = 41
        Me.txtcredit.Text = "0"
        Me.txtcredit.Visible = False
        '
        'txtpaid
        '
        Me.txtpaid.BackColor = System.Drawing.Color.White
        Me.txtpaid.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtpaid.ForeColor = System.Drawing.Color.Black
        Me.txtpaid.Location = New System.Drawing.Point(614, 72)
        Me.txtpaid.Name = "txtpaid"
        Me.txtpaid.Size = New System.Drawing.Size(85, 23)
        Me.txtpaid.TabIndex = 40
        Me.txtpaid.Text = "0"
        Me.txtpaid.Visible = False
        '
        'cmbpay
        '
        Me.cmbpay.BackColor = System.Drawing.Color.White
        Me.cmbpay.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbpay.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbpay.ForeColor = System.Drawing.Color.Black
        Me.cmbpay.FormattingEnabled = True
        Me.cmbpay.Items.AddRange(New Object() {"--select--", "Cash", "Credit", "RTGS"})
        Me.cmbpay.Location = New System.Drawing.Point(613, 24)
        Me.cmbpay.Name = "cmbpay"
        Me.cmbpay.Size = New System.Drawing.Size(85, 25)
        Me.cmbpay.TabIndex = 39
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(611, 6)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(93, 17)
        Me.Label6.TabIndex = 126
        Me.Label6.Text = "Payment Mode"
        '
        'txtgrndtot
        '
        Me.txtgrndtot.AutoSize = True
        Me.txtgrndtot.Font = New System.Drawing.Font("Calisto MT", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtgrndtot.ForeColor = System.Drawing.Color.Black
        Me.txtgrndtot.Location = New System.Drawing.Point(805, 94)
        Me.txtgrndtot.Name = "txtgrndtot"
        Me.txtgrndtot.Size = New System.Drawing.Size(81, 32)
        Me.txtgrndtot.TabIndex = 122
        Me.txtgrndtot.Text = "00.00"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.Black
        Me.Label29.Location = New System.Drawing.Point(329, 127)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(91, 17)
        Me.Label29.TabIndex = 121
        Me.Label29.Text = "Other Charges"
        '
        'txtother
        '
        Me.txtother.BackColor = System.Drawing.Color.White
        Me.txtother.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtother.ForeColor = System.Drawing.Color.Black
        Me.txtother.Location = New System.Drawing.Point(476, 124)
        Me.txtother.Name = "txtother"
        Me.txtother.Size = New System.Drawing.Size(85, 23)
        Me.txtother.TabIndex = 38
        Me.txtother.Text = "0"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.Black
        Me.Label26.Location = New System.Drawing.Point(21, 130)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(95, 17)
        Me.Label26.TabIndex = 84
        Me.Label26.Text = "Place of Supply"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.Black
        Me.Label30.Location = New System.Drawing.Point(329, 93)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(117, 17)
        Me.Label30.TabIndex = 120
        Me.Label30.Text = "Loading && Packing"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.Black
        Me.Label28.Location = New System.Drawing.Point(20, 61)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(72, 17)
        Me.Label28.TabIndex = 80
        Me.Label28.Text = "Vehicle No."
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.Color.Transparent
        Me.Label31.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.Black
        Me.Label31.Location = New System.Drawing.Point(330, 60)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(94, 17)
        Me.Label31.TabIndex = 119
        Me.Label31.Text = "Freight Charge"
        '
        'lbligst
        '
        Me.lbligst.AutoSize = True
        Me.lbligst.BackColor = System.Drawing.Color.Transparent
        Me.lbligst.Enabled = False
        Me.lbligst.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbligst.ForeColor = System.Drawing.Color.Black
        Me.lbligst.Location = New System.Drawing.Point(215, 7)
        Me.lbligst.Name = "lbligst"
        Me.lbligst.Size = New System.Drawing.Size(40, 17)
        Me.lbligst.TabIndex = 69
        Me.lbligst.Text = "IGST"
        '
        'txtcgst
        '
        Me.txtcgst.BackColor = System.Drawing.Color.White
        Me.txtcgst.Enabled = False
        Me.txtcgst.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcgst.ForeColor = System.Drawing.Color.Black
        Me.txtcgst.Location = New System.Drawing.Point(20, 24)
        Me.txtcgst.Name = "txtcgst"
        Me.txtcgst.ReadOnly = True
        Me.txtcgst.Size = New System.Drawing.Size(74, 23)
        Me.txtcgst.TabIndex = 28
        Me.txtcgst.Text = "0"
        '
        'lblcgst
        '
        Me.lblcgst.AutoSize = True
        Me.lblcgst.BackColor = System.Drawing.Color.Transparent
        Me.lblcgst.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcgst.ForeColor = System.Drawing.Color.Black
        Me.lblcgst.Location = New System.Drawing.Point(21, 6)
        Me.lblcgst.Name = "lblcgst"
        Me.lblcgst.Size = New System.Drawing.Size(45, 17)
        Me.lblcgst.TabIndex = 117
        Me.lblcgst.Text = "CGST"
        '
        'txtigst
        '
        Me.txtigst.BackColor = System.Drawing.Color.White
        Me.txtigst.Enabled = False
        Me.txtigst.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtigst.ForeColor = System.Drawing.Color.Black
        Me.txtigst.Location = New System.Drawing.Point(215, 24)
        Me.txtigst.Name = "txtigst"
        Me.txtigst.ReadOnly = True
        Me.txtigst.Size = New System.Drawing.Size(68, 23)
        Me.txtigst.TabIndex = 30
        Me.txtigst.Text = "0"
        '
        'txttaxtot
        '
        Me.txttaxtot.BackColor = System.Drawing.Color.White
        Me.txttaxtot.Enabled = False
        Me.txttaxtot.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txttaxtot.ForeColor = System.Drawing.Color.Black
        Me.txttaxtot.Location = New System.Drawing.Point(333, 24)
        Me.txttaxtot.Name = "txttaxtot"
        Me.txttaxtot.ReadOnly = True
        Me.txttaxtot.Size = New System.Drawing.Size(91, 23)
        Me.txttaxtot.TabIndex = 34
        '
        'txtdisctot
        '
        Me.txtdisctot.BackColor = System.Drawing.Color.White
        Me.txtdisctot.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtdisctot.ForeColor = System.Drawing.Color.Black
        Me.txtdisctot.Location = New System.Drawing.Point(476, 26)
        Me.txtdisctot.Name = "txtdisctot"
        Me.txtdisctot.ReadOnly = True
        Me.txtdisctot.Size = New System.Drawing.Size(85, 23)
        Me.txtdisctot.TabIndex = 35
        '
        'txtload
        '
        Me.txtload.BackColor = System.Drawing.Color.White
        Me.txtload.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtload.ForeColor = System.Drawing.Color.Black
        Me.txtload.Location = New System.Drawing.Point(476, 90)
        Me.txtload.Name = "txtload"
        Me.txtload.Size = New System.Drawing.Size(85, 23)
        Me.txtload.TabIndex = 37
        Me.txtload.Text = "0"
        '
        'txtsgst
        '
        Me.txtsgst.BackColor = System.Drawing.Color.White
        Me.txtsgst.Enabled = False
        Me.txtsgst.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtsgst.ForeColor = System.Drawing.Color.Black
        Me.txtsgst.Location = New System.Drawing.Point(115, 24)
        Me.txtsgst.Name = "txtsgst"
        Me.txtsgst.ReadOnly = True
        Me.txtsgst.Size = New System.Drawing.Size(79, 23)
        Me.txtsgst.TabIndex = 29
        Me.txtsgst.Text = "0"
        '
        'txtfrchr
        '
        Me.txtfrchr.BackColor = System.Drawing.Color.White
        Me.txtfrchr.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtfrchr.ForeColor = System.Drawing.Color.Black
        Me.txtfrchr.Location = New System.Drawing.Point(476, 56)
        Me.txtfrchr.Name = "txtfrchr"
        Me.txtfrchr.Size = New System.Drawing.Size(85, 23)
        Me.txtfrchr.TabIndex = 36
        Me.txtfrchr.Text = "0"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Black
        Me.Label24.Location = New System.Drawing.Point(809, 72)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(79, 17)
        Me.Label24.TabIndex = 77
        Me.Label24.Text = "Grand Total"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Black
        Me.Label21.Location = New System.Drawing.Point(330, 6)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(104, 17)
        Me.Label21.TabIndex = 71
        Me.Label21.Text = "Total GST Value"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Black
        Me.Label22.Location = New System.Drawing.Point(473, 7)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(102, 17)
        Me.Label22.TabIndex = 73
        Me.Label22.Text = "Total Disc Value"
        '
        'txtvehno
        '
        Me.txtvehno.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtvehno.BackColor = System.Drawing.Color.White
        Me.txtvehno.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtvehno.ForeColor = System.Drawing.Color.Black
        Me.txtvehno.Location = New System.Drawing.Point(143, 55)
        Me.txtvehno.Name = "txtvehno"
        Me.txtvehno.Size = New System.Drawing.Size(140, 23)
        Me.txtvehno.TabIndex = 31
        '
        'txtsupply
        '
        Me.txtsupply.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtsupply.BackColor = System.Drawing.Color.White
        Me.txtsupply.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtsupply.ForeColor = System.Drawing.Color.Black
        Me.txtsupply.Location = New System.Drawing.Point(145, 126)
        Me.txtsupply.Name = "txtsupply"
        Me.txtsupply.Size = New System.Drawing.Size(139, 23)
        Me.txtsupply.TabIndex = 33
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Black
        Me.Label23.Location = New System.Drawing.Point(805, 6)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(92, 17)
        Me.Label23.TabIndex = 75
        Me.Label23.Text = "Total Amount"
        '
        'txttrans
        '
        Me.txttrans.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txttrans.BackColor = System.Drawing.Color.White
        Me.txttrans.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txttrans.ForeColor = System.Drawing.Color.Black
        Me.txttrans.Location = New System.Drawing.Point(144, 90)
        Me.txttrans.Name = "txttrans"
        Me.txttrans.Size = New System.Drawing.Size(139, 23)
        Me.txttrans.TabIndex = 32
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.Black
        Me.Label27.Location = New System.Drawing.Point(19, 94)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(101, 17)
        Me.Label27.TabIndex = 82
        Me.Label27.Text = "Transport Mode"
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(21, 339)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(109, 17)
        Me.Label14.TabIndex = 1212
        Me.Label14.Text = "Shipping Address"
        '
        'cmb_billno
        '
        Me.cmb_billno.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmb_billno.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_billno.Font = New System.Drawing.Font("Calisto MT", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb_billno.ForeColor = System.Drawing.Color.FromArgb(CType(CType(86, Byte), Integer), CType(CType(86, Byte), Integer), CType(CType(86, Byte), Integer))
        Me.cmb_billno.FormattingEnabled = True
        Me.cmb_billno.Items.AddRange(New Object() {"Home", "Away"})
        Me.cmb_billno.Location = New System.Drawing.Point(925, 5)
        Me.cmb_billno.Name = "cmb_billno"
        Me.cmb_billno.Size = New System.Drawing.Size(116, 22)
        Me.cmb_billno.TabIndex = 142
        '
        'cmb_billto
        '
        Me.cmb_billto.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmb_billto.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.cmb_billto.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_billto.Font = New System.Drawing.Font("Calisto MT", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb_billto.ForeColor = System.Drawing.Color.FromArgb(CType(CType(86, Byte), Integer), CType(CType(86, Byte), Integer), CType(CType(86, Byte), Integer))
        Me.cmb_billto.FormattingEnabled = True
        Me.cmb_billto.Items.AddRange(New Object() {"Home", "Away"})
        Me.cmb_billto.Location = New System.Drawing.Point(714, 37)
        Me.cmb_billto.Name = "cmb_billto"
        Me.cmb_billto.Size = New System.Drawing.Size(97, 22)
        Me.cmb_billto.TabIndex = 1
        '
        'txtprice
        '
        Me.txtprice.AutoSize = True
        Me.txtprice.Font = New System.Drawing.Font("Calisto MT", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtprice.ForeColor = System.Drawing.Color.Black
        Me.txtprice.Location = New System.Drawing.Point(769, 27)
        Me.txtprice.Name = "txtprice"
        Me.txtprice.Size = New System.Drawing.Size(81, 32)
        Me.txtprice.TabIndex = 200
        Me.txtprice.Text = "00.00"
        '
        'txtitemname
        '
        Me.txtitemname.BackColor = System.Drawing.Color.White
        Me.txtitemname.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtitemname.ForeColor = System.Drawing.Color.Black
        Me.txtitemname.Location = New System.Drawing.Point(12, 25)
        Me.txtitemname.Name = "txtitemname"
        Me.txtitemname.Size = New System.Drawing.Size(228, 23)
        Me.txtitemname.TabIndex = 1
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(13, 6)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(71, 17)
        Me.Label17.TabIndex = 21
        Me.Label17.Text = "Item Name"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(437, 57)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(56, 17)
        Me.Label5.TabIndex = 200
        Me.Label5.Text = "GST(%)"
        '
        'dgvbill
        '
        Me.dgvbill.AllowUserToAddRows = False
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvbill.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.dgvbill.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgvbill.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(110, Byte), Integer))
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvbill.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.dgvbill.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvbill.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SNO, Me.Item_Code, Me.ITEM_NAME, Me.itemsize, Me.viewqty, Me.unit, Me.PRICE, Me.DISC, Me.GST, Me.GST_VALUE, Me.AMOUNT, Me.hsn, Me.qty_subunit, Me.discamt, Me.serial_no, Me.QTY})
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvbill.DefaultCellStyle = DataGridViewCellStyle5
        Me.dgvbill.EnableHeadersVisualStyles = False
        Me.dgvbill.Location = New System.Drawing.Point(5, 3)
        Me.dgvbill.Name = "dgvbill"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.ButtonShadow
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvbill.RowHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.dgvbill.RowTemplate.DefaultCellStyle.ForeColor = System.Drawing.Color.Black
        Me.dgvbill.RowTemplate.DefaultCellStyle.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvbill.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvbill.Size = New System.Drawing.Size(925, 142)
        Me.dgvbill.TabIndex = 1000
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
        'ITEM_NAME
        '
        Me.ITEM_NAME.HeaderText = "Item Name"
        Me.ITEM_NAME.Name = "ITEM_NAME"
        '
        'itemsize
        '
        Me.itemsize.HeaderText = "Size"
        Me.itemsize.Name = "itemsize"
        '
        'viewqty
        '
        Me.viewqty.HeaderText = "Qty"
        Me.viewqty.Name = "viewqty"
        '
        'unit
        '
        Me.unit.HeaderText = "Unit"
        Me.unit.Name = "unit"
        '
        'PRICE
        '
        Me.PRICE.HeaderText = "Price/Unit"
        Me.PRICE.Name = "PRICE"
        '
        'DISC
        '
        Me.DISC.HeaderText = "Disc(%)"
        Me.DISC.Name = "DISC"
        '
        'GST
        '
        Me.GST.HeaderText = "GST (%)"
        Me.GST.Name = "GST"
        '
        'GST_VALUE
        '
        Me.GST_VALUE.HeaderText = "GST Value"
        Me.GST_VALUE.Name = "GST_VALUE"
        '
        'AMOUNT
        '
        Me.AMOUNT.HeaderText = "Amount"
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
        'serial_no
        '
        Me.serial_no.HeaderText = "serial_no"
        Me.serial_no.Name = "serial_no"
        Me.serial_no.Visible = False
        '
        'QTY
        '
        Me.QTY.HeaderText = "Qty"
        Me.QTY.Name = "QTY"
        Me.QTY.Visible = False
        '
        'Panel4
        '
        Me.Panel4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel4.BackColor = System.Drawing.Color.White
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.btnadd)
        Me.Panel4.Controls.Add(Me.btnminus)
        Me.Panel4.Controls.Add(Me.Label43)
        Me.Panel4.Controls.Add(Me.Label42)
        Me.Panel4.Controls.Add(Me.Label41)
        Me.Panel4.Controls.Add(Me.Label40)
        Me.Panel4.Controls.Add(Me.Label39)
        Me.Panel4.Controls.Add(Me.Label38)
        Me.Panel4.Controls.Add(Me.Panel2)
        Me.Panel4.Controls.Add(Me.cmb_serial)
        Me.Panel4.Controls.Add(Me.lbl_ser)
        Me.Panel4.Controls.Add(Me.txtsize)
        Me.Panel4.Controls.Add(Me.lbl_rack)
        Me.Panel4.Controls.Add(Me.txtitemcode)
        Me.Panel4.Controls.Add(Me.txtitemname)
        Me.Panel4.Controls.Add(Me.txt_rack)
        Me.Panel4.Controls.Add(Me.cmbsize)
        Me.Panel4.Controls.Add(Me.cmbgst)
        Me.Panel4.Controls.Add(Me.Label32)
        Me.Panel4.Controls.Add(Me.cmb_unit)
        Me.Panel4.Controls.Add(Me.Label25)
        Me.Panel4.Controls.Add(Me.lblhsn)
        Me.Panel4.Controls.Add(Me.txthsn)
        Me.Panel4.Controls.Add(Me.txtprice)
        Me.Panel4.Controls.Add(Me.Label17)
        Me.Panel4.Controls.Add(Me.Label5)
        Me.Panel4.Controls.Add(Me.Label20)
        Me.Panel4.Controls.Add(Me.Label19)
        Me.Panel4.Controls.Add(Me.Label18)
        Me.Panel4.Controls.Add(Me.txtdisc)
        Me.Panel4.Controls.Add(Me.Label16)
        Me.Panel4.Controls.Add(Me.txtprc)
        Me.Panel4.Controls.Add(Me.Label15)
        Me.Panel4.Controls.Add(Me.txtqty)
        Me.Panel4.Location = New System.Drawing.Point(331, 39)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(941, 299)
        Me.Panel4.TabIndex = 14
        '
        'btnadd
        '
        Me.btnadd.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnadd.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.btnadd.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnadd.FlatAppearance.BorderColor = System.Drawing.Color.Coral
        Me.btnadd.FlatAppearance.BorderSize = 0
        Me.btnadd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnadd.Font = New System.Drawing.Font("Sitka Text", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnadd.ForeColor = System.Drawing.Color.White
        Me.btnadd.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnadd.Location = New System.Drawing.Point(743, 77)
        Me.btnadd.Name = "btnadd"
        Me.btnadd.Size = New System.Drawing.Size(78, 29)
        Me.btnadd.TabIndex = 130
        Me.btnadd.Text = "ADD"
        Me.btnadd.UseVisualStyleBackColor = False
        '
        'btnminus
        '
        Me.btnminus.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnminus.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(73, Byte), Integer))
        Me.btnminus.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnminus.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnminus.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnminus.Font = New System.Drawing.Font("Sitka Text", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnminus.ForeColor = System.Drawing.Color.White
        Me.btnminus.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnminus.Location = New System.Drawing.Point(828, 76)
        Me.btnminus.Name = "btnminus"
        Me.btnminus.Size = New System.Drawing.Size(76, 32)
        Me.btnminus.TabIndex = 131
        Me.btnminus.Text = "REMOVE"
        Me.btnminus.UseVisualStyleBackColor = False
        '
        'Label43
        '
        Me.Label43.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label43.AutoSize = True
        Me.Label43.BackColor = System.Drawing.Color.Transparent
        Me.Label43.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.Red
        Me.Label43.Location = New System.Drawing.Point(428, 58)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(11, 15)
        Me.Label43.TabIndex = 201
        Me.Label43.Text = "*"
        '
        'Label42
        '
        Me.Label42.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label42.AutoSize = True
        Me.Label42.BackColor = System.Drawing.Color.Transparent
        Me.Label42.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.Red
        Me.Label42.Location = New System.Drawing.Point(174, 58)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(11, 15)
        Me.Label42.TabIndex = 200
        Me.Label42.Text = "*"
        '
        'Label41
        '
        Me.Label41.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label41.AutoSize = True
        Me.Label41.BackColor = System.Drawing.Color.Transparent
        Me.Label41.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.Red
        Me.Label41.Location = New System.Drawing.Point(91, 58)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(11, 15)
        Me.Label41.TabIndex = 200
        Me.Label41.Text = "*"
        '
        'Label40
        '
        Me.Label40.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label40.AutoSize = True
        Me.Label40.BackColor = System.Drawing.Color.Transparent
        Me.Label40.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.Red
        Me.Label40.Location = New System.Drawing.Point(6, 58)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(11, 15)
        Me.Label40.TabIndex = 200
        Me.Label40.Text = "*"
        '
        'Label39
        '
        Me.Label39.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label39.AutoSize = True
        Me.Label39.BackColor = System.Drawing.Color.Transparent
        Me.Label39.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.Red
        Me.Label39.Location = New System.Drawing.Point(244, 7)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(11, 15)
        Me.Label39.TabIndex = 200
        Me.Label39.Text = "*"
        '
        'Label38
        '
        Me.Label38.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label38.AutoSize = True
        Me.Label38.BackColor = System.Drawing.Color.Transparent
        Me.Label38.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.Red
        Me.Label38.Location = New System.Drawing.Point(5, 5)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(11, 15)
        Me.Label38.TabIndex = 200
        Me.Label38.Text = "*"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.dgvbill)
        Me.Panel2.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel2.Location = New System.Drawing.Point(3, 127)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(933, 147)
        Me.Panel2.TabIndex = 174
        '
        'cmb_serial
        '
        Me.cmb_serial.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb_serial.ForeColor = System.Drawing.Color.Black
        Me.cmb_serial.FormattingEnabled = True
        Me.cmb_serial.Location = New System.Drawing.Point(553, 75)
        Me.cmb_serial.Name = "cmb_serial"
        Me.cmb_serial.Size = New System.Drawing.Size(167, 23)
        Me.cmb_serial.TabIndex = 12
        Me.cmb_serial.Visible = False
        '
        'lbl_ser
        '
        Me.lbl_ser.AutoSize = True
        Me.lbl_ser.BackColor = System.Drawing.Color.Transparent
        Me.lbl_ser.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_ser.ForeColor = System.Drawing.Color.Black
        Me.lbl_ser.Location = New System.Drawing.Point(551, 54)
        Me.lbl_ser.Name = "lbl_ser"
        Me.lbl_ser.Size = New System.Drawing.Size(68, 17)
        Me.lbl_ser.TabIndex = 173
        Me.lbl_ser.Text = "Serial Nos."
        Me.lbl_ser.Visible = False
        '
        'txtsize
        '
        Me.txtsize.BackColor = System.Drawing.Color.White
        Me.txtsize.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtsize.ForeColor = System.Drawing.Color.Black
        Me.txtsize.Location = New System.Drawing.Point(373, 25)
        Me.txtsize.Name = "txtsize"
        Me.txtsize.Size = New System.Drawing.Size(97, 23)
        Me.txtsize.TabIndex = 4
        Me.txtsize.Visible = False
        '
        'lbl_rack
        '
        Me.lbl_rack.AutoSize = True
        Me.lbl_rack.BackColor = System.Drawing.Color.Transparent
        Me.lbl_rack.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_rack.ForeColor = System.Drawing.Color.Black
        Me.lbl_rack.Location = New System.Drawing.Point(601, 5)
        Me.lbl_rack.Name = "lbl_rack"
        Me.lbl_rack.Size = New System.Drawing.Size(60, 17)
        Me.lbl_rack.TabIndex = 171
        Me.lbl_rack.Text = "Rack No."
        '
        'txtitemcode
        '
        Me.txtitemcode.BackColor = System.Drawing.Color.White
        Me.txtitemcode.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtitemcode.ForeColor = System.Drawing.Color.Black
        Me.txtitemcode.Location = New System.Drawing.Point(247, 25)
        Me.txtitemcode.Name = "txtitemcode"
        Me.txtitemcode.Size = New System.Drawing.Size(116, 23)
        Me.txtitemcode.TabIndex = 2
        '
        'txt_rack
        '
        Me.txt_rack.BackColor = System.Drawing.Color.White
        Me.txt_rack.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_rack.ForeColor = System.Drawing.Color.Black
        Me.txt_rack.Location = New System.Drawing.Point(604, 25)
        Me.txt_rack.Name = "txt_rack"
        Me.txt_rack.Size = New System.Drawing.Size(116, 23)
        Me.txt_rack.TabIndex = 6
        '
        'cmbsize
        '
        Me.cmbsize.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.cmbsize.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbsize.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbsize.FormattingEnabled = True
        Me.cmbsize.Items.AddRange(New Object() {"-select-"})
        Me.cmbsize.Location = New System.Drawing.Point(374, 25)
        Me.cmbsize.Name = "cmbsize"
        Me.cmbsize.Size = New System.Drawing.Size(98, 23)
        Me.cmbsize.TabIndex = 3
        '
        'cmbgst
        '
        Me.cmbgst.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.cmbgst.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbgst.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbgst.ForeColor = System.Drawing.Color.Black
        Me.cmbgst.FormattingEnabled = True
        Me.cmbgst.Items.AddRange(New Object() {"-select-"})
        Me.cmbgst.Location = New System.Drawing.Point(441, 76)
        Me.cmbgst.Name = "cmbgst"
        Me.cmbgst.Size = New System.Drawing.Size(99, 23)
        Me.cmbgst.TabIndex = 11
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.BackColor = System.Drawing.Color.Transparent
        Me.Label32.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.Black
        Me.Label32.Location = New System.Drawing.Point(376, 6)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(60, 17)
        Me.Label32.TabIndex = 167
        Me.Label32.Text = "Item Size"
        '
        'cmb_unit
        '
        Me.cmb_unit.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.cmb_unit.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_unit.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb_unit.ForeColor = System.Drawing.Color.Black
        Me.cmb_unit.FormattingEnabled = True
        Me.cmb_unit.Items.AddRange(New Object() {"-select-"})
        Me.cmb_unit.Location = New System.Drawing.Point(97, 76)
        Me.cmb_unit.Name = "cmb_unit"
        Me.cmb_unit.Size = New System.Drawing.Size(74, 23)
        Me.cmb_unit.TabIndex = 8
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Black
        Me.Label25.Location = New System.Drawing.Point(100, 58)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(38, 17)
        Me.Label25.TabIndex = 300
        Me.Label25.Text = "Unit "
        '
        'lblhsn
        '
        Me.lblhsn.AutoSize = True
        Me.lblhsn.BackColor = System.Drawing.Color.Transparent
        Me.lblhsn.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblhsn.ForeColor = System.Drawing.Color.Black
        Me.lblhsn.Location = New System.Drawing.Point(479, 5)
        Me.lblhsn.Name = "lblhsn"
        Me.lblhsn.Size = New System.Drawing.Size(68, 17)
        Me.lblhsn.TabIndex = 270
        Me.lblhsn.Text = "HSN Code"
        '
        'txthsn
        '
        Me.txthsn.BackColor = System.Drawing.Color.White
        Me.txthsn.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txthsn.ForeColor = System.Drawing.Color.Black
        Me.txthsn.Location = New System.Drawing.Point(482, 25)
        Me.txthsn.Name = "txthsn"
        Me.txthsn.Size = New System.Drawing.Size(116, 23)
        Me.txthsn.TabIndex = 4
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Black
        Me.Label20.Location = New System.Drawing.Point(780, 6)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(58, 17)
        Me.Label20.TabIndex = 100
        Me.Label20.Text = "Amount"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Black
        Me.Label19.Location = New System.Drawing.Point(310, 56)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(57, 17)
        Me.Label19.TabIndex = 103
        Me.Label19.Text = "Disc (%)"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.Location = New System.Drawing.Point(253, 6)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(67, 17)
        Me.Label18.TabIndex = 600
        Me.Label18.Text = "Item Code"
        '
        'txtdisc
        '
        Me.txtdisc.BackColor = System.Drawing.Color.White
        Me.txtdisc.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtdisc.ForeColor = System.Drawing.Color.Black
        Me.txtdisc.Location = New System.Drawing.Point(313, 75)
        Me.txtdisc.Name = "txtdisc"
        Me.txtdisc.Size = New System.Drawing.Size(116, 23)
        Me.txtdisc.TabIndex = 10
        Me.txtdisc.Text = "0"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(183, 57)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(72, 17)
        Me.Label16.TabIndex = 140
        Me.Label16.Text = "Price/Unit "
        '
        'txtprc
        '
        Me.txtprc.BackColor = System.Drawing.Color.White
        Me.txtprc.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtprc.ForeColor = System.Drawing.Color.Black
        Me.txtprc.Location = New System.Drawing.Point(184, 76)
        Me.txtprc.Name = "txtprc"
        Me.txtprc.Size = New System.Drawing.Size(116, 23)
        Me.txtprc.TabIndex = 9
        Me.txtprc.Text = "0"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(14, 57)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(61, 17)
        Me.Label15.TabIndex = 122
        Me.Label15.Text = "Quantity"
        '
        'txtqty
        '
        Me.txtqty.BackColor = System.Drawing.Color.White
        Me.txtqty.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtqty.ForeColor = System.Drawing.Color.Black
        Me.txtqty.Location = New System.Drawing.Point(12, 76)
        Me.txtqty.Name = "txtqty"
        Me.txtqty.Size = New System.Drawing.Size(69, 23)
        Me.txtqty.TabIndex = 7
        Me.txtqty.Text = "1"
        '
        'dtpbilldate
        '
        Me.dtpbilldate.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dtpbilldate.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpbilldate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpbilldate.Location = New System.Drawing.Point(1169, 36)
        Me.dtpbilldate.Name = "dtpbilldate"
        Me.dtpbilldate.Size = New System.Drawing.Size(110, 23)
        Me.dtpbilldate.TabIndex = 3
        '
        'Label9
        '
        Me.Label9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(1093, 40)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(60, 17)
        Me.Label9.TabIndex = 131
        Me.Label9.Text = "Bill Date"
        '
        'txtbillno
        '
        Me.txtbillno.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtbillno.Font = New System.Drawing.Font("Roboto", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtbillno.Location = New System.Drawing.Point(925, 5)
        Me.txtbillno.MaxLength = 16
        Me.txtbillno.Name = "txtbillno"
        Me.txtbillno.Size = New System.Drawing.Size(116, 23)
        Me.txtbillno.TabIndex = 2
        Me.txtbillno.Text = "2"
        '
        'Label8
        '
        Me.Label8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(857, 8)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(54, 17)
        Me.Label8.TabIndex = 130
        Me.Label8.Text = "Bill No."
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.White
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.rdb_composite)
        Me.Panel3.Controls.Add(Me.Label37)
        Me.Panel3.Controls.Add(Me.Label36)
        Me.Panel3.Controls.Add(Me.Label35)
        Me.Panel3.Controls.Add(Me.Label34)
        Me.Panel3.Controls.Add(Me.cmbstate)
        Me.Panel3.Controls.Add(Me.cmbgrp)
        Me.Panel3.Controls.Add(Me.chkship)
        Me.Panel3.Controls.Add(Me.Label10)
        Me.Panel3.Controls.Add(Me.txtcustname)
        Me.Panel3.Controls.Add(Me.Label12)
        Me.Panel3.Controls.Add(Me.Label1)
        Me.Panel3.Controls.Add(Me.txtship)
        Me.Panel3.Controls.Add(Me.txtgstin)
        Me.Panel3.Controls.Add(Me.txtbilladr)
        Me.Panel3.Controls.Add(Me.txtstatcode)
        Me.Panel3.Controls.Add(Me.Label2)
        Me.Panel3.Controls.Add(Me.Label14)
        Me.Panel3.Controls.Add(Me.Label3)
        Me.Panel3.Controls.Add(Me.Label13)
        Me.Panel3.Controls.Add(Me.txtshipname)
        Me.Panel3.Controls.Add(Me.Label4)
        Me.Panel3.Controls.Add(Me.Label11)
        Me.Panel3.Controls.Add(Me.txtcustcode)
        Me.Panel3.Location = New System.Drawing.Point(17, 39)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(310, 466)
        Me.Panel3.TabIndex = 4
        '
        'rdb_composite
        '
        Me.rdb_composite.AutoSize = True
        Me.rdb_composite.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdb_composite.ForeColor = System.Drawing.Color.Black
        Me.rdb_composite.Location = New System.Drawing.Point(22, 163)
        Me.rdb_composite.Name = "rdb_composite"
        Me.rdb_composite.Size = New System.Drawing.Size(211, 21)
        Me.rdb_composite.TabIndex = 9
        Me.rdb_composite.TabStop = True
        Me.rdb_composite.Text = "Person under Composite Scheme"
        Me.rdb_composite.UseVisualStyleBackColor = True
        '
        'Label37
        '
        Me.Label37.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label37.AutoSize = True
        Me.Label37.BackColor = System.Drawing.Color.Transparent
        Me.Label37.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.Red
        Me.Label37.Location = New System.Drawing.Point(9, 243)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(11, 15)
        Me.Label37.TabIndex = 200
        Me.Label37.Text = "*"
        '
        'Label36
        '
        Me.Label36.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label36.AutoSize = True
        Me.Label36.BackColor = System.Drawing.Color.Transparent
        Me.Label36.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.Red
        Me.Label36.Location = New System.Drawing.Point(9, 59)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(11, 15)
        Me.Label36.TabIndex = 200
        Me.Label36.Text = "*"
        '
        'Label35
        '
        Me.Label35.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label35.AutoSize = True
        Me.Label35.BackColor = System.Drawing.Color.Transparent
        Me.Label35.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.Red
        Me.Label35.Location = New System.Drawing.Point(9, 6)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(11, 15)
        Me.Label35.TabIndex = 200
        Me.Label35.Text = "*"
        '
        'Label34
        '
        Me.Label34.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label34.AutoSize = True
        Me.Label34.BackColor = System.Drawing.Color.Transparent
        Me.Label34.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.Red
        Me.Label34.Location = New System.Drawing.Point(171, 4)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(11, 15)
        Me.Label34.TabIndex = 200
        Me.Label34.Text = "*"
        '
        'cmbstate
        '
        Me.cmbstate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbstate.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbstate.ForeColor = System.Drawing.Color.Black
        Me.cmbstate.FormattingEnabled = True
        Me.cmbstate.Items.AddRange(New Object() {"                               -- Select--", "Andaman and Nicobar Islands", "Andhra Pradesh", "Arunachal Pradesh", "Assam", "Bihar", "Chandigarh", "Chhattisgarh", "Delhi", "Goa", "Gujarat", "Haryana", "Himachal Pradesh", "Jammu and Kashmir", "Jharkhand", "Karnataka", "Kerala", "Lakshadweep", "Madhya Pradesh", "Maharashtra", "Manipur", "Meghalaya", "Mizoram", "Nagaland", "Odisha", "Puducherry", "Punjab", "Rajasthan", "Sikkim", "Tamil Nadu", "Telangana", "Tripura", "Uttar Pradesh", "Uttarakhand", "West Bengal"})
        Me.cmbstate.Location = New System.Drawing.Point(22, 78)
        Me.cmbstate.Name = "cmbstate"
        Me.cmbstate.Size = New System.Drawing.Size(264, 23)
        Me.cmbstate.TabIndex = 6
        '
        'cmbgrp
        '
        Me.cmbgrp.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.cmbgrp.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbgrp.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbgrp.ForeColor = System.Drawing.Color.Black
        Me.cmbgrp.FormattingEnabled = True
        Me.cmbgrp.Items.AddRange(New Object() {"       --Select--", "Group A", "Group B", "Group C"})
        Me.cmbgrp.Location = New System.Drawing.Point(182, 127)
        Me.cmbgrp.Name = "cmbgrp"
        Me.cmbgrp.Size = New System.Drawing.Size(103, 23)
        Me.cmbgrp.TabIndex = 8
        '
        'chkship
        '
        Me.chkship.AutoSize = True
        Me.chkship.BackColor = System.Drawing.Color.Transparent
        Me.chkship.Font = New System.Drawing.Font("Calisto MT", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkship.ForeColor = System.Drawing.Color.Black
        Me.chkship.Location = New System.Drawing.Point(22, 315)
        Me.chkship.Name = "chkship"
        Me.chkship.Size = New System.Drawing.Size(151, 18)
        Me.chkship.TabIndex = 12
        Me.chkship.Text = "Same as Billing Address"
        Me.chkship.UseVisualStyleBackColor = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(179, 109)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(96, 17)
        Me.Label10.TabIndex = 146
        Me.Label10.Text = "Customer Type"
        '
        'Label7
        '
        Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.White
        Me.Label7.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(653, 41)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(49, 17)
        Me.Label7.TabIndex = 128
        Me.Label7.Text = "Bill To"
        '
        'btnsave
        '
        Me.btnsave.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnsave.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.btnsave.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnsave.FlatAppearance.BorderColor = System.Drawing.Color.Coral
        Me.btnsave.FlatAppearance.BorderSize = 0
        Me.btnsave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnsave.Font = New System.Drawing.Font("Sitka Text", 9.749999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnsave.ForeColor = System.Drawing.Color.White
        Me.btnsave.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnsave.Location = New System.Drawing.Point(1205, 563)
        Me.btnsave.Name = "btnsave"
        Me.btnsave.Size = New System.Drawing.Size(100, 30)
        Me.btnsave.TabIndex = 3000
        Me.btnsave.Text = "PRINT"
        Me.btnsave.UseVisualStyleBackColor = False
        '
        'btnmodify
        '
        Me.btnmodify.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnmodify.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.btnmodify.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnmodify.FlatAppearance.BorderColor = System.Drawing.Color.Coral
        Me.btnmodify.FlatAppearance.BorderSize = 0
        Me.btnmodify.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnmodify.Font = New System.Drawing.Font("Sitka Text", 9.749999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnmodify.ForeColor = System.Drawing.Color.White
        Me.btnmodify.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnmodify.Location = New System.Drawing.Point(1099, 564)
        Me.btnmodify.Name = "btnmodify"
        Me.btnmodify.Size = New System.Drawing.Size(100, 30)
        Me.btnmodify.TabIndex = 3001
        Me.btnmodify.Text = "UPDATE"
        Me.btnmodify.UseVisualStyleBackColor = False
        '
        'btnnew
        '
        Me.btnnew.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(73, Byte), Integer))
        Me.btnnew.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnnew.FlatAppearance.BorderColor = System.Drawing.Color.Coral
        Me.btnnew.FlatAppearance.BorderSize = 0
        Me.btnnew.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnnew.Font = New System.Drawing.Font("Sitka Text", 9.749999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnnew.ForeColor = System.Drawing.Color.White
        Me.btnnew.ImageAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.btnnew.Location = New System.Drawing.Point(112, 562)
        Me.btnnew.Name = "btnnew"
        Me.btnnew.Size = New System.Drawing.Size(100, 30)
        Me.btnnew.TabIndex = 3003
        Me.btnnew.Text = "RESET"
        Me.btnnew.UseVisualStyleBackColor = False
        '
        'btnmod
        '
        Me.btnmod.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnmod.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.btnmod.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnmod.FlatAppearance.BorderColor = System.Drawing.Color.Coral
        Me.btnmod.FlatAppearance.BorderSize = 0
        Me.btnmod.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnmod.Font = New System.Drawing.Font("Sitka Text", 9.749999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnmod.ForeColor = System.Drawing.Color.White
        Me.btnmod.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnmod.Location = New System.Drawing.Point(1099, 564)
        Me.btnmod.Name = "btnmod"
        Me.btnmod.Size = New System.Drawing.Size(100, 30)
        Me.btnmod.TabIndex = 138
        Me.btnmod.Text = "UPDATE"
        Me.btnmod.UseVisualStyleBackColor = False
        '
        'btndel
        '
        Me.btndel.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(73, Byte), Integer))
        Me.btndel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btndel.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btndel.FlatAppearance.BorderSize = 0
        Me.btndel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btndel.Font = New System.Drawing.Font("Sitka Text", 9.749999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btndel.ForeColor = System.Drawing.Color.White
        Me.btndel.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btndel.Location = New System.Drawing.Point(6, 562)
        Me.btndel.Name = "btndel"
        Me.btndel.Size = New System.Drawing.Size(100, 30)
        Me.btndel.TabIndex = 3002
        Me.btndel.Text = "DELETE"
        Me.btndel.UseVisualStyleBackColor = False
        '
        'btndelete
        '
        Me.btndelete.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(73, Byte), Integer))
        Me.btndelete.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btndelete.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btndelete.FlatAppearance.BorderSize = 0
        Me.btndelete.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btndelete.Font = New System.Drawing.Font("Sitka Text", 9.749999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btndelete.ForeColor = System.Drawing.Color.White
        Me.btndelete.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btndelete.Location = New System.Drawing.Point(6, 562)
        Me.btndelete.Name = "btndelete"
        Me.btndelete.Size = New System.Drawing.Size(100, 30)
        Me.btndelete.TabIndex = 139
        Me.btndelete.Text = "DELETE"
        Me.btndelete.UseVisualStyleBackColor = False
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
        'Panel5
        '
        Me.Panel5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Controls.Add(Me.Label47)
        Me.Panel5.Controls.Add(Me.Label46)
        Me.Panel5.Controls.Add(Me.Label45)
        Me.Panel5.Controls.Add(Me.Label44)
        Me.Panel5.Controls.Add(Me.Panel4)
        Me.Panel5.Controls.Add(Me.Panel3)
        Me.Panel5.Controls.Add(Me.Panel1)
        Me.Panel5.Controls.Add(Me.cmb_billno)
        Me.Panel5.Controls.Add(Me.cmbdel)
        Me.Panel5.Controls.Add(Me.Label8)
        Me.Panel5.Controls.Add(Me.txtbillno)
        Me.Panel5.Location = New System.Drawing.Point(8, 29)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(1295, 530)
        Me.Panel5.TabIndex = 170
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.BackColor = System.Drawing.Color.Transparent
        Me.Label47.Font = New System.Drawing.Font("Calisto MT", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.ForeColor = System.Drawing.Color.Red
        Me.Label47.Location = New System.Drawing.Point(14, 508)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(164, 14)
        Me.Label47.TabIndex = 199
        Me.Label47.Text = "* Please Fill the required fields"
        '
        'Label46
        '
        Me.Label46.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label46.AutoSize = True
        Me.Label46.BackColor = System.Drawing.Color.Transparent
        Me.Label46.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.ForeColor = System.Drawing.Color.Red
        Me.Label46.Location = New System.Drawing.Point(1076, 11)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(11, 15)
        Me.Label46.TabIndex = 201
        Me.Label46.Text = "*"
        '
        'Label45
        '
        Me.Label45.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label45.AutoSize = True
        Me.Label45.BackColor = System.Drawing.Color.Transparent
        Me.Label45.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.Red
        Me.Label45.Location = New System.Drawing.Point(847, 9)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(11, 15)
        Me.Label45.TabIndex = 201
        Me.Label45.Text = "*"
        '
        'Label44
        '
        Me.Label44.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label44.AutoSize = True
        Me.Label44.BackColor = System.Drawing.Color.Transparent
        Me.Label44.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.ForeColor = System.Drawing.Color.Red
        Me.Label44.Location = New System.Drawing.Point(634, 10)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(11, 15)
        Me.Label44.TabIndex = 202
        Me.Label44.Text = "*"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.BackColor = System.Drawing.Color.White
        Me.Label33.Font = New System.Drawing.Font("Calisto MT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.Black
        Me.Label33.Location = New System.Drawing.Point(35, 20)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(124, 24)
        Me.Label33.TabIndex = 175
        Me.Label33.Text = "Sale Details"
        '
        'Uc_RTGS1
        '
        Me.Uc_RTGS1.BackColor = System.Drawing.Color.FloralWhite
        Me.Uc_RTGS1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Uc_RTGS1.Location = New System.Drawing.Point(668, 191)
        Me.Uc_RTGS1.Name = "Uc_RTGS1"
        Me.Uc_RTGS1.Size = New System.Drawing.Size(346, 152)
        Me.Uc_RTGS1.TabIndex = 169
        '
        'ucSales
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Inherit
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.btnsave)
        Me.Controls.Add(Me.btnmodify)
        Me.Controls.Add(Me.btnnew)
        Me.Controls.Add(Me.btnmod)
        Me.Controls.Add(Me.btndel)
        Me.Controls.Add(Me.btndelete)
        Me.Controls.Add(Me.Uc_RTGS1)
        Me.Controls.Add(Me.cmb_billto)
        Me.Controls.Add(Me.dtpbilldate)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Panel5)
        Me.Font = New System.Drawing.Font("Roboto", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.White
        Me.Name = "ucSales"
        Me.Size = New System.Drawing.Size(1310, 612)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvbill, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.ErrorProvider2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblsgst As System.Windows.Forms.Label
    Friend WithEvents txtcustname As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtship As System.Windows.Forms.TextBox
    Friend WithEvents txtgstin As System.Windows.Forms.TextBox
    Friend WithEvents txtbilladr As System.Windows.Forms.TextBox
    Friend WithEvents txtstatcode As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cmbdel As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txtshipname As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtcustcode As System.Windows.Forms.TextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents txttot As System.Windows.Forms.Label
    Friend WithEvents lblcredit As System.Windows.Forms.Label
    Friend WithEvents lblpaid As System.Windows.Forms.Label
    Friend WithEvents txtcredit As System.Windows.Forms.TextBox
    Friend WithEvents txtpaid As System.Windows.Forms.TextBox
    Friend WithEvents cmbpay As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtgrndtot As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents txtother As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents lbligst As System.Windows.Forms.Label
    Friend WithEvents txtcgst As System.Windows.Forms.TextBox
    Friend WithEvents lblcgst As System.Windows.Forms.Label
    Friend WithEvents txtigst As System.Windows.Forms.TextBox
    Friend WithEvents txttaxtot As System.Windows.Forms.TextBox
    Friend WithEvents txtdisctot As System.Windows.Forms.TextBox
    Friend WithEvents txtload As System.Windows.Forms.TextBox
    Friend WithEvents txtsgst As System.Windows.Forms.TextBox
    Friend WithEvents txtfrchr As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents txtvehno As System.Windows.Forms.TextBox
    Friend WithEvents txtsupply As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents txttrans As System.Windows.Forms.TextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents cmb_billno As System.Windows.Forms.ComboBox
    Friend WithEvents cmb_billto As System.Windows.Forms.ComboBox
    Friend WithEvents txtprice As System.Windows.Forms.Label
    Friend WithEvents txtitemname As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents dgvbill As System.Windows.Forms.DataGridView
    Friend WithEvents SNO As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Item_Code As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ITEM_NAME As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents cmb_serial As System.Windows.Forms.ComboBox
    Friend WithEvents lbl_ser As System.Windows.Forms.Label
    Friend WithEvents txtsize As System.Windows.Forms.TextBox
    Friend WithEvents lbl_rack As System.Windows.Forms.Label
    Friend WithEvents txtitemcode As System.Windows.Forms.TextBox
    Friend WithEvents txt_rack As System.Windows.Forms.TextBox
    Friend WithEvents cmbsize As System.Windows.Forms.ComboBox
    Friend WithEvents cmbgst As System.Windows.Forms.ComboBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents cmb_unit As System.Windows.Forms.ComboBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents lblhsn As System.Windows.Forms.Label
    Friend WithEvents txthsn As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents txtdisc As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents txtprc As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents txtqty As System.Windows.Forms.TextBox
    Friend WithEvents dtpbilldate As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtbillno As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents cmbstate As System.Windows.Forms.ComboBox
    Friend WithEvents cmbgrp As System.Windows.Forms.ComboBox
    Friend WithEvents chkship As System.Windows.Forms.CheckBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents btnsave As System.Windows.Forms.Button
    Friend WithEvents btnmodify As System.Windows.Forms.Button
    Friend WithEvents btnnew As System.Windows.Forms.Button
    Friend WithEvents btnmod As System.Windows.Forms.Button
    Friend WithEvents btndel As System.Windows.Forms.Button
    Friend WithEvents btndelete As System.Windows.Forms.Button
    Friend WithEvents ttp_sav As System.Windows.Forms.ToolTip
    Friend WithEvents ttp_add As System.Windows.Forms.ToolTip
    Friend WithEvents ttp_dd As System.Windows.Forms.ToolTip
    Friend WithEvents ttp_rem As System.Windows.Forms.ToolTip
    Friend WithEvents ttp_up As System.Windows.Forms.ToolTip
    Friend WithEvents ttp_del As System.Windows.Forms.ToolTip
    Friend WithEvents ttp_cmbpay As System.Windows.Forms.ToolTip
    Friend WithEvents ttp_new As System.Windows.Forms.ToolTip
    Friend WithEvents ErrorProvider2 As System.Windows.Forms.ErrorProvider
    Friend WithEvents ErrorProvider3 As System.Windows.Forms.ErrorProvider
    Friend WithEvents ErrorProvider4 As System.Windows.Forms.ErrorProvider
    Friend WithEvents ErrorProvider5 As System.Windows.Forms.ErrorProvider
    Friend WithEvents ErrorProvider6 As System.Windows.Forms.ErrorProvider
    Friend WithEvents ErrorProvider7 As System.Windows.Forms.ErrorProvider
    Friend WithEvents ErrorProvider8 As System.Windows.Forms.ErrorProvider
    Friend WithEvents ErrorProvider9 As System.Windows.Forms.ErrorProvider
    Friend WithEvents ErrorProvider10 As System.Windows.Forms.ErrorProvider
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Uc_RTGS1 As LanroRo.uc_RTGS
End Class
