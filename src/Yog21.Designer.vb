<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Yog21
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
        Me.btnNxt = New System.Windows.Forms.Button()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.CC168 = New System.Windows.Forms.CheckBox()
        Me.CC167 = New System.Windows.Forms.CheckBox()
        Me.CC166 = New System.Windows.Forms.CheckBox()
        Me.CC165 = New System.Windows.Forms.CheckBox()
        Me.CC164 = New System.Windows.Forms.CheckBox()
        Me.CC163 = New System.Windows.Forms.CheckBox()
        Me.CC162 = New System.Windows.Forms.CheckBox()
        Me.CC161 = New System.Windows.Forms.CheckBox()
        Me.BtnClose = New System.Windows.Forms.Button()
        Me.lblHdng = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.BtnPrv = New System.Windows.Forms.Button()
        Me.C166 = New System.Windows.Forms.PictureBox()
        Me.C164 = New System.Windows.Forms.PictureBox()
        Me.C168 = New System.Windows.Forms.PictureBox()
        Me.C167 = New System.Windows.Forms.PictureBox()
        Me.C165 = New System.Windows.Forms.PictureBox()
        Me.C163 = New System.Windows.Forms.PictureBox()
        Me.C162 = New System.Windows.Forms.PictureBox()
        Me.C161 = New System.Windows.Forms.PictureBox()
        CType(Me.C166, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C164, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C168, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C167, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C165, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C163, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C162, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C161, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'CC168
        '
        Me.CC168.AutoSize = True
        Me.CC168.Location = New System.Drawing.Point(528, 391)
        Me.CC168.Name = "CC168"
        Me.CC168.Size = New System.Drawing.Size(15, 14)
        Me.CC168.TabIndex = 51
        Me.CC168.UseVisualStyleBackColor = True
        Me.CC168.Visible = False
        '
        'CC167
        '
        Me.CC167.AutoSize = True
        Me.CC167.Location = New System.Drawing.Point(355, 391)
        Me.CC167.Name = "CC167"
        Me.CC167.Size = New System.Drawing.Size(15, 14)
        Me.CC167.TabIndex = 50
        Me.CC167.UseVisualStyleBackColor = True
        Me.CC167.Visible = False
        '
        'CC166
        '
        Me.CC166.AutoSize = True
        Me.CC166.Location = New System.Drawing.Point(187, 390)
        Me.CC166.Name = "CC166"
        Me.CC166.Size = New System.Drawing.Size(15, 14)
        Me.CC166.TabIndex = 49
        Me.CC166.UseVisualStyleBackColor = True
        Me.CC166.Visible = False
        '
        'CC165
        '
        Me.CC165.AutoSize = True
        Me.CC165.Location = New System.Drawing.Point(19, 391)
        Me.CC165.Name = "CC165"
        Me.CC165.Size = New System.Drawing.Size(15, 14)
        Me.CC165.TabIndex = 48
        Me.CC165.UseVisualStyleBackColor = True
        Me.CC165.Visible = False
        '
        'CC164
        '
        Me.CC164.AutoSize = True
        Me.CC164.Location = New System.Drawing.Point(528, 193)
        Me.CC164.Name = "CC164"
        Me.CC164.Size = New System.Drawing.Size(15, 14)
        Me.CC164.TabIndex = 47
        Me.CC164.UseVisualStyleBackColor = True
        Me.CC164.Visible = False
        '
        'CC163
        '
        Me.CC163.AutoSize = True
        Me.CC163.Location = New System.Drawing.Point(355, 193)
        Me.CC163.Name = "CC163"
        Me.CC163.Size = New System.Drawing.Size(15, 14)
        Me.CC163.TabIndex = 46
        Me.CC163.UseVisualStyleBackColor = True
        Me.CC163.Visible = False
        '
        'CC162
        '
        Me.CC162.AutoSize = True
        Me.CC162.Location = New System.Drawing.Point(187, 193)
        Me.CC162.Name = "CC162"
        Me.CC162.Size = New System.Drawing.Size(15, 14)
        Me.CC162.TabIndex = 45
        Me.CC162.UseVisualStyleBackColor = True
        Me.CC162.Visible = False
        '
        'CC161
        '
        Me.CC161.AutoSize = True
        Me.CC161.Location = New System.Drawing.Point(19, 193)
        Me.CC161.Name = "CC161"
        Me.CC161.Size = New System.Drawing.Size(15, 14)
        Me.CC161.TabIndex = 44
        Me.CC161.UseVisualStyleBackColor = True
        Me.CC161.Visible = False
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
        'C166
        '
        Me.C166.Image = My.Resources.Resources.G166
        Me.C166.Location = New System.Drawing.Point(205, 210)
        Me.C166.Name = "C166"
        Me.C166.Size = New System.Drawing.Size(140, 197)
        Me.C166.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C166.TabIndex = 34
        Me.C166.TabStop = False
        '
        'C164
        '
        Me.C164.Image = My.Resources.Resources.G164
        Me.C164.Location = New System.Drawing.Point(547, 8)
        Me.C164.Name = "C164"
        Me.C164.Size = New System.Drawing.Size(140, 199)
        Me.C164.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C164.TabIndex = 33
        Me.C164.TabStop = False
        '
        'C168
        '
        Me.C168.Image = My.Resources.Resources.G168
        Me.C168.Location = New System.Drawing.Point(547, 211)
        Me.C168.Name = "C168"
        Me.C168.Size = New System.Drawing.Size(140, 196)
        Me.C168.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C168.TabIndex = 32
        Me.C168.TabStop = False
        '
        'C167
        '
        Me.C167.Image = My.Resources.Resources.G167
        Me.C167.Location = New System.Drawing.Point(375, 210)
        Me.C167.Name = "C167"
        Me.C167.Size = New System.Drawing.Size(140, 197)
        Me.C167.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C167.TabIndex = 31
        Me.C167.TabStop = False
        '
        'C165
        '
        Me.C165.Image = My.Resources.Resources.G165
        Me.C165.Location = New System.Drawing.Point(36, 210)
        Me.C165.Name = "C165"
        Me.C165.Size = New System.Drawing.Size(140, 197)
        Me.C165.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C165.TabIndex = 30
        Me.C165.TabStop = False
        '
        'C163
        '
        Me.C163.Image = My.Resources.Resources.G163
        Me.C163.Location = New System.Drawing.Point(374, 12)
        Me.C163.Name = "C163"
        Me.C163.Size = New System.Drawing.Size(140, 195)
        Me.C163.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C163.TabIndex = 28
        Me.C163.TabStop = False
        '
        'C162
        '
        Me.C162.Image = My.Resources.Resources.G162
        Me.C162.Location = New System.Drawing.Point(208, 12)
        Me.C162.Name = "C162"
        Me.C162.Size = New System.Drawing.Size(140, 195)
        Me.C162.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C162.TabIndex = 27
        Me.C162.TabStop = False
        '
        'C161
        '
        Me.C161.Image = My.Resources.Resources.G161
        Me.C161.Location = New System.Drawing.Point(36, 12)
        Me.C161.Name = "C161"
        Me.C161.Size = New System.Drawing.Size(140, 195)
        Me.C161.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C161.TabIndex = 26
        Me.C161.TabStop = False
        '
        'Yog21
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Bisque
        Me.ClientSize = New System.Drawing.Size(710, 510)
        Me.Controls.Add(Me.BtnPrv)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblHdng)
        Me.Controls.Add(Me.BtnClose)
        Me.Controls.Add(Me.CC168)
        Me.Controls.Add(Me.CC167)
        Me.Controls.Add(Me.CC166)
        Me.Controls.Add(Me.CC165)
        Me.Controls.Add(Me.CC164)
        Me.Controls.Add(Me.CC163)
        Me.Controls.Add(Me.CC162)
        Me.Controls.Add(Me.CC161)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.btnNxt)
        Me.Controls.Add(Me.C166)
        Me.Controls.Add(Me.C164)
        Me.Controls.Add(Me.C168)
        Me.Controls.Add(Me.C167)
        Me.Controls.Add(Me.C165)
        Me.Controls.Add(Me.C163)
        Me.Controls.Add(Me.C162)
        Me.Controls.Add(Me.C161)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.Name = "Yog21"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " "
        CType(Me.C166, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C164, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C168, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C167, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C165, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C163, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C162, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C161, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnNxt As System.Windows.Forms.Button
    Friend WithEvents C166 As System.Windows.Forms.PictureBox
    Friend WithEvents C164 As System.Windows.Forms.PictureBox
    Friend WithEvents C168 As System.Windows.Forms.PictureBox
    Friend WithEvents C167 As System.Windows.Forms.PictureBox
    Friend WithEvents C165 As System.Windows.Forms.PictureBox
    Friend WithEvents C163 As System.Windows.Forms.PictureBox
    Friend WithEvents C161 As System.Windows.Forms.PictureBox
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents CC168 As System.Windows.Forms.CheckBox
    Friend WithEvents CC167 As System.Windows.Forms.CheckBox
    Friend WithEvents CC166 As System.Windows.Forms.CheckBox
    Friend WithEvents CC165 As System.Windows.Forms.CheckBox
    Friend WithEvents CC164 As System.Windows.Forms.CheckBox
    Friend WithEvents CC163 As System.Windows.Forms.CheckBox
    Friend WithEvents CC162 As System.Windows.Forms.CheckBox
    Friend WithEvents CC161 As System.Windows.Forms.CheckBox
    Friend WithEvents BtnClose As System.Windows.Forms.Button
    Friend WithEvents lblHdng As System.Windows.Forms.Label
    Friend WithEvents C162 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BtnPrv As System.Windows.Forms.Button
End Class
