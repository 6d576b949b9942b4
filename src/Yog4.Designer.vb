<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Yog4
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
        Me.CC32 = New System.Windows.Forms.CheckBox
        Me.CC31 = New System.Windows.Forms.CheckBox
        Me.CC30 = New System.Windows.Forms.CheckBox
        Me.CC29 = New System.Windows.Forms.CheckBox
        Me.CC28 = New System.Windows.Forms.CheckBox
        Me.CC27 = New System.Windows.Forms.CheckBox
        Me.CC26 = New System.Windows.Forms.CheckBox
        Me.CC25 = New System.Windows.Forms.CheckBox
        Me.BtnClose = New System.Windows.Forms.Button
        Me.lblHdng = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.BtnPrv = New System.Windows.Forms.Button
        Me.C30 = New System.Windows.Forms.PictureBox
        Me.C28 = New System.Windows.Forms.PictureBox
        Me.C32 = New System.Windows.Forms.PictureBox
        Me.C31 = New System.Windows.Forms.PictureBox
        Me.C29 = New System.Windows.Forms.PictureBox
        Me.C27 = New System.Windows.Forms.PictureBox
        Me.C26 = New System.Windows.Forms.PictureBox
        Me.C25 = New System.Windows.Forms.PictureBox
        CType(Me.C30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C25, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'CC32
        '
        Me.CC32.AutoSize = True
        Me.CC32.Location = New System.Drawing.Point(528, 391)
        Me.CC32.Name = "CC32"
        Me.CC32.Size = New System.Drawing.Size(15, 14)
        Me.CC32.TabIndex = 51
        Me.CC32.UseVisualStyleBackColor = True
        Me.CC32.Visible = False
        '
        'CC31
        '
        Me.CC31.AutoSize = True
        Me.CC31.Location = New System.Drawing.Point(355, 391)
        Me.CC31.Name = "CC31"
        Me.CC31.Size = New System.Drawing.Size(15, 14)
        Me.CC31.TabIndex = 50
        Me.CC31.UseVisualStyleBackColor = True
        Me.CC31.Visible = False
        '
        'CC30
        '
        Me.CC30.AutoSize = True
        Me.CC30.Location = New System.Drawing.Point(187, 391)
        Me.CC30.Name = "CC30"
        Me.CC30.Size = New System.Drawing.Size(15, 14)
        Me.CC30.TabIndex = 49
        Me.CC30.UseVisualStyleBackColor = True
        Me.CC30.Visible = False
        '
        'CC29
        '
        Me.CC29.AutoSize = True
        Me.CC29.Location = New System.Drawing.Point(19, 391)
        Me.CC29.Name = "CC29"
        Me.CC29.Size = New System.Drawing.Size(15, 14)
        Me.CC29.TabIndex = 48
        Me.CC29.UseVisualStyleBackColor = True
        Me.CC29.Visible = False
        '
        'CC28
        '
        Me.CC28.AutoSize = True
        Me.CC28.Location = New System.Drawing.Point(528, 193)
        Me.CC28.Name = "CC28"
        Me.CC28.Size = New System.Drawing.Size(15, 14)
        Me.CC28.TabIndex = 47
        Me.CC28.UseVisualStyleBackColor = True
        Me.CC28.Visible = False
        '
        'CC27
        '
        Me.CC27.AutoSize = True
        Me.CC27.Location = New System.Drawing.Point(355, 193)
        Me.CC27.Name = "CC27"
        Me.CC27.Size = New System.Drawing.Size(15, 14)
        Me.CC27.TabIndex = 46
        Me.CC27.UseVisualStyleBackColor = True
        Me.CC27.Visible = False
        '
        'CC26
        '
        Me.CC26.AutoSize = True
        Me.CC26.Location = New System.Drawing.Point(187, 193)
        Me.CC26.Name = "CC26"
        Me.CC26.Size = New System.Drawing.Size(15, 14)
        Me.CC26.TabIndex = 45
        Me.CC26.UseVisualStyleBackColor = True
        Me.CC26.Visible = False
        '
        'CC25
        '
        Me.CC25.AutoSize = True
        Me.CC25.Location = New System.Drawing.Point(19, 193)
        Me.CC25.Name = "CC25"
        Me.CC25.Size = New System.Drawing.Size(15, 14)
        Me.CC25.TabIndex = 44
        Me.CC25.UseVisualStyleBackColor = True
        Me.CC25.Visible = False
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
        'C30
        '
        Me.C30.Image = My.Resources.Resources.G30
        Me.C30.Location = New System.Drawing.Point(205, 210)
        Me.C30.Name = "C30"
        Me.C30.Size = New System.Drawing.Size(140, 197)
        Me.C30.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C30.TabIndex = 34
        Me.C30.TabStop = False
        '
        'C28
        '
        Me.C28.Image = My.Resources.Resources.G28
        Me.C28.Location = New System.Drawing.Point(547, 8)
        Me.C28.Name = "C28"
        Me.C28.Size = New System.Drawing.Size(140, 199)
        Me.C28.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C28.TabIndex = 33
        Me.C28.TabStop = False
        '
        'C32
        '
        Me.C32.Image = My.Resources.Resources.G32
        Me.C32.Location = New System.Drawing.Point(547, 211)
        Me.C32.Name = "C32"
        Me.C32.Size = New System.Drawing.Size(140, 196)
        Me.C32.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C32.TabIndex = 32
        Me.C32.TabStop = False
        '
        'C31
        '
        Me.C31.Image = My.Resources.Resources.G31
        Me.C31.Location = New System.Drawing.Point(375, 210)
        Me.C31.Name = "C31"
        Me.C31.Size = New System.Drawing.Size(140, 197)
        Me.C31.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C31.TabIndex = 31
        Me.C31.TabStop = False
        '
        'C29
        '
        Me.C29.Image = My.Resources.Resources.G29
        Me.C29.Location = New System.Drawing.Point(36, 210)
        Me.C29.Name = "C29"
        Me.C29.Size = New System.Drawing.Size(140, 197)
        Me.C29.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C29.TabIndex = 30
        Me.C29.TabStop = False
        '
        'C27
        '
        Me.C27.Image = My.Resources.Resources.G27
        Me.C27.Location = New System.Drawing.Point(374, 12)
        Me.C27.Name = "C27"
        Me.C27.Size = New System.Drawing.Size(140, 195)
        Me.C27.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C27.TabIndex = 28
        Me.C27.TabStop = False
        '
        'C26
        '
        Me.C26.Image = My.Resources.Resources.G26
        Me.C26.Location = New System.Drawing.Point(205, 12)
        Me.C26.Name = "C26"
        Me.C26.Size = New System.Drawing.Size(140, 195)
        Me.C26.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C26.TabIndex = 27
        Me.C26.TabStop = False
        '
        'C25
        '
        Me.C25.Image = My.Resources.Resources.G25
        Me.C25.Location = New System.Drawing.Point(36, 12)
        Me.C25.Name = "C25"
        Me.C25.Size = New System.Drawing.Size(140, 195)
        Me.C25.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C25.TabIndex = 26
        Me.C25.TabStop = False
        '
        'Yog4
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Bisque
        Me.ClientSize = New System.Drawing.Size(710, 510)
        Me.Controls.Add(Me.BtnPrv)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblHdng)
        Me.Controls.Add(Me.BtnClose)
        Me.Controls.Add(Me.CC32)
        Me.Controls.Add(Me.CC31)
        Me.Controls.Add(Me.CC30)
        Me.Controls.Add(Me.CC29)
        Me.Controls.Add(Me.CC28)
        Me.Controls.Add(Me.CC27)
        Me.Controls.Add(Me.CC26)
        Me.Controls.Add(Me.CC25)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.btnNxt)
        Me.Controls.Add(Me.C30)
        Me.Controls.Add(Me.C28)
        Me.Controls.Add(Me.C32)
        Me.Controls.Add(Me.C31)
        Me.Controls.Add(Me.C29)
        Me.Controls.Add(Me.C27)
        Me.Controls.Add(Me.C26)
        Me.Controls.Add(Me.C25)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.Name = "Yog4"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " "
        CType(Me.C30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C25, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnNxt As System.Windows.Forms.Button
    Friend WithEvents C30 As System.Windows.Forms.PictureBox
    Friend WithEvents C28 As System.Windows.Forms.PictureBox
    Friend WithEvents C32 As System.Windows.Forms.PictureBox
    Friend WithEvents C31 As System.Windows.Forms.PictureBox
    Friend WithEvents C29 As System.Windows.Forms.PictureBox
    Friend WithEvents C27 As System.Windows.Forms.PictureBox
    Friend WithEvents C25 As System.Windows.Forms.PictureBox
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents CC32 As System.Windows.Forms.CheckBox
    Friend WithEvents CC31 As System.Windows.Forms.CheckBox
    Friend WithEvents CC30 As System.Windows.Forms.CheckBox
    Friend WithEvents CC29 As System.Windows.Forms.CheckBox
    Friend WithEvents CC28 As System.Windows.Forms.CheckBox
    Friend WithEvents CC27 As System.Windows.Forms.CheckBox
    Friend WithEvents CC26 As System.Windows.Forms.CheckBox
    Friend WithEvents CC25 As System.Windows.Forms.CheckBox
    Friend WithEvents BtnClose As System.Windows.Forms.Button
    Friend WithEvents lblHdng As System.Windows.Forms.Label
    Friend WithEvents C26 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BtnPrv As System.Windows.Forms.Button
End Class
