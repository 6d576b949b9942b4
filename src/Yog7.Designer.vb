<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Yog7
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
        Me.CC56 = New System.Windows.Forms.CheckBox
        Me.CC55 = New System.Windows.Forms.CheckBox
        Me.CC54 = New System.Windows.Forms.CheckBox
        Me.CC53 = New System.Windows.Forms.CheckBox
        Me.CC52 = New System.Windows.Forms.CheckBox
        Me.CC51 = New System.Windows.Forms.CheckBox
        Me.CC50 = New System.Windows.Forms.CheckBox
        Me.CC49 = New System.Windows.Forms.CheckBox
        Me.BtnClose = New System.Windows.Forms.Button
        Me.lblHdng = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.C54 = New System.Windows.Forms.PictureBox
        Me.C52 = New System.Windows.Forms.PictureBox
        Me.C56 = New System.Windows.Forms.PictureBox
        Me.C55 = New System.Windows.Forms.PictureBox
        Me.C53 = New System.Windows.Forms.PictureBox
        Me.C51 = New System.Windows.Forms.PictureBox
        Me.C50 = New System.Windows.Forms.PictureBox
        Me.C49 = New System.Windows.Forms.PictureBox
        Me.BtnPrv = New System.Windows.Forms.Button
        CType(Me.C54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C56, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C55, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C49, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'CC56
        '
        Me.CC56.AutoSize = True
        Me.CC56.Location = New System.Drawing.Point(528, 391)
        Me.CC56.Name = "CC56"
        Me.CC56.Size = New System.Drawing.Size(15, 14)
        Me.CC56.TabIndex = 51
        Me.CC56.UseVisualStyleBackColor = True
        Me.CC56.Visible = False
        '
        'CC55
        '
        Me.CC55.AutoSize = True
        Me.CC55.Location = New System.Drawing.Point(355, 391)
        Me.CC55.Name = "CC55"
        Me.CC55.Size = New System.Drawing.Size(15, 14)
        Me.CC55.TabIndex = 50
        Me.CC55.UseVisualStyleBackColor = True
        Me.CC55.Visible = False
        '
        'CC54
        '
        Me.CC54.AutoSize = True
        Me.CC54.Location = New System.Drawing.Point(187, 391)
        Me.CC54.Name = "CC54"
        Me.CC54.Size = New System.Drawing.Size(15, 14)
        Me.CC54.TabIndex = 49
        Me.CC54.UseVisualStyleBackColor = True
        Me.CC54.Visible = False
        '
        'CC53
        '
        Me.CC53.AutoSize = True
        Me.CC53.Location = New System.Drawing.Point(19, 391)
        Me.CC53.Name = "CC53"
        Me.CC53.Size = New System.Drawing.Size(15, 14)
        Me.CC53.TabIndex = 48
        Me.CC53.UseVisualStyleBackColor = True
        Me.CC53.Visible = False
        '
        'CC52
        '
        Me.CC52.AutoSize = True
        Me.CC52.Location = New System.Drawing.Point(528, 193)
        Me.CC52.Name = "CC52"
        Me.CC52.Size = New System.Drawing.Size(15, 14)
        Me.CC52.TabIndex = 47
        Me.CC52.UseVisualStyleBackColor = True
        Me.CC52.Visible = False
        '
        'CC51
        '
        Me.CC51.AutoSize = True
        Me.CC51.Location = New System.Drawing.Point(355, 193)
        Me.CC51.Name = "CC51"
        Me.CC51.Size = New System.Drawing.Size(15, 14)
        Me.CC51.TabIndex = 46
        Me.CC51.UseVisualStyleBackColor = True
        Me.CC51.Visible = False
        '
        'CC50
        '
        Me.CC50.AutoSize = True
        Me.CC50.Location = New System.Drawing.Point(187, 193)
        Me.CC50.Name = "CC50"
        Me.CC50.Size = New System.Drawing.Size(15, 14)
        Me.CC50.TabIndex = 45
        Me.CC50.UseVisualStyleBackColor = True
        Me.CC50.Visible = False
        '
        'CC49
        '
        Me.CC49.AutoSize = True
        Me.CC49.Location = New System.Drawing.Point(19, 193)
        Me.CC49.Name = "CC49"
        Me.CC49.Size = New System.Drawing.Size(15, 14)
        Me.CC49.TabIndex = 44
        Me.CC49.UseVisualStyleBackColor = True
        Me.CC49.Visible = False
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
        'C54
        '
        Me.C54.Image = My.Resources.Resources.G54
        Me.C54.Location = New System.Drawing.Point(205, 210)
        Me.C54.Name = "C54"
        Me.C54.Size = New System.Drawing.Size(140, 197)
        Me.C54.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C54.TabIndex = 34
        Me.C54.TabStop = False
        '
        'C52
        '
        Me.C52.Image = My.Resources.Resources.G52
        Me.C52.Location = New System.Drawing.Point(547, 8)
        Me.C52.Name = "C52"
        Me.C52.Size = New System.Drawing.Size(140, 199)
        Me.C52.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C52.TabIndex = 33
        Me.C52.TabStop = False
        '
        'C56
        '
        Me.C56.Image = My.Resources.Resources.G56
        Me.C56.Location = New System.Drawing.Point(547, 211)
        Me.C56.Name = "C56"
        Me.C56.Size = New System.Drawing.Size(140, 196)
        Me.C56.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C56.TabIndex = 32
        Me.C56.TabStop = False
        '
        'C55
        '
        Me.C55.Image = My.Resources.Resources.G55
        Me.C55.Location = New System.Drawing.Point(375, 213)
        Me.C55.Name = "C55"
        Me.C55.Size = New System.Drawing.Size(140, 197)
        Me.C55.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C55.TabIndex = 31
        Me.C55.TabStop = False
        '
        'C53
        '
        Me.C53.Image = My.Resources.Resources.G53
        Me.C53.Location = New System.Drawing.Point(36, 210)
        Me.C53.Name = "C53"
        Me.C53.Size = New System.Drawing.Size(140, 197)
        Me.C53.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C53.TabIndex = 30
        Me.C53.TabStop = False
        '
        'C51
        '
        Me.C51.Image = My.Resources.Resources.G51
        Me.C51.Location = New System.Drawing.Point(374, 12)
        Me.C51.Name = "C51"
        Me.C51.Size = New System.Drawing.Size(140, 195)
        Me.C51.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C51.TabIndex = 28
        Me.C51.TabStop = False
        '
        'C50
        '
        Me.C50.Image = My.Resources.Resources.G50
        Me.C50.Location = New System.Drawing.Point(205, 12)
        Me.C50.Name = "C50"
        Me.C50.Size = New System.Drawing.Size(140, 195)
        Me.C50.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C50.TabIndex = 27
        Me.C50.TabStop = False
        '
        'C49
        '
        Me.C49.Image = My.Resources.Resources.G49
        Me.C49.Location = New System.Drawing.Point(36, 12)
        Me.C49.Name = "C49"
        Me.C49.Size = New System.Drawing.Size(140, 195)
        Me.C49.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C49.TabIndex = 26
        Me.C49.TabStop = False
        '
        'BtnPrv
        '
        Me.BtnPrv.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.BtnPrv.Location = New System.Drawing.Point(0, 475)
        Me.BtnPrv.Name = "BtnPrv"
        Me.BtnPrv.Size = New System.Drawing.Size(74, 23)
        Me.BtnPrv.TabIndex = 67
        Me.BtnPrv.Text = "< Previous"
        Me.BtnPrv.UseVisualStyleBackColor = False
        '
        'Yog7
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Bisque
        Me.ClientSize = New System.Drawing.Size(710, 510)
        Me.Controls.Add(Me.BtnPrv)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblHdng)
        Me.Controls.Add(Me.BtnClose)
        Me.Controls.Add(Me.CC56)
        Me.Controls.Add(Me.CC55)
        Me.Controls.Add(Me.CC54)
        Me.Controls.Add(Me.CC53)
        Me.Controls.Add(Me.CC52)
        Me.Controls.Add(Me.CC51)
        Me.Controls.Add(Me.CC50)
        Me.Controls.Add(Me.CC49)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.btnNxt)
        Me.Controls.Add(Me.C54)
        Me.Controls.Add(Me.C52)
        Me.Controls.Add(Me.C56)
        Me.Controls.Add(Me.C55)
        Me.Controls.Add(Me.C53)
        Me.Controls.Add(Me.C51)
        Me.Controls.Add(Me.C50)
        Me.Controls.Add(Me.C49)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.Name = "Yog7"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.C54, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C56, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C55, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C53, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C49, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnNxt As System.Windows.Forms.Button
    Friend WithEvents C52 As System.Windows.Forms.PictureBox
    Friend WithEvents C56 As System.Windows.Forms.PictureBox
    Friend WithEvents C55 As System.Windows.Forms.PictureBox
    Friend WithEvents C53 As System.Windows.Forms.PictureBox
    Friend WithEvents C51 As System.Windows.Forms.PictureBox
    Friend WithEvents C49 As System.Windows.Forms.PictureBox
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents CC56 As System.Windows.Forms.CheckBox
    Friend WithEvents CC55 As System.Windows.Forms.CheckBox
    Friend WithEvents CC54 As System.Windows.Forms.CheckBox
    Friend WithEvents CC53 As System.Windows.Forms.CheckBox
    Friend WithEvents CC52 As System.Windows.Forms.CheckBox
    Friend WithEvents CC51 As System.Windows.Forms.CheckBox
    Friend WithEvents CC50 As System.Windows.Forms.CheckBox
    Friend WithEvents CC49 As System.Windows.Forms.CheckBox
    Friend WithEvents BtnClose As System.Windows.Forms.Button
    Friend WithEvents lblHdng As System.Windows.Forms.Label
    Friend WithEvents C50 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents C54 As System.Windows.Forms.PictureBox
    Friend WithEvents BtnPrv As System.Windows.Forms.Button
End Class
