<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MercuryLine6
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
        Me.BtnPrv = New System.Windows.Forms.Button()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.CM48 = New System.Windows.Forms.CheckBox()
        Me.CM47 = New System.Windows.Forms.CheckBox()
        Me.CM46 = New System.Windows.Forms.CheckBox()
        Me.CM45 = New System.Windows.Forms.CheckBox()
        Me.CM44 = New System.Windows.Forms.CheckBox()
        Me.CM43 = New System.Windows.Forms.CheckBox()
        Me.CM42 = New System.Windows.Forms.CheckBox()
        Me.CM41 = New System.Windows.Forms.CheckBox()
        Me.BtnClose = New System.Windows.Forms.Button()
        Me.lblHdng = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnNxt = New System.Windows.Forms.Button()
        Me.M46 = New System.Windows.Forms.PictureBox()
        Me.M44 = New System.Windows.Forms.PictureBox()
        Me.M48 = New System.Windows.Forms.PictureBox()
        Me.M47 = New System.Windows.Forms.PictureBox()
        Me.M45 = New System.Windows.Forms.PictureBox()
        Me.M43 = New System.Windows.Forms.PictureBox()
        Me.M42 = New System.Windows.Forms.PictureBox()
        Me.M41 = New System.Windows.Forms.PictureBox()
        CType(Me.M46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.M44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.M48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.M47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.M45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.M43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.M42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.M41, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BtnPrv
        '
        Me.BtnPrv.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.BtnPrv.Location = New System.Drawing.Point(-1, 473)
        Me.BtnPrv.Name = "BtnPrv"
        Me.BtnPrv.Size = New System.Drawing.Size(74, 23)
        Me.BtnPrv.TabIndex = 36
        Me.BtnPrv.Text = "< Previous"
        Me.BtnPrv.UseVisualStyleBackColor = False
        '
        'RichTextBox1
        '
        Me.RichTextBox1.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.RichTextBox1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox1.ForeColor = System.Drawing.Color.Blue
        Me.RichTextBox1.Location = New System.Drawing.Point(78, 430)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.ReadOnly = True
        Me.RichTextBox1.Size = New System.Drawing.Size(564, 74)
        Me.RichTextBox1.TabIndex = 37
        Me.RichTextBox1.Text = ""
        '
        'CM48
        '
        Me.CM48.AutoSize = True
        Me.CM48.Location = New System.Drawing.Point(528, 391)
        Me.CM48.Name = "CM48"
        Me.CM48.Size = New System.Drawing.Size(15, 14)
        Me.CM48.TabIndex = 51
        Me.CM48.UseVisualStyleBackColor = True
        Me.CM48.Visible = False
        '
        'CM47
        '
        Me.CM47.AutoSize = True
        Me.CM47.Location = New System.Drawing.Point(355, 391)
        Me.CM47.Name = "CM47"
        Me.CM47.Size = New System.Drawing.Size(15, 14)
        Me.CM47.TabIndex = 50
        Me.CM47.UseVisualStyleBackColor = True
        Me.CM47.Visible = False
        '
        'CM46
        '
        Me.CM46.AutoSize = True
        Me.CM46.Location = New System.Drawing.Point(187, 391)
        Me.CM46.Name = "CM46"
        Me.CM46.Size = New System.Drawing.Size(15, 14)
        Me.CM46.TabIndex = 49
        Me.CM46.UseVisualStyleBackColor = True
        Me.CM46.Visible = False
        '
        'CM45
        '
        Me.CM45.AutoSize = True
        Me.CM45.Location = New System.Drawing.Point(19, 391)
        Me.CM45.Name = "CM45"
        Me.CM45.Size = New System.Drawing.Size(15, 14)
        Me.CM45.TabIndex = 48
        Me.CM45.UseVisualStyleBackColor = True
        Me.CM45.Visible = False
        '
        'CM44
        '
        Me.CM44.AutoSize = True
        Me.CM44.Location = New System.Drawing.Point(528, 193)
        Me.CM44.Name = "CM44"
        Me.CM44.Size = New System.Drawing.Size(15, 14)
        Me.CM44.TabIndex = 47
        Me.CM44.UseVisualStyleBackColor = True
        Me.CM44.Visible = False
        '
        'CM43
        '
        Me.CM43.AutoSize = True
        Me.CM43.Location = New System.Drawing.Point(355, 193)
        Me.CM43.Name = "CM43"
        Me.CM43.Size = New System.Drawing.Size(15, 14)
        Me.CM43.TabIndex = 46
        Me.CM43.UseVisualStyleBackColor = True
        Me.CM43.Visible = False
        '
        'CM42
        '
        Me.CM42.AutoSize = True
        Me.CM42.Location = New System.Drawing.Point(187, 193)
        Me.CM42.Name = "CM42"
        Me.CM42.Size = New System.Drawing.Size(15, 14)
        Me.CM42.TabIndex = 45
        Me.CM42.UseVisualStyleBackColor = True
        Me.CM42.Visible = False
        '
        'CM41
        '
        Me.CM41.AutoSize = True
        Me.CM41.Location = New System.Drawing.Point(19, 193)
        Me.CM41.Name = "CM41"
        Me.CM41.Size = New System.Drawing.Size(15, 14)
        Me.CM41.TabIndex = 44
        Me.CM41.UseVisualStyleBackColor = True
        Me.CM41.Visible = False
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
        Me.lblHdng.Location = New System.Drawing.Point(20, 411)
        Me.lblHdng.Name = "lblHdng"
        Me.lblHdng.Size = New System.Drawing.Size(675, 19)
        Me.lblHdng.TabIndex = 59
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Gray
        Me.Label1.Location = New System.Drawing.Point(4, 4)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(99, 17)
        Me.Label1.TabIndex = 61
        Me.Label1.Text = "Mercury Lines"
        '
        'btnNxt
        '
        Me.btnNxt.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btnNxt.Font = New System.Drawing.Font("Comic Sans MS", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNxt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnNxt.Location = New System.Drawing.Point(645, 430)
        Me.btnNxt.Name = "btnNxt"
        Me.btnNxt.Size = New System.Drawing.Size(53, 74)
        Me.btnNxt.TabIndex = 67
        Me.btnNxt.Text = "Tra-vel Line"
        Me.btnNxt.UseVisualStyleBackColor = False
        '
        'M46
        '
        Me.M46.Image = My.Resources.Resources.MR47
        Me.M46.Location = New System.Drawing.Point(205, 213)
        Me.M46.Name = "M46"
        Me.M46.Size = New System.Drawing.Size(140, 195)
        Me.M46.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.M46.TabIndex = 34
        Me.M46.TabStop = False
        '
        'M44
        '
        Me.M44.Image = My.Resources.Resources.MR45
        Me.M44.Location = New System.Drawing.Point(547, 12)
        Me.M44.Name = "M44"
        Me.M44.Size = New System.Drawing.Size(140, 195)
        Me.M44.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.M44.TabIndex = 33
        Me.M44.TabStop = False
        '
        'M48
        '
        Me.M48.Image = My.Resources.Resources.MR49
        Me.M48.Location = New System.Drawing.Point(547, 213)
        Me.M48.Name = "M48"
        Me.M48.Size = New System.Drawing.Size(140, 195)
        Me.M48.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.M48.TabIndex = 32
        Me.M48.TabStop = False
        '
        'M47
        '
        Me.M47.Image = My.Resources.Resources.MR48
        Me.M47.Location = New System.Drawing.Point(375, 213)
        Me.M47.Name = "M47"
        Me.M47.Size = New System.Drawing.Size(140, 195)
        Me.M47.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.M47.TabIndex = 31
        Me.M47.TabStop = False
        '
        'M45
        '
        Me.M45.Image = My.Resources.Resources.MR46
        Me.M45.Location = New System.Drawing.Point(36, 213)
        Me.M45.Name = "M45"
        Me.M45.Size = New System.Drawing.Size(140, 195)
        Me.M45.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.M45.TabIndex = 30
        Me.M45.TabStop = False
        '
        'M43
        '
        Me.M43.Image = My.Resources.Resources.MR44
        Me.M43.Location = New System.Drawing.Point(374, 12)
        Me.M43.Name = "M43"
        Me.M43.Size = New System.Drawing.Size(140, 195)
        Me.M43.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.M43.TabIndex = 28
        Me.M43.TabStop = False
        '
        'M42
        '
        Me.M42.Image = My.Resources.Resources.MR43
        Me.M42.Location = New System.Drawing.Point(205, 12)
        Me.M42.Name = "M42"
        Me.M42.Size = New System.Drawing.Size(140, 195)
        Me.M42.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.M42.TabIndex = 27
        Me.M42.TabStop = False
        '
        'M41
        '
        Me.M41.Image = My.Resources.Resources.MR42
        Me.M41.Location = New System.Drawing.Point(36, 12)
        Me.M41.Name = "M41"
        Me.M41.Size = New System.Drawing.Size(140, 195)
        Me.M41.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.M41.TabIndex = 26
        Me.M41.TabStop = False
        '
        'MercuryLine6
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Bisque
        Me.ClientSize = New System.Drawing.Size(710, 512)
        Me.Controls.Add(Me.btnNxt)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblHdng)
        Me.Controls.Add(Me.BtnClose)
        Me.Controls.Add(Me.CM48)
        Me.Controls.Add(Me.CM47)
        Me.Controls.Add(Me.CM46)
        Me.Controls.Add(Me.CM45)
        Me.Controls.Add(Me.CM44)
        Me.Controls.Add(Me.CM43)
        Me.Controls.Add(Me.CM42)
        Me.Controls.Add(Me.CM41)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.BtnPrv)
        Me.Controls.Add(Me.M46)
        Me.Controls.Add(Me.M44)
        Me.Controls.Add(Me.M48)
        Me.Controls.Add(Me.M47)
        Me.Controls.Add(Me.M45)
        Me.Controls.Add(Me.M43)
        Me.Controls.Add(Me.M42)
        Me.Controls.Add(Me.M41)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.Name = "MercuryLine6"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " "
        CType(Me.M46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.M44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.M48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.M47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.M45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.M43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.M42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.M41, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents M46 As System.Windows.Forms.PictureBox
    Friend WithEvents M44 As System.Windows.Forms.PictureBox
    Friend WithEvents M48 As System.Windows.Forms.PictureBox
    Friend WithEvents M47 As System.Windows.Forms.PictureBox
    Friend WithEvents M45 As System.Windows.Forms.PictureBox
    Friend WithEvents M43 As System.Windows.Forms.PictureBox
    Friend WithEvents M41 As System.Windows.Forms.PictureBox
    Friend WithEvents BtnPrv As System.Windows.Forms.Button
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents CM48 As System.Windows.Forms.CheckBox
    Friend WithEvents CM47 As System.Windows.Forms.CheckBox
    Friend WithEvents CM46 As System.Windows.Forms.CheckBox
    Friend WithEvents CM45 As System.Windows.Forms.CheckBox
    Friend WithEvents CM44 As System.Windows.Forms.CheckBox
    Friend WithEvents CM43 As System.Windows.Forms.CheckBox
    Friend WithEvents CM42 As System.Windows.Forms.CheckBox
    Friend WithEvents CM41 As System.Windows.Forms.CheckBox
    Friend WithEvents BtnClose As System.Windows.Forms.Button
    Friend WithEvents lblHdng As System.Windows.Forms.Label
    Friend WithEvents M42 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnNxt As System.Windows.Forms.Button
End Class
