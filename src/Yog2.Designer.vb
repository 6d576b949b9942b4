<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Yog2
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
        Me.CC16 = New System.Windows.Forms.CheckBox
        Me.CC15 = New System.Windows.Forms.CheckBox
        Me.CC14 = New System.Windows.Forms.CheckBox
        Me.CC13 = New System.Windows.Forms.CheckBox
        Me.CC12 = New System.Windows.Forms.CheckBox
        Me.CC11 = New System.Windows.Forms.CheckBox
        Me.CC10 = New System.Windows.Forms.CheckBox
        Me.CC9 = New System.Windows.Forms.CheckBox
        Me.BtnClose = New System.Windows.Forms.Button
        Me.lblHdng = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.BtnPrv = New System.Windows.Forms.Button
        Me.C14 = New System.Windows.Forms.PictureBox
        Me.C12 = New System.Windows.Forms.PictureBox
        Me.C16 = New System.Windows.Forms.PictureBox
        Me.C15 = New System.Windows.Forms.PictureBox
        Me.C13 = New System.Windows.Forms.PictureBox
        Me.C11 = New System.Windows.Forms.PictureBox
        Me.C10 = New System.Windows.Forms.PictureBox
        Me.C9 = New System.Windows.Forms.PictureBox
        CType(Me.C14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C9, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'CC16
        '
        Me.CC16.AutoSize = True
        Me.CC16.Location = New System.Drawing.Point(528, 391)
        Me.CC16.Name = "CC16"
        Me.CC16.Size = New System.Drawing.Size(15, 14)
        Me.CC16.TabIndex = 51
        Me.CC16.UseVisualStyleBackColor = True
        Me.CC16.Visible = False
        '
        'CC15
        '
        Me.CC15.AutoSize = True
        Me.CC15.Location = New System.Drawing.Point(355, 391)
        Me.CC15.Name = "CC15"
        Me.CC15.Size = New System.Drawing.Size(15, 14)
        Me.CC15.TabIndex = 50
        Me.CC15.UseVisualStyleBackColor = True
        Me.CC15.Visible = False
        '
        'CC14
        '
        Me.CC14.AutoSize = True
        Me.CC14.Location = New System.Drawing.Point(187, 391)
        Me.CC14.Name = "CC14"
        Me.CC14.Size = New System.Drawing.Size(15, 14)
        Me.CC14.TabIndex = 49
        Me.CC14.UseVisualStyleBackColor = True
        Me.CC14.Visible = False
        '
        'CC13
        '
        Me.CC13.AutoSize = True
        Me.CC13.Location = New System.Drawing.Point(19, 391)
        Me.CC13.Name = "CC13"
        Me.CC13.Size = New System.Drawing.Size(15, 14)
        Me.CC13.TabIndex = 48
        Me.CC13.UseVisualStyleBackColor = True
        Me.CC13.Visible = False
        '
        'CC12
        '
        Me.CC12.AutoSize = True
        Me.CC12.Location = New System.Drawing.Point(528, 193)
        Me.CC12.Name = "CC12"
        Me.CC12.Size = New System.Drawing.Size(15, 14)
        Me.CC12.TabIndex = 47
        Me.CC12.UseVisualStyleBackColor = True
        Me.CC12.Visible = False
        '
        'CC11
        '
        Me.CC11.AutoSize = True
        Me.CC11.Location = New System.Drawing.Point(355, 193)
        Me.CC11.Name = "CC11"
        Me.CC11.Size = New System.Drawing.Size(15, 14)
        Me.CC11.TabIndex = 46
        Me.CC11.UseVisualStyleBackColor = True
        Me.CC11.Visible = False
        '
        'CC10
        '
        Me.CC10.AutoSize = True
        Me.CC10.Location = New System.Drawing.Point(187, 193)
        Me.CC10.Name = "CC10"
        Me.CC10.Size = New System.Drawing.Size(15, 14)
        Me.CC10.TabIndex = 45
        Me.CC10.UseVisualStyleBackColor = True
        Me.CC10.Visible = False
        '
        'CC9
        '
        Me.CC9.AutoSize = True
        Me.CC9.Location = New System.Drawing.Point(19, 193)
        Me.CC9.Name = "CC9"
        Me.CC9.Size = New System.Drawing.Size(15, 14)
        Me.CC9.TabIndex = 44
        Me.CC9.UseVisualStyleBackColor = True
        Me.CC9.Visible = False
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
        'C14
        '
        Me.C14.Image = My.Resources.Resources.G14
        Me.C14.Location = New System.Drawing.Point(205, 210)
        Me.C14.Name = "C14"
        Me.C14.Size = New System.Drawing.Size(140, 197)
        Me.C14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C14.TabIndex = 34
        Me.C14.TabStop = False
        '
        'C12
        '
        Me.C12.Image = My.Resources.Resources.G12
        Me.C12.Location = New System.Drawing.Point(547, 8)
        Me.C12.Name = "C12"
        Me.C12.Size = New System.Drawing.Size(140, 199)
        Me.C12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C12.TabIndex = 33
        Me.C12.TabStop = False
        '
        'C16
        '
        Me.C16.Image = My.Resources.Resources.G16
        Me.C16.Location = New System.Drawing.Point(547, 211)
        Me.C16.Name = "C16"
        Me.C16.Size = New System.Drawing.Size(140, 196)
        Me.C16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C16.TabIndex = 32
        Me.C16.TabStop = False
        '
        'C15
        '
        Me.C15.Image = My.Resources.Resources.G15
        Me.C15.Location = New System.Drawing.Point(375, 210)
        Me.C15.Name = "C15"
        Me.C15.Size = New System.Drawing.Size(140, 197)
        Me.C15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C15.TabIndex = 31
        Me.C15.TabStop = False
        '
        'C13
        '
        Me.C13.Image = My.Resources.Resources.G13
        Me.C13.Location = New System.Drawing.Point(36, 213)
        Me.C13.Name = "C13"
        Me.C13.Size = New System.Drawing.Size(140, 197)
        Me.C13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C13.TabIndex = 30
        Me.C13.TabStop = False
        '
        'C11
        '
        Me.C11.Image = My.Resources.Resources.G11
        Me.C11.Location = New System.Drawing.Point(374, 12)
        Me.C11.Name = "C11"
        Me.C11.Size = New System.Drawing.Size(140, 195)
        Me.C11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C11.TabIndex = 28
        Me.C11.TabStop = False
        '
        'C10
        '
        Me.C10.Image = My.Resources.Resources.G10
        Me.C10.Location = New System.Drawing.Point(205, 12)
        Me.C10.Name = "C10"
        Me.C10.Size = New System.Drawing.Size(140, 195)
        Me.C10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C10.TabIndex = 27
        Me.C10.TabStop = False
        '
        'C9
        '
        Me.C9.Image = My.Resources.Resources.G9
        Me.C9.Location = New System.Drawing.Point(36, 12)
        Me.C9.Name = "C9"
        Me.C9.Size = New System.Drawing.Size(140, 195)
        Me.C9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C9.TabIndex = 26
        Me.C9.TabStop = False
        '
        'Yog2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Bisque
        Me.ClientSize = New System.Drawing.Size(710, 510)
        Me.Controls.Add(Me.BtnPrv)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblHdng)
        Me.Controls.Add(Me.BtnClose)
        Me.Controls.Add(Me.CC16)
        Me.Controls.Add(Me.CC15)
        Me.Controls.Add(Me.CC14)
        Me.Controls.Add(Me.CC13)
        Me.Controls.Add(Me.CC12)
        Me.Controls.Add(Me.CC11)
        Me.Controls.Add(Me.CC10)
        Me.Controls.Add(Me.CC9)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.btnNxt)
        Me.Controls.Add(Me.C14)
        Me.Controls.Add(Me.C12)
        Me.Controls.Add(Me.C16)
        Me.Controls.Add(Me.C15)
        Me.Controls.Add(Me.C13)
        Me.Controls.Add(Me.C11)
        Me.Controls.Add(Me.C10)
        Me.Controls.Add(Me.C9)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.Name = "Yog2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " "
        CType(Me.C14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnNxt As System.Windows.Forms.Button
    Friend WithEvents C14 As System.Windows.Forms.PictureBox
    Friend WithEvents C12 As System.Windows.Forms.PictureBox
    Friend WithEvents C16 As System.Windows.Forms.PictureBox
    Friend WithEvents C15 As System.Windows.Forms.PictureBox
    Friend WithEvents C13 As System.Windows.Forms.PictureBox
    Friend WithEvents C11 As System.Windows.Forms.PictureBox
    Friend WithEvents C9 As System.Windows.Forms.PictureBox
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents CC16 As System.Windows.Forms.CheckBox
    Friend WithEvents CC15 As System.Windows.Forms.CheckBox
    Friend WithEvents CC14 As System.Windows.Forms.CheckBox
    Friend WithEvents CC13 As System.Windows.Forms.CheckBox
    Friend WithEvents CC12 As System.Windows.Forms.CheckBox
    Friend WithEvents CC11 As System.Windows.Forms.CheckBox
    Friend WithEvents CC10 As System.Windows.Forms.CheckBox
    Friend WithEvents CC9 As System.Windows.Forms.CheckBox
    Friend WithEvents BtnClose As System.Windows.Forms.Button
    Friend WithEvents lblHdng As System.Windows.Forms.Label
    Friend WithEvents C10 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BtnPrv As System.Windows.Forms.Button
End Class
