<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SunLine4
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
        Me.CS32 = New System.Windows.Forms.CheckBox
        Me.CS31 = New System.Windows.Forms.CheckBox
        Me.CS30 = New System.Windows.Forms.CheckBox
        Me.CS29 = New System.Windows.Forms.CheckBox
        Me.CS28 = New System.Windows.Forms.CheckBox
        Me.CS27 = New System.Windows.Forms.CheckBox
        Me.CS26 = New System.Windows.Forms.CheckBox
        Me.CS25 = New System.Windows.Forms.CheckBox
        Me.BtnClose = New System.Windows.Forms.Button
        Me.lblHdng = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.BtnPrv = New System.Windows.Forms.Button
        Me.S30 = New System.Windows.Forms.PictureBox
        Me.S28 = New System.Windows.Forms.PictureBox
        Me.S32 = New System.Windows.Forms.PictureBox
        Me.S31 = New System.Windows.Forms.PictureBox
        Me.S29 = New System.Windows.Forms.PictureBox
        Me.S27 = New System.Windows.Forms.PictureBox
        Me.S26 = New System.Windows.Forms.PictureBox
        Me.S25 = New System.Windows.Forms.PictureBox
        CType(Me.S30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.S28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.S32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.S31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.S29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.S27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.S26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.S25, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'CS32
        '
        Me.CS32.AutoSize = True
        Me.CS32.Location = New System.Drawing.Point(528, 391)
        Me.CS32.Name = "CS32"
        Me.CS32.Size = New System.Drawing.Size(15, 14)
        Me.CS32.TabIndex = 51
        Me.CS32.UseVisualStyleBackColor = True
        Me.CS32.Visible = False
        '
        'CS31
        '
        Me.CS31.AutoSize = True
        Me.CS31.Location = New System.Drawing.Point(355, 391)
        Me.CS31.Name = "CS31"
        Me.CS31.Size = New System.Drawing.Size(15, 14)
        Me.CS31.TabIndex = 50
        Me.CS31.UseVisualStyleBackColor = True
        Me.CS31.Visible = False
        '
        'CS30
        '
        Me.CS30.AutoSize = True
        Me.CS30.Location = New System.Drawing.Point(187, 391)
        Me.CS30.Name = "CS30"
        Me.CS30.Size = New System.Drawing.Size(15, 14)
        Me.CS30.TabIndex = 49
        Me.CS30.UseVisualStyleBackColor = True
        Me.CS30.Visible = False
        '
        'CS29
        '
        Me.CS29.AutoSize = True
        Me.CS29.Location = New System.Drawing.Point(19, 391)
        Me.CS29.Name = "CS29"
        Me.CS29.Size = New System.Drawing.Size(15, 14)
        Me.CS29.TabIndex = 48
        Me.CS29.UseVisualStyleBackColor = True
        Me.CS29.Visible = False
        '
        'CS28
        '
        Me.CS28.AutoSize = True
        Me.CS28.Location = New System.Drawing.Point(528, 193)
        Me.CS28.Name = "CS28"
        Me.CS28.Size = New System.Drawing.Size(15, 14)
        Me.CS28.TabIndex = 47
        Me.CS28.UseVisualStyleBackColor = True
        Me.CS28.Visible = False
        '
        'CS27
        '
        Me.CS27.AutoSize = True
        Me.CS27.Location = New System.Drawing.Point(355, 193)
        Me.CS27.Name = "CS27"
        Me.CS27.Size = New System.Drawing.Size(15, 14)
        Me.CS27.TabIndex = 46
        Me.CS27.UseVisualStyleBackColor = True
        Me.CS27.Visible = False
        '
        'CS26
        '
        Me.CS26.AutoSize = True
        Me.CS26.Location = New System.Drawing.Point(187, 193)
        Me.CS26.Name = "CS26"
        Me.CS26.Size = New System.Drawing.Size(15, 14)
        Me.CS26.TabIndex = 45
        Me.CS26.UseVisualStyleBackColor = True
        Me.CS26.Visible = False
        '
        'CS25
        '
        Me.CS25.AutoSize = True
        Me.CS25.Location = New System.Drawing.Point(19, 193)
        Me.CS25.Name = "CS25"
        Me.CS25.Size = New System.Drawing.Size(15, 14)
        Me.CS25.TabIndex = 44
        Me.CS25.UseVisualStyleBackColor = True
        Me.CS25.Visible = False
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
        'S30
        '
        Me.S30.Image = My.Resources.Resources.S30
        Me.S30.Location = New System.Drawing.Point(205, 210)
        Me.S30.Name = "S30"
        Me.S30.Size = New System.Drawing.Size(140, 197)
        Me.S30.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.S30.TabIndex = 34
        Me.S30.TabStop = False
        '
        'S28
        '
        Me.S28.Image = My.Resources.Resources.S28
        Me.S28.Location = New System.Drawing.Point(547, 8)
        Me.S28.Name = "S28"
        Me.S28.Size = New System.Drawing.Size(140, 199)
        Me.S28.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.S28.TabIndex = 33
        Me.S28.TabStop = False
        '
        'S32
        '
        Me.S32.Image = My.Resources.Resources.S32
        Me.S32.Location = New System.Drawing.Point(547, 211)
        Me.S32.Name = "S32"
        Me.S32.Size = New System.Drawing.Size(140, 196)
        Me.S32.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.S32.TabIndex = 32
        Me.S32.TabStop = False
        '
        'S31
        '
        Me.S31.Image = My.Resources.Resources.S31
        Me.S31.Location = New System.Drawing.Point(375, 210)
        Me.S31.Name = "S31"
        Me.S31.Size = New System.Drawing.Size(140, 197)
        Me.S31.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.S31.TabIndex = 31
        Me.S31.TabStop = False
        '
        'S29
        '
        Me.S29.Image = My.Resources.Resources.S29
        Me.S29.Location = New System.Drawing.Point(36, 210)
        Me.S29.Name = "S29"
        Me.S29.Size = New System.Drawing.Size(140, 197)
        Me.S29.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.S29.TabIndex = 30
        Me.S29.TabStop = False
        '
        'S27
        '
        Me.S27.Image = My.Resources.Resources.S27
        Me.S27.Location = New System.Drawing.Point(374, 12)
        Me.S27.Name = "S27"
        Me.S27.Size = New System.Drawing.Size(140, 195)
        Me.S27.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.S27.TabIndex = 28
        Me.S27.TabStop = False
        '
        'S26
        '
        Me.S26.Image = My.Resources.Resources.S26
        Me.S26.Location = New System.Drawing.Point(205, 12)
        Me.S26.Name = "S26"
        Me.S26.Size = New System.Drawing.Size(140, 195)
        Me.S26.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.S26.TabIndex = 27
        Me.S26.TabStop = False
        '
        'S25
        '
        Me.S25.Image = My.Resources.Resources.S25
        Me.S25.Location = New System.Drawing.Point(36, 12)
        Me.S25.Name = "S25"
        Me.S25.Size = New System.Drawing.Size(140, 195)
        Me.S25.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.S25.TabIndex = 26
        Me.S25.TabStop = False
        '
        'SunLine4
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Bisque
        Me.ClientSize = New System.Drawing.Size(710, 510)
        Me.Controls.Add(Me.BtnPrv)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblHdng)
        Me.Controls.Add(Me.BtnClose)
        Me.Controls.Add(Me.CS32)
        Me.Controls.Add(Me.CS31)
        Me.Controls.Add(Me.CS30)
        Me.Controls.Add(Me.CS29)
        Me.Controls.Add(Me.CS28)
        Me.Controls.Add(Me.CS27)
        Me.Controls.Add(Me.CS26)
        Me.Controls.Add(Me.CS25)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.btnNxt)
        Me.Controls.Add(Me.S30)
        Me.Controls.Add(Me.S28)
        Me.Controls.Add(Me.S32)
        Me.Controls.Add(Me.S31)
        Me.Controls.Add(Me.S29)
        Me.Controls.Add(Me.S27)
        Me.Controls.Add(Me.S26)
        Me.Controls.Add(Me.S25)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.Name = "SunLine4"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " "
        CType(Me.S30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.S28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.S32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.S31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.S29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.S27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.S26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.S25, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnNxt As System.Windows.Forms.Button
    Friend WithEvents S30 As System.Windows.Forms.PictureBox
    Friend WithEvents S28 As System.Windows.Forms.PictureBox
    Friend WithEvents S32 As System.Windows.Forms.PictureBox
    Friend WithEvents S31 As System.Windows.Forms.PictureBox
    Friend WithEvents S29 As System.Windows.Forms.PictureBox
    Friend WithEvents S27 As System.Windows.Forms.PictureBox
    Friend WithEvents S25 As System.Windows.Forms.PictureBox
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents CS32 As System.Windows.Forms.CheckBox
    Friend WithEvents CS31 As System.Windows.Forms.CheckBox
    Friend WithEvents CS30 As System.Windows.Forms.CheckBox
    Friend WithEvents CS29 As System.Windows.Forms.CheckBox
    Friend WithEvents CS28 As System.Windows.Forms.CheckBox
    Friend WithEvents CS27 As System.Windows.Forms.CheckBox
    Friend WithEvents CS26 As System.Windows.Forms.CheckBox
    Friend WithEvents CS25 As System.Windows.Forms.CheckBox
    Friend WithEvents BtnClose As System.Windows.Forms.Button
    Friend WithEvents lblHdng As System.Windows.Forms.Label
    Friend WithEvents S26 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BtnPrv As System.Windows.Forms.Button
End Class
