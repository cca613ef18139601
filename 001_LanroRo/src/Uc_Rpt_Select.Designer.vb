<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Uc_Rpt_Select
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Uc_Rpt_Select))
        Me.btnclose = New System.Windows.Forms.Button()
        Me.rdbtn_sal2 = New System.Windows.Forms.RadioButton()
        Me.rdbtn_sal1 = New System.Windows.Forms.RadioButton()
        Me.rdbtn_sal5 = New System.Windows.Forms.RadioButton()
        Me.btnSet = New System.Windows.Forms.Button()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.rdbtn_sal4 = New System.Windows.Forms.RadioButton()
        Me.rdbtn_sal3 = New System.Windows.Forms.RadioButton()
        Me.picb_sal_rpt1 = New System.Windows.Forms.PictureBox()
        Me.picb_pur_rpt2 = New System.Windows.Forms.PictureBox()
        Me.picb_sal_rpt5 = New System.Windows.Forms.PictureBox()
        Me.picb_sal_rpt4 = New System.Windows.Forms.PictureBox()
        Me.picb_sal_rpt3 = New System.Windows.Forms.PictureBox()
        Me.picb_sal_rpt3L = New System.Windows.Forms.PictureBox()
        Me.picb_sal_rpt4L = New System.Windows.Forms.PictureBox()
        Me.picb_sal_rpt5L = New System.Windows.Forms.PictureBox()
        Me.picb_pur_rpt2L = New System.Windows.Forms.PictureBox()
        Me.picb_sal_rpt1L = New System.Windows.Forms.PictureBox()
        Me.Panel1.SuspendLayout()
        CType(Me.picb_sal_rpt1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picb_pur_rpt2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picb_sal_rpt5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picb_sal_rpt4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picb_sal_rpt3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picb_sal_rpt3L, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picb_sal_rpt4L, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picb_sal_rpt5L, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picb_pur_rpt2L, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picb_sal_rpt1L, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnclose
        '
        Me.btnclose.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(73, Byte), Integer))
        Me.btnclose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnclose.FlatAppearance.BorderColor = System.Drawing.Color.Coral
        Me.btnclose.FlatAppearance.BorderSize = 0
        Me.btnclose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnclose.Font = New System.Drawing.Font("Sitka Text", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnclose.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnclose.Location = New System.Drawing.Point(94, 491)
        Me.btnclose.Name = "btnclose"
        Me.btnclose.Size = New System.Drawing.Size(79, 28)
        Me.btnclose.TabIndex = 72
        Me.btnclose.Text = "CLOSE"
        Me.btnclose.UseVisualStyleBackColor = False
        '
        'rdbtn_sal2
        '
        Me.rdbtn_sal2.AutoSize = True
        Me.rdbtn_sal2.Font = New System.Drawing.Font("Calisto MT", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdbtn_sal2.ForeColor = System.Drawing.Color.Black
        Me.rdbtn_sal2.Location = New System.Drawing.Point(50, 417)
        Me.rdbtn_sal2.Name = "rdbtn_sal2"
        Me.rdbtn_sal2.Size = New System.Drawing.Size(56, 19)
        Me.rdbtn_sal2.TabIndex = 61
        Me.rdbtn_sal2.TabStop = True
        Me.rdbtn_sal2.Text = "Type4"
        Me.rdbtn_sal2.UseVisualStyleBackColor = True
        '
        'rdbtn_sal1
        '
        Me.rdbtn_sal1.AutoSize = True
        Me.rdbtn_sal1.Font = New System.Drawing.Font("Calisto MT", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdbtn_sal1.ForeColor = System.Drawing.Color.Black
        Me.rdbtn_sal1.Location = New System.Drawing.Point(198, 417)
        Me.rdbtn_sal1.Name = "rdbtn_sal1"
        Me.rdbtn_sal1.Size = New System.Drawing.Size(56, 19)
        Me.rdbtn_sal1.TabIndex = 60
        Me.rdbtn_sal1.TabStop = True
        Me.rdbtn_sal1.Text = "Type5"
        Me.rdbtn_sal1.UseVisualStyleBackColor = True
        '
        'rdbtn_sal5
        '
        Me.rdbtn_sal5.AutoSize = True
        Me.rdbtn_sal5.Font = New System.Drawing.Font("Calisto MT", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdbtn_sal5.ForeColor = System.Drawing.Color.Black
        Me.rdbtn_sal5.Location = New System.Drawing.Point(349, 200)
        Me.rdbtn_sal5.Name = "rdbtn_sal5"
        Me.rdbtn_sal5.Size = New System.Drawing.Size(56, 19)
        Me.rdbtn_sal5.TabIndex = 59
        Me.rdbtn_sal5.TabStop = True
        Me.rdbtn_sal5.Text = "Type3"
        Me.rdbtn_sal5.UseVisualStyleBackColor = True
        '
        'btnSet
        '
        Me.btnSet.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.btnSet.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSet.FlatAppearance.BorderColor = System.Drawing.Color.Coral
        Me.btnSet.FlatAppearance.BorderSize = 0
        Me.btnSet.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSet.Font = New System.Drawing.Font("Sitka Text", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSet.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnSet.Location = New System.Drawing.Point(10, 491)
        Me.btnSet.Name = "btnSet"
        Me.btnSet.Size = New System.Drawing.Size(79, 28)
        Me.btnSet.TabIndex = 71
        Me.btnSet.Text = "SET"
        Me.btnSet.UseVisualStyleBackColor = False
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Calisto MT", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(20, 18)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(236, 22)
        Me.Label16.TabIndex = 64
        Me.Label16.Text = "Choose Report Templates"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.rdbtn_sal2)
        Me.Panel1.Controls.Add(Me.rdbtn_sal1)
        Me.Panel1.Controls.Add(Me.rdbtn_sal5)
        Me.Panel1.Controls.Add(Me.rdbtn_sal4)
        Me.Panel1.Controls.Add(Me.rdbtn_sal3)
        Me.Panel1.Controls.Add(Me.picb_sal_rpt1)
        Me.Panel1.Controls.Add(Me.picb_pur_rpt2)
        Me.Panel1.Controls.Add(Me.picb_sal_rpt5)
        Me.Panel1.Controls.Add(Me.picb_sal_rpt4)
        Me.Panel1.Controls.Add(Me.picb_sal_rpt3)
        Me.Panel1.Location = New System.Drawing.Point(10, 32)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(465, 455)
        Me.Panel1.TabIndex = 65
        '
        'rdbtn_sal4
        '
        Me.rdbtn_sal4.AutoSize = True
        Me.rdbtn_sal4.Font = New System.Drawing.Font("Calisto MT", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdbtn_sal4.ForeColor = System.Drawing.Color.Black
        Me.rdbtn_sal4.Location = New System.Drawing.Point(202, 200)
        Me.rdbtn_sal4.Name = "rdbtn_sal4"
        Me.rdbtn_sal4.Size = New System.Drawing.Size(56, 19)
        Me.rdbtn_sal4.TabIndex = 58
        Me.rdbtn_sal4.TabStop = True
        Me.rdbtn_sal4.Text = "Type2"
        Me.rdbtn_sal4.UseVisualStyleBackColor = True
        '
        'rdbtn_sal3
        '
        Me.rdbtn_sal3.AutoSize = True
        Me.rdbtn_sal3.Font = New System.Drawing.Font("Calisto MT", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdbtn_sal3.ForeColor = System.Drawing.Color.Black
        Me.rdbtn_sal3.Location = New System.Drawing.Point(48, 200)
        Me.rdbtn_sal3.Name = "rdbtn_sal3"
        Me.rdbtn_sal3.Size = New System.Drawing.Size(57, 19)
        Me.rdbtn_sal3.TabIndex = 57
        Me.rdbtn_sal3.TabStop = True
        Me.rdbtn_sal3.Text = "Type1"
        Me.rdbtn_sal3.UseVisualStyleBackColor = True
        '
        'picb_sal_rpt1
        '
        Me.picb_sal_rpt1.Image = My.Resources.Resources.sales1
        Me.picb_sal_rpt1.Location = New System.Drawing.Point(159, 237)
        Me.picb_sal_rpt1.Name = "picb_sal_rpt1"
        Me.picb_sal_rpt1.Size = New System.Drawing.Size(147, 172)
        Me.picb_sal_rpt1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picb_sal_rpt1.TabIndex = 55
        Me.picb_sal_rpt1.TabStop = False
        '
        'picb_pur_rpt2
        '
        Me.picb_pur_rpt2.Image = My.Resources.Resources.pur2
        Me.picb_pur_rpt2.Location = New System.Drawing.Point(6, 237)
        Me.picb_pur_rpt2.Name = "picb_pur_rpt2"
        Me.picb_pur_rpt2.Size = New System.Drawing.Size(147, 172)
        Me.picb_pur_rpt2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picb_pur_rpt2.TabIndex = 49
        Me.picb_pur_rpt2.TabStop = False
        '
        'picb_sal_rpt5
        '
        Me.picb_sal_rpt5.Image = CType(resources.GetObject("picb_sal_rpt5.Image"), System.Drawing.Image)
        Me.picb_sal_rpt5.Location = New System.Drawing.Point(311, 22)
        Me.picb_sal_rpt5.Name = "picb_sal_rpt5"
        Me.picb_sal_rpt5.Size = New System.Drawing.Size(147, 172)
        Me.picb_sal_rpt5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picb_sal_rpt5.TabIndex = 48
        Me.picb_sal_rpt5.TabStop = False
        '
        'picb_sal_rpt4
        '
        Me.picb_sal_rpt4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picb_sal_rpt4.Image = CType(resources.GetObject("picb_sal_rpt4.Image"), System.Drawing.Image)
        Me.picb_sal_rpt4.Location = New System.Drawing.Point(158, 22)
        Me.picb_sal_rpt4.Name = "picb_sal_rpt4"
        Me.picb_sal_rpt4.Size = New System.Drawing.Size(147, 172)
        Me.picb_sal_rpt4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picb_sal_rpt4.TabIndex = 47
        Me.picb_sal_rpt4.TabStop = False
        '
        'picb_sal_rpt3
        '
        Me.picb_sal_rpt3.Image = CType(resources.GetObject("picb_sal_rpt3.Image"), System.Drawing.Image)
        Me.picb_sal_rpt3.Location = New System.Drawing.Point(6, 22)
        Me.picb_sal_rpt3.Name = "picb_sal_rpt3"
        Me.picb_sal_rpt3.Size = New System.Drawing.Size(147, 172)
        Me.picb_sal_rpt3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picb_sal_rpt3.TabIndex = 46
        Me.picb_sal_rpt3.TabStop = False
        '
        'picb_sal_rpt3L
        '
        Me.picb_sal_rpt3L.Image = CType(resources.GetObject("picb_sal_rpt3L.Image"), System.Drawing.Image)
        Me.picb_sal_rpt3L.Location = New System.Drawing.Point(495, 33)
        Me.picb_sal_rpt3L.Name = "picb_sal_rpt3L"
        Me.picb_sal_rpt3L.Size = New System.Drawing.Size(478, 471)
        Me.picb_sal_rpt3L.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picb_sal_rpt3L.TabIndex = 66
        Me.picb_sal_rpt3L.TabStop = False
        '
        'picb_sal_rpt4L
        '
        Me.picb_sal_rpt4L.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picb_sal_rpt4L.Image = CType(resources.GetObject("picb_sal_rpt4L.Image"), System.Drawing.Image)
        Me.picb_sal_rpt4L.Location = New System.Drawing.Point(492, 29)
        Me.picb_sal_rpt4L.Name = "picb_sal_rpt4L"
        Me.picb_sal_rpt4L.Size = New System.Drawing.Size(480, 458)
        Me.picb_sal_rpt4L.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picb_sal_rpt4L.TabIndex = 67
        Me.picb_sal_rpt4L.TabStop = False
        '
        'picb_sal_rpt5L
        '
        Me.picb_sal_rpt5L.Image = CType(resources.GetObject("picb_sal_rpt5L.Image"), System.Drawing.Image)
        Me.picb_sal_rpt5L.Location = New System.Drawing.Point(490, 27)
        Me.picb_sal_rpt5L.Name = "picb_sal_rpt5L"
        Me.picb_sal_rpt5L.Size = New System.Drawing.Size(480, 471)
        Me.picb_sal_rpt5L.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picb_sal_rpt5L.TabIndex = 68
        Me.picb_sal_rpt5L.TabStop = False
        '
        'picb_pur_rpt2L
        '
        Me.picb_pur_rpt2L.Image = My.Resources.Resources.pur21
        Me.picb_pur_rpt2L.Location = New System.Drawing.Point(488, 21)
        Me.picb_pur_rpt2L.Name = "picb_pur_rpt2L"
        Me.picb_pur_rpt2L.Size = New System.Drawing.Size(481, 471)
        Me.picb_pur_rpt2L.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picb_pur_rpt2L.TabIndex = 69
        Me.picb_pur_rpt2L.TabStop = False
        '
        'picb_sal_rpt1L
        '
        Me.picb_sal_rpt1L.BackColor = System.Drawing.Color.White
        Me.picb_sal_rpt1L.Image = My.Resources.Resources.sales1
        Me.picb_sal_rpt1L.Location = New System.Drawing.Point(481, 19)
        Me.picb_sal_rpt1L.Name = "picb_sal_rpt1L"
        Me.picb_sal_rpt1L.Size = New System.Drawing.Size(505, 500)
        Me.picb_sal_rpt1L.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picb_sal_rpt1L.TabIndex = 70
        Me.picb_sal_rpt1L.TabStop = False
        '
        'Uc_Rpt_Select
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Controls.Add(Me.picb_sal_rpt4L)
        Me.Controls.Add(Me.btnclose)
        Me.Controls.Add(Me.picb_sal_rpt3L)
        Me.Controls.Add(Me.picb_sal_rpt5L)
        Me.Controls.Add(Me.picb_pur_rpt2L)
        Me.Controls.Add(Me.btnSet)
        Me.Controls.Add(Me.picb_sal_rpt1L)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "Uc_Rpt_Select"
        Me.Size = New System.Drawing.Size(990, 524)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.picb_sal_rpt1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picb_pur_rpt2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picb_sal_rpt5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picb_sal_rpt4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picb_sal_rpt3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picb_sal_rpt3L, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picb_sal_rpt4L, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picb_sal_rpt5L, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picb_pur_rpt2L, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picb_sal_rpt1L, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnclose As System.Windows.Forms.Button
    Friend WithEvents picb_sal_rpt3L As System.Windows.Forms.PictureBox
    Friend WithEvents rdbtn_sal2 As System.Windows.Forms.RadioButton
    Friend WithEvents rdbtn_sal1 As System.Windows.Forms.RadioButton
    Friend WithEvents rdbtn_sal5 As System.Windows.Forms.RadioButton
    Friend WithEvents picb_sal_rpt1 As System.Windows.Forms.PictureBox
    Friend WithEvents picb_pur_rpt2 As System.Windows.Forms.PictureBox
    Friend WithEvents picb_sal_rpt4L As System.Windows.Forms.PictureBox
    Friend WithEvents picb_sal_rpt5L As System.Windows.Forms.PictureBox
    Friend WithEvents picb_pur_rpt2L As System.Windows.Forms.PictureBox
    Friend WithEvents picb_sal_rpt5 As System.Windows.Forms.PictureBox
    Friend WithEvents picb_sal_rpt4 As System.Windows.Forms.PictureBox
    Friend WithEvents picb_sal_rpt3 As System.Windows.Forms.PictureBox
    Friend WithEvents btnSet As System.Windows.Forms.Button
    Friend WithEvents picb_sal_rpt1L As System.Windows.Forms.PictureBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents rdbtn_sal4 As System.Windows.Forms.RadioButton
    Friend WithEvents rdbtn_sal3 As System.Windows.Forms.RadioButton

End Class
