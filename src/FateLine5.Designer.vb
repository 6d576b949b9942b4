<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FateLine5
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.btnNxt = New System.Windows.Forms.Button
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox
        Me.CF40 = New System.Windows.Forms.CheckBox
        Me.CF39 = New System.Windows.Forms.CheckBox
        Me.CF38 = New System.Windows.Forms.CheckBox
        Me.CF37 = New System.Windows.Forms.CheckBox
        Me.CF36 = New System.Windows.Forms.CheckBox
        Me.CF35 = New System.Windows.Forms.CheckBox
        Me.CF34 = New System.Windows.Forms.CheckBox
        Me.CF33 = New System.Windows.Forms.CheckBox
        Me.BtnClose = New System.Windows.Forms.Button
        Me.lblHdng = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.BtnPrv = New System.Windows.Forms.Button
        Me.F38 = New System.Windows.Forms.PictureBox
        Me.F36 = New System.Windows.Forms.PictureBox
        Me.F40 = New System.Windows.Forms.PictureBox
        Me.F39 = New System.Windows.Forms.PictureBox
        Me.F37 = New System.Windows.Forms.PictureBox
        Me.F35 = New System.Windows.Forms.PictureBox
        Me.F34 = New System.Windows.Forms.PictureBox
        Me.F33 = New System.Windows.Forms.PictureBox
        CType(Me.F38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.F36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.F40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.F39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.F37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.F35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.F34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.F33, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'CF40
        '
        Me.CF40.AutoSize = True
        Me.CF40.Location = New System.Drawing.Point(528, 391)
        Me.CF40.Name = "CF40"
        Me.CF40.Size = New System.Drawing.Size(15, 14)
        Me.CF40.TabIndex = 51
        Me.CF40.UseVisualStyleBackColor = True
        Me.CF40.Visible = False
        '
        'CF39
        '
        Me.CF39.AutoSize = True
        Me.CF39.Location = New System.Drawing.Point(355, 391)
        Me.CF39.Name = "CF39"
        Me.CF39.Size = New System.Drawing.Size(15, 14)
        Me.CF39.TabIndex = 50
        Me.CF39.UseVisualStyleBackColor = True
        Me.CF39.Visible = False
        '
        'CF38
        '
        Me.CF38.AutoSize = True
        Me.CF38.Location = New System.Drawing.Point(187, 391)
        Me.CF38.Name = "CF38"
        Me.CF38.Size = New System.Drawing.Size(15, 14)
        Me.CF38.TabIndex = 49
        Me.CF38.UseVisualStyleBackColor = True
        Me.CF38.Visible = False
        '
        'CF37
        '
        Me.CF37.AutoSize = True
        Me.CF37.Location = New System.Drawing.Point(19, 391)
        Me.CF37.Name = "CF37"
        Me.CF37.Size = New System.Drawing.Size(15, 14)
        Me.CF37.TabIndex = 48
        Me.CF37.UseVisualStyleBackColor = True
        Me.CF37.Visible = False
        '
        'CF36
        '
        Me.CF36.AutoSize = True
        Me.CF36.Location = New System.Drawing.Point(528, 193)
        Me.CF36.Name = "CF36"
        Me.CF36.Size = New System.Drawing.Size(15, 14)
        Me.CF36.TabIndex = 47
        Me.CF36.UseVisualStyleBackColor = True
        Me.CF36.Visible = False
        '
        'CF35
        '
        Me.CF35.AutoSize = True
        Me.CF35.Location = New System.Drawing.Point(355, 193)
        Me.CF35.Name = "CF35"
        Me.CF35.Size = New System.Drawing.Size(15, 14)
        Me.CF35.TabIndex = 46
        Me.CF35.UseVisualStyleBackColor = True
        Me.CF35.Visible = False
        '
        'CF34
        '
        Me.CF34.AutoSize = True
        Me.CF34.Location = New System.Drawing.Point(187, 193)
        Me.CF34.Name = "CF34"
        Me.CF34.Size = New System.Drawing.Size(15, 14)
        Me.CF34.TabIndex = 45
        Me.CF34.UseVisualStyleBackColor = True
        Me.CF34.Visible = False
        '
        'CF33
        '
        Me.CF33.AutoSize = True
        Me.CF33.Location = New System.Drawing.Point(19, 193)
        Me.CF33.Name = "CF33"
        Me.CF33.Size = New System.Drawing.Size(15, 14)
        Me.CF33.TabIndex = 44
        Me.CF33.UseVisualStyleBackColor = True
        Me.CF33.Visible = False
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
        Me.Label1.Location = New System.Drawing.Point(2, 3)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(68, 15)
        Me.Label1.TabIndex = 61
        Me.Label1.Text = "Fate Lines"
        '
        'BtnPrv
        '
        Me.BtnPrv.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.BtnPrv.Location = New System.Drawing.Point(3, 477)
        Me.BtnPrv.Name = "BtnPrv"
        Me.BtnPrv.Size = New System.Drawing.Size(69, 23)
        Me.BtnPrv.TabIndex = 67
        Me.BtnPrv.Text = "< Previous"
        Me.BtnPrv.UseVisualStyleBackColor = False
        '
        'F38
        '
        Me.F38.Image = My.Resources.Resources.F38
        Me.F38.Location = New System.Drawing.Point(205, 210)
        Me.F38.Name = "F38"
        Me.F38.Size = New System.Drawing.Size(140, 197)
        Me.F38.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.F38.TabIndex = 34
        Me.F38.TabStop = False
        '
        'F36
        '
        Me.F36.Image = My.Resources.Resources.F36
        Me.F36.Location = New System.Drawing.Point(547, 8)
        Me.F36.Name = "F36"
        Me.F36.Size = New System.Drawing.Size(140, 199)
        Me.F36.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.F36.TabIndex = 33
        Me.F36.TabStop = False
        '
        'F40
        '
        Me.F40.Image = My.Resources.Resources.F40
        Me.F40.Location = New System.Drawing.Point(547, 211)
        Me.F40.Name = "F40"
        Me.F40.Size = New System.Drawing.Size(140, 196)
        Me.F40.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.F40.TabIndex = 32
        Me.F40.TabStop = False
        '
        'F39
        '
        Me.F39.Image = My.Resources.Resources.F39
        Me.F39.Location = New System.Drawing.Point(375, 210)
        Me.F39.Name = "F39"
        Me.F39.Size = New System.Drawing.Size(140, 197)
        Me.F39.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.F39.TabIndex = 31
        Me.F39.TabStop = False
        '
        'F37
        '
        Me.F37.Image = My.Resources.Resources.F37
        Me.F37.Location = New System.Drawing.Point(36, 210)
        Me.F37.Name = "F37"
        Me.F37.Size = New System.Drawing.Size(140, 197)
        Me.F37.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.F37.TabIndex = 30
        Me.F37.TabStop = False
        '
        'F35
        '
        Me.F35.Image = My.Resources.Resources.F35
        Me.F35.Location = New System.Drawing.Point(374, 12)
        Me.F35.Name = "F35"
        Me.F35.Size = New System.Drawing.Size(140, 195)
        Me.F35.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.F35.TabIndex = 28
        Me.F35.TabStop = False
        '
        'F34
        '
        Me.F34.Image = My.Resources.Resources.F34
        Me.F34.Location = New System.Drawing.Point(205, 12)
        Me.F34.Name = "F34"
        Me.F34.Size = New System.Drawing.Size(140, 195)
        Me.F34.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.F34.TabIndex = 27
        Me.F34.TabStop = False
        '
        'F33
        '
        Me.F33.Image = My.Resources.Resources.F33
        Me.F33.Location = New System.Drawing.Point(36, 12)
        Me.F33.Name = "F33"
        Me.F33.Size = New System.Drawing.Size(140, 195)
        Me.F33.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.F33.TabIndex = 26
        Me.F33.TabStop = False
        '
        'FateLine5
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Bisque
        Me.ClientSize = New System.Drawing.Size(710, 510)
        Me.Controls.Add(Me.BtnPrv)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblHdng)
        Me.Controls.Add(Me.BtnClose)
        Me.Controls.Add(Me.CF40)
        Me.Controls.Add(Me.CF39)
        Me.Controls.Add(Me.CF38)
        Me.Controls.Add(Me.CF37)
        Me.Controls.Add(Me.CF36)
        Me.Controls.Add(Me.CF35)
        Me.Controls.Add(Me.CF34)
        Me.Controls.Add(Me.CF33)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.btnNxt)
        Me.Controls.Add(Me.F38)
        Me.Controls.Add(Me.F36)
        Me.Controls.Add(Me.F40)
        Me.Controls.Add(Me.F39)
        Me.Controls.Add(Me.F37)
        Me.Controls.Add(Me.F35)
        Me.Controls.Add(Me.F34)
        Me.Controls.Add(Me.F33)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.Name = "FateLine5"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " "
        CType(Me.F38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.F36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.F40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.F39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.F37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.F35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.F34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.F33, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnNxt As System.Windows.Forms.Button
    Friend WithEvents F38 As System.Windows.Forms.PictureBox
    Friend WithEvents F36 As System.Windows.Forms.PictureBox
    Friend WithEvents F40 As System.Windows.Forms.PictureBox
    Friend WithEvents F39 As System.Windows.Forms.PictureBox
    Friend WithEvents F37 As System.Windows.Forms.PictureBox
    Friend WithEvents F35 As System.Windows.Forms.PictureBox
    Friend WithEvents F33 As System.Windows.Forms.PictureBox
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents CF40 As System.Windows.Forms.CheckBox
    Friend WithEvents CF39 As System.Windows.Forms.CheckBox
    Friend WithEvents CF38 As System.Windows.Forms.CheckBox
    Friend WithEvents CF37 As System.Windows.Forms.CheckBox
    Friend WithEvents CF36 As System.Windows.Forms.CheckBox
    Friend WithEvents CF35 As System.Windows.Forms.CheckBox
    Friend WithEvents CF34 As System.Windows.Forms.CheckBox
    Friend WithEvents CF33 As System.Windows.Forms.CheckBox
    Friend WithEvents BtnClose As System.Windows.Forms.Button
    Friend WithEvents lblHdng As System.Windows.Forms.Label
    Friend WithEvents F34 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BtnPrv As System.Windows.Forms.Button
End Class
