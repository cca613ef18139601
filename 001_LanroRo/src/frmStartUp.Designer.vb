<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmStartUp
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.rdb_have_serial = New System.Windows.Forms.RadioButton()
        Me.rdb_not_serial = New System.Windows.Forms.RadioButton()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.BtnRegi = New System.Windows.Forms.Button()
        Me.Btn_Cancel = New System.Windows.Forms.Button()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Calisto MT", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(130, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(236, 18)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Welcome to  ""BeltaRen EasySell""."
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Calisto MT", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(60, 50)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(372, 18)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Please register the product before its first use."
        '
        'rdb_have_serial
        '
        Me.rdb_have_serial.AutoSize = True
        Me.rdb_have_serial.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdb_have_serial.Location = New System.Drawing.Point(7, 5)
        Me.rdb_have_serial.Name = "rdb_have_serial"
        Me.rdb_have_serial.Size = New System.Drawing.Size(121, 21)
        Me.rdb_have_serial.TabIndex = 2
        Me.rdb_have_serial.TabStop = True
        Me.rdb_have_serial.Text = "I have Serial Key."
        Me.rdb_have_serial.UseVisualStyleBackColor = True
        '
        'rdb_not_serial
        '
        Me.rdb_not_serial.AutoSize = True
        Me.rdb_not_serial.Font = New System.Drawing.Font("Calisto MT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdb_not_serial.Location = New System.Drawing.Point(155, 5)
        Me.rdb_not_serial.Name = "rdb_not_serial"
        Me.rdb_not_serial.Size = New System.Drawing.Size(154, 21)
        Me.rdb_not_serial.TabIndex = 3
        Me.rdb_not_serial.TabStop = True
        Me.rdb_not_serial.Text = "I don't have Serial Key."
        Me.rdb_not_serial.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.rdb_not_serial)
        Me.Panel1.Controls.Add(Me.rdb_have_serial)
        Me.Panel1.Location = New System.Drawing.Point(90, 85)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(315, 31)
        Me.Panel1.TabIndex = 4
        '
        'BtnRegi
        '
        Me.BtnRegi.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.BtnRegi.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnRegi.FlatAppearance.BorderSize = 0
        Me.BtnRegi.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnRegi.Font = New System.Drawing.Font("Sitka Text", 9.749999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnRegi.ForeColor = System.Drawing.Color.White
        Me.BtnRegi.Location = New System.Drawing.Point(130, 130)
        Me.BtnRegi.Name = "BtnRegi"
        Me.BtnRegi.Size = New System.Drawing.Size(113, 30)
        Me.BtnRegi.TabIndex = 5
        Me.BtnRegi.Text = "NEXT"
        Me.BtnRegi.UseVisualStyleBackColor = False
        '
        'Btn_Cancel
        '
        Me.Btn_Cancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(73, Byte), Integer))
        Me.Btn_Cancel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Cancel.FlatAppearance.BorderSize = 0
        Me.Btn_Cancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_Cancel.Font = New System.Drawing.Font("Sitka Text", 9.749999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cancel.ForeColor = System.Drawing.Color.White
        Me.Btn_Cancel.Location = New System.Drawing.Point(253, 130)
        Me.Btn_Cancel.Name = "Btn_Cancel"
        Me.Btn_Cancel.Size = New System.Drawing.Size(113, 30)
        Me.Btn_Cancel.TabIndex = 6
        Me.Btn_Cancel.Text = "CANCEL"
        Me.Btn_Cancel.UseVisualStyleBackColor = False
        '
        'frmStartUp
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(496, 176)
        Me.Controls.Add(Me.Btn_Cancel)
        Me.Controls.Add(Me.BtnRegi)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmStartUp"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "BeltaRen EasySell"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents rdb_have_serial As System.Windows.Forms.RadioButton
    Friend WithEvents rdb_not_serial As System.Windows.Forms.RadioButton
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents BtnRegi As System.Windows.Forms.Button
    Friend WithEvents Btn_Cancel As System.Windows.Forms.Button
End Class
