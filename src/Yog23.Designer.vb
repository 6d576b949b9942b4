<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Yog23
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
        Me.CC184 = New System.Windows.Forms.CheckBox
        Me.CC183 = New System.Windows.Forms.CheckBox
        Me.CC182 = New System.Windows.Forms.CheckBox
        Me.CC181 = New System.Windows.Forms.CheckBox
        Me.CC180 = New System.Windows.Forms.CheckBox
        Me.CC179 = New System.Windows.Forms.CheckBox
        Me.CC178 = New System.Windows.Forms.CheckBox
        Me.CC177 = New System.Windows.Forms.CheckBox
        Me.BtnClose = New System.Windows.Forms.Button
        Me.lblHdng = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.BtnPrv = New System.Windows.Forms.Button
        Me.C182 = New System.Windows.Forms.PictureBox
        Me.C180 = New System.Windows.Forms.PictureBox
        Me.C184 = New System.Windows.Forms.PictureBox
        Me.C183 = New System.Windows.Forms.PictureBox
        Me.C181 = New System.Windows.Forms.PictureBox
        Me.C179 = New System.Windows.Forms.PictureBox
        Me.C178 = New System.Windows.Forms.PictureBox
        Me.C177 = New System.Windows.Forms.PictureBox
        CType(Me.C182, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C180, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C184, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C183, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C181, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C179, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C178, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C177, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'CC184
        '
        Me.CC184.AutoSize = True
        Me.CC184.Location = New System.Drawing.Point(528, 391)
        Me.CC184.Name = "CC184"
        Me.CC184.Size = New System.Drawing.Size(15, 14)
        Me.CC184.TabIndex = 51
        Me.CC184.UseVisualStyleBackColor = True
        Me.CC184.Visible = False
        '
        'CC183
        '
        Me.CC183.AutoSize = True
        Me.CC183.Location = New System.Drawing.Point(355, 391)
        Me.CC183.Name = "CC183"
        Me.CC183.Size = New System.Drawing.Size(15, 14)
        Me.CC183.TabIndex = 50
        Me.CC183.UseVisualStyleBackColor = True
        Me.CC183.Visible = False
        '
        'CC182
        '
        Me.CC182.AutoSize = True
        Me.CC182.Location = New System.Drawing.Point(187, 391)
        Me.CC182.Name = "CC182"
        Me.CC182.Size = New System.Drawing.Size(15, 14)
        Me.CC182.TabIndex = 49
        Me.CC182.UseVisualStyleBackColor = True
        Me.CC182.Visible = False
        '
        'CC181
        '
        Me.CC181.AutoSize = True
        Me.CC181.Location = New System.Drawing.Point(19, 391)
        Me.CC181.Name = "CC181"
        Me.CC181.Size = New System.Drawing.Size(15, 14)
        Me.CC181.TabIndex = 48
        Me.CC181.UseVisualStyleBackColor = True
        Me.CC181.Visible = False
        '
        'CC180
        '
        Me.CC180.AutoSize = True
        Me.CC180.Location = New System.Drawing.Point(528, 193)
        Me.CC180.Name = "CC180"
        Me.CC180.Size = New System.Drawing.Size(15, 14)
        Me.CC180.TabIndex = 47
        Me.CC180.UseVisualStyleBackColor = True
        Me.CC180.Visible = False
        '
        'CC179
        '
        Me.CC179.AutoSize = True
        Me.CC179.Location = New System.Drawing.Point(355, 193)
        Me.CC179.Name = "CC179"
        Me.CC179.Size = New System.Drawing.Size(15, 14)
        Me.CC179.TabIndex = 46
        Me.CC179.UseVisualStyleBackColor = True
        Me.CC179.Visible = False
        '
        'CC178
        '
        Me.CC178.AutoSize = True
        Me.CC178.Location = New System.Drawing.Point(187, 193)
        Me.CC178.Name = "CC178"
        Me.CC178.Size = New System.Drawing.Size(15, 14)
        Me.CC178.TabIndex = 45
        Me.CC178.UseVisualStyleBackColor = True
        Me.CC178.Visible = False
        '
        'CC177
        '
        Me.CC177.AutoSize = True
        Me.CC177.Location = New System.Drawing.Point(19, 193)
        Me.CC177.Name = "CC177"
        Me.CC177.Size = New System.Drawing.Size(15, 14)
        Me.CC177.TabIndex = 44
        Me.CC177.UseVisualStyleBackColor = True
        Me.CC177.Visible = False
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
        Me.Label1.Text = "Yog  "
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
        'C182
        '
        Me.C182.Image = My.Resources.Resources.G182
        Me.C182.Location = New System.Drawing.Point(205, 210)
        Me.C182.Name = "C182"
        Me.C182.Size = New System.Drawing.Size(140, 197)
        Me.C182.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C182.TabIndex = 34
        Me.C182.TabStop = False
        '
        'C180
        '
        Me.C180.Image = My.Resources.Resources.G180
        Me.C180.Location = New System.Drawing.Point(547, 8)
        Me.C180.Name = "C180"
        Me.C180.Size = New System.Drawing.Size(140, 199)
        Me.C180.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C180.TabIndex = 33
        Me.C180.TabStop = False
        '
        'C184
        '
        Me.C184.Image = My.Resources.Resources.G184
        Me.C184.Location = New System.Drawing.Point(547, 211)
        Me.C184.Name = "C184"
        Me.C184.Size = New System.Drawing.Size(140, 196)
        Me.C184.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C184.TabIndex = 32
        Me.C184.TabStop = False
        '
        'C183
        '
        Me.C183.Image = My.Resources.Resources.G183
        Me.C183.Location = New System.Drawing.Point(375, 210)
        Me.C183.Name = "C183"
        Me.C183.Size = New System.Drawing.Size(140, 197)
        Me.C183.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C183.TabIndex = 31
        Me.C183.TabStop = False
        '
        'C181
        '
        Me.C181.Image = My.Resources.Resources.G181
        Me.C181.Location = New System.Drawing.Point(36, 210)
        Me.C181.Name = "C181"
        Me.C181.Size = New System.Drawing.Size(140, 197)
        Me.C181.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C181.TabIndex = 30
        Me.C181.TabStop = False
        '
        'C179
        '
        Me.C179.Image = My.Resources.Resources.G179
        Me.C179.Location = New System.Drawing.Point(374, 12)
        Me.C179.Name = "C179"
        Me.C179.Size = New System.Drawing.Size(140, 195)
        Me.C179.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C179.TabIndex = 28
        Me.C179.TabStop = False
        '
        'C178
        '
        Me.C178.Image = My.Resources.Resources.G178
        Me.C178.Location = New System.Drawing.Point(205, 12)
        Me.C178.Name = "C178"
        Me.C178.Size = New System.Drawing.Size(140, 195)
        Me.C178.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C178.TabIndex = 27
        Me.C178.TabStop = False
        '
        'C177
        '
        Me.C177.Image = My.Resources.Resources.G177
        Me.C177.Location = New System.Drawing.Point(36, 12)
        Me.C177.Name = "C177"
        Me.C177.Size = New System.Drawing.Size(140, 195)
        Me.C177.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C177.TabIndex = 26
        Me.C177.TabStop = False
        '
        'Yog23
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Bisque
        Me.ClientSize = New System.Drawing.Size(710, 510)
        Me.Controls.Add(Me.BtnPrv)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblHdng)
        Me.Controls.Add(Me.BtnClose)
        Me.Controls.Add(Me.CC184)
        Me.Controls.Add(Me.CC183)
        Me.Controls.Add(Me.CC182)
        Me.Controls.Add(Me.CC181)
        Me.Controls.Add(Me.CC180)
        Me.Controls.Add(Me.CC179)
        Me.Controls.Add(Me.CC178)
        Me.Controls.Add(Me.CC177)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.btnNxt)
        Me.Controls.Add(Me.C182)
        Me.Controls.Add(Me.C180)
        Me.Controls.Add(Me.C184)
        Me.Controls.Add(Me.C183)
        Me.Controls.Add(Me.C181)
        Me.Controls.Add(Me.C179)
        Me.Controls.Add(Me.C178)
        Me.Controls.Add(Me.C177)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.Name = "Yog23"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " "
        CType(Me.C182, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C180, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C184, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C183, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C181, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C179, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C178, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C177, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnNxt As System.Windows.Forms.Button
    Friend WithEvents C182 As System.Windows.Forms.PictureBox
    Friend WithEvents C180 As System.Windows.Forms.PictureBox
    Friend WithEvents C184 As System.Windows.Forms.PictureBox
    Friend WithEvents C183 As System.Windows.Forms.PictureBox
    Friend WithEvents C181 As System.Windows.Forms.PictureBox
    Friend WithEvents C179 As System.Windows.Forms.PictureBox
    Friend WithEvents C177 As System.Windows.Forms.PictureBox
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents CC184 As System.Windows.Forms.CheckBox
    Friend WithEvents CC183 As System.Windows.Forms.CheckBox
    Friend WithEvents CC182 As System.Windows.Forms.CheckBox
    Friend WithEvents CC181 As System.Windows.Forms.CheckBox
    Friend WithEvents CC180 As System.Windows.Forms.CheckBox
    Friend WithEvents CC179 As System.Windows.Forms.CheckBox
    Friend WithEvents CC178 As System.Windows.Forms.CheckBox
    Friend WithEvents CC177 As System.Windows.Forms.CheckBox
    Friend WithEvents BtnClose As System.Windows.Forms.Button
    Friend WithEvents lblHdng As System.Windows.Forms.Label
    Friend WithEvents C178 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BtnPrv As System.Windows.Forms.Button
End Class
