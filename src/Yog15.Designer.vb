<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Yog15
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
        Me.C113 = New System.Windows.Forms.PictureBox()
        Me.btnNxt = New System.Windows.Forms.Button()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.CC120 = New System.Windows.Forms.CheckBox()
        Me.CC119 = New System.Windows.Forms.CheckBox()
        Me.CC118 = New System.Windows.Forms.CheckBox()
        Me.CC117 = New System.Windows.Forms.CheckBox()
        Me.CC116 = New System.Windows.Forms.CheckBox()
        Me.CC115 = New System.Windows.Forms.CheckBox()
        Me.CC114 = New System.Windows.Forms.CheckBox()
        Me.CC113 = New System.Windows.Forms.CheckBox()
        Me.BtnClose = New System.Windows.Forms.Button()
        Me.lblHdng = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.BtnPrv = New System.Windows.Forms.Button()
        Me.C118 = New System.Windows.Forms.PictureBox()
        Me.C116 = New System.Windows.Forms.PictureBox()
        Me.C120 = New System.Windows.Forms.PictureBox()
        Me.C119 = New System.Windows.Forms.PictureBox()
        Me.C117 = New System.Windows.Forms.PictureBox()
        Me.C115 = New System.Windows.Forms.PictureBox()
        Me.C114 = New System.Windows.Forms.PictureBox()
        CType(Me.C113, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C118, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C116, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C120, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C119, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C117, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C115, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C114, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'C113
        '
        Me.C113.Image = My.Resources.Resources.G113
        Me.C113.Location = New System.Drawing.Point(37, 8)
        Me.C113.Name = "C113"
        Me.C113.Size = New System.Drawing.Size(140, 195)
        Me.C113.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C113.TabIndex = 26
        Me.C113.TabStop = False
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
        'CC120
        '
        Me.CC120.AutoSize = True
        Me.CC120.Location = New System.Drawing.Point(528, 391)
        Me.CC120.Name = "CC120"
        Me.CC120.Size = New System.Drawing.Size(15, 14)
        Me.CC120.TabIndex = 51
        Me.CC120.UseVisualStyleBackColor = True
        Me.CC120.Visible = False
        '
        'CC119
        '
        Me.CC119.AutoSize = True
        Me.CC119.Location = New System.Drawing.Point(355, 391)
        Me.CC119.Name = "CC119"
        Me.CC119.Size = New System.Drawing.Size(15, 14)
        Me.CC119.TabIndex = 50
        Me.CC119.UseVisualStyleBackColor = True
        Me.CC119.Visible = False
        '
        'CC118
        '
        Me.CC118.AutoSize = True
        Me.CC118.Location = New System.Drawing.Point(187, 391)
        Me.CC118.Name = "CC118"
        Me.CC118.Size = New System.Drawing.Size(15, 14)
        Me.CC118.TabIndex = 49
        Me.CC118.UseVisualStyleBackColor = True
        Me.CC118.Visible = False
        '
        'CC117
        '
        Me.CC117.AutoSize = True
        Me.CC117.Location = New System.Drawing.Point(19, 391)
        Me.CC117.Name = "CC117"
        Me.CC117.Size = New System.Drawing.Size(15, 14)
        Me.CC117.TabIndex = 48
        Me.CC117.UseVisualStyleBackColor = True
        Me.CC117.Visible = False
        '
        'CC116
        '
        Me.CC116.AutoSize = True
        Me.CC116.Location = New System.Drawing.Point(528, 193)
        Me.CC116.Name = "CC116"
        Me.CC116.Size = New System.Drawing.Size(15, 14)
        Me.CC116.TabIndex = 47
        Me.CC116.UseVisualStyleBackColor = True
        Me.CC116.Visible = False
        '
        'CC115
        '
        Me.CC115.AutoSize = True
        Me.CC115.Location = New System.Drawing.Point(355, 193)
        Me.CC115.Name = "CC115"
        Me.CC115.Size = New System.Drawing.Size(15, 14)
        Me.CC115.TabIndex = 46
        Me.CC115.UseVisualStyleBackColor = True
        Me.CC115.Visible = False
        '
        'CC114
        '
        Me.CC114.AutoSize = True
        Me.CC114.Location = New System.Drawing.Point(187, 193)
        Me.CC114.Name = "CC114"
        Me.CC114.Size = New System.Drawing.Size(15, 14)
        Me.CC114.TabIndex = 45
        Me.CC114.UseVisualStyleBackColor = True
        Me.CC114.Visible = False
        '
        'CC113
        '
        Me.CC113.AutoSize = True
        Me.CC113.Location = New System.Drawing.Point(19, 193)
        Me.CC113.Name = "CC113"
        Me.CC113.Size = New System.Drawing.Size(15, 14)
        Me.CC113.TabIndex = 44
        Me.CC113.UseVisualStyleBackColor = True
        Me.CC113.Visible = False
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
        'C118
        '
        Me.C118.Image = My.Resources.Resources.G118
        Me.C118.Location = New System.Drawing.Point(205, 210)
        Me.C118.Name = "C118"
        Me.C118.Size = New System.Drawing.Size(140, 197)
        Me.C118.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C118.TabIndex = 34
        Me.C118.TabStop = False
        '
        'C116
        '
        Me.C116.Image = My.Resources.Resources.G116
        Me.C116.Location = New System.Drawing.Point(547, 8)
        Me.C116.Name = "C116"
        Me.C116.Size = New System.Drawing.Size(140, 199)
        Me.C116.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C116.TabIndex = 33
        Me.C116.TabStop = False
        '
        'C120
        '
        Me.C120.Image = My.Resources.Resources.G120
        Me.C120.Location = New System.Drawing.Point(547, 211)
        Me.C120.Name = "C120"
        Me.C120.Size = New System.Drawing.Size(140, 196)
        Me.C120.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C120.TabIndex = 32
        Me.C120.TabStop = False
        '
        'C119
        '
        Me.C119.Image = My.Resources.Resources.G119
        Me.C119.Location = New System.Drawing.Point(375, 210)
        Me.C119.Name = "C119"
        Me.C119.Size = New System.Drawing.Size(140, 197)
        Me.C119.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C119.TabIndex = 31
        Me.C119.TabStop = False
        '
        'C117
        '
        Me.C117.Image = My.Resources.Resources.G117
        Me.C117.Location = New System.Drawing.Point(36, 210)
        Me.C117.Name = "C117"
        Me.C117.Size = New System.Drawing.Size(140, 197)
        Me.C117.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C117.TabIndex = 30
        Me.C117.TabStop = False
        '
        'C115
        '
        Me.C115.Image = My.Resources.Resources.G115
        Me.C115.Location = New System.Drawing.Point(374, 12)
        Me.C115.Name = "C115"
        Me.C115.Size = New System.Drawing.Size(140, 195)
        Me.C115.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C115.TabIndex = 28
        Me.C115.TabStop = False
        '
        'C114
        '
        Me.C114.Image = My.Resources.Resources.G114
        Me.C114.Location = New System.Drawing.Point(205, 12)
        Me.C114.Name = "C114"
        Me.C114.Size = New System.Drawing.Size(140, 195)
        Me.C114.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C114.TabIndex = 27
        Me.C114.TabStop = False
        '
        'Yog15
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Bisque
        Me.ClientSize = New System.Drawing.Size(710, 510)
        Me.Controls.Add(Me.BtnPrv)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblHdng)
        Me.Controls.Add(Me.BtnClose)
        Me.Controls.Add(Me.CC120)
        Me.Controls.Add(Me.CC119)
        Me.Controls.Add(Me.CC118)
        Me.Controls.Add(Me.CC117)
        Me.Controls.Add(Me.CC116)
        Me.Controls.Add(Me.CC115)
        Me.Controls.Add(Me.CC114)
        Me.Controls.Add(Me.CC113)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.btnNxt)
        Me.Controls.Add(Me.C118)
        Me.Controls.Add(Me.C116)
        Me.Controls.Add(Me.C120)
        Me.Controls.Add(Me.C119)
        Me.Controls.Add(Me.C117)
        Me.Controls.Add(Me.C115)
        Me.Controls.Add(Me.C114)
        Me.Controls.Add(Me.C113)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.Name = "Yog15"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " "
        CType(Me.C113, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C118, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C116, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C120, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C119, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C117, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C115, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C114, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnNxt As System.Windows.Forms.Button
    Friend WithEvents C118 As System.Windows.Forms.PictureBox
    Friend WithEvents C116 As System.Windows.Forms.PictureBox
    Friend WithEvents C120 As System.Windows.Forms.PictureBox
    Friend WithEvents C119 As System.Windows.Forms.PictureBox
    Friend WithEvents C117 As System.Windows.Forms.PictureBox
    Friend WithEvents C115 As System.Windows.Forms.PictureBox
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents CC120 As System.Windows.Forms.CheckBox
    Friend WithEvents CC119 As System.Windows.Forms.CheckBox
    Friend WithEvents CC118 As System.Windows.Forms.CheckBox
    Friend WithEvents CC117 As System.Windows.Forms.CheckBox
    Friend WithEvents CC116 As System.Windows.Forms.CheckBox
    Friend WithEvents CC115 As System.Windows.Forms.CheckBox
    Friend WithEvents CC114 As System.Windows.Forms.CheckBox
    Friend WithEvents CC113 As System.Windows.Forms.CheckBox
    Friend WithEvents BtnClose As System.Windows.Forms.Button
    Friend WithEvents lblHdng As System.Windows.Forms.Label
    Friend WithEvents C114 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BtnPrv As System.Windows.Forms.Button
    Friend WithEvents C113 As System.Windows.Forms.PictureBox

End Class
