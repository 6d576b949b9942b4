<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class HeartLine3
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
        Me.CHR24 = New System.Windows.Forms.CheckBox
        Me.CHR23 = New System.Windows.Forms.CheckBox
        Me.CHR22 = New System.Windows.Forms.CheckBox
        Me.CHR21 = New System.Windows.Forms.CheckBox
        Me.CHR20 = New System.Windows.Forms.CheckBox
        Me.CHR19 = New System.Windows.Forms.CheckBox
        Me.CHR18 = New System.Windows.Forms.CheckBox
        Me.CHR17 = New System.Windows.Forms.CheckBox
        Me.BtnClose = New System.Windows.Forms.Button
        Me.lblHdng = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.BtnPrv = New System.Windows.Forms.Button
        Me.HR22 = New System.Windows.Forms.PictureBox
        Me.HR20 = New System.Windows.Forms.PictureBox
        Me.HR24 = New System.Windows.Forms.PictureBox
        Me.HR23 = New System.Windows.Forms.PictureBox
        Me.HR21 = New System.Windows.Forms.PictureBox
        Me.HR19 = New System.Windows.Forms.PictureBox
        Me.HR18 = New System.Windows.Forms.PictureBox
        Me.HR17 = New System.Windows.Forms.PictureBox
        CType(Me.HR22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HR20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HR24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HR23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HR21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HR19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HR18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HR17, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'CHR24
        '
        Me.CHR24.AutoSize = True
        Me.CHR24.Location = New System.Drawing.Point(528, 391)
        Me.CHR24.Name = "CHR24"
        Me.CHR24.Size = New System.Drawing.Size(15, 14)
        Me.CHR24.TabIndex = 51
        Me.CHR24.UseVisualStyleBackColor = True
        Me.CHR24.Visible = False
        '
        'CHR23
        '
        Me.CHR23.AutoSize = True
        Me.CHR23.Location = New System.Drawing.Point(355, 391)
        Me.CHR23.Name = "CHR23"
        Me.CHR23.Size = New System.Drawing.Size(15, 14)
        Me.CHR23.TabIndex = 50
        Me.CHR23.UseVisualStyleBackColor = True
        Me.CHR23.Visible = False
        '
        'CHR22
        '
        Me.CHR22.AutoSize = True
        Me.CHR22.Location = New System.Drawing.Point(187, 391)
        Me.CHR22.Name = "CHR22"
        Me.CHR22.Size = New System.Drawing.Size(15, 14)
        Me.CHR22.TabIndex = 49
        Me.CHR22.UseVisualStyleBackColor = True
        Me.CHR22.Visible = False
        '
        'CHR21
        '
        Me.CHR21.AutoSize = True
        Me.CHR21.Location = New System.Drawing.Point(19, 391)
        Me.CHR21.Name = "CHR21"
        Me.CHR21.Size = New System.Drawing.Size(15, 14)
        Me.CHR21.TabIndex = 48
        Me.CHR21.UseVisualStyleBackColor = True
        Me.CHR21.Visible = False
        '
        'CHR20
        '
        Me.CHR20.AutoSize = True
        Me.CHR20.Location = New System.Drawing.Point(528, 193)
        Me.CHR20.Name = "CHR20"
        Me.CHR20.Size = New System.Drawing.Size(15, 14)
        Me.CHR20.TabIndex = 47
        Me.CHR20.UseVisualStyleBackColor = True
        Me.CHR20.Visible = False
        '
        'CHR19
        '
        Me.CHR19.AutoSize = True
        Me.CHR19.Location = New System.Drawing.Point(355, 193)
        Me.CHR19.Name = "CHR19"
        Me.CHR19.Size = New System.Drawing.Size(15, 14)
        Me.CHR19.TabIndex = 46
        Me.CHR19.UseVisualStyleBackColor = True
        Me.CHR19.Visible = False
        '
        'CHR18
        '
        Me.CHR18.AutoSize = True
        Me.CHR18.Location = New System.Drawing.Point(187, 193)
        Me.CHR18.Name = "CHR18"
        Me.CHR18.Size = New System.Drawing.Size(15, 14)
        Me.CHR18.TabIndex = 45
        Me.CHR18.UseVisualStyleBackColor = True
        Me.CHR18.Visible = False
        '
        'CHR17
        '
        Me.CHR17.AutoSize = True
        Me.CHR17.Location = New System.Drawing.Point(19, 193)
        Me.CHR17.Name = "CHR17"
        Me.CHR17.Size = New System.Drawing.Size(15, 14)
        Me.CHR17.TabIndex = 44
        Me.CHR17.UseVisualStyleBackColor = True
        Me.CHR17.Visible = False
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
        Me.Label1.Size = New System.Drawing.Size(74, 15)
        Me.Label1.TabIndex = 61
        Me.Label1.Text = "Heart Lines"
        '
        'BtnPrv
        '
        Me.BtnPrv.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.BtnPrv.Location = New System.Drawing.Point(6, 477)
        Me.BtnPrv.Name = "BtnPrv"
        Me.BtnPrv.Size = New System.Drawing.Size(69, 23)
        Me.BtnPrv.TabIndex = 67
        Me.BtnPrv.Text = "< Previous"
        Me.BtnPrv.UseVisualStyleBackColor = False
        '
        'HR22
        '
        Me.HR22.Image = My.Resources.Resources.HR22
        Me.HR22.Location = New System.Drawing.Point(205, 210)
        Me.HR22.Name = "HR22"
        Me.HR22.Size = New System.Drawing.Size(140, 197)
        Me.HR22.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.HR22.TabIndex = 34
        Me.HR22.TabStop = False
        '
        'HR20
        '
        Me.HR20.Image = My.Resources.Resources.HR20
        Me.HR20.Location = New System.Drawing.Point(547, 8)
        Me.HR20.Name = "HR20"
        Me.HR20.Size = New System.Drawing.Size(140, 199)
        Me.HR20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.HR20.TabIndex = 33
        Me.HR20.TabStop = False
        '
        'HR24
        '
        Me.HR24.Image = My.Resources.Resources.HR24
        Me.HR24.Location = New System.Drawing.Point(547, 211)
        Me.HR24.Name = "HR24"
        Me.HR24.Size = New System.Drawing.Size(140, 196)
        Me.HR24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.HR24.TabIndex = 32
        Me.HR24.TabStop = False
        '
        'HR23
        '
        Me.HR23.Image = My.Resources.Resources.HR23
        Me.HR23.Location = New System.Drawing.Point(375, 210)
        Me.HR23.Name = "HR23"
        Me.HR23.Size = New System.Drawing.Size(140, 197)
        Me.HR23.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.HR23.TabIndex = 31
        Me.HR23.TabStop = False
        '
        'HR21
        '
        Me.HR21.Image = My.Resources.Resources.HR21
        Me.HR21.Location = New System.Drawing.Point(36, 210)
        Me.HR21.Name = "HR21"
        Me.HR21.Size = New System.Drawing.Size(140, 197)
        Me.HR21.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.HR21.TabIndex = 30
        Me.HR21.TabStop = False
        '
        'HR19
        '
        Me.HR19.Image = My.Resources.Resources.HR19
        Me.HR19.Location = New System.Drawing.Point(374, 12)
        Me.HR19.Name = "HR19"
        Me.HR19.Size = New System.Drawing.Size(140, 195)
        Me.HR19.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.HR19.TabIndex = 28
        Me.HR19.TabStop = False
        '
        'HR18
        '
        Me.HR18.Image = My.Resources.Resources.HR18
        Me.HR18.Location = New System.Drawing.Point(205, 12)
        Me.HR18.Name = "HR18"
        Me.HR18.Size = New System.Drawing.Size(140, 195)
        Me.HR18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.HR18.TabIndex = 27
        Me.HR18.TabStop = False
        '
        'HR17
        '
        Me.HR17.Image = My.Resources.Resources.HR17
        Me.HR17.Location = New System.Drawing.Point(36, 12)
        Me.HR17.Name = "HR17"
        Me.HR17.Size = New System.Drawing.Size(140, 195)
        Me.HR17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.HR17.TabIndex = 26
        Me.HR17.TabStop = False
        '
        'HeartLine3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Bisque
        Me.ClientSize = New System.Drawing.Size(710, 510)
        Me.Controls.Add(Me.BtnPrv)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblHdng)
        Me.Controls.Add(Me.BtnClose)
        Me.Controls.Add(Me.CHR24)
        Me.Controls.Add(Me.CHR23)
        Me.Controls.Add(Me.CHR22)
        Me.Controls.Add(Me.CHR21)
        Me.Controls.Add(Me.CHR20)
        Me.Controls.Add(Me.CHR19)
        Me.Controls.Add(Me.CHR18)
        Me.Controls.Add(Me.CHR17)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.btnNxt)
        Me.Controls.Add(Me.HR22)
        Me.Controls.Add(Me.HR20)
        Me.Controls.Add(Me.HR24)
        Me.Controls.Add(Me.HR23)
        Me.Controls.Add(Me.HR21)
        Me.Controls.Add(Me.HR19)
        Me.Controls.Add(Me.HR18)
        Me.Controls.Add(Me.HR17)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.Name = "HeartLine3"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " "
        CType(Me.HR22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HR20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HR24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HR23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HR21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HR19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HR18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HR17, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnNxt As System.Windows.Forms.Button
    Friend WithEvents HR22 As System.Windows.Forms.PictureBox
    Friend WithEvents HR20 As System.Windows.Forms.PictureBox
    Friend WithEvents HR24 As System.Windows.Forms.PictureBox
    Friend WithEvents HR23 As System.Windows.Forms.PictureBox
    Friend WithEvents HR21 As System.Windows.Forms.PictureBox
    Friend WithEvents HR19 As System.Windows.Forms.PictureBox
    Friend WithEvents HR17 As System.Windows.Forms.PictureBox
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents CHR24 As System.Windows.Forms.CheckBox
    Friend WithEvents CHR23 As System.Windows.Forms.CheckBox
    Friend WithEvents CHR22 As System.Windows.Forms.CheckBox
    Friend WithEvents CHR21 As System.Windows.Forms.CheckBox
    Friend WithEvents CHR20 As System.Windows.Forms.CheckBox
    Friend WithEvents CHR19 As System.Windows.Forms.CheckBox
    Friend WithEvents CHR18 As System.Windows.Forms.CheckBox
    Friend WithEvents CHR17 As System.Windows.Forms.CheckBox
    Friend WithEvents BtnClose As System.Windows.Forms.Button
    Friend WithEvents lblHdng As System.Windows.Forms.Label
    Friend WithEvents HR18 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BtnPrv As System.Windows.Forms.Button
End Class
