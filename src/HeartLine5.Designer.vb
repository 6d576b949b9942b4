<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class HeartLine5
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
        Me.CHR40 = New System.Windows.Forms.CheckBox
        Me.CHR39 = New System.Windows.Forms.CheckBox
        Me.CHR38 = New System.Windows.Forms.CheckBox
        Me.CHR37 = New System.Windows.Forms.CheckBox
        Me.CHR36 = New System.Windows.Forms.CheckBox
        Me.CHR35 = New System.Windows.Forms.CheckBox
        Me.CHR34 = New System.Windows.Forms.CheckBox
        Me.CHR33 = New System.Windows.Forms.CheckBox
        Me.BtnClose = New System.Windows.Forms.Button
        Me.lblHdng = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.BtnPrv = New System.Windows.Forms.Button
        Me.HR38 = New System.Windows.Forms.PictureBox
        Me.HR36 = New System.Windows.Forms.PictureBox
        Me.HR40 = New System.Windows.Forms.PictureBox
        Me.HR39 = New System.Windows.Forms.PictureBox
        Me.HR37 = New System.Windows.Forms.PictureBox
        Me.HR35 = New System.Windows.Forms.PictureBox
        Me.HR34 = New System.Windows.Forms.PictureBox
        Me.HR33 = New System.Windows.Forms.PictureBox
        CType(Me.HR38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HR36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HR40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HR39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HR37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HR35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HR34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HR33, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'CHR40
        '
        Me.CHR40.AutoSize = True
        Me.CHR40.Location = New System.Drawing.Point(528, 391)
        Me.CHR40.Name = "CHR40"
        Me.CHR40.Size = New System.Drawing.Size(15, 14)
        Me.CHR40.TabIndex = 51
        Me.CHR40.UseVisualStyleBackColor = True
        Me.CHR40.Visible = False
        '
        'CHR39
        '
        Me.CHR39.AutoSize = True
        Me.CHR39.Location = New System.Drawing.Point(355, 391)
        Me.CHR39.Name = "CHR39"
        Me.CHR39.Size = New System.Drawing.Size(15, 14)
        Me.CHR39.TabIndex = 50
        Me.CHR39.UseVisualStyleBackColor = True
        Me.CHR39.Visible = False
        '
        'CHR38
        '
        Me.CHR38.AutoSize = True
        Me.CHR38.Location = New System.Drawing.Point(187, 391)
        Me.CHR38.Name = "CHR38"
        Me.CHR38.Size = New System.Drawing.Size(15, 14)
        Me.CHR38.TabIndex = 49
        Me.CHR38.UseVisualStyleBackColor = True
        Me.CHR38.Visible = False
        '
        'CHR37
        '
        Me.CHR37.AutoSize = True
        Me.CHR37.Location = New System.Drawing.Point(19, 391)
        Me.CHR37.Name = "CHR37"
        Me.CHR37.Size = New System.Drawing.Size(15, 14)
        Me.CHR37.TabIndex = 48
        Me.CHR37.UseVisualStyleBackColor = True
        Me.CHR37.Visible = False
        '
        'CHR36
        '
        Me.CHR36.AutoSize = True
        Me.CHR36.Location = New System.Drawing.Point(528, 193)
        Me.CHR36.Name = "CHR36"
        Me.CHR36.Size = New System.Drawing.Size(15, 14)
        Me.CHR36.TabIndex = 47
        Me.CHR36.UseVisualStyleBackColor = True
        Me.CHR36.Visible = False
        '
        'CHR35
        '
        Me.CHR35.AutoSize = True
        Me.CHR35.Location = New System.Drawing.Point(355, 193)
        Me.CHR35.Name = "CHR35"
        Me.CHR35.Size = New System.Drawing.Size(15, 14)
        Me.CHR35.TabIndex = 46
        Me.CHR35.UseVisualStyleBackColor = True
        Me.CHR35.Visible = False
        '
        'CHR34
        '
        Me.CHR34.AutoSize = True
        Me.CHR34.Location = New System.Drawing.Point(187, 193)
        Me.CHR34.Name = "CHR34"
        Me.CHR34.Size = New System.Drawing.Size(15, 14)
        Me.CHR34.TabIndex = 45
        Me.CHR34.UseVisualStyleBackColor = True
        Me.CHR34.Visible = False
        '
        'CHR33
        '
        Me.CHR33.AutoSize = True
        Me.CHR33.Location = New System.Drawing.Point(19, 193)
        Me.CHR33.Name = "CHR33"
        Me.CHR33.Size = New System.Drawing.Size(15, 14)
        Me.CHR33.TabIndex = 44
        Me.CHR33.UseVisualStyleBackColor = True
        Me.CHR33.Visible = False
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
        Me.Label1.Size = New System.Drawing.Size(74, 15)
        Me.Label1.TabIndex = 61
        Me.Label1.Text = "Heart Lines"
        '
        'BtnPrv
        '
        Me.BtnPrv.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.BtnPrv.Location = New System.Drawing.Point(6, 477)
        Me.BtnPrv.Name = "BtnPrv"
        Me.BtnPrv.Size = New System.Drawing.Size(69, 23)
        Me.BtnPrv.TabIndex = 67
        Me.BtnPrv.Text = "< Previous"
        Me.BtnPrv.UseVisualStyleBackColor = False
        '
        'HR38
        '
        Me.HR38.Image = My.Resources.Resources.HR39
        Me.HR38.Location = New System.Drawing.Point(205, 210)
        Me.HR38.Name = "HR38"
        Me.HR38.Size = New System.Drawing.Size(140, 197)
        Me.HR38.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.HR38.TabIndex = 34
        Me.HR38.TabStop = False
        '
        'HR36
        '
        Me.HR36.Image = My.Resources.Resources.HR37
        Me.HR36.Location = New System.Drawing.Point(547, 8)
        Me.HR36.Name = "HR36"
        Me.HR36.Size = New System.Drawing.Size(140, 199)
        Me.HR36.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.HR36.TabIndex = 33
        Me.HR36.TabStop = False
        '
        'HR40
        '
        Me.HR40.Image = My.Resources.Resources.HR41
        Me.HR40.Location = New System.Drawing.Point(547, 211)
        Me.HR40.Name = "HR40"
        Me.HR40.Size = New System.Drawing.Size(140, 196)
        Me.HR40.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.HR40.TabIndex = 32
        Me.HR40.TabStop = False
        '
        'HR39
        '
        Me.HR39.Image = My.Resources.Resources.HR40
        Me.HR39.Location = New System.Drawing.Point(375, 210)
        Me.HR39.Name = "HR39"
        Me.HR39.Size = New System.Drawing.Size(140, 197)
        Me.HR39.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.HR39.TabIndex = 31
        Me.HR39.TabStop = False
        '
        'HR37
        '
        Me.HR37.Image = My.Resources.Resources.HR38
        Me.HR37.Location = New System.Drawing.Point(36, 210)
        Me.HR37.Name = "HR37"
        Me.HR37.Size = New System.Drawing.Size(140, 197)
        Me.HR37.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.HR37.TabIndex = 30
        Me.HR37.TabStop = False
        '
        'HR35
        '
        Me.HR35.Image = My.Resources.Resources.HR36
        Me.HR35.Location = New System.Drawing.Point(374, 12)
        Me.HR35.Name = "HR35"
        Me.HR35.Size = New System.Drawing.Size(140, 195)
        Me.HR35.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.HR35.TabIndex = 28
        Me.HR35.TabStop = False
        '
        'HR34
        '
        Me.HR34.Image = My.Resources.Resources.HR35
        Me.HR34.Location = New System.Drawing.Point(205, 12)
        Me.HR34.Name = "HR34"
        Me.HR34.Size = New System.Drawing.Size(140, 195)
        Me.HR34.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.HR34.TabIndex = 27
        Me.HR34.TabStop = False
        '
        'HR33
        '
        Me.HR33.Image = My.Resources.Resources.HR33
        Me.HR33.Location = New System.Drawing.Point(36, 12)
        Me.HR33.Name = "HR33"
        Me.HR33.Size = New System.Drawing.Size(140, 195)
        Me.HR33.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.HR33.TabIndex = 26
        Me.HR33.TabStop = False
        '
        'HeartLine5
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Bisque
        Me.ClientSize = New System.Drawing.Size(710, 510)
        Me.Controls.Add(Me.BtnPrv)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblHdng)
        Me.Controls.Add(Me.BtnClose)
        Me.Controls.Add(Me.CHR40)
        Me.Controls.Add(Me.CHR39)
        Me.Controls.Add(Me.CHR38)
        Me.Controls.Add(Me.CHR37)
        Me.Controls.Add(Me.CHR36)
        Me.Controls.Add(Me.CHR35)
        Me.Controls.Add(Me.CHR34)
        Me.Controls.Add(Me.CHR33)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.btnNxt)
        Me.Controls.Add(Me.HR38)
        Me.Controls.Add(Me.HR36)
        Me.Controls.Add(Me.HR40)
        Me.Controls.Add(Me.HR39)
        Me.Controls.Add(Me.HR37)
        Me.Controls.Add(Me.HR35)
        Me.Controls.Add(Me.HR34)
        Me.Controls.Add(Me.HR33)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.Name = "HeartLine5"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " "
        CType(Me.HR38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HR36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HR40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HR39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HR37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HR35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HR34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HR33, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnNxt As System.Windows.Forms.Button
    Friend WithEvents HR38 As System.Windows.Forms.PictureBox
    Friend WithEvents HR36 As System.Windows.Forms.PictureBox
    Friend WithEvents HR40 As System.Windows.Forms.PictureBox
    Friend WithEvents HR39 As System.Windows.Forms.PictureBox
    Friend WithEvents HR37 As System.Windows.Forms.PictureBox
    Friend WithEvents HR35 As System.Windows.Forms.PictureBox
    Friend WithEvents HR33 As System.Windows.Forms.PictureBox
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents CHR40 As System.Windows.Forms.CheckBox
    Friend WithEvents CHR39 As System.Windows.Forms.CheckBox
    Friend WithEvents CHR38 As System.Windows.Forms.CheckBox
    Friend WithEvents CHR37 As System.Windows.Forms.CheckBox
    Friend WithEvents CHR36 As System.Windows.Forms.CheckBox
    Friend WithEvents CHR35 As System.Windows.Forms.CheckBox
    Friend WithEvents CHR34 As System.Windows.Forms.CheckBox
    Friend WithEvents CHR33 As System.Windows.Forms.CheckBox
    Friend WithEvents BtnClose As System.Windows.Forms.Button
    Friend WithEvents lblHdng As System.Windows.Forms.Label
    Friend WithEvents HR34 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BtnPrv As System.Windows.Forms.Button
End Class
