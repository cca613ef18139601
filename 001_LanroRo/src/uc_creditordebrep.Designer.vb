<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class uc_creditordebrep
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
        Me.lblCreDeb = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.cmbstate = New System.Windows.Forms.ComboBox()
        Me.lblState = New System.Windows.Forms.Label()
        Me.lblSearch = New System.Windows.Forms.Label()
        Me.btnviewdeb = New System.Windows.Forms.Button()
        Me.btnviewcre = New System.Windows.Forms.Button()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblCreDeb
        '
        Me.lblCreDeb.AutoSize = True
        Me.lblCreDeb.BackColor = System.Drawing.Color.Transparent
        Me.lblCreDeb.Font = New System.Drawing.Font("Calisto MT", 13.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCreDeb.ForeColor = System.Drawing.Color.Black
        Me.lblCreDeb.Location = New System.Drawing.Point(56, 15)
        Me.lblCreDeb.Name = "lblCreDeb"
        Me.lblCreDeb.Size = New System.Drawing.Size(230, 21)
        Me.lblCreDeb.TabIndex = 135
        Me.lblCreDeb.Text = "Creditor && Debitor Report"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.cmbstate)
        Me.Panel1.Controls.Add(Me.lblState)
        Me.Panel1.Controls.Add(Me.lblSearch)
        Me.Panel1.Location = New System.Drawing.Point(31, 30)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(545, 105)
        Me.Panel1.TabIndex = 136
        '
        'cmbstate
        '
        Me.cmbstate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbstate.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbstate.FormattingEnabled = True
        Me.cmbstate.Items.AddRange(New Object() {"Andaman and Nicobar Islands", "Andhra Pradesh", "Arunachal Pradesh", "Assam", "Bihar", "Chandigarh", "Chhattisgarh", "Delhi", "Goa", "Gujarat", "Haryana", "Himachal Pradesh", "Jammu and Kashmir", "Jharkhand", "Karnataka", "Kerala", "Lakshadweep", "Madhya Pradesh", "Maharashtra", "Manipur", "Meghalaya", "Mizoram", "Nagaland", "Odisha", "Puducherry", "Punjab", "Rajasthan", "Sikkim", "Tamil Nadu", "Telangana", "Tripura", "Uttar Pradesh", "Uttarakhand", "West Bengal"})
        Me.cmbstate.Location = New System.Drawing.Point(193, 52)
        Me.cmbstate.Name = "cmbstate"
        Me.cmbstate.Size = New System.Drawing.Size(200, 23)
        Me.cmbstate.TabIndex = 125
        '
        'lblState
        '
        Me.lblState.AutoSize = True
        Me.lblState.BackColor = System.Drawing.Color.White
        Me.lblState.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblState.Location = New System.Drawing.Point(190, 30)
        Me.lblState.Name = "lblState"
        Me.lblState.Size = New System.Drawing.Size(40, 17)
        Me.lblState.TabIndex = 119
        Me.lblState.Text = "State"
        '
        'lblSearch
        '
        Me.lblSearch.AutoSize = True
        Me.lblSearch.BackColor = System.Drawing.Color.White
        Me.lblSearch.Font = New System.Drawing.Font("Calisto MT", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSearch.Location = New System.Drawing.Point(45, 52)
        Me.lblSearch.Name = "lblSearch"
        Me.lblSearch.Size = New System.Drawing.Size(91, 20)
        Me.lblSearch.TabIndex = 117
        Me.lblSearch.Text = "Search  by :"
        '
        'btnviewdeb
        '
        Me.btnviewdeb.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.btnviewdeb.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnviewdeb.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnviewdeb.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnviewdeb.Location = New System.Drawing.Point(272, 139)
        Me.btnviewdeb.Name = "btnviewdeb"
        Me.btnviewdeb.Size = New System.Drawing.Size(150, 30)
        Me.btnviewdeb.TabIndex = 137
        Me.btnviewdeb.Text = "View Debitors"
        Me.btnviewdeb.UseVisualStyleBackColor = False
        '
        'btnviewcre
        '
        Me.btnviewcre.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.btnviewcre.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnviewcre.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnviewcre.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnviewcre.Location = New System.Drawing.Point(426, 139)
        Me.btnviewcre.Name = "btnviewcre"
        Me.btnviewcre.Size = New System.Drawing.Size(150, 30)
        Me.btnviewcre.TabIndex = 138
        Me.btnviewcre.Text = "View Creditors"
        Me.btnviewcre.UseVisualStyleBackColor = False
        '
        'uc_creditordebrep
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Controls.Add(Me.lblCreDeb)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.btnviewdeb)
        Me.Controls.Add(Me.btnviewcre)
        Me.Name = "uc_creditordebrep"
        Me.Size = New System.Drawing.Size(606, 178)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblCreDeb As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents cmbstate As System.Windows.Forms.ComboBox
    Friend WithEvents lblState As System.Windows.Forms.Label
    Friend WithEvents lblSearch As System.Windows.Forms.Label
    Friend WithEvents btnviewdeb As System.Windows.Forms.Button
    Friend WithEvents btnviewcre As System.Windows.Forms.Button

End Class
