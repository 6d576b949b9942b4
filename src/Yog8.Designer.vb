<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class yog8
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
        Me.CC64 = New System.Windows.Forms.CheckBox
        Me.CC63 = New System.Windows.Forms.CheckBox
        Me.CC62 = New System.Windows.Forms.CheckBox
        Me.CC61 = New System.Windows.Forms.CheckBox
        Me.CC60 = New System.Windows.Forms.CheckBox
        Me.CC59 = New System.Windows.Forms.CheckBox
        Me.CC58 = New System.Windows.Forms.CheckBox
        Me.CC57 = New System.Windows.Forms.CheckBox
        Me.BtnClose = New System.Windows.Forms.Button
        Me.lblHdng = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.BtnPrv = New System.Windows.Forms.Button
        Me.C62 = New System.Windows.Forms.PictureBox
        Me.C60 = New System.Windows.Forms.PictureBox
        Me.C64 = New System.Windows.Forms.PictureBox
        Me.C63 = New System.Windows.Forms.PictureBox
        Me.C61 = New System.Windows.Forms.PictureBox
        Me.C59 = New System.Windows.Forms.PictureBox
        Me.C58 = New System.Windows.Forms.PictureBox
        Me.C57 = New System.Windows.Forms.PictureBox
        CType(Me.C62, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C60, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C64, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C63, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C61, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C59, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C58, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C57, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'CC64
        '
        Me.CC64.AutoSize = True
        Me.CC64.Location = New System.Drawing.Point(528, 391)
        Me.CC64.Name = "CC64"
        Me.CC64.Size = New System.Drawing.Size(15, 14)
        Me.CC64.TabIndex = 51
        Me.CC64.UseVisualStyleBackColor = True
        Me.CC64.Visible = False
        '
        'CC63
        '
        Me.CC63.AutoSize = True
        Me.CC63.Location = New System.Drawing.Point(355, 391)
        Me.CC63.Name = "CC63"
        Me.CC63.Size = New System.Drawing.Size(15, 14)
        Me.CC63.TabIndex = 50
        Me.CC63.UseVisualStyleBackColor = True
        Me.CC63.Visible = False
        '
        'CC62
        '
        Me.CC62.AutoSize = True
        Me.CC62.Location = New System.Drawing.Point(187, 391)
        Me.CC62.Name = "CC62"
        Me.CC62.Size = New System.Drawing.Size(15, 14)
        Me.CC62.TabIndex = 49
        Me.CC62.UseVisualStyleBackColor = True
        Me.CC62.Visible = False
        '
        'CC61
        '
        Me.CC61.AutoSize = True
        Me.CC61.Location = New System.Drawing.Point(19, 391)
        Me.CC61.Name = "CC61"
        Me.CC61.Size = New System.Drawing.Size(15, 14)
        Me.CC61.TabIndex = 48
        Me.CC61.UseVisualStyleBackColor = True
        Me.CC61.Visible = False
        '
        'CC60
        '
        Me.CC60.AutoSize = True
        Me.CC60.Location = New System.Drawing.Point(528, 193)
        Me.CC60.Name = "CC60"
        Me.CC60.Size = New System.Drawing.Size(15, 14)
        Me.CC60.TabIndex = 47
        Me.CC60.UseVisualStyleBackColor = True
        Me.CC60.Visible = False
        '
        'CC59
        '
        Me.CC59.AutoSize = True
        Me.CC59.Location = New System.Drawing.Point(355, 193)
        Me.CC59.Name = "CC59"
        Me.CC59.Size = New System.Drawing.Size(15, 14)
        Me.CC59.TabIndex = 46
        Me.CC59.UseVisualStyleBackColor = True
        Me.CC59.Visible = False
        '
        'CC58
        '
        Me.CC58.AutoSize = True
        Me.CC58.Location = New System.Drawing.Point(187, 193)
        Me.CC58.Name = "CC58"
        Me.CC58.Size = New System.Drawing.Size(15, 14)
        Me.CC58.TabIndex = 45
        Me.CC58.UseVisualStyleBackColor = True
        Me.CC58.Visible = False
        '
        'CC57
        '
        Me.CC57.AutoSize = True
        Me.CC57.Location = New System.Drawing.Point(19, 193)
        Me.CC57.Name = "CC57"
        Me.CC57.Size = New System.Drawing.Size(15, 14)
        Me.CC57.TabIndex = 44
        Me.CC57.UseVisualStyleBackColor = True
        Me.CC57.Visible = False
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
        'C62
        '
        Me.C62.Image = My.Resources.Resources.G62
        Me.C62.Location = New System.Drawing.Point(205, 210)
        Me.C62.Name = "C62"
        Me.C62.Size = New System.Drawing.Size(140, 197)
        Me.C62.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C62.TabIndex = 34
        Me.C62.TabStop = False
        '
        'C60
        '
        Me.C60.Image = My.Resources.Resources.G60
        Me.C60.Location = New System.Drawing.Point(547, 8)
        Me.C60.Name = "C60"
        Me.C60.Size = New System.Drawing.Size(140, 199)
        Me.C60.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C60.TabIndex = 33
        Me.C60.TabStop = False
        '
        'C64
        '
        Me.C64.Image = My.Resources.Resources.G64
        Me.C64.Location = New System.Drawing.Point(547, 211)
        Me.C64.Name = "C64"
        Me.C64.Size = New System.Drawing.Size(140, 196)
        Me.C64.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C64.TabIndex = 32
        Me.C64.TabStop = False
        '
        'C63
        '
        Me.C63.Image = My.Resources.Resources.G63
        Me.C63.Location = New System.Drawing.Point(375, 210)
        Me.C63.Name = "C63"
        Me.C63.Size = New System.Drawing.Size(140, 197)
        Me.C63.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C63.TabIndex = 31
        Me.C63.TabStop = False
        '
        'C61
        '
        Me.C61.Image = My.Resources.Resources.G61
        Me.C61.Location = New System.Drawing.Point(36, 210)
        Me.C61.Name = "C61"
        Me.C61.Size = New System.Drawing.Size(140, 197)
        Me.C61.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C61.TabIndex = 30
        Me.C61.TabStop = False
        '
        'C59
        '
        Me.C59.Image = My.Resources.Resources.G59
        Me.C59.Location = New System.Drawing.Point(374, 12)
        Me.C59.Name = "C59"
        Me.C59.Size = New System.Drawing.Size(140, 195)
        Me.C59.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C59.TabIndex = 28
        Me.C59.TabStop = False
        '
        'C58
        '
        Me.C58.Image = My.Resources.Resources.G58
        Me.C58.Location = New System.Drawing.Point(205, 12)
        Me.C58.Name = "C58"
        Me.C58.Size = New System.Drawing.Size(140, 195)
        Me.C58.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C58.TabIndex = 27
        Me.C58.TabStop = False
        '
        'C57
        '
        Me.C57.Image = My.Resources.Resources.G57
        Me.C57.Location = New System.Drawing.Point(36, 12)
        Me.C57.Name = "C57"
        Me.C57.Size = New System.Drawing.Size(140, 195)
        Me.C57.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C57.TabIndex = 26
        Me.C57.TabStop = False
        '
        'yog8
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Bisque
        Me.ClientSize = New System.Drawing.Size(710, 510)
        Me.Controls.Add(Me.BtnPrv)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblHdng)
        Me.Controls.Add(Me.BtnClose)
        Me.Controls.Add(Me.CC64)
        Me.Controls.Add(Me.CC63)
        Me.Controls.Add(Me.CC62)
        Me.Controls.Add(Me.CC61)
        Me.Controls.Add(Me.CC60)
        Me.Controls.Add(Me.CC59)
        Me.Controls.Add(Me.CC58)
        Me.Controls.Add(Me.CC57)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.btnNxt)
        Me.Controls.Add(Me.C62)
        Me.Controls.Add(Me.C60)
        Me.Controls.Add(Me.C64)
        Me.Controls.Add(Me.C63)
        Me.Controls.Add(Me.C61)
        Me.Controls.Add(Me.C59)
        Me.Controls.Add(Me.C58)
        Me.Controls.Add(Me.C57)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.Name = "yog8"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.C62, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C60, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C64, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C63, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C61, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C59, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C58, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C57, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnNxt As System.Windows.Forms.Button
    Friend WithEvents C62 As System.Windows.Forms.PictureBox
    Friend WithEvents C60 As System.Windows.Forms.PictureBox
    Friend WithEvents C64 As System.Windows.Forms.PictureBox
    Friend WithEvents C63 As System.Windows.Forms.PictureBox
    Friend WithEvents C61 As System.Windows.Forms.PictureBox
    Friend WithEvents C59 As System.Windows.Forms.PictureBox
    Friend WithEvents C57 As System.Windows.Forms.PictureBox
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents CC64 As System.Windows.Forms.CheckBox
    Friend WithEvents CC63 As System.Windows.Forms.CheckBox
    Friend WithEvents CC62 As System.Windows.Forms.CheckBox
    Friend WithEvents CC61 As System.Windows.Forms.CheckBox
    Friend WithEvents CC60 As System.Windows.Forms.CheckBox
    Friend WithEvents CC59 As System.Windows.Forms.CheckBox
    Friend WithEvents CC58 As System.Windows.Forms.CheckBox
    Friend WithEvents CC57 As System.Windows.Forms.CheckBox
    Friend WithEvents BtnClose As System.Windows.Forms.Button
    Friend WithEvents lblHdng As System.Windows.Forms.Label
    Friend WithEvents C58 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BtnPrv As System.Windows.Forms.Button
End Class
