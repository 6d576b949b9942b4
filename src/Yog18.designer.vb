<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Yog18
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
        Me.CC144 = New System.Windows.Forms.CheckBox
        Me.CC143 = New System.Windows.Forms.CheckBox
        Me.CC142 = New System.Windows.Forms.CheckBox
        Me.CC141 = New System.Windows.Forms.CheckBox
        Me.CC140 = New System.Windows.Forms.CheckBox
        Me.CC139 = New System.Windows.Forms.CheckBox
        Me.CC138 = New System.Windows.Forms.CheckBox
        Me.CC137 = New System.Windows.Forms.CheckBox
        Me.BtnClose = New System.Windows.Forms.Button
        Me.lblHdng = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.btnNxt = New System.Windows.Forms.Button
        Me.C142 = New System.Windows.Forms.PictureBox
        Me.C140 = New System.Windows.Forms.PictureBox
        Me.C144 = New System.Windows.Forms.PictureBox
        Me.C143 = New System.Windows.Forms.PictureBox
        Me.C141 = New System.Windows.Forms.PictureBox
        Me.C139 = New System.Windows.Forms.PictureBox
        Me.C138 = New System.Windows.Forms.PictureBox
        Me.C137 = New System.Windows.Forms.PictureBox
        CType(Me.C142, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C140, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C144, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C143, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C141, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C139, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C138, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C137, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BtnPrv
        '
        Me.BtnPrv.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.BtnPrv.Location = New System.Drawing.Point(3, 477)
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
        'CC144
        '
        Me.CC144.AutoSize = True
        Me.CC144.Location = New System.Drawing.Point(528, 391)
        Me.CC144.Name = "CC144"
        Me.CC144.Size = New System.Drawing.Size(15, 14)
        Me.CC144.TabIndex = 51
        Me.CC144.UseVisualStyleBackColor = True
        Me.CC144.Visible = False
        '
        'CC143
        '
        Me.CC143.AutoSize = True
        Me.CC143.Location = New System.Drawing.Point(355, 391)
        Me.CC143.Name = "CC143"
        Me.CC143.Size = New System.Drawing.Size(15, 14)
        Me.CC143.TabIndex = 50
        Me.CC143.UseVisualStyleBackColor = True
        Me.CC143.Visible = False
        '
        'CC142
        '
        Me.CC142.AutoSize = True
        Me.CC142.Location = New System.Drawing.Point(187, 391)
        Me.CC142.Name = "CC142"
        Me.CC142.Size = New System.Drawing.Size(15, 14)
        Me.CC142.TabIndex = 49
        Me.CC142.UseVisualStyleBackColor = True
        Me.CC142.Visible = False
        '
        'CC141
        '
        Me.CC141.AutoSize = True
        Me.CC141.Location = New System.Drawing.Point(19, 391)
        Me.CC141.Name = "CC141"
        Me.CC141.Size = New System.Drawing.Size(15, 14)
        Me.CC141.TabIndex = 48
        Me.CC141.UseVisualStyleBackColor = True
        Me.CC141.Visible = False
        '
        'CC140
        '
        Me.CC140.AutoSize = True
        Me.CC140.Location = New System.Drawing.Point(528, 193)
        Me.CC140.Name = "CC140"
        Me.CC140.Size = New System.Drawing.Size(15, 14)
        Me.CC140.TabIndex = 47
        Me.CC140.UseVisualStyleBackColor = True
        Me.CC140.Visible = False
        '
        'CC139
        '
        Me.CC139.AutoSize = True
        Me.CC139.Location = New System.Drawing.Point(355, 193)
        Me.CC139.Name = "CC139"
        Me.CC139.Size = New System.Drawing.Size(15, 14)
        Me.CC139.TabIndex = 46
        Me.CC139.UseVisualStyleBackColor = True
        Me.CC139.Visible = False
        '
        'CC138
        '
        Me.CC138.AutoSize = True
        Me.CC138.Location = New System.Drawing.Point(187, 193)
        Me.CC138.Name = "CC138"
        Me.CC138.Size = New System.Drawing.Size(15, 14)
        Me.CC138.TabIndex = 45
        Me.CC138.UseVisualStyleBackColor = True
        Me.CC138.Visible = False
        '
        'CC137
        '
        Me.CC137.AutoSize = True
        Me.CC137.Location = New System.Drawing.Point(19, 193)
        Me.CC137.Name = "CC137"
        Me.CC137.Size = New System.Drawing.Size(15, 14)
        Me.CC137.TabIndex = 44
        Me.CC137.UseVisualStyleBackColor = True
        Me.CC137.Visible = False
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
        Me.btnNxt.Location = New System.Drawing.Point(648, 477)
        Me.btnNxt.Name = "btnNxt"
        Me.btnNxt.Size = New System.Drawing.Size(62, 23)
        Me.btnNxt.TabIndex = 68
        Me.btnNxt.Text = "Next >"
        Me.btnNxt.UseVisualStyleBackColor = False
        '
        'C142
        '
        Me.C142.Image = My.Resources.Resources.G142
        Me.C142.Location = New System.Drawing.Point(205, 213)
        Me.C142.Name = "C142"
        Me.C142.Size = New System.Drawing.Size(140, 195)
        Me.C142.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C142.TabIndex = 34
        Me.C142.TabStop = False
        '
        'C140
        '
        Me.C140.Image = My.Resources.Resources.G140
        Me.C140.Location = New System.Drawing.Point(547, 12)
        Me.C140.Name = "C140"
        Me.C140.Size = New System.Drawing.Size(140, 195)
        Me.C140.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C140.TabIndex = 33
        Me.C140.TabStop = False
        '
        'C144
        '
        Me.C144.Image = My.Resources.Resources.G144
        Me.C144.Location = New System.Drawing.Point(547, 213)
        Me.C144.Name = "C144"
        Me.C144.Size = New System.Drawing.Size(140, 195)
        Me.C144.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C144.TabIndex = 32
        Me.C144.TabStop = False
        '
        'C143
        '
        Me.C143.Image = My.Resources.Resources.G143
        Me.C143.Location = New System.Drawing.Point(375, 213)
        Me.C143.Name = "C143"
        Me.C143.Size = New System.Drawing.Size(140, 195)
        Me.C143.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C143.TabIndex = 31
        Me.C143.TabStop = False
        '
        'C141
        '
        Me.C141.Image = My.Resources.Resources.G141
        Me.C141.Location = New System.Drawing.Point(36, 213)
        Me.C141.Name = "C141"
        Me.C141.Size = New System.Drawing.Size(140, 195)
        Me.C141.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C141.TabIndex = 30
        Me.C141.TabStop = False
        '
        'C139
        '
        Me.C139.Image = My.Resources.Resources.G139
        Me.C139.Location = New System.Drawing.Point(374, 12)
        Me.C139.Name = "C139"
        Me.C139.Size = New System.Drawing.Size(140, 195)
        Me.C139.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C139.TabIndex = 28
        Me.C139.TabStop = False
        '
        'C138
        '
        Me.C138.Image = My.Resources.Resources.G138
        Me.C138.Location = New System.Drawing.Point(205, 12)
        Me.C138.Name = "C138"
        Me.C138.Size = New System.Drawing.Size(140, 195)
        Me.C138.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C138.TabIndex = 27
        Me.C138.TabStop = False
        '
        'C137
        '
        Me.C137.Image = My.Resources.Resources.G137
        Me.C137.Location = New System.Drawing.Point(36, 12)
        Me.C137.Name = "C137"
        Me.C137.Size = New System.Drawing.Size(140, 195)
        Me.C137.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C137.TabIndex = 26
        Me.C137.TabStop = False
        '
        'Yog18
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Bisque
        Me.ClientSize = New System.Drawing.Size(710, 512)
        Me.Controls.Add(Me.btnNxt)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblHdng)
        Me.Controls.Add(Me.BtnClose)
        Me.Controls.Add(Me.CC144)
        Me.Controls.Add(Me.CC143)
        Me.Controls.Add(Me.CC142)
        Me.Controls.Add(Me.CC141)
        Me.Controls.Add(Me.CC140)
        Me.Controls.Add(Me.CC139)
        Me.Controls.Add(Me.CC138)
        Me.Controls.Add(Me.CC137)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.BtnPrv)
        Me.Controls.Add(Me.C142)
        Me.Controls.Add(Me.C140)
        Me.Controls.Add(Me.C144)
        Me.Controls.Add(Me.C143)
        Me.Controls.Add(Me.C141)
        Me.Controls.Add(Me.C139)
        Me.Controls.Add(Me.C138)
        Me.Controls.Add(Me.C137)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.Name = "Yog18"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " "
        CType(Me.C142, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C140, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C144, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C143, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C141, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C139, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C138, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C137, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents C142 As System.Windows.Forms.PictureBox
    Friend WithEvents C140 As System.Windows.Forms.PictureBox
    Friend WithEvents C144 As System.Windows.Forms.PictureBox
    Friend WithEvents C143 As System.Windows.Forms.PictureBox
    Friend WithEvents C141 As System.Windows.Forms.PictureBox
    Friend WithEvents C139 As System.Windows.Forms.PictureBox
    Friend WithEvents C137 As System.Windows.Forms.PictureBox
    Friend WithEvents BtnPrv As System.Windows.Forms.Button
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents CC144 As System.Windows.Forms.CheckBox
    Friend WithEvents CC143 As System.Windows.Forms.CheckBox
    Friend WithEvents CC142 As System.Windows.Forms.CheckBox
    Friend WithEvents CC141 As System.Windows.Forms.CheckBox
    Friend WithEvents CC140 As System.Windows.Forms.CheckBox
    Friend WithEvents CC139 As System.Windows.Forms.CheckBox
    Friend WithEvents CC138 As System.Windows.Forms.CheckBox
    Friend WithEvents CC137 As System.Windows.Forms.CheckBox
    Friend WithEvents BtnClose As System.Windows.Forms.Button
    Friend WithEvents lblHdng As System.Windows.Forms.Label
    Friend WithEvents C138 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnNxt As System.Windows.Forms.Button
End Class
