<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class uc_dashboard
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
        Dim ChartArea1 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Series1 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lbltotsale = New System.Windows.Forms.Label()
        Me.lblsale = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.lbltotgst = New System.Windows.Forms.Label()
        Me.lblgst = New System.Windows.Forms.Label()
        Me.lbltrans = New System.Windows.Forms.Label()
        Me.dgvtranshistory = New System.Windows.Forms.DataGridView()
        Me.trans_date = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.trans_item = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.trans_qty = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.trans_price = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.trans_cust = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.lblchart = New System.Windows.Forms.Label()
        Me.Chart1 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.lblitems = New System.Windows.Forms.Label()
        Me.dgvitems = New System.Windows.Forms.DataGridView()
        Me.item_name = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.pur_price = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.gst = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.qty_unit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.dgvtranshistory, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvitems, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.lbltotsale)
        Me.Panel1.Controls.Add(Me.lblsale)
        Me.Panel1.Location = New System.Drawing.Point(40, 20)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(280, 75)
        Me.Panel1.TabIndex = 0
        '
        'lbltotsale
        '
        Me.lbltotsale.AutoSize = True
        Me.lbltotsale.Font = New System.Drawing.Font("Calisto MT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltotsale.ForeColor = System.Drawing.Color.Black
        Me.lbltotsale.Location = New System.Drawing.Point(12, 36)
        Me.lbltotsale.Name = "lbltotsale"
        Me.lbltotsale.Size = New System.Drawing.Size(22, 24)
        Me.lbltotsale.TabIndex = 1
        Me.lbltotsale.Text = "0"
        '
        'lblsale
        '
        Me.lblsale.AutoSize = True
        Me.lblsale.Font = New System.Drawing.Font("Calisto MT", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblsale.ForeColor = System.Drawing.Color.Black
        Me.lblsale.Location = New System.Drawing.Point(12, 8)
        Me.lblsale.Name = "lblsale"
        Me.lblsale.Size = New System.Drawing.Size(98, 20)
        Me.lblsale.TabIndex = 0
        Me.lblsale.Text = "Today's Sale"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.lbltotgst)
        Me.Panel2.Controls.Add(Me.lblgst)
        Me.Panel2.Location = New System.Drawing.Point(340, 20)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(280, 75)
        Me.Panel2.TabIndex = 1
        '
        'lbltotgst
        '
        Me.lbltotgst.AutoSize = True
        Me.lbltotgst.Font = New System.Drawing.Font("Calisto MT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltotgst.ForeColor = System.Drawing.Color.Black
        Me.lbltotgst.Location = New System.Drawing.Point(12, 36)
        Me.lbltotgst.Name = "lbltotgst"
        Me.lbltotgst.Size = New System.Drawing.Size(22, 24)
        Me.lbltotgst.TabIndex = 1
        Me.lbltotgst.Text = "0"
        '
        'lblgst
        '
        Me.lblgst.AutoSize = True
        Me.lblgst.Font = New System.Drawing.Font("Calisto MT", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblgst.ForeColor = System.Drawing.Color.Black
        Me.lblgst.Location = New System.Drawing.Point(12, 8)
        Me.lblgst.Name = "lblgst"
        Me.lblgst.Size = New System.Drawing.Size(96, 20)
        Me.lblgst.TabIndex = 0
        Me.lblgst.Text = "Today's GST"
        '
        'lbltrans
        '
        Me.lbltrans.AutoSize = True
        Me.lbltrans.BackColor = System.Drawing.Color.Transparent
        Me.lbltrans.Font = New System.Drawing.Font("Calisto MT", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltrans.ForeColor = System.Drawing.Color.Black
        Me.lbltrans.Location = New System.Drawing.Point(40, 110)
        Me.lbltrans.Name = "lbltrans"
        Me.lbltrans.Size = New System.Drawing.Size(207, 20)
        Me.lbltrans.TabIndex = 2
        Me.lbltrans.Text = "Transactions of this Month"
        '
        'dgvtranshistory
        '
        Me.dgvtranshistory.AllowUserToAddRows = False
        Me.dgvtranshistory.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgvtranshistory.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(110, Byte), Integer))
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvtranshistory.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.dgvtranshistory.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvtranshistory.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.trans_date, Me.trans_item, Me.trans_qty, Me.trans_price, Me.trans_cust})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Calisto MT", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvtranshistory.DefaultCellStyle = DataGridViewCellStyle2
        Me.dgvtranshistory.EnableHeadersVisualStyles = False
        Me.dgvtranshistory.Location = New System.Drawing.Point(40, 135)
        Me.dgvtranshistory.Name = "dgvtranshistory"
        Me.dgvtranshistory.ReadOnly = True
        Me.dgvtranshistory.RowHeadersVisible = False
        Me.dgvtranshistory.Size = New System.Drawing.Size(580, 450)
        Me.dgvtranshistory.TabIndex = 3
        '
        'trans_date
        '
        Me.trans_date.HeaderText = "Date"
        Me.trans_date.Name = "trans_date"
        Me.trans_date.ReadOnly = True
        '
        'trans_item
        '
        Me.trans_item.HeaderText = "Item Name"
        Me.trans_item.Name = "trans_item"
        Me.trans_item.ReadOnly = True
        '
        'trans_qty
        '
        Me.trans_qty.HeaderText = "Quantity"
        Me.trans_qty.Name = "trans_qty"
        Me.trans_qty.ReadOnly = True
        '
        'trans_price
        '
        Me.trans_price.HeaderText = "Price"
        Me.trans_price.Name = "trans_price"
        Me.trans_price.ReadOnly = True
        '
        'trans_cust
        '
        Me.trans_cust.HeaderText = "Customer Name"
        Me.trans_cust.Name = "trans_cust"
        Me.trans_cust.ReadOnly = True
        '
        'lblchart
        '
        Me.lblchart.AutoSize = True
        Me.lblchart.BackColor = System.Drawing.Color.Transparent
        Me.lblchart.Font = New System.Drawing.Font("Calisto MT", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblchart.ForeColor = System.Drawing.Color.Black
        Me.lblchart.Location = New System.Drawing.Point(660, 20)
        Me.lblchart.Name = "lblchart"
        Me.lblchart.Size = New System.Drawing.Size(209, 20)
        Me.lblchart.TabIndex = 4
        Me.lblchart.Text = "Today's Sales by Customer"
        '
        'Chart1
        '
        ChartArea1.Name = "ChartArea1"
        Me.Chart1.ChartAreas.Add(ChartArea1)
        Me.Chart1.Location = New System.Drawing.Point(660, 45)
        Me.Chart1.Name = "Chart1"
        Series1.ChartArea = "ChartArea1"
        Series1.Name = "Series1"
        Me.Chart1.Series.Add(Series1)
        Me.Chart1.Size = New System.Drawing.Size(610, 260)
        Me.Chart1.TabIndex = 5
        Me.Chart1.Text = "Chart1"
        '
        'lblitems
        '
        Me.lblitems.AutoSize = True
        Me.lblitems.BackColor = System.Drawing.Color.Transparent
        Me.lblitems.Font = New System.Drawing.Font("Calisto MT", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblitems.ForeColor = System.Drawing.Color.Black
        Me.lblitems.Location = New System.Drawing.Point(660, 320)
        Me.lblitems.Name = "lblitems"
        Me.lblitems.Size = New System.Drawing.Size(214, 20)
        Me.lblitems.TabIndex = 6
        Me.lblitems.Text = "Items Running Out of Stock"
        '
        'dgvitems
        '
        Me.dgvitems.AllowUserToAddRows = False
        Me.dgvitems.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgvitems.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(110, Byte), Integer))
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvitems.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.dgvitems.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvitems.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.item_name, Me.pur_price, Me.gst, Me.qty_unit})
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Calisto MT", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvitems.DefaultCellStyle = DataGridViewCellStyle4
        Me.dgvitems.EnableHeadersVisualStyles = False
        Me.dgvitems.Location = New System.Drawing.Point(660, 345)
        Me.dgvitems.Name = "dgvitems"
        Me.dgvitems.ReadOnly = True
        Me.dgvitems.RowHeadersVisible = False
        Me.dgvitems.Size = New System.Drawing.Size(610, 240)
        Me.dgvitems.TabIndex = 7
        '
        'item_name
        '
        Me.item_name.HeaderText = "Item Name"
        Me.item_name.Name = "item_name"
        Me.item_name.ReadOnly = True
        '
        'pur_price
        '
        Me.pur_price.HeaderText = "Purchase Price"
        Me.pur_price.Name = "pur_price"
        Me.pur_price.ReadOnly = True
        '
        'gst
        '
        Me.gst.HeaderText = "GST (%)"
        Me.gst.Name = "gst"
        Me.gst.ReadOnly = True
        '
        'qty_unit
        '
        Me.qty_unit.HeaderText = "Quantity"
        Me.qty_unit.Name = "qty_unit"
        Me.qty_unit.ReadOnly = True
        '
        'uc_dashboard
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.lbltrans)
        Me.Controls.Add(Me.dgvtranshistory)
        Me.Controls.Add(Me.lblchart)
        Me.Controls.Add(Me.Chart1)
        Me.Controls.Add(Me.lblitems)
        Me.Controls.Add(Me.dgvitems)
        Me.Name = "uc_dashboard"
        Me.Size = New System.Drawing.Size(1310, 612)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.dgvtranshistory, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvitems, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lbltotsale As System.Windows.Forms.Label
    Friend WithEvents lblsale As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents lbltotgst As System.Windows.Forms.Label
    Friend WithEvents lblgst As System.Windows.Forms.Label
    Friend WithEvents lbltrans As System.Windows.Forms.Label
    Friend WithEvents dgvtranshistory As System.Windows.Forms.DataGridView
    Friend WithEvents trans_date As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents trans_item As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents trans_qty As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents trans_price As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents trans_cust As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents lblchart As System.Windows.Forms.Label
    Friend WithEvents Chart1 As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents lblitems As System.Windows.Forms.Label
    Friend WithEvents dgvitems As System.Windows.Forms.DataGridView
    Friend WithEvents item_name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents pur_price As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents gst As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents qty_unit As System.Windows.Forms.DataGridViewTextBoxColumn

End Class
