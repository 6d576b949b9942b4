<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MercuryLine2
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
        Me.CM16 = New System.Windows.Forms.CheckBox
        Me.CM15 = New System.Windows.Forms.CheckBox
        Me.CM14 = New System.Windows.Forms.CheckBox
        Me.CM13 = New System.Windows.Forms.CheckBox
        Me.CM12 = New System.Windows.Forms.CheckBox
        Me.CM11 = New System.Windows.Forms.CheckBox
        Me.CM10 = New System.Windows.Forms.CheckBox
        Me.CM9 = New System.Windows.Forms.CheckBox
        Me.BtnClose = New System.Windows.Forms.Button
        Me.lblHdng = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.BtnPrv = New System.Windows.Forms.Button
        Me.M14 = New System.Windows.Forms.PictureBox
        Me.M12 = New System.Windows.Forms.PictureBox
        Me.M16 = New System.Windows.Forms.PictureBox
        Me.M15 = New System.Windows.Forms.PictureBox
        Me.M13 = New System.Windows.Forms.PictureBox
        Me.M11 = New System.Windows.Forms.PictureBox
        Me.M10 = New System.Windows.Forms.PictureBox
        Me.M9 = New System.Windows.Forms.PictureBox
        CType(Me.M14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.M12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.M16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.M15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.M13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.M11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.M10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.M9, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'CM16
        '
        Me.CM16.AutoSize = True
        Me.CM16.Location = New System.Drawing.Point(528, 391)
        Me.CM16.Name = "CM16"
        Me.CM16.Size = New System.Drawing.Size(15, 14)
        Me.CM16.TabIndex = 51
        Me.CM16.UseVisualStyleBackColor = True
        Me.CM16.Visible = False
        '
        'CM15
        '
        Me.CM15.AutoSize = True
        Me.CM15.Location = New System.Drawing.Point(355, 391)
        Me.CM15.Name = "CM15"
        Me.CM15.Size = New System.Drawing.Size(15, 14)
        Me.CM15.TabIndex = 50
        Me.CM15.UseVisualStyleBackColor = True
        Me.CM15.Visible = False
        '
        'CM14
        '
        Me.CM14.AutoSize = True
        Me.CM14.Location = New System.Drawing.Point(187, 391)
        Me.CM14.Name = "CM14"
        Me.CM14.Size = New System.Drawing.Size(15, 14)
        Me.CM14.TabIndex = 49
        Me.CM14.UseVisualStyleBackColor = True
        Me.CM14.Visible = False
        '
        'CM13
        '
        Me.CM13.AutoSize = True
        Me.CM13.Location = New System.Drawing.Point(19, 391)
        Me.CM13.Name = "CM13"
        Me.CM13.Size = New System.Drawing.Size(15, 14)
        Me.CM13.TabIndex = 48
        Me.CM13.UseVisualStyleBackColor = True
        Me.CM13.Visible = False
        '
        'CM12
        '
        Me.CM12.AutoSize = True
        Me.CM12.Location = New System.Drawing.Point(528, 193)
        Me.CM12.Name = "CM12"
        Me.CM12.Size = New System.Drawing.Size(15, 14)
        Me.CM12.TabIndex = 47
        Me.CM12.UseVisualStyleBackColor = True
        Me.CM12.Visible = False
        '
        'CM11
        '
        Me.CM11.AutoSize = True
        Me.CM11.Location = New System.Drawing.Point(355, 193)
        Me.CM11.Name = "CM11"
        Me.CM11.Size = New System.Drawing.Size(15, 14)
        Me.CM11.TabIndex = 46
        Me.CM11.UseVisualStyleBackColor = True
        Me.CM11.Visible = False
        '
        'CM10
        '
        Me.CM10.AutoSize = True
        Me.CM10.Location = New System.Drawing.Point(187, 193)
        Me.CM10.Name = "CM10"
        Me.CM10.Size = New System.Drawing.Size(15, 14)
        Me.CM10.TabIndex = 45
        Me.CM10.UseVisualStyleBackColor = True
        Me.CM10.Visible = False
        '
        'CM9
        '
        Me.CM9.AutoSize = True
        Me.CM9.Location = New System.Drawing.Point(19, 193)
        Me.CM9.Name = "CM9"
        Me.CM9.Size = New System.Drawing.Size(15, 14)
        Me.CM9.TabIndex = 44
        Me.CM9.UseVisualStyleBackColor = True
        Me.CM9.Visible = False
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
        Me.Label1.Size = New System.Drawing.Size(88, 15)
        Me.Label1.TabIndex = 61
        Me.Label1.Text = "Mercury Lines"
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
        'M14
        '
        Me.M14.Image = My.Resources.Resources.MR14
        Me.M14.Location = New System.Drawing.Point(205, 210)
        Me.M14.Name = "M14"
        Me.M14.Size = New System.Drawing.Size(140, 197)
        Me.M14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.M14.TabIndex = 34
        Me.M14.TabStop = False
        '
        'M12
        '
        Me.M12.Image = My.Resources.Resources.MR12
        Me.M12.Location = New System.Drawing.Point(547, 8)
        Me.M12.Name = "M12"
        Me.M12.Size = New System.Drawing.Size(140, 199)
        Me.M12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.M12.TabIndex = 33
        Me.M12.TabStop = False
        '
        'M16
        '
        Me.M16.Image = My.Resources.Resources.MR16
        Me.M16.Location = New System.Drawing.Point(547, 211)
        Me.M16.Name = "M16"
        Me.M16.Size = New System.Drawing.Size(140, 196)
        Me.M16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.M16.TabIndex = 32
        Me.M16.TabStop = False
        '
        'M15
        '
        Me.M15.Image = My.Resources.Resources.MR15
        Me.M15.Location = New System.Drawing.Point(375, 210)
        Me.M15.Name = "M15"
        Me.M15.Size = New System.Drawing.Size(140, 197)
        Me.M15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.M15.TabIndex = 31
        Me.M15.TabStop = False
        '
        'M13
        '
        Me.M13.Image = My.Resources.Resources.MR13
        Me.M13.Location = New System.Drawing.Point(36, 210)
        Me.M13.Name = "M13"
        Me.M13.Size = New System.Drawing.Size(140, 197)
        Me.M13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.M13.TabIndex = 30
        Me.M13.TabStop = False
        '
        'M11
        '
        Me.M11.Image = My.Resources.Resources.MR11
        Me.M11.Location = New System.Drawing.Point(374, 12)
        Me.M11.Name = "M11"
        Me.M11.Size = New System.Drawing.Size(140, 195)
        Me.M11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.M11.TabIndex = 28
        Me.M11.TabStop = False
        '
        'M10
        '
        Me.M10.Image = My.Resources.Resources.MR10
        Me.M10.Location = New System.Drawing.Point(205, 12)
        Me.M10.Name = "M10"
        Me.M10.Size = New System.Drawing.Size(140, 195)
        Me.M10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.M10.TabIndex = 27
        Me.M10.TabStop = False
        '
        'M9
        '
        Me.M9.Image = My.Resources.Resources.MR9
        Me.M9.Location = New System.Drawing.Point(36, 12)
        Me.M9.Name = "M9"
        Me.M9.Size = New System.Drawing.Size(140, 195)
        Me.M9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.M9.TabIndex = 26
        Me.M9.TabStop = False
        '
        'MercuryLine2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Bisque
        Me.ClientSize = New System.Drawing.Size(710, 510)
        Me.Controls.Add(Me.BtnPrv)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblHdng)
        Me.Controls.Add(Me.BtnClose)
        Me.Controls.Add(Me.CM16)
        Me.Controls.Add(Me.CM15)
        Me.Controls.Add(Me.CM14)
        Me.Controls.Add(Me.CM13)
        Me.Controls.Add(Me.CM12)
        Me.Controls.Add(Me.CM11)
        Me.Controls.Add(Me.CM10)
        Me.Controls.Add(Me.CM9)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.btnNxt)
        Me.Controls.Add(Me.M14)
        Me.Controls.Add(Me.M12)
        Me.Controls.Add(Me.M16)
        Me.Controls.Add(Me.M15)
        Me.Controls.Add(Me.M13)
        Me.Controls.Add(Me.M11)
        Me.Controls.Add(Me.M10)
        Me.Controls.Add(Me.M9)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.Name = "MercuryLine2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " "
        CType(Me.M14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.M12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.M16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.M15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.M13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.M11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.M10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.M9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnNxt As System.Windows.Forms.Button
    Friend WithEvents M14 As System.Windows.Forms.PictureBox
    Friend WithEvents M12 As System.Windows.Forms.PictureBox
    Friend WithEvents M16 As System.Windows.Forms.PictureBox
    Friend WithEvents M15 As System.Windows.Forms.PictureBox
    Friend WithEvents M13 As System.Windows.Forms.PictureBox
    Friend WithEvents M11 As System.Windows.Forms.PictureBox
    Friend WithEvents M9 As System.Windows.Forms.PictureBox
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents CM16 As System.Windows.Forms.CheckBox
    Friend WithEvents CM15 As System.Windows.Forms.CheckBox
    Friend WithEvents CM14 As System.Windows.Forms.CheckBox
    Friend WithEvents CM13 As System.Windows.Forms.CheckBox
    Friend WithEvents CM12 As System.Windows.Forms.CheckBox
    Friend WithEvents CM11 As System.Windows.Forms.CheckBox
    Friend WithEvents CM10 As System.Windows.Forms.CheckBox
    Friend WithEvents CM9 As System.Windows.Forms.CheckBox
    Friend WithEvents BtnClose As System.Windows.Forms.Button
    Friend WithEvents lblHdng As System.Windows.Forms.Label
    Friend WithEvents M10 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BtnPrv As System.Windows.Forms.Button
End Class
