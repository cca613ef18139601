<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class uc_gst_return_summary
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(uc_gst_return_summary))
        Me.dgv_gst_summary = New System.Windows.Forms.DataGridView()
        Me.description = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.count = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.sgst = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cgst = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.igst = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.total_tax = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.invoice_amt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblcount = New System.Windows.Forms.Label()
        Me.lblsgst = New System.Windows.Forms.Label()
        Me.lblcgst = New System.Windows.Forms.Label()
        Me.lbligst = New System.Windows.Forms.Label()
        Me.lbltax = New System.Windows.Forms.Label()
        Me.lblamount = New System.Windows.Forms.Label()
        Me.lbl_localamt = New System.Windows.Forms.Label()
        Me.lbl_localtax = New System.Windows.Forms.Label()
        Me.lbl_localigst = New System.Windows.Forms.Label()
        Me.lbl_localcgst = New System.Windows.Forms.Label()
        Me.lbl_localsgst = New System.Windows.Forms.Label()
        Me.lbl_localcount = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.lbl_centralamt = New System.Windows.Forms.Label()
        Me.lbl_centraltax = New System.Windows.Forms.Label()
        Me.lbl_centraligst = New System.Windows.Forms.Label()
        Me.lbl_centralcgst = New System.Windows.Forms.Label()
        Me.lbl_centralsgst = New System.Windows.Forms.Label()
        Me.lbl_centralcount = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.dtpTo = New System.Windows.Forms.DateTimePicker()
        Me.dtpFrom = New System.Windows.Forms.DateTimePicker()
        Me.btnshow = New System.Windows.Forms.Button()
        Me.lblTo = New System.Windows.Forms.Label()
        Me.lblFrom = New System.Windows.Forms.Label()
        Me.lbl_duration = New System.Windows.Forms.Label()
        Me.lbldate = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Uc_gst_return_briefsmry1 = New LanroRo.uc_gst_return_briefsmry()
        CType(Me.dgv_gst_summary, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'dgv_gst_summary
        '
        Me.dgv_gst_summary.AllowUserToAddRows = False
        Me.dgv_gst_summary.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgv_gst_summary.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(110, Byte), Integer))
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv_gst_summary.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.dgv_gst_summary.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgv_gst_summary.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.description, Me.count, Me.sgst, Me.cgst, Me.igst, Me.total_tax, Me.invoice_amt})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgv_gst_summary.DefaultCellStyle = DataGridViewCellStyle2
        Me.dgv_gst_summary.EnableHeadersVisualStyles = False
        Me.dgv_gst_summary.Location = New System.Drawing.Point(265, 140)
        Me.dgv_gst_summary.Name = "dgv_gst_summary"
        Me.dgv_gst_summary.ReadOnly = True
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.ButtonShadow
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv_gst_summary.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.dgv_gst_summary.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgv_gst_summary.Size = New System.Drawing.Size(874, 212)
        Me.dgv_gst_summary.TabIndex = 178
        '
        'description
        '
        Me.description.HeaderText = "Description"
        Me.description.Name = "description"
        Me.description.ReadOnly = True
        '
        'count
        '
        Me.count.HeaderText = "Count"
        Me.count.Name = "count"
        Me.count.ReadOnly = True
        '
        'sgst
        '
        Me.sgst.HeaderText = "SGST"
        Me.sgst.Name = "sgst"
        Me.sgst.ReadOnly = True
        '
        'cgst
        '
        Me.cgst.HeaderText = "CGST"
        Me.cgst.Name = "cgst"
        Me.cgst.ReadOnly = True
        '
        'igst
        '
        Me.igst.HeaderText = "IGST"
        Me.igst.Name = "igst"
        Me.igst.ReadOnly = True
        '
        'total_tax
        '
        Me.total_tax.HeaderText = "Total Tax"
        Me.total_tax.Name = "total_tax"
        Me.total_tax.ReadOnly = True
        '
        'invoice_amt
        '
        Me.invoice_amt.HeaderText = "Invoice Amount"
        Me.invoice_amt.Name = "invoice_amt"
        Me.invoice_amt.ReadOnly = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Calisto MT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(251, 43)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(218, 24)
        Me.Label4.TabIndex = 180
        Me.Label4.Text = "GST Return Summary"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Calisto MT", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(39, 71)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(45, 18)
        Me.Label2.TabIndex = 182
        Me.Label2.Text = "Total"
        '
        'lblcount
        '
        Me.lblcount.AutoSize = True
        Me.lblcount.BackColor = System.Drawing.Color.Transparent
        Me.lblcount.Font = New System.Drawing.Font("Roboto", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcount.ForeColor = System.Drawing.Color.FromArgb(CType(CType(86, Byte), Integer), CType(CType(86, Byte), Integer), CType(CType(86, Byte), Integer))
        Me.lblcount.Location = New System.Drawing.Point(168, 71)
        Me.lblcount.Name = "lblcount"
        Me.lblcount.Size = New System.Drawing.Size(10, 13)
        Me.lblcount.TabIndex = 184
        Me.lblcount.Text = "-"
        '
        'lblsgst
        '
        Me.lblsgst.AutoSize = True
        Me.lblsgst.BackColor = System.Drawing.Color.Transparent
        Me.lblsgst.Font = New System.Drawing.Font("Roboto", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblsgst.ForeColor = System.Drawing.Color.FromArgb(CType(CType(86, Byte), Integer), CType(CType(86, Byte), Integer), CType(CType(86, Byte), Integer))
        Me.lblsgst.Location = New System.Drawing.Point(280, 71)
        Me.lblsgst.Name = "lblsgst"
        Me.lblsgst.Size = New System.Drawing.Size(10, 13)
        Me.lblsgst.TabIndex = 185
        Me.lblsgst.Text = "-"
        '
        'lblcgst
        '
        Me.lblcgst.AutoSize = True
        Me.lblcgst.BackColor = System.Drawing.Color.Transparent
        Me.lblcgst.Font = New System.Drawing.Font("Roboto", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcgst.ForeColor = System.Drawing.Color.FromArgb(CType(CType(86, Byte), Integer), CType(CType(86, Byte), Integer), CType(CType(86, Byte), Integer))
        Me.lblcgst.Location = New System.Drawing.Point(399, 71)
        Me.lblcgst.Name = "lblcgst"
        Me.lblcgst.Size = New System.Drawing.Size(10, 13)
        Me.lblcgst.TabIndex = 186
        Me.lblcgst.Text = "-"
        '
        'lbligst
        '
        Me.lbligst.AutoSize = True
        Me.lbligst.BackColor = System.Drawing.Color.Transparent
        Me.lbligst.Font = New System.Drawing.Font("Roboto", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbligst.ForeColor = System.Drawing.Color.FromArgb(CType(CType(86, Byte), Integer), CType(CType(86, Byte), Integer), CType(CType(86, Byte), Integer))
        Me.lbligst.Location = New System.Drawing.Point(523, 71)
        Me.lbligst.Name = "lbligst"
        Me.lbligst.Size = New System.Drawing.Size(10, 13)
        Me.lbligst.TabIndex = 187
        Me.lbligst.Text = "-"
        '
        'lbltax
        '
        Me.lbltax.AutoSize = True
        Me.lbltax.BackColor = System.Drawing.Color.Transparent
        Me.lbltax.Font = New System.Drawing.Font("Roboto", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltax.ForeColor = System.Drawing.Color.FromArgb(CType(CType(86, Byte), Integer), CType(CType(86, Byte), Integer), CType(CType(86, Byte), Integer))
        Me.lbltax.Location = New System.Drawing.Point(633, 71)
        Me.lbltax.Name = "lbltax"
        Me.lbltax.Size = New System.Drawing.Size(10, 13)
        Me.lbltax.TabIndex = 188
        Me.lbltax.Text = "-"
        '
        'lblamount
        '
        Me.lblamount.AutoSize = True
        Me.lblamount.BackColor = System.Drawing.Color.White
        Me.lblamount.Font = New System.Drawing.Font("Roboto", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblamount.ForeColor = System.Drawing.Color.FromArgb(CType(CType(86, Byte), Integer), CType(CType(86, Byte), Integer), CType(CType(86, Byte), Integer))
        Me.lblamount.Location = New System.Drawing.Point(751, 71)
        Me.lblamount.Name = "lblamount"
        Me.lblamount.Size = New System.Drawing.Size(10, 13)
        Me.lblamount.TabIndex = 189
        Me.lblamount.Text = "-"
        '
        'lbl_localamt
        '
        Me.lbl_localamt.AutoSize = True
        Me.lbl_localamt.BackColor = System.Drawing.Color.Transparent
        Me.lbl_localamt.Font = New System.Drawing.Font("Roboto", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_localamt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(86, Byte), Integer), CType(CType(86, Byte), Integer), CType(CType(86, Byte), Integer))
        Me.lbl_localamt.Location = New System.Drawing.Point(751, 14)
        Me.lbl_localamt.Name = "lbl_localamt"
        Me.lbl_localamt.Size = New System.Drawing.Size(10, 13)
        Me.lbl_localamt.TabIndex = 197
        Me.lbl_localamt.Text = "-"
        '
        'lbl_localtax
        '
        Me.lbl_localtax.AutoSize = True
        Me.lbl_localtax.BackColor = System.Drawing.Color.Transparent
        Me.lbl_localtax.Font = New System.Drawing.Font("Roboto", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_localtax.ForeColor = System.Drawing.Color.FromArgb(CType(CType(86, Byte), Integer), CType(CType(86, Byte), Integer), CType(CType(86, Byte), Integer))
        Me.lbl_localtax.Location = New System.Drawing.Point(633, 14)
        Me.lbl_localtax.Name = "lbl_localtax"
        Me.lbl_localtax.Size = New System.Drawing.Size(10, 13)
        Me.lbl_localtax.TabIndex = 196
        Me.lbl_localtax.Text = "-"
        '
        'lbl_localigst
        '
        Me.lbl_localigst.AutoSize = True
        Me.lbl_localigst.BackColor = System.Drawing.Color.Transparent
        Me.lbl_localigst.Font = New System.Drawing.Font("Roboto", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_localigst.ForeColor = System.Drawing.Color.FromArgb(CType(CType(86, Byte), Integer), CType(CType(86, Byte), Integer), CType(CType(86, Byte), Integer))
        Me.lbl_localigst.Location = New System.Drawing.Point(523, 14)
        Me.lbl_localigst.Name = "lbl_localigst"
        Me.lbl_localigst.Size = New System.Drawing.Size(10, 13)
        Me.lbl_localigst.TabIndex = 195
        Me.lbl_localigst.Text = "-"
        '
        'lbl_localcgst
        '
        Me.lbl_localcgst.AutoSize = True
        Me.lbl_localcgst.BackColor = System.Drawing.Color.Transparent
        Me.lbl_localcgst.Font = New System.Drawing.Font("Roboto", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_localcgst.ForeColor = System.Drawing.Color.FromArgb(CType(CType(86, Byte), Integer), CType(CType(86, Byte), Integer), CType(CType(86, Byte), Integer))
        Me.lbl_localcgst.Location = New System.Drawing.Point(399, 14)
        Me.lbl_localcgst.Name = "lbl_localcgst"
        Me.lbl_localcgst.Size = New System.Drawing.Size(10, 13)
        Me.lbl_localcgst.TabIndex = 194
        Me.lbl_localcgst.Text = "-"
        '
        'lbl_localsgst
        '
        Me.lbl_localsgst.AutoSize = True
        Me.lbl_localsgst.BackColor = System.Drawing.Color.Transparent
        Me.lbl_localsgst.Font = New System.Drawing.Font("Roboto", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_localsgst.ForeColor = System.Drawing.Color.FromArgb(CType(CType(86, Byte), Integer), CType(CType(86, Byte), Integer), CType(CType(86, Byte), Integer))
        Me.lbl_localsgst.Location = New System.Drawing.Point(280, 14)
        Me.lbl_localsgst.Name = "lbl_localsgst"
        Me.lbl_localsgst.Size = New System.Drawing.Size(10, 13)
        Me.lbl_localsgst.TabIndex = 193
        Me.lbl_localsgst.Text = "-"
        '
        'lbl_localcount
        '
        Me.lbl_localcount.AutoSize = True
        Me.lbl_localcount.BackColor = System.Drawing.Color.Transparent
        Me.lbl_localcount.Font = New System.Drawing.Font("Roboto", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_localcount.ForeColor = System.Drawing.Color.FromArgb(CType(CType(86, Byte), Integer), CType(CType(86, Byte), Integer), CType(CType(86, Byte), Integer))
        Me.lbl_localcount.Location = New System.Drawing.Point(168, 14)
        Me.lbl_localcount.Name = "lbl_localcount"
        Me.lbl_localcount.Size = New System.Drawing.Size(10, 13)
        Me.lbl_localcount.TabIndex = 192
        Me.lbl_localcount.Text = "-"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Calisto MT", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(39, 14)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(46, 18)
        Me.Label12.TabIndex = 190
        Me.Label12.Text = "Local"
        '
        'lbl_centralamt
        '
        Me.lbl_centralamt.AutoSize = True
        Me.lbl_centralamt.BackColor = System.Drawing.Color.Transparent
        Me.lbl_centralamt.Font = New System.Drawing.Font("Roboto", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_centralamt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(86, Byte), Integer), CType(CType(86, Byte), Integer), CType(CType(86, Byte), Integer))
        Me.lbl_centralamt.Location = New System.Drawing.Point(751, 43)
        Me.lbl_centralamt.Name = "lbl_centralamt"
        Me.lbl_centralamt.Size = New System.Drawing.Size(10, 13)
        Me.lbl_centralamt.TabIndex = 204
        Me.lbl_centralamt.Text = "-"
        '
        'lbl_centraltax
        '
        Me.lbl_centraltax.AutoSize = True
        Me.lbl_centraltax.BackColor = System.Drawing.Color.White
        Me.lbl_centraltax.Font = New System.Drawing.Font("Roboto", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_centraltax.ForeColor = System.Drawing.Color.FromArgb(CType(CType(86, Byte), Integer), CType(CType(86, Byte), Integer), CType(CType(86, Byte), Integer))
        Me.lbl_centraltax.Location = New System.Drawing.Point(633, 43)
        Me.lbl_centraltax.Name = "lbl_centraltax"
        Me.lbl_centraltax.Size = New System.Drawing.Size(10, 13)
        Me.lbl_centraltax.TabIndex = 203
        Me.lbl_centraltax.Text = "-"
        '
        'lbl_centraligst
        '
        Me.lbl_centraligst.AutoSize = True
        Me.lbl_centraligst.BackColor = System.Drawing.Color.Transparent
        Me.lbl_centraligst.Font = New System.Drawing.Font("Roboto", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_centraligst.ForeColor = System.Drawing.Color.FromArgb(CType(CType(86, Byte), Integer), CType(CType(86, Byte), Integer), CType(CType(86, Byte), Integer))
        Me.lbl_centraligst.Location = New System.Drawing.Point(523, 43)
        Me.lbl_centraligst.Name = "lbl_centraligst"
        Me.lbl_centraligst.Size = New System.Drawing.Size(10, 13)
        Me.lbl_centraligst.TabIndex = 202
        Me.lbl_centraligst.Text = "-"
        '
        'lbl_centralcgst
        '
        Me.lbl_centralcgst.AutoSize = True
        Me.lbl_centralcgst.BackColor = System.Drawing.Color.Transparent
        Me.lbl_centralcgst.Font = New System.Drawing.Font("Roboto", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_centralcgst.ForeColor = System.Drawing.Color.FromArgb(CType(CType(86, Byte), Integer), CType(CType(86, Byte), Integer), CType(CType(86, Byte), Integer))
        Me.lbl_centralcgst.Location = New System.Drawing.Point(399, 43)
        Me.lbl_centralcgst.Name = "lbl_centralcgst"
        Me.lbl_centralcgst.Size = New System.Drawing.Size(10, 13)
        Me.lbl_centralcgst.TabIndex = 201
        Me.lbl_centralcgst.Text = "-"
        '
        'lbl_centralsgst
        '
        Me.lbl_centralsgst.AutoSize = True
        Me.lbl_centralsgst.BackColor = System.Drawing.Color.Transparent
        Me.lbl_centralsgst.Font = New System.Drawing.Font("Roboto", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_centralsgst.ForeColor = System.Drawing.Color.FromArgb(CType(CType(86, Byte), Integer), CType(CType(86, Byte), Integer), CType(CType(86, Byte), Integer))
        Me.lbl_centralsgst.Location = New System.Drawing.Point(280, 43)
        Me.lbl_centralsgst.Name = "lbl_centralsgst"
        Me.lbl_centralsgst.Size = New System.Drawing.Size(10, 13)
        Me.lbl_centralsgst.TabIndex = 200
        Me.lbl_centralsgst.Text = "-"
        '
        'lbl_centralcount
        '
        Me.lbl_centralcount.AutoSize = True
        Me.lbl_centralcount.BackColor = System.Drawing.Color.Transparent
        Me.lbl_centralcount.Font = New System.Drawing.Font("Roboto", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_centralcount.ForeColor = System.Drawing.Color.FromArgb(CType(CType(86, Byte), Integer), CType(CType(86, Byte), Integer), CType(CType(86, Byte), Integer))
        Me.lbl_centralcount.Location = New System.Drawing.Point(168, 43)
        Me.lbl_centralcount.Name = "lbl_centralcount"
        Me.lbl_centralcount.Size = New System.Drawing.Size(10, 13)
        Me.lbl_centralcount.TabIndex = 199
        Me.lbl_centralcount.Text = "-"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("Calisto MT", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Black
        Me.Label19.Location = New System.Drawing.Point(39, 43)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(57, 18)
        Me.Label19.TabIndex = 198
        Me.Label19.Text = "Central"
        '
        'dtpTo
        '
        Me.dtpTo.CalendarFont = New System.Drawing.Font("Calisto MT", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpTo.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpTo.Location = New System.Drawing.Point(414, 102)
        Me.dtpTo.Name = "dtpTo"
        Me.dtpTo.Size = New System.Drawing.Size(124, 20)
        Me.dtpTo.TabIndex = 209
        '
        'dtpFrom
        '
        Me.dtpFrom.CalendarFont = New System.Drawing.Font("Calisto MT", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpFrom.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpFrom.Location = New System.Drawing.Point(265, 102)
        Me.dtpFrom.Name = "dtpFrom"
        Me.dtpFrom.Size = New System.Drawing.Size(129, 20)
        Me.dtpFrom.TabIndex = 208
        '
        'btnshow
        '
        Me.btnshow.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.btnshow.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnshow.FlatAppearance.BorderSize = 0
        Me.btnshow.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnshow.Font = New System.Drawing.Font("Sitka Text", 9.749999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnshow.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnshow.Location = New System.Drawing.Point(567, 96)
        Me.btnshow.Name = "btnshow"
        Me.btnshow.Size = New System.Drawing.Size(78, 29)
        Me.btnshow.TabIndex = 207
        Me.btnshow.Text = "SHOW"
        Me.btnshow.UseVisualStyleBackColor = False
        '
        'lblTo
        '
        Me.lblTo.AutoSize = True
        Me.lblTo.BackColor = System.Drawing.Color.Transparent
        Me.lblTo.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTo.ForeColor = System.Drawing.Color.Black
        Me.lblTo.Location = New System.Drawing.Point(411, 80)
        Me.lblTo.Name = "lblTo"
        Me.lblTo.Size = New System.Drawing.Size(28, 17)
        Me.lblTo.TabIndex = 206
        Me.lblTo.Text = "To:"
        '
        'lblFrom
        '
        Me.lblFrom.AutoSize = True
        Me.lblFrom.BackColor = System.Drawing.Color.Transparent
        Me.lblFrom.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFrom.ForeColor = System.Drawing.Color.Black
        Me.lblFrom.Location = New System.Drawing.Point(262, 81)
        Me.lblFrom.Name = "lblFrom"
        Me.lblFrom.Size = New System.Drawing.Size(44, 17)
        Me.lblFrom.TabIndex = 205
        Me.lblFrom.Text = "From:"
        '
        'lbl_duration
        '
        Me.lbl_duration.AutoSize = True
        Me.lbl_duration.BackColor = System.Drawing.Color.Transparent
        Me.lbl_duration.Font = New System.Drawing.Font("Calisto MT", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_duration.ForeColor = System.Drawing.Color.Black
        Me.lbl_duration.Location = New System.Drawing.Point(898, 104)
        Me.lbl_duration.Name = "lbl_duration"
        Me.lbl_duration.Size = New System.Drawing.Size(49, 18)
        Me.lbl_duration.TabIndex = 212
        Me.lbl_duration.Text = "Date :"
        '
        'lbldate
        '
        Me.lbldate.AutoSize = True
        Me.lbldate.BackColor = System.Drawing.Color.Transparent
        Me.lbldate.Font = New System.Drawing.Font("Calisto MT", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbldate.ForeColor = System.Drawing.Color.Black
        Me.lbldate.Location = New System.Drawing.Point(956, 104)
        Me.lbldate.Name = "lbldate"
        Me.lbldate.Size = New System.Drawing.Size(13, 18)
        Me.lbldate.TabIndex = 213
        Me.lbldate.Text = "-"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.lblcount)
        Me.Panel1.Controls.Add(Me.lblsgst)
        Me.Panel1.Controls.Add(Me.lblcgst)
        Me.Panel1.Controls.Add(Me.lbligst)
        Me.Panel1.Controls.Add(Me.lbltax)
        Me.Panel1.Controls.Add(Me.lbl_centralamt)
        Me.Panel1.Controls.Add(Me.lblamount)
        Me.Panel1.Controls.Add(Me.lbl_centraltax)
        Me.Panel1.Controls.Add(Me.lbl_localcount)
        Me.Panel1.Controls.Add(Me.lbl_centraligst)
        Me.Panel1.Controls.Add(Me.lbl_localsgst)
        Me.Panel1.Controls.Add(Me.lbl_centralcgst)
        Me.Panel1.Controls.Add(Me.lbl_localcgst)
        Me.Panel1.Controls.Add(Me.lbl_centralsgst)
        Me.Panel1.Controls.Add(Me.lbl_localigst)
        Me.Panel1.Controls.Add(Me.lbl_centralcount)
        Me.Panel1.Controls.Add(Me.lbl_localtax)
        Me.Panel1.Controls.Add(Me.Label19)
        Me.Panel1.Controls.Add(Me.lbl_localamt)
        Me.Panel1.Location = New System.Drawing.Point(265, 375)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(874, 100)
        Me.Panel1.TabIndex = 214
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Location = New System.Drawing.Point(227, 56)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(944, 453)
        Me.Panel2.TabIndex = 215
        '
        'Uc_gst_return_briefsmry1
        '
        Me.Uc_gst_return_briefsmry1.BackColor = System.Drawing.Color.White
        Me.Uc_gst_return_briefsmry1.BackgroundImage = CType(resources.GetObject("Uc_gst_return_briefsmry1.BackgroundImage"), System.Drawing.Image)
        Me.Uc_gst_return_briefsmry1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Uc_gst_return_briefsmry1.Location = New System.Drawing.Point(0, 0)
        Me.Uc_gst_return_briefsmry1.Name = "Uc_gst_return_briefsmry1"
        Me.Uc_gst_return_briefsmry1.TabIndex = 216
        '
        'uc_gst_return_summary
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Controls.Add(Me.Uc_gst_return_briefsmry1)
        Me.Controls.Add(Me.lbldate)
        Me.Controls.Add(Me.lbl_duration)
        Me.Controls.Add(Me.dtpTo)
        Me.Controls.Add(Me.dtpFrom)
        Me.Controls.Add(Me.btnshow)
        Me.Controls.Add(Me.lblTo)
        Me.Controls.Add(Me.lblFrom)
        Me.Controls.Add(Me.dgv_gst_summary)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel2)
        Me.DoubleBuffered = True
        Me.Name = "uc_gst_return_summary"
        Me.Size = New System.Drawing.Size(1310, 578)
        CType(Me.dgv_gst_summary, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents dgv_gst_summary As System.Windows.Forms.DataGridView
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblcount As System.Windows.Forms.Label
    Friend WithEvents description As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents count As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents sgst As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cgst As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents igst As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents total_tax As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents invoice_amt As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents lblsgst As System.Windows.Forms.Label
    Friend WithEvents lblcgst As System.Windows.Forms.Label
    Friend WithEvents lbligst As System.Windows.Forms.Label
    Friend WithEvents lbltax As System.Windows.Forms.Label
    Friend WithEvents lblamount As System.Windows.Forms.Label
    Friend WithEvents lbl_localamt As System.Windows.Forms.Label
    Friend WithEvents lbl_localtax As System.Windows.Forms.Label
    Friend WithEvents lbl_localigst As System.Windows.Forms.Label
    Friend WithEvents lbl_localcgst As System.Windows.Forms.Label
    Friend WithEvents lbl_localsgst As System.Windows.Forms.Label
    Friend WithEvents lbl_localcount As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents lbl_centralamt As System.Windows.Forms.Label
    Friend WithEvents lbl_centraltax As System.Windows.Forms.Label
    Friend WithEvents lbl_centraligst As System.Windows.Forms.Label
    Friend WithEvents lbl_centralcgst As System.Windows.Forms.Label
    Friend WithEvents lbl_centralsgst As System.Windows.Forms.Label
    Friend WithEvents lbl_centralcount As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents dtpTo As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpFrom As System.Windows.Forms.DateTimePicker
    Friend WithEvents btnshow As System.Windows.Forms.Button
    Friend WithEvents lblTo As System.Windows.Forms.Label
    Friend WithEvents lblFrom As System.Windows.Forms.Label
    Friend WithEvents lbl_duration As System.Windows.Forms.Label
    Friend WithEvents lbldate As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Uc_gst_return_briefsmry1 As LanroRo.uc_gst_return_briefsmry

End Class
