<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class uc_gstr3B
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(uc_gstr3B))
        Me.lbl_seach = New System.Windows.Forms.Label()
        Me.txtgstin = New System.Windows.Forms.TextBox()
        Me.txtcmpny = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.dgvGSTR = New System.Windows.Forms.DataGridView()
        Me.description = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.totalTaxable = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IntegratedTax = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CentralTax = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StateTax = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dtpTo = New System.Windows.Forms.DateTimePicker()
        Me.dtpFrom = New System.Windows.Forms.DateTimePicker()
        Me.lblTo = New System.Windows.Forms.Label()
        Me.lblFrom = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.btnshow = New System.Windows.Forms.Button()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Uc_gstr3BSmry1 = New LanroRo.uc_gstr3BSmry()
        CType(Me.dgvGSTR, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'lbl_seach
        '
        Me.lbl_seach.AutoSize = True
        Me.lbl_seach.BackColor = System.Drawing.Color.White
        Me.lbl_seach.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_seach.ForeColor = System.Drawing.Color.Black
        Me.lbl_seach.Location = New System.Drawing.Point(204, 177)
        Me.lbl_seach.Name = "lbl_seach"
        Me.lbl_seach.Size = New System.Drawing.Size(74, 17)
        Me.lbl_seach.TabIndex = 5
        Me.lbl_seach.Text = "GSTIN No."
        '
        'txtgstin
        '
        Me.txtgstin.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtgstin.Location = New System.Drawing.Point(417, 171)
        Me.txtgstin.Name = "txtgstin"
        Me.txtgstin.Size = New System.Drawing.Size(207, 23)
        Me.txtgstin.TabIndex = 6
        '
        'txtcmpny
        '
        Me.txtcmpny.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcmpny.Location = New System.Drawing.Point(235, 143)
        Me.txtcmpny.Name = "txtcmpny"
        Me.txtcmpny.Size = New System.Drawing.Size(207, 23)
        Me.txtcmpny.TabIndex = 8
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(22, 149)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(194, 17)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "Legal Name of Registered Person "
        '
        'dgvGSTR
        '
        Me.dgvGSTR.AllowUserToAddRows = False
        Me.dgvGSTR.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvGSTR.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgvGSTR.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(110, Byte), Integer))
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvGSTR.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.dgvGSTR.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.[AutoSize]
        Me.dgvGSTR.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.description, Me.totalTaxable, Me.IntegratedTax, Me.CentralTax, Me.StateTax})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvGSTR.DefaultCellStyle = DataGridViewCellStyle2
        Me.dgvGSTR.EnableHeadersVisualStyles = False
        Me.dgvGSTR.Location = New System.Drawing.Point(210, 277)
        Me.dgvGSTR.Name = "dgvGSTR"
        Me.dgvGSTR.ReadOnly = True
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.ButtonShadow
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvGSTR.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.dgvGSTR.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvGSTR.Size = New System.Drawing.Size(890, 220)
        Me.dgvGSTR.TabIndex = 9
        '
        'description
        '
        Me.description.HeaderText = "Description"
        Me.description.Name = "description"
        Me.description.ReadOnly = True
        '
        'totalTaxable
        '
        Me.totalTaxable.HeaderText = "Total Taxable Value"
        Me.totalTaxable.Name = "totalTaxable"
        Me.totalTaxable.ReadOnly = True
        '
        'IntegratedTax
        '
        Me.IntegratedTax.HeaderText = "Integrated Tax"
        Me.IntegratedTax.Name = "IntegratedTax"
        Me.IntegratedTax.ReadOnly = True
        '
        'CentralTax
        '
        Me.CentralTax.HeaderText = "Central Tax"
        Me.CentralTax.Name = "CentralTax"
        Me.CentralTax.ReadOnly = True
        '
        'StateTax
        '
        Me.StateTax.HeaderText = "State Tax"
        Me.StateTax.Name = "StateTax"
        Me.StateTax.ReadOnly = True
        '
        'dtpTo
        '
        Me.dtpTo.CalendarFont = New System.Drawing.Font("Calisto MT", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpTo.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpTo.Location = New System.Drawing.Point(174, 50)
        Me.dtpTo.Name = "dtpTo"
        Me.dtpTo.Size = New System.Drawing.Size(124, 20)
        Me.dtpTo.TabIndex = 238
        '
        'dtpFrom
        '
        Me.dtpFrom.CalendarFont = New System.Drawing.Font("Calisto MT", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpFrom.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpFrom.Location = New System.Drawing.Point(25, 50)
        Me.dtpFrom.Name = "dtpFrom"
        Me.dtpFrom.Size = New System.Drawing.Size(129, 20)
        Me.dtpFrom.TabIndex = 237
        '
        'lblTo
        '
        Me.lblTo.AutoSize = True
        Me.lblTo.BackColor = System.Drawing.Color.Transparent
        Me.lblTo.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTo.ForeColor = System.Drawing.Color.Black
        Me.lblTo.Location = New System.Drawing.Point(171, 29)
        Me.lblTo.Name = "lblTo"
        Me.lblTo.Size = New System.Drawing.Size(28, 17)
        Me.lblTo.TabIndex = 236
        Me.lblTo.Text = "To:"
        '
        'lblFrom
        '
        Me.lblFrom.AutoSize = True
        Me.lblFrom.BackColor = System.Drawing.Color.Transparent
        Me.lblFrom.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFrom.ForeColor = System.Drawing.Color.Black
        Me.lblFrom.Location = New System.Drawing.Point(22, 29)
        Me.lblFrom.Name = "lblFrom"
        Me.lblFrom.Size = New System.Drawing.Size(44, 17)
        Me.lblFrom.TabIndex = 235
        Me.lblFrom.Text = "From:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.White
        Me.Label4.Font = New System.Drawing.Font("Calisto MT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(203, 59)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(151, 24)
        Me.Label4.TabIndex = 234
        Me.Label4.Text = "GST Return 3B"
        '
        'Panel2
        '
        Me.Panel2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.btnshow)
        Me.Panel2.Controls.Add(Me.dtpFrom)
        Me.Panel2.Controls.Add(Me.txtcmpny)
        Me.Panel2.Controls.Add(Me.dtpTo)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Controls.Add(Me.lblFrom)
        Me.Panel2.Controls.Add(Me.lblTo)
        Me.Panel2.Location = New System.Drawing.Point(181, 69)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(949, 471)
        Me.Panel2.TabIndex = 239
        '
        'btnshow
        '
        Me.btnshow.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.btnshow.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnshow.FlatAppearance.BorderSize = 0
        Me.btnshow.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnshow.Font = New System.Drawing.Font("Sitka Text", 9.749999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnshow.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnshow.Location = New System.Drawing.Point(362, 36)
        Me.btnshow.Name = "btnshow"
        Me.btnshow.Size = New System.Drawing.Size(100, 30)
        Me.btnshow.TabIndex = 230
        Me.btnshow.Text = "SHOW"
        Me.btnshow.UseVisualStyleBackColor = False
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Calisto MT", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Red
        Me.Label13.Location = New System.Drawing.Point(211, 502)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(242, 15)
        Me.Label13.TabIndex = 240
        Me.Label13.Text = "*Double click on row for tax payable details" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Uc_gstr3BSmry1
        '
        Me.Uc_gstr3BSmry1.BackgroundImage = CType(resources.GetObject("Uc_gstr3BSmry1.BackgroundImage"), System.Drawing.Image)
        Me.Uc_gstr3BSmry1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Uc_gstr3BSmry1.Location = New System.Drawing.Point(0, 0)
        Me.Uc_gstr3BSmry1.Name = "Uc_gstr3BSmry1"
        Me.Uc_gstr3BSmry1.Size = New System.Drawing.Size(1310, 612)
        Me.Uc_gstr3BSmry1.TabIndex = 242
        '
        'uc_gstr3B
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Controls.Add(Me.Uc_gstr3BSmry1)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.dgvGSTR)
        Me.Controls.Add(Me.txtgstin)
        Me.Controls.Add(Me.lbl_seach)
        Me.Controls.Add(Me.Panel2)
        Me.Name = "uc_gstr3B"
        Me.Size = New System.Drawing.Size(1310, 578)
        CType(Me.dgvGSTR, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lbl_seach As System.Windows.Forms.Label
    Friend WithEvents txtgstin As System.Windows.Forms.TextBox
    Friend WithEvents txtcmpny As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents dgvGSTR As System.Windows.Forms.DataGridView
    Friend WithEvents dtpTo As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpFrom As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblTo As System.Windows.Forms.Label
    Friend WithEvents lblFrom As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents btnshow As System.Windows.Forms.Button
    Friend WithEvents description As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents totalTaxable As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IntegratedTax As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CentralTax As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StateTax As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Uc_gstr3BSmry1 As LanroRo.uc_gstr3BSmry
End Class
