<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MountOfMoon2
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
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox
        Me.CG16 = New System.Windows.Forms.CheckBox
        Me.CG15 = New System.Windows.Forms.CheckBox
        Me.CG14 = New System.Windows.Forms.CheckBox
        Me.CG13 = New System.Windows.Forms.CheckBox
        Me.CG12 = New System.Windows.Forms.CheckBox
        Me.CG11 = New System.Windows.Forms.CheckBox
        Me.CG10 = New System.Windows.Forms.CheckBox
        Me.CG9 = New System.Windows.Forms.CheckBox
        Me.BtnClose = New System.Windows.Forms.Button
        Me.lblHdng = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.btnNxt = New System.Windows.Forms.Button
        Me.G14 = New System.Windows.Forms.PictureBox
        Me.G12 = New System.Windows.Forms.PictureBox
        Me.G16 = New System.Windows.Forms.PictureBox
        Me.G15 = New System.Windows.Forms.PictureBox
        Me.G13 = New System.Windows.Forms.PictureBox
        Me.G11 = New System.Windows.Forms.PictureBox
        Me.G10 = New System.Windows.Forms.PictureBox
        Me.G9 = New System.Windows.Forms.PictureBox
        CType(Me.G14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.G12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.G16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.G15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.G13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.G11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.G10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.G9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        'CG16
        '
        Me.CG16.AutoSize = True
        Me.CG16.Location = New System.Drawing.Point(528, 391)
        Me.CG16.Name = "CG16"
        Me.CG16.Size = New System.Drawing.Size(15, 14)
        Me.CG16.TabIndex = 51
        Me.CG16.UseVisualStyleBackColor = True
        Me.CG16.Visible = False
        '
        'CG15
        '
        Me.CG15.AutoSize = True
        Me.CG15.Location = New System.Drawing.Point(355, 391)
        Me.CG15.Name = "CG15"
        Me.CG15.Size = New System.Drawing.Size(15, 14)
        Me.CG15.TabIndex = 50
        Me.CG15.UseVisualStyleBackColor = True
        Me.CG15.Visible = False
        '
        'CG14
        '
        Me.CG14.AutoSize = True
        Me.CG14.Location = New System.Drawing.Point(187, 391)
        Me.CG14.Name = "CG14"
        Me.CG14.Size = New System.Drawing.Size(15, 14)
        Me.CG14.TabIndex = 49
        Me.CG14.UseVisualStyleBackColor = True
        Me.CG14.Visible = False
        '
        'CG13
        '
        Me.CG13.AutoSize = True
        Me.CG13.Location = New System.Drawing.Point(19, 391)
        Me.CG13.Name = "CG13"
        Me.CG13.Size = New System.Drawing.Size(15, 14)
        Me.CG13.TabIndex = 48
        Me.CG13.UseVisualStyleBackColor = True
        Me.CG13.Visible = False
        '
        'CG12
        '
        Me.CG12.AutoSize = True
        Me.CG12.Location = New System.Drawing.Point(528, 193)
        Me.CG12.Name = "CG12"
        Me.CG12.Size = New System.Drawing.Size(15, 14)
        Me.CG12.TabIndex = 47
        Me.CG12.UseVisualStyleBackColor = True
        Me.CG12.Visible = False
        '
        'CG11
        '
        Me.CG11.AutoSize = True
        Me.CG11.Location = New System.Drawing.Point(355, 193)
        Me.CG11.Name = "CG11"
        Me.CG11.Size = New System.Drawing.Size(15, 14)
        Me.CG11.TabIndex = 46
        Me.CG11.UseVisualStyleBackColor = True
        Me.CG11.Visible = False
        '
        'CG10
        '
        Me.CG10.AutoSize = True
        Me.CG10.Location = New System.Drawing.Point(187, 193)
        Me.CG10.Name = "CG10"
        Me.CG10.Size = New System.Drawing.Size(15, 14)
        Me.CG10.TabIndex = 45
        Me.CG10.UseVisualStyleBackColor = True
        Me.CG10.Visible = False
        '
        'CG9
        '
        Me.CG9.AutoSize = True
        Me.CG9.Location = New System.Drawing.Point(19, 193)
        Me.CG9.Name = "CG9"
        Me.CG9.Size = New System.Drawing.Size(15, 14)
        Me.CG9.TabIndex = 44
        Me.CG9.UseVisualStyleBackColor = True
        Me.CG9.Visible = False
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
        Me.Label1.Location = New System.Drawing.Point(0, 1)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(96, 15)
        Me.Label1.TabIndex = 61
        Me.Label1.Text = "Mount Of Moon"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button1.Location = New System.Drawing.Point(3, 475)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(69, 23)
        Me.Button1.TabIndex = 62
        Me.Button1.Text = "< Previous"
        Me.Button1.UseVisualStyleBackColor = False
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
        'G14
        '
        Me.G14.Image = My.Resources.Resources.GGG14
        Me.G14.Location = New System.Drawing.Point(205, 210)
        Me.G14.Name = "G14"
        Me.G14.Size = New System.Drawing.Size(140, 197)
        Me.G14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.G14.TabIndex = 34
        Me.G14.TabStop = False
        '
        'G12
        '
        Me.G12.Image = My.Resources.Resources.GGG12
        Me.G12.Location = New System.Drawing.Point(547, 8)
        Me.G12.Name = "G12"
        Me.G12.Size = New System.Drawing.Size(140, 199)
        Me.G12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.G12.TabIndex = 33
        Me.G12.TabStop = False
        '
        'G16
        '
        Me.G16.Image = My.Resources.Resources.GGG16
        Me.G16.Location = New System.Drawing.Point(547, 211)
        Me.G16.Name = "G16"
        Me.G16.Size = New System.Drawing.Size(140, 196)
        Me.G16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.G16.TabIndex = 32
        Me.G16.TabStop = False
        '
        'G15
        '
        Me.G15.Image = My.Resources.Resources.GGG15
        Me.G15.Location = New System.Drawing.Point(375, 210)
        Me.G15.Name = "G15"
        Me.G15.Size = New System.Drawing.Size(140, 197)
        Me.G15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.G15.TabIndex = 31
        Me.G15.TabStop = False
        '
        'G13
        '
        Me.G13.Image = My.Resources.Resources.GGG13
        Me.G13.Location = New System.Drawing.Point(36, 210)
        Me.G13.Name = "G13"
        Me.G13.Size = New System.Drawing.Size(140, 197)
        Me.G13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.G13.TabIndex = 30
        Me.G13.TabStop = False
        '
        'G11
        '
        Me.G11.Image = My.Resources.Resources.GGG11
        Me.G11.Location = New System.Drawing.Point(374, 12)
        Me.G11.Name = "G11"
        Me.G11.Size = New System.Drawing.Size(140, 195)
        Me.G11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.G11.TabIndex = 28
        Me.G11.TabStop = False
        '
        'G10
        '
        Me.G10.Image = My.Resources.Resources.GGG10
        Me.G10.Location = New System.Drawing.Point(205, 12)
        Me.G10.Name = "G10"
        Me.G10.Size = New System.Drawing.Size(140, 195)
        Me.G10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.G10.TabIndex = 27
        Me.G10.TabStop = False
        '
        'G9
        '
        Me.G9.Image = My.Resources.Resources.GGG9
        Me.G9.Location = New System.Drawing.Point(36, 12)
        Me.G9.Name = "G9"
        Me.G9.Size = New System.Drawing.Size(140, 195)
        Me.G9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.G9.TabIndex = 26
        Me.G9.TabStop = False
        '
        'MountOfMoon2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Bisque
        Me.ClientSize = New System.Drawing.Size(710, 510)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblHdng)
        Me.Controls.Add(Me.BtnClose)
        Me.Controls.Add(Me.CG16)
        Me.Controls.Add(Me.CG15)
        Me.Controls.Add(Me.CG14)
        Me.Controls.Add(Me.CG13)
        Me.Controls.Add(Me.CG12)
        Me.Controls.Add(Me.CG11)
        Me.Controls.Add(Me.CG10)
        Me.Controls.Add(Me.CG9)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.btnNxt)
        Me.Controls.Add(Me.G14)
        Me.Controls.Add(Me.G12)
        Me.Controls.Add(Me.G16)
        Me.Controls.Add(Me.G15)
        Me.Controls.Add(Me.G13)
        Me.Controls.Add(Me.G11)
        Me.Controls.Add(Me.G10)
        Me.Controls.Add(Me.G9)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.Name = "MountOfMoon2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " "
        CType(Me.G14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.G12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.G16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.G15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.G13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.G11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.G10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.G9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents G14 As System.Windows.Forms.PictureBox
    Friend WithEvents G12 As System.Windows.Forms.PictureBox
    Friend WithEvents G16 As System.Windows.Forms.PictureBox
    Friend WithEvents G15 As System.Windows.Forms.PictureBox
    Friend WithEvents G13 As System.Windows.Forms.PictureBox
    Friend WithEvents G11 As System.Windows.Forms.PictureBox
    Friend WithEvents G9 As System.Windows.Forms.PictureBox
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents CG16 As System.Windows.Forms.CheckBox
    Friend WithEvents CG15 As System.Windows.Forms.CheckBox
    Friend WithEvents CG14 As System.Windows.Forms.CheckBox
    Friend WithEvents CG13 As System.Windows.Forms.CheckBox
    Friend WithEvents CG12 As System.Windows.Forms.CheckBox
    Friend WithEvents CG11 As System.Windows.Forms.CheckBox
    Friend WithEvents CG10 As System.Windows.Forms.CheckBox
    Friend WithEvents CG9 As System.Windows.Forms.CheckBox
    Friend WithEvents BtnClose As System.Windows.Forms.Button
    Friend WithEvents lblHdng As System.Windows.Forms.Label
    Friend WithEvents G10 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents btnNxt As System.Windows.Forms.Button
End Class
