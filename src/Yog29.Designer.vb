<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Yog29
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
        Me.CC232 = New System.Windows.Forms.CheckBox
        Me.CC231 = New System.Windows.Forms.CheckBox
        Me.CC230 = New System.Windows.Forms.CheckBox
        Me.CC229 = New System.Windows.Forms.CheckBox
        Me.CC228 = New System.Windows.Forms.CheckBox
        Me.CC227 = New System.Windows.Forms.CheckBox
        Me.CC226 = New System.Windows.Forms.CheckBox
        Me.CC225 = New System.Windows.Forms.CheckBox
        Me.BtnClose = New System.Windows.Forms.Button
        Me.lblHdng = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.BtnPrv = New System.Windows.Forms.Button
        Me.C230 = New System.Windows.Forms.PictureBox
        Me.C228 = New System.Windows.Forms.PictureBox
        Me.C232 = New System.Windows.Forms.PictureBox
        Me.C231 = New System.Windows.Forms.PictureBox
        Me.C229 = New System.Windows.Forms.PictureBox
        Me.C227 = New System.Windows.Forms.PictureBox
        Me.C226 = New System.Windows.Forms.PictureBox
        Me.C225 = New System.Windows.Forms.PictureBox
        CType(Me.C230, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C228, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C232, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C231, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C229, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C227, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C226, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C225, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'CC232
        '
        Me.CC232.AutoSize = True
        Me.CC232.Location = New System.Drawing.Point(528, 391)
        Me.CC232.Name = "CC232"
        Me.CC232.Size = New System.Drawing.Size(15, 14)
        Me.CC232.TabIndex = 51
        Me.CC232.UseVisualStyleBackColor = True
        Me.CC232.Visible = False
        '
        'CC231
        '
        Me.CC231.AutoSize = True
        Me.CC231.Location = New System.Drawing.Point(355, 391)
        Me.CC231.Name = "CC231"
        Me.CC231.Size = New System.Drawing.Size(15, 14)
        Me.CC231.TabIndex = 50
        Me.CC231.UseVisualStyleBackColor = True
        Me.CC231.Visible = False
        '
        'CC230
        '
        Me.CC230.AutoSize = True
        Me.CC230.Location = New System.Drawing.Point(187, 391)
        Me.CC230.Name = "CC230"
        Me.CC230.Size = New System.Drawing.Size(15, 14)
        Me.CC230.TabIndex = 49
        Me.CC230.UseVisualStyleBackColor = True
        Me.CC230.Visible = False
        '
        'CC229
        '
        Me.CC229.AutoSize = True
        Me.CC229.Location = New System.Drawing.Point(19, 391)
        Me.CC229.Name = "CC229"
        Me.CC229.Size = New System.Drawing.Size(15, 14)
        Me.CC229.TabIndex = 48
        Me.CC229.UseVisualStyleBackColor = True
        Me.CC229.Visible = False
        '
        'CC228
        '
        Me.CC228.AutoSize = True
        Me.CC228.Location = New System.Drawing.Point(528, 193)
        Me.CC228.Name = "CC228"
        Me.CC228.Size = New System.Drawing.Size(15, 14)
        Me.CC228.TabIndex = 47
        Me.CC228.UseVisualStyleBackColor = True
        Me.CC228.Visible = False
        '
        'CC227
        '
        Me.CC227.AutoSize = True
        Me.CC227.Location = New System.Drawing.Point(355, 193)
        Me.CC227.Name = "CC227"
        Me.CC227.Size = New System.Drawing.Size(15, 14)
        Me.CC227.TabIndex = 46
        Me.CC227.UseVisualStyleBackColor = True
        Me.CC227.Visible = False
        '
        'CC226
        '
        Me.CC226.AutoSize = True
        Me.CC226.Location = New System.Drawing.Point(187, 193)
        Me.CC226.Name = "CC226"
        Me.CC226.Size = New System.Drawing.Size(15, 14)
        Me.CC226.TabIndex = 45
        Me.CC226.UseVisualStyleBackColor = True
        Me.CC226.Visible = False
        '
        'CC225
        '
        Me.CC225.AutoSize = True
        Me.CC225.Location = New System.Drawing.Point(19, 193)
        Me.CC225.Name = "CC225"
        Me.CC225.Size = New System.Drawing.Size(15, 14)
        Me.CC225.TabIndex = 44
        Me.CC225.UseVisualStyleBackColor = True
        Me.CC225.Visible = False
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
        'C230
        '
        Me.C230.Image = My.Resources.Resources.G230
        Me.C230.Location = New System.Drawing.Point(205, 210)
        Me.C230.Name = "C230"
        Me.C230.Size = New System.Drawing.Size(140, 197)
        Me.C230.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C230.TabIndex = 34
        Me.C230.TabStop = False
        '
        'C228
        '
        Me.C228.Image = My.Resources.Resources.G228
        Me.C228.Location = New System.Drawing.Point(547, 8)
        Me.C228.Name = "C228"
        Me.C228.Size = New System.Drawing.Size(140, 199)
        Me.C228.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C228.TabIndex = 33
        Me.C228.TabStop = False
        '
        'C232
        '
        Me.C232.Image = My.Resources.Resources.G232
        Me.C232.Location = New System.Drawing.Point(547, 211)
        Me.C232.Name = "C232"
        Me.C232.Size = New System.Drawing.Size(140, 196)
        Me.C232.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C232.TabIndex = 32
        Me.C232.TabStop = False
        '
        'C231
        '
        Me.C231.Image = My.Resources.Resources.G231
        Me.C231.Location = New System.Drawing.Point(375, 210)
        Me.C231.Name = "C231"
        Me.C231.Size = New System.Drawing.Size(140, 197)
        Me.C231.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C231.TabIndex = 31
        Me.C231.TabStop = False
        '
        'C229
        '
        Me.C229.Image = My.Resources.Resources.G229
        Me.C229.Location = New System.Drawing.Point(36, 210)
        Me.C229.Name = "C229"
        Me.C229.Size = New System.Drawing.Size(140, 197)
        Me.C229.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C229.TabIndex = 30
        Me.C229.TabStop = False
        '
        'C227
        '
        Me.C227.Image = My.Resources.Resources.G227
        Me.C227.Location = New System.Drawing.Point(374, 12)
        Me.C227.Name = "C227"
        Me.C227.Size = New System.Drawing.Size(140, 195)
        Me.C227.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C227.TabIndex = 28
        Me.C227.TabStop = False
        '
        'C226
        '
        Me.C226.Image = My.Resources.Resources.G226
        Me.C226.Location = New System.Drawing.Point(205, 12)
        Me.C226.Name = "C226"
        Me.C226.Size = New System.Drawing.Size(140, 195)
        Me.C226.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C226.TabIndex = 27
        Me.C226.TabStop = False
        '
        'C225
        '
        Me.C225.Image = My.Resources.Resources.G225
        Me.C225.Location = New System.Drawing.Point(36, 12)
        Me.C225.Name = "C225"
        Me.C225.Size = New System.Drawing.Size(140, 195)
        Me.C225.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C225.TabIndex = 26
        Me.C225.TabStop = False
        '
        'Yog29
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Bisque
        Me.ClientSize = New System.Drawing.Size(710, 510)
        Me.Controls.Add(Me.BtnPrv)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblHdng)
        Me.Controls.Add(Me.BtnClose)
        Me.Controls.Add(Me.CC232)
        Me.Controls.Add(Me.CC231)
        Me.Controls.Add(Me.CC230)
        Me.Controls.Add(Me.CC229)
        Me.Controls.Add(Me.CC228)
        Me.Controls.Add(Me.CC227)
        Me.Controls.Add(Me.CC226)
        Me.Controls.Add(Me.CC225)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.btnNxt)
        Me.Controls.Add(Me.C230)
        Me.Controls.Add(Me.C228)
        Me.Controls.Add(Me.C232)
        Me.Controls.Add(Me.C231)
        Me.Controls.Add(Me.C229)
        Me.Controls.Add(Me.C227)
        Me.Controls.Add(Me.C226)
        Me.Controls.Add(Me.C225)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.Name = "Yog29"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " "
        CType(Me.C230, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C228, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C232, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C231, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C229, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C227, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C226, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C225, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnNxt As System.Windows.Forms.Button
    Friend WithEvents C230 As System.Windows.Forms.PictureBox
    Friend WithEvents C228 As System.Windows.Forms.PictureBox
    Friend WithEvents C232 As System.Windows.Forms.PictureBox
    Friend WithEvents C231 As System.Windows.Forms.PictureBox
    Friend WithEvents C229 As System.Windows.Forms.PictureBox
    Friend WithEvents C227 As System.Windows.Forms.PictureBox
    Friend WithEvents C225 As System.Windows.Forms.PictureBox
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents CC232 As System.Windows.Forms.CheckBox
    Friend WithEvents CC231 As System.Windows.Forms.CheckBox
    Friend WithEvents CC230 As System.Windows.Forms.CheckBox
    Friend WithEvents CC229 As System.Windows.Forms.CheckBox
    Friend WithEvents CC228 As System.Windows.Forms.CheckBox
    Friend WithEvents CC227 As System.Windows.Forms.CheckBox
    Friend WithEvents CC226 As System.Windows.Forms.CheckBox
    Friend WithEvents CC225 As System.Windows.Forms.CheckBox
    Friend WithEvents BtnClose As System.Windows.Forms.Button
    Friend WithEvents lblHdng As System.Windows.Forms.Label
    Friend WithEvents C226 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BtnPrv As System.Windows.Forms.Button
End Class
