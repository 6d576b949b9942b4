<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Yog10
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
        Me.CC80 = New System.Windows.Forms.CheckBox
        Me.CC79 = New System.Windows.Forms.CheckBox
        Me.CC78 = New System.Windows.Forms.CheckBox
        Me.CC77 = New System.Windows.Forms.CheckBox
        Me.CC76 = New System.Windows.Forms.CheckBox
        Me.CC75 = New System.Windows.Forms.CheckBox
        Me.CC74 = New System.Windows.Forms.CheckBox
        Me.CC73 = New System.Windows.Forms.CheckBox
        Me.BtnClose = New System.Windows.Forms.Button
        Me.lblHdng = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.BtnPrv = New System.Windows.Forms.Button
        Me.C78 = New System.Windows.Forms.PictureBox
        Me.C76 = New System.Windows.Forms.PictureBox
        Me.C80 = New System.Windows.Forms.PictureBox
        Me.C79 = New System.Windows.Forms.PictureBox
        Me.C77 = New System.Windows.Forms.PictureBox
        Me.C75 = New System.Windows.Forms.PictureBox
        Me.C74 = New System.Windows.Forms.PictureBox
        Me.C73 = New System.Windows.Forms.PictureBox
        CType(Me.C78, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C76, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C80, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C79, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C77, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C75, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C74, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C73, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'CC80
        '
        Me.CC80.AutoSize = True
        Me.CC80.Location = New System.Drawing.Point(528, 391)
        Me.CC80.Name = "CC80"
        Me.CC80.Size = New System.Drawing.Size(15, 14)
        Me.CC80.TabIndex = 51
        Me.CC80.UseVisualStyleBackColor = True
        Me.CC80.Visible = False
        '
        'CC79
        '
        Me.CC79.AutoSize = True
        Me.CC79.Location = New System.Drawing.Point(355, 391)
        Me.CC79.Name = "CC79"
        Me.CC79.Size = New System.Drawing.Size(15, 14)
        Me.CC79.TabIndex = 50
        Me.CC79.UseVisualStyleBackColor = True
        Me.CC79.Visible = False
        '
        'CC78
        '
        Me.CC78.AutoSize = True
        Me.CC78.Location = New System.Drawing.Point(187, 391)
        Me.CC78.Name = "CC78"
        Me.CC78.Size = New System.Drawing.Size(15, 14)
        Me.CC78.TabIndex = 49
        Me.CC78.UseVisualStyleBackColor = True
        Me.CC78.Visible = False
        '
        'CC77
        '
        Me.CC77.AutoSize = True
        Me.CC77.Location = New System.Drawing.Point(19, 391)
        Me.CC77.Name = "CC77"
        Me.CC77.Size = New System.Drawing.Size(15, 14)
        Me.CC77.TabIndex = 48
        Me.CC77.UseVisualStyleBackColor = True
        Me.CC77.Visible = False
        '
        'CC76
        '
        Me.CC76.AutoSize = True
        Me.CC76.Location = New System.Drawing.Point(528, 193)
        Me.CC76.Name = "CC76"
        Me.CC76.Size = New System.Drawing.Size(15, 14)
        Me.CC76.TabIndex = 47
        Me.CC76.UseVisualStyleBackColor = True
        Me.CC76.Visible = False
        '
        'CC75
        '
        Me.CC75.AutoSize = True
        Me.CC75.Location = New System.Drawing.Point(355, 193)
        Me.CC75.Name = "CC75"
        Me.CC75.Size = New System.Drawing.Size(15, 14)
        Me.CC75.TabIndex = 46
        Me.CC75.UseVisualStyleBackColor = True
        Me.CC75.Visible = False
        '
        'CC74
        '
        Me.CC74.AutoSize = True
        Me.CC74.Location = New System.Drawing.Point(187, 193)
        Me.CC74.Name = "CC74"
        Me.CC74.Size = New System.Drawing.Size(15, 14)
        Me.CC74.TabIndex = 45
        Me.CC74.UseVisualStyleBackColor = True
        Me.CC74.Visible = False
        '
        'CC73
        '
        Me.CC73.AutoSize = True
        Me.CC73.Location = New System.Drawing.Point(19, 193)
        Me.CC73.Name = "CC73"
        Me.CC73.Size = New System.Drawing.Size(15, 14)
        Me.CC73.TabIndex = 44
        Me.CC73.UseVisualStyleBackColor = True
        Me.CC73.Visible = False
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
        'C78
        '
        Me.C78.Image = My.Resources.Resources.G78
        Me.C78.Location = New System.Drawing.Point(205, 210)
        Me.C78.Name = "C78"
        Me.C78.Size = New System.Drawing.Size(140, 197)
        Me.C78.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C78.TabIndex = 34
        Me.C78.TabStop = False
        '
        'C76
        '
        Me.C76.Image = My.Resources.Resources.G76
        Me.C76.Location = New System.Drawing.Point(547, 8)
        Me.C76.Name = "C76"
        Me.C76.Size = New System.Drawing.Size(140, 199)
        Me.C76.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C76.TabIndex = 33
        Me.C76.TabStop = False
        '
        'C80
        '
        Me.C80.Image = My.Resources.Resources.G80
        Me.C80.Location = New System.Drawing.Point(547, 211)
        Me.C80.Name = "C80"
        Me.C80.Size = New System.Drawing.Size(140, 196)
        Me.C80.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C80.TabIndex = 32
        Me.C80.TabStop = False
        '
        'C79
        '
        Me.C79.Image = My.Resources.Resources.G79
        Me.C79.Location = New System.Drawing.Point(375, 210)
        Me.C79.Name = "C79"
        Me.C79.Size = New System.Drawing.Size(140, 197)
        Me.C79.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C79.TabIndex = 31
        Me.C79.TabStop = False
        '
        'C77
        '
        Me.C77.Image = My.Resources.Resources.G77
        Me.C77.Location = New System.Drawing.Point(36, 210)
        Me.C77.Name = "C77"
        Me.C77.Size = New System.Drawing.Size(140, 197)
        Me.C77.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C77.TabIndex = 30
        Me.C77.TabStop = False
        '
        'C75
        '
        Me.C75.Image = My.Resources.Resources.G75
        Me.C75.Location = New System.Drawing.Point(374, 12)
        Me.C75.Name = "C75"
        Me.C75.Size = New System.Drawing.Size(140, 195)
        Me.C75.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C75.TabIndex = 28
        Me.C75.TabStop = False
        '
        'C74
        '
        Me.C74.Image = My.Resources.Resources.G74
        Me.C74.Location = New System.Drawing.Point(205, 12)
        Me.C74.Name = "C74"
        Me.C74.Size = New System.Drawing.Size(140, 195)
        Me.C74.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C74.TabIndex = 27
        Me.C74.TabStop = False
        '
        'C73
        '
        Me.C73.Image = My.Resources.Resources.G73
        Me.C73.Location = New System.Drawing.Point(36, 12)
        Me.C73.Name = "C73"
        Me.C73.Size = New System.Drawing.Size(140, 195)
        Me.C73.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C73.TabIndex = 26
        Me.C73.TabStop = False
        '
        'Yog10
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Bisque
        Me.ClientSize = New System.Drawing.Size(710, 510)
        Me.Controls.Add(Me.BtnPrv)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblHdng)
        Me.Controls.Add(Me.BtnClose)
        Me.Controls.Add(Me.CC80)
        Me.Controls.Add(Me.CC79)
        Me.Controls.Add(Me.CC78)
        Me.Controls.Add(Me.CC77)
        Me.Controls.Add(Me.CC76)
        Me.Controls.Add(Me.CC75)
        Me.Controls.Add(Me.CC74)
        Me.Controls.Add(Me.CC73)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.btnNxt)
        Me.Controls.Add(Me.C78)
        Me.Controls.Add(Me.C76)
        Me.Controls.Add(Me.C80)
        Me.Controls.Add(Me.C79)
        Me.Controls.Add(Me.C77)
        Me.Controls.Add(Me.C75)
        Me.Controls.Add(Me.C74)
        Me.Controls.Add(Me.C73)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.Name = "Yog10"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " "
        CType(Me.C78, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C76, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C80, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C79, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C77, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C75, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C74, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C73, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnNxt As System.Windows.Forms.Button
    Friend WithEvents C78 As System.Windows.Forms.PictureBox
    Friend WithEvents C76 As System.Windows.Forms.PictureBox
    Friend WithEvents C80 As System.Windows.Forms.PictureBox
    Friend WithEvents C79 As System.Windows.Forms.PictureBox
    Friend WithEvents C77 As System.Windows.Forms.PictureBox
    Friend WithEvents C75 As System.Windows.Forms.PictureBox
    Friend WithEvents C73 As System.Windows.Forms.PictureBox
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents CC80 As System.Windows.Forms.CheckBox
    Friend WithEvents CC79 As System.Windows.Forms.CheckBox
    Friend WithEvents CC78 As System.Windows.Forms.CheckBox
    Friend WithEvents CC77 As System.Windows.Forms.CheckBox
    Friend WithEvents CC76 As System.Windows.Forms.CheckBox
    Friend WithEvents CC75 As System.Windows.Forms.CheckBox
    Friend WithEvents CC74 As System.Windows.Forms.CheckBox
    Friend WithEvents CC73 As System.Windows.Forms.CheckBox
    Friend WithEvents BtnClose As System.Windows.Forms.Button
    Friend WithEvents lblHdng As System.Windows.Forms.Label
    Friend WithEvents C74 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BtnPrv As System.Windows.Forms.Button
End Class
