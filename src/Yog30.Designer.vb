<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Yog30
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
        Me.CC238 = New System.Windows.Forms.CheckBox
        Me.CC237 = New System.Windows.Forms.CheckBox
        Me.CC236 = New System.Windows.Forms.CheckBox
        Me.CC235 = New System.Windows.Forms.CheckBox
        Me.CC234 = New System.Windows.Forms.CheckBox
        Me.CC233 = New System.Windows.Forms.CheckBox
        Me.BtnClose = New System.Windows.Forms.Button
        Me.lblHdng = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.btnNxt = New System.Windows.Forms.Button
        Me.C238 = New System.Windows.Forms.PictureBox
        Me.C236 = New System.Windows.Forms.PictureBox
        Me.C237 = New System.Windows.Forms.PictureBox
        Me.C235 = New System.Windows.Forms.PictureBox
        Me.C234 = New System.Windows.Forms.PictureBox
        Me.C233 = New System.Windows.Forms.PictureBox
        CType(Me.C238, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C236, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C237, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C235, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C234, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C233, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BtnPrv
        '
        Me.BtnPrv.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.BtnPrv.Location = New System.Drawing.Point(4, 477)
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
        'CC238
        '
        Me.CC238.AutoSize = True
        Me.CC238.Location = New System.Drawing.Point(355, 394)
        Me.CC238.Name = "CC238"
        Me.CC238.Size = New System.Drawing.Size(15, 14)
        Me.CC238.TabIndex = 49
        Me.CC238.UseVisualStyleBackColor = True
        Me.CC238.Visible = False
        '
        'CC237
        '
        Me.CC237.AutoSize = True
        Me.CC237.Location = New System.Drawing.Point(184, 394)
        Me.CC237.Name = "CC237"
        Me.CC237.Size = New System.Drawing.Size(15, 14)
        Me.CC237.TabIndex = 48
        Me.CC237.UseVisualStyleBackColor = True
        Me.CC237.Visible = False
        '
        'CC236
        '
        Me.CC236.AutoSize = True
        Me.CC236.Location = New System.Drawing.Point(528, 193)
        Me.CC236.Name = "CC236"
        Me.CC236.Size = New System.Drawing.Size(15, 14)
        Me.CC236.TabIndex = 47
        Me.CC236.UseVisualStyleBackColor = True
        Me.CC236.Visible = False
        '
        'CC235
        '
        Me.CC235.AutoSize = True
        Me.CC235.Location = New System.Drawing.Point(355, 193)
        Me.CC235.Name = "CC235"
        Me.CC235.Size = New System.Drawing.Size(15, 14)
        Me.CC235.TabIndex = 46
        Me.CC235.UseVisualStyleBackColor = True
        Me.CC235.Visible = False
        '
        'CC234
        '
        Me.CC234.AutoSize = True
        Me.CC234.Location = New System.Drawing.Point(187, 193)
        Me.CC234.Name = "CC234"
        Me.CC234.Size = New System.Drawing.Size(15, 14)
        Me.CC234.TabIndex = 45
        Me.CC234.UseVisualStyleBackColor = True
        Me.CC234.Visible = False
        '
        'CC233
        '
        Me.CC233.AutoSize = True
        Me.CC233.Location = New System.Drawing.Point(19, 193)
        Me.CC233.Name = "CC233"
        Me.CC233.Size = New System.Drawing.Size(15, 14)
        Me.CC233.TabIndex = 44
        Me.CC233.UseVisualStyleBackColor = True
        Me.CC233.Visible = False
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
        Me.Label1.Text = "Yog" & ChrW(160) & ChrW(160)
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
        Me.btnNxt.Visible = False
        '
        'C238
        '
        Me.C238.Image = Global.Palm_Master.My.Resources.Resources.G238
        Me.C238.Location = New System.Drawing.Point(374, 216)
        Me.C238.Name = "C238"
        Me.C238.Size = New System.Drawing.Size(140, 195)
        Me.C238.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C238.TabIndex = 34
        Me.C238.TabStop = False
        '
        'C236
        '
        Me.C236.Image = Global.Palm_Master.My.Resources.Resources.G236
        Me.C236.Location = New System.Drawing.Point(547, 12)
        Me.C236.Name = "C236"
        Me.C236.Size = New System.Drawing.Size(140, 195)
        Me.C236.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C236.TabIndex = 33
        Me.C236.TabStop = False
        '
        'C237
        '
        Me.C237.Image = Global.Palm_Master.My.Resources.Resources.G237
        Me.C237.Location = New System.Drawing.Point(205, 216)
        Me.C237.Name = "C237"
        Me.C237.Size = New System.Drawing.Size(141, 195)
        Me.C237.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C237.TabIndex = 30
        Me.C237.TabStop = False
        '
        'C235
        '
        Me.C235.Image = Global.Palm_Master.My.Resources.Resources.G235
        Me.C235.Location = New System.Drawing.Point(374, 12)
        Me.C235.Name = "C235"
        Me.C235.Size = New System.Drawing.Size(140, 195)
        Me.C235.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C235.TabIndex = 28
        Me.C235.TabStop = False
        '
        'C234
        '
        Me.C234.Image = Global.Palm_Master.My.Resources.Resources.G234
        Me.C234.Location = New System.Drawing.Point(205, 12)
        Me.C234.Name = "C234"
        Me.C234.Size = New System.Drawing.Size(140, 195)
        Me.C234.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C234.TabIndex = 27
        Me.C234.TabStop = False
        '
        'C233
        '
        Me.C233.Image = Global.Palm_Master.My.Resources.Resources.G233
        Me.C233.Location = New System.Drawing.Point(36, 12)
        Me.C233.Name = "C233"
        Me.C233.Size = New System.Drawing.Size(140, 195)
        Me.C233.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C233.TabIndex = 26
        Me.C233.TabStop = False
        '
        'Yog30
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Bisque
        Me.ClientSize = New System.Drawing.Size(710, 512)
        Me.Controls.Add(Me.btnNxt)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblHdng)
        Me.Controls.Add(Me.BtnClose)
        Me.Controls.Add(Me.CC238)
        Me.Controls.Add(Me.CC237)
        Me.Controls.Add(Me.CC236)
        Me.Controls.Add(Me.CC235)
        Me.Controls.Add(Me.CC234)
        Me.Controls.Add(Me.CC233)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.BtnPrv)
        Me.Controls.Add(Me.C238)
        Me.Controls.Add(Me.C236)
        Me.Controls.Add(Me.C237)
        Me.Controls.Add(Me.C235)
        Me.Controls.Add(Me.C234)
        Me.Controls.Add(Me.C233)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.Name = "Yog30"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " "
        CType(Me.C238, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C236, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C237, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C235, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C234, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C233, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents C238 As System.Windows.Forms.PictureBox
    Friend WithEvents C236 As System.Windows.Forms.PictureBox
    Friend WithEvents C237 As System.Windows.Forms.PictureBox
    Friend WithEvents C235 As System.Windows.Forms.PictureBox
    Friend WithEvents C233 As System.Windows.Forms.PictureBox
    Friend WithEvents BtnPrv As System.Windows.Forms.Button
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents CC238 As System.Windows.Forms.CheckBox
    Friend WithEvents CC237 As System.Windows.Forms.CheckBox
    Friend WithEvents CC236 As System.Windows.Forms.CheckBox
    Friend WithEvents CC235 As System.Windows.Forms.CheckBox
    Friend WithEvents CC234 As System.Windows.Forms.CheckBox
    Friend WithEvents CC233 As System.Windows.Forms.CheckBox
    Friend WithEvents BtnClose As System.Windows.Forms.Button
    Friend WithEvents lblHdng As System.Windows.Forms.Label
    Friend WithEvents C234 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnNxt As System.Windows.Forms.Button
End Class
