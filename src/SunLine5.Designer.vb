<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SunLine5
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
        Me.CS40 = New System.Windows.Forms.CheckBox
        Me.CS39 = New System.Windows.Forms.CheckBox
        Me.CS38 = New System.Windows.Forms.CheckBox
        Me.CS37 = New System.Windows.Forms.CheckBox
        Me.CS36 = New System.Windows.Forms.CheckBox
        Me.CS35 = New System.Windows.Forms.CheckBox
        Me.CS34 = New System.Windows.Forms.CheckBox
        Me.CS33 = New System.Windows.Forms.CheckBox
        Me.BtnClose = New System.Windows.Forms.Button
        Me.lblHdng = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.BtnPrv = New System.Windows.Forms.Button
        Me.S38 = New System.Windows.Forms.PictureBox
        Me.S36 = New System.Windows.Forms.PictureBox
        Me.S40 = New System.Windows.Forms.PictureBox
        Me.S39 = New System.Windows.Forms.PictureBox
        Me.S37 = New System.Windows.Forms.PictureBox
        Me.S35 = New System.Windows.Forms.PictureBox
        Me.S34 = New System.Windows.Forms.PictureBox
        Me.S33 = New System.Windows.Forms.PictureBox
        CType(Me.S38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.S36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.S40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.S39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.S37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.S35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.S34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.S33, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'CS40
        '
        Me.CS40.AutoSize = True
        Me.CS40.Location = New System.Drawing.Point(528, 391)
        Me.CS40.Name = "CS40"
        Me.CS40.Size = New System.Drawing.Size(15, 14)
        Me.CS40.TabIndex = 51
        Me.CS40.UseVisualStyleBackColor = True
        Me.CS40.Visible = False
        '
        'CS39
        '
        Me.CS39.AutoSize = True
        Me.CS39.Location = New System.Drawing.Point(355, 391)
        Me.CS39.Name = "CS39"
        Me.CS39.Size = New System.Drawing.Size(15, 14)
        Me.CS39.TabIndex = 50
        Me.CS39.UseVisualStyleBackColor = True
        Me.CS39.Visible = False
        '
        'CS38
        '
        Me.CS38.AutoSize = True
        Me.CS38.Location = New System.Drawing.Point(187, 391)
        Me.CS38.Name = "CS38"
        Me.CS38.Size = New System.Drawing.Size(15, 14)
        Me.CS38.TabIndex = 49
        Me.CS38.UseVisualStyleBackColor = True
        Me.CS38.Visible = False
        '
        'CS37
        '
        Me.CS37.AutoSize = True
        Me.CS37.Location = New System.Drawing.Point(19, 391)
        Me.CS37.Name = "CS37"
        Me.CS37.Size = New System.Drawing.Size(15, 14)
        Me.CS37.TabIndex = 48
        Me.CS37.UseVisualStyleBackColor = True
        Me.CS37.Visible = False
        '
        'CS36
        '
        Me.CS36.AutoSize = True
        Me.CS36.Location = New System.Drawing.Point(528, 193)
        Me.CS36.Name = "CS36"
        Me.CS36.Size = New System.Drawing.Size(15, 14)
        Me.CS36.TabIndex = 47
        Me.CS36.UseVisualStyleBackColor = True
        Me.CS36.Visible = False
        '
        'CS35
        '
        Me.CS35.AutoSize = True
        Me.CS35.Location = New System.Drawing.Point(355, 193)
        Me.CS35.Name = "CS35"
        Me.CS35.Size = New System.Drawing.Size(15, 14)
        Me.CS35.TabIndex = 46
        Me.CS35.UseVisualStyleBackColor = True
        Me.CS35.Visible = False
        '
        'CS34
        '
        Me.CS34.AutoSize = True
        Me.CS34.Location = New System.Drawing.Point(187, 193)
        Me.CS34.Name = "CS34"
        Me.CS34.Size = New System.Drawing.Size(15, 14)
        Me.CS34.TabIndex = 45
        Me.CS34.UseVisualStyleBackColor = True
        Me.CS34.Visible = False
        '
        'CS33
        '
        Me.CS33.AutoSize = True
        Me.CS33.Location = New System.Drawing.Point(19, 193)
        Me.CS33.Name = "CS33"
        Me.CS33.Size = New System.Drawing.Size(15, 14)
        Me.CS33.TabIndex = 44
        Me.CS33.UseVisualStyleBackColor = True
        Me.CS33.Visible = False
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
        Me.Label1.Size = New System.Drawing.Size(65, 15)
        Me.Label1.TabIndex = 61
        Me.Label1.Text = "Sun Lines"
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
        'S38
        '
        Me.S38.Image = My.Resources.Resources.S38
        Me.S38.Location = New System.Drawing.Point(205, 210)
        Me.S38.Name = "S38"
        Me.S38.Size = New System.Drawing.Size(140, 197)
        Me.S38.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.S38.TabIndex = 34
        Me.S38.TabStop = False
        '
        'S36
        '
        Me.S36.Image = My.Resources.Resources.S36
        Me.S36.Location = New System.Drawing.Point(547, 8)
        Me.S36.Name = "S36"
        Me.S36.Size = New System.Drawing.Size(140, 199)
        Me.S36.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.S36.TabIndex = 33
        Me.S36.TabStop = False
        '
        'S40
        '
        Me.S40.Image = My.Resources.Resources.S40
        Me.S40.Location = New System.Drawing.Point(547, 211)
        Me.S40.Name = "S40"
        Me.S40.Size = New System.Drawing.Size(140, 196)
        Me.S40.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.S40.TabIndex = 32
        Me.S40.TabStop = False
        '
        'S39
        '
        Me.S39.Image = My.Resources.Resources.S39
        Me.S39.Location = New System.Drawing.Point(375, 210)
        Me.S39.Name = "S39"
        Me.S39.Size = New System.Drawing.Size(140, 197)
        Me.S39.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.S39.TabIndex = 31
        Me.S39.TabStop = False
        '
        'S37
        '
        Me.S37.Image = My.Resources.Resources.S37
        Me.S37.Location = New System.Drawing.Point(36, 210)
        Me.S37.Name = "S37"
        Me.S37.Size = New System.Drawing.Size(140, 197)
        Me.S37.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.S37.TabIndex = 30
        Me.S37.TabStop = False
        '
        'S35
        '
        Me.S35.Image = My.Resources.Resources.S35
        Me.S35.Location = New System.Drawing.Point(374, 12)
        Me.S35.Name = "S35"
        Me.S35.Size = New System.Drawing.Size(140, 195)
        Me.S35.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.S35.TabIndex = 28
        Me.S35.TabStop = False
        '
        'S34
        '
        Me.S34.Image = My.Resources.Resources.S34
        Me.S34.Location = New System.Drawing.Point(205, 12)
        Me.S34.Name = "S34"
        Me.S34.Size = New System.Drawing.Size(140, 195)
        Me.S34.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.S34.TabIndex = 27
        Me.S34.TabStop = False
        '
        'S33
        '
        Me.S33.Image = My.Resources.Resources.S33
        Me.S33.Location = New System.Drawing.Point(36, 12)
        Me.S33.Name = "S33"
        Me.S33.Size = New System.Drawing.Size(140, 195)
        Me.S33.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.S33.TabIndex = 26
        Me.S33.TabStop = False
        '
        'SunLine5
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Bisque
        Me.ClientSize = New System.Drawing.Size(710, 510)
        Me.Controls.Add(Me.BtnPrv)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblHdng)
        Me.Controls.Add(Me.BtnClose)
        Me.Controls.Add(Me.CS40)
        Me.Controls.Add(Me.CS39)
        Me.Controls.Add(Me.CS38)
        Me.Controls.Add(Me.CS37)
        Me.Controls.Add(Me.CS36)
        Me.Controls.Add(Me.CS35)
        Me.Controls.Add(Me.CS34)
        Me.Controls.Add(Me.CS33)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.btnNxt)
        Me.Controls.Add(Me.S38)
        Me.Controls.Add(Me.S36)
        Me.Controls.Add(Me.S40)
        Me.Controls.Add(Me.S39)
        Me.Controls.Add(Me.S37)
        Me.Controls.Add(Me.S35)
        Me.Controls.Add(Me.S34)
        Me.Controls.Add(Me.S33)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.Name = "SunLine5"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " "
        CType(Me.S38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.S36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.S40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.S39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.S37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.S35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.S34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.S33, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnNxt As System.Windows.Forms.Button
    Friend WithEvents S38 As System.Windows.Forms.PictureBox
    Friend WithEvents S36 As System.Windows.Forms.PictureBox
    Friend WithEvents S40 As System.Windows.Forms.PictureBox
    Friend WithEvents S39 As System.Windows.Forms.PictureBox
    Friend WithEvents S37 As System.Windows.Forms.PictureBox
    Friend WithEvents S35 As System.Windows.Forms.PictureBox
    Friend WithEvents S33 As System.Windows.Forms.PictureBox
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents CS40 As System.Windows.Forms.CheckBox
    Friend WithEvents CS39 As System.Windows.Forms.CheckBox
    Friend WithEvents CS38 As System.Windows.Forms.CheckBox
    Friend WithEvents CS37 As System.Windows.Forms.CheckBox
    Friend WithEvents CS36 As System.Windows.Forms.CheckBox
    Friend WithEvents CS35 As System.Windows.Forms.CheckBox
    Friend WithEvents CS34 As System.Windows.Forms.CheckBox
    Friend WithEvents CS33 As System.Windows.Forms.CheckBox
    Friend WithEvents BtnClose As System.Windows.Forms.Button
    Friend WithEvents lblHdng As System.Windows.Forms.Label
    Friend WithEvents S34 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BtnPrv As System.Windows.Forms.Button
End Class
