<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MountOfMoon1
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
        Me.btnNxt = New System.Windows.Forms.Button
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox
        Me.CG8 = New System.Windows.Forms.CheckBox
        Me.CG7 = New System.Windows.Forms.CheckBox
        Me.CG6 = New System.Windows.Forms.CheckBox
        Me.CG5 = New System.Windows.Forms.CheckBox
        Me.CG4 = New System.Windows.Forms.CheckBox
        Me.CG3 = New System.Windows.Forms.CheckBox
        Me.CG2 = New System.Windows.Forms.CheckBox
        Me.CG1 = New System.Windows.Forms.CheckBox
        Me.BtnClose = New System.Windows.Forms.Button
        Me.lblHdng = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.BtnPrv = New System.Windows.Forms.Button
        Me.G6 = New System.Windows.Forms.PictureBox
        Me.G4 = New System.Windows.Forms.PictureBox
        Me.G8 = New System.Windows.Forms.PictureBox
        Me.G7 = New System.Windows.Forms.PictureBox
        Me.G5 = New System.Windows.Forms.PictureBox
        Me.G3 = New System.Windows.Forms.PictureBox
        Me.G2 = New System.Windows.Forms.PictureBox
        Me.G1 = New System.Windows.Forms.PictureBox
        CType(Me.G6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.G4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.G8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.G7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.G5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.G3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.G2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.G1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnNxt
        '
        Me.btnNxt.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btnNxt.Location = New System.Drawing.Point(648, 477)
        Me.btnNxt.Name = "btnNxt"
        Me.btnNxt.Size = New System.Drawing.Size(62, 23)
        Me.btnNxt.TabIndex = 35
        Me.btnNxt.Text = "Next >"
        Me.btnNxt.UseVisualStyleBackColor = False
        '
        'RichTextBox1
        '
        Me.RichTextBox1.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.RichTextBox1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox1.ForeColor = System.Drawing.Color.Blue
        Me.RichTextBox1.Location = New System.Drawing.Point(78, 429)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.ReadOnly = True
        Me.RichTextBox1.Size = New System.Drawing.Size(564, 74)
        Me.RichTextBox1.TabIndex = 37
        Me.RichTextBox1.Text = ""
        '
        'CG8
        '
        Me.CG8.AutoSize = True
        Me.CG8.Location = New System.Drawing.Point(528, 391)
        Me.CG8.Name = "CG8"
        Me.CG8.Size = New System.Drawing.Size(15, 14)
        Me.CG8.TabIndex = 51
        Me.CG8.UseVisualStyleBackColor = True
        Me.CG8.Visible = False
        '
        'CG7
        '
        Me.CG7.AutoSize = True
        Me.CG7.Location = New System.Drawing.Point(355, 391)
        Me.CG7.Name = "CG7"
        Me.CG7.Size = New System.Drawing.Size(15, 14)
        Me.CG7.TabIndex = 50
        Me.CG7.UseVisualStyleBackColor = True
        Me.CG7.Visible = False
        '
        'CG6
        '
        Me.CG6.AutoSize = True
        Me.CG6.Location = New System.Drawing.Point(187, 391)
        Me.CG6.Name = "CG6"
        Me.CG6.Size = New System.Drawing.Size(15, 14)
        Me.CG6.TabIndex = 49
        Me.CG6.UseVisualStyleBackColor = True
        Me.CG6.Visible = False
        '
        'CG5
        '
        Me.CG5.AutoSize = True
        Me.CG5.Location = New System.Drawing.Point(19, 391)
        Me.CG5.Name = "CG5"
        Me.CG5.Size = New System.Drawing.Size(15, 14)
        Me.CG5.TabIndex = 48
        Me.CG5.UseVisualStyleBackColor = True
        Me.CG5.Visible = False
        '
        'CG4
        '
        Me.CG4.AutoSize = True
        Me.CG4.Location = New System.Drawing.Point(528, 193)
        Me.CG4.Name = "CG4"
        Me.CG4.Size = New System.Drawing.Size(15, 14)
        Me.CG4.TabIndex = 47
        Me.CG4.UseVisualStyleBackColor = True
        Me.CG4.Visible = False
        '
        'CG3
        '
        Me.CG3.AutoSize = True
        Me.CG3.Location = New System.Drawing.Point(355, 193)
        Me.CG3.Name = "CG3"
        Me.CG3.Size = New System.Drawing.Size(15, 14)
        Me.CG3.TabIndex = 46
        Me.CG3.UseVisualStyleBackColor = True
        Me.CG3.Visible = False
        '
        'CG2
        '
        Me.CG2.AutoSize = True
        Me.CG2.Location = New System.Drawing.Point(187, 193)
        Me.CG2.Name = "CG2"
        Me.CG2.Size = New System.Drawing.Size(15, 14)
        Me.CG2.TabIndex = 45
        Me.CG2.UseVisualStyleBackColor = True
        Me.CG2.Visible = False
        '
        'CG1
        '
        Me.CG1.AutoSize = True
        Me.CG1.Location = New System.Drawing.Point(19, 193)
        Me.CG1.Name = "CG1"
        Me.CG1.Size = New System.Drawing.Size(15, 14)
        Me.CG1.TabIndex = 44
        Me.CG1.UseVisualStyleBackColor = True
        Me.CG1.Visible = False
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
        Me.lblHdng.Location = New System.Drawing.Point(20, 407)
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
        Me.Label1.Location = New System.Drawing.Point(0, 1)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(96, 15)
        Me.Label1.TabIndex = 61
        Me.Label1.Text = "Mount Of Moon"
        '
        'BtnPrv
        '
        Me.BtnPrv.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.BtnPrv.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPrv.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.BtnPrv.Location = New System.Drawing.Point(8, 423)
        Me.BtnPrv.Name = "BtnPrv"
        Me.BtnPrv.Size = New System.Drawing.Size(64, 80)
        Me.BtnPrv.TabIndex = 64
        Me.BtnPrv.Text = "Mount Of Venus"
        Me.BtnPrv.UseVisualStyleBackColor = False
        '
        'G6
        '
        Me.G6.Image = My.Resources.Resources.GGG6
        Me.G6.Location = New System.Drawing.Point(205, 210)
        Me.G6.Name = "G6"
        Me.G6.Size = New System.Drawing.Size(140, 197)
        Me.G6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.G6.TabIndex = 34
        Me.G6.TabStop = False
        '
        'G4
        '
        Me.G4.Image = My.Resources.Resources.GGG4
        Me.G4.Location = New System.Drawing.Point(547, 8)
        Me.G4.Name = "G4"
        Me.G4.Size = New System.Drawing.Size(140, 199)
        Me.G4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.G4.TabIndex = 33
        Me.G4.TabStop = False
        '
        'G8
        '
        Me.G8.Image = My.Resources.Resources.GGG8
        Me.G8.Location = New System.Drawing.Point(547, 211)
        Me.G8.Name = "G8"
        Me.G8.Size = New System.Drawing.Size(140, 196)
        Me.G8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.G8.TabIndex = 32
        Me.G8.TabStop = False
        '
        'G7
        '
        Me.G7.Image = My.Resources.Resources.GGG7
        Me.G7.Location = New System.Drawing.Point(375, 210)
        Me.G7.Name = "G7"
        Me.G7.Size = New System.Drawing.Size(140, 197)
        Me.G7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.G7.TabIndex = 31
        Me.G7.TabStop = False
        '
        'G5
        '
        Me.G5.Image = My.Resources.Resources.GGG5
        Me.G5.Location = New System.Drawing.Point(36, 210)
        Me.G5.Name = "G5"
        Me.G5.Size = New System.Drawing.Size(140, 197)
        Me.G5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.G5.TabIndex = 30
        Me.G5.TabStop = False
        '
        'G3
        '
        Me.G3.Image = My.Resources.Resources.GGG3
        Me.G3.Location = New System.Drawing.Point(374, 12)
        Me.G3.Name = "G3"
        Me.G3.Size = New System.Drawing.Size(140, 195)
        Me.G3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.G3.TabIndex = 28
        Me.G3.TabStop = False
        '
        'G2
        '
        Me.G2.Image = My.Resources.Resources.GGG2
        Me.G2.Location = New System.Drawing.Point(205, 12)
        Me.G2.Name = "G2"
        Me.G2.Size = New System.Drawing.Size(140, 195)
        Me.G2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.G2.TabIndex = 27
        Me.G2.TabStop = False
        '
        'G1
        '
        Me.G1.Image = My.Resources.Resources.GGG1
        Me.G1.Location = New System.Drawing.Point(36, 12)
        Me.G1.Name = "G1"
        Me.G1.Size = New System.Drawing.Size(140, 195)
        Me.G1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.G1.TabIndex = 26
        Me.G1.TabStop = False
        '
        'MountOfMoon1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Bisque
        Me.ClientSize = New System.Drawing.Size(710, 510)
        Me.Controls.Add(Me.BtnPrv)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblHdng)
        Me.Controls.Add(Me.BtnClose)
        Me.Controls.Add(Me.CG8)
        Me.Controls.Add(Me.CG7)
        Me.Controls.Add(Me.CG6)
        Me.Controls.Add(Me.CG5)
        Me.Controls.Add(Me.CG4)
        Me.Controls.Add(Me.CG3)
        Me.Controls.Add(Me.CG2)
        Me.Controls.Add(Me.CG1)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.btnNxt)
        Me.Controls.Add(Me.G6)
        Me.Controls.Add(Me.G4)
        Me.Controls.Add(Me.G8)
        Me.Controls.Add(Me.G7)
        Me.Controls.Add(Me.G5)
        Me.Controls.Add(Me.G3)
        Me.Controls.Add(Me.G2)
        Me.Controls.Add(Me.G1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.Name = "MountOfMoon1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " "
        CType(Me.G6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.G4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.G8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.G7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.G5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.G3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.G2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.G1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnNxt As System.Windows.Forms.Button
    Friend WithEvents G6 As System.Windows.Forms.PictureBox
    Friend WithEvents G4 As System.Windows.Forms.PictureBox
    Friend WithEvents G8 As System.Windows.Forms.PictureBox
    Friend WithEvents G7 As System.Windows.Forms.PictureBox
    Friend WithEvents G5 As System.Windows.Forms.PictureBox
    Friend WithEvents G3 As System.Windows.Forms.PictureBox
    Friend WithEvents G1 As System.Windows.Forms.PictureBox
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents CG8 As System.Windows.Forms.CheckBox
    Friend WithEvents CG7 As System.Windows.Forms.CheckBox
    Friend WithEvents CG6 As System.Windows.Forms.CheckBox
    Friend WithEvents CG5 As System.Windows.Forms.CheckBox
    Friend WithEvents CG4 As System.Windows.Forms.CheckBox
    Friend WithEvents CG3 As System.Windows.Forms.CheckBox
    Friend WithEvents CG2 As System.Windows.Forms.CheckBox
    Friend WithEvents CG1 As System.Windows.Forms.CheckBox
    Friend WithEvents BtnClose As System.Windows.Forms.Button
    Friend WithEvents lblHdng As System.Windows.Forms.Label
    Friend WithEvents G2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BtnPrv As System.Windows.Forms.Button
End Class
