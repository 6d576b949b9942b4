<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Yog24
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
        Me.BtnPrv = New System.Windows.Forms.Button
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox
        Me.CC192 = New System.Windows.Forms.CheckBox
        Me.CC191 = New System.Windows.Forms.CheckBox
        Me.CC190 = New System.Windows.Forms.CheckBox
        Me.CC189 = New System.Windows.Forms.CheckBox
        Me.CC188 = New System.Windows.Forms.CheckBox
        Me.CC187 = New System.Windows.Forms.CheckBox
        Me.CC186 = New System.Windows.Forms.CheckBox
        Me.CC185 = New System.Windows.Forms.CheckBox
        Me.BtnClose = New System.Windows.Forms.Button
        Me.lblHdng = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.btnNxt = New System.Windows.Forms.Button
        Me.C190 = New System.Windows.Forms.PictureBox
        Me.C188 = New System.Windows.Forms.PictureBox
        Me.C192 = New System.Windows.Forms.PictureBox
        Me.C191 = New System.Windows.Forms.PictureBox
        Me.C189 = New System.Windows.Forms.PictureBox
        Me.C187 = New System.Windows.Forms.PictureBox
        Me.C186 = New System.Windows.Forms.PictureBox
        Me.C185 = New System.Windows.Forms.PictureBox
        CType(Me.C190, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C188, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C192, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C191, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C189, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C187, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C186, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C185, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        'CC192
        '
        Me.CC192.AutoSize = True
        Me.CC192.Location = New System.Drawing.Point(528, 391)
        Me.CC192.Name = "CC192"
        Me.CC192.Size = New System.Drawing.Size(15, 14)
        Me.CC192.TabIndex = 51
        Me.CC192.UseVisualStyleBackColor = True
        Me.CC192.Visible = False
        '
        'CC191
        '
        Me.CC191.AutoSize = True
        Me.CC191.Location = New System.Drawing.Point(355, 391)
        Me.CC191.Name = "CC191"
        Me.CC191.Size = New System.Drawing.Size(15, 14)
        Me.CC191.TabIndex = 50
        Me.CC191.UseVisualStyleBackColor = True
        Me.CC191.Visible = False
        '
        'CC190
        '
        Me.CC190.AutoSize = True
        Me.CC190.Location = New System.Drawing.Point(187, 391)
        Me.CC190.Name = "CC190"
        Me.CC190.Size = New System.Drawing.Size(15, 14)
        Me.CC190.TabIndex = 49
        Me.CC190.UseVisualStyleBackColor = True
        Me.CC190.Visible = False
        '
        'CC189
        '
        Me.CC189.AutoSize = True
        Me.CC189.Location = New System.Drawing.Point(19, 391)
        Me.CC189.Name = "CC189"
        Me.CC189.Size = New System.Drawing.Size(15, 14)
        Me.CC189.TabIndex = 48
        Me.CC189.UseVisualStyleBackColor = True
        Me.CC189.Visible = False
        '
        'CC188
        '
        Me.CC188.AutoSize = True
        Me.CC188.Location = New System.Drawing.Point(528, 193)
        Me.CC188.Name = "CC188"
        Me.CC188.Size = New System.Drawing.Size(15, 14)
        Me.CC188.TabIndex = 47
        Me.CC188.UseVisualStyleBackColor = True
        Me.CC188.Visible = False
        '
        'CC187
        '
        Me.CC187.AutoSize = True
        Me.CC187.Location = New System.Drawing.Point(355, 193)
        Me.CC187.Name = "CC187"
        Me.CC187.Size = New System.Drawing.Size(15, 14)
        Me.CC187.TabIndex = 46
        Me.CC187.UseVisualStyleBackColor = True
        Me.CC187.Visible = False
        '
        'CC186
        '
        Me.CC186.AutoSize = True
        Me.CC186.Location = New System.Drawing.Point(187, 193)
        Me.CC186.Name = "CC186"
        Me.CC186.Size = New System.Drawing.Size(15, 14)
        Me.CC186.TabIndex = 45
        Me.CC186.UseVisualStyleBackColor = True
        Me.CC186.Visible = False
        '
        'CC185
        '
        Me.CC185.AutoSize = True
        Me.CC185.Location = New System.Drawing.Point(19, 193)
        Me.CC185.Name = "CC185"
        Me.CC185.Size = New System.Drawing.Size(15, 14)
        Me.CC185.TabIndex = 44
        Me.CC185.UseVisualStyleBackColor = True
        Me.CC185.Visible = False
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
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Gray
        Me.Label1.Location = New System.Drawing.Point(4, 4)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(41, 17)
        Me.Label1.TabIndex = 61
        Me.Label1.Text = "Yog" & Global.Microsoft.VisualBasic.ChrW(160) & Global.Microsoft.VisualBasic.ChrW(160)
        '
        'btnNxt
        '
        Me.btnNxt.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btnNxt.Location = New System.Drawing.Point(646, 477)
        Me.btnNxt.Name = "btnNxt"
        Me.btnNxt.Size = New System.Drawing.Size(62, 23)
        Me.btnNxt.TabIndex = 68
        Me.btnNxt.Text = "Next >"
        Me.btnNxt.UseVisualStyleBackColor = False
        '
        'C190
        '
        Me.C190.Image = My.Resources.Resources.G190
        Me.C190.Location = New System.Drawing.Point(209, 210)
        Me.C190.Name = "C190"
        Me.C190.Size = New System.Drawing.Size(140, 195)
        Me.C190.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C190.TabIndex = 34
        Me.C190.TabStop = False
        '
        'C188
        '
        Me.C188.Image = My.Resources.Resources.G188
        Me.C188.Location = New System.Drawing.Point(547, 12)
        Me.C188.Name = "C188"
        Me.C188.Size = New System.Drawing.Size(140, 195)
        Me.C188.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C188.TabIndex = 33
        Me.C188.TabStop = False
        '
        'C192
        '
        Me.C192.Image = My.Resources.Resources.G192
        Me.C192.Location = New System.Drawing.Point(547, 213)
        Me.C192.Name = "C192"
        Me.C192.Size = New System.Drawing.Size(140, 195)
        Me.C192.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C192.TabIndex = 32
        Me.C192.TabStop = False
        '
        'C191
        '
        Me.C191.Image = My.Resources.Resources.G191
        Me.C191.Location = New System.Drawing.Point(375, 213)
        Me.C191.Name = "C191"
        Me.C191.Size = New System.Drawing.Size(140, 195)
        Me.C191.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C191.TabIndex = 31
        Me.C191.TabStop = False
        '
        'C189
        '
        Me.C189.Image = My.Resources.Resources.G189
        Me.C189.Location = New System.Drawing.Point(36, 213)
        Me.C189.Name = "C189"
        Me.C189.Size = New System.Drawing.Size(140, 195)
        Me.C189.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C189.TabIndex = 30
        Me.C189.TabStop = False
        '
        'C187
        '
        Me.C187.Image = My.Resources.Resources.G187
        Me.C187.Location = New System.Drawing.Point(374, 12)
        Me.C187.Name = "C187"
        Me.C187.Size = New System.Drawing.Size(140, 195)
        Me.C187.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C187.TabIndex = 28
        Me.C187.TabStop = False
        '
        'C186
        '
        Me.C186.Image = My.Resources.Resources.G186
        Me.C186.Location = New System.Drawing.Point(205, 12)
        Me.C186.Name = "C186"
        Me.C186.Size = New System.Drawing.Size(140, 195)
        Me.C186.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C186.TabIndex = 27
        Me.C186.TabStop = False
        '
        'C185
        '
        Me.C185.Image = My.Resources.Resources.G185
        Me.C185.Location = New System.Drawing.Point(36, 12)
        Me.C185.Name = "C185"
        Me.C185.Size = New System.Drawing.Size(140, 195)
        Me.C185.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C185.TabIndex = 26
        Me.C185.TabStop = False
        '
        'Yog24
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Bisque
        Me.ClientSize = New System.Drawing.Size(710, 512)
        Me.Controls.Add(Me.btnNxt)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblHdng)
        Me.Controls.Add(Me.BtnClose)
        Me.Controls.Add(Me.CC192)
        Me.Controls.Add(Me.CC191)
        Me.Controls.Add(Me.CC190)
        Me.Controls.Add(Me.CC189)
        Me.Controls.Add(Me.CC188)
        Me.Controls.Add(Me.CC187)
        Me.Controls.Add(Me.CC186)
        Me.Controls.Add(Me.CC185)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.BtnPrv)
        Me.Controls.Add(Me.C190)
        Me.Controls.Add(Me.C188)
        Me.Controls.Add(Me.C192)
        Me.Controls.Add(Me.C191)
        Me.Controls.Add(Me.C189)
        Me.Controls.Add(Me.C187)
        Me.Controls.Add(Me.C186)
        Me.Controls.Add(Me.C185)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.Name = "Yog24"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " "
        CType(Me.C190, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C188, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C192, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C191, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C189, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C187, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C186, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C185, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents C190 As System.Windows.Forms.PictureBox
    Friend WithEvents C188 As System.Windows.Forms.PictureBox
    Friend WithEvents C192 As System.Windows.Forms.PictureBox
    Friend WithEvents C191 As System.Windows.Forms.PictureBox
    Friend WithEvents C189 As System.Windows.Forms.PictureBox
    Friend WithEvents C187 As System.Windows.Forms.PictureBox
    Friend WithEvents C185 As System.Windows.Forms.PictureBox
    Friend WithEvents BtnPrv As System.Windows.Forms.Button
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents CC192 As System.Windows.Forms.CheckBox
    Friend WithEvents CC191 As System.Windows.Forms.CheckBox
    Friend WithEvents CC190 As System.Windows.Forms.CheckBox
    Friend WithEvents CC189 As System.Windows.Forms.CheckBox
    Friend WithEvents CC188 As System.Windows.Forms.CheckBox
    Friend WithEvents CC187 As System.Windows.Forms.CheckBox
    Friend WithEvents CC186 As System.Windows.Forms.CheckBox
    Friend WithEvents CC185 As System.Windows.Forms.CheckBox
    Friend WithEvents BtnClose As System.Windows.Forms.Button
    Friend WithEvents lblHdng As System.Windows.Forms.Label
    Friend WithEvents C186 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnNxt As System.Windows.Forms.Button
End Class
