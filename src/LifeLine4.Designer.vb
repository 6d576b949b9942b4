<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LifeLine4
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
        Me.BtnPrv = New System.Windows.Forms.Button
        Me.btnNxt = New System.Windows.Forms.Button
        Me.P30 = New System.Windows.Forms.PictureBox
        Me.P28 = New System.Windows.Forms.PictureBox
        Me.P32 = New System.Windows.Forms.PictureBox
        Me.P31 = New System.Windows.Forms.PictureBox
        Me.P29 = New System.Windows.Forms.PictureBox
        Me.P26 = New System.Windows.Forms.PictureBox
        Me.P25 = New System.Windows.Forms.PictureBox
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox
        Me.C32 = New System.Windows.Forms.CheckBox
        Me.C31 = New System.Windows.Forms.CheckBox
        Me.C30 = New System.Windows.Forms.CheckBox
        Me.C29 = New System.Windows.Forms.CheckBox
        Me.C28 = New System.Windows.Forms.CheckBox
        Me.C27 = New System.Windows.Forms.CheckBox
        Me.C26 = New System.Windows.Forms.CheckBox
        Me.C25 = New System.Windows.Forms.CheckBox
        Me.BtnClose = New System.Windows.Forms.Button
        Me.lblHdng = New System.Windows.Forms.Label
        Me.P27 = New System.Windows.Forms.PictureBox
        Me.Label1 = New System.Windows.Forms.Label
        CType(Me.P30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P27, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BtnPrv
        '
        Me.BtnPrv.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.BtnPrv.Location = New System.Drawing.Point(-1, 474)
        Me.BtnPrv.Name = "BtnPrv"
        Me.BtnPrv.Size = New System.Drawing.Size(74, 23)
        Me.BtnPrv.TabIndex = 47
        Me.BtnPrv.Text = "< Previous"
        Me.BtnPrv.UseVisualStyleBackColor = False
        '
        'btnNxt
        '
        Me.btnNxt.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btnNxt.Location = New System.Drawing.Point(648, 478)
        Me.btnNxt.Name = "btnNxt"
        Me.btnNxt.Size = New System.Drawing.Size(62, 23)
        Me.btnNxt.TabIndex = 46
        Me.btnNxt.Text = "Next >"
        Me.btnNxt.UseVisualStyleBackColor = False
        '
        'P30
        '
        Me.P30.Image = My.Resources.Resources.LL30
        Me.P30.Location = New System.Drawing.Point(205, 210)
        Me.P30.Name = "P30"
        Me.P30.Size = New System.Drawing.Size(140, 210)
        Me.P30.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.P30.TabIndex = 45
        Me.P30.TabStop = False
        '
        'P28
        '
        Me.P28.Image = My.Resources.Resources.LL28
        Me.P28.Location = New System.Drawing.Point(547, 12)
        Me.P28.Name = "P28"
        Me.P28.Size = New System.Drawing.Size(140, 210)
        Me.P28.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.P28.TabIndex = 44
        Me.P28.TabStop = False
        '
        'P32
        '
        Me.P32.Image = My.Resources.Resources.LL32
        Me.P32.Location = New System.Drawing.Point(547, 210)
        Me.P32.Name = "P32"
        Me.P32.Size = New System.Drawing.Size(140, 210)
        Me.P32.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.P32.TabIndex = 43
        Me.P32.TabStop = False
        '
        'P31
        '
        Me.P31.Image = My.Resources.Resources.LL31
        Me.P31.Location = New System.Drawing.Point(375, 210)
        Me.P31.Name = "P31"
        Me.P31.Size = New System.Drawing.Size(140, 210)
        Me.P31.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.P31.TabIndex = 42
        Me.P31.TabStop = False
        '
        'P29
        '
        Me.P29.Image = My.Resources.Resources.LL29
        Me.P29.Location = New System.Drawing.Point(36, 210)
        Me.P29.Name = "P29"
        Me.P29.Size = New System.Drawing.Size(140, 210)
        Me.P29.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.P29.TabIndex = 41
        Me.P29.TabStop = False
        '
        'P26
        '
        Me.P26.Image = My.Resources.Resources.LL26
        Me.P26.Location = New System.Drawing.Point(205, 12)
        Me.P26.Name = "P26"
        Me.P26.Size = New System.Drawing.Size(140, 210)
        Me.P26.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.P26.TabIndex = 38
        Me.P26.TabStop = False
        '
        'P25
        '
        Me.P25.Image = My.Resources.Resources.LL25
        Me.P25.Location = New System.Drawing.Point(36, 12)
        Me.P25.Name = "P25"
        Me.P25.Size = New System.Drawing.Size(140, 210)
        Me.P25.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.P25.TabIndex = 37
        Me.P25.TabStop = False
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
        Me.RichTextBox1.TabIndex = 48
        Me.RichTextBox1.Text = ""
        '
        'C32
        '
        Me.C32.AutoSize = True
        Me.C32.Location = New System.Drawing.Point(530, 390)
        Me.C32.Name = "C32"
        Me.C32.Size = New System.Drawing.Size(15, 14)
        Me.C32.TabIndex = 56
        Me.C32.UseVisualStyleBackColor = True
        Me.C32.Visible = False
        '
        'C31
        '
        Me.C31.AutoSize = True
        Me.C31.Location = New System.Drawing.Point(357, 390)
        Me.C31.Name = "C31"
        Me.C31.Size = New System.Drawing.Size(15, 14)
        Me.C31.TabIndex = 55
        Me.C31.UseVisualStyleBackColor = True
        Me.C31.Visible = False
        '
        'C30
        '
        Me.C30.AutoSize = True
        Me.C30.Location = New System.Drawing.Point(189, 390)
        Me.C30.Name = "C30"
        Me.C30.Size = New System.Drawing.Size(15, 14)
        Me.C30.TabIndex = 54
        Me.C30.UseVisualStyleBackColor = True
        Me.C30.Visible = False
        '
        'C29
        '
        Me.C29.AutoSize = True
        Me.C29.Location = New System.Drawing.Point(21, 390)
        Me.C29.Name = "C29"
        Me.C29.Size = New System.Drawing.Size(15, 14)
        Me.C29.TabIndex = 53
        Me.C29.UseVisualStyleBackColor = True
        Me.C29.Visible = False
        '
        'C28
        '
        Me.C28.AutoSize = True
        Me.C28.Location = New System.Drawing.Point(530, 192)
        Me.C28.Name = "C28"
        Me.C28.Size = New System.Drawing.Size(15, 14)
        Me.C28.TabIndex = 52
        Me.C28.UseVisualStyleBackColor = True
        Me.C28.Visible = False
        '
        'C27
        '
        Me.C27.AutoSize = True
        Me.C27.Location = New System.Drawing.Point(357, 192)
        Me.C27.Name = "C27"
        Me.C27.Size = New System.Drawing.Size(15, 14)
        Me.C27.TabIndex = 51
        Me.C27.UseVisualStyleBackColor = True
        Me.C27.Visible = False
        '
        'C26
        '
        Me.C26.AutoSize = True
        Me.C26.Location = New System.Drawing.Point(189, 192)
        Me.C26.Name = "C26"
        Me.C26.Size = New System.Drawing.Size(15, 14)
        Me.C26.TabIndex = 50
        Me.C26.UseVisualStyleBackColor = True
        Me.C26.Visible = False
        '
        'C25
        '
        Me.C25.AutoSize = True
        Me.C25.Location = New System.Drawing.Point(21, 192)
        Me.C25.Name = "C25"
        Me.C25.Size = New System.Drawing.Size(15, 14)
        Me.C25.TabIndex = 49
        Me.C25.UseVisualStyleBackColor = True
        Me.C25.Visible = False
        '
        'BtnClose
        '
        Me.BtnClose.BackColor = System.Drawing.Color.Bisque
        Me.BtnClose.Location = New System.Drawing.Point(694, -1)
        Me.BtnClose.Name = "BtnClose"
        Me.BtnClose.Size = New System.Drawing.Size(16, 23)
        Me.BtnClose.TabIndex = 57
        Me.BtnClose.Text = "X"
        Me.BtnClose.UseVisualStyleBackColor = False
        '
        'lblHdng
        '
        Me.lblHdng.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHdng.ForeColor = System.Drawing.Color.Red
        Me.lblHdng.Location = New System.Drawing.Point(20, 410)
        Me.lblHdng.Name = "lblHdng"
        Me.lblHdng.Size = New System.Drawing.Size(675, 19)
        Me.lblHdng.TabIndex = 60
        '
        'P27
        '
        Me.P27.Image = My.Resources.Resources.LL27
        Me.P27.Location = New System.Drawing.Point(374, 12)
        Me.P27.Name = "P27"
        Me.P27.Size = New System.Drawing.Size(140, 210)
        Me.P27.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.P27.TabIndex = 39
        Me.P27.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Gray
        Me.Label1.Location = New System.Drawing.Point(4, 4)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(72, 17)
        Me.Label1.TabIndex = 61
        Me.Label1.Text = "Life Lines"
        '
        'LifeLine4
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Bisque
        Me.ClientSize = New System.Drawing.Size(710, 512)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblHdng)
        Me.Controls.Add(Me.BtnClose)
        Me.Controls.Add(Me.C32)
        Me.Controls.Add(Me.C31)
        Me.Controls.Add(Me.C30)
        Me.Controls.Add(Me.C29)
        Me.Controls.Add(Me.C28)
        Me.Controls.Add(Me.C27)
        Me.Controls.Add(Me.C26)
        Me.Controls.Add(Me.C25)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.BtnPrv)
        Me.Controls.Add(Me.btnNxt)
        Me.Controls.Add(Me.P30)
        Me.Controls.Add(Me.P28)
        Me.Controls.Add(Me.P32)
        Me.Controls.Add(Me.P31)
        Me.Controls.Add(Me.P29)
        Me.Controls.Add(Me.P27)
        Me.Controls.Add(Me.P26)
        Me.Controls.Add(Me.P25)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.Name = "LifeLine4"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " "
        CType(Me.P30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P27, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BtnPrv As System.Windows.Forms.Button
    Friend WithEvents btnNxt As System.Windows.Forms.Button
    Friend WithEvents P30 As System.Windows.Forms.PictureBox
    Friend WithEvents P28 As System.Windows.Forms.PictureBox
    Friend WithEvents P32 As System.Windows.Forms.PictureBox
    Friend WithEvents P31 As System.Windows.Forms.PictureBox
    Friend WithEvents P29 As System.Windows.Forms.PictureBox
    Friend WithEvents P26 As System.Windows.Forms.PictureBox
    Friend WithEvents P25 As System.Windows.Forms.PictureBox
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents C32 As System.Windows.Forms.CheckBox
    Friend WithEvents C31 As System.Windows.Forms.CheckBox
    Friend WithEvents C30 As System.Windows.Forms.CheckBox
    Friend WithEvents C29 As System.Windows.Forms.CheckBox
    Friend WithEvents C28 As System.Windows.Forms.CheckBox
    Friend WithEvents C27 As System.Windows.Forms.CheckBox
    Friend WithEvents C26 As System.Windows.Forms.CheckBox
    Friend WithEvents C25 As System.Windows.Forms.CheckBox
    Friend WithEvents BtnClose As System.Windows.Forms.Button
    Friend WithEvents lblHdng As System.Windows.Forms.Label
    Friend WithEvents P27 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
