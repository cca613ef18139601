<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class uc_credit_return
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.dgvCredit_details = New System.Windows.Forms.DataGridView()
        Me.slno = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Invoice_no = New System.Windows.Forms.DataGridViewLinkColumn()
        Me.Customer_name = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Sales_date = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Grand_tot = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Paid_amt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Credit_amt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dtpDate = New System.Windows.Forms.DateTimePicker()
        Me.btnviewall = New System.Windows.Forms.Button()
        Me.txtbInvoice_name = New System.Windows.Forms.TextBox()
        Me.txtbName = New System.Windows.Forms.TextBox()
        Me.cmbTransaction_type = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Uc_Payment1 = New LanroRo.uc_Payment()
        Me.Panel1.SuspendLayout()
        CType(Me.dgvCredit_details, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.White
        Me.Label4.Font = New System.Drawing.Font("Calisto MT", 13.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(42, 21)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(122, 21)
        Me.Label4.TabIndex = 76
        Me.Label4.Text = "Credit Return"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.dgvCredit_details)
        Me.Panel1.Controls.Add(Me.dtpDate)
        Me.Panel1.Controls.Add(Me.btnviewall)
        Me.Panel1.Controls.Add(Me.txtbInvoice_name)
        Me.Panel1.Controls.Add(Me.txtbName)
        Me.Panel1.Controls.Add(Me.cmbTransaction_type)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Location = New System.Drawing.Point(10, 32)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(738, 364)
        Me.Panel1.TabIndex = 77
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(31, 30)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(107, 17)
        Me.Label11.TabIndex = 70
        Me.Label11.Text = "Transaction Type"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Calisto MT", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Red
        Me.Label9.Location = New System.Drawing.Point(31, 342)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(260, 15)
        Me.Label9.TabIndex = 74
        Me.Label9.Text = "*Double Click  on row to Pay Credited Amount"
        '
        'dgvCredit_details
        '
        Me.dgvCredit_details.AllowUserToAddRows = False
        Me.dgvCredit_details.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgvCredit_details.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(110, Byte), Integer))
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvCredit_details.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.dgvCredit_details.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvCredit_details.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.slno, Me.Invoice_no, Me.Customer_name, Me.Sales_date, Me.Grand_tot, Me.Paid_amt, Me.Credit_amt})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Calisto MT", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvCredit_details.DefaultCellStyle = DataGridViewCellStyle2
        Me.dgvCredit_details.EnableHeadersVisualStyles = False
        Me.dgvCredit_details.Location = New System.Drawing.Point(34, 152)
        Me.dgvCredit_details.Name = "dgvCredit_details"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.ButtonShadow
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvCredit_details.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.dgvCredit_details.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvCredit_details.Size = New System.Drawing.Size(671, 187)
        Me.dgvCredit_details.TabIndex = 69
        '
        'slno
        '
        Me.slno.HeaderText = "Sl. No."
        Me.slno.Name = "slno"
        Me.slno.ReadOnly = True
        '
        'Invoice_no
        '
        Me.Invoice_no.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Invoice_no.HeaderText = "Invoice No"
        Me.Invoice_no.Name = "Invoice_no"
        Me.Invoice_no.ReadOnly = True
        Me.Invoice_no.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Invoice_no.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'Customer_name
        '
        Me.Customer_name.HeaderText = "Customer Name"
        Me.Customer_name.Name = "Customer_name"
        Me.Customer_name.ReadOnly = True
        '
        'Sales_date
        '
        Me.Sales_date.HeaderText = "Sales Date"
        Me.Sales_date.Name = "Sales_date"
        Me.Sales_date.ReadOnly = True
        '
        'Grand_tot
        '
        Me.Grand_tot.HeaderText = "Grand Total"
        Me.Grand_tot.Name = "Grand_tot"
        Me.Grand_tot.ReadOnly = True
        '
        'Paid_amt
        '
        Me.Paid_amt.HeaderText = "Paid Amount"
        Me.Paid_amt.Name = "Paid_amt"
        Me.Paid_amt.ReadOnly = True
        '
        'Credit_amt
        '
        Me.Credit_amt.HeaderText = "Credit Amount"
        Me.Credit_amt.Name = "Credit_amt"
        Me.Credit_amt.ReadOnly = True
        '
        'dtpDate
        '
        Me.dtpDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpDate.Location = New System.Drawing.Point(495, 114)
        Me.dtpDate.Name = "dtpDate"
        Me.dtpDate.Size = New System.Drawing.Size(133, 20)
        Me.dtpDate.TabIndex = 68
        '
        'btnviewall
        '
        Me.btnviewall.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.btnviewall.FlatAppearance.BorderSize = 0
        Me.btnviewall.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnviewall.Font = New System.Drawing.Font("Sitka Text", 9.749999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnviewall.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnviewall.Location = New System.Drawing.Point(309, 23)
        Me.btnviewall.Name = "btnviewall"
        Me.btnviewall.Size = New System.Drawing.Size(100, 30)
        Me.btnviewall.TabIndex = 65
        Me.btnviewall.Text = "VIEW ALL"
        Me.btnviewall.UseVisualStyleBackColor = False
        '
        'txtbInvoice_name
        '
        Me.txtbInvoice_name.BackColor = System.Drawing.Color.White
        Me.txtbInvoice_name.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtbInvoice_name.Location = New System.Drawing.Point(60, 114)
        Me.txtbInvoice_name.Name = "txtbInvoice_name"
        Me.txtbInvoice_name.Size = New System.Drawing.Size(168, 23)
        Me.txtbInvoice_name.TabIndex = 66
        '
        'txtbName
        '
        Me.txtbName.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.txtbName.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.txtbName.BackColor = System.Drawing.Color.White
        Me.txtbName.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtbName.Location = New System.Drawing.Point(267, 114)
        Me.txtbName.Name = "txtbName"
        Me.txtbName.Size = New System.Drawing.Size(188, 23)
        Me.txtbName.TabIndex = 67
        '
        'cmbTransaction_type
        '
        Me.cmbTransaction_type.BackColor = System.Drawing.Color.White
        Me.cmbTransaction_type.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTransaction_type.Font = New System.Drawing.Font("Calisto MT", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbTransaction_type.FormattingEnabled = True
        Me.cmbTransaction_type.Items.AddRange(New Object() {"--Select--", "Sales", "Purchase"})
        Me.cmbTransaction_type.Location = New System.Drawing.Point(159, 27)
        Me.cmbTransaction_type.Name = "cmbTransaction_type"
        Me.cmbTransaction_type.Size = New System.Drawing.Size(121, 22)
        Me.cmbTransaction_type.TabIndex = 64
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(493, 93)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(35, 17)
        Me.Label3.TabIndex = 73
        Me.Label3.Text = "Date"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(61, 93)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(72, 17)
        Me.Label1.TabIndex = 71
        Me.Label1.Text = "Invoice No."
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(264, 93)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(101, 17)
        Me.Label2.TabIndex = 72
        Me.Label2.Text = "Customer Name"
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Location = New System.Drawing.Point(34, 72)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(671, 80)
        Me.Panel2.TabIndex = 74
        '
        'Uc_Payment1
        '
        Me.Uc_Payment1.BackColor = System.Drawing.Color.White
        Me.Uc_Payment1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Uc_Payment1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Uc_Payment1.Location = New System.Drawing.Point(0, 0)
        Me.Uc_Payment1.Name = "Uc_Payment1"
        Me.Uc_Payment1.TabIndex = 78
        Me.Uc_Payment1.Visible = False
        '
        'uc_credit_return
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.Uc_Payment1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "uc_credit_return"
        Me.Size = New System.Drawing.Size(759, 417)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.dgvCredit_details, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents dgvCredit_details As System.Windows.Forms.DataGridView
    Friend WithEvents slno As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Invoice_no As System.Windows.Forms.DataGridViewLinkColumn
    Friend WithEvents Customer_name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Sales_date As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Grand_tot As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Paid_amt As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Credit_amt As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dtpDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents btnviewall As System.Windows.Forms.Button
    Friend WithEvents txtbInvoice_name As System.Windows.Forms.TextBox
    Friend WithEvents txtbName As System.Windows.Forms.TextBox
    Friend WithEvents cmbTransaction_type As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Uc_Payment1 As LanroRo.uc_Payment

End Class
