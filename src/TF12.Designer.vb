<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TF12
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
        Me.CN96 = New System.Windows.Forms.CheckBox
        Me.CN95 = New System.Windows.Forms.CheckBox
        Me.CN94 = New System.Windows.Forms.CheckBox
        Me.CN93 = New System.Windows.Forms.CheckBox
        Me.CN92 = New System.Windows.Forms.CheckBox
        Me.CN91 = New System.Windows.Forms.CheckBox
        Me.CN90 = New System.Windows.Forms.CheckBox
        Me.CN89 = New System.Windows.Forms.CheckBox
        Me.BtnClose = New System.Windows.Forms.Button
        Me.lblHdng = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.N94 = New System.Windows.Forms.PictureBox
        Me.N92 = New System.Windows.Forms.PictureBox
        Me.N96 = New System.Windows.Forms.PictureBox
        Me.N95 = New System.Windows.Forms.PictureBox
        Me.N93 = New System.Windows.Forms.PictureBox
        Me.N91 = New System.Windows.Forms.PictureBox
        Me.N90 = New System.Windows.Forms.PictureBox
        Me.N89 = New System.Windows.Forms.PictureBox
        Me.btnNxt = New System.Windows.Forms.Button
        CType(Me.N94, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N92, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N96, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N95, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N93, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N91, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N90, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N89, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'CN96
        '
        Me.CN96.AutoSize = True
        Me.CN96.Location = New System.Drawing.Point(528, 391)
        Me.CN96.Name = "CN96"
        Me.CN96.Size = New System.Drawing.Size(15, 14)
        Me.CN96.TabIndex = 51
        Me.CN96.UseVisualStyleBackColor = True
        Me.CN96.Visible = False
        '
        'CN95
        '
        Me.CN95.AutoSize = True
        Me.CN95.Location = New System.Drawing.Point(355, 391)
        Me.CN95.Name = "CN95"
        Me.CN95.Size = New System.Drawing.Size(15, 14)
        Me.CN95.TabIndex = 50
        Me.CN95.UseVisualStyleBackColor = True
        Me.CN95.Visible = False
        '
        'CN94
        '
        Me.CN94.AutoSize = True
        Me.CN94.Location = New System.Drawing.Point(187, 391)
        Me.CN94.Name = "CN94"
        Me.CN94.Size = New System.Drawing.Size(15, 14)
        Me.CN94.TabIndex = 49
        Me.CN94.UseVisualStyleBackColor = True
        Me.CN94.Visible = False
        '
        'CN93
        '
        Me.CN93.AutoSize = True
        Me.CN93.Location = New System.Drawing.Point(19, 391)
        Me.CN93.Name = "CN93"
        Me.CN93.Size = New System.Drawing.Size(15, 14)
        Me.CN93.TabIndex = 48
        Me.CN93.UseVisualStyleBackColor = True
        Me.CN93.Visible = False
        '
        'CN92
        '
        Me.CN92.AutoSize = True
        Me.CN92.Location = New System.Drawing.Point(528, 193)
        Me.CN92.Name = "CN92"
        Me.CN92.Size = New System.Drawing.Size(15, 14)
        Me.CN92.TabIndex = 47
        Me.CN92.UseVisualStyleBackColor = True
        Me.CN92.Visible = False
        '
        'CN91
        '
        Me.CN91.AutoSize = True
        Me.CN91.Location = New System.Drawing.Point(355, 193)
        Me.CN91.Name = "CN91"
        Me.CN91.Size = New System.Drawing.Size(15, 14)
        Me.CN91.TabIndex = 46
        Me.CN91.UseVisualStyleBackColor = True
        Me.CN91.Visible = False
        '
        'CN90
        '
        Me.CN90.AutoSize = True
        Me.CN90.Location = New System.Drawing.Point(187, 193)
        Me.CN90.Name = "CN90"
        Me.CN90.Size = New System.Drawing.Size(15, 14)
        Me.CN90.TabIndex = 45
        Me.CN90.UseVisualStyleBackColor = True
        Me.CN90.Visible = False
        '
        'CN89
        '
        Me.CN89.AutoSize = True
        Me.CN89.Location = New System.Drawing.Point(19, 193)
        Me.CN89.Name = "CN89"
        Me.CN89.Size = New System.Drawing.Size(15, 14)
        Me.CN89.TabIndex = 44
        Me.CN89.UseVisualStyleBackColor = True
        Me.CN89.Visible = False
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
        Me.Label1.Size = New System.Drawing.Size(98, 17)
        Me.Label1.TabIndex = 61
        Me.Label1.Text = "Thumb/Finger"
        '
        'N94
        '
        Me.N94.Image = My.Resources.Resources.N94
        Me.N94.Location = New System.Drawing.Point(205, 213)
        Me.N94.Name = "N94"
        Me.N94.Size = New System.Drawing.Size(140, 195)
        Me.N94.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.N94.TabIndex = 34
        Me.N94.TabStop = False
        '
        'N92
        '
        Me.N92.Image = My.Resources.Resources.N92
        Me.N92.Location = New System.Drawing.Point(547, 12)
        Me.N92.Name = "N92"
        Me.N92.Size = New System.Drawing.Size(140, 195)
        Me.N92.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.N92.TabIndex = 33
        Me.N92.TabStop = False
        '
        'N96
        '
        Me.N96.Image = My.Resources.Resources.N96
        Me.N96.Location = New System.Drawing.Point(547, 213)
        Me.N96.Name = "N96"
        Me.N96.Size = New System.Drawing.Size(140, 195)
        Me.N96.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.N96.TabIndex = 32
        Me.N96.TabStop = False
        '
        'N95
        '
        Me.N95.Image = My.Resources.Resources.N95
        Me.N95.Location = New System.Drawing.Point(375, 213)
        Me.N95.Name = "N95"
        Me.N95.Size = New System.Drawing.Size(140, 195)
        Me.N95.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.N95.TabIndex = 31
        Me.N95.TabStop = False
        '
        'N93
        '
        Me.N93.Image = My.Resources.Resources.N93
        Me.N93.Location = New System.Drawing.Point(36, 213)
        Me.N93.Name = "N93"
        Me.N93.Size = New System.Drawing.Size(140, 195)
        Me.N93.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.N93.TabIndex = 30
        Me.N93.TabStop = False
        '
        'N91
        '
        Me.N91.Image = My.Resources.Resources.N91
        Me.N91.Location = New System.Drawing.Point(374, 12)
        Me.N91.Name = "N91"
        Me.N91.Size = New System.Drawing.Size(140, 195)
        Me.N91.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.N91.TabIndex = 28
        Me.N91.TabStop = False
        '
        'N90
        '
        Me.N90.Image = My.Resources.Resources.N90
        Me.N90.Location = New System.Drawing.Point(205, 12)
        Me.N90.Name = "N90"
        Me.N90.Size = New System.Drawing.Size(140, 195)
        Me.N90.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.N90.TabIndex = 27
        Me.N90.TabStop = False
        '
        'N89
        '
        Me.N89.Image = My.Resources.Resources.N89
        Me.N89.Location = New System.Drawing.Point(36, 12)
        Me.N89.Name = "N89"
        Me.N89.Size = New System.Drawing.Size(140, 195)
        Me.N89.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.N89.TabIndex = 26
        Me.N89.TabStop = False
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
        'TF12
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Bisque
        Me.ClientSize = New System.Drawing.Size(710, 512)
        Me.Controls.Add(Me.btnNxt)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblHdng)
        Me.Controls.Add(Me.BtnClose)
        Me.Controls.Add(Me.CN96)
        Me.Controls.Add(Me.CN95)
        Me.Controls.Add(Me.CN94)
        Me.Controls.Add(Me.CN93)
        Me.Controls.Add(Me.CN92)
        Me.Controls.Add(Me.CN91)
        Me.Controls.Add(Me.CN90)
        Me.Controls.Add(Me.CN89)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.BtnPrv)
        Me.Controls.Add(Me.N94)
        Me.Controls.Add(Me.N92)
        Me.Controls.Add(Me.N96)
        Me.Controls.Add(Me.N95)
        Me.Controls.Add(Me.N93)
        Me.Controls.Add(Me.N91)
        Me.Controls.Add(Me.N90)
        Me.Controls.Add(Me.N89)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.Name = "TF12"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " "
        CType(Me.N94, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N92, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N96, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N95, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N93, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N91, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N90, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N89, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents N94 As System.Windows.Forms.PictureBox
    Friend WithEvents N92 As System.Windows.Forms.PictureBox
    Friend WithEvents N96 As System.Windows.Forms.PictureBox
    Friend WithEvents N95 As System.Windows.Forms.PictureBox
    Friend WithEvents N93 As System.Windows.Forms.PictureBox
    Friend WithEvents N91 As System.Windows.Forms.PictureBox
    Friend WithEvents N89 As System.Windows.Forms.PictureBox
    Friend WithEvents BtnPrv As System.Windows.Forms.Button
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents CN96 As System.Windows.Forms.CheckBox
    Friend WithEvents CN95 As System.Windows.Forms.CheckBox
    Friend WithEvents CN94 As System.Windows.Forms.CheckBox
    Friend WithEvents CN93 As System.Windows.Forms.CheckBox
    Friend WithEvents CN92 As System.Windows.Forms.CheckBox
    Friend WithEvents CN91 As System.Windows.Forms.CheckBox
    Friend WithEvents CN90 As System.Windows.Forms.CheckBox
    Friend WithEvents CN89 As System.Windows.Forms.CheckBox
    Friend WithEvents BtnClose As System.Windows.Forms.Button
    Friend WithEvents lblHdng As System.Windows.Forms.Label
    Friend WithEvents N90 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnNxt As System.Windows.Forms.Button
End Class
