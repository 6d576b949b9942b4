<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class IntuitionLine1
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
        Me.btnNxt = New System.Windows.Forms.Button()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.CI8 = New System.Windows.Forms.CheckBox()
        Me.CI7 = New System.Windows.Forms.CheckBox()
        Me.CI6 = New System.Windows.Forms.CheckBox()
        Me.CI5 = New System.Windows.Forms.CheckBox()
        Me.CI4 = New System.Windows.Forms.CheckBox()
        Me.CI3 = New System.Windows.Forms.CheckBox()
        Me.CI2 = New System.Windows.Forms.CheckBox()
        Me.CI1 = New System.Windows.Forms.CheckBox()
        Me.BtnClose = New System.Windows.Forms.Button()
        Me.lblHdng = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.I6 = New System.Windows.Forms.PictureBox()
        Me.I4 = New System.Windows.Forms.PictureBox()
        Me.I8 = New System.Windows.Forms.PictureBox()
        Me.I7 = New System.Windows.Forms.PictureBox()
        Me.I5 = New System.Windows.Forms.PictureBox()
        Me.I3 = New System.Windows.Forms.PictureBox()
        Me.I2 = New System.Windows.Forms.PictureBox()
        Me.I1 = New System.Windows.Forms.PictureBox()
        Me.BtnPrv = New System.Windows.Forms.Button()
        CType(Me.I6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.I4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.I8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.I7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.I5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.I3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.I2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.I1, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'CI8
        '
        Me.CI8.AutoSize = True
        Me.CI8.Location = New System.Drawing.Point(528, 391)
        Me.CI8.Name = "CI8"
        Me.CI8.Size = New System.Drawing.Size(15, 14)
        Me.CI8.TabIndex = 51
        Me.CI8.UseVisualStyleBackColor = True
        Me.CI8.Visible = False
        '
        'CI7
        '
        Me.CI7.AutoSize = True
        Me.CI7.Location = New System.Drawing.Point(355, 391)
        Me.CI7.Name = "CI7"
        Me.CI7.Size = New System.Drawing.Size(15, 14)
        Me.CI7.TabIndex = 50
        Me.CI7.UseVisualStyleBackColor = True
        Me.CI7.Visible = False
        '
        'CI6
        '
        Me.CI6.AutoSize = True
        Me.CI6.Location = New System.Drawing.Point(187, 391)
        Me.CI6.Name = "CI6"
        Me.CI6.Size = New System.Drawing.Size(15, 14)
        Me.CI6.TabIndex = 49
        Me.CI6.UseVisualStyleBackColor = True
        Me.CI6.Visible = False
        '
        'CI5
        '
        Me.CI5.AutoSize = True
        Me.CI5.Location = New System.Drawing.Point(19, 391)
        Me.CI5.Name = "CI5"
        Me.CI5.Size = New System.Drawing.Size(15, 14)
        Me.CI5.TabIndex = 48
        Me.CI5.UseVisualStyleBackColor = True
        Me.CI5.Visible = False
        '
        'CI4
        '
        Me.CI4.AutoSize = True
        Me.CI4.Location = New System.Drawing.Point(528, 193)
        Me.CI4.Name = "CI4"
        Me.CI4.Size = New System.Drawing.Size(15, 14)
        Me.CI4.TabIndex = 47
        Me.CI4.UseVisualStyleBackColor = True
        Me.CI4.Visible = False
        '
        'CI3
        '
        Me.CI3.AutoSize = True
        Me.CI3.Location = New System.Drawing.Point(355, 193)
        Me.CI3.Name = "CI3"
        Me.CI3.Size = New System.Drawing.Size(15, 14)
        Me.CI3.TabIndex = 46
        Me.CI3.UseVisualStyleBackColor = True
        Me.CI3.Visible = False
        '
        'CI2
        '
        Me.CI2.AutoSize = True
        Me.CI2.Location = New System.Drawing.Point(187, 193)
        Me.CI2.Name = "CI2"
        Me.CI2.Size = New System.Drawing.Size(15, 14)
        Me.CI2.TabIndex = 45
        Me.CI2.UseVisualStyleBackColor = True
        Me.CI2.Visible = False
        '
        'CI1
        '
        Me.CI1.AutoSize = True
        Me.CI1.Location = New System.Drawing.Point(19, 193)
        Me.CI1.Name = "CI1"
        Me.CI1.Size = New System.Drawing.Size(15, 14)
        Me.CI1.TabIndex = 44
        Me.CI1.UseVisualStyleBackColor = True
        Me.CI1.Visible = False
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
        Me.lblHdng.Location = New System.Drawing.Point(20, 410)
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
        Me.Label1.Size = New System.Drawing.Size(83, 15)
        Me.Label1.TabIndex = 61
        Me.Label1.Text = "Intuition Line"
        '
        'I6
        '
        Me.I6.Image = My.Resources.Resources.I6
        Me.I6.Location = New System.Drawing.Point(205, 210)
        Me.I6.Name = "I6"
        Me.I6.Size = New System.Drawing.Size(140, 197)
        Me.I6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.I6.TabIndex = 34
        Me.I6.TabStop = False
        '
        'I4
        '
        Me.I4.Image = My.Resources.Resources.I4
        Me.I4.Location = New System.Drawing.Point(547, 8)
        Me.I4.Name = "I4"
        Me.I4.Size = New System.Drawing.Size(140, 199)
        Me.I4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.I4.TabIndex = 33
        Me.I4.TabStop = False
        '
        'I8
        '
        Me.I8.Image = My.Resources.Resources.I8
        Me.I8.Location = New System.Drawing.Point(547, 211)
        Me.I8.Name = "I8"
        Me.I8.Size = New System.Drawing.Size(140, 196)
        Me.I8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.I8.TabIndex = 32
        Me.I8.TabStop = False
        '
        'I7
        '
        Me.I7.Image = My.Resources.Resources.I7
        Me.I7.Location = New System.Drawing.Point(375, 210)
        Me.I7.Name = "I7"
        Me.I7.Size = New System.Drawing.Size(140, 197)
        Me.I7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.I7.TabIndex = 31
        Me.I7.TabStop = False
        '
        'I5
        '
        Me.I5.Image = My.Resources.Resources.I5
        Me.I5.Location = New System.Drawing.Point(36, 210)
        Me.I5.Name = "I5"
        Me.I5.Size = New System.Drawing.Size(140, 197)
        Me.I5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.I5.TabIndex = 30
        Me.I5.TabStop = False
        '
        'I3
        '
        Me.I3.Image = My.Resources.Resources.I3
        Me.I3.Location = New System.Drawing.Point(374, 12)
        Me.I3.Name = "I3"
        Me.I3.Size = New System.Drawing.Size(140, 195)
        Me.I3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.I3.TabIndex = 28
        Me.I3.TabStop = False
        '
        'I2
        '
        Me.I2.Image = My.Resources.Resources.I2
        Me.I2.Location = New System.Drawing.Point(205, 12)
        Me.I2.Name = "I2"
        Me.I2.Size = New System.Drawing.Size(140, 195)
        Me.I2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.I2.TabIndex = 27
        Me.I2.TabStop = False
        '
        'I1
        '
        Me.I1.Image = My.Resources.Resources.I1
        Me.I1.Location = New System.Drawing.Point(36, 12)
        Me.I1.Name = "I1"
        Me.I1.Size = New System.Drawing.Size(140, 195)
        Me.I1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.I1.TabIndex = 26
        Me.I1.TabStop = False
        '
        'BtnPrv
        '
        Me.BtnPrv.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.BtnPrv.Font = New System.Drawing.Font("Comic Sans MS", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPrv.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.BtnPrv.Location = New System.Drawing.Point(8, 432)
        Me.BtnPrv.Name = "BtnPrv"
        Me.BtnPrv.Size = New System.Drawing.Size(61, 71)
        Me.BtnPrv.TabIndex = 68
        Me.BtnPrv.Text = "Mar-riage Line"
        Me.BtnPrv.UseVisualStyleBackColor = False
        '
        'IntuitionLine1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Bisque
        Me.ClientSize = New System.Drawing.Size(710, 512)
        Me.Controls.Add(Me.BtnPrv)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblHdng)
        Me.Controls.Add(Me.BtnClose)
        Me.Controls.Add(Me.CI8)
        Me.Controls.Add(Me.CI7)
        Me.Controls.Add(Me.CI6)
        Me.Controls.Add(Me.CI5)
        Me.Controls.Add(Me.CI4)
        Me.Controls.Add(Me.CI3)
        Me.Controls.Add(Me.CI2)
        Me.Controls.Add(Me.CI1)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.btnNxt)
        Me.Controls.Add(Me.I6)
        Me.Controls.Add(Me.I4)
        Me.Controls.Add(Me.I8)
        Me.Controls.Add(Me.I7)
        Me.Controls.Add(Me.I5)
        Me.Controls.Add(Me.I3)
        Me.Controls.Add(Me.I2)
        Me.Controls.Add(Me.I1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.Name = "IntuitionLine1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " "
        CType(Me.I6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.I4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.I8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.I7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.I5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.I3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.I2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.I1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnNxt As System.Windows.Forms.Button
    Friend WithEvents I6 As System.Windows.Forms.PictureBox
    Friend WithEvents I4 As System.Windows.Forms.PictureBox
    Friend WithEvents I8 As System.Windows.Forms.PictureBox
    Friend WithEvents I7 As System.Windows.Forms.PictureBox
    Friend WithEvents I5 As System.Windows.Forms.PictureBox
    Friend WithEvents I3 As System.Windows.Forms.PictureBox
    Friend WithEvents I1 As System.Windows.Forms.PictureBox
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents CI8 As System.Windows.Forms.CheckBox
    Friend WithEvents CI7 As System.Windows.Forms.CheckBox
    Friend WithEvents CI6 As System.Windows.Forms.CheckBox
    Friend WithEvents CI5 As System.Windows.Forms.CheckBox
    Friend WithEvents CI4 As System.Windows.Forms.CheckBox
    Friend WithEvents CI3 As System.Windows.Forms.CheckBox
    Friend WithEvents CI2 As System.Windows.Forms.CheckBox
    Friend WithEvents CI1 As System.Windows.Forms.CheckBox
    Friend WithEvents BtnClose As System.Windows.Forms.Button
    Friend WithEvents lblHdng As System.Windows.Forms.Label
    Friend WithEvents I2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BtnPrv As System.Windows.Forms.Button
End Class
