<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class uc_gstr2_smrybrf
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
        Me.lbldate = New System.Windows.Forms.Label()
        Me.lbl_duration = New System.Windows.Forms.Label()
        Me.lbltaxamt = New System.Windows.Forms.Label()
        Me.lblbillamt = New System.Windows.Forms.Label()
        Me.lblin_no = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.dgv_gst_brfsummary = New System.Windows.Forms.DataGridView()
        Me.slno = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.supplier = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.gstin = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.taxtype = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.in_date = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.in_no = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.billamt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.taxamt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.cmb_desc = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.lbl_centraltaxamt = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.lbl_centralbillamt = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.lbl_centralin_no = New System.Windows.Forms.Label()
        Me.lbl_localtaxamt = New System.Windows.Forms.Label()
        Me.lbl_localbillamt = New System.Windows.Forms.Label()
        Me.lbl_localin_no = New System.Windows.Forms.Label()
        CType(Me.dgv_gst_brfsummary, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'lbldate
        '
        Me.lbldate.AutoSize = True
        Me.lbldate.BackColor = System.Drawing.Color.Transparent
        Me.lbldate.Font = New System.Drawing.Font("Calisto MT", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbldate.ForeColor = System.Drawing.Color.Black
        Me.lbldate.Location = New System.Drawing.Point(689, 28)
        Me.lbldate.Name = "lbldate"
        Me.lbldate.Size = New System.Drawing.Size(15, 20)
        Me.lbldate.TabIndex = 249
        Me.lbldate.Text = "-"
        '
        'lbl_duration
        '
        Me.lbl_duration.AutoSize = True
        Me.lbl_duration.BackColor = System.Drawing.Color.Transparent
        Me.lbl_duration.Font = New System.Drawing.Font("Calisto MT", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_duration.ForeColor = System.Drawing.Color.Black
        Me.lbl_duration.Location = New System.Drawing.Point(630, 30)
        Me.lbl_duration.Name = "lbl_duration"
        Me.lbl_duration.Size = New System.Drawing.Size(53, 20)
        Me.lbl_duration.TabIndex = 248
        Me.lbl_duration.Text = "Date :"
        '
        'lbltaxamt
        '
        Me.lbltaxamt.AutoSize = True
        Me.lbltaxamt.BackColor = System.Drawing.Color.Transparent
        Me.lbltaxamt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltaxamt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(86, Byte), Integer), CType(CType(86, Byte), Integer), CType(CType(86, Byte), Integer))
        Me.lbltaxamt.Location = New System.Drawing.Point(324, 75)
        Me.lbltaxamt.Name = "lbltaxamt"
        Me.lbltaxamt.Size = New System.Drawing.Size(10, 13)
        Me.lbltaxamt.TabIndex = 226
        Me.lbltaxamt.Text = "-"
        '
        'lblbillamt
        '
        Me.lblbillamt.AutoSize = True
        Me.lblbillamt.BackColor = System.Drawing.Color.Transparent
        Me.lblbillamt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblbillamt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(86, Byte), Integer), CType(CType(86, Byte), Integer), CType(CType(86, Byte), Integer))
        Me.lblbillamt.Location = New System.Drawing.Point(221, 75)
        Me.lblbillamt.Name = "lblbillamt"
        Me.lblbillamt.Size = New System.Drawing.Size(10, 13)
        Me.lblbillamt.TabIndex = 225
        Me.lblbillamt.Text = "-"
        '
        'lblin_no
        '
        Me.lblin_no.AutoSize = True
        Me.lblin_no.BackColor = System.Drawing.Color.Transparent
        Me.lblin_no.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblin_no.ForeColor = System.Drawing.Color.FromArgb(CType(CType(86, Byte), Integer), CType(CType(86, Byte), Integer), CType(CType(86, Byte), Integer))
        Me.lblin_no.Location = New System.Drawing.Point(112, 75)
        Me.lblin_no.Name = "lblin_no"
        Me.lblin_no.Size = New System.Drawing.Size(10, 13)
        Me.lblin_no.TabIndex = 224
        Me.lblin_no.Text = "-"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Calisto MT", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(33, 73)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(35, 15)
        Me.Label2.TabIndex = 220
        Me.Label2.Text = "Total"
        '
        'dgv_gst_brfsummary
        '
        Me.dgv_gst_brfsummary.AllowUserToAddRows = False
        Me.dgv_gst_brfsummary.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgv_gst_brfsummary.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(110, Byte), Integer))
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv_gst_brfsummary.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.dgv_gst_brfsummary.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgv_gst_brfsummary.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.slno, Me.supplier, Me.gstin, Me.taxtype, Me.in_date, Me.in_no, Me.billamt, Me.taxamt})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgv_gst_brfsummary.DefaultCellStyle = DataGridViewCellStyle2
        Me.dgv_gst_brfsummary.EnableHeadersVisualStyles = False
        Me.dgv_gst_brfsummary.Location = New System.Drawing.Point(40, 66)
        Me.dgv_gst_brfsummary.Name = "dgv_gst_brfsummary"
        Me.dgv_gst_brfsummary.ReadOnly = True
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.ButtonShadow
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv_gst_brfsummary.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.dgv_gst_brfsummary.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgv_gst_brfsummary.Size = New System.Drawing.Size(919, 219)
        Me.dgv_gst_brfsummary.TabIndex = 216
        '
        'slno
        '
        Me.slno.HeaderText = "SL.No."
        Me.slno.Name = "slno"
        Me.slno.ReadOnly = True
        '
        'supplier
        '
        Me.supplier.HeaderText = "Supplier Name"
        Me.supplier.Name = "supplier"
        Me.supplier.ReadOnly = True
        '
        'gstin
        '
        Me.gstin.HeaderText = "GSTIN No."
        Me.gstin.Name = "gstin"
        Me.gstin.ReadOnly = True
        '
        'taxtype
        '
        Me.taxtype.HeaderText = "Tax Type"
        Me.taxtype.Name = "taxtype"
        Me.taxtype.ReadOnly = True
        '
        'in_date
        '
        Me.in_date.HeaderText = "Date"
        Me.in_date.Name = "in_date"
        Me.in_date.ReadOnly = True
        '
        'in_no
        '
        Me.in_no.HeaderText = "Invoice No."
        Me.in_no.Name = "in_no"
        Me.in_no.ReadOnly = True
        '
        'billamt
        '
        Me.billamt.HeaderText = "Bill Amount"
        Me.billamt.Name = "billamt"
        Me.billamt.ReadOnly = True
        '
        'taxamt
        '
        Me.taxamt.HeaderText = "Tax Amount"
        Me.taxamt.Name = "taxamt"
        Me.taxamt.ReadOnly = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.White
        Me.Label4.Font = New System.Drawing.Font("Calisto MT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(181, 78)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(218, 24)
        Me.Label4.TabIndex = 218
        Me.Label4.Text = "GST Return Summary"
        '
        'cmb_desc
        '
        Me.cmb_desc.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.cmb_desc.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_desc.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb_desc.FormattingEnabled = True
        Me.cmb_desc.Items.AddRange(New Object() {"--select--", "B2B", "NIL Rated"})
        Me.cmb_desc.Location = New System.Drawing.Point(204, 29)
        Me.cmb_desc.Name = "cmb_desc"
        Me.cmb_desc.Size = New System.Drawing.Size(161, 24)
        Me.cmb_desc.TabIndex = 253
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Calisto MT", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(41, 32)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(125, 18)
        Me.Label6.TabIndex = 254
        Me.Label6.Text = "Transaction Type"
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.lbl_duration)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.lbldate)
        Me.Panel1.Controls.Add(Me.cmb_desc)
        Me.Panel1.Controls.Add(Me.dgv_gst_brfsummary)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Location = New System.Drawing.Point(154, 93)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1000, 441)
        Me.Panel1.TabIndex = 255
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.lbl_centraltaxamt)
        Me.Panel2.Controls.Add(Me.Label12)
        Me.Panel2.Controls.Add(Me.lbl_centralbillamt)
        Me.Panel2.Controls.Add(Me.Label19)
        Me.Panel2.Controls.Add(Me.lbl_centralin_no)
        Me.Panel2.Controls.Add(Me.lbl_localtaxamt)
        Me.Panel2.Controls.Add(Me.lbl_localbillamt)
        Me.Panel2.Controls.Add(Me.lbl_localin_no)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.lbltaxamt)
        Me.Panel2.Controls.Add(Me.lblin_no)
        Me.Panel2.Controls.Add(Me.lblbillamt)
        Me.Panel2.Location = New System.Drawing.Point(530, 303)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(428, 107)
        Me.Panel2.TabIndex = 253
        '
        'lbl_centraltaxamt
        '
        Me.lbl_centraltaxamt.AutoSize = True
        Me.lbl_centraltaxamt.BackColor = System.Drawing.Color.Transparent
        Me.lbl_centraltaxamt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_centraltaxamt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(86, Byte), Integer), CType(CType(86, Byte), Integer), CType(CType(86, Byte), Integer))
        Me.lbl_centraltaxamt.Location = New System.Drawing.Point(324, 46)
        Me.lbl_centraltaxamt.Name = "lbl_centraltaxamt"
        Me.lbl_centraltaxamt.Size = New System.Drawing.Size(10, 13)
        Me.lbl_centraltaxamt.TabIndex = 248
        Me.lbl_centraltaxamt.Text = "-"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Calisto MT", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(33, 15)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(37, 15)
        Me.Label12.TabIndex = 241
        Me.Label12.Text = "Local"
        '
        'lbl_centralbillamt
        '
        Me.lbl_centralbillamt.AutoSize = True
        Me.lbl_centralbillamt.BackColor = System.Drawing.Color.Transparent
        Me.lbl_centralbillamt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_centralbillamt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(86, Byte), Integer), CType(CType(86, Byte), Integer), CType(CType(86, Byte), Integer))
        Me.lbl_centralbillamt.Location = New System.Drawing.Point(221, 46)
        Me.lbl_centralbillamt.Name = "lbl_centralbillamt"
        Me.lbl_centralbillamt.Size = New System.Drawing.Size(10, 13)
        Me.lbl_centralbillamt.TabIndex = 247
        Me.lbl_centralbillamt.Text = "-"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("Calisto MT", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Black
        Me.Label19.Location = New System.Drawing.Point(33, 44)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(47, 15)
        Me.Label19.TabIndex = 245
        Me.Label19.Text = "Central"
        '
        'lbl_centralin_no
        '
        Me.lbl_centralin_no.AutoSize = True
        Me.lbl_centralin_no.BackColor = System.Drawing.Color.Transparent
        Me.lbl_centralin_no.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_centralin_no.ForeColor = System.Drawing.Color.FromArgb(CType(CType(86, Byte), Integer), CType(CType(86, Byte), Integer), CType(CType(86, Byte), Integer))
        Me.lbl_centralin_no.Location = New System.Drawing.Point(112, 46)
        Me.lbl_centralin_no.Name = "lbl_centralin_no"
        Me.lbl_centralin_no.Size = New System.Drawing.Size(10, 13)
        Me.lbl_centralin_no.TabIndex = 246
        Me.lbl_centralin_no.Text = "-"
        '
        'lbl_localtaxamt
        '
        Me.lbl_localtaxamt.AutoSize = True
        Me.lbl_localtaxamt.BackColor = System.Drawing.Color.Transparent
        Me.lbl_localtaxamt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_localtaxamt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(86, Byte), Integer), CType(CType(86, Byte), Integer), CType(CType(86, Byte), Integer))
        Me.lbl_localtaxamt.Location = New System.Drawing.Point(324, 17)
        Me.lbl_localtaxamt.Name = "lbl_localtaxamt"
        Me.lbl_localtaxamt.Size = New System.Drawing.Size(10, 13)
        Me.lbl_localtaxamt.TabIndex = 244
        Me.lbl_localtaxamt.Text = "-"
        '
        'lbl_localbillamt
        '
        Me.lbl_localbillamt.AutoSize = True
        Me.lbl_localbillamt.BackColor = System.Drawing.Color.Transparent
        Me.lbl_localbillamt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_localbillamt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(86, Byte), Integer), CType(CType(86, Byte), Integer), CType(CType(86, Byte), Integer))
        Me.lbl_localbillamt.Location = New System.Drawing.Point(221, 17)
        Me.lbl_localbillamt.Name = "lbl_localbillamt"
        Me.lbl_localbillamt.Size = New System.Drawing.Size(10, 13)
        Me.lbl_localbillamt.TabIndex = 243
        Me.lbl_localbillamt.Text = "-"
        '
        'lbl_localin_no
        '
        Me.lbl_localin_no.AutoSize = True
        Me.lbl_localin_no.BackColor = System.Drawing.Color.Transparent
        Me.lbl_localin_no.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_localin_no.ForeColor = System.Drawing.Color.FromArgb(CType(CType(86, Byte), Integer), CType(CType(86, Byte), Integer), CType(CType(86, Byte), Integer))
        Me.lbl_localin_no.Location = New System.Drawing.Point(112, 17)
        Me.lbl_localin_no.Name = "lbl_localin_no"
        Me.lbl_localin_no.Size = New System.Drawing.Size(10, 13)
        Me.lbl_localin_no.TabIndex = 242
        Me.lbl_localin_no.Text = "-"
        '
        'uc_gstr2_smrybrf
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "uc_gstr2_smrybrf"
        Me.Size = New System.Drawing.Size(1310, 612)
        CType(Me.dgv_gst_brfsummary, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lbldate As System.Windows.Forms.Label
    Friend WithEvents lbl_duration As System.Windows.Forms.Label
    Friend WithEvents lbltaxamt As System.Windows.Forms.Label
    Friend WithEvents lblbillamt As System.Windows.Forms.Label
    Friend WithEvents lblin_no As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents dgv_gst_brfsummary As System.Windows.Forms.DataGridView
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cmb_desc As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents slno As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents supplier As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents gstin As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents taxtype As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents in_date As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents in_no As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents billamt As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents taxamt As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents lbl_centraltaxamt As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents lbl_centralbillamt As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents lbl_centralin_no As System.Windows.Forms.Label
    Friend WithEvents lbl_localtaxamt As System.Windows.Forms.Label
    Friend WithEvents lbl_localbillamt As System.Windows.Forms.Label
    Friend WithEvents lbl_localin_no As System.Windows.Forms.Label

End Class
