<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FateLine4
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
        Me.CF32 = New System.Windows.Forms.CheckBox
        Me.CF31 = New System.Windows.Forms.CheckBox
        Me.CF30 = New System.Windows.Forms.CheckBox
        Me.CF29 = New System.Windows.Forms.CheckBox
        Me.CF28 = New System.Windows.Forms.CheckBox
        Me.CF27 = New System.Windows.Forms.CheckBox
        Me.CF26 = New System.Windows.Forms.CheckBox
        Me.CF25 = New System.Windows.Forms.CheckBox
        Me.BtnClose = New System.Windows.Forms.Button
        Me.lblHdng = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.BtnPrv = New System.Windows.Forms.Button
        Me.F30 = New System.Windows.Forms.PictureBox
        Me.F28 = New System.Windows.Forms.PictureBox
        Me.F32 = New System.Windows.Forms.PictureBox
        Me.F31 = New System.Windows.Forms.PictureBox
        Me.F29 = New System.Windows.Forms.PictureBox
        Me.F27 = New System.Windows.Forms.PictureBox
        Me.F26 = New System.Windows.Forms.PictureBox
        Me.F25 = New System.Windows.Forms.PictureBox
        CType(Me.F30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.F28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.F32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.F31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.F29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.F27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.F26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.F25, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'CF32
        '
        Me.CF32.AutoSize = True
        Me.CF32.Location = New System.Drawing.Point(528, 391)
        Me.CF32.Name = "CF32"
        Me.CF32.Size = New System.Drawing.Size(15, 14)
        Me.CF32.TabIndex = 51
        Me.CF32.UseVisualStyleBackColor = True
        Me.CF32.Visible = False
        '
        'CF31
        '
        Me.CF31.AutoSize = True
        Me.CF31.Location = New System.Drawing.Point(355, 391)
        Me.CF31.Name = "CF31"
        Me.CF31.Size = New System.Drawing.Size(15, 14)
        Me.CF31.TabIndex = 50
        Me.CF31.UseVisualStyleBackColor = True
        Me.CF31.Visible = False
        '
        'CF30
        '
        Me.CF30.AutoSize = True
        Me.CF30.Location = New System.Drawing.Point(187, 391)
        Me.CF30.Name = "CF30"
        Me.CF30.Size = New System.Drawing.Size(15, 14)
        Me.CF30.TabIndex = 49
        Me.CF30.UseVisualStyleBackColor = True
        Me.CF30.Visible = False
        '
        'CF29
        '
        Me.CF29.AutoSize = True
        Me.CF29.Location = New System.Drawing.Point(19, 391)
        Me.CF29.Name = "CF29"
        Me.CF29.Size = New System.Drawing.Size(15, 14)
        Me.CF29.TabIndex = 48
        Me.CF29.UseVisualStyleBackColor = True
        Me.CF29.Visible = False
        '
        'CF28
        '
        Me.CF28.AutoSize = True
        Me.CF28.Location = New System.Drawing.Point(528, 193)
        Me.CF28.Name = "CF28"
        Me.CF28.Size = New System.Drawing.Size(15, 14)
        Me.CF28.TabIndex = 47
        Me.CF28.UseVisualStyleBackColor = True
        Me.CF28.Visible = False
        '
        'CF27
        '
        Me.CF27.AutoSize = True
        Me.CF27.Location = New System.Drawing.Point(355, 193)
        Me.CF27.Name = "CF27"
        Me.CF27.Size = New System.Drawing.Size(15, 14)
        Me.CF27.TabIndex = 46
        Me.CF27.UseVisualStyleBackColor = True
        Me.CF27.Visible = False
        '
        'CF26
        '
        Me.CF26.AutoSize = True
        Me.CF26.Location = New System.Drawing.Point(187, 193)
        Me.CF26.Name = "CF26"
        Me.CF26.Size = New System.Drawing.Size(15, 14)
        Me.CF26.TabIndex = 45
        Me.CF26.UseVisualStyleBackColor = True
        Me.CF26.Visible = False
        '
        'CF25
        '
        Me.CF25.AutoSize = True
        Me.CF25.Location = New System.Drawing.Point(19, 193)
        Me.CF25.Name = "CF25"
        Me.CF25.Size = New System.Drawing.Size(15, 14)
        Me.CF25.TabIndex = 44
        Me.CF25.UseVisualStyleBackColor = True
        Me.CF25.Visible = False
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
        Me.Label1.Size = New System.Drawing.Size(68, 15)
        Me.Label1.TabIndex = 61
        Me.Label1.Text = "Fate Lines"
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
        'F30
        '
        Me.F30.Image = My.Resources.Resources.F30
        Me.F30.Location = New System.Drawing.Point(205, 210)
        Me.F30.Name = "F30"
        Me.F30.Size = New System.Drawing.Size(140, 197)
        Me.F30.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.F30.TabIndex = 34
        Me.F30.TabStop = False
        '
        'F28
        '
        Me.F28.Image = My.Resources.Resources.F28
        Me.F28.Location = New System.Drawing.Point(547, 8)
        Me.F28.Name = "F28"
        Me.F28.Size = New System.Drawing.Size(140, 199)
        Me.F28.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.F28.TabIndex = 33
        Me.F28.TabStop = False
        '
        'F32
        '
        Me.F32.Image = My.Resources.Resources.F32
        Me.F32.Location = New System.Drawing.Point(547, 211)
        Me.F32.Name = "F32"
        Me.F32.Size = New System.Drawing.Size(140, 196)
        Me.F32.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.F32.TabIndex = 32
        Me.F32.TabStop = False
        '
        'F31
        '
        Me.F31.Image = My.Resources.Resources.F31
        Me.F31.Location = New System.Drawing.Point(375, 210)
        Me.F31.Name = "F31"
        Me.F31.Size = New System.Drawing.Size(140, 197)
        Me.F31.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.F31.TabIndex = 31
        Me.F31.TabStop = False
        '
        'F29
        '
        Me.F29.Image = My.Resources.Resources.F29
        Me.F29.Location = New System.Drawing.Point(36, 210)
        Me.F29.Name = "F29"
        Me.F29.Size = New System.Drawing.Size(140, 197)
        Me.F29.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.F29.TabIndex = 30
        Me.F29.TabStop = False
        '
        'F27
        '
        Me.F27.Image = My.Resources.Resources.F27
        Me.F27.Location = New System.Drawing.Point(374, 12)
        Me.F27.Name = "F27"
        Me.F27.Size = New System.Drawing.Size(140, 195)
        Me.F27.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.F27.TabIndex = 28
        Me.F27.TabStop = False
        '
        'F26
        '
        Me.F26.Image = My.Resources.Resources.F26
        Me.F26.Location = New System.Drawing.Point(205, 12)
        Me.F26.Name = "F26"
        Me.F26.Size = New System.Drawing.Size(140, 195)
        Me.F26.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.F26.TabIndex = 27
        Me.F26.TabStop = False
        '
        'F25
        '
        Me.F25.Image = My.Resources.Resources.F25
        Me.F25.Location = New System.Drawing.Point(36, 12)
        Me.F25.Name = "F25"
        Me.F25.Size = New System.Drawing.Size(140, 195)
        Me.F25.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.F25.TabIndex = 26
        Me.F25.TabStop = False
        '
        'FateLine4
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Bisque
        Me.ClientSize = New System.Drawing.Size(710, 510)
        Me.Controls.Add(Me.BtnPrv)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblHdng)
        Me.Controls.Add(Me.BtnClose)
        Me.Controls.Add(Me.CF32)
        Me.Controls.Add(Me.CF31)
        Me.Controls.Add(Me.CF30)
        Me.Controls.Add(Me.CF29)
        Me.Controls.Add(Me.CF28)
        Me.Controls.Add(Me.CF27)
        Me.Controls.Add(Me.CF26)
        Me.Controls.Add(Me.CF25)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.btnNxt)
        Me.Controls.Add(Me.F30)
        Me.Controls.Add(Me.F28)
        Me.Controls.Add(Me.F32)
        Me.Controls.Add(Me.F31)
        Me.Controls.Add(Me.F29)
        Me.Controls.Add(Me.F27)
        Me.Controls.Add(Me.F26)
        Me.Controls.Add(Me.F25)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.Name = "FateLine4"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " "
        CType(Me.F30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.F28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.F32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.F31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.F29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.F27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.F26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.F25, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnNxt As System.Windows.Forms.Button
    Friend WithEvents F30 As System.Windows.Forms.PictureBox
    Friend WithEvents F28 As System.Windows.Forms.PictureBox
    Friend WithEvents F32 As System.Windows.Forms.PictureBox
    Friend WithEvents F31 As System.Windows.Forms.PictureBox
    Friend WithEvents F29 As System.Windows.Forms.PictureBox
    Friend WithEvents F27 As System.Windows.Forms.PictureBox
    Friend WithEvents F25 As System.Windows.Forms.PictureBox
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents CF32 As System.Windows.Forms.CheckBox
    Friend WithEvents CF31 As System.Windows.Forms.CheckBox
    Friend WithEvents CF30 As System.Windows.Forms.CheckBox
    Friend WithEvents CF29 As System.Windows.Forms.CheckBox
    Friend WithEvents CF28 As System.Windows.Forms.CheckBox
    Friend WithEvents CF27 As System.Windows.Forms.CheckBox
    Friend WithEvents CF26 As System.Windows.Forms.CheckBox
    Friend WithEvents CF25 As System.Windows.Forms.CheckBox
    Friend WithEvents BtnClose As System.Windows.Forms.Button
    Friend WithEvents lblHdng As System.Windows.Forms.Label
    Friend WithEvents F26 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BtnPrv As System.Windows.Forms.Button
End Class
