<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Yog22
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
        Me.CC176 = New System.Windows.Forms.CheckBox
        Me.CC175 = New System.Windows.Forms.CheckBox
        Me.CC174 = New System.Windows.Forms.CheckBox
        Me.CC173 = New System.Windows.Forms.CheckBox
        Me.CC172 = New System.Windows.Forms.CheckBox
        Me.CC171 = New System.Windows.Forms.CheckBox
        Me.CC170 = New System.Windows.Forms.CheckBox
        Me.CC169 = New System.Windows.Forms.CheckBox
        Me.BtnClose = New System.Windows.Forms.Button
        Me.lblHdng = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.BtnPrv = New System.Windows.Forms.Button
        Me.C174 = New System.Windows.Forms.PictureBox
        Me.C172 = New System.Windows.Forms.PictureBox
        Me.C176 = New System.Windows.Forms.PictureBox
        Me.C175 = New System.Windows.Forms.PictureBox
        Me.C173 = New System.Windows.Forms.PictureBox
        Me.C171 = New System.Windows.Forms.PictureBox
        Me.C170 = New System.Windows.Forms.PictureBox
        Me.C169 = New System.Windows.Forms.PictureBox
        CType(Me.C174, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C172, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C176, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C175, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C173, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C171, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C170, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C169, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'CC176
        '
        Me.CC176.AutoSize = True
        Me.CC176.Location = New System.Drawing.Point(528, 391)
        Me.CC176.Name = "CC176"
        Me.CC176.Size = New System.Drawing.Size(15, 14)
        Me.CC176.TabIndex = 51
        Me.CC176.UseVisualStyleBackColor = True
        Me.CC176.Visible = False
        '
        'CC175
        '
        Me.CC175.AutoSize = True
        Me.CC175.Location = New System.Drawing.Point(355, 391)
        Me.CC175.Name = "CC175"
        Me.CC175.Size = New System.Drawing.Size(15, 14)
        Me.CC175.TabIndex = 50
        Me.CC175.UseVisualStyleBackColor = True
        Me.CC175.Visible = False
        '
        'CC174
        '
        Me.CC174.AutoSize = True
        Me.CC174.Location = New System.Drawing.Point(187, 391)
        Me.CC174.Name = "CC174"
        Me.CC174.Size = New System.Drawing.Size(15, 14)
        Me.CC174.TabIndex = 49
        Me.CC174.UseVisualStyleBackColor = True
        Me.CC174.Visible = False
        '
        'CC173
        '
        Me.CC173.AutoSize = True
        Me.CC173.Location = New System.Drawing.Point(19, 391)
        Me.CC173.Name = "CC173"
        Me.CC173.Size = New System.Drawing.Size(15, 14)
        Me.CC173.TabIndex = 48
        Me.CC173.UseVisualStyleBackColor = True
        Me.CC173.Visible = False
        '
        'CC172
        '
        Me.CC172.AutoSize = True
        Me.CC172.Location = New System.Drawing.Point(528, 193)
        Me.CC172.Name = "CC172"
        Me.CC172.Size = New System.Drawing.Size(15, 14)
        Me.CC172.TabIndex = 47
        Me.CC172.UseVisualStyleBackColor = True
        Me.CC172.Visible = False
        '
        'CC171
        '
        Me.CC171.AutoSize = True
        Me.CC171.Location = New System.Drawing.Point(355, 193)
        Me.CC171.Name = "CC171"
        Me.CC171.Size = New System.Drawing.Size(15, 14)
        Me.CC171.TabIndex = 46
        Me.CC171.UseVisualStyleBackColor = True
        Me.CC171.Visible = False
        '
        'CC170
        '
        Me.CC170.AutoSize = True
        Me.CC170.Location = New System.Drawing.Point(187, 193)
        Me.CC170.Name = "CC170"
        Me.CC170.Size = New System.Drawing.Size(15, 14)
        Me.CC170.TabIndex = 45
        Me.CC170.UseVisualStyleBackColor = True
        Me.CC170.Visible = False
        '
        'CC169
        '
        Me.CC169.AutoSize = True
        Me.CC169.Location = New System.Drawing.Point(19, 193)
        Me.CC169.Name = "CC169"
        Me.CC169.Size = New System.Drawing.Size(15, 14)
        Me.CC169.TabIndex = 44
        Me.CC169.UseVisualStyleBackColor = True
        Me.CC169.Visible = False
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
        'C174
        '
        Me.C174.Image = My.Resources.Resources.G174
        Me.C174.Location = New System.Drawing.Point(205, 210)
        Me.C174.Name = "C174"
        Me.C174.Size = New System.Drawing.Size(140, 197)
        Me.C174.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C174.TabIndex = 34
        Me.C174.TabStop = False
        '
        'C172
        '
        Me.C172.Image = My.Resources.Resources.G172
        Me.C172.Location = New System.Drawing.Point(547, 8)
        Me.C172.Name = "C172"
        Me.C172.Size = New System.Drawing.Size(140, 199)
        Me.C172.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C172.TabIndex = 33
        Me.C172.TabStop = False
        '
        'C176
        '
        Me.C176.Image = My.Resources.Resources.G176
        Me.C176.Location = New System.Drawing.Point(547, 211)
        Me.C176.Name = "C176"
        Me.C176.Size = New System.Drawing.Size(140, 196)
        Me.C176.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C176.TabIndex = 32
        Me.C176.TabStop = False
        '
        'C175
        '
        Me.C175.Image = My.Resources.Resources.G175
        Me.C175.Location = New System.Drawing.Point(375, 210)
        Me.C175.Name = "C175"
        Me.C175.Size = New System.Drawing.Size(140, 197)
        Me.C175.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C175.TabIndex = 31
        Me.C175.TabStop = False
        '
        'C173
        '
        Me.C173.Image = My.Resources.Resources.G173
        Me.C173.Location = New System.Drawing.Point(36, 210)
        Me.C173.Name = "C173"
        Me.C173.Size = New System.Drawing.Size(140, 197)
        Me.C173.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C173.TabIndex = 30
        Me.C173.TabStop = False
        '
        'C171
        '
        Me.C171.Image = My.Resources.Resources.G171
        Me.C171.Location = New System.Drawing.Point(374, 12)
        Me.C171.Name = "C171"
        Me.C171.Size = New System.Drawing.Size(140, 195)
        Me.C171.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C171.TabIndex = 28
        Me.C171.TabStop = False
        '
        'C170
        '
        Me.C170.Image = My.Resources.Resources.G170
        Me.C170.Location = New System.Drawing.Point(205, 12)
        Me.C170.Name = "C170"
        Me.C170.Size = New System.Drawing.Size(140, 195)
        Me.C170.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C170.TabIndex = 27
        Me.C170.TabStop = False
        '
        'C169
        '
        Me.C169.Image = My.Resources.Resources.G169
        Me.C169.Location = New System.Drawing.Point(36, 12)
        Me.C169.Name = "C169"
        Me.C169.Size = New System.Drawing.Size(140, 195)
        Me.C169.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C169.TabIndex = 26
        Me.C169.TabStop = False
        '
        'Yog22
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Bisque
        Me.ClientSize = New System.Drawing.Size(710, 510)
        Me.Controls.Add(Me.BtnPrv)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblHdng)
        Me.Controls.Add(Me.BtnClose)
        Me.Controls.Add(Me.CC176)
        Me.Controls.Add(Me.CC175)
        Me.Controls.Add(Me.CC174)
        Me.Controls.Add(Me.CC173)
        Me.Controls.Add(Me.CC172)
        Me.Controls.Add(Me.CC171)
        Me.Controls.Add(Me.CC170)
        Me.Controls.Add(Me.CC169)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.btnNxt)
        Me.Controls.Add(Me.C174)
        Me.Controls.Add(Me.C172)
        Me.Controls.Add(Me.C176)
        Me.Controls.Add(Me.C175)
        Me.Controls.Add(Me.C173)
        Me.Controls.Add(Me.C171)
        Me.Controls.Add(Me.C170)
        Me.Controls.Add(Me.C169)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.Name = "Yog22"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " "
        CType(Me.C174, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C172, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C176, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C175, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C173, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C171, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C170, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C169, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnNxt As System.Windows.Forms.Button
    Friend WithEvents C174 As System.Windows.Forms.PictureBox
    Friend WithEvents C172 As System.Windows.Forms.PictureBox
    Friend WithEvents C176 As System.Windows.Forms.PictureBox
    Friend WithEvents C175 As System.Windows.Forms.PictureBox
    Friend WithEvents C173 As System.Windows.Forms.PictureBox
    Friend WithEvents C171 As System.Windows.Forms.PictureBox
    Friend WithEvents C169 As System.Windows.Forms.PictureBox
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents CC176 As System.Windows.Forms.CheckBox
    Friend WithEvents CC175 As System.Windows.Forms.CheckBox
    Friend WithEvents CC174 As System.Windows.Forms.CheckBox
    Friend WithEvents CC173 As System.Windows.Forms.CheckBox
    Friend WithEvents CC172 As System.Windows.Forms.CheckBox
    Friend WithEvents CC171 As System.Windows.Forms.CheckBox
    Friend WithEvents CC170 As System.Windows.Forms.CheckBox
    Friend WithEvents CC169 As System.Windows.Forms.CheckBox
    Friend WithEvents BtnClose As System.Windows.Forms.Button
    Friend WithEvents lblHdng As System.Windows.Forms.Label
    Friend WithEvents C170 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BtnPrv As System.Windows.Forms.Button
End Class
