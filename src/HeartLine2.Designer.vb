<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class HeartLine2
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
        Me.CHR16 = New System.Windows.Forms.CheckBox
        Me.CHR15 = New System.Windows.Forms.CheckBox
        Me.CHR14 = New System.Windows.Forms.CheckBox
        Me.CHR13 = New System.Windows.Forms.CheckBox
        Me.CHR12 = New System.Windows.Forms.CheckBox
        Me.CHR11 = New System.Windows.Forms.CheckBox
        Me.CHR10 = New System.Windows.Forms.CheckBox
        Me.CHR9 = New System.Windows.Forms.CheckBox
        Me.BtnClose = New System.Windows.Forms.Button
        Me.lblHdng = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.BtnPrv = New System.Windows.Forms.Button
        Me.HR14 = New System.Windows.Forms.PictureBox
        Me.HR12 = New System.Windows.Forms.PictureBox
        Me.HR16 = New System.Windows.Forms.PictureBox
        Me.HR15 = New System.Windows.Forms.PictureBox
        Me.HR13 = New System.Windows.Forms.PictureBox
        Me.HR11 = New System.Windows.Forms.PictureBox
        Me.HR10 = New System.Windows.Forms.PictureBox
        Me.HR9 = New System.Windows.Forms.PictureBox
        CType(Me.HR14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HR12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HR16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HR15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HR13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HR11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HR10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HR9, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'CHR16
        '
        Me.CHR16.AutoSize = True
        Me.CHR16.Location = New System.Drawing.Point(528, 391)
        Me.CHR16.Name = "CHR16"
        Me.CHR16.Size = New System.Drawing.Size(15, 14)
        Me.CHR16.TabIndex = 51
        Me.CHR16.UseVisualStyleBackColor = True
        Me.CHR16.Visible = False
        '
        'CHR15
        '
        Me.CHR15.AutoSize = True
        Me.CHR15.Location = New System.Drawing.Point(355, 391)
        Me.CHR15.Name = "CHR15"
        Me.CHR15.Size = New System.Drawing.Size(15, 14)
        Me.CHR15.TabIndex = 50
        Me.CHR15.UseVisualStyleBackColor = True
        Me.CHR15.Visible = False
        '
        'CHR14
        '
        Me.CHR14.AutoSize = True
        Me.CHR14.Location = New System.Drawing.Point(187, 391)
        Me.CHR14.Name = "CHR14"
        Me.CHR14.Size = New System.Drawing.Size(15, 14)
        Me.CHR14.TabIndex = 49
        Me.CHR14.UseVisualStyleBackColor = True
        Me.CHR14.Visible = False
        '
        'CHR13
        '
        Me.CHR13.AutoSize = True
        Me.CHR13.Location = New System.Drawing.Point(19, 391)
        Me.CHR13.Name = "CHR13"
        Me.CHR13.Size = New System.Drawing.Size(15, 14)
        Me.CHR13.TabIndex = 48
        Me.CHR13.UseVisualStyleBackColor = True
        Me.CHR13.Visible = False
        '
        'CHR12
        '
        Me.CHR12.AutoSize = True
        Me.CHR12.Location = New System.Drawing.Point(528, 193)
        Me.CHR12.Name = "CHR12"
        Me.CHR12.Size = New System.Drawing.Size(15, 14)
        Me.CHR12.TabIndex = 47
        Me.CHR12.UseVisualStyleBackColor = True
        Me.CHR12.Visible = False
        '
        'CHR11
        '
        Me.CHR11.AutoSize = True
        Me.CHR11.Location = New System.Drawing.Point(355, 193)
        Me.CHR11.Name = "CHR11"
        Me.CHR11.Size = New System.Drawing.Size(15, 14)
        Me.CHR11.TabIndex = 46
        Me.CHR11.UseVisualStyleBackColor = True
        Me.CHR11.Visible = False
        '
        'CHR10
        '
        Me.CHR10.AutoSize = True
        Me.CHR10.Location = New System.Drawing.Point(187, 193)
        Me.CHR10.Name = "CHR10"
        Me.CHR10.Size = New System.Drawing.Size(15, 14)
        Me.CHR10.TabIndex = 45
        Me.CHR10.UseVisualStyleBackColor = True
        Me.CHR10.Visible = False
        '
        'CHR9
        '
        Me.CHR9.AutoSize = True
        Me.CHR9.Location = New System.Drawing.Point(19, 193)
        Me.CHR9.Name = "CHR9"
        Me.CHR9.Size = New System.Drawing.Size(15, 14)
        Me.CHR9.TabIndex = 44
        Me.CHR9.UseVisualStyleBackColor = True
        Me.CHR9.Visible = False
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
        'HR14
        '
        Me.HR14.Image = My.Resources.Resources.HR14
        Me.HR14.Location = New System.Drawing.Point(205, 210)
        Me.HR14.Name = "HR14"
        Me.HR14.Size = New System.Drawing.Size(140, 197)
        Me.HR14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.HR14.TabIndex = 34
        Me.HR14.TabStop = False
        '
        'HR12
        '
        Me.HR12.Image = My.Resources.Resources.HR12
        Me.HR12.Location = New System.Drawing.Point(547, 8)
        Me.HR12.Name = "HR12"
        Me.HR12.Size = New System.Drawing.Size(140, 199)
        Me.HR12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.HR12.TabIndex = 33
        Me.HR12.TabStop = False
        '
        'HR16
        '
        Me.HR16.Image = My.Resources.Resources.HR16
        Me.HR16.Location = New System.Drawing.Point(547, 211)
        Me.HR16.Name = "HR16"
        Me.HR16.Size = New System.Drawing.Size(140, 196)
        Me.HR16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.HR16.TabIndex = 32
        Me.HR16.TabStop = False
        '
        'HR15
        '
        Me.HR15.Image = My.Resources.Resources.HR15
        Me.HR15.Location = New System.Drawing.Point(375, 210)
        Me.HR15.Name = "HR15"
        Me.HR15.Size = New System.Drawing.Size(140, 197)
        Me.HR15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.HR15.TabIndex = 31
        Me.HR15.TabStop = False
        '
        'HR13
        '
        Me.HR13.Image = My.Resources.Resources.HR13
        Me.HR13.Location = New System.Drawing.Point(36, 210)
        Me.HR13.Name = "HR13"
        Me.HR13.Size = New System.Drawing.Size(140, 197)
        Me.HR13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.HR13.TabIndex = 30
        Me.HR13.TabStop = False
        '
        'HR11
        '
        Me.HR11.Image = My.Resources.Resources.HR11
        Me.HR11.Location = New System.Drawing.Point(374, 12)
        Me.HR11.Name = "HR11"
        Me.HR11.Size = New System.Drawing.Size(140, 195)
        Me.HR11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.HR11.TabIndex = 28
        Me.HR11.TabStop = False
        '
        'HR10
        '
        Me.HR10.Image = My.Resources.Resources.HR10
        Me.HR10.Location = New System.Drawing.Point(205, 12)
        Me.HR10.Name = "HR10"
        Me.HR10.Size = New System.Drawing.Size(140, 195)
        Me.HR10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.HR10.TabIndex = 27
        Me.HR10.TabStop = False
        '
        'HR9
        '
        Me.HR9.Image = My.Resources.Resources.HR9
        Me.HR9.Location = New System.Drawing.Point(36, 12)
        Me.HR9.Name = "HR9"
        Me.HR9.Size = New System.Drawing.Size(140, 195)
        Me.HR9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.HR9.TabIndex = 26
        Me.HR9.TabStop = False
        '
        'HeartLine2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Bisque
        Me.ClientSize = New System.Drawing.Size(710, 510)
        Me.Controls.Add(Me.BtnPrv)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblHdng)
        Me.Controls.Add(Me.BtnClose)
        Me.Controls.Add(Me.CHR16)
        Me.Controls.Add(Me.CHR15)
        Me.Controls.Add(Me.CHR14)
        Me.Controls.Add(Me.CHR13)
        Me.Controls.Add(Me.CHR12)
        Me.Controls.Add(Me.CHR11)
        Me.Controls.Add(Me.CHR10)
        Me.Controls.Add(Me.CHR9)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.btnNxt)
        Me.Controls.Add(Me.HR14)
        Me.Controls.Add(Me.HR12)
        Me.Controls.Add(Me.HR16)
        Me.Controls.Add(Me.HR15)
        Me.Controls.Add(Me.HR13)
        Me.Controls.Add(Me.HR11)
        Me.Controls.Add(Me.HR10)
        Me.Controls.Add(Me.HR9)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.Name = "HeartLine2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " "
        CType(Me.HR14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HR12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HR16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HR15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HR13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HR11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HR10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HR9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnNxt As System.Windows.Forms.Button
    Friend WithEvents HR14 As System.Windows.Forms.PictureBox
    Friend WithEvents HR12 As System.Windows.Forms.PictureBox
    Friend WithEvents HR16 As System.Windows.Forms.PictureBox
    Friend WithEvents HR15 As System.Windows.Forms.PictureBox
    Friend WithEvents HR13 As System.Windows.Forms.PictureBox
    Friend WithEvents HR11 As System.Windows.Forms.PictureBox
    Friend WithEvents HR9 As System.Windows.Forms.PictureBox
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents CHR16 As System.Windows.Forms.CheckBox
    Friend WithEvents CHR15 As System.Windows.Forms.CheckBox
    Friend WithEvents CHR14 As System.Windows.Forms.CheckBox
    Friend WithEvents CHR13 As System.Windows.Forms.CheckBox
    Friend WithEvents CHR12 As System.Windows.Forms.CheckBox
    Friend WithEvents CHR11 As System.Windows.Forms.CheckBox
    Friend WithEvents CHR10 As System.Windows.Forms.CheckBox
    Friend WithEvents CHR9 As System.Windows.Forms.CheckBox
    Friend WithEvents BtnClose As System.Windows.Forms.Button
    Friend WithEvents lblHdng As System.Windows.Forms.Label
    Friend WithEvents HR10 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BtnPrv As System.Windows.Forms.Button
End Class
