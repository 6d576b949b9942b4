<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class yog20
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
        Me.CC160 = New System.Windows.Forms.CheckBox
        Me.CC159 = New System.Windows.Forms.CheckBox
        Me.CC158 = New System.Windows.Forms.CheckBox
        Me.CC157 = New System.Windows.Forms.CheckBox
        Me.CC156 = New System.Windows.Forms.CheckBox
        Me.CC155 = New System.Windows.Forms.CheckBox
        Me.CC154 = New System.Windows.Forms.CheckBox
        Me.CC153 = New System.Windows.Forms.CheckBox
        Me.BtnClose = New System.Windows.Forms.Button
        Me.lblHdng = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.BtnPrv = New System.Windows.Forms.Button
        Me.C158 = New System.Windows.Forms.PictureBox
        Me.C156 = New System.Windows.Forms.PictureBox
        Me.C160 = New System.Windows.Forms.PictureBox
        Me.C159 = New System.Windows.Forms.PictureBox
        Me.C157 = New System.Windows.Forms.PictureBox
        Me.C155 = New System.Windows.Forms.PictureBox
        Me.C154 = New System.Windows.Forms.PictureBox
        Me.C153 = New System.Windows.Forms.PictureBox
        CType(Me.C158, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C156, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C160, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C159, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C157, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C155, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C154, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C153, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'CC160
        '
        Me.CC160.AutoSize = True
        Me.CC160.Location = New System.Drawing.Point(528, 391)
        Me.CC160.Name = "CC160"
        Me.CC160.Size = New System.Drawing.Size(15, 14)
        Me.CC160.TabIndex = 51
        Me.CC160.UseVisualStyleBackColor = True
        Me.CC160.Visible = False
        '
        'CC159
        '
        Me.CC159.AutoSize = True
        Me.CC159.Location = New System.Drawing.Point(355, 391)
        Me.CC159.Name = "CC159"
        Me.CC159.Size = New System.Drawing.Size(15, 14)
        Me.CC159.TabIndex = 50
        Me.CC159.UseVisualStyleBackColor = True
        Me.CC159.Visible = False
        '
        'CC158
        '
        Me.CC158.AutoSize = True
        Me.CC158.Location = New System.Drawing.Point(187, 391)
        Me.CC158.Name = "CC158"
        Me.CC158.Size = New System.Drawing.Size(15, 14)
        Me.CC158.TabIndex = 49
        Me.CC158.UseVisualStyleBackColor = True
        Me.CC158.Visible = False
        '
        'CC157
        '
        Me.CC157.AutoSize = True
        Me.CC157.Location = New System.Drawing.Point(19, 391)
        Me.CC157.Name = "CC157"
        Me.CC157.Size = New System.Drawing.Size(15, 14)
        Me.CC157.TabIndex = 48
        Me.CC157.UseVisualStyleBackColor = True
        Me.CC157.Visible = False
        '
        'CC156
        '
        Me.CC156.AutoSize = True
        Me.CC156.Location = New System.Drawing.Point(528, 193)
        Me.CC156.Name = "CC156"
        Me.CC156.Size = New System.Drawing.Size(15, 14)
        Me.CC156.TabIndex = 47
        Me.CC156.UseVisualStyleBackColor = True
        Me.CC156.Visible = False
        '
        'CC155
        '
        Me.CC155.AutoSize = True
        Me.CC155.Location = New System.Drawing.Point(355, 193)
        Me.CC155.Name = "CC155"
        Me.CC155.Size = New System.Drawing.Size(15, 14)
        Me.CC155.TabIndex = 46
        Me.CC155.UseVisualStyleBackColor = True
        Me.CC155.Visible = False
        '
        'CC154
        '
        Me.CC154.AutoSize = True
        Me.CC154.Location = New System.Drawing.Point(187, 193)
        Me.CC154.Name = "CC154"
        Me.CC154.Size = New System.Drawing.Size(15, 14)
        Me.CC154.TabIndex = 45
        Me.CC154.UseVisualStyleBackColor = True
        Me.CC154.Visible = False
        '
        'CC153
        '
        Me.CC153.AutoSize = True
        Me.CC153.Location = New System.Drawing.Point(19, 193)
        Me.CC153.Name = "CC153"
        Me.CC153.Size = New System.Drawing.Size(15, 14)
        Me.CC153.TabIndex = 44
        Me.CC153.UseVisualStyleBackColor = True
        Me.CC153.Visible = False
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
        'C158
        '
        Me.C158.Image = My.Resources.Resources.G158
        Me.C158.Location = New System.Drawing.Point(205, 210)
        Me.C158.Name = "C158"
        Me.C158.Size = New System.Drawing.Size(140, 197)
        Me.C158.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C158.TabIndex = 34
        Me.C158.TabStop = False
        '
        'C156
        '
        Me.C156.Image = My.Resources.Resources.G156
        Me.C156.Location = New System.Drawing.Point(547, 8)
        Me.C156.Name = "C156"
        Me.C156.Size = New System.Drawing.Size(140, 199)
        Me.C156.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C156.TabIndex = 33
        Me.C156.TabStop = False
        '
        'C160
        '
        Me.C160.Image = My.Resources.Resources.G160
        Me.C160.Location = New System.Drawing.Point(547, 211)
        Me.C160.Name = "C160"
        Me.C160.Size = New System.Drawing.Size(140, 196)
        Me.C160.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C160.TabIndex = 32
        Me.C160.TabStop = False
        '
        'C159
        '
        Me.C159.Image = My.Resources.Resources.G159
        Me.C159.Location = New System.Drawing.Point(375, 210)
        Me.C159.Name = "C159"
        Me.C159.Size = New System.Drawing.Size(140, 197)
        Me.C159.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C159.TabIndex = 31
        Me.C159.TabStop = False
        '
        'C157
        '
        Me.C157.Image = My.Resources.Resources.G157
        Me.C157.Location = New System.Drawing.Point(36, 210)
        Me.C157.Name = "C157"
        Me.C157.Size = New System.Drawing.Size(140, 197)
        Me.C157.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C157.TabIndex = 30
        Me.C157.TabStop = False
        '
        'C155
        '
        Me.C155.Image = My.Resources.Resources.G155
        Me.C155.Location = New System.Drawing.Point(374, 12)
        Me.C155.Name = "C155"
        Me.C155.Size = New System.Drawing.Size(140, 195)
        Me.C155.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C155.TabIndex = 28
        Me.C155.TabStop = False
        '
        'C154
        '
        Me.C154.Image = My.Resources.Resources.G154
        Me.C154.Location = New System.Drawing.Point(205, 12)
        Me.C154.Name = "C154"
        Me.C154.Size = New System.Drawing.Size(140, 195)
        Me.C154.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C154.TabIndex = 27
        Me.C154.TabStop = False
        '
        'C153
        '
        Me.C153.Image = My.Resources.Resources.G153
        Me.C153.Location = New System.Drawing.Point(36, 12)
        Me.C153.Name = "C153"
        Me.C153.Size = New System.Drawing.Size(140, 195)
        Me.C153.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C153.TabIndex = 26
        Me.C153.TabStop = False
        '
        'yog20
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Bisque
        Me.ClientSize = New System.Drawing.Size(710, 510)
        Me.Controls.Add(Me.BtnPrv)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblHdng)
        Me.Controls.Add(Me.BtnClose)
        Me.Controls.Add(Me.CC160)
        Me.Controls.Add(Me.CC159)
        Me.Controls.Add(Me.CC158)
        Me.Controls.Add(Me.CC157)
        Me.Controls.Add(Me.CC156)
        Me.Controls.Add(Me.CC155)
        Me.Controls.Add(Me.CC154)
        Me.Controls.Add(Me.CC153)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.btnNxt)
        Me.Controls.Add(Me.C158)
        Me.Controls.Add(Me.C156)
        Me.Controls.Add(Me.C160)
        Me.Controls.Add(Me.C159)
        Me.Controls.Add(Me.C157)
        Me.Controls.Add(Me.C155)
        Me.Controls.Add(Me.C154)
        Me.Controls.Add(Me.C153)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.Name = "yog20"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " "
        CType(Me.C158, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C156, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C160, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C159, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C157, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C155, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C154, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C153, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnNxt As System.Windows.Forms.Button
    Friend WithEvents C158 As System.Windows.Forms.PictureBox
    Friend WithEvents C156 As System.Windows.Forms.PictureBox
    Friend WithEvents C160 As System.Windows.Forms.PictureBox
    Friend WithEvents C159 As System.Windows.Forms.PictureBox
    Friend WithEvents C157 As System.Windows.Forms.PictureBox
    Friend WithEvents C155 As System.Windows.Forms.PictureBox
    Friend WithEvents C153 As System.Windows.Forms.PictureBox
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents CC160 As System.Windows.Forms.CheckBox
    Friend WithEvents CC159 As System.Windows.Forms.CheckBox
    Friend WithEvents CC158 As System.Windows.Forms.CheckBox
    Friend WithEvents CC157 As System.Windows.Forms.CheckBox
    Friend WithEvents CC156 As System.Windows.Forms.CheckBox
    Friend WithEvents CC155 As System.Windows.Forms.CheckBox
    Friend WithEvents CC154 As System.Windows.Forms.CheckBox
    Friend WithEvents CC153 As System.Windows.Forms.CheckBox
    Friend WithEvents BtnClose As System.Windows.Forms.Button
    Friend WithEvents lblHdng As System.Windows.Forms.Label
    Friend WithEvents C154 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BtnPrv As System.Windows.Forms.Button
End Class
