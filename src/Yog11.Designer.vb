<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Yog11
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
        Me.CC88 = New System.Windows.Forms.CheckBox
        Me.CC87 = New System.Windows.Forms.CheckBox
        Me.CC86 = New System.Windows.Forms.CheckBox
        Me.CC85 = New System.Windows.Forms.CheckBox
        Me.CC84 = New System.Windows.Forms.CheckBox
        Me.CC83 = New System.Windows.Forms.CheckBox
        Me.CC82 = New System.Windows.Forms.CheckBox
        Me.CC81 = New System.Windows.Forms.CheckBox
        Me.BtnClose = New System.Windows.Forms.Button
        Me.lblHdng = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.BtnPrv = New System.Windows.Forms.Button
        Me.C86 = New System.Windows.Forms.PictureBox
        Me.C84 = New System.Windows.Forms.PictureBox
        Me.C88 = New System.Windows.Forms.PictureBox
        Me.C87 = New System.Windows.Forms.PictureBox
        Me.C85 = New System.Windows.Forms.PictureBox
        Me.C83 = New System.Windows.Forms.PictureBox
        Me.C82 = New System.Windows.Forms.PictureBox
        Me.C81 = New System.Windows.Forms.PictureBox
        CType(Me.C86, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C84, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C88, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C87, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C85, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C83, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C82, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C81, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'CC88
        '
        Me.CC88.AutoSize = True
        Me.CC88.Location = New System.Drawing.Point(528, 391)
        Me.CC88.Name = "CC88"
        Me.CC88.Size = New System.Drawing.Size(15, 14)
        Me.CC88.TabIndex = 51
        Me.CC88.UseVisualStyleBackColor = True
        Me.CC88.Visible = False
        '
        'CC87
        '
        Me.CC87.AutoSize = True
        Me.CC87.Location = New System.Drawing.Point(355, 391)
        Me.CC87.Name = "CC87"
        Me.CC87.Size = New System.Drawing.Size(15, 14)
        Me.CC87.TabIndex = 50
        Me.CC87.UseVisualStyleBackColor = True
        Me.CC87.Visible = False
        '
        'CC86
        '
        Me.CC86.AutoSize = True
        Me.CC86.Location = New System.Drawing.Point(187, 391)
        Me.CC86.Name = "CC86"
        Me.CC86.Size = New System.Drawing.Size(15, 14)
        Me.CC86.TabIndex = 49
        Me.CC86.UseVisualStyleBackColor = True
        Me.CC86.Visible = False
        '
        'CC85
        '
        Me.CC85.AutoSize = True
        Me.CC85.Location = New System.Drawing.Point(19, 391)
        Me.CC85.Name = "CC85"
        Me.CC85.Size = New System.Drawing.Size(15, 14)
        Me.CC85.TabIndex = 48
        Me.CC85.UseVisualStyleBackColor = True
        Me.CC85.Visible = False
        '
        'CC84
        '
        Me.CC84.AutoSize = True
        Me.CC84.Location = New System.Drawing.Point(528, 193)
        Me.CC84.Name = "CC84"
        Me.CC84.Size = New System.Drawing.Size(15, 14)
        Me.CC84.TabIndex = 47
        Me.CC84.UseVisualStyleBackColor = True
        Me.CC84.Visible = False
        '
        'CC83
        '
        Me.CC83.AutoSize = True
        Me.CC83.Location = New System.Drawing.Point(355, 193)
        Me.CC83.Name = "CC83"
        Me.CC83.Size = New System.Drawing.Size(15, 14)
        Me.CC83.TabIndex = 46
        Me.CC83.UseVisualStyleBackColor = True
        Me.CC83.Visible = False
        '
        'CC82
        '
        Me.CC82.AutoSize = True
        Me.CC82.Location = New System.Drawing.Point(187, 193)
        Me.CC82.Name = "CC82"
        Me.CC82.Size = New System.Drawing.Size(15, 14)
        Me.CC82.TabIndex = 45
        Me.CC82.UseVisualStyleBackColor = True
        Me.CC82.Visible = False
        '
        'CC81
        '
        Me.CC81.AutoSize = True
        Me.CC81.Location = New System.Drawing.Point(19, 193)
        Me.CC81.Name = "CC81"
        Me.CC81.Size = New System.Drawing.Size(15, 14)
        Me.CC81.TabIndex = 44
        Me.CC81.UseVisualStyleBackColor = True
        Me.CC81.Visible = False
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
        Me.Label1.Size = New System.Drawing.Size(39, 15)
        Me.Label1.TabIndex = 61
        Me.Label1.Text = "Yog" & ChrW(160) & ChrW(160)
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
        'C86
        '
        Me.C86.Image = My.Resources.Resources.G86
        Me.C86.Location = New System.Drawing.Point(205, 210)
        Me.C86.Name = "C86"
        Me.C86.Size = New System.Drawing.Size(140, 197)
        Me.C86.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C86.TabIndex = 34
        Me.C86.TabStop = False
        '
        'C84
        '
        Me.C84.Image = My.Resources.Resources.G84
        Me.C84.Location = New System.Drawing.Point(547, 8)
        Me.C84.Name = "C84"
        Me.C84.Size = New System.Drawing.Size(140, 199)
        Me.C84.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C84.TabIndex = 33
        Me.C84.TabStop = False
        '
        'C88
        '
        Me.C88.Image = My.Resources.Resources.G88
        Me.C88.Location = New System.Drawing.Point(547, 211)
        Me.C88.Name = "C88"
        Me.C88.Size = New System.Drawing.Size(140, 196)
        Me.C88.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C88.TabIndex = 32
        Me.C88.TabStop = False
        '
        'C87
        '
        Me.C87.Image = My.Resources.Resources.G87
        Me.C87.Location = New System.Drawing.Point(375, 210)
        Me.C87.Name = "C87"
        Me.C87.Size = New System.Drawing.Size(140, 197)
        Me.C87.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C87.TabIndex = 31
        Me.C87.TabStop = False
        '
        'C85
        '
        Me.C85.Image = My.Resources.Resources.G85
        Me.C85.Location = New System.Drawing.Point(36, 210)
        Me.C85.Name = "C85"
        Me.C85.Size = New System.Drawing.Size(140, 197)
        Me.C85.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C85.TabIndex = 30
        Me.C85.TabStop = False
        '
        'C83
        '
        Me.C83.Image = My.Resources.Resources.G83
        Me.C83.Location = New System.Drawing.Point(374, 12)
        Me.C83.Name = "C83"
        Me.C83.Size = New System.Drawing.Size(140, 195)
        Me.C83.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C83.TabIndex = 28
        Me.C83.TabStop = False
        '
        'C82
        '
        Me.C82.Image = My.Resources.Resources.G82
        Me.C82.Location = New System.Drawing.Point(205, 12)
        Me.C82.Name = "C82"
        Me.C82.Size = New System.Drawing.Size(140, 195)
        Me.C82.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C82.TabIndex = 27
        Me.C82.TabStop = False
        '
        'C81
        '
        Me.C81.Image = My.Resources.Resources.G81
        Me.C81.Location = New System.Drawing.Point(36, 12)
        Me.C81.Name = "C81"
        Me.C81.Size = New System.Drawing.Size(140, 195)
        Me.C81.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C81.TabIndex = 26
        Me.C81.TabStop = False
        '
        'Yog11
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Bisque
        Me.ClientSize = New System.Drawing.Size(710, 510)
        Me.Controls.Add(Me.BtnPrv)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblHdng)
        Me.Controls.Add(Me.BtnClose)
        Me.Controls.Add(Me.CC88)
        Me.Controls.Add(Me.CC87)
        Me.Controls.Add(Me.CC86)
        Me.Controls.Add(Me.CC85)
        Me.Controls.Add(Me.CC84)
        Me.Controls.Add(Me.CC83)
        Me.Controls.Add(Me.CC82)
        Me.Controls.Add(Me.CC81)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.btnNxt)
        Me.Controls.Add(Me.C86)
        Me.Controls.Add(Me.C84)
        Me.Controls.Add(Me.C88)
        Me.Controls.Add(Me.C87)
        Me.Controls.Add(Me.C85)
        Me.Controls.Add(Me.C83)
        Me.Controls.Add(Me.C82)
        Me.Controls.Add(Me.C81)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.Name = "Yog11"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " "
        CType(Me.C86, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C84, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C88, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C87, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C85, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C83, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C82, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C81, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnNxt As System.Windows.Forms.Button
    Friend WithEvents C86 As System.Windows.Forms.PictureBox
    Friend WithEvents C84 As System.Windows.Forms.PictureBox
    Friend WithEvents C88 As System.Windows.Forms.PictureBox
    Friend WithEvents C87 As System.Windows.Forms.PictureBox
    Friend WithEvents C85 As System.Windows.Forms.PictureBox
    Friend WithEvents C83 As System.Windows.Forms.PictureBox
    Friend WithEvents C81 As System.Windows.Forms.PictureBox
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents CC88 As System.Windows.Forms.CheckBox
    Friend WithEvents CC87 As System.Windows.Forms.CheckBox
    Friend WithEvents CC86 As System.Windows.Forms.CheckBox
    Friend WithEvents CC85 As System.Windows.Forms.CheckBox
    Friend WithEvents CC84 As System.Windows.Forms.CheckBox
    Friend WithEvents CC83 As System.Windows.Forms.CheckBox
    Friend WithEvents CC82 As System.Windows.Forms.CheckBox
    Friend WithEvents CC81 As System.Windows.Forms.CheckBox
    Friend WithEvents BtnClose As System.Windows.Forms.Button
    Friend WithEvents lblHdng As System.Windows.Forms.Label
    Friend WithEvents C82 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BtnPrv As System.Windows.Forms.Button
End Class
