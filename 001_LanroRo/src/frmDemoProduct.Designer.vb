<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDemoProduct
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
        Me.btn_demo = New System.Windows.Forms.Button()
        Me.BtnRegi = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Calisto MT", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(70, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(356, 18)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "You are using the Demo of  ""BeltaRen EasySell""."
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Calisto MT", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(40, 50)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(410, 18)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Request a demo key, or register if you have a serial key."
        '
        'btn_demo
        '
        Me.btn_demo.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.btn_demo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_demo.FlatAppearance.BorderSize = 0
        Me.btn_demo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_demo.Font = New System.Drawing.Font("Sitka Text", 9.749999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_demo.ForeColor = System.Drawing.Color.White
        Me.btn_demo.Location = New System.Drawing.Point(130, 90)
        Me.btn_demo.Name = "btn_demo"
        Me.btn_demo.Size = New System.Drawing.Size(113, 30)
        Me.btn_demo.TabIndex = 2
        Me.btn_demo.Text = "REQUEST DEMO"
        Me.btn_demo.UseVisualStyleBackColor = False
        '
        'BtnRegi
        '
        Me.BtnRegi.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.BtnRegi.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnRegi.FlatAppearance.BorderSize = 0
        Me.BtnRegi.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnRegi.Font = New System.Drawing.Font("Sitka Text", 9.749999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnRegi.ForeColor = System.Drawing.Color.White
        Me.BtnRegi.Location = New System.Drawing.Point(253, 90)
        Me.BtnRegi.Name = "BtnRegi"
        Me.BtnRegi.Size = New System.Drawing.Size(113, 30)
        Me.BtnRegi.TabIndex = 3
        Me.BtnRegi.Text = "REGISTER"
        Me.BtnRegi.UseVisualStyleBackColor = False
        '
        'frmDemoProduct
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(496, 136)
        Me.Controls.Add(Me.BtnRegi)
        Me.Controls.Add(Me.btn_demo)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmDemoProduct"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "BeltaRen EasySell"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btn_demo As System.Windows.Forms.Button
    Friend WithEvents BtnRegi As System.Windows.Forms.Button
End Class
