<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Yog16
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
        Me.CC128 = New System.Windows.Forms.CheckBox
        Me.CC127 = New System.Windows.Forms.CheckBox
        Me.CC126 = New System.Windows.Forms.CheckBox
        Me.CC125 = New System.Windows.Forms.CheckBox
        Me.CC124 = New System.Windows.Forms.CheckBox
        Me.CC123 = New System.Windows.Forms.CheckBox
        Me.CC122 = New System.Windows.Forms.CheckBox
        Me.CC121 = New System.Windows.Forms.CheckBox
        Me.BtnClose = New System.Windows.Forms.Button
        Me.lblHdng = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.BtnPrv = New System.Windows.Forms.Button
        Me.C126 = New System.Windows.Forms.PictureBox
        Me.C124 = New System.Windows.Forms.PictureBox
        Me.C128 = New System.Windows.Forms.PictureBox
        Me.C127 = New System.Windows.Forms.PictureBox
        Me.C125 = New System.Windows.Forms.PictureBox
        Me.C123 = New System.Windows.Forms.PictureBox
        Me.C122 = New System.Windows.Forms.PictureBox
        Me.C121 = New System.Windows.Forms.PictureBox
        CType(Me.C126, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C124, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C128, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C127, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C125, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C123, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C122, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C121, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'CC128
        '
        Me.CC128.AutoSize = True
        Me.CC128.Location = New System.Drawing.Point(528, 391)
        Me.CC128.Name = "CC128"
        Me.CC128.Size = New System.Drawing.Size(15, 14)
        Me.CC128.TabIndex = 51
        Me.CC128.UseVisualStyleBackColor = True
        Me.CC128.Visible = False
        '
        'CC127
        '
        Me.CC127.AutoSize = True
        Me.CC127.Location = New System.Drawing.Point(355, 391)
        Me.CC127.Name = "CC127"
        Me.CC127.Size = New System.Drawing.Size(15, 14)
        Me.CC127.TabIndex = 50
        Me.CC127.UseVisualStyleBackColor = True
        Me.CC127.Visible = False
        '
        'CC126
        '
        Me.CC126.AutoSize = True
        Me.CC126.Location = New System.Drawing.Point(187, 391)
        Me.CC126.Name = "CC126"
        Me.CC126.Size = New System.Drawing.Size(15, 14)
        Me.CC126.TabIndex = 49
        Me.CC126.UseVisualStyleBackColor = True
        Me.CC126.Visible = False
        '
        'CC125
        '
        Me.CC125.AutoSize = True
        Me.CC125.Location = New System.Drawing.Point(19, 391)
        Me.CC125.Name = "CC125"
        Me.CC125.Size = New System.Drawing.Size(15, 14)
        Me.CC125.TabIndex = 48
        Me.CC125.UseVisualStyleBackColor = True
        Me.CC125.Visible = False
        '
        'CC124
        '
        Me.CC124.AutoSize = True
        Me.CC124.Location = New System.Drawing.Point(528, 193)
        Me.CC124.Name = "CC124"
        Me.CC124.Size = New System.Drawing.Size(15, 14)
        Me.CC124.TabIndex = 47
        Me.CC124.UseVisualStyleBackColor = True
        Me.CC124.Visible = False
        '
        'CC123
        '
        Me.CC123.AutoSize = True
        Me.CC123.Location = New System.Drawing.Point(355, 193)
        Me.CC123.Name = "CC123"
        Me.CC123.Size = New System.Drawing.Size(15, 14)
        Me.CC123.TabIndex = 46
        Me.CC123.UseVisualStyleBackColor = True
        Me.CC123.Visible = False
        '
        'CC122
        '
        Me.CC122.AutoSize = True
        Me.CC122.Location = New System.Drawing.Point(187, 193)
        Me.CC122.Name = "CC122"
        Me.CC122.Size = New System.Drawing.Size(15, 14)
        Me.CC122.TabIndex = 45
        Me.CC122.UseVisualStyleBackColor = True
        Me.CC122.Visible = False
        '
        'CC121
        '
        Me.CC121.AutoSize = True
        Me.CC121.Location = New System.Drawing.Point(19, 193)
        Me.CC121.Name = "CC121"
        Me.CC121.Size = New System.Drawing.Size(15, 14)
        Me.CC121.TabIndex = 44
        Me.CC121.UseVisualStyleBackColor = True
        Me.CC121.Visible = False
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
        'C126
        '
        Me.C126.Image = My.Resources.Resources.G126
        Me.C126.Location = New System.Drawing.Point(205, 210)
        Me.C126.Name = "C126"
        Me.C126.Size = New System.Drawing.Size(140, 197)
        Me.C126.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C126.TabIndex = 34
        Me.C126.TabStop = False
        '
        'C124
        '
        Me.C124.Image = My.Resources.Resources.G124
        Me.C124.Location = New System.Drawing.Point(547, 8)
        Me.C124.Name = "C124"
        Me.C124.Size = New System.Drawing.Size(140, 199)
        Me.C124.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C124.TabIndex = 33
        Me.C124.TabStop = False
        '
        'C128
        '
        Me.C128.Image = My.Resources.Resources.G128
        Me.C128.Location = New System.Drawing.Point(547, 211)
        Me.C128.Name = "C128"
        Me.C128.Size = New System.Drawing.Size(140, 196)
        Me.C128.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C128.TabIndex = 32
        Me.C128.TabStop = False
        '
        'C127
        '
        Me.C127.Image = My.Resources.Resources.G127
        Me.C127.Location = New System.Drawing.Point(375, 210)
        Me.C127.Name = "C127"
        Me.C127.Size = New System.Drawing.Size(140, 197)
        Me.C127.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C127.TabIndex = 31
        Me.C127.TabStop = False
        '
        'C125
        '
        Me.C125.Image = My.Resources.Resources.G125
        Me.C125.Location = New System.Drawing.Point(36, 210)
        Me.C125.Name = "C125"
        Me.C125.Size = New System.Drawing.Size(140, 197)
        Me.C125.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C125.TabIndex = 30
        Me.C125.TabStop = False
        '
        'C123
        '
        Me.C123.Image = My.Resources.Resources.G123
        Me.C123.Location = New System.Drawing.Point(374, 12)
        Me.C123.Name = "C123"
        Me.C123.Size = New System.Drawing.Size(140, 195)
        Me.C123.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C123.TabIndex = 28
        Me.C123.TabStop = False
        '
        'C122
        '
        Me.C122.Image = My.Resources.Resources.G122
        Me.C122.Location = New System.Drawing.Point(205, 12)
        Me.C122.Name = "C122"
        Me.C122.Size = New System.Drawing.Size(140, 195)
        Me.C122.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C122.TabIndex = 27
        Me.C122.TabStop = False
        '
        'C121
        '
        Me.C121.Image = My.Resources.Resources.G121
        Me.C121.Location = New System.Drawing.Point(36, 12)
        Me.C121.Name = "C121"
        Me.C121.Size = New System.Drawing.Size(140, 195)
        Me.C121.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C121.TabIndex = 26
        Me.C121.TabStop = False
        '
        'Yog16
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Bisque
        Me.ClientSize = New System.Drawing.Size(710, 510)
        Me.Controls.Add(Me.BtnPrv)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblHdng)
        Me.Controls.Add(Me.BtnClose)
        Me.Controls.Add(Me.CC128)
        Me.Controls.Add(Me.CC127)
        Me.Controls.Add(Me.CC126)
        Me.Controls.Add(Me.CC125)
        Me.Controls.Add(Me.CC124)
        Me.Controls.Add(Me.CC123)
        Me.Controls.Add(Me.CC122)
        Me.Controls.Add(Me.CC121)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.btnNxt)
        Me.Controls.Add(Me.C126)
        Me.Controls.Add(Me.C124)
        Me.Controls.Add(Me.C128)
        Me.Controls.Add(Me.C127)
        Me.Controls.Add(Me.C125)
        Me.Controls.Add(Me.C123)
        Me.Controls.Add(Me.C122)
        Me.Controls.Add(Me.C121)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.Name = "Yog16"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " "
        CType(Me.C126, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C124, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C128, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C127, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C125, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C123, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C122, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C121, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnNxt As System.Windows.Forms.Button
    Friend WithEvents C126 As System.Windows.Forms.PictureBox
    Friend WithEvents C124 As System.Windows.Forms.PictureBox
    Friend WithEvents C128 As System.Windows.Forms.PictureBox
    Friend WithEvents C127 As System.Windows.Forms.PictureBox
    Friend WithEvents C125 As System.Windows.Forms.PictureBox
    Friend WithEvents C123 As System.Windows.Forms.PictureBox
    Friend WithEvents C121 As System.Windows.Forms.PictureBox
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents CC128 As System.Windows.Forms.CheckBox
    Friend WithEvents CC127 As System.Windows.Forms.CheckBox
    Friend WithEvents CC126 As System.Windows.Forms.CheckBox
    Friend WithEvents CC125 As System.Windows.Forms.CheckBox
    Friend WithEvents CC124 As System.Windows.Forms.CheckBox
    Friend WithEvents CC123 As System.Windows.Forms.CheckBox
    Friend WithEvents CC122 As System.Windows.Forms.CheckBox
    Friend WithEvents CC121 As System.Windows.Forms.CheckBox
    Friend WithEvents BtnClose As System.Windows.Forms.Button
    Friend WithEvents lblHdng As System.Windows.Forms.Label
    Friend WithEvents C122 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BtnPrv As System.Windows.Forms.Button
End Class
