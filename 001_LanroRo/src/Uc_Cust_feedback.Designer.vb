<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Uc_Cust_feedback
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Uc_Cust_feedback))
        Me.txtbEmail = New System.Windows.Forms.TextBox()
        Me.txtbCname = New System.Windows.Forms.TextBox()
        Me.txtbPhone = New System.Windows.Forms.TextBox()
        Me.lbl_itemcode = New System.Windows.Forms.Label()
        Me.lblHSN_CODE = New System.Windows.Forms.Label()
        Me.lblitemname = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.rtxtbFeedback = New System.Windows.Forms.RichTextBox()
        Me.cmbPname = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnview = New System.Windows.Forms.Button()
        Me.lblemail = New System.Windows.Forms.Label()
        Me.btn_submit = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtbEmail
        '
        Me.txtbEmail.BackColor = System.Drawing.Color.White
        Me.txtbEmail.Font = New System.Drawing.Font("Calisto MT", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtbEmail.Location = New System.Drawing.Point(228, 59)
        Me.txtbEmail.Name = "txtbEmail"
        Me.txtbEmail.Size = New System.Drawing.Size(278, 25)
        Me.txtbEmail.TabIndex = 68
        '
        'txtbCname
        '
        Me.txtbCname.BackColor = System.Drawing.Color.White
        Me.txtbCname.Font = New System.Drawing.Font("Calisto MT", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtbCname.Location = New System.Drawing.Point(228, 22)
        Me.txtbCname.Name = "txtbCname"
        Me.txtbCname.Size = New System.Drawing.Size(278, 25)
        Me.txtbCname.TabIndex = 66
        '
        'txtbPhone
        '
        Me.txtbPhone.BackColor = System.Drawing.Color.White
        Me.txtbPhone.Font = New System.Drawing.Font("Calisto MT", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtbPhone.Location = New System.Drawing.Point(228, 107)
        Me.txtbPhone.MaxLength = 11
        Me.txtbPhone.Name = "txtbPhone"
        Me.txtbPhone.Size = New System.Drawing.Size(278, 25)
        Me.txtbPhone.TabIndex = 67
        '
        'lbl_itemcode
        '
        Me.lbl_itemcode.AutoSize = True
        Me.lbl_itemcode.BackColor = System.Drawing.Color.Transparent
        Me.lbl_itemcode.Font = New System.Drawing.Font("Calisto MT", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_itemcode.ForeColor = System.Drawing.Color.FromArgb(CType(CType(86, Byte), Integer), CType(CType(86, Byte), Integer), CType(CType(86, Byte), Integer))
        Me.lbl_itemcode.Location = New System.Drawing.Point(28, 24)
        Me.lbl_itemcode.Name = "lbl_itemcode"
        Me.lbl_itemcode.Size = New System.Drawing.Size(127, 20)
        Me.lbl_itemcode.TabIndex = 69
        Me.lbl_itemcode.Text = "Customer Name"
        '
        'lblHSN_CODE
        '
        Me.lblHSN_CODE.AutoSize = True
        Me.lblHSN_CODE.BackColor = System.Drawing.Color.Transparent
        Me.lblHSN_CODE.Font = New System.Drawing.Font("Calisto MT", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHSN_CODE.ForeColor = System.Drawing.Color.FromArgb(CType(CType(86, Byte), Integer), CType(CType(86, Byte), Integer), CType(CType(86, Byte), Integer))
        Me.lblHSN_CODE.Location = New System.Drawing.Point(28, 109)
        Me.lblHSN_CODE.Name = "lblHSN_CODE"
        Me.lblHSN_CODE.Size = New System.Drawing.Size(65, 20)
        Me.lblHSN_CODE.TabIndex = 71
        Me.lblHSN_CODE.Text = "Contact"
        '
        'lblitemname
        '
        Me.lblitemname.AutoSize = True
        Me.lblitemname.BackColor = System.Drawing.Color.Transparent
        Me.lblitemname.Font = New System.Drawing.Font("Calisto MT", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblitemname.ForeColor = System.Drawing.Color.FromArgb(CType(CType(86, Byte), Integer), CType(CType(86, Byte), Integer), CType(CType(86, Byte), Integer))
        Me.lblitemname.Location = New System.Drawing.Point(28, 61)
        Me.lblitemname.Name = "lblitemname"
        Me.lblitemname.Size = New System.Drawing.Size(49, 20)
        Me.lblitemname.TabIndex = 70
        Me.lblitemname.Text = "Email"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.rtxtbFeedback)
        Me.Panel1.Controls.Add(Me.cmbPname)
        Me.Panel1.Controls.Add(Me.txtbEmail)
        Me.Panel1.Controls.Add(Me.txtbCname)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.txtbPhone)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.lbl_itemcode)
        Me.Panel1.Controls.Add(Me.lblHSN_CODE)
        Me.Panel1.Controls.Add(Me.lblitemname)
        Me.Panel1.Location = New System.Drawing.Point(68, 47)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(563, 311)
        Me.Panel1.TabIndex = 80
        '
        'rtxtbFeedback
        '
        Me.rtxtbFeedback.Font = New System.Drawing.Font("Calisto MT", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtxtbFeedback.Location = New System.Drawing.Point(228, 188)
        Me.rtxtbFeedback.Name = "rtxtbFeedback"
        Me.rtxtbFeedback.Size = New System.Drawing.Size(278, 96)
        Me.rtxtbFeedback.TabIndex = 75
        Me.rtxtbFeedback.Text = ""
        '
        'cmbPname
        '
        Me.cmbPname.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.cmbPname.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPname.Font = New System.Drawing.Font("Calisto MT", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbPname.FormattingEnabled = True
        Me.cmbPname.Items.AddRange(New Object() {"--select--", "5", "12", "18"})
        Me.cmbPname.Location = New System.Drawing.Point(228, 144)
        Me.cmbPname.Name = "cmbPname"
        Me.cmbPname.Size = New System.Drawing.Size(278, 25)
        Me.cmbPname.TabIndex = 74
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Calisto MT", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(86, Byte), Integer), CType(CType(86, Byte), Integer), CType(CType(86, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(28, 192)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(77, 20)
        Me.Label2.TabIndex = 73
        Me.Label2.Text = "Feedback"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Calisto MT", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(86, Byte), Integer), CType(CType(86, Byte), Integer), CType(CType(86, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(28, 146)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(112, 20)
        Me.Label1.TabIndex = 72
        Me.Label1.Text = "Product Name"
        '
        'btnview
        '
        Me.btnview.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(73, Byte), Integer))
        Me.btnview.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnview.FlatAppearance.BorderColor = System.Drawing.Color.Coral
        Me.btnview.FlatAppearance.BorderSize = 0
        Me.btnview.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnview.Font = New System.Drawing.Font("Roboto", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnview.ForeColor = System.Drawing.Color.White
        Me.btnview.Image = My.Resources.Resources.view21
        Me.btnview.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnview.Location = New System.Drawing.Point(547, 364)
        Me.btnview.Name = "btnview"
        Me.btnview.Size = New System.Drawing.Size(84, 32)
        Me.btnview.TabIndex = 84
        Me.btnview.Text = "VIEW"
        Me.btnview.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnview.UseVisualStyleBackColor = False
        '
        'lblemail
        '
        Me.lblemail.AutoSize = True
        Me.lblemail.BackColor = System.Drawing.Color.Transparent
        Me.lblemail.Font = New System.Drawing.Font("Calisto MT", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblemail.ForeColor = System.Drawing.Color.FromArgb(CType(CType(86, Byte), Integer), CType(CType(86, Byte), Integer), CType(CType(86, Byte), Integer))
        Me.lblemail.Location = New System.Drawing.Point(294, 134)
        Me.lblemail.Name = "lblemail"
        Me.lblemail.Size = New System.Drawing.Size(117, 15)
        Me.lblemail.TabIndex = 83
        Me.lblemail.Text = "e.g. abc@gmail.com"
        '
        'btn_submit
        '
        Me.btn_submit.BackColor = System.Drawing.Color.FromArgb(CType(CType(120, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.btn_submit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_submit.FlatAppearance.BorderColor = System.Drawing.Color.Coral
        Me.btn_submit.FlatAppearance.BorderSize = 0
        Me.btn_submit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_submit.Font = New System.Drawing.Font("Roboto", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_submit.ForeColor = System.Drawing.Color.White
        Me.btn_submit.Image = CType(resources.GetObject("btn_submit.Image"), System.Drawing.Image)
        Me.btn_submit.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_submit.Location = New System.Drawing.Point(437, 364)
        Me.btn_submit.Name = "btn_submit"
        Me.btn_submit.Size = New System.Drawing.Size(100, 32)
        Me.btn_submit.TabIndex = 82
        Me.btn_submit.Text = "SUBMIT"
        Me.btn_submit.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btn_submit.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Calisto MT", 15.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(86, Byte), Integer), CType(CType(86, Byte), Integer), CType(CType(86, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(64, 17)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(187, 24)
        Me.Label3.TabIndex = 81
        Me.Label3.Text = "Customer Feedback"
        '
        'Uc_Cust_feedback
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Controls.Add(Me.btnview)
        Me.Controls.Add(Me.lblemail)
        Me.Controls.Add(Me.btn_submit)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "Uc_Cust_feedback"
        Me.Size = New System.Drawing.Size(692, 411)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents txtbEmail As System.Windows.Forms.TextBox
    Friend WithEvents txtbCname As System.Windows.Forms.TextBox
    Friend WithEvents txtbPhone As System.Windows.Forms.TextBox
    Friend WithEvents lbl_itemcode As System.Windows.Forms.Label
    Friend WithEvents lblHSN_CODE As System.Windows.Forms.Label
    Friend WithEvents lblitemname As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents rtxtbFeedback As System.Windows.Forms.RichTextBox
    Friend WithEvents cmbPname As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnview As System.Windows.Forms.Button
    Friend WithEvents lblemail As System.Windows.Forms.Label
    Friend WithEvents btn_submit As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label

End Class
