<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Yog25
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
        Me.CC200 = New System.Windows.Forms.CheckBox
        Me.CC199 = New System.Windows.Forms.CheckBox
        Me.CC198 = New System.Windows.Forms.CheckBox
        Me.CC197 = New System.Windows.Forms.CheckBox
        Me.CC196 = New System.Windows.Forms.CheckBox
        Me.CC195 = New System.Windows.Forms.CheckBox
        Me.CC194 = New System.Windows.Forms.CheckBox
        Me.CC193 = New System.Windows.Forms.CheckBox
        Me.BtnClose = New System.Windows.Forms.Button
        Me.lblHdng = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.BtnPrv = New System.Windows.Forms.Button
        Me.C198 = New System.Windows.Forms.PictureBox
        Me.C196 = New System.Windows.Forms.PictureBox
        Me.C200 = New System.Windows.Forms.PictureBox
        Me.C199 = New System.Windows.Forms.PictureBox
        Me.C197 = New System.Windows.Forms.PictureBox
        Me.C195 = New System.Windows.Forms.PictureBox
        Me.C194 = New System.Windows.Forms.PictureBox
        Me.C193 = New System.Windows.Forms.PictureBox
        CType(Me.C198, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C196, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C200, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C199, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C197, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C195, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C194, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C193, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'CC200
        '
        Me.CC200.AutoSize = True
        Me.CC200.Location = New System.Drawing.Point(528, 391)
        Me.CC200.Name = "CC200"
        Me.CC200.Size = New System.Drawing.Size(15, 14)
        Me.CC200.TabIndex = 51
        Me.CC200.UseVisualStyleBackColor = True
        Me.CC200.Visible = False
        '
        'CC199
        '
        Me.CC199.AutoSize = True
        Me.CC199.Location = New System.Drawing.Point(355, 391)
        Me.CC199.Name = "CC199"
        Me.CC199.Size = New System.Drawing.Size(15, 14)
        Me.CC199.TabIndex = 50
        Me.CC199.UseVisualStyleBackColor = True
        Me.CC199.Visible = False
        '
        'CC198
        '
        Me.CC198.AutoSize = True
        Me.CC198.Location = New System.Drawing.Point(187, 391)
        Me.CC198.Name = "CC198"
        Me.CC198.Size = New System.Drawing.Size(15, 14)
        Me.CC198.TabIndex = 49
        Me.CC198.UseVisualStyleBackColor = True
        Me.CC198.Visible = False
        '
        'CC197
        '
        Me.CC197.AutoSize = True
        Me.CC197.Location = New System.Drawing.Point(19, 391)
        Me.CC197.Name = "CC197"
        Me.CC197.Size = New System.Drawing.Size(15, 14)
        Me.CC197.TabIndex = 48
        Me.CC197.UseVisualStyleBackColor = True
        Me.CC197.Visible = False
        '
        'CC196
        '
        Me.CC196.AutoSize = True
        Me.CC196.Location = New System.Drawing.Point(528, 193)
        Me.CC196.Name = "CC196"
        Me.CC196.Size = New System.Drawing.Size(15, 14)
        Me.CC196.TabIndex = 47
        Me.CC196.UseVisualStyleBackColor = True
        Me.CC196.Visible = False
        '
        'CC195
        '
        Me.CC195.AutoSize = True
        Me.CC195.Location = New System.Drawing.Point(355, 193)
        Me.CC195.Name = "CC195"
        Me.CC195.Size = New System.Drawing.Size(15, 14)
        Me.CC195.TabIndex = 46
        Me.CC195.UseVisualStyleBackColor = True
        Me.CC195.Visible = False
        '
        'CC194
        '
        Me.CC194.AutoSize = True
        Me.CC194.Location = New System.Drawing.Point(187, 193)
        Me.CC194.Name = "CC194"
        Me.CC194.Size = New System.Drawing.Size(15, 14)
        Me.CC194.TabIndex = 45
        Me.CC194.UseVisualStyleBackColor = True
        Me.CC194.Visible = False
        '
        'CC193
        '
        Me.CC193.AutoSize = True
        Me.CC193.Location = New System.Drawing.Point(19, 193)
        Me.CC193.Name = "CC193"
        Me.CC193.Size = New System.Drawing.Size(15, 14)
        Me.CC193.TabIndex = 44
        Me.CC193.UseVisualStyleBackColor = True
        Me.CC193.Visible = False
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
        Me.BtnPrv.Location = New System.Drawing.Point(0, 475)
        Me.BtnPrv.Name = "BtnPrv"
        Me.BtnPrv.Size = New System.Drawing.Size(74, 23)
        Me.BtnPrv.TabIndex = 67
        Me.BtnPrv.Text = "< Previous"
        Me.BtnPrv.UseVisualStyleBackColor = False
        '
        'C198
        '
        Me.C198.Image = Global.Palm_Master.My.Resources.Resources.G198
        Me.C198.Location = New System.Drawing.Point(205, 210)
        Me.C198.Name = "C198"
        Me.C198.Size = New System.Drawing.Size(140, 197)
        Me.C198.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C198.TabIndex = 34
        Me.C198.TabStop = False
        '
        'C196
        '
        Me.C196.Image = Global.Palm_Master.My.Resources.Resources.G196
        Me.C196.Location = New System.Drawing.Point(547, 12)
        Me.C196.Name = "C196"
        Me.C196.Size = New System.Drawing.Size(140, 195)
        Me.C196.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C196.TabIndex = 33
        Me.C196.TabStop = False
        '
        'C200
        '
        Me.C200.Image = Global.Palm_Master.My.Resources.Resources.G200
        Me.C200.Location = New System.Drawing.Point(547, 213)
        Me.C200.Name = "C200"
        Me.C200.Size = New System.Drawing.Size(140, 196)
        Me.C200.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C200.TabIndex = 32
        Me.C200.TabStop = False
        '
        'C199
        '
        Me.C199.Image = Global.Palm_Master.My.Resources.Resources.G199
        Me.C199.Location = New System.Drawing.Point(375, 213)
        Me.C199.Name = "C199"
        Me.C199.Size = New System.Drawing.Size(140, 197)
        Me.C199.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C199.TabIndex = 31
        Me.C199.TabStop = False
        '
        'C197
        '
        Me.C197.Image = Global.Palm_Master.My.Resources.Resources.G197
        Me.C197.Location = New System.Drawing.Point(36, 210)
        Me.C197.Name = "C197"
        Me.C197.Size = New System.Drawing.Size(140, 197)
        Me.C197.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C197.TabIndex = 30
        Me.C197.TabStop = False
        '
        'C195
        '
        Me.C195.Image = Global.Palm_Master.My.Resources.Resources.G195
        Me.C195.Location = New System.Drawing.Point(374, 12)
        Me.C195.Name = "C195"
        Me.C195.Size = New System.Drawing.Size(140, 195)
        Me.C195.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C195.TabIndex = 28
        Me.C195.TabStop = False
        '
        'C194
        '
        Me.C194.Image = Global.Palm_Master.My.Resources.Resources.G194
        Me.C194.Location = New System.Drawing.Point(205, 12)
        Me.C194.Name = "C194"
        Me.C194.Size = New System.Drawing.Size(140, 195)
        Me.C194.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C194.TabIndex = 27
        Me.C194.TabStop = False
        '
        'C193
        '
        Me.C193.Image = Global.Palm_Master.My.Resources.Resources.G193
        Me.C193.Location = New System.Drawing.Point(36, 12)
        Me.C193.Name = "C193"
        Me.C193.Size = New System.Drawing.Size(140, 195)
        Me.C193.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C193.TabIndex = 26
        Me.C193.TabStop = False
        '
        'Yog25
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Bisque
        Me.ClientSize = New System.Drawing.Size(710, 510)
        Me.Controls.Add(Me.BtnPrv)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblHdng)
        Me.Controls.Add(Me.BtnClose)
        Me.Controls.Add(Me.CC200)
        Me.Controls.Add(Me.CC199)
        Me.Controls.Add(Me.CC198)
        Me.Controls.Add(Me.CC197)
        Me.Controls.Add(Me.CC196)
        Me.Controls.Add(Me.CC195)
        Me.Controls.Add(Me.CC194)
        Me.Controls.Add(Me.CC193)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.btnNxt)
        Me.Controls.Add(Me.C198)
        Me.Controls.Add(Me.C196)
        Me.Controls.Add(Me.C200)
        Me.Controls.Add(Me.C199)
        Me.Controls.Add(Me.C197)
        Me.Controls.Add(Me.C195)
        Me.Controls.Add(Me.C194)
        Me.Controls.Add(Me.C193)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.Name = "Yog25"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " "
        CType(Me.C198, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C196, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C200, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C199, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C197, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C195, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C194, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C193, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnNxt As System.Windows.Forms.Button
    Friend WithEvents C196 As System.Windows.Forms.PictureBox
    Friend WithEvents C200 As System.Windows.Forms.PictureBox
    Friend WithEvents C199 As System.Windows.Forms.PictureBox
    Friend WithEvents C197 As System.Windows.Forms.PictureBox
    Friend WithEvents C195 As System.Windows.Forms.PictureBox
    Friend WithEvents C193 As System.Windows.Forms.PictureBox
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents CC200 As System.Windows.Forms.CheckBox
    Friend WithEvents CC199 As System.Windows.Forms.CheckBox
    Friend WithEvents CC198 As System.Windows.Forms.CheckBox
    Friend WithEvents CC197 As System.Windows.Forms.CheckBox
    Friend WithEvents CC196 As System.Windows.Forms.CheckBox
    Friend WithEvents CC195 As System.Windows.Forms.CheckBox
    Friend WithEvents CC194 As System.Windows.Forms.CheckBox
    Friend WithEvents CC193 As System.Windows.Forms.CheckBox
    Friend WithEvents BtnClose As System.Windows.Forms.Button
    Friend WithEvents lblHdng As System.Windows.Forms.Label
    Friend WithEvents C194 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents C198 As System.Windows.Forms.PictureBox
    Friend WithEvents BtnPrv As System.Windows.Forms.Button
End Class
