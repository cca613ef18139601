<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_connectionSettings
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_connectionSettings))
		Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
		Me.txtpath = New System.Windows.Forms.TextBox()
		Me.btnBrowse = New System.Windows.Forms.Button()
		Me.btnConnect = New System.Windows.Forms.Button()
		Me.Label1 = New System.Windows.Forms.Label()
		Me.btnCancel = New System.Windows.Forms.Button()
		Me.Panel2 = New System.Windows.Forms.Panel()
		Me.btnChange = New System.Windows.Forms.Button()
		Me.Panel2.SuspendLayout()
		Me.SuspendLayout()
		'
		'txtpath
		'
		Me.txtpath.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtpath.Location = New System.Drawing.Point(138, 37)
		Me.txtpath.Name = "txtpath"
		Me.txtpath.Size = New System.Drawing.Size(167, 23)
		Me.txtpath.TabIndex = 30
		'
		'btnBrowse
		'
		Me.btnBrowse.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(30, Byte), Integer))
		Me.btnBrowse.FlatAppearance.BorderColor = System.Drawing.Color.Coral
		Me.btnBrowse.FlatAppearance.BorderSize = 0
		Me.btnBrowse.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.btnBrowse.Font = New System.Drawing.Font("Sitka Text", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btnBrowse.ForeColor = System.Drawing.SystemColors.ButtonHighlight
		Me.btnBrowse.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.btnBrowse.Location = New System.Drawing.Point(311, 34)
		Me.btnBrowse.Name = "btnBrowse"
		Me.btnBrowse.Size = New System.Drawing.Size(80, 30)
		Me.btnBrowse.TabIndex = 29
		Me.btnBrowse.Text = "BROWSE"
		Me.btnBrowse.UseVisualStyleBackColor = False
		'
		'btnConnect
		'
		Me.btnConnect.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(30, Byte), Integer))
		Me.btnConnect.FlatAppearance.BorderColor = System.Drawing.Color.Coral
		Me.btnConnect.FlatAppearance.BorderSize = 0
		Me.btnConnect.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.btnConnect.Font = New System.Drawing.Font("Sitka Text", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btnConnect.ForeColor = System.Drawing.SystemColors.ButtonHighlight
		Me.btnConnect.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.btnConnect.Location = New System.Drawing.Point(77, 100)
		Me.btnConnect.Name = "btnConnect"
		Me.btnConnect.Size = New System.Drawing.Size(110, 30)
		Me.btnConnect.TabIndex = 28
		Me.btnConnect.Text = "Test Connection"
		Me.btnConnect.UseVisualStyleBackColor = False
		'
		'Label1
		'
		Me.Label1.AutoSize = True
		Me.Label1.Font = New System.Drawing.Font("Calisto MT", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label1.ForeColor = System.Drawing.Color.Black
		Me.Label1.Location = New System.Drawing.Point(18, 37)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(111, 20)
		Me.Label1.TabIndex = 27
		Me.Label1.Text = "Database Path"
		'
		'btnCancel
		'
		Me.btnCancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(73, Byte), Integer))
		Me.btnCancel.FlatAppearance.BorderColor = System.Drawing.Color.Snow
		Me.btnCancel.FlatAppearance.BorderSize = 0
		Me.btnCancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.btnCancel.Font = New System.Drawing.Font("Sitka Text", 9.749999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btnCancel.ForeColor = System.Drawing.SystemColors.ButtonHighlight
		Me.btnCancel.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.btnCancel.Location = New System.Drawing.Point(299, 100)
		Me.btnCancel.Name = "btnCancel"
		Me.btnCancel.Size = New System.Drawing.Size(100, 30)
		Me.btnCancel.TabIndex = 26
		Me.btnCancel.Text = "CLOSE"
		Me.btnCancel.UseVisualStyleBackColor = False
		'
		'Panel2
		'
		Me.Panel2.BackColor = System.Drawing.Color.White
		Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Panel2.Controls.Add(Me.txtpath)
		Me.Panel2.Controls.Add(Me.btnBrowse)
		Me.Panel2.Controls.Add(Me.Label1)
		Me.Panel2.Controls.Add(Me.btnConnect)
		Me.Panel2.Controls.Add(Me.btnCancel)
		Me.Panel2.Controls.Add(Me.btnChange)
		Me.Panel2.Location = New System.Drawing.Point(2, 1)
		Me.Panel2.Name = "Panel2"
		Me.Panel2.Size = New System.Drawing.Size(415, 164)
		Me.Panel2.TabIndex = 17
		'
		'btnChange
		'
		Me.btnChange.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(30, Byte), Integer))
		Me.btnChange.FlatAppearance.BorderColor = System.Drawing.Color.Coral
		Me.btnChange.FlatAppearance.BorderSize = 0
		Me.btnChange.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.btnChange.Font = New System.Drawing.Font("Sitka Text", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btnChange.ForeColor = System.Drawing.SystemColors.ButtonHighlight
		Me.btnChange.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.btnChange.Location = New System.Drawing.Point(193, 100)
		Me.btnChange.Name = "btnChange"
		Me.btnChange.Size = New System.Drawing.Size(100, 30)
		Me.btnChange.TabIndex = 25
		Me.btnChange.Text = "Use Path"
		Me.btnChange.UseVisualStyleBackColor = False
		'
		'frm_connectionSettings
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackgroundImage = My.Resources.Resources.background_light
		Me.ClientSize = New System.Drawing.Size(419, 165)
		Me.Controls.Add(Me.Panel2)
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "frm_connectionSettings"
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "Database Connection"
		Me.Panel2.ResumeLayout(False)
		Me.Panel2.PerformLayout()
		Me.ResumeLayout(False)

	End Sub

	Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
	Friend WithEvents txtpath As System.Windows.Forms.TextBox
	Friend WithEvents btnBrowse As System.Windows.Forms.Button
    Friend WithEvents btnConnect As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnCancel As System.Windows.Forms.Button
	Friend WithEvents Panel2 As System.Windows.Forms.Panel
	Friend WithEvents btnChange As System.Windows.Forms.Button

End Class
