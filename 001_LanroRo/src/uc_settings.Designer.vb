<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class uc_settings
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(uc_settings))
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.cmbprinter = New System.Windows.Forms.ComboBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.rdb_posN = New System.Windows.Forms.RadioButton()
        Me.rdb_posY = New System.Windows.Forms.RadioButton()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.rdb_save_n = New System.Windows.Forms.RadioButton()
        Me.rdb_save_y = New System.Windows.Forms.RadioButton()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.rdbtnyes = New System.Windows.Forms.RadioButton()
        Me.rdbtnno = New System.Windows.Forms.RadioButton()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.btnclear = New System.Windows.Forms.Button()
        Me.btnsave = New System.Windows.Forms.Button()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.lblPath = New System.Windows.Forms.TextBox()
        Me.btnChangepath = New System.Windows.Forms.Button()
        Me.btnBackup = New System.Windows.Forms.Button()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.lblcursym = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.txtsubcurnm = New System.Windows.Forms.TextBox()
        Me.lblcurnm = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.cmbCountry = New System.Windows.Forms.ComboBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtbName = New System.Windows.Forms.TextBox()
        Me.lblemail = New System.Windows.Forms.Label()
        Me.txtabv = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtterm = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.txtbEmail = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtbGST = New System.Windows.Forms.TextBox()
        Me.txtbAddress = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Uc_Credit_Settinggs1 = New LanroRo.Uc_Credit_Settinggs()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.txtbWebsite = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtbContact = New System.Windows.Forms.TextBox()
        Me.txtbLandline = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.lbl_loginappr = New System.Windows.Forms.Button()
        Me.lblChoose_temple = New System.Windows.Forms.Button()
        Me.lblSet_credit_settings = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.ErrorProvider2 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.ErrorProvider3 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.ErrorProvider4 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.ErrorProvider5 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ToolTip2 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ToolTip3 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ToolTip4 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ToolTip5 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ToolTip6 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ToolTip7 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ToolTip8 = New System.Windows.Forms.ToolTip(Me.components)
        Me.pnl_pos = New System.Windows.Forms.Panel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.cmb_pos = New System.Windows.Forms.ComboBox()
        Me.pnl_cmpny = New System.Windows.Forms.Panel()
        Me.btnCan = New System.Windows.Forms.PictureBox()
        Me.lstbCompany_details = New System.Windows.Forms.ListBox()
        Me.lbl_cmpny = New System.Windows.Forms.Label()
        Me.Panel5.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel6.SuspendLayout()
        CType(Me.ErrorProvider2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnl_pos.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnl_cmpny.SuspendLayout()
        CType(Me.btnCan, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel5
        '
        Me.Panel5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel5.BackColor = System.Drawing.Color.White
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Controls.Add(Me.cmbprinter)
        Me.Panel5.Controls.Add(Me.Label34)
        Me.Panel5.Controls.Add(Me.Panel9)
        Me.Panel5.Controls.Add(Me.Panel8)
        Me.Panel5.Controls.Add(Me.Panel7)
        Me.Panel5.Controls.Add(Me.Label9)
        Me.Panel5.Controls.Add(Me.Label16)
        Me.Panel5.Controls.Add(Me.Label15)
        Me.Panel5.Location = New System.Drawing.Point(171, 337)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(1091, 91)
        Me.Panel5.TabIndex = 28
        '
        'cmbprinter
        '
        Me.cmbprinter.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbprinter.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbprinter.FormattingEnabled = True
        Me.cmbprinter.Location = New System.Drawing.Point(189, 53)
        Me.cmbprinter.Name = "cmbprinter"
        Me.cmbprinter.Size = New System.Drawing.Size(128, 23)
        Me.cmbprinter.TabIndex = 211
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(19, 59)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(115, 17)
        Me.Label34.TabIndex = 210
        Me.Label34.Text = "Set Default Printer"
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.White
        Me.Panel9.Controls.Add(Me.rdb_posN)
        Me.Panel9.Controls.Add(Me.rdb_posY)
        Me.Panel9.Location = New System.Drawing.Point(958, 8)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(107, 30)
        Me.Panel9.TabIndex = 35
        '
        'rdb_posN
        '
        Me.rdb_posN.AutoSize = True
        Me.rdb_posN.Font = New System.Drawing.Font("Calisto MT", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdb_posN.ForeColor = System.Drawing.Color.Black
        Me.rdb_posN.Location = New System.Drawing.Point(57, 5)
        Me.rdb_posN.Name = "rdb_posN"
        Me.rdb_posN.Size = New System.Drawing.Size(42, 19)
        Me.rdb_posN.TabIndex = 37
        Me.rdb_posN.TabStop = True
        Me.rdb_posN.Text = "No"
        Me.rdb_posN.UseVisualStyleBackColor = True
        '
        'rdb_posY
        '
        Me.rdb_posY.AutoSize = True
        Me.rdb_posY.Font = New System.Drawing.Font("Calisto MT", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdb_posY.ForeColor = System.Drawing.Color.Black
        Me.rdb_posY.Location = New System.Drawing.Point(8, 5)
        Me.rdb_posY.Name = "rdb_posY"
        Me.rdb_posY.Size = New System.Drawing.Size(44, 19)
        Me.rdb_posY.TabIndex = 36
        Me.rdb_posY.TabStop = True
        Me.rdb_posY.Text = "Yes"
        Me.rdb_posY.UseVisualStyleBackColor = True
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.White
        Me.Panel8.Controls.Add(Me.rdb_save_n)
        Me.Panel8.Controls.Add(Me.rdb_save_y)
        Me.Panel8.Location = New System.Drawing.Point(568, 8)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(123, 33)
        Me.Panel8.TabIndex = 32
        '
        'rdb_save_n
        '
        Me.rdb_save_n.AutoSize = True
        Me.rdb_save_n.Font = New System.Drawing.Font("Calisto MT", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdb_save_n.ForeColor = System.Drawing.Color.Black
        Me.rdb_save_n.Location = New System.Drawing.Point(74, 7)
        Me.rdb_save_n.Name = "rdb_save_n"
        Me.rdb_save_n.Size = New System.Drawing.Size(42, 19)
        Me.rdb_save_n.TabIndex = 34
        Me.rdb_save_n.TabStop = True
        Me.rdb_save_n.Text = "No"
        Me.rdb_save_n.UseVisualStyleBackColor = True
        '
        'rdb_save_y
        '
        Me.rdb_save_y.AutoSize = True
        Me.rdb_save_y.Font = New System.Drawing.Font("Calisto MT", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdb_save_y.ForeColor = System.Drawing.Color.Black
        Me.rdb_save_y.Location = New System.Drawing.Point(7, 7)
        Me.rdb_save_y.Name = "rdb_save_y"
        Me.rdb_save_y.Size = New System.Drawing.Size(44, 19)
        Me.rdb_save_y.TabIndex = 33
        Me.rdb_save_y.TabStop = True
        Me.rdb_save_y.Text = "Yes"
        Me.rdb_save_y.UseVisualStyleBackColor = True
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.White
        Me.Panel7.Controls.Add(Me.rdbtnyes)
        Me.Panel7.Controls.Add(Me.rdbtnno)
        Me.Panel7.Location = New System.Drawing.Point(189, 11)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(128, 30)
        Me.Panel7.TabIndex = 29
        '
        'rdbtnyes
        '
        Me.rdbtnyes.AutoSize = True
        Me.rdbtnyes.Font = New System.Drawing.Font("Calisto MT", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdbtnyes.ForeColor = System.Drawing.Color.Black
        Me.rdbtnyes.Location = New System.Drawing.Point(12, 4)
        Me.rdbtnyes.Name = "rdbtnyes"
        Me.rdbtnyes.Size = New System.Drawing.Size(44, 19)
        Me.rdbtnyes.TabIndex = 30
        Me.rdbtnyes.TabStop = True
        Me.rdbtnyes.Text = "Yes"
        Me.rdbtnyes.UseVisualStyleBackColor = True
        '
        'rdbtnno
        '
        Me.rdbtnno.AutoSize = True
        Me.rdbtnno.Font = New System.Drawing.Font("Calisto MT", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdbtnno.ForeColor = System.Drawing.Color.Black
        Me.rdbtnno.Location = New System.Drawing.Point(79, 4)
        Me.rdbtnno.Name = "rdbtnno"
        Me.rdbtnno.Size = New System.Drawing.Size(42, 19)
        Me.rdbtnno.TabIndex = 31
        Me.rdbtnno.TabStop = True
        Me.rdbtnno.Text = "No"
        Me.rdbtnno.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(344, 16)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(221, 17)
        Me.Label9.TabIndex = 40
        Me.Label9.Text = "Change ""PRINT"" button to ""SAVE"""
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(704, 14)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(249, 17)
        Me.Label16.TabIndex = 43
        Me.Label16.Text = "Want to get POS printing in Sales report ?"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(19, 14)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(162, 17)
        Me.Label15.TabIndex = 37
        Me.Label15.Text = "Expired items notifications"
        '
        'btnclear
        '
        Me.btnclear.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnclear.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(73, Byte), Integer))
        Me.btnclear.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnclear.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnclear.FlatAppearance.BorderSize = 0
        Me.btnclear.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnclear.Font = New System.Drawing.Font("Sitka Text", 9.749999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnclear.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnclear.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnclear.Location = New System.Drawing.Point(1199, 535)
        Me.btnclear.Name = "btnclear"
        Me.btnclear.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnclear.Size = New System.Drawing.Size(100, 30)
        Me.btnclear.TabIndex = 39
        Me.btnclear.Text = "RESET"
        Me.ToolTip5.SetToolTip(Me.btnclear, "Click to clear all settings data.")
        Me.btnclear.UseVisualStyleBackColor = False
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
        Me.btnsave.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnsave.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnsave.Location = New System.Drawing.Point(1093, 535)
        Me.btnsave.Name = "btnsave"
        Me.btnsave.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnsave.Size = New System.Drawing.Size(100, 30)
        Me.btnsave.TabIndex = 38
        Me.btnsave.Text = "SAVE"
        Me.ToolTip4.SetToolTip(Me.btnsave, "Click to set company info.")
        Me.btnsave.UseVisualStyleBackColor = False
        '
        'Panel4
        '
        Me.Panel4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel4.BackColor = System.Drawing.Color.White
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.lblPath)
        Me.Panel4.Controls.Add(Me.btnChangepath)
        Me.Panel4.Controls.Add(Me.btnBackup)
        Me.Panel4.Controls.Add(Me.Label10)
        Me.Panel4.Location = New System.Drawing.Point(678, 248)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(584, 83)
        Me.Panel4.TabIndex = 42
        '
        'lblPath
        '
        Me.lblPath.Font = New System.Drawing.Font("Calisto MT", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPath.Location = New System.Drawing.Point(105, 10)
        Me.lblPath.Name = "lblPath"
        Me.lblPath.Size = New System.Drawing.Size(222, 21)
        Me.lblPath.TabIndex = 24
        '
        'btnChangepath
        '
        Me.btnChangepath.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.btnChangepath.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnChangepath.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnChangepath.FlatAppearance.BorderSize = 0
        Me.btnChangepath.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnChangepath.Font = New System.Drawing.Font("Sitka Text", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnChangepath.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnChangepath.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnChangepath.Location = New System.Drawing.Point(344, 7)
        Me.btnChangepath.Name = "btnChangepath"
        Me.btnChangepath.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnChangepath.Size = New System.Drawing.Size(78, 29)
        Me.btnChangepath.TabIndex = 25
        Me.btnChangepath.Text = "BROWSE"
        Me.ToolTip1.SetToolTip(Me.btnChangepath, "Click to change backup path")
        Me.btnChangepath.UseVisualStyleBackColor = False
        '
        'btnBackup
        '
        Me.btnBackup.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(73, Byte), Integer))
        Me.btnBackup.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnBackup.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnBackup.FlatAppearance.BorderSize = 0
        Me.btnBackup.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnBackup.Font = New System.Drawing.Font("Sitka Text", 9.749999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBackup.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnBackup.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnBackup.Location = New System.Drawing.Point(478, 33)
        Me.btnBackup.Name = "btnBackup"
        Me.btnBackup.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnBackup.Size = New System.Drawing.Size(95, 29)
        Me.btnBackup.TabIndex = 26
        Me.btnBackup.Text = "BACKUP"
        Me.ToolTip2.SetToolTip(Me.btnBackup, "Click to take database backup")
        Me.btnBackup.UseVisualStyleBackColor = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(14, 13)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(86, 17)
        Me.Label10.TabIndex = 29
        Me.Label10.Text = "Backup Path:"
        '
        'Panel3
        '
        Me.Panel3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel3.BackColor = System.Drawing.Color.White
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.lblcursym)
        Me.Panel3.Controls.Add(Me.Label19)
        Me.Panel3.Controls.Add(Me.txtsubcurnm)
        Me.Panel3.Controls.Add(Me.lblcurnm)
        Me.Panel3.Controls.Add(Me.Label18)
        Me.Panel3.Controls.Add(Me.cmbCountry)
        Me.Panel3.Controls.Add(Me.Label14)
        Me.Panel3.Controls.Add(Me.Label13)
        Me.Panel3.Location = New System.Drawing.Point(171, 248)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(499, 82)
        Me.Panel3.TabIndex = 19
        '
        'lblcursym
        '
        Me.lblcursym.BackColor = System.Drawing.Color.White
        Me.lblcursym.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcursym.Location = New System.Drawing.Point(357, 40)
        Me.lblcursym.Name = "lblcursym"
        Me.lblcursym.Size = New System.Drawing.Size(101, 21)
        Me.lblcursym.TabIndex = 23
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Black
        Me.Label19.Location = New System.Drawing.Point(238, 43)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(107, 17)
        Me.Label19.TabIndex = 35
        Me.Label19.Text = "Currency Symbol"
        '
        'txtsubcurnm
        '
        Me.txtsubcurnm.BackColor = System.Drawing.Color.White
        Me.txtsubcurnm.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtsubcurnm.Location = New System.Drawing.Point(357, 10)
        Me.txtsubcurnm.Name = "txtsubcurnm"
        Me.txtsubcurnm.Size = New System.Drawing.Size(101, 21)
        Me.txtsubcurnm.TabIndex = 22
        '
        'lblcurnm
        '
        Me.lblcurnm.BackColor = System.Drawing.Color.White
        Me.lblcurnm.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcurnm.Location = New System.Drawing.Point(103, 41)
        Me.lblcurnm.Name = "lblcurnm"
        Me.lblcurnm.Size = New System.Drawing.Size(107, 21)
        Me.lblcurnm.TabIndex = 21
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.Location = New System.Drawing.Point(238, 13)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(86, 17)
        Me.Label18.TabIndex = 41
        Me.Label18.Text = "Sub Currency"
        '
        'cmbCountry
        '
        Me.cmbCountry.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCountry.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbCountry.FormattingEnabled = True
        Me.cmbCountry.Items.AddRange(New Object() {"--select--", "African", "Argentina", "Australia", "Bahamas", "Brazil", "Canada", "China", "Columbia", "Denmark", "East Caribbean", "Egypt", "Hong Kong", "Hungary", "India", "Indonesia", "Japan", "Liberia", "Malaysia", "Mexico", "Nepal", "New Zealand", "Peru", "Romania", "Singapore", "South Africa", "Sri Lanka ", "Switzerland", "Thailand", "United Kingdom", "United States", "Others"})
        Me.cmbCountry.Location = New System.Drawing.Point(103, 10)
        Me.cmbCountry.Name = "cmbCountry"
        Me.cmbCountry.Size = New System.Drawing.Size(107, 21)
        Me.cmbCountry.TabIndex = 20
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(19, 43)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(63, 17)
        Me.Label14.TabIndex = 33
        Me.Label14.Text = "Currency "
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(19, 12)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(57, 17)
        Me.Label13.TabIndex = 33
        Me.Label13.Text = "Country"
        '
        'txtbName
        '
        Me.txtbName.BackColor = System.Drawing.Color.White
        Me.txtbName.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtbName.Location = New System.Drawing.Point(134, 20)
        Me.txtbName.Name = "txtbName"
        Me.txtbName.Size = New System.Drawing.Size(204, 21)
        Me.txtbName.TabIndex = 9
        '
        'lblemail
        '
        Me.lblemail.AutoSize = True
        Me.lblemail.BackColor = System.Drawing.Color.Transparent
        Me.lblemail.Font = New System.Drawing.Font("Calisto MT", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblemail.ForeColor = System.Drawing.Color.Black
        Me.lblemail.Location = New System.Drawing.Point(878, 47)
        Me.lblemail.Name = "lblemail"
        Me.lblemail.Size = New System.Drawing.Size(117, 15)
        Me.lblemail.TabIndex = 31
        Me.lblemail.Text = "e.g. abc@gmail.com"
        '
        'txtabv
        '
        Me.txtabv.BackColor = System.Drawing.Color.White
        Me.txtabv.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtabv.Location = New System.Drawing.Point(135, 72)
        Me.txtabv.Name = "txtabv"
        Me.txtabv.Size = New System.Drawing.Size(203, 21)
        Me.txtabv.TabIndex = 11
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(734, 126)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(121, 17)
        Me.Label11.TabIndex = 31
        Me.Label11.Text = "Terms && Condition"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(22, 75)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(84, 17)
        Me.Label12.TabIndex = 32
        Me.Label12.Text = "Abbreviation"
        '
        'txtterm
        '
        Me.txtterm.BackColor = System.Drawing.Color.White
        Me.txtterm.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtterm.Location = New System.Drawing.Point(869, 122)
        Me.txtterm.Multiline = True
        Me.txtterm.Name = "txtterm"
        Me.txtterm.Size = New System.Drawing.Size(189, 71)
        Me.txtterm.TabIndex = 18
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(22, 133)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(52, 17)
        Me.Label2.TabIndex = 12
        Me.Label2.Text = "Address"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(21, 21)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(101, 17)
        Me.Label1.TabIndex = 10
        Me.Label1.Text = "Company Name"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(392, 73)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(68, 17)
        Me.Label6.TabIndex = 20
        Me.Label6.Text = "Phone No."
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'txtbEmail
        '
        Me.txtbEmail.BackColor = System.Drawing.Color.White
        Me.txtbEmail.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtbEmail.Location = New System.Drawing.Point(869, 20)
        Me.txtbEmail.Name = "txtbEmail"
        Me.txtbEmail.Size = New System.Drawing.Size(189, 21)
        Me.txtbEmail.TabIndex = 16
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(392, 125)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(59, 17)
        Me.Label3.TabIndex = 14
        Me.Label3.Text = "GST No."
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(392, 21)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(73, 17)
        Me.Label7.TabIndex = 22
        Me.Label7.Text = "Mobile No."
        '
        'txtbGST
        '
        Me.txtbGST.BackColor = System.Drawing.Color.White
        Me.txtbGST.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtbGST.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtbGST.Location = New System.Drawing.Point(484, 125)
        Me.txtbGST.Name = "txtbGST"
        Me.txtbGST.Size = New System.Drawing.Size(201, 21)
        Me.txtbGST.TabIndex = 15
        '
        'txtbAddress
        '
        Me.txtbAddress.BackColor = System.Drawing.Color.White
        Me.txtbAddress.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtbAddress.Location = New System.Drawing.Point(134, 125)
        Me.txtbAddress.Multiline = True
        Me.txtbAddress.Name = "txtbAddress"
        Me.txtbAddress.Size = New System.Drawing.Size(204, 68)
        Me.txtbAddress.TabIndex = 12
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Uc_Credit_Settinggs1)
        Me.Panel1.Controls.Add(Me.Panel5)
        Me.Panel1.Controls.Add(Me.Panel3)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.Label17)
        Me.Panel1.Controls.Add(Me.Panel4)
        Me.Panel1.Controls.Add(Me.Panel6)
        Me.Panel1.Location = New System.Drawing.Point(12, 81)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1287, 450)
        Me.Panel1.TabIndex = 1
        '
        'Uc_Credit_Settinggs1
        '
        Me.Uc_Credit_Settinggs1.BackColor = System.Drawing.Color.FloralWhite
        Me.Uc_Credit_Settinggs1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Uc_Credit_Settinggs1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Uc_Credit_Settinggs1.Location = New System.Drawing.Point(180, 205)
        Me.Uc_Credit_Settinggs1.Name = "Uc_Credit_Settinggs1"
        Me.Uc_Credit_Settinggs1.Size = New System.Drawing.Size(341, 164)
        Me.Uc_Credit_Settinggs1.TabIndex = 43
        '
        'Panel2
        '
        Me.Panel2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Label22)
        Me.Panel2.Controls.Add(Me.Label21)
        Me.Panel2.Controls.Add(Me.Label20)
        Me.Panel2.Controls.Add(Me.txtbName)
        Me.Panel2.Controls.Add(Me.lblemail)
        Me.Panel2.Controls.Add(Me.txtabv)
        Me.Panel2.Controls.Add(Me.Label11)
        Me.Panel2.Controls.Add(Me.Label12)
        Me.Panel2.Controls.Add(Me.txtterm)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Controls.Add(Me.Label6)
        Me.Panel2.Controls.Add(Me.txtbEmail)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Controls.Add(Me.Label7)
        Me.Panel2.Controls.Add(Me.txtbGST)
        Me.Panel2.Controls.Add(Me.txtbAddress)
        Me.Panel2.Controls.Add(Me.txtbWebsite)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Controls.Add(Me.txtbContact)
        Me.Panel2.Controls.Add(Me.txtbLandline)
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Location = New System.Drawing.Point(171, 27)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1091, 215)
        Me.Panel2.TabIndex = 8
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Red
        Me.Label22.Location = New System.Drawing.Point(382, 19)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(11, 15)
        Me.Label22.TabIndex = 200
        Me.Label22.Text = "*"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Red
        Me.Label21.Location = New System.Drawing.Point(13, 133)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(11, 15)
        Me.Label21.TabIndex = 200
        Me.Label21.Text = "*"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Red
        Me.Label20.Location = New System.Drawing.Point(13, 20)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(11, 15)
        Me.Label20.TabIndex = 200
        Me.Label20.Text = "*"
        '
        'txtbWebsite
        '
        Me.txtbWebsite.BackColor = System.Drawing.Color.White
        Me.txtbWebsite.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtbWebsite.Location = New System.Drawing.Point(869, 74)
        Me.txtbWebsite.Name = "txtbWebsite"
        Me.txtbWebsite.Size = New System.Drawing.Size(189, 21)
        Me.txtbWebsite.TabIndex = 17
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(734, 78)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(54, 17)
        Me.Label4.TabIndex = 16
        Me.Label4.Text = "Website"
        '
        'txtbContact
        '
        Me.txtbContact.BackColor = System.Drawing.Color.White
        Me.txtbContact.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtbContact.Location = New System.Drawing.Point(484, 20)
        Me.txtbContact.Name = "txtbContact"
        Me.txtbContact.Size = New System.Drawing.Size(201, 21)
        Me.txtbContact.TabIndex = 13
        '
        'txtbLandline
        '
        Me.txtbLandline.BackColor = System.Drawing.Color.White
        Me.txtbLandline.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtbLandline.Location = New System.Drawing.Point(484, 71)
        Me.txtbLandline.Name = "txtbLandline"
        Me.txtbLandline.Size = New System.Drawing.Size(201, 21)
        Me.txtbLandline.TabIndex = 14
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(734, 21)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(57, 17)
        Me.Label5.TabIndex = 18
        Me.Label5.Text = "Email Id"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Calisto MT", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(31, 18)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(64, 18)
        Me.Label17.TabIndex = 35
        Me.Label17.Text = " Set Info"
        '
        'Panel6
        '
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6.Controls.Add(Me.Button1)
        Me.Panel6.Controls.Add(Me.lbl_loginappr)
        Me.Panel6.Controls.Add(Me.lblChoose_temple)
        Me.Panel6.Controls.Add(Me.lblSet_credit_settings)
        Me.Panel6.Controls.Add(Me.Button4)
        Me.Panel6.Controls.Add(Me.Button5)
        Me.Panel6.Location = New System.Drawing.Point(19, 27)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(140, 401)
        Me.Panel6.TabIndex = 2
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(110, Byte), Integer))
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Calisto MT", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.Location = New System.Drawing.Point(7, 13)
        Me.Button1.Name = "Button1"
        Me.Button1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button1.Size = New System.Drawing.Size(124, 58)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "Select Company"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'lbl_loginappr
        '
        Me.lbl_loginappr.BackColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(110, Byte), Integer))
        Me.lbl_loginappr.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbl_loginappr.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.lbl_loginappr.FlatAppearance.BorderSize = 0
        Me.lbl_loginappr.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lbl_loginappr.Font = New System.Drawing.Font("Calisto MT", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_loginappr.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lbl_loginappr.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl_loginappr.Location = New System.Drawing.Point(7, 76)
        Me.lbl_loginappr.Name = "lbl_loginappr"
        Me.lbl_loginappr.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_loginappr.Size = New System.Drawing.Size(124, 58)
        Me.lbl_loginappr.TabIndex = 3
        Me.lbl_loginappr.Text = "Login  Approval"
        Me.lbl_loginappr.UseVisualStyleBackColor = False
        '
        'lblChoose_temple
        '
        Me.lblChoose_temple.BackColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(110, Byte), Integer))
        Me.lblChoose_temple.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblChoose_temple.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.lblChoose_temple.FlatAppearance.BorderSize = 0
        Me.lblChoose_temple.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblChoose_temple.Font = New System.Drawing.Font("Calisto MT", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblChoose_temple.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lblChoose_temple.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblChoose_temple.Location = New System.Drawing.Point(7, 139)
        Me.lblChoose_temple.Name = "lblChoose_temple"
        Me.lblChoose_temple.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblChoose_temple.Size = New System.Drawing.Size(124, 58)
        Me.lblChoose_temple.TabIndex = 4
        Me.lblChoose_temple.Text = "Report  Templates"
        Me.lblChoose_temple.UseVisualStyleBackColor = False
        '
        'lblSet_credit_settings
        '
        Me.lblSet_credit_settings.BackColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(110, Byte), Integer))
        Me.lblSet_credit_settings.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblSet_credit_settings.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.lblSet_credit_settings.FlatAppearance.BorderSize = 0
        Me.lblSet_credit_settings.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSet_credit_settings.Font = New System.Drawing.Font("Calisto MT", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSet_credit_settings.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lblSet_credit_settings.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSet_credit_settings.Location = New System.Drawing.Point(7, 204)
        Me.lblSet_credit_settings.Name = "lblSet_credit_settings"
        Me.lblSet_credit_settings.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSet_credit_settings.Size = New System.Drawing.Size(124, 58)
        Me.lblSet_credit_settings.TabIndex = 5
        Me.lblSet_credit_settings.Text = "Credit  Restriction"
        Me.lblSet_credit_settings.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(110, Byte), Integer))
        Me.Button4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button4.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button4.FlatAppearance.BorderSize = 0
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Calisto MT", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Button4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button4.Location = New System.Drawing.Point(7, 268)
        Me.Button4.Name = "Button4"
        Me.Button4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button4.Size = New System.Drawing.Size(124, 58)
        Me.Button4.TabIndex = 6
        Me.Button4.Text = "Change  Database"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(110, Byte), Integer))
        Me.Button5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button5.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button5.FlatAppearance.BorderSize = 0
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Font = New System.Drawing.Font("Calisto MT", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Button5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button5.Location = New System.Drawing.Point(7, 332)
        Me.Button5.Name = "Button5"
        Me.Button5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button5.Size = New System.Drawing.Size(124, 58)
        Me.Button5.TabIndex = 7
        Me.Button5.Text = "Item  Information"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.White
        Me.Label8.Font = New System.Drawing.Font("Calisto MT", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(31, 73)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(241, 28)
        Me.Label8.TabIndex = 49
        Me.Label8.Text = "Company Information"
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
        'pnl_pos
        '
        Me.pnl_pos.BackColor = System.Drawing.Color.White
        Me.pnl_pos.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnl_pos.Controls.Add(Me.PictureBox1)
        Me.pnl_pos.Controls.Add(Me.Label23)
        Me.pnl_pos.Controls.Add(Me.cmb_pos)
        Me.pnl_pos.Location = New System.Drawing.Point(894, 455)
        Me.pnl_pos.Name = "pnl_pos"
        Me.pnl_pos.Size = New System.Drawing.Size(200, 89)
        Me.pnl_pos.TabIndex = 150
        Me.pnl_pos.Visible = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox1.ErrorImage = Nothing
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(159, -1)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(40, 21)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox1.TabIndex = 196
        Me.PictureBox1.TabStop = False
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Black
        Me.Label23.Location = New System.Drawing.Point(7, 28)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(145, 17)
        Me.Label23.TabIndex = 212
        Me.Label23.Text = "Please select POS printer"
        '
        'cmb_pos
        '
        Me.cmb_pos.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_pos.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb_pos.FormattingEnabled = True
        Me.cmb_pos.Location = New System.Drawing.Point(10, 53)
        Me.cmb_pos.Name = "cmb_pos"
        Me.cmb_pos.Size = New System.Drawing.Size(128, 23)
        Me.cmb_pos.TabIndex = 212
        '
        'pnl_cmpny
        '
        Me.pnl_cmpny.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.pnl_cmpny.BackColor = System.Drawing.Color.White
        Me.pnl_cmpny.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnl_cmpny.Controls.Add(Me.btnCan)
        Me.pnl_cmpny.Controls.Add(Me.lstbCompany_details)
        Me.pnl_cmpny.Controls.Add(Me.lbl_cmpny)
        Me.pnl_cmpny.Location = New System.Drawing.Point(184, 109)
        Me.pnl_cmpny.Name = "pnl_cmpny"
        Me.pnl_cmpny.Size = New System.Drawing.Size(222, 489)
        Me.pnl_cmpny.TabIndex = 152
        Me.pnl_cmpny.Visible = False
        '
        'btnCan
        '
        Me.btnCan.BackColor = System.Drawing.Color.Transparent
        Me.btnCan.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnCan.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCan.ErrorImage = Nothing
        Me.btnCan.Image = CType(resources.GetObject("btnCan.Image"), System.Drawing.Image)
        Me.btnCan.Location = New System.Drawing.Point(178, 0)
        Me.btnCan.Name = "btnCan"
        Me.btnCan.Size = New System.Drawing.Size(42, 21)
        Me.btnCan.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.btnCan.TabIndex = 195
        Me.btnCan.TabStop = False
        '
        'lstbCompany_details
        '
        Me.lstbCompany_details.BackColor = System.Drawing.Color.White
        Me.lstbCompany_details.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lstbCompany_details.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstbCompany_details.ForeColor = System.Drawing.Color.Black
        Me.lstbCompany_details.FormattingEnabled = True
        Me.lstbCompany_details.ItemHeight = 15
        Me.lstbCompany_details.Location = New System.Drawing.Point(14, 38)
        Me.lstbCompany_details.Name = "lstbCompany_details"
        Me.lstbCompany_details.Size = New System.Drawing.Size(192, 437)
        Me.lstbCompany_details.TabIndex = 148
        '
        'lbl_cmpny
        '
        Me.lbl_cmpny.AutoSize = True
        Me.lbl_cmpny.BackColor = System.Drawing.Color.White
        Me.lbl_cmpny.Font = New System.Drawing.Font("Calisto MT", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_cmpny.ForeColor = System.Drawing.Color.Black
        Me.lbl_cmpny.Location = New System.Drawing.Point(32, 15)
        Me.lbl_cmpny.Name = "lbl_cmpny"
        Me.lbl_cmpny.Size = New System.Drawing.Size(140, 22)
        Me.lbl_cmpny.TabIndex = 147
        Me.lbl_cmpny.Text = "Company Lists"
        '
        'uc_settings
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Controls.Add(Me.pnl_cmpny)
        Me.Controls.Add(Me.pnl_pos)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.btnsave)
        Me.Controls.Add(Me.btnclear)
        Me.DoubleBuffered = True
        Me.Name = "uc_settings"
        Me.Size = New System.Drawing.Size(1310, 612)
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        CType(Me.ErrorProvider2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnl_pos.ResumeLayout(False)
        Me.pnl_pos.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnl_cmpny.ResumeLayout(False)
        Me.pnl_cmpny.PerformLayout()
        CType(Me.btnCan, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents rdbtnyes As System.Windows.Forms.RadioButton
    Friend WithEvents rdbtnno As System.Windows.Forms.RadioButton
    Friend WithEvents btnclear As System.Windows.Forms.Button
    Friend WithEvents btnsave As System.Windows.Forms.Button
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents btnChangepath As System.Windows.Forms.Button
    Friend WithEvents btnBackup As System.Windows.Forms.Button
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents lblcursym As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents txtsubcurnm As System.Windows.Forms.TextBox
    Friend WithEvents lblcurnm As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents cmbCountry As System.Windows.Forms.ComboBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txtbName As System.Windows.Forms.TextBox
    Friend WithEvents lblemail As System.Windows.Forms.Label
    Friend WithEvents txtabv As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtterm As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents txtbEmail As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtbGST As System.Windows.Forms.TextBox
    Friend WithEvents txtbAddress As System.Windows.Forms.TextBox
    Friend WithEvents txtbWebsite As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtbContact As System.Windows.Forms.TextBox
    Friend WithEvents txtbLandline As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents Uc_Credit_Settinggs1 As LanroRo.Uc_Credit_Settinggs
    Public WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lblChoose_temple As System.Windows.Forms.Button
    Friend WithEvents lbl_loginappr As System.Windows.Forms.Button
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents lblSet_credit_settings As System.Windows.Forms.Button
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents ErrorProvider2 As System.Windows.Forms.ErrorProvider
    Friend WithEvents ErrorProvider3 As System.Windows.Forms.ErrorProvider
    Friend WithEvents ErrorProvider4 As System.Windows.Forms.ErrorProvider
    Friend WithEvents ErrorProvider5 As System.Windows.Forms.ErrorProvider
    Friend WithEvents lblPath As System.Windows.Forms.TextBox
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents rdb_save_n As System.Windows.Forms.RadioButton
    Friend WithEvents rdb_save_y As System.Windows.Forms.RadioButton
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents ToolTip5 As System.Windows.Forms.ToolTip
    Friend WithEvents ToolTip4 As System.Windows.Forms.ToolTip
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents ToolTip2 As System.Windows.Forms.ToolTip
    Friend WithEvents ToolTip3 As System.Windows.Forms.ToolTip
    Friend WithEvents ToolTip6 As System.Windows.Forms.ToolTip
    Friend WithEvents ToolTip7 As System.Windows.Forms.ToolTip
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents rdb_posN As System.Windows.Forms.RadioButton
    Friend WithEvents rdb_posY As System.Windows.Forms.RadioButton
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents ToolTip8 As System.Windows.Forms.ToolTip
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents cmbprinter As System.Windows.Forms.ComboBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents pnl_pos As System.Windows.Forms.Panel
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents Label23 As Label
    Friend WithEvents cmb_pos As ComboBox
    Friend WithEvents pnl_cmpny As Panel
    Friend WithEvents btnCan As PictureBox
    Friend WithEvents lstbCompany_details As ListBox
    Friend WithEvents lbl_cmpny As Label
End Class
