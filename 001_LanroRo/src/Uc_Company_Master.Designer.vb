<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Uc_Company_Master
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Uc_Company_Master))
        Me.lblBranchaddr = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.lblBranchname = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.txtbBranchaddr = New System.Windows.Forms.TextBox()
        Me.rdbBranchYes = New System.Windows.Forms.RadioButton()
        Me.txtbBraanchname = New System.Windows.Forms.TextBox()
        Me.rdbBranchNo = New System.Windows.Forms.RadioButton()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.txtbGST = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.txtbPan = New System.Windows.Forms.TextBox()
        Me.chkb_GST = New System.Windows.Forms.CheckBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.cmbNO_of_decimals = New System.Windows.Forms.ComboBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.txtbC_symbol = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.txtbDecimal_symbol = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.txtbC_name = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.cmbCountry = New System.Windows.Forms.ComboBox()
        Me.cmb_state = New System.Windows.Forms.ComboBox()
        Me.lblemail = New System.Windows.Forms.Label()
        Me.cmbF_yr_to = New System.Windows.Forms.ComboBox()
        Me.cmbBooks_begin_from = New System.Windows.Forms.ComboBox()
        Me.cmbF_yr_from = New System.Windows.Forms.ComboBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.txtbEmail = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtbPlace = New System.Windows.Forms.TextBox()
        Me.txtbWebsite = New System.Windows.Forms.TextBox()
        Me.txtbMobile = New System.Windows.Forms.TextBox()
        Me.txtbPhone = New System.Windows.Forms.TextBox()
        Me.txtbPin = New System.Windows.Forms.TextBox()
        Me.txtbStreet = New System.Windows.Forms.TextBox()
        Me.txtbArea = New System.Windows.Forms.TextBox()
        Me.txtbShortname = New System.Windows.Forms.TextBox()
        Me.txtbCom_name = New System.Windows.Forms.TextBox()
        Me.lbl_Code = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.btn_save = New System.Windows.Forms.Button()
        Me.btnnext = New System.Windows.Forms.Button()
        Me.btnnew = New System.Windows.Forms.Button()
        Me.ttp_gst_e = New System.Windows.Forms.ToolTip(Me.components)
        Me.ttp_yes_brnch = New System.Windows.Forms.ToolTip(Me.components)
        Me.ttp_no_brnch = New System.Windows.Forms.ToolTip(Me.components)
        Me.ttp_nex = New System.Windows.Forms.ToolTip(Me.components)
        Me.ttp_sav = New System.Windows.Forms.ToolTip(Me.components)
        Me.ttp_reset = New System.Windows.Forms.ToolTip(Me.components)
        Me.ErrorProvider2 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.ErrorProvider3 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.ErrorProvider4 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.ErrorProvider5 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.ErrorProvider6 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Panel5.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblBranchaddr
        '
        Me.lblBranchaddr.AutoSize = True
        Me.lblBranchaddr.BackColor = System.Drawing.Color.Transparent
        Me.lblBranchaddr.Font = New System.Drawing.Font("Calisto MT", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBranchaddr.ForeColor = System.Drawing.Color.Black
        Me.lblBranchaddr.Location = New System.Drawing.Point(714, 10)
        Me.lblBranchaddr.Name = "lblBranchaddr"
        Me.lblBranchaddr.Size = New System.Drawing.Size(112, 18)
        Me.lblBranchaddr.TabIndex = 145
        Me.lblBranchaddr.Text = "Branch Address"
        Me.lblBranchaddr.Visible = False
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.White
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Controls.Add(Me.Panel6)
        Me.Panel5.Controls.Add(Me.lblBranchname)
        Me.Panel5.Controls.Add(Me.lblBranchaddr)
        Me.Panel5.Controls.Add(Me.Label17)
        Me.Panel5.Controls.Add(Me.txtbBranchaddr)
        Me.Panel5.Controls.Add(Me.txtbBraanchname)
        Me.Panel5.Location = New System.Drawing.Point(27, 502)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(1108, 44)
        Me.Panel5.TabIndex = 4
        '
        'lblBranchname
        '
        Me.lblBranchname.AutoSize = True
        Me.lblBranchname.BackColor = System.Drawing.Color.Transparent
        Me.lblBranchname.Font = New System.Drawing.Font("Calisto MT", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBranchname.ForeColor = System.Drawing.Color.Black
        Me.lblBranchname.Location = New System.Drawing.Point(359, 10)
        Me.lblBranchname.Name = "lblBranchname"
        Me.lblBranchname.Size = New System.Drawing.Size(98, 18)
        Me.lblBranchname.TabIndex = 144
        Me.lblBranchname.Text = "Branch Name"
        Me.lblBranchname.Visible = False
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Calisto MT", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(7, 11)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(144, 18)
        Me.Label17.TabIndex = 111
        Me.Label17.Text = "Is it the only branch?"
        '
        'txtbBranchaddr
        '
        Me.txtbBranchaddr.BackColor = System.Drawing.Color.White
        Me.txtbBranchaddr.Font = New System.Drawing.Font("Calisto MT", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtbBranchaddr.ForeColor = System.Drawing.Color.Black
        Me.txtbBranchaddr.Location = New System.Drawing.Point(853, 9)
        Me.txtbBranchaddr.Name = "txtbBranchaddr"
        Me.txtbBranchaddr.Size = New System.Drawing.Size(182, 25)
        Me.txtbBranchaddr.TabIndex = 27
        Me.txtbBranchaddr.Visible = False
        '
        'rdbBranchYes
        '
        Me.rdbBranchYes.AutoSize = True
        Me.rdbBranchYes.Font = New System.Drawing.Font("Calisto MT", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdbBranchYes.ForeColor = System.Drawing.Color.Black
        Me.rdbBranchYes.Location = New System.Drawing.Point(24, 1)
        Me.rdbBranchYes.Name = "rdbBranchYes"
        Me.rdbBranchYes.Size = New System.Drawing.Size(44, 19)
        Me.rdbBranchYes.TabIndex = 1
        Me.rdbBranchYes.TabStop = True
        Me.rdbBranchYes.Text = "Yes"
        Me.ttp_yes_brnch.SetToolTip(Me.rdbBranchYes, "Click here to add branch details")
        Me.rdbBranchYes.UseVisualStyleBackColor = True
        '
        'txtbBraanchname
        '
        Me.txtbBraanchname.BackColor = System.Drawing.Color.White
        Me.txtbBraanchname.Font = New System.Drawing.Font("Calisto MT", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtbBraanchname.ForeColor = System.Drawing.Color.Black
        Me.txtbBraanchname.Location = New System.Drawing.Point(483, 8)
        Me.txtbBraanchname.Name = "txtbBraanchname"
        Me.txtbBraanchname.Size = New System.Drawing.Size(197, 25)
        Me.txtbBraanchname.TabIndex = 26
        Me.txtbBraanchname.Visible = False
        '
        'rdbBranchNo
        '
        Me.rdbBranchNo.AutoSize = True
        Me.rdbBranchNo.Font = New System.Drawing.Font("Calisto MT", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdbBranchNo.ForeColor = System.Drawing.Color.Black
        Me.rdbBranchNo.Location = New System.Drawing.Point(79, 1)
        Me.rdbBranchNo.Name = "rdbBranchNo"
        Me.rdbBranchNo.Size = New System.Drawing.Size(42, 19)
        Me.rdbBranchNo.TabIndex = 2
        Me.rdbBranchNo.TabStop = True
        Me.rdbBranchNo.Text = "No"
        Me.ttp_no_brnch.SetToolTip(Me.rdbBranchNo, "Click here if company has one branch")
        Me.rdbBranchNo.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(63, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(77, Byte), Integer))
        Me.Label7.Font = New System.Drawing.Font("Calisto MT", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(692, 166)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(0, 18)
        Me.Label7.TabIndex = 93
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Calisto MT", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(715, 24)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(85, 18)
        Me.Label15.TabIndex = 98
        Me.Label15.Text = "Mobile No."
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Calisto MT", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(380, 24)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(41, 18)
        Me.Label14.TabIndex = 97
        Me.Label14.Text = "State"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Calisto MT", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(12, 218)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(44, 18)
        Me.Label13.TabIndex = 96
        Me.Label13.Text = "Place"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Calisto MT", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(715, 67)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(64, 18)
        Me.Label11.TabIndex = 94
        Me.Label11.Text = "Email Id"
        '
        'Panel2
        '
        Me.Panel2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Label12)
        Me.Panel2.Controls.Add(Me.Label20)
        Me.Panel2.Controls.Add(Me.txtbGST)
        Me.Panel2.Controls.Add(Me.Label19)
        Me.Panel2.Controls.Add(Me.txtbPan)
        Me.Panel2.Controls.Add(Me.chkb_GST)
        Me.Panel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel2.Location = New System.Drawing.Point(27, 342)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(352, 149)
        Me.Panel2.TabIndex = 2
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Calisto MT", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(25, 22)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(97, 18)
        Me.Label12.TabIndex = 161
        Me.Label12.Text = "GST Enabled"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("Calisto MT", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Black
        Me.Label20.Location = New System.Drawing.Point(26, 98)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(88, 18)
        Me.Label20.TabIndex = 110
        Me.Label20.Text = "GSTIN No."
        '
        'txtbGST
        '
        Me.txtbGST.BackColor = System.Drawing.Color.White
        Me.txtbGST.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtbGST.Font = New System.Drawing.Font("Calisto MT", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtbGST.ForeColor = System.Drawing.Color.Black
        Me.txtbGST.Location = New System.Drawing.Point(169, 99)
        Me.txtbGST.Name = "txtbGST"
        Me.txtbGST.Size = New System.Drawing.Size(157, 25)
        Me.txtbGST.TabIndex = 19
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("Calisto MT", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Black
        Me.Label19.Location = New System.Drawing.Point(26, 61)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(72, 18)
        Me.Label19.TabIndex = 108
        Me.Label19.Text = "PAN No."
        '
        'txtbPan
        '
        Me.txtbPan.BackColor = System.Drawing.Color.White
        Me.txtbPan.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtbPan.Font = New System.Drawing.Font("Calisto MT", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtbPan.ForeColor = System.Drawing.Color.Black
        Me.txtbPan.Location = New System.Drawing.Point(169, 56)
        Me.txtbPan.Name = "txtbPan"
        Me.txtbPan.Size = New System.Drawing.Size(157, 25)
        Me.txtbPan.TabIndex = 18
        '
        'chkb_GST
        '
        Me.chkb_GST.AutoSize = True
        Me.chkb_GST.Font = New System.Drawing.Font("Calisto MT", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkb_GST.ForeColor = System.Drawing.Color.Black
        Me.chkb_GST.Location = New System.Drawing.Point(169, 23)
        Me.chkb_GST.Name = "chkb_GST"
        Me.chkb_GST.Size = New System.Drawing.Size(15, 14)
        Me.chkb_GST.TabIndex = 17
        Me.ttp_gst_e.SetToolTip(Me.chkb_GST, "Click here to add gstin number")
        Me.chkb_GST.UseVisualStyleBackColor = True
        '
        'Panel3
        '
        Me.Panel3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel3.BackColor = System.Drawing.Color.White
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.cmbNO_of_decimals)
        Me.Panel3.Controls.Add(Me.Label26)
        Me.Panel3.Controls.Add(Me.txtbC_symbol)
        Me.Panel3.Controls.Add(Me.Label22)
        Me.Panel3.Controls.Add(Me.txtbDecimal_symbol)
        Me.Panel3.Controls.Add(Me.Label23)
        Me.Panel3.Controls.Add(Me.Label24)
        Me.Panel3.Controls.Add(Me.txtbC_name)
        Me.Panel3.Location = New System.Drawing.Point(395, 342)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(740, 149)
        Me.Panel3.TabIndex = 3
        '
        'cmbNO_of_decimals
        '
        Me.cmbNO_of_decimals.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbNO_of_decimals.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbNO_of_decimals.ForeColor = System.Drawing.Color.Black
        Me.cmbNO_of_decimals.FormattingEnabled = True
        Me.cmbNO_of_decimals.Location = New System.Drawing.Point(534, 85)
        Me.cmbNO_of_decimals.Name = "cmbNO_of_decimals"
        Me.cmbNO_of_decimals.Size = New System.Drawing.Size(150, 27)
        Me.cmbNO_of_decimals.TabIndex = 23
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Font = New System.Drawing.Font("Calisto MT", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.Black
        Me.Label26.Location = New System.Drawing.Point(400, 88)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(116, 18)
        Me.Label26.TabIndex = 111
        Me.Label26.Text = "No. of Decimals"
        '
        'txtbC_symbol
        '
        Me.txtbC_symbol.BackColor = System.Drawing.Color.White
        Me.txtbC_symbol.Font = New System.Drawing.Font("Calisto MT", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtbC_symbol.ForeColor = System.Drawing.Color.Black
        Me.txtbC_symbol.Location = New System.Drawing.Point(534, 37)
        Me.txtbC_symbol.Name = "txtbC_symbol"
        Me.txtbC_symbol.Size = New System.Drawing.Size(150, 25)
        Me.txtbC_symbol.TabIndex = 22
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Font = New System.Drawing.Font("Calisto MT", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Black
        Me.Label22.Location = New System.Drawing.Point(400, 39)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(114, 18)
        Me.Label22.TabIndex = 108
        Me.Label22.Text = "Decimal Symbol"
        '
        'txtbDecimal_symbol
        '
        Me.txtbDecimal_symbol.BackColor = System.Drawing.Color.White
        Me.txtbDecimal_symbol.Font = New System.Drawing.Font("Calisto MT", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtbDecimal_symbol.ForeColor = System.Drawing.Color.Black
        Me.txtbDecimal_symbol.Location = New System.Drawing.Point(212, 83)
        Me.txtbDecimal_symbol.Name = "txtbDecimal_symbol"
        Me.txtbDecimal_symbol.Size = New System.Drawing.Size(150, 25)
        Me.txtbDecimal_symbol.TabIndex = 21
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Font = New System.Drawing.Font("Calisto MT", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Black
        Me.Label23.Location = New System.Drawing.Point(64, 85)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(120, 18)
        Me.Label23.TabIndex = 100
        Me.Label23.Text = "Currency Symbol"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Font = New System.Drawing.Font("Calisto MT", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Black
        Me.Label24.Location = New System.Drawing.Point(64, 39)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(111, 18)
        Me.Label24.TabIndex = 91
        Me.Label24.Text = "Currency Name"
        '
        'txtbC_name
        '
        Me.txtbC_name.BackColor = System.Drawing.Color.White
        Me.txtbC_name.Font = New System.Drawing.Font("Calisto MT", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtbC_name.ForeColor = System.Drawing.Color.Black
        Me.txtbC_name.Location = New System.Drawing.Point(212, 35)
        Me.txtbC_name.Name = "txtbC_name"
        Me.txtbC_name.Size = New System.Drawing.Size(150, 25)
        Me.txtbC_name.TabIndex = 20
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Label29)
        Me.Panel1.Controls.Add(Me.Label28)
        Me.Panel1.Controls.Add(Me.Label25)
        Me.Panel1.Controls.Add(Me.Label21)
        Me.Panel1.Controls.Add(Me.Label18)
        Me.Panel1.Controls.Add(Me.cmbCountry)
        Me.Panel1.Controls.Add(Me.cmb_state)
        Me.Panel1.Controls.Add(Me.lblemail)
        Me.Panel1.Controls.Add(Me.cmbF_yr_to)
        Me.Panel1.Controls.Add(Me.cmbBooks_begin_from)
        Me.Panel1.Controls.Add(Me.cmbF_yr_from)
        Me.Panel1.Controls.Add(Me.Label16)
        Me.Panel1.Controls.Add(Me.txtbEmail)
        Me.Panel1.Controls.Add(Me.Label15)
        Me.Panel1.Controls.Add(Me.Label14)
        Me.Panel1.Controls.Add(Me.Label13)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.txtbPlace)
        Me.Panel1.Controls.Add(Me.txtbWebsite)
        Me.Panel1.Controls.Add(Me.txtbMobile)
        Me.Panel1.Controls.Add(Me.txtbPhone)
        Me.Panel1.Controls.Add(Me.txtbPin)
        Me.Panel1.Controls.Add(Me.txtbStreet)
        Me.Panel1.Controls.Add(Me.txtbArea)
        Me.Panel1.Controls.Add(Me.txtbShortname)
        Me.Panel1.Controls.Add(Me.txtbCom_name)
        Me.Panel1.Controls.Add(Me.lbl_Code)
        Me.Panel1.Location = New System.Drawing.Point(27, 68)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1108, 265)
        Me.Panel1.TabIndex = 1
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.Red
        Me.Label29.Location = New System.Drawing.Point(704, 25)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(11, 15)
        Me.Label29.TabIndex = 165
        Me.Label29.Text = "*"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.Red
        Me.Label28.Location = New System.Drawing.Point(369, 122)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(11, 15)
        Me.Label28.TabIndex = 164
        Me.Label28.Text = "*"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Red
        Me.Label25.Location = New System.Drawing.Point(369, 76)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(11, 15)
        Me.Label25.TabIndex = 163
        Me.Label25.Text = "*"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Red
        Me.Label21.Location = New System.Drawing.Point(369, 25)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(11, 15)
        Me.Label21.TabIndex = 162
        Me.Label21.Text = "*"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Red
        Me.Label18.Location = New System.Drawing.Point(3, 24)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(11, 15)
        Me.Label18.TabIndex = 162
        Me.Label18.Text = "*"
        '
        'cmbCountry
        '
        Me.cmbCountry.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCountry.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbCountry.FormattingEnabled = True
        Me.cmbCountry.Items.AddRange(New Object() {"                -- select--", "African", "Argentina", "Australia", "Bahamas", "Brazil", "Canada", "China", "Columbia", "Denmark", "East Caribbean", "Egypt", "Hong Kong", "Hungary", "India", "Indonesia", "Japan", "Liberia", "Malaysia", "Mexico", "Nepal", "New Zealand", "Peru", "Romania", "Singapore", "South Africa", "Sri Lanka ", "Switzerland", "Thailand", "United Kingdom", "United States", "Others"})
        Me.cmbCountry.Location = New System.Drawing.Point(470, 118)
        Me.cmbCountry.Name = "cmbCountry"
        Me.cmbCountry.Size = New System.Drawing.Size(185, 23)
        Me.cmbCountry.TabIndex = 8
        '
        'cmb_state
        '
        Me.cmb_state.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_state.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb_state.ForeColor = System.Drawing.Color.FromArgb(CType(CType(86, Byte), Integer), CType(CType(86, Byte), Integer), CType(CType(86, Byte), Integer))
        Me.cmb_state.FormattingEnabled = True
        Me.cmb_state.Items.AddRange(New Object() {"                -- select--", "Andaman and Nicobar Islands", "Andhra Pradesh", "Arunachal Pradesh", "Assam", "Bihar", "Chandigarh", "Chhattisgarh", "Delhi", "Goa", "Gujarat", "Haryana", "Himachal Pradesh", "Jammu and Kashmir", "Jharkhand", "Karnataka", "Kerala", "Lakshadweep", "Madhya Pradesh", "Maharashtra", "Manipur", "Meghalaya", "Mizoram", "Nagaland", "Odisha", "Puducherry", "Punjab", "Rajasthan", "Sikkim", "Tamil Nadu", "Telangana", "Tripura", "Uttar Pradesh", "Uttarakhand", "West Bengal"})
        Me.cmb_state.Location = New System.Drawing.Point(470, 22)
        Me.cmb_state.Name = "cmb_state"
        Me.cmb_state.Size = New System.Drawing.Size(185, 23)
        Me.cmb_state.TabIndex = 6
        '
        'lblemail
        '
        Me.lblemail.AutoSize = True
        Me.lblemail.BackColor = System.Drawing.Color.Transparent
        Me.lblemail.Font = New System.Drawing.Font("Calisto MT", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblemail.ForeColor = System.Drawing.Color.Black
        Me.lblemail.Location = New System.Drawing.Point(900, 94)
        Me.lblemail.Name = "lblemail"
        Me.lblemail.Size = New System.Drawing.Size(117, 15)
        Me.lblemail.TabIndex = 160
        Me.lblemail.Text = "e.g. abc@gmail.com"
        '
        'cmbF_yr_to
        '
        Me.cmbF_yr_to.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbF_yr_to.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbF_yr_to.ForeColor = System.Drawing.Color.Black
        Me.cmbF_yr_to.FormattingEnabled = True
        Me.cmbF_yr_to.Location = New System.Drawing.Point(900, 164)
        Me.cmbF_yr_to.Name = "cmbF_yr_to"
        Me.cmbF_yr_to.Size = New System.Drawing.Size(184, 27)
        Me.cmbF_yr_to.TabIndex = 14
        '
        'cmbBooks_begin_from
        '
        Me.cmbBooks_begin_from.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbBooks_begin_from.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbBooks_begin_from.ForeColor = System.Drawing.Color.Black
        Me.cmbBooks_begin_from.FormattingEnabled = True
        Me.cmbBooks_begin_from.Location = New System.Drawing.Point(900, 209)
        Me.cmbBooks_begin_from.Name = "cmbBooks_begin_from"
        Me.cmbBooks_begin_from.Size = New System.Drawing.Size(184, 27)
        Me.cmbBooks_begin_from.TabIndex = 15
        '
        'cmbF_yr_from
        '
        Me.cmbF_yr_from.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbF_yr_from.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbF_yr_from.ForeColor = System.Drawing.Color.Black
        Me.cmbF_yr_from.FormattingEnabled = True
        Me.cmbF_yr_from.Location = New System.Drawing.Point(900, 122)
        Me.cmbF_yr_from.Name = "cmbF_yr_from"
        Me.cmbF_yr_from.Size = New System.Drawing.Size(184, 27)
        Me.cmbF_yr_from.TabIndex = 13
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Calisto MT", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(714, 167)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(128, 18)
        Me.Label16.TabIndex = 102
        Me.Label16.Text = "Financial Year To"
        '
        'txtbEmail
        '
        Me.txtbEmail.BackColor = System.Drawing.Color.White
        Me.txtbEmail.Font = New System.Drawing.Font("Calisto MT", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtbEmail.ForeColor = System.Drawing.Color.Black
        Me.txtbEmail.Location = New System.Drawing.Point(899, 65)
        Me.txtbEmail.Name = "txtbEmail"
        Me.txtbEmail.Size = New System.Drawing.Size(185, 25)
        Me.txtbEmail.TabIndex = 12
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Calisto MT", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(13, 171)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(46, 18)
        Me.Label5.TabIndex = 92
        Me.Label5.Text = "Street"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Calisto MT", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(714, 215)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(151, 18)
        Me.Label3.TabIndex = 91
        Me.Label3.Text = "Booking Begins From"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Calisto MT", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(379, 71)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(36, 18)
        Me.Label2.TabIndex = 90
        Me.Label2.Text = "PIN"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Calisto MT", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(380, 119)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(62, 18)
        Me.Label1.TabIndex = 89
        Me.Label1.Text = "Country"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Calisto MT", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(12, 119)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(41, 18)
        Me.Label10.TabIndex = 88
        Me.Label10.Text = "Area"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Calisto MT", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(376, 220)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(61, 18)
        Me.Label9.TabIndex = 87
        Me.Label9.Text = "Website"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Calisto MT", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(714, 119)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(144, 18)
        Me.Label8.TabIndex = 86
        Me.Label8.Text = "Financial Year From"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Calisto MT", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(379, 170)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(80, 18)
        Me.Label6.TabIndex = 84
        Me.Label6.Text = "Phone No."
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Calisto MT", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(12, 71)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(87, 18)
        Me.Label4.TabIndex = 82
        Me.Label4.Text = "Short Name"
        '
        'txtbPlace
        '
        Me.txtbPlace.BackColor = System.Drawing.Color.White
        Me.txtbPlace.Font = New System.Drawing.Font("Calisto MT", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtbPlace.ForeColor = System.Drawing.Color.Black
        Me.txtbPlace.Location = New System.Drawing.Point(142, 216)
        Me.txtbPlace.Name = "txtbPlace"
        Me.txtbPlace.Size = New System.Drawing.Size(185, 25)
        Me.txtbPlace.TabIndex = 5
        '
        'txtbWebsite
        '
        Me.txtbWebsite.BackColor = System.Drawing.Color.White
        Me.txtbWebsite.Font = New System.Drawing.Font("Calisto MT", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtbWebsite.ForeColor = System.Drawing.Color.Black
        Me.txtbWebsite.Location = New System.Drawing.Point(470, 215)
        Me.txtbWebsite.Name = "txtbWebsite"
        Me.txtbWebsite.Size = New System.Drawing.Size(185, 25)
        Me.txtbWebsite.TabIndex = 10
        '
        'txtbMobile
        '
        Me.txtbMobile.BackColor = System.Drawing.Color.White
        Me.txtbMobile.Font = New System.Drawing.Font("Calisto MT", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtbMobile.ForeColor = System.Drawing.Color.Black
        Me.txtbMobile.Location = New System.Drawing.Point(899, 24)
        Me.txtbMobile.Name = "txtbMobile"
        Me.txtbMobile.Size = New System.Drawing.Size(185, 25)
        Me.txtbMobile.TabIndex = 11
        '
        'txtbPhone
        '
        Me.txtbPhone.BackColor = System.Drawing.Color.White
        Me.txtbPhone.Font = New System.Drawing.Font("Calisto MT", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtbPhone.ForeColor = System.Drawing.Color.Black
        Me.txtbPhone.Location = New System.Drawing.Point(470, 166)
        Me.txtbPhone.Name = "txtbPhone"
        Me.txtbPhone.Size = New System.Drawing.Size(185, 25)
        Me.txtbPhone.TabIndex = 9
        '
        'txtbPin
        '
        Me.txtbPin.BackColor = System.Drawing.Color.White
        Me.txtbPin.Font = New System.Drawing.Font("Calisto MT", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtbPin.ForeColor = System.Drawing.Color.Black
        Me.txtbPin.Location = New System.Drawing.Point(470, 68)
        Me.txtbPin.Name = "txtbPin"
        Me.txtbPin.Size = New System.Drawing.Size(185, 25)
        Me.txtbPin.TabIndex = 7
        '
        'txtbStreet
        '
        Me.txtbStreet.BackColor = System.Drawing.Color.White
        Me.txtbStreet.Font = New System.Drawing.Font("Calisto MT", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtbStreet.ForeColor = System.Drawing.Color.Black
        Me.txtbStreet.Location = New System.Drawing.Point(142, 166)
        Me.txtbStreet.Name = "txtbStreet"
        Me.txtbStreet.Size = New System.Drawing.Size(185, 25)
        Me.txtbStreet.TabIndex = 4
        '
        'txtbArea
        '
        Me.txtbArea.BackColor = System.Drawing.Color.White
        Me.txtbArea.Font = New System.Drawing.Font("Calisto MT", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtbArea.ForeColor = System.Drawing.Color.Black
        Me.txtbArea.Location = New System.Drawing.Point(142, 118)
        Me.txtbArea.Name = "txtbArea"
        Me.txtbArea.Size = New System.Drawing.Size(185, 25)
        Me.txtbArea.TabIndex = 3
        '
        'txtbShortname
        '
        Me.txtbShortname.BackColor = System.Drawing.Color.White
        Me.txtbShortname.Font = New System.Drawing.Font("Calisto MT", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtbShortname.ForeColor = System.Drawing.Color.Black
        Me.txtbShortname.Location = New System.Drawing.Point(142, 71)
        Me.txtbShortname.Name = "txtbShortname"
        Me.txtbShortname.Size = New System.Drawing.Size(185, 25)
        Me.txtbShortname.TabIndex = 2
        '
        'txtbCom_name
        '
        Me.txtbCom_name.BackColor = System.Drawing.Color.White
        Me.txtbCom_name.Font = New System.Drawing.Font("Calisto MT", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtbCom_name.ForeColor = System.Drawing.Color.Black
        Me.txtbCom_name.Location = New System.Drawing.Point(142, 22)
        Me.txtbCom_name.Name = "txtbCom_name"
        Me.txtbCom_name.Size = New System.Drawing.Size(185, 25)
        Me.txtbCom_name.TabIndex = 1
        '
        'lbl_Code
        '
        Me.lbl_Code.AutoSize = True
        Me.lbl_Code.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Code.Font = New System.Drawing.Font("Calisto MT", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Code.ForeColor = System.Drawing.Color.Black
        Me.lbl_Code.Location = New System.Drawing.Point(12, 22)
        Me.lbl_Code.Name = "lbl_Code"
        Me.lbl_Code.Size = New System.Drawing.Size(114, 18)
        Me.lbl_Code.TabIndex = 68
        Me.lbl_Code.Text = "Company Name"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Font = New System.Drawing.Font("Calisto MT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.Black
        Me.Label27.Location = New System.Drawing.Point(34, 29)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(221, 24)
        Me.Label27.TabIndex = 106
        Me.Label27.Text = "Company Information"
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'btn_save
        '
        Me.btn_save.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btn_save.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.btn_save.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_save.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.btn_save.FlatAppearance.BorderSize = 0
        Me.btn_save.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_save.Font = New System.Drawing.Font("Sitka Text", 9.749999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_save.ForeColor = System.Drawing.Color.White
        Me.btn_save.Location = New System.Drawing.Point(946, 582)
        Me.btn_save.Name = "btn_save"
        Me.btn_save.Size = New System.Drawing.Size(100, 30)
        Me.btn_save.TabIndex = 29
        Me.btn_save.Text = "SAVE"
        Me.ttp_sav.SetToolTip(Me.btn_save, "Click here to add company details")
        Me.btn_save.UseVisualStyleBackColor = False
        '
        'btnnext
        '
        Me.btnnext.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnnext.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.btnnext.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnnext.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.btnnext.FlatAppearance.BorderSize = 0
        Me.btnnext.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnnext.Font = New System.Drawing.Font("Sitka Text", 9.749999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnnext.ForeColor = System.Drawing.Color.White
        Me.btnnext.Location = New System.Drawing.Point(840, 583)
        Me.btnnext.Name = "btnnext"
        Me.btnnext.Size = New System.Drawing.Size(100, 29)
        Me.btnnext.TabIndex = 28
        Me.btnnext.Text = "NEXT"
        Me.ttp_nex.SetToolTip(Me.btnnext, "Click here after saving your company details")
        Me.btnnext.UseVisualStyleBackColor = False
        '
        'btnnew
        '
        Me.btnnew.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnnew.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(73, Byte), Integer))
        Me.btnnew.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnnew.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.btnnew.FlatAppearance.BorderSize = 0
        Me.btnnew.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnnew.Font = New System.Drawing.Font("Sitka Text", 9.749999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnnew.ForeColor = System.Drawing.Color.White
        Me.btnnew.Location = New System.Drawing.Point(1052, 582)
        Me.btnnew.Name = "btnnew"
        Me.btnnew.Size = New System.Drawing.Size(100, 30)
        Me.btnnew.TabIndex = 30
        Me.btnnew.Text = "RESET"
        Me.ttp_reset.SetToolTip(Me.btnnew, "Click here to clear all fill data")
        Me.btnnew.UseVisualStyleBackColor = False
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
        'Panel4
        '
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.Label30)
        Me.Panel4.Location = New System.Drawing.Point(8, 46)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(1147, 533)
        Me.Panel4.TabIndex = 161
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.Font = New System.Drawing.Font("Calisto MT", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.Red
        Me.Label30.Location = New System.Drawing.Point(15, 511)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(164, 14)
        Me.Label30.TabIndex = 164
        Me.Label30.Text = "* Please Fill the required fields"
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.rdbBranchNo)
        Me.Panel6.Controls.Add(Me.rdbBranchYes)
        Me.Panel6.Location = New System.Drawing.Point(169, 10)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(142, 24)
        Me.Panel6.TabIndex = 25
        '
        'Uc_Company_Master
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.Controls.Add(Me.btnnew)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.btnnext)
        Me.Controls.Add(Me.btn_save)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel4)
        Me.Name = "Uc_Company_Master"
        Me.Size = New System.Drawing.Size(1162, 621)
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblBranchaddr As System.Windows.Forms.Label
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents lblBranchname As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents txtbBranchaddr As System.Windows.Forms.TextBox
    Friend WithEvents rdbBranchYes As System.Windows.Forms.RadioButton
    Friend WithEvents txtbBraanchname As System.Windows.Forms.TextBox
    Friend WithEvents rdbBranchNo As System.Windows.Forms.RadioButton
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents txtbGST As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents txtbPan As System.Windows.Forms.TextBox
    Friend WithEvents chkb_GST As System.Windows.Forms.CheckBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents cmbNO_of_decimals As System.Windows.Forms.ComboBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents txtbC_symbol As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents txtbDecimal_symbol As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents txtbC_name As System.Windows.Forms.TextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents cmbF_yr_to As System.Windows.Forms.ComboBox
    Friend WithEvents cmbBooks_begin_from As System.Windows.Forms.ComboBox
    Friend WithEvents cmbF_yr_from As System.Windows.Forms.ComboBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents txtbEmail As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtbPlace As System.Windows.Forms.TextBox
    Friend WithEvents txtbWebsite As System.Windows.Forms.TextBox
    Friend WithEvents txtbMobile As System.Windows.Forms.TextBox
    Friend WithEvents txtbPhone As System.Windows.Forms.TextBox
    Friend WithEvents txtbPin As System.Windows.Forms.TextBox
    Friend WithEvents txtbStreet As System.Windows.Forms.TextBox
    Friend WithEvents txtbArea As System.Windows.Forms.TextBox
    Friend WithEvents txtbShortname As System.Windows.Forms.TextBox
    Friend WithEvents txtbCom_name As System.Windows.Forms.TextBox
    Friend WithEvents lbl_Code As System.Windows.Forms.Label
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents lblemail As System.Windows.Forms.Label
    Friend WithEvents btnnew As System.Windows.Forms.Button
    Friend WithEvents btnnext As System.Windows.Forms.Button
    Friend WithEvents btn_save As System.Windows.Forms.Button
    Public WithEvents cmb_state As System.Windows.Forms.ComboBox
    Friend WithEvents ttp_gst_e As System.Windows.Forms.ToolTip
    Friend WithEvents ttp_yes_brnch As System.Windows.Forms.ToolTip
    Friend WithEvents ttp_no_brnch As System.Windows.Forms.ToolTip
    Friend WithEvents ttp_nex As System.Windows.Forms.ToolTip
    Friend WithEvents ttp_sav As System.Windows.Forms.ToolTip
    Friend WithEvents ttp_reset As System.Windows.Forms.ToolTip
    Friend WithEvents cmbCountry As System.Windows.Forms.ComboBox
    Friend WithEvents ErrorProvider2 As System.Windows.Forms.ErrorProvider
    Friend WithEvents ErrorProvider3 As System.Windows.Forms.ErrorProvider
    Friend WithEvents ErrorProvider4 As System.Windows.Forms.ErrorProvider
    Friend WithEvents ErrorProvider5 As System.Windows.Forms.ErrorProvider
    Friend WithEvents ErrorProvider6 As System.Windows.Forms.ErrorProvider
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Panel6 As System.Windows.Forms.Panel

End Class
