<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Yog17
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
        Me.CC136 = New System.Windows.Forms.CheckBox()
        Me.CC135 = New System.Windows.Forms.CheckBox()
        Me.CC134 = New System.Windows.Forms.CheckBox()
        Me.CC133 = New System.Windows.Forms.CheckBox()
        Me.CC132 = New System.Windows.Forms.CheckBox()
        Me.CC131 = New System.Windows.Forms.CheckBox()
        Me.CC130 = New System.Windows.Forms.CheckBox()
        Me.CC129 = New System.Windows.Forms.CheckBox()
        Me.BtnClose = New System.Windows.Forms.Button()
        Me.lblHdng = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.BtnPrv = New System.Windows.Forms.Button()
        Me.C134 = New System.Windows.Forms.PictureBox()
        Me.C132 = New System.Windows.Forms.PictureBox()
        Me.C136 = New System.Windows.Forms.PictureBox()
        Me.C135 = New System.Windows.Forms.PictureBox()
        Me.C133 = New System.Windows.Forms.PictureBox()
        Me.C131 = New System.Windows.Forms.PictureBox()
        Me.C130 = New System.Windows.Forms.PictureBox()
        Me.C129 = New System.Windows.Forms.PictureBox()
        CType(Me.C134, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C132, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C136, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C135, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C133, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C131, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C130, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C129, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'CC136
        '
        Me.CC136.AutoSize = True
        Me.CC136.Location = New System.Drawing.Point(528, 391)
        Me.CC136.Name = "CC136"
        Me.CC136.Size = New System.Drawing.Size(15, 14)
        Me.CC136.TabIndex = 51
        Me.CC136.UseVisualStyleBackColor = True
        Me.CC136.Visible = False
        '
        'CC135
        '
        Me.CC135.AutoSize = True
        Me.CC135.Location = New System.Drawing.Point(355, 391)
        Me.CC135.Name = "CC135"
        Me.CC135.Size = New System.Drawing.Size(15, 14)
        Me.CC135.TabIndex = 50
        Me.CC135.UseVisualStyleBackColor = True
        Me.CC135.Visible = False
        '
        'CC134
        '
        Me.CC134.AutoSize = True
        Me.CC134.Location = New System.Drawing.Point(187, 391)
        Me.CC134.Name = "CC134"
        Me.CC134.Size = New System.Drawing.Size(15, 14)
        Me.CC134.TabIndex = 49
        Me.CC134.UseVisualStyleBackColor = True
        Me.CC134.Visible = False
        '
        'CC133
        '
        Me.CC133.AutoSize = True
        Me.CC133.Location = New System.Drawing.Point(19, 391)
        Me.CC133.Name = "CC133"
        Me.CC133.Size = New System.Drawing.Size(15, 14)
        Me.CC133.TabIndex = 48
        Me.CC133.UseVisualStyleBackColor = True
        Me.CC133.Visible = False
        '
        'CC132
        '
        Me.CC132.AutoSize = True
        Me.CC132.Location = New System.Drawing.Point(528, 193)
        Me.CC132.Name = "CC132"
        Me.CC132.Size = New System.Drawing.Size(15, 14)
        Me.CC132.TabIndex = 47
        Me.CC132.UseVisualStyleBackColor = True
        Me.CC132.Visible = False
        '
        'CC131
        '
        Me.CC131.AutoSize = True
        Me.CC131.Location = New System.Drawing.Point(355, 193)
        Me.CC131.Name = "CC131"
        Me.CC131.Size = New System.Drawing.Size(15, 14)
        Me.CC131.TabIndex = 46
        Me.CC131.UseVisualStyleBackColor = True
        Me.CC131.Visible = False
        '
        'CC130
        '
        Me.CC130.AutoSize = True
        Me.CC130.Location = New System.Drawing.Point(187, 193)
        Me.CC130.Name = "CC130"
        Me.CC130.Size = New System.Drawing.Size(15, 14)
        Me.CC130.TabIndex = 45
        Me.CC130.UseVisualStyleBackColor = True
        Me.CC130.Visible = False
        '
        'CC129
        '
        Me.CC129.AutoSize = True
        Me.CC129.Location = New System.Drawing.Point(19, 193)
        Me.CC129.Name = "CC129"
        Me.CC129.Size = New System.Drawing.Size(15, 14)
        Me.CC129.TabIndex = 44
        Me.CC129.UseVisualStyleBackColor = True
        Me.CC129.Visible = False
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
        'C134
        '
        Me.C134.Image = My.Resources.Resources.G134
        Me.C134.Location = New System.Drawing.Point(205, 210)
        Me.C134.Name = "C134"
        Me.C134.Size = New System.Drawing.Size(140, 197)
        Me.C134.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C134.TabIndex = 34
        Me.C134.TabStop = False
        '
        'C132
        '
        Me.C132.Image = My.Resources.Resources.G132
        Me.C132.Location = New System.Drawing.Point(547, 8)
        Me.C132.Name = "C132"
        Me.C132.Size = New System.Drawing.Size(140, 199)
        Me.C132.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C132.TabIndex = 33
        Me.C132.TabStop = False
        '
        'C136
        '
        Me.C136.Image = My.Resources.Resources.G136
        Me.C136.Location = New System.Drawing.Point(547, 211)
        Me.C136.Name = "C136"
        Me.C136.Size = New System.Drawing.Size(140, 196)
        Me.C136.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C136.TabIndex = 32
        Me.C136.TabStop = False
        '
        'C135
        '
        Me.C135.Image = My.Resources.Resources.G135
        Me.C135.Location = New System.Drawing.Point(375, 210)
        Me.C135.Name = "C135"
        Me.C135.Size = New System.Drawing.Size(140, 197)
        Me.C135.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C135.TabIndex = 31
        Me.C135.TabStop = False
        '
        'C133
        '
        Me.C133.Image = My.Resources.Resources.G133
        Me.C133.Location = New System.Drawing.Point(36, 210)
        Me.C133.Name = "C133"
        Me.C133.Size = New System.Drawing.Size(140, 197)
        Me.C133.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C133.TabIndex = 30
        Me.C133.TabStop = False
        '
        'C131
        '
        Me.C131.Image = My.Resources.Resources.G131
        Me.C131.Location = New System.Drawing.Point(374, 12)
        Me.C131.Name = "C131"
        Me.C131.Size = New System.Drawing.Size(140, 195)
        Me.C131.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C131.TabIndex = 28
        Me.C131.TabStop = False
        '
        'C130
        '
        Me.C130.Image = My.Resources.Resources.G130
        Me.C130.Location = New System.Drawing.Point(205, 12)
        Me.C130.Name = "C130"
        Me.C130.Size = New System.Drawing.Size(140, 195)
        Me.C130.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C130.TabIndex = 27
        Me.C130.TabStop = False
        '
        'C129
        '
        Me.C129.Image = My.Resources.Resources.G129
        Me.C129.Location = New System.Drawing.Point(36, 12)
        Me.C129.Name = "C129"
        Me.C129.Size = New System.Drawing.Size(140, 195)
        Me.C129.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C129.TabIndex = 26
        Me.C129.TabStop = False
        '
        'Yog17
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Bisque
        Me.ClientSize = New System.Drawing.Size(710, 510)
        Me.Controls.Add(Me.BtnPrv)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblHdng)
        Me.Controls.Add(Me.BtnClose)
        Me.Controls.Add(Me.CC136)
        Me.Controls.Add(Me.CC135)
        Me.Controls.Add(Me.CC134)
        Me.Controls.Add(Me.CC133)
        Me.Controls.Add(Me.CC132)
        Me.Controls.Add(Me.CC131)
        Me.Controls.Add(Me.CC130)
        Me.Controls.Add(Me.CC129)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.btnNxt)
        Me.Controls.Add(Me.C134)
        Me.Controls.Add(Me.C132)
        Me.Controls.Add(Me.C136)
        Me.Controls.Add(Me.C135)
        Me.Controls.Add(Me.C133)
        Me.Controls.Add(Me.C131)
        Me.Controls.Add(Me.C130)
        Me.Controls.Add(Me.C129)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.Name = "Yog17"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " "
        CType(Me.C134, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C132, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C136, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C135, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C133, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C131, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C130, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C129, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnNxt As System.Windows.Forms.Button
    Friend WithEvents C134 As System.Windows.Forms.PictureBox
    Friend WithEvents C132 As System.Windows.Forms.PictureBox
    Friend WithEvents C136 As System.Windows.Forms.PictureBox
    Friend WithEvents C135 As System.Windows.Forms.PictureBox
    Friend WithEvents C133 As System.Windows.Forms.PictureBox
    Friend WithEvents C131 As System.Windows.Forms.PictureBox
    Friend WithEvents C129 As System.Windows.Forms.PictureBox
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents CC136 As System.Windows.Forms.CheckBox
    Friend WithEvents CC135 As System.Windows.Forms.CheckBox
    Friend WithEvents CC134 As System.Windows.Forms.CheckBox
    Friend WithEvents CC133 As System.Windows.Forms.CheckBox
    Friend WithEvents CC132 As System.Windows.Forms.CheckBox
    Friend WithEvents CC131 As System.Windows.Forms.CheckBox
    Friend WithEvents CC130 As System.Windows.Forms.CheckBox
    Friend WithEvents CC129 As System.Windows.Forms.CheckBox
    Friend WithEvents BtnClose As System.Windows.Forms.Button
    Friend WithEvents lblHdng As System.Windows.Forms.Label
    Friend WithEvents C130 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BtnPrv As System.Windows.Forms.Button
End Class
