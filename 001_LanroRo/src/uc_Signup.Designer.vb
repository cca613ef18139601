<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class uc_Signup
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
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.txtbname = New System.Windows.Forms.TextBox()
        Me.txtbpwd = New System.Windows.Forms.TextBox()
        Me.txtbconfirmpass = New System.Windows.Forms.TextBox()
        Me.cmb_usertype = New System.Windows.Forms.ComboBox()
        Me.btnsign = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.ErrorProvider2 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.ErrorProvider3 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.ErrorProvider4 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.ErrorProvider5 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.Panel1.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Calisto MT", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(27, 17)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(128, 22)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "User Sign Up"
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.txtbname)
        Me.Panel1.Controls.Add(Me.txtbpwd)
        Me.Panel1.Controls.Add(Me.txtbconfirmpass)
        Me.Panel1.Controls.Add(Me.cmb_usertype)
        Me.Panel1.Controls.Add(Me.btnsign)
        Me.Panel1.Controls.Add(Me.btnCancel)
        Me.Panel1.Location = New System.Drawing.Point(7, 28)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(275, 310)
        Me.Panel1.TabIndex = 2
        '
        'txtbname
        '
        Me.txtbname.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.txtbname.BackColor = System.Drawing.Color.White
        Me.txtbname.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtbname.Font = New System.Drawing.Font("Calisto MT", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtbname.ForeColor = System.Drawing.Color.Black
        Me.txtbname.Location = New System.Drawing.Point(42, 34)
        Me.txtbname.Name = "txtbname"
        Me.txtbname.Size = New System.Drawing.Size(200, 21)
        Me.txtbname.TabIndex = 3
        Me.txtbname.Text = "USERNAME"
        Me.txtbname.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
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
        Me.txtbpwd.TabIndex = 4
        Me.txtbpwd.Text = "PASSWORD"
        Me.txtbpwd.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtbconfirmpass
        '
        Me.txtbconfirmpass.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.txtbconfirmpass.BackColor = System.Drawing.Color.White
        Me.txtbconfirmpass.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtbconfirmpass.Font = New System.Drawing.Font("Calisto MT", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtbconfirmpass.ForeColor = System.Drawing.Color.Black
        Me.txtbconfirmpass.Location = New System.Drawing.Point(42, 106)
        Me.txtbconfirmpass.Name = "txtbconfirmpass"
        Me.txtbconfirmpass.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtbconfirmpass.Size = New System.Drawing.Size(200, 21)
        Me.txtbconfirmpass.TabIndex = 5
        Me.txtbconfirmpass.Text = "CONFIRM PASSWORD"
        Me.txtbconfirmpass.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmb_usertype
        '
        Me.cmb_usertype.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmb_usertype.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_usertype.Font = New System.Drawing.Font("Calisto MT", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb_usertype.ForeColor = System.Drawing.Color.Black
        Me.cmb_usertype.FormattingEnabled = True
        Me.cmb_usertype.Items.AddRange(New Object() {"       --SELECT USERTYPE--", "ADMIN", "STOCK MANAGER", "SALES EXECUTIVE"})
        Me.cmb_usertype.Location = New System.Drawing.Point(42, 142)
        Me.cmb_usertype.Name = "cmb_usertype"
        Me.cmb_usertype.Size = New System.Drawing.Size(200, 22)
        Me.cmb_usertype.TabIndex = 6
        '
        'btnsign
        '
        Me.btnsign.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.btnsign.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnsign.FlatAppearance.BorderColor = System.Drawing.Color.Coral
        Me.btnsign.FlatAppearance.BorderSize = 0
        Me.btnsign.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnsign.Font = New System.Drawing.Font("Sitka Text", 9.749999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnsign.ForeColor = System.Drawing.Color.White
        Me.btnsign.Location = New System.Drawing.Point(62, 195)
        Me.btnsign.Name = "btnsign"
        Me.btnsign.Size = New System.Drawing.Size(155, 30)
        Me.btnsign.TabIndex = 7
        Me.btnsign.Text = "SIGN UP"
        Me.btnsign.UseVisualStyleBackColor = False
        '
        'btnCancel
        '
        Me.btnCancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(73, Byte), Integer))
        Me.btnCancel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCancel.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnCancel.FlatAppearance.BorderSize = 0
        Me.btnCancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCancel.Font = New System.Drawing.Font("Sitka Text", 9.749999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.ForeColor = System.Drawing.Color.White
        Me.btnCancel.Location = New System.Drawing.Point(62, 235)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(155, 30)
        Me.btnCancel.TabIndex = 8
        Me.btnCancel.Text = "CANCEL"
        Me.btnCancel.UseVisualStyleBackColor = False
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
        'ErrorProvider4
        '
        Me.ErrorProvider4.ContainerControl = Me
        '
        'ErrorProvider5
        '
        Me.ErrorProvider5.ContainerControl = Me
        '
        'uc_Signup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "uc_Signup"
        Me.Size = New System.Drawing.Size(289, 344)
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents txtbname As System.Windows.Forms.TextBox
    Friend WithEvents txtbpwd As System.Windows.Forms.TextBox
    Friend WithEvents txtbconfirmpass As System.Windows.Forms.TextBox
    Friend WithEvents cmb_usertype As System.Windows.Forms.ComboBox
    Friend WithEvents btnsign As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents ErrorProvider2 As System.Windows.Forms.ErrorProvider
    Friend WithEvents ErrorProvider3 As System.Windows.Forms.ErrorProvider
    Friend WithEvents ErrorProvider4 As System.Windows.Forms.ErrorProvider
    Friend WithEvents ErrorProvider5 As System.Windows.Forms.ErrorProvider

End Class
