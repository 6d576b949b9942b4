<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class HeadLine4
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
        Me.BtnPrv = New System.Windows.Forms.Button
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox
        Me.CH32 = New System.Windows.Forms.CheckBox
        Me.CH31 = New System.Windows.Forms.CheckBox
        Me.CH30 = New System.Windows.Forms.CheckBox
        Me.CH29 = New System.Windows.Forms.CheckBox
        Me.CH28 = New System.Windows.Forms.CheckBox
        Me.CH27 = New System.Windows.Forms.CheckBox
        Me.CH26 = New System.Windows.Forms.CheckBox
        Me.CH25 = New System.Windows.Forms.CheckBox
        Me.BtnClose = New System.Windows.Forms.Button
        Me.lblHdng = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.H30 = New System.Windows.Forms.PictureBox
        Me.H28 = New System.Windows.Forms.PictureBox
        Me.H32 = New System.Windows.Forms.PictureBox
        Me.H31 = New System.Windows.Forms.PictureBox
        Me.H29 = New System.Windows.Forms.PictureBox
        Me.H27 = New System.Windows.Forms.PictureBox
        Me.H26 = New System.Windows.Forms.PictureBox
        Me.H25 = New System.Windows.Forms.PictureBox
        CType(Me.H30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.H28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.H32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.H31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.H29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.H27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.H26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.H25, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'BtnPrv
        '
        Me.BtnPrv.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.BtnPrv.Location = New System.Drawing.Point(-1, 473)
        Me.BtnPrv.Name = "BtnPrv"
        Me.BtnPrv.Size = New System.Drawing.Size(74, 23)
        Me.BtnPrv.TabIndex = 36
        Me.BtnPrv.Text = "< Previous"
        Me.BtnPrv.UseVisualStyleBackColor = False
        '
        'RichTextBox1
        '
        Me.RichTextBox1.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.RichTextBox1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox1.ForeColor = System.Drawing.Color.Blue
        Me.RichTextBox1.Location = New System.Drawing.Point(78, 430)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.ReadOnly = True
        Me.RichTextBox1.Size = New System.Drawing.Size(564, 74)
        Me.RichTextBox1.TabIndex = 37
        Me.RichTextBox1.Text = ""
        '
        'CH32
        '
        Me.CH32.AutoSize = True
        Me.CH32.Location = New System.Drawing.Point(528, 391)
        Me.CH32.Name = "CH32"
        Me.CH32.Size = New System.Drawing.Size(15, 14)
        Me.CH32.TabIndex = 51
        Me.CH32.UseVisualStyleBackColor = True
        Me.CH32.Visible = False
        '
        'CH31
        '
        Me.CH31.AutoSize = True
        Me.CH31.Location = New System.Drawing.Point(355, 391)
        Me.CH31.Name = "CH31"
        Me.CH31.Size = New System.Drawing.Size(15, 14)
        Me.CH31.TabIndex = 50
        Me.CH31.UseVisualStyleBackColor = True
        Me.CH31.Visible = False
        '
        'CH30
        '
        Me.CH30.AutoSize = True
        Me.CH30.Location = New System.Drawing.Point(187, 391)
        Me.CH30.Name = "CH30"
        Me.CH30.Size = New System.Drawing.Size(15, 14)
        Me.CH30.TabIndex = 49
        Me.CH30.UseVisualStyleBackColor = True
        Me.CH30.Visible = False
        '
        'CH29
        '
        Me.CH29.AutoSize = True
        Me.CH29.Location = New System.Drawing.Point(19, 391)
        Me.CH29.Name = "CH29"
        Me.CH29.Size = New System.Drawing.Size(15, 14)
        Me.CH29.TabIndex = 48
        Me.CH29.UseVisualStyleBackColor = True
        Me.CH29.Visible = False
        '
        'CH28
        '
        Me.CH28.AutoSize = True
        Me.CH28.Location = New System.Drawing.Point(528, 193)
        Me.CH28.Name = "CH28"
        Me.CH28.Size = New System.Drawing.Size(15, 14)
        Me.CH28.TabIndex = 47
        Me.CH28.UseVisualStyleBackColor = True
        Me.CH28.Visible = False
        '
        'CH27
        '
        Me.CH27.AutoSize = True
        Me.CH27.Location = New System.Drawing.Point(355, 193)
        Me.CH27.Name = "CH27"
        Me.CH27.Size = New System.Drawing.Size(15, 14)
        Me.CH27.TabIndex = 46
        Me.CH27.UseVisualStyleBackColor = True
        Me.CH27.Visible = False
        '
        'CH26
        '
        Me.CH26.AutoSize = True
        Me.CH26.Location = New System.Drawing.Point(187, 193)
        Me.CH26.Name = "CH26"
        Me.CH26.Size = New System.Drawing.Size(15, 14)
        Me.CH26.TabIndex = 45
        Me.CH26.UseVisualStyleBackColor = True
        Me.CH26.Visible = False
        '
        'CH25
        '
        Me.CH25.AutoSize = True
        Me.CH25.Location = New System.Drawing.Point(19, 193)
        Me.CH25.Name = "CH25"
        Me.CH25.Size = New System.Drawing.Size(15, 14)
        Me.CH25.TabIndex = 44
        Me.CH25.UseVisualStyleBackColor = True
        Me.CH25.Visible = False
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
        Me.lblHdng.Location = New System.Drawing.Point(20, 411)
        Me.lblHdng.Name = "lblHdng"
        Me.lblHdng.Size = New System.Drawing.Size(675, 19)
        Me.lblHdng.TabIndex = 59
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Bisque
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Gray
        Me.Label1.Location = New System.Drawing.Point(4, 4)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(82, 17)
        Me.Label1.TabIndex = 61
        Me.Label1.Text = "Head Lines"
        '
        'H30
        '
        Me.H30.Image = My.Resources.Resources.HL30
        Me.H30.Location = New System.Drawing.Point(205, 210)
        Me.H30.Name = "H30"
        Me.H30.Size = New System.Drawing.Size(140, 210)
        Me.H30.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.H30.TabIndex = 34
        Me.H30.TabStop = False
        '
        'H28
        '
        Me.H28.Image = My.Resources.Resources.HL28
        Me.H28.Location = New System.Drawing.Point(547, 8)
        Me.H28.Name = "H28"
        Me.H28.Size = New System.Drawing.Size(140, 210)
        Me.H28.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.H28.TabIndex = 33
        Me.H28.TabStop = False
        '
        'H32
        '
        Me.H32.Image = My.Resources.Resources.HL32
        Me.H32.Location = New System.Drawing.Point(547, 211)
        Me.H32.Name = "H32"
        Me.H32.Size = New System.Drawing.Size(140, 218)
        Me.H32.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.H32.TabIndex = 32
        Me.H32.TabStop = False
        '
        'H31
        '
        Me.H31.Image = My.Resources.Resources.HL31
        Me.H31.Location = New System.Drawing.Point(375, 210)
        Me.H31.Name = "H31"
        Me.H31.Size = New System.Drawing.Size(140, 210)
        Me.H31.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.H31.TabIndex = 31
        Me.H31.TabStop = False
        '
        'H29
        '
        Me.H29.Image = My.Resources.Resources.HL29
        Me.H29.Location = New System.Drawing.Point(36, 210)
        Me.H29.Name = "H29"
        Me.H29.Size = New System.Drawing.Size(140, 210)
        Me.H29.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.H29.TabIndex = 30
        Me.H29.TabStop = False
        '
        'H27
        '
        Me.H27.Image = My.Resources.Resources.HL27
        Me.H27.Location = New System.Drawing.Point(374, 12)
        Me.H27.Name = "H27"
        Me.H27.Size = New System.Drawing.Size(140, 210)
        Me.H27.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.H27.TabIndex = 28
        Me.H27.TabStop = False
        '
        'H26
        '
        Me.H26.Image = My.Resources.Resources.HL26
        Me.H26.Location = New System.Drawing.Point(205, 12)
        Me.H26.Name = "H26"
        Me.H26.Size = New System.Drawing.Size(140, 210)
        Me.H26.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.H26.TabIndex = 27
        Me.H26.TabStop = False
        '
        'H25
        '
        Me.H25.Image = My.Resources.Resources.HL25
        Me.H25.Location = New System.Drawing.Point(36, 12)
        Me.H25.Name = "H25"
        Me.H25.Size = New System.Drawing.Size(140, 210)
        Me.H25.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.H25.TabIndex = 26
        Me.H25.TabStop = False
        '
        'HeadLine4
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Bisque
        Me.ClientSize = New System.Drawing.Size(710, 512)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblHdng)
        Me.Controls.Add(Me.BtnClose)
        Me.Controls.Add(Me.CH32)
        Me.Controls.Add(Me.CH31)
        Me.Controls.Add(Me.CH30)
        Me.Controls.Add(Me.CH29)
        Me.Controls.Add(Me.CH28)
        Me.Controls.Add(Me.CH27)
        Me.Controls.Add(Me.CH26)
        Me.Controls.Add(Me.CH25)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.BtnPrv)
        Me.Controls.Add(Me.btnNxt)
        Me.Controls.Add(Me.H30)
        Me.Controls.Add(Me.H28)
        Me.Controls.Add(Me.H32)
        Me.Controls.Add(Me.H31)
        Me.Controls.Add(Me.H29)
        Me.Controls.Add(Me.H27)
        Me.Controls.Add(Me.H26)
        Me.Controls.Add(Me.H25)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.Name = "HeadLine4"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " "
        CType(Me.H30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.H28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.H32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.H31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.H29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.H27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.H26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.H25, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnNxt As System.Windows.Forms.Button
    Friend WithEvents H30 As System.Windows.Forms.PictureBox
    Friend WithEvents H28 As System.Windows.Forms.PictureBox
    Friend WithEvents H32 As System.Windows.Forms.PictureBox
    Friend WithEvents H31 As System.Windows.Forms.PictureBox
    Friend WithEvents H29 As System.Windows.Forms.PictureBox
    Friend WithEvents H27 As System.Windows.Forms.PictureBox
    Friend WithEvents H25 As System.Windows.Forms.PictureBox
    Friend WithEvents BtnPrv As System.Windows.Forms.Button
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents CH32 As System.Windows.Forms.CheckBox
    Friend WithEvents CH31 As System.Windows.Forms.CheckBox
    Friend WithEvents CH30 As System.Windows.Forms.CheckBox
    Friend WithEvents CH29 As System.Windows.Forms.CheckBox
    Friend WithEvents CH28 As System.Windows.Forms.CheckBox
    Friend WithEvents CH27 As System.Windows.Forms.CheckBox
    Friend WithEvents CH26 As System.Windows.Forms.CheckBox
    Friend WithEvents CH25 As System.Windows.Forms.CheckBox
    Friend WithEvents BtnClose As System.Windows.Forms.Button
    Friend WithEvents lblHdng As System.Windows.Forms.Label
    Friend WithEvents H26 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
