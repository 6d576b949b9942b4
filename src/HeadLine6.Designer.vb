<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class HeadLine6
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
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox
        Me.CH47 = New System.Windows.Forms.CheckBox
        Me.CH46 = New System.Windows.Forms.CheckBox
        Me.CH45 = New System.Windows.Forms.CheckBox
        Me.CH44 = New System.Windows.Forms.CheckBox
        Me.CH43 = New System.Windows.Forms.CheckBox
        Me.CH42 = New System.Windows.Forms.CheckBox
        Me.CH41 = New System.Windows.Forms.CheckBox
        Me.BtnClose = New System.Windows.Forms.Button
        Me.lblHdng = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.H46 = New System.Windows.Forms.PictureBox
        Me.H44 = New System.Windows.Forms.PictureBox
        Me.H47 = New System.Windows.Forms.PictureBox
        Me.H45 = New System.Windows.Forms.PictureBox
        Me.H43 = New System.Windows.Forms.PictureBox
        Me.H42 = New System.Windows.Forms.PictureBox
        Me.H41 = New System.Windows.Forms.PictureBox
        Me.btnNxt = New System.Windows.Forms.Button
        CType(Me.H46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.H44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.H47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.H45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.H43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.H42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.H41, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BtnPrv
        '
        Me.BtnPrv.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.BtnPrv.Location = New System.Drawing.Point(-1, 475)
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
        Me.RichTextBox1.Location = New System.Drawing.Point(78, 431)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.ReadOnly = True
        Me.RichTextBox1.Size = New System.Drawing.Size(564, 74)
        Me.RichTextBox1.TabIndex = 37
        Me.RichTextBox1.Text = ""
        '
        'CH47
        '
        Me.CH47.AutoSize = True
        Me.CH47.Location = New System.Drawing.Point(465, 395)
        Me.CH47.Name = "CH47"
        Me.CH47.Size = New System.Drawing.Size(15, 14)
        Me.CH47.TabIndex = 50
        Me.CH47.UseVisualStyleBackColor = True
        Me.CH47.Visible = False
        '
        'CH46
        '
        Me.CH46.AutoSize = True
        Me.CH46.Location = New System.Drawing.Point(276, 395)
        Me.CH46.Name = "CH46"
        Me.CH46.Size = New System.Drawing.Size(15, 14)
        Me.CH46.TabIndex = 49
        Me.CH46.UseVisualStyleBackColor = True
        Me.CH46.Visible = False
        '
        'CH45
        '
        Me.CH45.AutoSize = True
        Me.CH45.Location = New System.Drawing.Point(81, 395)
        Me.CH45.Name = "CH45"
        Me.CH45.Size = New System.Drawing.Size(15, 14)
        Me.CH45.TabIndex = 48
        Me.CH45.UseVisualStyleBackColor = True
        Me.CH45.Visible = False
        '
        'CH44
        '
        Me.CH44.AutoSize = True
        Me.CH44.Location = New System.Drawing.Point(528, 193)
        Me.CH44.Name = "CH44"
        Me.CH44.Size = New System.Drawing.Size(15, 14)
        Me.CH44.TabIndex = 47
        Me.CH44.UseVisualStyleBackColor = True
        Me.CH44.Visible = False
        '
        'CH43
        '
        Me.CH43.AutoSize = True
        Me.CH43.Location = New System.Drawing.Point(355, 193)
        Me.CH43.Name = "CH43"
        Me.CH43.Size = New System.Drawing.Size(15, 14)
        Me.CH43.TabIndex = 46
        Me.CH43.UseVisualStyleBackColor = True
        Me.CH43.Visible = False
        '
        'CH42
        '
        Me.CH42.AutoSize = True
        Me.CH42.Location = New System.Drawing.Point(187, 193)
        Me.CH42.Name = "CH42"
        Me.CH42.Size = New System.Drawing.Size(15, 14)
        Me.CH42.TabIndex = 45
        Me.CH42.UseVisualStyleBackColor = True
        Me.CH42.Visible = False
        '
        'CH41
        '
        Me.CH41.AutoSize = True
        Me.CH41.Location = New System.Drawing.Point(19, 193)
        Me.CH41.Name = "CH41"
        Me.CH41.Size = New System.Drawing.Size(15, 14)
        Me.CH41.TabIndex = 44
        Me.CH41.UseVisualStyleBackColor = True
        Me.CH41.Visible = False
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
        Me.lblHdng.BackColor = System.Drawing.Color.Transparent
        Me.lblHdng.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHdng.ForeColor = System.Drawing.Color.Red
        Me.lblHdng.Location = New System.Drawing.Point(20, 412)
        Me.lblHdng.Name = "lblHdng"
        Me.lblHdng.Size = New System.Drawing.Size(675, 19)
        Me.lblHdng.TabIndex = 59
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Bisque
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Gray
        Me.Label1.Location = New System.Drawing.Point(4, 4)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(82, 17)
        Me.Label1.TabIndex = 61
        Me.Label1.Text = "Head Lines"
        '
        'H46
        '
        Me.H46.Image = My.Resources.Resources.HL46
        Me.H46.Location = New System.Drawing.Point(294, 217)
        Me.H46.Name = "H46"
        Me.H46.Size = New System.Drawing.Size(140, 201)
        Me.H46.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.H46.TabIndex = 34
        Me.H46.TabStop = False
        '
        'H44
        '
        Me.H44.Image = My.Resources.Resources.HL44
        Me.H44.Location = New System.Drawing.Point(547, 4)
        Me.H44.Name = "H44"
        Me.H44.Size = New System.Drawing.Size(140, 210)
        Me.H44.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.H44.TabIndex = 33
        Me.H44.TabStop = False
        '
        'H47
        '
        Me.H47.Image = My.Resources.Resources.HL47
        Me.H47.Location = New System.Drawing.Point(485, 218)
        Me.H47.Name = "H47"
        Me.H47.Size = New System.Drawing.Size(140, 201)
        Me.H47.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.H47.TabIndex = 31
        Me.H47.TabStop = False
        '
        'H45
        '
        Me.H45.Image = My.Resources.Resources.HL45
        Me.H45.Location = New System.Drawing.Point(98, 215)
        Me.H45.Name = "H45"
        Me.H45.Size = New System.Drawing.Size(140, 201)
        Me.H45.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.H45.TabIndex = 30
        Me.H45.TabStop = False
        '
        'H43
        '
        Me.H43.Image = My.Resources.Resources.HL43
        Me.H43.Location = New System.Drawing.Point(374, 6)
        Me.H43.Name = "H43"
        Me.H43.Size = New System.Drawing.Size(140, 210)
        Me.H43.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.H43.TabIndex = 28
        Me.H43.TabStop = False
        '
        'H42
        '
        Me.H42.Image = My.Resources.Resources.HL42
        Me.H42.Location = New System.Drawing.Point(205, 6)
        Me.H42.Name = "H42"
        Me.H42.Size = New System.Drawing.Size(140, 210)
        Me.H42.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.H42.TabIndex = 27
        Me.H42.TabStop = False
        '
        'H41
        '
        Me.H41.Image = My.Resources.Resources.HL41
        Me.H41.Location = New System.Drawing.Point(36, 6)
        Me.H41.Name = "H41"
        Me.H41.Size = New System.Drawing.Size(140, 210)
        Me.H41.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.H41.TabIndex = 26
        Me.H41.TabStop = False
        '
        'btnNxt
        '
        Me.btnNxt.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btnNxt.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNxt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnNxt.Location = New System.Drawing.Point(646, 417)
        Me.btnNxt.Name = "btnNxt"
        Me.btnNxt.Size = New System.Drawing.Size(64, 88)
        Me.btnNxt.TabIndex = 62
        Me.btnNxt.Text = "Head Line Joined To Life Line"
        Me.btnNxt.UseVisualStyleBackColor = False
        '
        'HeadLine6
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Bisque
        Me.ClientSize = New System.Drawing.Size(710, 512)
        Me.Controls.Add(Me.btnNxt)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblHdng)
        Me.Controls.Add(Me.BtnClose)
        Me.Controls.Add(Me.CH47)
        Me.Controls.Add(Me.CH46)
        Me.Controls.Add(Me.CH45)
        Me.Controls.Add(Me.CH44)
        Me.Controls.Add(Me.CH43)
        Me.Controls.Add(Me.CH42)
        Me.Controls.Add(Me.CH41)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.BtnPrv)
        Me.Controls.Add(Me.H46)
        Me.Controls.Add(Me.H44)
        Me.Controls.Add(Me.H47)
        Me.Controls.Add(Me.H45)
        Me.Controls.Add(Me.H43)
        Me.Controls.Add(Me.H42)
        Me.Controls.Add(Me.H41)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.Name = "HeadLine6"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " "
        CType(Me.H46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.H44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.H47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.H45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.H43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.H42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.H41, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents H46 As System.Windows.Forms.PictureBox
    Friend WithEvents H44 As System.Windows.Forms.PictureBox
    Friend WithEvents H47 As System.Windows.Forms.PictureBox
    Friend WithEvents H45 As System.Windows.Forms.PictureBox
    Friend WithEvents H43 As System.Windows.Forms.PictureBox
    Friend WithEvents H41 As System.Windows.Forms.PictureBox
    Friend WithEvents BtnPrv As System.Windows.Forms.Button
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents CH47 As System.Windows.Forms.CheckBox
    Friend WithEvents CH46 As System.Windows.Forms.CheckBox
    Friend WithEvents CH45 As System.Windows.Forms.CheckBox
    Friend WithEvents CH44 As System.Windows.Forms.CheckBox
    Friend WithEvents CH43 As System.Windows.Forms.CheckBox
    Friend WithEvents CH42 As System.Windows.Forms.CheckBox
    Friend WithEvents CH41 As System.Windows.Forms.CheckBox
    Friend WithEvents BtnClose As System.Windows.Forms.Button
    Friend WithEvents lblHdng As System.Windows.Forms.Label
    Friend WithEvents H42 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnNxt As System.Windows.Forms.Button
End Class
