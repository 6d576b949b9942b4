<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MercuryLine4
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
        Me.CM32 = New System.Windows.Forms.CheckBox()
        Me.CM31 = New System.Windows.Forms.CheckBox()
        Me.CM30 = New System.Windows.Forms.CheckBox()
        Me.CM29 = New System.Windows.Forms.CheckBox()
        Me.CM28 = New System.Windows.Forms.CheckBox()
        Me.CM27 = New System.Windows.Forms.CheckBox()
        Me.CM26 = New System.Windows.Forms.CheckBox()
        Me.CM25 = New System.Windows.Forms.CheckBox()
        Me.BtnClose = New System.Windows.Forms.Button()
        Me.lblHdng = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.BtnPrv = New System.Windows.Forms.Button()
        Me.M30 = New System.Windows.Forms.PictureBox()
        Me.M28 = New System.Windows.Forms.PictureBox()
        Me.M32 = New System.Windows.Forms.PictureBox()
        Me.M31 = New System.Windows.Forms.PictureBox()
        Me.M29 = New System.Windows.Forms.PictureBox()
        Me.M27 = New System.Windows.Forms.PictureBox()
        Me.M26 = New System.Windows.Forms.PictureBox()
        Me.M25 = New System.Windows.Forms.PictureBox()
        CType(Me.M30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.M28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.M32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.M31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.M29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.M27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.M26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.M25, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'CM32
        '
        Me.CM32.AutoSize = True
        Me.CM32.Location = New System.Drawing.Point(528, 391)
        Me.CM32.Name = "CM32"
        Me.CM32.Size = New System.Drawing.Size(15, 14)
        Me.CM32.TabIndex = 51
        Me.CM32.UseVisualStyleBackColor = True
        Me.CM32.Visible = False
        '
        'CM31
        '
        Me.CM31.AutoSize = True
        Me.CM31.Location = New System.Drawing.Point(355, 391)
        Me.CM31.Name = "CM31"
        Me.CM31.Size = New System.Drawing.Size(15, 14)
        Me.CM31.TabIndex = 50
        Me.CM31.UseVisualStyleBackColor = True
        Me.CM31.Visible = False
        '
        'CM30
        '
        Me.CM30.AutoSize = True
        Me.CM30.Location = New System.Drawing.Point(187, 391)
        Me.CM30.Name = "CM30"
        Me.CM30.Size = New System.Drawing.Size(15, 14)
        Me.CM30.TabIndex = 49
        Me.CM30.UseVisualStyleBackColor = True
        Me.CM30.Visible = False
        '
        'CM29
        '
        Me.CM29.AutoSize = True
        Me.CM29.Location = New System.Drawing.Point(19, 391)
        Me.CM29.Name = "CM29"
        Me.CM29.Size = New System.Drawing.Size(15, 14)
        Me.CM29.TabIndex = 48
        Me.CM29.UseVisualStyleBackColor = True
        Me.CM29.Visible = False
        '
        'CM28
        '
        Me.CM28.AutoSize = True
        Me.CM28.Location = New System.Drawing.Point(528, 193)
        Me.CM28.Name = "CM28"
        Me.CM28.Size = New System.Drawing.Size(15, 14)
        Me.CM28.TabIndex = 47
        Me.CM28.UseVisualStyleBackColor = True
        Me.CM28.Visible = False
        '
        'CM27
        '
        Me.CM27.AutoSize = True
        Me.CM27.Location = New System.Drawing.Point(355, 193)
        Me.CM27.Name = "CM27"
        Me.CM27.Size = New System.Drawing.Size(15, 14)
        Me.CM27.TabIndex = 46
        Me.CM27.UseVisualStyleBackColor = True
        Me.CM27.Visible = False
        '
        'CM26
        '
        Me.CM26.AutoSize = True
        Me.CM26.Location = New System.Drawing.Point(187, 193)
        Me.CM26.Name = "CM26"
        Me.CM26.Size = New System.Drawing.Size(15, 14)
        Me.CM26.TabIndex = 45
        Me.CM26.UseVisualStyleBackColor = True
        Me.CM26.Visible = False
        '
        'CM25
        '
        Me.CM25.AutoSize = True
        Me.CM25.Location = New System.Drawing.Point(19, 193)
        Me.CM25.Name = "CM25"
        Me.CM25.Size = New System.Drawing.Size(15, 14)
        Me.CM25.TabIndex = 44
        Me.CM25.UseVisualStyleBackColor = True
        Me.CM25.Visible = False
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
        'M30
        '
        Me.M30.Image = My.Resources.Resources.MR30
        Me.M30.Location = New System.Drawing.Point(205, 210)
        Me.M30.Name = "M30"
        Me.M30.Size = New System.Drawing.Size(140, 197)
        Me.M30.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.M30.TabIndex = 34
        Me.M30.TabStop = False
        '
        'M28
        '
        Me.M28.Image = My.Resources.Resources.MR28
        Me.M28.Location = New System.Drawing.Point(547, 8)
        Me.M28.Name = "M28"
        Me.M28.Size = New System.Drawing.Size(140, 199)
        Me.M28.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.M28.TabIndex = 33
        Me.M28.TabStop = False
        '
        'M32
        '
        Me.M32.Image = My.Resources.Resources.MR32
        Me.M32.Location = New System.Drawing.Point(547, 211)
        Me.M32.Name = "M32"
        Me.M32.Size = New System.Drawing.Size(140, 196)
        Me.M32.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.M32.TabIndex = 32
        Me.M32.TabStop = False
        '
        'M31
        '
        Me.M31.Image = My.Resources.Resources.MR31
        Me.M31.Location = New System.Drawing.Point(375, 210)
        Me.M31.Name = "M31"
        Me.M31.Size = New System.Drawing.Size(140, 197)
        Me.M31.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.M31.TabIndex = 31
        Me.M31.TabStop = False
        '
        'M29
        '
        Me.M29.Image = My.Resources.Resources.MR29
        Me.M29.Location = New System.Drawing.Point(36, 210)
        Me.M29.Name = "M29"
        Me.M29.Size = New System.Drawing.Size(140, 197)
        Me.M29.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.M29.TabIndex = 30
        Me.M29.TabStop = False
        '
        'M27
        '
        Me.M27.Image = My.Resources.Resources.MR27
        Me.M27.Location = New System.Drawing.Point(374, 12)
        Me.M27.Name = "M27"
        Me.M27.Size = New System.Drawing.Size(140, 195)
        Me.M27.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.M27.TabIndex = 28
        Me.M27.TabStop = False
        '
        'M26
        '
        Me.M26.Image = My.Resources.Resources.MR26
        Me.M26.Location = New System.Drawing.Point(205, 12)
        Me.M26.Name = "M26"
        Me.M26.Size = New System.Drawing.Size(140, 195)
        Me.M26.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.M26.TabIndex = 27
        Me.M26.TabStop = False
        '
        'M25
        '
        Me.M25.Image = My.Resources.Resources.MR25
        Me.M25.Location = New System.Drawing.Point(36, 12)
        Me.M25.Name = "M25"
        Me.M25.Size = New System.Drawing.Size(140, 195)
        Me.M25.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.M25.TabIndex = 26
        Me.M25.TabStop = False
        '
        'MercuryLine4
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Bisque
        Me.ClientSize = New System.Drawing.Size(710, 510)
        Me.Controls.Add(Me.BtnPrv)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblHdng)
        Me.Controls.Add(Me.BtnClose)
        Me.Controls.Add(Me.CM32)
        Me.Controls.Add(Me.CM31)
        Me.Controls.Add(Me.CM30)
        Me.Controls.Add(Me.CM29)
        Me.Controls.Add(Me.CM28)
        Me.Controls.Add(Me.CM27)
        Me.Controls.Add(Me.CM26)
        Me.Controls.Add(Me.CM25)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.btnNxt)
        Me.Controls.Add(Me.M30)
        Me.Controls.Add(Me.M28)
        Me.Controls.Add(Me.M32)
        Me.Controls.Add(Me.M31)
        Me.Controls.Add(Me.M29)
        Me.Controls.Add(Me.M27)
        Me.Controls.Add(Me.M26)
        Me.Controls.Add(Me.M25)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.Name = "MercuryLine4"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " "
        CType(Me.M30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.M28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.M32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.M31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.M29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.M27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.M26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.M25, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnNxt As System.Windows.Forms.Button
    Friend WithEvents M30 As System.Windows.Forms.PictureBox
    Friend WithEvents M28 As System.Windows.Forms.PictureBox
    Friend WithEvents M32 As System.Windows.Forms.PictureBox
    Friend WithEvents M31 As System.Windows.Forms.PictureBox
    Friend WithEvents M29 As System.Windows.Forms.PictureBox
    Friend WithEvents M27 As System.Windows.Forms.PictureBox
    Friend WithEvents M25 As System.Windows.Forms.PictureBox
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents CM32 As System.Windows.Forms.CheckBox
    Friend WithEvents CM31 As System.Windows.Forms.CheckBox
    Friend WithEvents CM30 As System.Windows.Forms.CheckBox
    Friend WithEvents CM29 As System.Windows.Forms.CheckBox
    Friend WithEvents CM28 As System.Windows.Forms.CheckBox
    Friend WithEvents CM27 As System.Windows.Forms.CheckBox
    Friend WithEvents CM26 As System.Windows.Forms.CheckBox
    Friend WithEvents CM25 As System.Windows.Forms.CheckBox
    Friend WithEvents BtnClose As System.Windows.Forms.Button
    Friend WithEvents lblHdng As System.Windows.Forms.Label
    Friend WithEvents M26 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BtnPrv As System.Windows.Forms.Button
End Class
