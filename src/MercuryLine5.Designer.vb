<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MercuryLine5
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
        Me.CM40 = New System.Windows.Forms.CheckBox
        Me.CM39 = New System.Windows.Forms.CheckBox
        Me.CM38 = New System.Windows.Forms.CheckBox
        Me.CM37 = New System.Windows.Forms.CheckBox
        Me.CM36 = New System.Windows.Forms.CheckBox
        Me.CM35 = New System.Windows.Forms.CheckBox
        Me.CM34 = New System.Windows.Forms.CheckBox
        Me.CM33 = New System.Windows.Forms.CheckBox
        Me.BtnClose = New System.Windows.Forms.Button
        Me.lblHdng = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.BtnPrv = New System.Windows.Forms.Button
        Me.M38 = New System.Windows.Forms.PictureBox
        Me.M36 = New System.Windows.Forms.PictureBox
        Me.M40 = New System.Windows.Forms.PictureBox
        Me.M39 = New System.Windows.Forms.PictureBox
        Me.M37 = New System.Windows.Forms.PictureBox
        Me.M35 = New System.Windows.Forms.PictureBox
        Me.M34 = New System.Windows.Forms.PictureBox
        Me.M33 = New System.Windows.Forms.PictureBox
        CType(Me.M38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.M36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.M40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.M39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.M37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.M35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.M34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.M33, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'CM40
        '
        Me.CM40.AutoSize = True
        Me.CM40.Location = New System.Drawing.Point(528, 391)
        Me.CM40.Name = "CM40"
        Me.CM40.Size = New System.Drawing.Size(15, 14)
        Me.CM40.TabIndex = 51
        Me.CM40.UseVisualStyleBackColor = True
        Me.CM40.Visible = False
        '
        'CM39
        '
        Me.CM39.AutoSize = True
        Me.CM39.Location = New System.Drawing.Point(355, 391)
        Me.CM39.Name = "CM39"
        Me.CM39.Size = New System.Drawing.Size(15, 14)
        Me.CM39.TabIndex = 50
        Me.CM39.UseVisualStyleBackColor = True
        Me.CM39.Visible = False
        '
        'CM38
        '
        Me.CM38.AutoSize = True
        Me.CM38.Location = New System.Drawing.Point(187, 391)
        Me.CM38.Name = "CM38"
        Me.CM38.Size = New System.Drawing.Size(15, 14)
        Me.CM38.TabIndex = 49
        Me.CM38.UseVisualStyleBackColor = True
        Me.CM38.Visible = False
        '
        'CM37
        '
        Me.CM37.AutoSize = True
        Me.CM37.Location = New System.Drawing.Point(19, 391)
        Me.CM37.Name = "CM37"
        Me.CM37.Size = New System.Drawing.Size(15, 14)
        Me.CM37.TabIndex = 48
        Me.CM37.UseVisualStyleBackColor = True
        Me.CM37.Visible = False
        '
        'CM36
        '
        Me.CM36.AutoSize = True
        Me.CM36.Location = New System.Drawing.Point(528, 193)
        Me.CM36.Name = "CM36"
        Me.CM36.Size = New System.Drawing.Size(15, 14)
        Me.CM36.TabIndex = 47
        Me.CM36.UseVisualStyleBackColor = True
        Me.CM36.Visible = False
        '
        'CM35
        '
        Me.CM35.AutoSize = True
        Me.CM35.Location = New System.Drawing.Point(355, 193)
        Me.CM35.Name = "CM35"
        Me.CM35.Size = New System.Drawing.Size(15, 14)
        Me.CM35.TabIndex = 46
        Me.CM35.UseVisualStyleBackColor = True
        Me.CM35.Visible = False
        '
        'CM34
        '
        Me.CM34.AutoSize = True
        Me.CM34.Location = New System.Drawing.Point(187, 193)
        Me.CM34.Name = "CM34"
        Me.CM34.Size = New System.Drawing.Size(15, 14)
        Me.CM34.TabIndex = 45
        Me.CM34.UseVisualStyleBackColor = True
        Me.CM34.Visible = False
        '
        'CM33
        '
        Me.CM33.AutoSize = True
        Me.CM33.Location = New System.Drawing.Point(19, 193)
        Me.CM33.Name = "CM33"
        Me.CM33.Size = New System.Drawing.Size(15, 14)
        Me.CM33.TabIndex = 44
        Me.CM33.UseVisualStyleBackColor = True
        Me.CM33.Visible = False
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
        'M38
        '
        Me.M38.Image = My.Resources.Resources.MR38
        Me.M38.Location = New System.Drawing.Point(205, 210)
        Me.M38.Name = "M38"
        Me.M38.Size = New System.Drawing.Size(140, 197)
        Me.M38.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.M38.TabIndex = 34
        Me.M38.TabStop = False
        '
        'M36
        '
        Me.M36.Image = My.Resources.Resources.MR36
        Me.M36.Location = New System.Drawing.Point(547, 8)
        Me.M36.Name = "M36"
        Me.M36.Size = New System.Drawing.Size(140, 199)
        Me.M36.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.M36.TabIndex = 33
        Me.M36.TabStop = False
        '
        'M40
        '
        Me.M40.Image = My.Resources.Resources.MR40
        Me.M40.Location = New System.Drawing.Point(547, 211)
        Me.M40.Name = "M40"
        Me.M40.Size = New System.Drawing.Size(140, 196)
        Me.M40.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.M40.TabIndex = 32
        Me.M40.TabStop = False
        '
        'M39
        '
        Me.M39.Image = My.Resources.Resources.MR39
        Me.M39.Location = New System.Drawing.Point(375, 210)
        Me.M39.Name = "M39"
        Me.M39.Size = New System.Drawing.Size(140, 197)
        Me.M39.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.M39.TabIndex = 31
        Me.M39.TabStop = False
        '
        'M37
        '
        Me.M37.Image = My.Resources.Resources.MR37
        Me.M37.Location = New System.Drawing.Point(36, 210)
        Me.M37.Name = "M37"
        Me.M37.Size = New System.Drawing.Size(140, 197)
        Me.M37.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.M37.TabIndex = 30
        Me.M37.TabStop = False
        '
        'M35
        '
        Me.M35.Image = My.Resources.Resources.MR35
        Me.M35.Location = New System.Drawing.Point(374, 12)
        Me.M35.Name = "M35"
        Me.M35.Size = New System.Drawing.Size(140, 195)
        Me.M35.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.M35.TabIndex = 28
        Me.M35.TabStop = False
        '
        'M34
        '
        Me.M34.Image = My.Resources.Resources.MR34
        Me.M34.Location = New System.Drawing.Point(205, 12)
        Me.M34.Name = "M34"
        Me.M34.Size = New System.Drawing.Size(140, 195)
        Me.M34.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.M34.TabIndex = 27
        Me.M34.TabStop = False
        '
        'M33
        '
        Me.M33.Image = My.Resources.Resources.MR33
        Me.M33.Location = New System.Drawing.Point(36, 12)
        Me.M33.Name = "M33"
        Me.M33.Size = New System.Drawing.Size(140, 195)
        Me.M33.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.M33.TabIndex = 26
        Me.M33.TabStop = False
        '
        'MercuryLine5
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Bisque
        Me.ClientSize = New System.Drawing.Size(710, 510)
        Me.Controls.Add(Me.BtnPrv)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblHdng)
        Me.Controls.Add(Me.BtnClose)
        Me.Controls.Add(Me.CM40)
        Me.Controls.Add(Me.CM39)
        Me.Controls.Add(Me.CM38)
        Me.Controls.Add(Me.CM37)
        Me.Controls.Add(Me.CM36)
        Me.Controls.Add(Me.CM35)
        Me.Controls.Add(Me.CM34)
        Me.Controls.Add(Me.CM33)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.btnNxt)
        Me.Controls.Add(Me.M38)
        Me.Controls.Add(Me.M36)
        Me.Controls.Add(Me.M40)
        Me.Controls.Add(Me.M39)
        Me.Controls.Add(Me.M37)
        Me.Controls.Add(Me.M35)
        Me.Controls.Add(Me.M34)
        Me.Controls.Add(Me.M33)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.Name = "MercuryLine5"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " "
        CType(Me.M38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.M36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.M40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.M39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.M37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.M35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.M34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.M33, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnNxt As System.Windows.Forms.Button
    Friend WithEvents M38 As System.Windows.Forms.PictureBox
    Friend WithEvents M36 As System.Windows.Forms.PictureBox
    Friend WithEvents M40 As System.Windows.Forms.PictureBox
    Friend WithEvents M39 As System.Windows.Forms.PictureBox
    Friend WithEvents M37 As System.Windows.Forms.PictureBox
    Friend WithEvents M35 As System.Windows.Forms.PictureBox
    Friend WithEvents M33 As System.Windows.Forms.PictureBox
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents CM40 As System.Windows.Forms.CheckBox
    Friend WithEvents CM39 As System.Windows.Forms.CheckBox
    Friend WithEvents CM38 As System.Windows.Forms.CheckBox
    Friend WithEvents CM37 As System.Windows.Forms.CheckBox
    Friend WithEvents CM36 As System.Windows.Forms.CheckBox
    Friend WithEvents CM35 As System.Windows.Forms.CheckBox
    Friend WithEvents CM34 As System.Windows.Forms.CheckBox
    Friend WithEvents CM33 As System.Windows.Forms.CheckBox
    Friend WithEvents BtnClose As System.Windows.Forms.Button
    Friend WithEvents lblHdng As System.Windows.Forms.Label
    Friend WithEvents M34 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BtnPrv As System.Windows.Forms.Button
End Class
