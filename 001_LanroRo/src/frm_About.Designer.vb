<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_About
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_About))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lblText = New System.Windows.Forms.Label()
        Me.lbl_ref = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.lbllic = New System.Windows.Forms.Label()
        Me.lblDaysLeft = New System.Windows.Forms.Label()
        Me.label12 = New System.Windows.Forms.Label()
        Me.btnActivate = New System.Windows.Forms.Button()
        Me.linkLabel3 = New System.Windows.Forms.LinkLabel()
        Me.linkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.label8 = New System.Windows.Forms.Label()
        Me.label7 = New System.Windows.Forms.Label()
        Me.label6 = New System.Windows.Forms.Label()
        Me.linkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.label5 = New System.Windows.Forms.Label()
        Me.lbl_version = New System.Windows.Forms.Label()
        Me.linkLabel4 = New System.Windows.Forms.LinkLabel()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ToolTip2 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.lblText)
        Me.Panel1.Controls.Add(Me.lbl_ref)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Controls.Add(Me.lbllic)
        Me.Panel1.Controls.Add(Me.lblDaysLeft)
        Me.Panel1.Controls.Add(Me.label12)
        Me.Panel1.Controls.Add(Me.btnActivate)
        Me.Panel1.Controls.Add(Me.linkLabel3)
        Me.Panel1.Controls.Add(Me.linkLabel2)
        Me.Panel1.Controls.Add(Me.label8)
        Me.Panel1.Controls.Add(Me.label7)
        Me.Panel1.Controls.Add(Me.label6)
        Me.Panel1.Controls.Add(Me.linkLabel1)
        Me.Panel1.Controls.Add(Me.label5)
        Me.Panel1.Controls.Add(Me.lbl_version)
        Me.Panel1.Controls.Add(Me.linkLabel4)
        Me.Panel1.Location = New System.Drawing.Point(1, 1)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(488, 333)
        Me.Panel1.TabIndex = 3
        '
        'lblText
        '
        Me.lblText.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblText.Location = New System.Drawing.Point(61, 233)
        Me.lblText.Name = "lblText"
        Me.lblText.Size = New System.Drawing.Size(357, 20)
        Me.lblText.TabIndex = 70
        Me.lblText.Text = "Product is activated till :"
        Me.lblText.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_ref
        '
        Me.lbl_ref.AutoSize = True
        Me.lbl_ref.Font = New System.Drawing.Font("Calisto MT", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_ref.Location = New System.Drawing.Point(139, 120)
        Me.lbl_ref.Name = "lbl_ref"
        Me.lbl_ref.Size = New System.Drawing.Size(48, 18)
        Me.lbl_ref.TabIndex = 69
        Me.lbl_ref.Text = "Demo"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Calisto MT", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(33, 120)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(106, 18)
        Me.Label2.TabIndex = 68
        Me.Label2.Text = "Referral Code:"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(113, 2)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(249, 50)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 67
        Me.PictureBox1.TabStop = False
        '
        'lbllic
        '
        Me.lbllic.AutoSize = True
        Me.lbllic.Font = New System.Drawing.Font("Calisto MT", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbllic.Location = New System.Drawing.Point(379, 99)
        Me.lbllic.Name = "lbllic"
        Me.lbllic.Size = New System.Drawing.Size(48, 18)
        Me.lbllic.TabIndex = 36
        Me.lbllic.Text = "Demo"
        '
        'lblDaysLeft
        '
        Me.lblDaysLeft.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDaysLeft.Location = New System.Drawing.Point(66, 255)
        Me.lblDaysLeft.Name = "lblDaysLeft"
        Me.lblDaysLeft.Size = New System.Drawing.Size(357, 20)
        Me.lblDaysLeft.TabIndex = 35
        Me.lblDaysLeft.Text = "Days Left :"
        Me.lblDaysLeft.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'label12
        '
        Me.label12.AutoSize = True
        Me.label12.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label12.Location = New System.Drawing.Point(103, 56)
        Me.label12.Name = "label12"
        Me.label12.Size = New System.Drawing.Size(276, 15)
        Me.label12.TabIndex = 33
        Me.label12.Text = "© 2015-2018 |BeltaRen Technologies Pvt. Ltd."
        '
        'btnActivate
        '
        Me.btnActivate.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.btnActivate.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnActivate.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnActivate.FlatAppearance.BorderSize = 0
        Me.btnActivate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnActivate.Font = New System.Drawing.Font("Calisto MT", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnActivate.ForeColor = System.Drawing.Color.White
        Me.btnActivate.Location = New System.Drawing.Point(120, 290)
        Me.btnActivate.Name = "btnActivate"
        Me.btnActivate.Size = New System.Drawing.Size(122, 33)
        Me.btnActivate.TabIndex = 30
        Me.btnActivate.Text = "OK"
        Me.ToolTip1.SetToolTip(Me.btnActivate, "Click To Close")
        Me.btnActivate.UseVisualStyleBackColor = False
        '
        'linkLabel3
        '
        Me.linkLabel3.AutoSize = True
        Me.linkLabel3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.linkLabel3.Font = New System.Drawing.Font("Calisto MT", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.linkLabel3.Location = New System.Drawing.Point(229, 205)
        Me.linkLabel3.Name = "linkLabel3"
        Me.linkLabel3.Size = New System.Drawing.Size(128, 14)
        Me.linkLabel3.TabIndex = 28
        Me.linkLabel3.TabStop = True
        Me.linkLabel3.Text = "support@vendor.example"
        '
        'linkLabel2
        '
        Me.linkLabel2.AutoSize = True
        Me.linkLabel2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.linkLabel2.Font = New System.Drawing.Font("Calisto MT", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.linkLabel2.Location = New System.Drawing.Point(229, 184)
        Me.linkLabel2.Name = "linkLabel2"
        Me.linkLabel2.Size = New System.Drawing.Size(114, 14)
        Me.linkLabel2.TabIndex = 27
        Me.linkLabel2.TabStop = True
        Me.linkLabel2.Text = "sales@vendor.example"
        '
        'label8
        '
        Me.label8.AutoSize = True
        Me.label8.Font = New System.Drawing.Font("Calisto MT", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label8.Location = New System.Drawing.Point(110, 205)
        Me.label8.Name = "label8"
        Me.label8.Size = New System.Drawing.Size(111, 18)
        Me.label8.TabIndex = 26
        Me.label8.Text = "Support Email :"
        '
        'label7
        '
        Me.label7.AutoSize = True
        Me.label7.Font = New System.Drawing.Font("Calisto MT", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label7.Location = New System.Drawing.Point(124, 184)
        Me.label7.Name = "label7"
        Me.label7.Size = New System.Drawing.Size(92, 18)
        Me.label7.TabIndex = 25
        Me.label7.Text = "Sales Email :"
        '
        'label6
        '
        Me.label6.AutoSize = True
        Me.label6.Font = New System.Drawing.Font("Calisto MT", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label6.Location = New System.Drawing.Point(150, 164)
        Me.label6.Name = "label6"
        Me.label6.Size = New System.Drawing.Size(70, 18)
        Me.label6.TabIndex = 24
        Me.label6.Text = "Website :"
        '
        'linkLabel1
        '
        Me.linkLabel1.AutoSize = True
        Me.linkLabel1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.linkLabel1.Font = New System.Drawing.Font("Calisto MT", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.linkLabel1.Location = New System.Drawing.Point(229, 164)
        Me.linkLabel1.Name = "linkLabel1"
        Me.linkLabel1.Size = New System.Drawing.Size(108, 14)
        Me.linkLabel1.TabIndex = 23
        Me.linkLabel1.TabStop = True
        Me.linkLabel1.Text = "www.vendor.example"
        '
        'label5
        '
        Me.label5.AutoSize = True
        Me.label5.Font = New System.Drawing.Font("Calisto MT", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label5.Location = New System.Drawing.Point(306, 99)
        Me.label5.Name = "label5"
        Me.label5.Size = New System.Drawing.Size(70, 18)
        Me.label5.TabIndex = 22
        Me.label5.Text = "License : "
        '
        'lbl_version
        '
        Me.lbl_version.AutoSize = True
        Me.lbl_version.Font = New System.Drawing.Font("Calisto MT", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_version.Location = New System.Drawing.Point(33, 96)
        Me.lbl_version.Name = "lbl_version"
        Me.lbl_version.Size = New System.Drawing.Size(106, 18)
        Me.lbl_version.TabIndex = 21
        Me.lbl_version.Text = "Version : 1.0.0"
        '
        'linkLabel4
        '
        Me.linkLabel4.AutoSize = True
        Me.linkLabel4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.linkLabel4.Font = New System.Drawing.Font("Calisto MT", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.linkLabel4.Location = New System.Drawing.Point(319, 122)
        Me.linkLabel4.Name = "linkLabel4"
        Me.linkLabel4.Size = New System.Drawing.Size(90, 14)
        Me.linkLabel4.TabIndex = 34
        Me.linkLabel4.TabStop = True
        Me.linkLabel4.Text = "(change license)"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(73, Byte), Integer))
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Calisto MT", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(255, 290)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(122, 33)
        Me.Button1.TabIndex = 71
        Me.Button1.Text = "Upgrade Validity"
        Me.ToolTip1.SetToolTip(Me.Button1, "Click To Close")
        Me.Button1.UseVisualStyleBackColor = False
        '
        'frm_About
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(490, 334)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frm_About"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Beltaren EasySell"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Private WithEvents lbllic As Windows.Forms.Label
    Private WithEvents lblDaysLeft As Windows.Forms.Label
    Private WithEvents label12 As Windows.Forms.Label
    Friend WithEvents btnActivate As Windows.Forms.Button
    Private WithEvents linkLabel3 As Windows.Forms.LinkLabel
    Private WithEvents linkLabel2 As Windows.Forms.LinkLabel
    Private WithEvents label8 As Windows.Forms.Label
    Private WithEvents label7 As Windows.Forms.Label
    Private WithEvents label6 As Windows.Forms.Label
    Private WithEvents linkLabel1 As Windows.Forms.LinkLabel
    Private WithEvents label5 As Windows.Forms.Label
    Private WithEvents lbl_version As Windows.Forms.Label
    Private WithEvents linkLabel4 As Windows.Forms.LinkLabel
    Friend WithEvents PictureBox1 As Windows.Forms.PictureBox
    Private WithEvents lbl_ref As Windows.Forms.Label
    Private WithEvents Label2 As Windows.Forms.Label
    Private WithEvents lblText As Windows.Forms.Label
    Friend WithEvents ToolTip2 As Windows.Forms.ToolTip
    Friend WithEvents ToolTip1 As Windows.Forms.ToolTip
    Friend WithEvents Button1 As Windows.Forms.Button
End Class
