<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Yog9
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
        Me.CC72 = New System.Windows.Forms.CheckBox()
        Me.CC71 = New System.Windows.Forms.CheckBox()
        Me.CC70 = New System.Windows.Forms.CheckBox()
        Me.CC69 = New System.Windows.Forms.CheckBox()
        Me.CC68 = New System.Windows.Forms.CheckBox()
        Me.CC67 = New System.Windows.Forms.CheckBox()
        Me.CC66 = New System.Windows.Forms.CheckBox()
        Me.CC65 = New System.Windows.Forms.CheckBox()
        Me.BtnClose = New System.Windows.Forms.Button()
        Me.lblHdng = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.BtnPrv = New System.Windows.Forms.Button()
        Me.C70 = New System.Windows.Forms.PictureBox()
        Me.C68 = New System.Windows.Forms.PictureBox()
        Me.C72 = New System.Windows.Forms.PictureBox()
        Me.C71 = New System.Windows.Forms.PictureBox()
        Me.C69 = New System.Windows.Forms.PictureBox()
        Me.C67 = New System.Windows.Forms.PictureBox()
        Me.C66 = New System.Windows.Forms.PictureBox()
        Me.C65 = New System.Windows.Forms.PictureBox()
        CType(Me.C70, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C68, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C72, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C71, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C69, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C67, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C66, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C65, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'CC72
        '
        Me.CC72.AutoSize = True
        Me.CC72.Location = New System.Drawing.Point(528, 391)
        Me.CC72.Name = "CC72"
        Me.CC72.Size = New System.Drawing.Size(15, 14)
        Me.CC72.TabIndex = 51
        Me.CC72.UseVisualStyleBackColor = True
        Me.CC72.Visible = False
        '
        'CC71
        '
        Me.CC71.AutoSize = True
        Me.CC71.Location = New System.Drawing.Point(355, 391)
        Me.CC71.Name = "CC71"
        Me.CC71.Size = New System.Drawing.Size(15, 14)
        Me.CC71.TabIndex = 50
        Me.CC71.UseVisualStyleBackColor = True
        Me.CC71.Visible = False
        '
        'CC70
        '
        Me.CC70.AutoSize = True
        Me.CC70.Location = New System.Drawing.Point(187, 391)
        Me.CC70.Name = "CC70"
        Me.CC70.Size = New System.Drawing.Size(15, 14)
        Me.CC70.TabIndex = 49
        Me.CC70.UseVisualStyleBackColor = True
        Me.CC70.Visible = False
        '
        'CC69
        '
        Me.CC69.AutoSize = True
        Me.CC69.Location = New System.Drawing.Point(19, 391)
        Me.CC69.Name = "CC69"
        Me.CC69.Size = New System.Drawing.Size(15, 14)
        Me.CC69.TabIndex = 48
        Me.CC69.UseVisualStyleBackColor = True
        Me.CC69.Visible = False
        '
        'CC68
        '
        Me.CC68.AutoSize = True
        Me.CC68.Location = New System.Drawing.Point(528, 193)
        Me.CC68.Name = "CC68"
        Me.CC68.Size = New System.Drawing.Size(15, 14)
        Me.CC68.TabIndex = 47
        Me.CC68.UseVisualStyleBackColor = True
        Me.CC68.Visible = False
        '
        'CC67
        '
        Me.CC67.AutoSize = True
        Me.CC67.Location = New System.Drawing.Point(355, 193)
        Me.CC67.Name = "CC67"
        Me.CC67.Size = New System.Drawing.Size(15, 14)
        Me.CC67.TabIndex = 46
        Me.CC67.UseVisualStyleBackColor = True
        Me.CC67.Visible = False
        '
        'CC66
        '
        Me.CC66.AutoSize = True
        Me.CC66.Location = New System.Drawing.Point(187, 193)
        Me.CC66.Name = "CC66"
        Me.CC66.Size = New System.Drawing.Size(15, 14)
        Me.CC66.TabIndex = 45
        Me.CC66.UseVisualStyleBackColor = True
        Me.CC66.Visible = False
        '
        'CC65
        '
        Me.CC65.AutoSize = True
        Me.CC65.Location = New System.Drawing.Point(19, 193)
        Me.CC65.Name = "CC65"
        Me.CC65.Size = New System.Drawing.Size(15, 14)
        Me.CC65.TabIndex = 44
        Me.CC65.UseVisualStyleBackColor = True
        Me.CC65.Visible = False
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
        'C70
        '
        Me.C70.Image = My.Resources.Resources.G70
        Me.C70.Location = New System.Drawing.Point(205, 210)
        Me.C70.Name = "C70"
        Me.C70.Size = New System.Drawing.Size(140, 197)
        Me.C70.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C70.TabIndex = 34
        Me.C70.TabStop = False
        '
        'C68
        '
        Me.C68.Image = My.Resources.Resources.G68
        Me.C68.Location = New System.Drawing.Point(547, 8)
        Me.C68.Name = "C68"
        Me.C68.Size = New System.Drawing.Size(140, 199)
        Me.C68.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C68.TabIndex = 33
        Me.C68.TabStop = False
        '
        'C72
        '
        Me.C72.Image = My.Resources.Resources.G72
        Me.C72.Location = New System.Drawing.Point(547, 211)
        Me.C72.Name = "C72"
        Me.C72.Size = New System.Drawing.Size(140, 196)
        Me.C72.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C72.TabIndex = 32
        Me.C72.TabStop = False
        '
        'C71
        '
        Me.C71.Image = My.Resources.Resources.G71
        Me.C71.Location = New System.Drawing.Point(375, 210)
        Me.C71.Name = "C71"
        Me.C71.Size = New System.Drawing.Size(140, 197)
        Me.C71.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C71.TabIndex = 31
        Me.C71.TabStop = False
        '
        'C69
        '
        Me.C69.Image = My.Resources.Resources.G69
        Me.C69.Location = New System.Drawing.Point(36, 210)
        Me.C69.Name = "C69"
        Me.C69.Size = New System.Drawing.Size(140, 197)
        Me.C69.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C69.TabIndex = 30
        Me.C69.TabStop = False
        '
        'C67
        '
        Me.C67.Image = My.Resources.Resources.G67
        Me.C67.Location = New System.Drawing.Point(374, 12)
        Me.C67.Name = "C67"
        Me.C67.Size = New System.Drawing.Size(140, 195)
        Me.C67.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C67.TabIndex = 28
        Me.C67.TabStop = False
        '
        'C66
        '
        Me.C66.Image = My.Resources.Resources.G66
        Me.C66.Location = New System.Drawing.Point(208, 12)
        Me.C66.Name = "C66"
        Me.C66.Size = New System.Drawing.Size(140, 195)
        Me.C66.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C66.TabIndex = 27
        Me.C66.TabStop = False
        '
        'C65
        '
        Me.C65.Image = My.Resources.Resources.G65
        Me.C65.Location = New System.Drawing.Point(36, 12)
        Me.C65.Name = "C65"
        Me.C65.Size = New System.Drawing.Size(140, 195)
        Me.C65.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C65.TabIndex = 26
        Me.C65.TabStop = False
        '
        'Yog9
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Bisque
        Me.ClientSize = New System.Drawing.Size(710, 510)
        Me.Controls.Add(Me.BtnPrv)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblHdng)
        Me.Controls.Add(Me.BtnClose)
        Me.Controls.Add(Me.CC72)
        Me.Controls.Add(Me.CC71)
        Me.Controls.Add(Me.CC70)
        Me.Controls.Add(Me.CC69)
        Me.Controls.Add(Me.CC68)
        Me.Controls.Add(Me.CC67)
        Me.Controls.Add(Me.CC66)
        Me.Controls.Add(Me.CC65)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.btnNxt)
        Me.Controls.Add(Me.C70)
        Me.Controls.Add(Me.C68)
        Me.Controls.Add(Me.C72)
        Me.Controls.Add(Me.C71)
        Me.Controls.Add(Me.C69)
        Me.Controls.Add(Me.C67)
        Me.Controls.Add(Me.C66)
        Me.Controls.Add(Me.C65)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.Name = "Yog9"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.C70, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C68, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C72, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C71, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C69, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C67, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C66, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C65, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnNxt As System.Windows.Forms.Button
    Friend WithEvents C70 As System.Windows.Forms.PictureBox
    Friend WithEvents C68 As System.Windows.Forms.PictureBox
    Friend WithEvents C72 As System.Windows.Forms.PictureBox
    Friend WithEvents C71 As System.Windows.Forms.PictureBox
    Friend WithEvents C69 As System.Windows.Forms.PictureBox
    Friend WithEvents C67 As System.Windows.Forms.PictureBox
    Friend WithEvents C65 As System.Windows.Forms.PictureBox
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents CC72 As System.Windows.Forms.CheckBox
    Friend WithEvents CC71 As System.Windows.Forms.CheckBox
    Friend WithEvents CC70 As System.Windows.Forms.CheckBox
    Friend WithEvents CC69 As System.Windows.Forms.CheckBox
    Friend WithEvents CC68 As System.Windows.Forms.CheckBox
    Friend WithEvents CC67 As System.Windows.Forms.CheckBox
    Friend WithEvents CC66 As System.Windows.Forms.CheckBox
    Friend WithEvents CC65 As System.Windows.Forms.CheckBox
    Friend WithEvents BtnClose As System.Windows.Forms.Button
    Friend WithEvents lblHdng As System.Windows.Forms.Label
    Friend WithEvents C66 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BtnPrv As System.Windows.Forms.Button
End Class
