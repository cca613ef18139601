<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class uc_RTGS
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
        Me.dtpdateofissuse = New System.Windows.Forms.DateTimePicker()
        Me.txtbbankno = New System.Windows.Forms.TextBox()
        Me.txtbNo = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblNo = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'dtpdateofissuse
        '
        Me.dtpdateofissuse.Font = New System.Drawing.Font("Calisto MT", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpdateofissuse.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpdateofissuse.Location = New System.Drawing.Point(132, 87)
        Me.dtpdateofissuse.Name = "dtpdateofissuse"
        Me.dtpdateofissuse.Size = New System.Drawing.Size(129, 20)
        Me.dtpdateofissuse.TabIndex = 3
        '
        'txtbbankno
        '
        Me.txtbbankno.Font = New System.Drawing.Font("Calisto MT", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtbbankno.Location = New System.Drawing.Point(132, 57)
        Me.txtbbankno.Name = "txtbbankno"
        Me.txtbbankno.Size = New System.Drawing.Size(129, 20)
        Me.txtbbankno.TabIndex = 2
        '
        'txtbNo
        '
        Me.txtbNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtbNo.Font = New System.Drawing.Font("Calisto MT", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtbNo.Location = New System.Drawing.Point(132, 28)
        Me.txtbNo.Name = "txtbNo"
        Me.txtbNo.Size = New System.Drawing.Size(129, 20)
        Me.txtbNo.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Calisto MT", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(86, Byte), Integer), CType(CType(86, Byte), Integer), CType(CType(86, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(14, 85)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(92, 17)
        Me.Label3.TabIndex = 31
        Me.Label3.Text = "Date of Issue"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Calisto MT", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(86, Byte), Integer), CType(CType(86, Byte), Integer), CType(CType(86, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(14, 57)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(84, 17)
        Me.Label2.TabIndex = 30
        Me.Label2.Text = "Bank Name"
        '
        'lblNo
        '
        Me.lblNo.AutoSize = True
        Me.lblNo.BackColor = System.Drawing.Color.Transparent
        Me.lblNo.Font = New System.Drawing.Font("Calisto MT", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(86, Byte), Integer), CType(CType(86, Byte), Integer), CType(CType(86, Byte), Integer))
        Me.lblNo.Location = New System.Drawing.Point(14, 30)
        Me.lblNo.Name = "lblNo"
        Me.lblNo.Size = New System.Drawing.Size(58, 17)
        Me.lblNo.TabIndex = 29
        Me.lblNo.Text = "Ref No."
        '
        'uc_RTGS
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FloralWhite
        Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Controls.Add(Me.dtpdateofissuse)
        Me.Controls.Add(Me.txtbbankno)
        Me.Controls.Add(Me.txtbNo)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lblNo)
        Me.Name = "uc_RTGS"
        Me.Size = New System.Drawing.Size(270, 115)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents dtpdateofissuse As System.Windows.Forms.DateTimePicker
    Friend WithEvents txtbbankno As System.Windows.Forms.TextBox
    Friend WithEvents txtbNo As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblNo As System.Windows.Forms.Label
End Class
