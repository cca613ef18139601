<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class uc_login
    Inherits System.Windows.Forms.UserControl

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

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.chkremember = New System.Windows.Forms.CheckBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtbpwd = New System.Windows.Forms.TextBox()
        Me.txtbusername = New System.Windows.Forms.TextBox()
        Me.btnlog = New System.Windows.Forms.Button()
        Me.ttp_username = New System.Windows.Forms.ToolTip(Me.components)
        Me.ttp_pwd = New System.Windows.Forms.ToolTip(Me.components)
        Me.ttp_usertype = New System.Windows.Forms.ToolTip(Me.components)
        Me.ttp_login = New System.Windows.Forms.ToolTip(Me.components)
        Me.lbltosignup = New System.Windows.Forms.Label()
        Me.cmb_usertype = New System.Windows.Forms.ComboBox()
        Me.ttp_change = New System.Windows.Forms.ToolTip(Me.components)
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.ErrorProvider2 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.ErrorProvider3 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.lbl_restore = New System.Windows.Forms.Label()
        Me.pnl_path = New System.Windows.Forms.Panel()
        Me.lblPath = New System.Windows.Forms.TextBox()
        Me.btn_cls = New System.Windows.Forms.Button()
        Me.btnrestore = New System.Windows.Forms.Button()
        Me.btnChangepath = New System.Windows.Forms.Button()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ToolTip2 = New System.Windows.Forms.ToolTip(Me.components)
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.ErrorProvider4 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ToolTip3 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ToolTip4 = New System.Windows.Forms.ToolTip(Me.components)
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnl_path.SuspendLayout()
        CType(Me.ErrorProvider4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'chkremember
        '
        Me.chkremember.AutoSize = True
        Me.chkremember.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkremember.Font = New System.Drawing.Font("Rockwell", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkremember.ForeColor = System.Drawing.Color.Black
        Me.chkremember.Location = New System.Drawing.Point(42, 146)
        Me.chkremember.Name = "chkremember"
        Me.chkremember.Size = New System.Drawing.Size(102, 17)
        Me.chkremember.TabIndex = 4
        Me.chkremember.Text = "Remember Me"
        Me.chkremember.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Calisto MT", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(27, 17)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(107, 22)
        Me.Label3.TabIndex = 24
        Me.Label3.Text = "User Login"
        '
        'txtbpwd
        '
        Me.txtbpwd.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.txtbpwd.BackColor = System.Drawing.Color.White
        Me.txtbpwd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtbpwd.Font = New System.Drawing.Font("Calisto MT", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtbpwd.ForeColor = System.Drawing.Color.Black
        Me.txtbpwd.Location = New System.Drawing.Point(42, 70)
        Me.txtbpwd.Name = "txtbpwd"
        Me.txtbpwd.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtbpwd.Size = New System.Drawing.Size(200, 21)
        Me.txtbpwd.TabIndex = 2
        Me.txtbpwd.Text = "PASSWORD"
        Me.txtbpwd.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtbusername
        '
        Me.txtbusername.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.txtbusername.BackColor = System.Drawing.Color.White
        Me.txtbusername.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtbusername.Font = New System.Drawing.Font("Calisto MT", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtbusername.ForeColor = System.Drawing.Color.Black
        Me.txtbusername.Location = New System.Drawing.Point(42, 34)
        Me.txtbusername.Name = "txtbusername"
        Me.txtbusername.Size = New System.Drawing.Size(200, 21)
        Me.txtbusername.TabIndex = 1
        Me.txtbusername.Text = "USERNAME"
        Me.txtbusername.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ttp_username.SetToolTip(Me.txtbusername, "username")
        '
        'btnlog
        '
        Me.btnlog.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnlog.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.btnlog.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnlog.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.btnlog.FlatAppearance.BorderSize = 0
        Me.btnlog.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnlog.Font = New System.Drawing.Font("Sitka Text", 9.749999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnlog.ForeColor = System.Drawing.Color.White
        Me.btnlog.Location = New System.Drawing.Point(62, 197)
        Me.btnlog.Name = "btnlog"
        Me.btnlog.Size = New System.Drawing.Size(155, 30)
        Me.btnlog.TabIndex = 5
        Me.btnlog.Text = "LOGIN"
        Me.btnlog.UseVisualStyleBackColor = False
        '
        'lbltosignup
        '
        Me.lbltosignup.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lbltosignup.AutoSize = True
        Me.lbltosignup.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbltosignup.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltosignup.ForeColor = System.Drawing.Color.Blue
        Me.lbltosignup.Location = New System.Drawing.Point(153, 270)
        Me.lbltosignup.Name = "lbltosignup"
        Me.lbltosignup.Size = New System.Drawing.Size(115, 13)
        Me.lbltosignup.TabIndex = 6
        Me.lbltosignup.Text = "New User? Click Here."
        '
        'cmb_usertype
        '
        Me.cmb_usertype.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmb_usertype.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_usertype.Font = New System.Drawing.Font("Calisto MT", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb_usertype.ForeColor = System.Drawing.Color.Black
        Me.cmb_usertype.FormattingEnabled = True
        Me.cmb_usertype.Items.AddRange(New Object() {"       --SELECT USERTYPE--", "ADMIN", "STOCK MANAGER", "SALES EXECUTIVE"})
        Me.cmb_usertype.Location = New System.Drawing.Point(42, 106)
        Me.cmb_usertype.Name = "cmb_usertype"
        Me.cmb_usertype.Size = New System.Drawing.Size(200, 22)
        Me.cmb_usertype.TabIndex = 3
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
        'lbl_restore
        '
        Me.lbl_restore.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lbl_restore.AutoSize = True
        Me.lbl_restore.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbl_restore.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_restore.ForeColor = System.Drawing.Color.Blue
        Me.lbl_restore.Location = New System.Drawing.Point(8, 270)
        Me.lbl_restore.Name = "lbl_restore"
        Me.lbl_restore.Size = New System.Drawing.Size(131, 13)
        Me.lbl_restore.TabIndex = 25
        Me.lbl_restore.Text = "Click to Restore Database"
        Me.ToolTip2.SetToolTip(Me.lbl_restore, "Click to set path")
        '
        'pnl_path
        '
        Me.pnl_path.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnl_path.Controls.Add(Me.lblPath)
        Me.pnl_path.Controls.Add(Me.btn_cls)
        Me.pnl_path.Controls.Add(Me.btnrestore)
        Me.pnl_path.Controls.Add(Me.btnChangepath)
        Me.pnl_path.Controls.Add(Me.Label10)
        Me.pnl_path.Location = New System.Drawing.Point(11, 176)
        Me.pnl_path.Name = "pnl_path"
        Me.pnl_path.Size = New System.Drawing.Size(258, 85)
        Me.pnl_path.TabIndex = 26
        Me.pnl_path.Visible = False
        '
        'lblPath
        '
        Me.lblPath.Font = New System.Drawing.Font("Calisto MT", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPath.Location = New System.Drawing.Point(17, 24)
        Me.lblPath.Name = "lblPath"
        Me.lblPath.Size = New System.Drawing.Size(163, 20)
        Me.lblPath.TabIndex = 35
        '
        'btn_cls
        '
        Me.btn_cls.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(73, Byte), Integer))
        Me.btn_cls.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_cls.FlatAppearance.BorderColor = System.Drawing.Color.Coral
        Me.btn_cls.FlatAppearance.BorderSize = 0
        Me.btn_cls.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_cls.Font = New System.Drawing.Font("Sitka Text", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_cls.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btn_cls.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_cls.Location = New System.Drawing.Point(130, 56)
        Me.btn_cls.Name = "btn_cls"
        Me.btn_cls.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btn_cls.Size = New System.Drawing.Size(65, 23)
        Me.btn_cls.TabIndex = 34
        Me.btn_cls.Text = "CLOSE"
        Me.ToolTip2.SetToolTip(Me.btn_cls, "Click to close")
        Me.btn_cls.UseVisualStyleBackColor = False
        '
        'btnrestore
        '
        Me.btnrestore.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.btnrestore.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnrestore.FlatAppearance.BorderColor = System.Drawing.Color.Coral
        Me.btnrestore.FlatAppearance.BorderSize = 0
        Me.btnrestore.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnrestore.Font = New System.Drawing.Font("Sitka Text", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnrestore.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnrestore.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnrestore.Location = New System.Drawing.Point(60, 56)
        Me.btnrestore.Name = "btnrestore"
        Me.btnrestore.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnrestore.Size = New System.Drawing.Size(65, 23)
        Me.btnrestore.TabIndex = 27
        Me.btnrestore.Text = "RESTORE"
        Me.ToolTip1.SetToolTip(Me.btnrestore, "Click to restore")
        Me.btnrestore.UseVisualStyleBackColor = False
        '
        'btnChangepath
        '
        Me.btnChangepath.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.btnChangepath.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnChangepath.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnChangepath.FlatAppearance.BorderSize = 0
        Me.btnChangepath.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnChangepath.Font = New System.Drawing.Font("Sitka Text", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnChangepath.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnChangepath.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnChangepath.Location = New System.Drawing.Point(197, 19)
        Me.btnChangepath.Name = "btnChangepath"
        Me.btnChangepath.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnChangepath.Size = New System.Drawing.Size(56, 25)
        Me.btnChangepath.TabIndex = 31
        Me.btnChangepath.Text = "Browser"
        Me.btnChangepath.UseVisualStyleBackColor = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Calisto MT", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(4, 6)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(78, 15)
        Me.Label10.TabIndex = 32
        Me.Label10.Text = "Backup Path:"
        '
        'ErrorProvider4
        '
        Me.ErrorProvider4.ContainerControl = Me
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.pnl_path)
        Me.Panel1.Controls.Add(Me.txtbusername)
        Me.Panel1.Controls.Add(Me.lbl_restore)
        Me.Panel1.Controls.Add(Me.txtbpwd)
        Me.Panel1.Controls.Add(Me.cmb_usertype)
        Me.Panel1.Controls.Add(Me.chkremember)
        Me.Panel1.Controls.Add(Me.lbltosignup)
        Me.Panel1.Controls.Add(Me.btnlog)
        Me.Panel1.Location = New System.Drawing.Point(7, 28)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(280, 318)
        Me.Panel1.TabIndex = 27
        '
        'uc_login
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "uc_login"
        Me.Size = New System.Drawing.Size(302, 349)
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnl_path.ResumeLayout(False)
        Me.pnl_path.PerformLayout()
        CType(Me.ErrorProvider4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents chkremember As System.Windows.Forms.CheckBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtbpwd As System.Windows.Forms.TextBox
    Friend WithEvents txtbusername As System.Windows.Forms.TextBox
    Friend WithEvents btnlog As System.Windows.Forms.Button
    Friend WithEvents ttp_username As System.Windows.Forms.ToolTip
    Friend WithEvents ttp_pwd As System.Windows.Forms.ToolTip
    Friend WithEvents ttp_usertype As System.Windows.Forms.ToolTip
    Friend WithEvents ttp_login As System.Windows.Forms.ToolTip
    Friend WithEvents lbltosignup As System.Windows.Forms.Label
    Friend WithEvents cmb_usertype As System.Windows.Forms.ComboBox
    Friend WithEvents ttp_change As System.Windows.Forms.ToolTip
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents ErrorProvider2 As System.Windows.Forms.ErrorProvider
    Friend WithEvents ErrorProvider3 As System.Windows.Forms.ErrorProvider
    Friend WithEvents lbl_restore As System.Windows.Forms.Label
    Friend WithEvents pnl_path As System.Windows.Forms.Panel
    Friend WithEvents btnChangepath As System.Windows.Forms.Button
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents btnrestore As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents ToolTip2 As System.Windows.Forms.ToolTip
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents btn_cls As System.Windows.Forms.Button
    Friend WithEvents ErrorProvider4 As System.Windows.Forms.ErrorProvider
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lblPath As System.Windows.Forms.TextBox
    Friend WithEvents ToolTip3 As System.Windows.Forms.ToolTip
    Friend WithEvents ToolTip4 As System.Windows.Forms.ToolTip

End Class
