<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MountOfSaturn2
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
        Me.CK16 = New System.Windows.Forms.CheckBox()
        Me.CK15 = New System.Windows.Forms.CheckBox()
        Me.CK14 = New System.Windows.Forms.CheckBox()
        Me.CK13 = New System.Windows.Forms.CheckBox()
        Me.CK12 = New System.Windows.Forms.CheckBox()
        Me.CK11 = New System.Windows.Forms.CheckBox()
        Me.CK10 = New System.Windows.Forms.CheckBox()
        Me.CK9 = New System.Windows.Forms.CheckBox()
        Me.BtnClose = New System.Windows.Forms.Button()
        Me.lblHdng = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnNxt = New System.Windows.Forms.Button()
        Me.K14 = New System.Windows.Forms.PictureBox()
        Me.K12 = New System.Windows.Forms.PictureBox()
        Me.K16 = New System.Windows.Forms.PictureBox()
        Me.K15 = New System.Windows.Forms.PictureBox()
        Me.K13 = New System.Windows.Forms.PictureBox()
        Me.K11 = New System.Windows.Forms.PictureBox()
        Me.K10 = New System.Windows.Forms.PictureBox()
        Me.K9 = New System.Windows.Forms.PictureBox()
        CType(Me.K14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.K12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.K16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.K15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.K13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.K11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.K10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.K9, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'CK16
        '
        Me.CK16.AutoSize = True
        Me.CK16.Location = New System.Drawing.Point(528, 391)
        Me.CK16.Name = "CK16"
        Me.CK16.Size = New System.Drawing.Size(15, 14)
        Me.CK16.TabIndex = 51
        Me.CK16.UseVisualStyleBackColor = True
        Me.CK16.Visible = False
        '
        'CK15
        '
        Me.CK15.AutoSize = True
        Me.CK15.Location = New System.Drawing.Point(355, 391)
        Me.CK15.Name = "CK15"
        Me.CK15.Size = New System.Drawing.Size(15, 14)
        Me.CK15.TabIndex = 50
        Me.CK15.UseVisualStyleBackColor = True
        Me.CK15.Visible = False
        '
        'CK14
        '
        Me.CK14.AutoSize = True
        Me.CK14.Location = New System.Drawing.Point(187, 391)
        Me.CK14.Name = "CK14"
        Me.CK14.Size = New System.Drawing.Size(15, 14)
        Me.CK14.TabIndex = 49
        Me.CK14.UseVisualStyleBackColor = True
        Me.CK14.Visible = False
        '
        'CK13
        '
        Me.CK13.AutoSize = True
        Me.CK13.Location = New System.Drawing.Point(19, 391)
        Me.CK13.Name = "CK13"
        Me.CK13.Size = New System.Drawing.Size(15, 14)
        Me.CK13.TabIndex = 48
        Me.CK13.UseVisualStyleBackColor = True
        Me.CK13.Visible = False
        '
        'CK12
        '
        Me.CK12.AutoSize = True
        Me.CK12.Location = New System.Drawing.Point(528, 193)
        Me.CK12.Name = "CK12"
        Me.CK12.Size = New System.Drawing.Size(15, 14)
        Me.CK12.TabIndex = 47
        Me.CK12.UseVisualStyleBackColor = True
        Me.CK12.Visible = False
        '
        'CK11
        '
        Me.CK11.AutoSize = True
        Me.CK11.Location = New System.Drawing.Point(355, 193)
        Me.CK11.Name = "CK11"
        Me.CK11.Size = New System.Drawing.Size(15, 14)
        Me.CK11.TabIndex = 46
        Me.CK11.UseVisualStyleBackColor = True
        Me.CK11.Visible = False
        '
        'CK10
        '
        Me.CK10.AutoSize = True
        Me.CK10.Location = New System.Drawing.Point(187, 193)
        Me.CK10.Name = "CK10"
        Me.CK10.Size = New System.Drawing.Size(15, 14)
        Me.CK10.TabIndex = 45
        Me.CK10.UseVisualStyleBackColor = True
        Me.CK10.Visible = False
        '
        'CK9
        '
        Me.CK9.AutoSize = True
        Me.CK9.Location = New System.Drawing.Point(19, 193)
        Me.CK9.Name = "CK9"
        Me.CK9.Size = New System.Drawing.Size(15, 14)
        Me.CK9.TabIndex = 44
        Me.CK9.UseVisualStyleBackColor = True
        Me.CK9.Visible = False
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
        Me.Label1.Size = New System.Drawing.Size(113, 17)
        Me.Label1.TabIndex = 61
        Me.Label1.Text = "Mount Of Saturn"
        '
        'btnNxt
        '
        Me.btnNxt.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btnNxt.Font = New System.Drawing.Font("Comic Sans MS", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNxt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnNxt.Location = New System.Drawing.Point(645, 433)
        Me.btnNxt.Name = "btnNxt"
        Me.btnNxt.Size = New System.Drawing.Size(62, 71)
        Me.btnNxt.TabIndex = 67
        Me.btnNxt.Text = "Mount Of Sun"
        Me.btnNxt.UseVisualStyleBackColor = False
        '
        'K14
        '
        Me.K14.Image = My.Resources.Resources.K14
        Me.K14.Location = New System.Drawing.Point(205, 213)
        Me.K14.Name = "K14"
        Me.K14.Size = New System.Drawing.Size(140, 195)
        Me.K14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.K14.TabIndex = 34
        Me.K14.TabStop = False
        '
        'K12
        '
        Me.K12.Image = My.Resources.Resources.K12
        Me.K12.Location = New System.Drawing.Point(547, 12)
        Me.K12.Name = "K12"
        Me.K12.Size = New System.Drawing.Size(140, 195)
        Me.K12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.K12.TabIndex = 33
        Me.K12.TabStop = False
        '
        'K16
        '
        Me.K16.Image = My.Resources.Resources.K16
        Me.K16.Location = New System.Drawing.Point(547, 213)
        Me.K16.Name = "K16"
        Me.K16.Size = New System.Drawing.Size(140, 195)
        Me.K16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.K16.TabIndex = 32
        Me.K16.TabStop = False
        '
        'K15
        '
        Me.K15.Image = My.Resources.Resources.K15
        Me.K15.Location = New System.Drawing.Point(375, 213)
        Me.K15.Name = "K15"
        Me.K15.Size = New System.Drawing.Size(140, 195)
        Me.K15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.K15.TabIndex = 31
        Me.K15.TabStop = False
        '
        'K13
        '
        Me.K13.Image = My.Resources.Resources.K13
        Me.K13.Location = New System.Drawing.Point(36, 213)
        Me.K13.Name = "K13"
        Me.K13.Size = New System.Drawing.Size(140, 195)
        Me.K13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.K13.TabIndex = 30
        Me.K13.TabStop = False
        '
        'K11
        '
        Me.K11.Image = My.Resources.Resources.K11
        Me.K11.Location = New System.Drawing.Point(374, 12)
        Me.K11.Name = "K11"
        Me.K11.Size = New System.Drawing.Size(140, 195)
        Me.K11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.K11.TabIndex = 28
        Me.K11.TabStop = False
        '
        'K10
        '
        Me.K10.Image = My.Resources.Resources.K10
        Me.K10.Location = New System.Drawing.Point(205, 12)
        Me.K10.Name = "K10"
        Me.K10.Size = New System.Drawing.Size(140, 195)
        Me.K10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.K10.TabIndex = 27
        Me.K10.TabStop = False
        '
        'K9
        '
        Me.K9.Image = My.Resources.Resources.K9
        Me.K9.Location = New System.Drawing.Point(36, 12)
        Me.K9.Name = "K9"
        Me.K9.Size = New System.Drawing.Size(140, 195)
        Me.K9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.K9.TabIndex = 26
        Me.K9.TabStop = False
        '
        'MountOfSaturn2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Bisque
        Me.ClientSize = New System.Drawing.Size(710, 512)
        Me.Controls.Add(Me.btnNxt)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblHdng)
        Me.Controls.Add(Me.BtnClose)
        Me.Controls.Add(Me.CK16)
        Me.Controls.Add(Me.CK15)
        Me.Controls.Add(Me.CK14)
        Me.Controls.Add(Me.CK13)
        Me.Controls.Add(Me.CK12)
        Me.Controls.Add(Me.CK11)
        Me.Controls.Add(Me.CK10)
        Me.Controls.Add(Me.CK9)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.BtnPrv)
        Me.Controls.Add(Me.K14)
        Me.Controls.Add(Me.K12)
        Me.Controls.Add(Me.K16)
        Me.Controls.Add(Me.K15)
        Me.Controls.Add(Me.K13)
        Me.Controls.Add(Me.K11)
        Me.Controls.Add(Me.K10)
        Me.Controls.Add(Me.K9)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.Name = "MountOfSaturn2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " "
        CType(Me.K14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.K12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.K16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.K15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.K13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.K11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.K10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.K9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents K14 As System.Windows.Forms.PictureBox
    Friend WithEvents K12 As System.Windows.Forms.PictureBox
    Friend WithEvents K16 As System.Windows.Forms.PictureBox
    Friend WithEvents K15 As System.Windows.Forms.PictureBox
    Friend WithEvents K13 As System.Windows.Forms.PictureBox
    Friend WithEvents K11 As System.Windows.Forms.PictureBox
    Friend WithEvents K9 As System.Windows.Forms.PictureBox
    Friend WithEvents BtnPrv As System.Windows.Forms.Button
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents CK16 As System.Windows.Forms.CheckBox
    Friend WithEvents CK15 As System.Windows.Forms.CheckBox
    Friend WithEvents CK14 As System.Windows.Forms.CheckBox
    Friend WithEvents CK13 As System.Windows.Forms.CheckBox
    Friend WithEvents CK12 As System.Windows.Forms.CheckBox
    Friend WithEvents CK11 As System.Windows.Forms.CheckBox
    Friend WithEvents CK10 As System.Windows.Forms.CheckBox
    Friend WithEvents CK9 As System.Windows.Forms.CheckBox
    Friend WithEvents BtnClose As System.Windows.Forms.Button
    Friend WithEvents lblHdng As System.Windows.Forms.Label
    Friend WithEvents K10 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnNxt As System.Windows.Forms.Button
End Class
