<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TravelLine1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox
        Me.CZ8 = New System.Windows.Forms.CheckBox
        Me.CZ7 = New System.Windows.Forms.CheckBox
        Me.CZ6 = New System.Windows.Forms.CheckBox
        Me.CZ5 = New System.Windows.Forms.CheckBox
        Me.CZ4 = New System.Windows.Forms.CheckBox
        Me.CZ3 = New System.Windows.Forms.CheckBox
        Me.CZ2 = New System.Windows.Forms.CheckBox
        Me.CZ1 = New System.Windows.Forms.CheckBox
        Me.BtnClose = New System.Windows.Forms.Button
        Me.lblHdng = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.BtnPrv = New System.Windows.Forms.Button
        Me.btnNxt = New System.Windows.Forms.Button
        Me.Z6 = New System.Windows.Forms.PictureBox
        Me.Z4 = New System.Windows.Forms.PictureBox
        Me.Z8 = New System.Windows.Forms.PictureBox
        Me.Z7 = New System.Windows.Forms.PictureBox
        Me.Z5 = New System.Windows.Forms.PictureBox
        Me.Z3 = New System.Windows.Forms.PictureBox
        Me.Z2 = New System.Windows.Forms.PictureBox
        Me.Z1 = New System.Windows.Forms.PictureBox
        CType(Me.Z6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Z4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Z8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Z7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Z5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Z3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Z2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Z1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RichTextBox1
        '
        Me.RichTextBox1.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.RichTextBox1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox1.ForeColor = System.Drawing.Color.Blue
        Me.RichTextBox1.Location = New System.Drawing.Point(64, 422)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.ReadOnly = True
        Me.RichTextBox1.Size = New System.Drawing.Size(576, 74)
        Me.RichTextBox1.TabIndex = 37
        Me.RichTextBox1.Text = ""
        '
        'CZ8
        '
        Me.CZ8.AutoSize = True
        Me.CZ8.Location = New System.Drawing.Point(528, 380)
        Me.CZ8.Name = "CZ8"
        Me.CZ8.Size = New System.Drawing.Size(15, 14)
        Me.CZ8.TabIndex = 51
        Me.CZ8.UseVisualStyleBackColor = True
        Me.CZ8.Visible = False
        '
        'CZ7
        '
        Me.CZ7.AutoSize = True
        Me.CZ7.Location = New System.Drawing.Point(355, 380)
        Me.CZ7.Name = "CZ7"
        Me.CZ7.Size = New System.Drawing.Size(15, 14)
        Me.CZ7.TabIndex = 50
        Me.CZ7.UseVisualStyleBackColor = True
        Me.CZ7.Visible = False
        '
        'CZ6
        '
        Me.CZ6.AutoSize = True
        Me.CZ6.Location = New System.Drawing.Point(187, 380)
        Me.CZ6.Name = "CZ6"
        Me.CZ6.Size = New System.Drawing.Size(15, 14)
        Me.CZ6.TabIndex = 49
        Me.CZ6.UseVisualStyleBackColor = True
        Me.CZ6.Visible = False
        '
        'CZ5
        '
        Me.CZ5.AutoSize = True
        Me.CZ5.Location = New System.Drawing.Point(19, 380)
        Me.CZ5.Name = "CZ5"
        Me.CZ5.Size = New System.Drawing.Size(15, 14)
        Me.CZ5.TabIndex = 48
        Me.CZ5.UseVisualStyleBackColor = True
        Me.CZ5.Visible = False
        '
        'CZ4
        '
        Me.CZ4.AutoSize = True
        Me.CZ4.Location = New System.Drawing.Point(528, 182)
        Me.CZ4.Name = "CZ4"
        Me.CZ4.Size = New System.Drawing.Size(15, 14)
        Me.CZ4.TabIndex = 47
        Me.CZ4.UseVisualStyleBackColor = True
        Me.CZ4.Visible = False
        '
        'CZ3
        '
        Me.CZ3.AutoSize = True
        Me.CZ3.Location = New System.Drawing.Point(355, 182)
        Me.CZ3.Name = "CZ3"
        Me.CZ3.Size = New System.Drawing.Size(15, 14)
        Me.CZ3.TabIndex = 46
        Me.CZ3.UseVisualStyleBackColor = True
        Me.CZ3.Visible = False
        '
        'CZ2
        '
        Me.CZ2.AutoSize = True
        Me.CZ2.Location = New System.Drawing.Point(187, 182)
        Me.CZ2.Name = "CZ2"
        Me.CZ2.Size = New System.Drawing.Size(15, 14)
        Me.CZ2.TabIndex = 45
        Me.CZ2.UseVisualStyleBackColor = True
        Me.CZ2.Visible = False
        '
        'CZ1
        '
        Me.CZ1.AutoSize = True
        Me.CZ1.Location = New System.Drawing.Point(19, 182)
        Me.CZ1.Name = "CZ1"
        Me.CZ1.Size = New System.Drawing.Size(15, 14)
        Me.CZ1.TabIndex = 44
        Me.CZ1.UseVisualStyleBackColor = True
        Me.CZ1.Visible = False
        '
        'BtnClose
        '
        Me.BtnClose.BackColor = System.Drawing.Color.Bisque
        Me.BtnClose.Location = New System.Drawing.Point(694, -1)
        Me.BtnClose.Name = "BtnClose"
        Me.BtnClose.Size = New System.Drawing.Size(16, 23)
        Me.BtnClose.TabIndex = 58
        Me.BtnClose.Text = "X"
        Me.BtnClose.UseVisualStyleBackColor = False
        '
        'lblHdng
        '
        Me.lblHdng.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHdng.ForeColor = System.Drawing.Color.Red
        Me.lblHdng.Location = New System.Drawing.Point(20, 400)
        Me.lblHdng.Name = "lblHdng"
        Me.lblHdng.Size = New System.Drawing.Size(675, 19)
        Me.lblHdng.TabIndex = 59
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Bisque
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Gray
        Me.Label1.Location = New System.Drawing.Point(2, 3)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(79, 15)
        Me.Label1.TabIndex = 61
        Me.Label1.Text = "Travel Lines"
        '
        'BtnPrv
        '
        Me.BtnPrv.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.BtnPrv.Font = New System.Drawing.Font("Comic Sans MS", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPrv.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.BtnPrv.Location = New System.Drawing.Point(3, 425)
        Me.BtnPrv.Name = "BtnPrv"
        Me.BtnPrv.Size = New System.Drawing.Size(57, 71)
        Me.BtnPrv.TabIndex = 66
        Me.BtnPrv.Text = "Mer-cury Line"
        Me.BtnPrv.UseVisualStyleBackColor = False
        '
        'btnNxt
        '
        Me.btnNxt.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btnNxt.Font = New System.Drawing.Font("Comic Sans MS", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNxt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnNxt.Location = New System.Drawing.Point(646, 422)
        Me.btnNxt.Name = "btnNxt"
        Me.btnNxt.Size = New System.Drawing.Size(61, 71)
        Me.btnNxt.TabIndex = 67
        Me.btnNxt.Text = "Mar-riage Line"
        Me.btnNxt.UseVisualStyleBackColor = False
        '
        'Z6
        '
        Me.Z6.Image = My.Resources.Resources.T6
        Me.Z6.Location = New System.Drawing.Point(205, 210)
        Me.Z6.Name = "Z6"
        Me.Z6.Size = New System.Drawing.Size(140, 184)
        Me.Z6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.Z6.TabIndex = 34
        Me.Z6.TabStop = False
        '
        'Z4
        '
        Me.Z4.Image = My.Resources.Resources.T4
        Me.Z4.Location = New System.Drawing.Point(547, 8)
        Me.Z4.Name = "Z4"
        Me.Z4.Size = New System.Drawing.Size(140, 188)
        Me.Z4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.Z4.TabIndex = 33
        Me.Z4.TabStop = False
        '
        'Z8
        '
        Me.Z8.Image = My.Resources.Resources.T8
        Me.Z8.Location = New System.Drawing.Point(547, 211)
        Me.Z8.Name = "Z8"
        Me.Z8.Size = New System.Drawing.Size(140, 183)
        Me.Z8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.Z8.TabIndex = 32
        Me.Z8.TabStop = False
        '
        'Z7
        '
        Me.Z7.Image = My.Resources.Resources.T7
        Me.Z7.Location = New System.Drawing.Point(375, 210)
        Me.Z7.Name = "Z7"
        Me.Z7.Size = New System.Drawing.Size(140, 184)
        Me.Z7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.Z7.TabIndex = 31
        Me.Z7.TabStop = False
        '
        'Z5
        '
        Me.Z5.Image = My.Resources.Resources.T5
        Me.Z5.Location = New System.Drawing.Point(36, 210)
        Me.Z5.Name = "Z5"
        Me.Z5.Size = New System.Drawing.Size(140, 184)
        Me.Z5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.Z5.TabIndex = 30
        Me.Z5.TabStop = False
        '
        'Z3
        '
        Me.Z3.Image = My.Resources.Resources.T3
        Me.Z3.Location = New System.Drawing.Point(374, 12)
        Me.Z3.Name = "Z3"
        Me.Z3.Size = New System.Drawing.Size(140, 184)
        Me.Z3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.Z3.TabIndex = 28
        Me.Z3.TabStop = False
        '
        'Z2
        '
        Me.Z2.Image = My.Resources.Resources.T2
        Me.Z2.Location = New System.Drawing.Point(205, 12)
        Me.Z2.Name = "Z2"
        Me.Z2.Size = New System.Drawing.Size(140, 184)
        Me.Z2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.Z2.TabIndex = 27
        Me.Z2.TabStop = False
        '
        'Z1
        '
        Me.Z1.Image = My.Resources.Resources.T1
        Me.Z1.Location = New System.Drawing.Point(36, 12)
        Me.Z1.Name = "Z1"
        Me.Z1.Size = New System.Drawing.Size(140, 184)
        Me.Z1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.Z1.TabIndex = 26
        Me.Z1.TabStop = False
        '
        'TravelLine1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Bisque
        Me.ClientSize = New System.Drawing.Size(710, 510)
        Me.Controls.Add(Me.btnNxt)
        Me.Controls.Add(Me.BtnPrv)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblHdng)
        Me.Controls.Add(Me.BtnClose)
        Me.Controls.Add(Me.CZ8)
        Me.Controls.Add(Me.CZ7)
        Me.Controls.Add(Me.CZ6)
        Me.Controls.Add(Me.CZ5)
        Me.Controls.Add(Me.CZ4)
        Me.Controls.Add(Me.CZ3)
        Me.Controls.Add(Me.CZ2)
        Me.Controls.Add(Me.CZ1)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.Z6)
        Me.Controls.Add(Me.Z4)
        Me.Controls.Add(Me.Z8)
        Me.Controls.Add(Me.Z7)
        Me.Controls.Add(Me.Z5)
        Me.Controls.Add(Me.Z3)
        Me.Controls.Add(Me.Z2)
        Me.Controls.Add(Me.Z1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.Name = "TravelLine1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " "
        CType(Me.Z6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Z4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Z8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Z7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Z5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Z3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Z2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Z1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Z4 As System.Windows.Forms.PictureBox
    Friend WithEvents Z8 As System.Windows.Forms.PictureBox
    Friend WithEvents Z7 As System.Windows.Forms.PictureBox
    Friend WithEvents Z5 As System.Windows.Forms.PictureBox
    Friend WithEvents Z3 As System.Windows.Forms.PictureBox
    Friend WithEvents Z1 As System.Windows.Forms.PictureBox
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents CZ8 As System.Windows.Forms.CheckBox
    Friend WithEvents CZ7 As System.Windows.Forms.CheckBox
    Friend WithEvents CZ6 As System.Windows.Forms.CheckBox
    Friend WithEvents CZ5 As System.Windows.Forms.CheckBox
    Friend WithEvents CZ4 As System.Windows.Forms.CheckBox
    Friend WithEvents CZ3 As System.Windows.Forms.CheckBox
    Friend WithEvents CZ2 As System.Windows.Forms.CheckBox
    Friend WithEvents CZ1 As System.Windows.Forms.CheckBox
    Friend WithEvents BtnClose As System.Windows.Forms.Button
    Friend WithEvents lblHdng As System.Windows.Forms.Label
    Friend WithEvents Z2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BtnPrv As System.Windows.Forms.Button
    Friend WithEvents Z6 As System.Windows.Forms.PictureBox
    Friend WithEvents btnNxt As System.Windows.Forms.Button
End Class
