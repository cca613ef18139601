<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class uc_account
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(uc_account))
        Me.lblCompany = New System.Windows.Forms.Label()
        Me.lblCustomer = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.btn_gen_led = New System.Windows.Forms.Button()
        Me.btn_trial = New System.Windows.Forms.Button()
        Me.btn_credeb = New System.Windows.Forms.Button()
        Me.btn_sup_rep = New System.Windows.Forms.Button()
        Me.btn_gen_daybook = New System.Windows.Forms.Button()
        Me.btn_vendor_led = New System.Windows.Forms.Button()
        Me.btn_pur_daybook = New System.Windows.Forms.Button()
        Me.btn_DatewiseProfit = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.btn_datewiseSalesDetail = New System.Windows.Forms.Button()
        Me.btn_datewiseSalesShort = New System.Windows.Forms.Button()
        Me.btn_party_payment = New System.Windows.Forms.Button()
        Me.btn_datewise_col = New System.Windows.Forms.Button()
        Me.btn_cust_rep = New System.Windows.Forms.Button()
        Me.btn_party_ledger = New System.Windows.Forms.Button()
        Me.btn_market = New System.Windows.Forms.Button()
        Me.btn_overall = New System.Windows.Forms.Button()
        Me.btn_credit_note = New System.Windows.Forms.Button()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblCompany
        '
        Me.lblCompany.AutoSize = True
        Me.lblCompany.BackColor = System.Drawing.Color.Transparent
        Me.lblCompany.Font = New System.Drawing.Font("Calisto MT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCompany.Location = New System.Drawing.Point(771, 72)
        Me.lblCompany.Name = "lblCompany"
        Me.lblCompany.Size = New System.Drawing.Size(102, 24)
        Me.lblCompany.TabIndex = 16
        Me.lblCompany.Text = "Company"
        '
        'lblCustomer
        '
        Me.lblCustomer.AutoSize = True
        Me.lblCustomer.BackColor = System.Drawing.Color.Transparent
        Me.lblCustomer.Font = New System.Drawing.Font("Calisto MT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCustomer.ForeColor = System.Drawing.Color.Black
        Me.lblCustomer.Location = New System.Drawing.Point(313, 72)
        Me.lblCustomer.Name = "lblCustomer"
        Me.lblCustomer.Size = New System.Drawing.Size(103, 24)
        Me.lblCustomer.TabIndex = 15
        Me.lblCustomer.Text = "Customer"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Panel3)
        Me.Panel2.Location = New System.Drawing.Point(751, 85)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(310, 436)
        Me.Panel2.TabIndex = 18
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.btn_gen_led)
        Me.Panel3.Controls.Add(Me.btn_trial)
        Me.Panel3.Controls.Add(Me.btn_credeb)
        Me.Panel3.Controls.Add(Me.btn_sup_rep)
        Me.Panel3.Controls.Add(Me.btn_gen_daybook)
        Me.Panel3.Controls.Add(Me.btn_vendor_led)
        Me.Panel3.Controls.Add(Me.btn_pur_daybook)
        Me.Panel3.Controls.Add(Me.btn_DatewiseProfit)
        Me.Panel3.Location = New System.Drawing.Point(21, 19)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(267, 394)
        Me.Panel3.TabIndex = 195
        '
        'btn_gen_led
        '
        Me.btn_gen_led.BackColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(110, Byte), Integer))
        Me.btn_gen_led.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_gen_led.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_gen_led.FlatAppearance.BorderSize = 0
        Me.btn_gen_led.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_gen_led.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_gen_led.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btn_gen_led.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_gen_led.Location = New System.Drawing.Point(10, 304)
        Me.btn_gen_led.Name = "btn_gen_led"
        Me.btn_gen_led.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btn_gen_led.Size = New System.Drawing.Size(245, 36)
        Me.btn_gen_led.TabIndex = 19
        Me.btn_gen_led.Text = "General  Ledger"
        Me.btn_gen_led.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_gen_led.UseVisualStyleBackColor = False
        '
        'btn_trial
        '
        Me.btn_trial.BackColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(110, Byte), Integer))
        Me.btn_trial.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_trial.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_trial.FlatAppearance.BorderSize = 0
        Me.btn_trial.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_trial.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_trial.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btn_trial.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_trial.Location = New System.Drawing.Point(10, 262)
        Me.btn_trial.Name = "btn_trial"
        Me.btn_trial.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btn_trial.Size = New System.Drawing.Size(245, 36)
        Me.btn_trial.TabIndex = 18
        Me.btn_trial.Text = "Trial  Balance"
        Me.btn_trial.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_trial.UseVisualStyleBackColor = False
        '
        'btn_credeb
        '
        Me.btn_credeb.BackColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(110, Byte), Integer))
        Me.btn_credeb.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_credeb.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_credeb.FlatAppearance.BorderSize = 0
        Me.btn_credeb.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_credeb.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_credeb.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btn_credeb.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_credeb.Location = New System.Drawing.Point(10, 220)
        Me.btn_credeb.Name = "btn_credeb"
        Me.btn_credeb.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btn_credeb.Size = New System.Drawing.Size(245, 36)
        Me.btn_credeb.TabIndex = 17
        Me.btn_credeb.Text = "Creditor && Debitor Report"
        Me.btn_credeb.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_credeb.UseVisualStyleBackColor = False
        '
        'btn_sup_rep
        '
        Me.btn_sup_rep.BackColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(110, Byte), Integer))
        Me.btn_sup_rep.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_sup_rep.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_sup_rep.FlatAppearance.BorderSize = 0
        Me.btn_sup_rep.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_sup_rep.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_sup_rep.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btn_sup_rep.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_sup_rep.Location = New System.Drawing.Point(10, 11)
        Me.btn_sup_rep.Name = "btn_sup_rep"
        Me.btn_sup_rep.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btn_sup_rep.Size = New System.Drawing.Size(245, 36)
        Me.btn_sup_rep.TabIndex = 12
        Me.btn_sup_rep.Text = "Supplierwise Stock Report"
        Me.btn_sup_rep.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_sup_rep.UseVisualStyleBackColor = False
        '
        'btn_gen_daybook
        '
        Me.btn_gen_daybook.BackColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(110, Byte), Integer))
        Me.btn_gen_daybook.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_gen_daybook.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_gen_daybook.FlatAppearance.BorderSize = 0
        Me.btn_gen_daybook.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_gen_daybook.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_gen_daybook.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btn_gen_daybook.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_gen_daybook.Location = New System.Drawing.Point(10, 53)
        Me.btn_gen_daybook.Name = "btn_gen_daybook"
        Me.btn_gen_daybook.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btn_gen_daybook.Size = New System.Drawing.Size(245, 36)
        Me.btn_gen_daybook.TabIndex = 13
        Me.btn_gen_daybook.Text = "General Daybook"
        Me.btn_gen_daybook.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_gen_daybook.UseVisualStyleBackColor = False
        '
        'btn_vendor_led
        '
        Me.btn_vendor_led.BackColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(110, Byte), Integer))
        Me.btn_vendor_led.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_vendor_led.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_vendor_led.FlatAppearance.BorderSize = 0
        Me.btn_vendor_led.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_vendor_led.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_vendor_led.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btn_vendor_led.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_vendor_led.Location = New System.Drawing.Point(10, 95)
        Me.btn_vendor_led.Name = "btn_vendor_led"
        Me.btn_vendor_led.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btn_vendor_led.Size = New System.Drawing.Size(245, 36)
        Me.btn_vendor_led.TabIndex = 14
        Me.btn_vendor_led.Text = "Supplier Ledger"
        Me.btn_vendor_led.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_vendor_led.UseVisualStyleBackColor = False
        '
        'btn_pur_daybook
        '
        Me.btn_pur_daybook.BackColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(110, Byte), Integer))
        Me.btn_pur_daybook.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_pur_daybook.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_pur_daybook.FlatAppearance.BorderSize = 0
        Me.btn_pur_daybook.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_pur_daybook.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_pur_daybook.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btn_pur_daybook.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_pur_daybook.Location = New System.Drawing.Point(10, 137)
        Me.btn_pur_daybook.Name = "btn_pur_daybook"
        Me.btn_pur_daybook.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btn_pur_daybook.Size = New System.Drawing.Size(245, 36)
        Me.btn_pur_daybook.TabIndex = 15
        Me.btn_pur_daybook.Text = "Purchase Daybook"
        Me.btn_pur_daybook.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_pur_daybook.UseVisualStyleBackColor = False
        '
        'btn_DatewiseProfit
        '
        Me.btn_DatewiseProfit.BackColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(110, Byte), Integer))
        Me.btn_DatewiseProfit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_DatewiseProfit.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_DatewiseProfit.FlatAppearance.BorderSize = 0
        Me.btn_DatewiseProfit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_DatewiseProfit.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_DatewiseProfit.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btn_DatewiseProfit.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_DatewiseProfit.Location = New System.Drawing.Point(10, 179)
        Me.btn_DatewiseProfit.Name = "btn_DatewiseProfit"
        Me.btn_DatewiseProfit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btn_DatewiseProfit.Size = New System.Drawing.Size(245, 36)
        Me.btn_DatewiseProfit.TabIndex = 16
        Me.btn_DatewiseProfit.Text = "Datewise Profit Report"
        Me.btn_DatewiseProfit.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_DatewiseProfit.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Panel6)
        Me.Panel1.Location = New System.Drawing.Point(291, 84)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(310, 436)
        Me.Panel1.TabIndex = 1
        '
        'Panel6
        '
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6.Controls.Add(Me.btn_datewiseSalesDetail)
        Me.Panel6.Controls.Add(Me.btn_datewiseSalesShort)
        Me.Panel6.Controls.Add(Me.btn_party_payment)
        Me.Panel6.Controls.Add(Me.btn_datewise_col)
        Me.Panel6.Controls.Add(Me.btn_cust_rep)
        Me.Panel6.Controls.Add(Me.btn_party_ledger)
        Me.Panel6.Controls.Add(Me.btn_market)
        Me.Panel6.Controls.Add(Me.btn_overall)
        Me.Panel6.Controls.Add(Me.btn_credit_note)
        Me.Panel6.Location = New System.Drawing.Point(21, 20)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(267, 394)
        Me.Panel6.TabIndex = 2
        '
        'btn_datewiseSalesDetail
        '
        Me.btn_datewiseSalesDetail.BackColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(110, Byte), Integer))
        Me.btn_datewiseSalesDetail.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_datewiseSalesDetail.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_datewiseSalesDetail.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_datewiseSalesDetail.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_datewiseSalesDetail.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btn_datewiseSalesDetail.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_datewiseSalesDetail.Location = New System.Drawing.Point(10, 346)
        Me.btn_datewiseSalesDetail.Name = "btn_datewiseSalesDetail"
        Me.btn_datewiseSalesDetail.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btn_datewiseSalesDetail.Size = New System.Drawing.Size(245, 36)
        Me.btn_datewiseSalesDetail.TabIndex = 11
        Me.btn_datewiseSalesDetail.Text = "Sales  Report  in  Short"
        Me.btn_datewiseSalesDetail.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_datewiseSalesDetail.UseVisualStyleBackColor = False
        '
        'btn_datewiseSalesShort
        '
        Me.btn_datewiseSalesShort.BackColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(110, Byte), Integer))
        Me.btn_datewiseSalesShort.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_datewiseSalesShort.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_datewiseSalesShort.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_datewiseSalesShort.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_datewiseSalesShort.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btn_datewiseSalesShort.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_datewiseSalesShort.Location = New System.Drawing.Point(10, 304)
        Me.btn_datewiseSalesShort.Name = "btn_datewiseSalesShort"
        Me.btn_datewiseSalesShort.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btn_datewiseSalesShort.Size = New System.Drawing.Size(245, 36)
        Me.btn_datewiseSalesShort.TabIndex = 10
        Me.btn_datewiseSalesShort.Text = "Sales  Report  in  Detail"
        Me.btn_datewiseSalesShort.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_datewiseSalesShort.UseVisualStyleBackColor = False
        '
        'btn_party_payment
        '
        Me.btn_party_payment.BackColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(110, Byte), Integer))
        Me.btn_party_payment.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_party_payment.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_party_payment.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_party_payment.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_party_payment.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btn_party_payment.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_party_payment.Location = New System.Drawing.Point(10, 262)
        Me.btn_party_payment.Name = "btn_party_payment"
        Me.btn_party_payment.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btn_party_payment.Size = New System.Drawing.Size(245, 36)
        Me.btn_party_payment.TabIndex = 9
        Me.btn_party_payment.Text = "Datewise  Party  Payment  Report"
        Me.btn_party_payment.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_party_payment.UseVisualStyleBackColor = False
        '
        'btn_datewise_col
        '
        Me.btn_datewise_col.BackColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(110, Byte), Integer))
        Me.btn_datewise_col.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_datewise_col.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_datewise_col.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_datewise_col.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_datewise_col.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btn_datewise_col.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_datewise_col.Location = New System.Drawing.Point(10, 220)
        Me.btn_datewise_col.Name = "btn_datewise_col"
        Me.btn_datewise_col.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btn_datewise_col.Size = New System.Drawing.Size(245, 36)
        Me.btn_datewise_col.TabIndex = 8
        Me.btn_datewise_col.Text = "Datewise  Sales  Report"
        Me.btn_datewise_col.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_datewise_col.UseVisualStyleBackColor = False
        '
        'btn_cust_rep
        '
        Me.btn_cust_rep.BackColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(110, Byte), Integer))
        Me.btn_cust_rep.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_cust_rep.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_cust_rep.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_cust_rep.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_cust_rep.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btn_cust_rep.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_cust_rep.Location = New System.Drawing.Point(10, 11)
        Me.btn_cust_rep.Name = "btn_cust_rep"
        Me.btn_cust_rep.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btn_cust_rep.Size = New System.Drawing.Size(245, 36)
        Me.btn_cust_rep.TabIndex = 3
        Me.btn_cust_rep.Text = "Customerwise  Report"
        Me.btn_cust_rep.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_cust_rep.UseVisualStyleBackColor = False
        '
        'btn_party_ledger
        '
        Me.btn_party_ledger.BackColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(110, Byte), Integer))
        Me.btn_party_ledger.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_party_ledger.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_party_ledger.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_party_ledger.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_party_ledger.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btn_party_ledger.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_party_ledger.Location = New System.Drawing.Point(10, 53)
        Me.btn_party_ledger.Name = "btn_party_ledger"
        Me.btn_party_ledger.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btn_party_ledger.Size = New System.Drawing.Size(245, 36)
        Me.btn_party_ledger.TabIndex = 4
        Me.btn_party_ledger.Text = "Customer Ledger"
        Me.btn_party_ledger.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_party_ledger.UseVisualStyleBackColor = False
        '
        'btn_market
        '
        Me.btn_market.BackColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(110, Byte), Integer))
        Me.btn_market.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_market.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_market.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_market.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_market.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btn_market.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_market.Location = New System.Drawing.Point(10, 95)
        Me.btn_market.Name = "btn_market"
        Me.btn_market.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btn_market.Size = New System.Drawing.Size(245, 36)
        Me.btn_market.TabIndex = 5
        Me.btn_market.Text = "Marketwise  Report"
        Me.btn_market.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_market.UseVisualStyleBackColor = False
        '
        'btn_overall
        '
        Me.btn_overall.BackColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(110, Byte), Integer))
        Me.btn_overall.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_overall.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_overall.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_overall.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_overall.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btn_overall.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_overall.Location = New System.Drawing.Point(10, 137)
        Me.btn_overall.Name = "btn_overall"
        Me.btn_overall.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btn_overall.Size = New System.Drawing.Size(245, 36)
        Me.btn_overall.TabIndex = 6
        Me.btn_overall.Text = "Overall  Customer  Transaction "
        Me.btn_overall.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_overall.UseVisualStyleBackColor = False
        '
        'btn_credit_note
        '
        Me.btn_credit_note.BackColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(110, Byte), Integer))
        Me.btn_credit_note.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_credit_note.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_credit_note.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_credit_note.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_credit_note.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btn_credit_note.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_credit_note.Location = New System.Drawing.Point(10, 179)
        Me.btn_credit_note.Name = "btn_credit_note"
        Me.btn_credit_note.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btn_credit_note.Size = New System.Drawing.Size(245, 36)
        Me.btn_credit_note.TabIndex = 7
        Me.btn_credit_note.Text = "Credit  Note  Report"
        Me.btn_credit_note.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_credit_note.UseVisualStyleBackColor = False
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Calisto MT", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Red
        Me.Label13.Location = New System.Drawing.Point(288, 526)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(213, 15)
        Me.Label13.TabIndex = 192
        Me.Label13.Text = "*Click on row to view customer report" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Calisto MT", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Red
        Me.Label1.Location = New System.Drawing.Point(748, 526)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(213, 15)
        Me.Label1.TabIndex = 193
        Me.Label1.Text = "*Click on row to view company report" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'uc_account
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.lblCompany)
        Me.Controls.Add(Me.lblCustomer)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.DoubleBuffered = True
        Me.Name = "uc_account"
        Me.Size = New System.Drawing.Size(1310, 612)
        Me.Panel2.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblCompany As System.Windows.Forms.Label
    Friend WithEvents lblCustomer As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents btn_gen_led As System.Windows.Forms.Button
    Friend WithEvents btn_trial As System.Windows.Forms.Button
    Friend WithEvents btn_credeb As System.Windows.Forms.Button
    Friend WithEvents btn_sup_rep As System.Windows.Forms.Button
    Friend WithEvents btn_gen_daybook As System.Windows.Forms.Button
    Friend WithEvents btn_vendor_led As System.Windows.Forms.Button
    Friend WithEvents btn_pur_daybook As System.Windows.Forms.Button
    Friend WithEvents btn_DatewiseProfit As System.Windows.Forms.Button
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents btn_datewiseSalesDetail As System.Windows.Forms.Button
    Friend WithEvents btn_datewiseSalesShort As System.Windows.Forms.Button
    Friend WithEvents btn_party_payment As System.Windows.Forms.Button
    Friend WithEvents btn_datewise_col As System.Windows.Forms.Button
    Friend WithEvents btn_cust_rep As System.Windows.Forms.Button
    Friend WithEvents btn_party_ledger As System.Windows.Forms.Button
    Friend WithEvents btn_market As System.Windows.Forms.Button
    Friend WithEvents btn_overall As System.Windows.Forms.Button
    Friend WithEvents btn_credit_note As System.Windows.Forms.Button

End Class
