<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Uc_addUnit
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
        Me.Laelsubunt = New System.Windows.Forms.Label()
        Me.lbl_hassub = New System.Windows.Forms.Label()
        Me.label1 = New System.Windows.Forms.Label()
        Me.lblsubunitname = New System.Windows.Forms.Label()
        Me.lblunitqty = New System.Windows.Forms.Label()
        Me.lbl_unitname = New System.Windows.Forms.Label()
        Me.lblequal = New System.Windows.Forms.Label()
        Me.txtbsubuname = New System.Windows.Forms.TextBox()
        Me.txtbuname = New System.Windows.Forms.TextBox()
        Me.lblsubunitqty = New System.Windows.Forms.TextBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.chck_hassubunit = New System.Windows.Forms.CheckBox()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.btncan = New System.Windows.Forms.Button()
        Me.ttp_chk_sub = New System.Windows.Forms.ToolTip(Me.components)
        Me.ttp_save = New System.Windows.Forms.ToolTip(Me.components)
        Me.ttp_can = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Laelsubunt
        '
        Me.Laelsubunt.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Laelsubunt.AutoSize = True
        Me.Laelsubunt.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Laelsubunt.ForeColor = System.Drawing.Color.Black
        Me.Laelsubunt.Location = New System.Drawing.Point(49, 65)
        Me.Laelsubunt.Name = "Laelsubunt"
        Me.Laelsubunt.Size = New System.Drawing.Size(92, 17)
        Me.Laelsubunt.TabIndex = 18
        Me.Laelsubunt.Text = "Subunit Name"
        '
        'lbl_hassub
        '
        Me.lbl_hassub.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lbl_hassub.AutoSize = True
        Me.lbl_hassub.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_hassub.ForeColor = System.Drawing.Color.Black
        Me.lbl_hassub.Location = New System.Drawing.Point(49, 40)
        Me.lbl_hassub.Name = "lbl_hassub"
        Me.lbl_hassub.Size = New System.Drawing.Size(84, 17)
        Me.lbl_hassub.TabIndex = 17
        Me.lbl_hassub.Text = "Has Subunit "
        '
        'label1
        '
        Me.label1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.label1.AutoSize = True
        Me.label1.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label1.ForeColor = System.Drawing.Color.Black
        Me.label1.Location = New System.Drawing.Point(49, 12)
        Me.label1.Name = "label1"
        Me.label1.Size = New System.Drawing.Size(71, 17)
        Me.label1.TabIndex = 16
        Me.label1.Text = "Unit Name"
        '
        'lblsubunitname
        '
        Me.lblsubunitname.AutoSize = True
        Me.lblsubunitname.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblsubunitname.ForeColor = System.Drawing.Color.Black
        Me.lblsubunitname.Location = New System.Drawing.Point(187, 9)
        Me.lblsubunitname.Name = "lblsubunitname"
        Me.lblsubunitname.Size = New System.Drawing.Size(99, 17)
        Me.lblsubunitname.TabIndex = 21
        Me.lblsubunitname.Text = "Labelsubuname"
        '
        'lblunitqty
        '
        Me.lblunitqty.AutoSize = True
        Me.lblunitqty.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblunitqty.ForeColor = System.Drawing.Color.Black
        Me.lblunitqty.Location = New System.Drawing.Point(15, 7)
        Me.lblunitqty.Name = "lblunitqty"
        Me.lblunitqty.Size = New System.Drawing.Size(15, 17)
        Me.lblunitqty.TabIndex = 20
        Me.lblunitqty.Text = "1"
        '
        'lbl_unitname
        '
        Me.lbl_unitname.AutoSize = True
        Me.lbl_unitname.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_unitname.ForeColor = System.Drawing.Color.Black
        Me.lbl_unitname.Location = New System.Drawing.Point(36, 8)
        Me.lbl_unitname.Name = "lbl_unitname"
        Me.lbl_unitname.Size = New System.Drawing.Size(78, 17)
        Me.lbl_unitname.TabIndex = 19
        Me.lbl_unitname.Text = "Labeluname"
        '
        'lblequal
        '
        Me.lblequal.AutoSize = True
        Me.lblequal.Font = New System.Drawing.Font("Roboto", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblequal.ForeColor = System.Drawing.Color.Black
        Me.lblequal.Location = New System.Drawing.Point(113, 9)
        Me.lblequal.Name = "lblequal"
        Me.lblequal.Size = New System.Drawing.Size(14, 15)
        Me.lblequal.TabIndex = 22
        Me.lblequal.Text = "="
        '
        'txtbsubuname
        '
        Me.txtbsubuname.ForeColor = System.Drawing.Color.Black
        Me.txtbsubuname.Location = New System.Drawing.Point(162, 62)
        Me.txtbsubuname.Name = "txtbsubuname"
        Me.txtbsubuname.Size = New System.Drawing.Size(109, 23)
        Me.txtbsubuname.TabIndex = 3
        '
        'txtbuname
        '
        Me.txtbuname.ForeColor = System.Drawing.Color.Black
        Me.txtbuname.Location = New System.Drawing.Point(162, 12)
        Me.txtbuname.Name = "txtbuname"
        Me.txtbuname.Size = New System.Drawing.Size(109, 23)
        Me.txtbuname.TabIndex = 1
        '
        'lblsubunitqty
        '
        Me.lblsubunitqty.Font = New System.Drawing.Font("Roboto", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblsubunitqty.ForeColor = System.Drawing.Color.Black
        Me.lblsubunitqty.Location = New System.Drawing.Point(134, 4)
        Me.lblsubunitqty.Name = "lblsubunitqty"
        Me.lblsubunitqty.Size = New System.Drawing.Size(47, 23)
        Me.lblsubunitqty.TabIndex = 4
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.Controls.Add(Me.lblsubunitname)
        Me.Panel2.Controls.Add(Me.lblunitqty)
        Me.Panel2.Controls.Add(Me.lbl_unitname)
        Me.Panel2.Controls.Add(Me.lblequal)
        Me.Panel2.Controls.Add(Me.lblsubunitqty)
        Me.Panel2.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel2.Location = New System.Drawing.Point(28, 94)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(300, 32)
        Me.Panel2.TabIndex = 5
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Label37)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.chck_hassubunit)
        Me.Panel1.Controls.Add(Me.txtbsubuname)
        Me.Panel1.Controls.Add(Me.txtbuname)
        Me.Panel1.Controls.Add(Me.Laelsubunt)
        Me.Panel1.Controls.Add(Me.lbl_hassub)
        Me.Panel1.Controls.Add(Me.label1)
        Me.Panel1.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel1.Location = New System.Drawing.Point(37, 33)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(350, 146)
        Me.Panel1.TabIndex = 6
        '
        'chck_hassubunit
        '
        Me.chck_hassubunit.AutoSize = True
        Me.chck_hassubunit.Font = New System.Drawing.Font("Calisto MT", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chck_hassubunit.ForeColor = System.Drawing.Color.Black
        Me.chck_hassubunit.Location = New System.Drawing.Point(162, 42)
        Me.chck_hassubunit.Name = "chck_hassubunit"
        Me.chck_hassubunit.Size = New System.Drawing.Size(15, 14)
        Me.chck_hassubunit.TabIndex = 2
        Me.ttp_chk_sub.SetToolTip(Me.chck_hassubunit, "Click here add subunit")
        Me.chck_hassubunit.UseVisualStyleBackColor = True
        '
        'btnSave
        '
        Me.btnSave.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.btnSave.FlatAppearance.BorderColor = System.Drawing.Color.Coral
        Me.btnSave.FlatAppearance.BorderSize = 0
        Me.btnSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSave.Font = New System.Drawing.Font("Sitka Text", 9.749999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSave.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnSave.Location = New System.Drawing.Point(178, 184)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(102, 28)
        Me.btnSave.TabIndex = 5
        Me.btnSave.Text = "SAVE"
        Me.ttp_save.SetToolTip(Me.btnSave, "Click to add unit")
        Me.btnSave.UseVisualStyleBackColor = False
        '
        'btncan
        '
        Me.btncan.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btncan.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(73, Byte), Integer))
        Me.btncan.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btncan.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btncan.FlatAppearance.BorderSize = 0
        Me.btncan.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btncan.Font = New System.Drawing.Font("Sitka Text", 9.749999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btncan.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btncan.Location = New System.Drawing.Point(286, 184)
        Me.btncan.Name = "btncan"
        Me.btncan.Size = New System.Drawing.Size(102, 28)
        Me.btncan.TabIndex = 6
        Me.btncan.Text = "CANCEL"
        Me.ttp_can.SetToolTip(Me.btncan, "Click to move to list of units")
        Me.btncan.UseVisualStyleBackColor = False
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.BackColor = System.Drawing.Color.Transparent
        Me.Label37.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.Red
        Me.Label37.Location = New System.Drawing.Point(39, 12)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(11, 15)
        Me.Label37.TabIndex = 203
        Me.Label37.Text = "*"
        '
        'Uc_addUnit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.btncan)
        Me.Name = "Uc_addUnit"
        Me.Size = New System.Drawing.Size(427, 223)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Laelsubunt As System.Windows.Forms.Label
    Friend WithEvents lbl_hassub As System.Windows.Forms.Label
    Friend WithEvents label1 As System.Windows.Forms.Label
    Friend WithEvents lblsubunitname As System.Windows.Forms.Label
    Friend WithEvents lblunitqty As System.Windows.Forms.Label
    Friend WithEvents lbl_unitname As System.Windows.Forms.Label
    Friend WithEvents lblequal As System.Windows.Forms.Label
    Friend WithEvents txtbsubuname As System.Windows.Forms.TextBox
    Friend WithEvents txtbuname As System.Windows.Forms.TextBox
    Friend WithEvents lblsubunitqty As System.Windows.Forms.TextBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents chck_hassubunit As System.Windows.Forms.CheckBox
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btncan As System.Windows.Forms.Button
    Friend WithEvents ttp_chk_sub As System.Windows.Forms.ToolTip
    Friend WithEvents ttp_save As System.Windows.Forms.ToolTip
    Friend WithEvents ttp_can As System.Windows.Forms.ToolTip
    Friend WithEvents Label37 As System.Windows.Forms.Label
End Class
