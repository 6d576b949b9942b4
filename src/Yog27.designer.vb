<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Yog27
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
        Me.CC216 = New System.Windows.Forms.CheckBox
        Me.CC215 = New System.Windows.Forms.CheckBox
        Me.CC214 = New System.Windows.Forms.CheckBox
        Me.CC213 = New System.Windows.Forms.CheckBox
        Me.CC212 = New System.Windows.Forms.CheckBox
        Me.CC211 = New System.Windows.Forms.CheckBox
        Me.CC210 = New System.Windows.Forms.CheckBox
        Me.CC209 = New System.Windows.Forms.CheckBox
        Me.BtnClose = New System.Windows.Forms.Button
        Me.lblHdng = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.BtnPrv = New System.Windows.Forms.Button
        Me.C214 = New System.Windows.Forms.PictureBox
        Me.C212 = New System.Windows.Forms.PictureBox
        Me.C216 = New System.Windows.Forms.PictureBox
        Me.C215 = New System.Windows.Forms.PictureBox
        Me.C213 = New System.Windows.Forms.PictureBox
        Me.C211 = New System.Windows.Forms.PictureBox
        Me.C210 = New System.Windows.Forms.PictureBox
        Me.C209 = New System.Windows.Forms.PictureBox
        CType(Me.C214, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C212, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C216, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C215, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C213, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C211, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C210, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C209, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'CC216
        '
        Me.CC216.AutoSize = True
        Me.CC216.Location = New System.Drawing.Point(528, 391)
        Me.CC216.Name = "CC216"
        Me.CC216.Size = New System.Drawing.Size(15, 14)
        Me.CC216.TabIndex = 51
        Me.CC216.UseVisualStyleBackColor = True
        Me.CC216.Visible = False
        '
        'CC215
        '
        Me.CC215.AutoSize = True
        Me.CC215.Location = New System.Drawing.Point(355, 391)
        Me.CC215.Name = "CC215"
        Me.CC215.Size = New System.Drawing.Size(15, 14)
        Me.CC215.TabIndex = 50
        Me.CC215.UseVisualStyleBackColor = True
        Me.CC215.Visible = False
        '
        'CC214
        '
        Me.CC214.AutoSize = True
        Me.CC214.Location = New System.Drawing.Point(187, 390)
        Me.CC214.Name = "CC214"
        Me.CC214.Size = New System.Drawing.Size(15, 14)
        Me.CC214.TabIndex = 49
        Me.CC214.UseVisualStyleBackColor = True
        Me.CC214.Visible = False
        '
        'CC213
        '
        Me.CC213.AutoSize = True
        Me.CC213.Location = New System.Drawing.Point(19, 391)
        Me.CC213.Name = "CC213"
        Me.CC213.Size = New System.Drawing.Size(15, 14)
        Me.CC213.TabIndex = 48
        Me.CC213.UseVisualStyleBackColor = True
        Me.CC213.Visible = False
        '
        'CC212
        '
        Me.CC212.AutoSize = True
        Me.CC212.Location = New System.Drawing.Point(528, 193)
        Me.CC212.Name = "CC212"
        Me.CC212.Size = New System.Drawing.Size(15, 14)
        Me.CC212.TabIndex = 47
        Me.CC212.UseVisualStyleBackColor = True
        Me.CC212.Visible = False
        '
        'CC211
        '
        Me.CC211.AutoSize = True
        Me.CC211.Location = New System.Drawing.Point(355, 193)
        Me.CC211.Name = "CC211"
        Me.CC211.Size = New System.Drawing.Size(15, 14)
        Me.CC211.TabIndex = 46
        Me.CC211.UseVisualStyleBackColor = True
        Me.CC211.Visible = False
        '
        'CC210
        '
        Me.CC210.AutoSize = True
        Me.CC210.Location = New System.Drawing.Point(187, 193)
        Me.CC210.Name = "CC210"
        Me.CC210.Size = New System.Drawing.Size(15, 14)
        Me.CC210.TabIndex = 45
        Me.CC210.UseVisualStyleBackColor = True
        Me.CC210.Visible = False
        '
        'CC209
        '
        Me.CC209.AutoSize = True
        Me.CC209.Location = New System.Drawing.Point(19, 193)
        Me.CC209.Name = "CC209"
        Me.CC209.Size = New System.Drawing.Size(15, 14)
        Me.CC209.TabIndex = 44
        Me.CC209.UseVisualStyleBackColor = True
        Me.CC209.Visible = False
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
        Me.Label1.Text = "Yog" & ChrW(&HA0) & ChrW(&HA0)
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
        'C214
        '
        Me.C214.Image = Global.Palm_Master.My.Resources.Resources.G214N
        Me.C214.Location = New System.Drawing.Point(205, 210)
        Me.C214.Name = "C214"
        Me.C214.Size = New System.Drawing.Size(140, 197)
        Me.C214.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C214.TabIndex = 34
        Me.C214.TabStop = False
        '
        'C212
        '
        Me.C212.Image = Global.Palm_Master.My.Resources.Resources.G212
        Me.C212.Location = New System.Drawing.Point(547, 8)
        Me.C212.Name = "C212"
        Me.C212.Size = New System.Drawing.Size(140, 199)
        Me.C212.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C212.TabIndex = 33
        Me.C212.TabStop = False
        '
        'C216
        '
        Me.C216.Image = Global.Palm_Master.My.Resources.Resources.G216
        Me.C216.Location = New System.Drawing.Point(547, 211)
        Me.C216.Name = "C216"
        Me.C216.Size = New System.Drawing.Size(140, 196)
        Me.C216.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C216.TabIndex = 32
        Me.C216.TabStop = False
        '
        'C215
        '
        Me.C215.Image = Global.Palm_Master.My.Resources.Resources.G215
        Me.C215.Location = New System.Drawing.Point(375, 210)
        Me.C215.Name = "C215"
        Me.C215.Size = New System.Drawing.Size(140, 197)
        Me.C215.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C215.TabIndex = 31
        Me.C215.TabStop = False
        '
        'C213
        '
        Me.C213.Image = Global.Palm_Master.My.Resources.Resources.G213
        Me.C213.Location = New System.Drawing.Point(36, 210)
        Me.C213.Name = "C213"
        Me.C213.Size = New System.Drawing.Size(140, 197)
        Me.C213.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C213.TabIndex = 30
        Me.C213.TabStop = False
        '
        'C211
        '
        Me.C211.Image = Global.Palm_Master.My.Resources.Resources.G211
        Me.C211.Location = New System.Drawing.Point(374, 12)
        Me.C211.Name = "C211"
        Me.C211.Size = New System.Drawing.Size(140, 195)
        Me.C211.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C211.TabIndex = 28
        Me.C211.TabStop = False
        '
        'C210
        '
        Me.C210.Image = Global.Palm_Master.My.Resources.Resources.G210
        Me.C210.Location = New System.Drawing.Point(208, 12)
        Me.C210.Name = "C210"
        Me.C210.Size = New System.Drawing.Size(140, 195)
        Me.C210.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C210.TabIndex = 27
        Me.C210.TabStop = False
        '
        'C209
        '
        Me.C209.Image = Global.Palm_Master.My.Resources.Resources.G209
        Me.C209.Location = New System.Drawing.Point(36, 12)
        Me.C209.Name = "C209"
        Me.C209.Size = New System.Drawing.Size(140, 195)
        Me.C209.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C209.TabIndex = 26
        Me.C209.TabStop = False
        '
        'Yog27
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Bisque
        Me.ClientSize = New System.Drawing.Size(710, 510)
        Me.Controls.Add(Me.BtnPrv)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblHdng)
        Me.Controls.Add(Me.BtnClose)
        Me.Controls.Add(Me.CC216)
        Me.Controls.Add(Me.CC215)
        Me.Controls.Add(Me.CC214)
        Me.Controls.Add(Me.CC213)
        Me.Controls.Add(Me.CC212)
        Me.Controls.Add(Me.CC211)
        Me.Controls.Add(Me.CC210)
        Me.Controls.Add(Me.CC209)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.btnNxt)
        Me.Controls.Add(Me.C214)
        Me.Controls.Add(Me.C212)
        Me.Controls.Add(Me.C216)
        Me.Controls.Add(Me.C215)
        Me.Controls.Add(Me.C213)
        Me.Controls.Add(Me.C211)
        Me.Controls.Add(Me.C210)
        Me.Controls.Add(Me.C209)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.Name = "Yog27"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " "
        CType(Me.C214, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C212, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C216, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C215, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C213, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C211, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C210, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C209, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnNxt As System.Windows.Forms.Button
    Friend WithEvents C214 As System.Windows.Forms.PictureBox
    Friend WithEvents C212 As System.Windows.Forms.PictureBox
    Friend WithEvents C216 As System.Windows.Forms.PictureBox
    Friend WithEvents C215 As System.Windows.Forms.PictureBox
    Friend WithEvents C213 As System.Windows.Forms.PictureBox
    Friend WithEvents C211 As System.Windows.Forms.PictureBox
    Friend WithEvents C209 As System.Windows.Forms.PictureBox
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents CC216 As System.Windows.Forms.CheckBox
    Friend WithEvents CC215 As System.Windows.Forms.CheckBox
    Friend WithEvents CC214 As System.Windows.Forms.CheckBox
    Friend WithEvents CC213 As System.Windows.Forms.CheckBox
    Friend WithEvents CC212 As System.Windows.Forms.CheckBox
    Friend WithEvents CC211 As System.Windows.Forms.CheckBox
    Friend WithEvents CC210 As System.Windows.Forms.CheckBox
    Friend WithEvents CC209 As System.Windows.Forms.CheckBox
    Friend WithEvents BtnClose As System.Windows.Forms.Button
    Friend WithEvents lblHdng As System.Windows.Forms.Label
    Friend WithEvents C210 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BtnPrv As System.Windows.Forms.Button
End Class
