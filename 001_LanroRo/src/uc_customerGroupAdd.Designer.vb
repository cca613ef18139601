<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class uc_customerGroupAdd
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
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.txtb_prcGrpC = New System.Windows.Forms.TextBox()
        Me.txtb_prcGrpB = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtb_prcGrpA = New System.Windows.Forms.TextBox()
        Me.lbl_grpA = New System.Windows.Forms.Label()
        Me.btncancel = New System.Windows.Forms.Button()
        Me.btn_Assign = New System.Windows.Forms.Button()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Calisto MT", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(32, 10)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(247, 22)
        Me.Label3.TabIndex = 77
        Me.Label3.Text = "Group Wise Sale Price Set "
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FloralWhite
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.txtb_prcGrpC)
        Me.Panel1.Controls.Add(Me.txtb_prcGrpB)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.txtb_prcGrpA)
        Me.Panel1.Controls.Add(Me.lbl_grpA)
        Me.Panel1.Location = New System.Drawing.Point(8, 23)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(370, 165)
        Me.Panel1.TabIndex = 76
        '
        'txtb_prcGrpC
        '
        Me.txtb_prcGrpC.BackColor = System.Drawing.Color.White
        Me.txtb_prcGrpC.Font = New System.Drawing.Font("Calisto MT", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtb_prcGrpC.Location = New System.Drawing.Point(135, 107)
        Me.txtb_prcGrpC.Name = "txtb_prcGrpC"
        Me.txtb_prcGrpC.Size = New System.Drawing.Size(185, 25)
        Me.txtb_prcGrpC.TabIndex = 3
        '
        'txtb_prcGrpB
        '
        Me.txtb_prcGrpB.BackColor = System.Drawing.Color.White
        Me.txtb_prcGrpB.Font = New System.Drawing.Font("Calisto MT", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtb_prcGrpB.Location = New System.Drawing.Point(135, 70)
        Me.txtb_prcGrpB.Name = "txtb_prcGrpB"
        Me.txtb_prcGrpB.Size = New System.Drawing.Size(185, 25)
        Me.txtb_prcGrpB.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Calisto MT", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(48, 114)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(67, 18)
        Me.Label2.TabIndex = 71
        Me.Label2.Text = "Group C"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Calisto MT", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(48, 76)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(66, 18)
        Me.Label1.TabIndex = 70
        Me.Label1.Text = "Group B"
        '
        'txtb_prcGrpA
        '
        Me.txtb_prcGrpA.BackColor = System.Drawing.Color.White
        Me.txtb_prcGrpA.Font = New System.Drawing.Font("Calisto MT", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtb_prcGrpA.Location = New System.Drawing.Point(135, 31)
        Me.txtb_prcGrpA.Name = "txtb_prcGrpA"
        Me.txtb_prcGrpA.Size = New System.Drawing.Size(185, 25)
        Me.txtb_prcGrpA.TabIndex = 1
        '
        'lbl_grpA
        '
        Me.lbl_grpA.AutoSize = True
        Me.lbl_grpA.BackColor = System.Drawing.Color.Transparent
        Me.lbl_grpA.Font = New System.Drawing.Font("Calisto MT", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_grpA.ForeColor = System.Drawing.Color.Black
        Me.lbl_grpA.Location = New System.Drawing.Point(48, 36)
        Me.lbl_grpA.Name = "lbl_grpA"
        Me.lbl_grpA.Size = New System.Drawing.Size(68, 18)
        Me.lbl_grpA.TabIndex = 69
        Me.lbl_grpA.Text = "Group A"
        '
        'btncancel
        '
        Me.btncancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(73, Byte), Integer))
        Me.btncancel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btncancel.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btncancel.FlatAppearance.BorderSize = 0
        Me.btncancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btncancel.Font = New System.Drawing.Font("Sitka Text", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btncancel.ForeColor = System.Drawing.Color.White
        Me.btncancel.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btncancel.Location = New System.Drawing.Point(285, 192)
        Me.btncancel.Name = "btncancel"
        Me.btncancel.Size = New System.Drawing.Size(91, 28)
        Me.btncancel.TabIndex = 5
        Me.btncancel.Text = "CANCEL"
        Me.btncancel.UseVisualStyleBackColor = False
        '
        'btn_Assign
        '
        Me.btn_Assign.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.btn_Assign.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Assign.FlatAppearance.BorderColor = System.Drawing.Color.Coral
        Me.btn_Assign.FlatAppearance.BorderSize = 0
        Me.btn_Assign.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_Assign.Font = New System.Drawing.Font("Sitka Text", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Assign.ForeColor = System.Drawing.Color.White
        Me.btn_Assign.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_Assign.Location = New System.Drawing.Point(188, 192)
        Me.btn_Assign.Name = "btn_Assign"
        Me.btn_Assign.Size = New System.Drawing.Size(91, 28)
        Me.btn_Assign.TabIndex = 4
        Me.btn_Assign.Text = "ASSIGN"
        Me.btn_Assign.UseVisualStyleBackColor = False
        '
        'uc_customerGroupAdd
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FloralWhite
        Me.Controls.Add(Me.btncancel)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.btn_Assign)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "uc_customerGroupAdd"
        Me.Size = New System.Drawing.Size(387, 231)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents btn_Assign As System.Windows.Forms.Button
    Friend WithEvents txtb_prcGrpC As System.Windows.Forms.TextBox
    Friend WithEvents txtb_prcGrpB As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtb_prcGrpA As System.Windows.Forms.TextBox
    Friend WithEvents lbl_grpA As System.Windows.Forms.Label
    Friend WithEvents btncancel As System.Windows.Forms.Button

End Class
