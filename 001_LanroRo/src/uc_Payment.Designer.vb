<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class uc_Payment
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblinvoice_no = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblinvoice_date = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lblNameselect = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lblReceiptno = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lblReciptdate = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.lblPayable = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.lblpaid = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.lblcredit = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.cmbpaymode = New System.Windows.Forms.ComboBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtbPayment = New System.Windows.Forms.TextBox()
        Me.Uc_payment_type1 = New LanroRo.uc_payment_type()
        Me.btnpay = New System.Windows.Forms.Button()
        Me.btncancel = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Calisto MT", 13.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(30, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(85, 21)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Payment"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(40, 60)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(72, 17)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Invoice No."
        '
        'lblinvoice_no
        '
        Me.lblinvoice_no.BackColor = System.Drawing.Color.Transparent
        Me.lblinvoice_no.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblinvoice_no.ForeColor = System.Drawing.Color.Black
        Me.lblinvoice_no.Location = New System.Drawing.Point(190, 60)
        Me.lblinvoice_no.Name = "lblinvoice_no"
        Me.lblinvoice_no.Size = New System.Drawing.Size(180, 17)
        Me.lblinvoice_no.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(40, 95)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(80, 17)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Invoice Date"
        '
        'lblinvoice_date
        '
        Me.lblinvoice_date.BackColor = System.Drawing.Color.Transparent
        Me.lblinvoice_date.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblinvoice_date.ForeColor = System.Drawing.Color.Black
        Me.lblinvoice_date.Location = New System.Drawing.Point(190, 95)
        Me.lblinvoice_date.Name = "lblinvoice_date"
        Me.lblinvoice_date.Size = New System.Drawing.Size(180, 17)
        Me.lblinvoice_date.TabIndex = 5
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(40, 130)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(41, 17)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Name"
        '
        'lblNameselect
        '
        Me.lblNameselect.BackColor = System.Drawing.Color.Transparent
        Me.lblNameselect.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNameselect.ForeColor = System.Drawing.Color.Black
        Me.lblNameselect.Location = New System.Drawing.Point(190, 130)
        Me.lblNameselect.Name = "lblNameselect"
        Me.lblNameselect.Size = New System.Drawing.Size(300, 17)
        Me.lblNameselect.TabIndex = 7
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(400, 60)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(75, 17)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Receipt No."
        '
        'lblReceiptno
        '
        Me.lblReceiptno.BackColor = System.Drawing.Color.Transparent
        Me.lblReceiptno.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReceiptno.ForeColor = System.Drawing.Color.Black
        Me.lblReceiptno.Location = New System.Drawing.Point(550, 60)
        Me.lblReceiptno.Name = "lblReceiptno"
        Me.lblReceiptno.Size = New System.Drawing.Size(180, 17)
        Me.lblReceiptno.TabIndex = 9
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(400, 95)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(83, 17)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "Receipt Date"
        '
        'lblReciptdate
        '
        Me.lblReciptdate.BackColor = System.Drawing.Color.Transparent
        Me.lblReciptdate.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReciptdate.ForeColor = System.Drawing.Color.Black
        Me.lblReciptdate.Location = New System.Drawing.Point(550, 95)
        Me.lblReciptdate.Name = "lblReciptdate"
        Me.lblReciptdate.Size = New System.Drawing.Size(180, 17)
        Me.lblReciptdate.TabIndex = 11
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(40, 175)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(102, 17)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "Payable Amount"
        '
        'lblPayable
        '
        Me.lblPayable.BackColor = System.Drawing.Color.Transparent
        Me.lblPayable.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPayable.ForeColor = System.Drawing.Color.Black
        Me.lblPayable.Location = New System.Drawing.Point(190, 175)
        Me.lblPayable.Name = "lblPayable"
        Me.lblPayable.Size = New System.Drawing.Size(180, 17)
        Me.lblPayable.TabIndex = 13
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(40, 210)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(79, 17)
        Me.Label8.TabIndex = 14
        Me.Label8.Text = "Paid Amount"
        '
        'lblpaid
        '
        Me.lblpaid.BackColor = System.Drawing.Color.Transparent
        Me.lblpaid.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblpaid.ForeColor = System.Drawing.Color.Black
        Me.lblpaid.Location = New System.Drawing.Point(190, 210)
        Me.lblpaid.Name = "lblpaid"
        Me.lblpaid.Size = New System.Drawing.Size(180, 17)
        Me.lblpaid.TabIndex = 15
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(40, 245)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(90, 17)
        Me.Label9.TabIndex = 16
        Me.Label9.Text = "Credit Amount"
        '
        'lblcredit
        '
        Me.lblcredit.BackColor = System.Drawing.Color.Transparent
        Me.lblcredit.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcredit.ForeColor = System.Drawing.Color.Black
        Me.lblcredit.Location = New System.Drawing.Point(190, 245)
        Me.lblcredit.Name = "lblcredit"
        Me.lblcredit.Size = New System.Drawing.Size(180, 17)
        Me.lblcredit.TabIndex = 17
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(400, 175)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(62, 17)
        Me.Label10.TabIndex = 18
        Me.Label10.Text = "Pay Mode"
        '
        'cmbpaymode
        '
        Me.cmbpaymode.BackColor = System.Drawing.Color.White
        Me.cmbpaymode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbpaymode.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbpaymode.ForeColor = System.Drawing.Color.Black
        Me.cmbpaymode.FormattingEnabled = True
        Me.cmbpaymode.Location = New System.Drawing.Point(550, 172)
        Me.cmbpaymode.Name = "cmbpaymode"
        Me.cmbpaymode.Size = New System.Drawing.Size(150, 23)
        Me.cmbpaymode.TabIndex = 19
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(400, 210)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(52, 17)
        Me.Label11.TabIndex = 20
        Me.Label11.Text = "Amount"
        '
        'txtbPayment
        '
        Me.txtbPayment.BackColor = System.Drawing.Color.White
        Me.txtbPayment.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtbPayment.ForeColor = System.Drawing.Color.Black
        Me.txtbPayment.Location = New System.Drawing.Point(550, 207)
        Me.txtbPayment.Name = "txtbPayment"
        Me.txtbPayment.Size = New System.Drawing.Size(150, 23)
        Me.txtbPayment.TabIndex = 21
        '
        'Uc_payment_type1
        '
        Me.Uc_payment_type1.BackColor = System.Drawing.Color.FloralWhite
        Me.Uc_payment_type1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Uc_payment_type1.Location = New System.Drawing.Point(400, 240)
        Me.Uc_payment_type1.Name = "Uc_payment_type1"
        Me.Uc_payment_type1.Size = New System.Drawing.Size(320, 130)
        Me.Uc_payment_type1.TabIndex = 22
        '
        'btnpay
        '
        Me.btnpay.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.btnpay.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnpay.FlatAppearance.BorderColor = System.Drawing.Color.Coral
        Me.btnpay.FlatAppearance.BorderSize = 0
        Me.btnpay.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnpay.Font = New System.Drawing.Font("Sitka Text", 9.749999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnpay.ForeColor = System.Drawing.Color.White
        Me.btnpay.Location = New System.Drawing.Point(540, 378)
        Me.btnpay.Name = "btnpay"
        Me.btnpay.Size = New System.Drawing.Size(100, 30)
        Me.btnpay.TabIndex = 23
        Me.btnpay.Text = "PAY"
        Me.btnpay.UseVisualStyleBackColor = False
        '
        'btncancel
        '
        Me.btncancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(73, Byte), Integer))
        Me.btncancel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btncancel.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btncancel.FlatAppearance.BorderSize = 0
        Me.btncancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btncancel.Font = New System.Drawing.Font("Sitka Text", 9.749999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btncancel.ForeColor = System.Drawing.Color.White
        Me.btncancel.Location = New System.Drawing.Point(646, 378)
        Me.btncancel.Name = "btncancel"
        Me.btncancel.Size = New System.Drawing.Size(100, 30)
        Me.btncancel.TabIndex = 24
        Me.btncancel.Text = "CANCEL"
        Me.btncancel.UseVisualStyleBackColor = False
        '
        'uc_Payment
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lblinvoice_no)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lblinvoice_date)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.lblNameselect)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.lblReceiptno)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.lblReciptdate)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.lblPayable)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.lblpaid)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.lblcredit)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.cmbpaymode)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.txtbPayment)
        Me.Controls.Add(Me.Uc_payment_type1)
        Me.Controls.Add(Me.btnpay)
        Me.Controls.Add(Me.btncancel)
        Me.Name = "uc_Payment"
        Me.Size = New System.Drawing.Size(759, 417)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblinvoice_no As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblinvoice_date As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lblNameselect As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lblReceiptno As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents lblReciptdate As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents lblPayable As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents lblpaid As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents lblcredit As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents cmbpaymode As System.Windows.Forms.ComboBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtbPayment As System.Windows.Forms.TextBox
    Friend WithEvents Uc_payment_type1 As LanroRo.uc_payment_type
    Friend WithEvents btnpay As System.Windows.Forms.Button
    Friend WithEvents btncancel As System.Windows.Forms.Button

End Class
