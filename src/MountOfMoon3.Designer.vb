<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MountOfMoon3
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
        Me.CG20 = New System.Windows.Forms.CheckBox
        Me.CG19 = New System.Windows.Forms.CheckBox
        Me.CG18 = New System.Windows.Forms.CheckBox
        Me.CG17 = New System.Windows.Forms.CheckBox
        Me.BtnClose = New System.Windows.Forms.Button
        Me.lblHdng = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.BtnPrv = New System.Windows.Forms.Button
        Me.G20 = New System.Windows.Forms.PictureBox
        Me.G19 = New System.Windows.Forms.PictureBox
        Me.G18 = New System.Windows.Forms.PictureBox
        Me.G17 = New System.Windows.Forms.PictureBox
        CType(Me.G20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.G19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.G18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.G17, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RichTextBox1
        '
        Me.RichTextBox1.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.RichTextBox1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox1.ForeColor = System.Drawing.Color.Blue
        Me.RichTextBox1.Location = New System.Drawing.Point(74, 429)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.ReadOnly = True
        Me.RichTextBox1.Size = New System.Drawing.Size(564, 74)
        Me.RichTextBox1.TabIndex = 37
        Me.RichTextBox1.Text = ""
        '
        'CG20
        '
        Me.CG20.AutoSize = True
        Me.CG20.Location = New System.Drawing.Point(518, 225)
        Me.CG20.Name = "CG20"
        Me.CG20.Size = New System.Drawing.Size(15, 14)
        Me.CG20.TabIndex = 47
        Me.CG20.UseVisualStyleBackColor = True
        Me.CG20.Visible = False
        '
        'CG19
        '
        Me.CG19.AutoSize = True
        Me.CG19.Location = New System.Drawing.Point(345, 225)
        Me.CG19.Name = "CG19"
        Me.CG19.Size = New System.Drawing.Size(15, 14)
        Me.CG19.TabIndex = 46
        Me.CG19.UseVisualStyleBackColor = True
        Me.CG19.Visible = False
        '
        'CG18
        '
        Me.CG18.AutoSize = True
        Me.CG18.Location = New System.Drawing.Point(177, 225)
        Me.CG18.Name = "CG18"
        Me.CG18.Size = New System.Drawing.Size(15, 14)
        Me.CG18.TabIndex = 45
        Me.CG18.UseVisualStyleBackColor = True
        Me.CG18.Visible = False
        '
        'CG17
        '
        Me.CG17.AutoSize = True
        Me.CG17.Location = New System.Drawing.Point(9, 225)
        Me.CG17.Name = "CG17"
        Me.CG17.Size = New System.Drawing.Size(15, 14)
        Me.CG17.TabIndex = 44
        Me.CG17.UseVisualStyleBackColor = True
        Me.CG17.Visible = False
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
        Me.Button1.Location = New System.Drawing.Point(1, 475)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(69, 23)
        Me.Button1.TabIndex = 62
        Me.Button1.Text = "< Previous"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'BtnPrv
        '
        Me.BtnPrv.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.BtnPrv.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPrv.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.BtnPrv.Location = New System.Drawing.Point(642, 444)
        Me.BtnPrv.Name = "BtnPrv"
        Me.BtnPrv.Size = New System.Drawing.Size(68, 59)
        Me.BtnPrv.TabIndex = 64
        Me.BtnPrv.Text = "Quadrangles"
        Me.BtnPrv.UseVisualStyleBackColor = False
        Me.BtnPrv.Visible = False
        '
        'G20
        '
        Me.G20.Image = Global.Palm_Master.My.Resources.Resources.GGG20
        Me.G20.Location = New System.Drawing.Point(537, 40)
        Me.G20.Name = "G20"
        Me.G20.Size = New System.Drawing.Size(140, 199)
        Me.G20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.G20.TabIndex = 33
        Me.G20.TabStop = False
        '
        'G19
        '
        Me.G19.Image = Global.Palm_Master.My.Resources.Resources.GGG19
        Me.G19.Location = New System.Drawing.Point(364, 44)
        Me.G19.Name = "G19"
        Me.G19.Size = New System.Drawing.Size(140, 195)
        Me.G19.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.G19.TabIndex = 28
        Me.G19.TabStop = False
        '
        'G18
        '
        Me.G18.Image = Global.Palm_Master.My.Resources.Resources.GGG18
        Me.G18.Location = New System.Drawing.Point(195, 44)
        Me.G18.Name = "G18"
        Me.G18.Size = New System.Drawing.Size(140, 195)
        Me.G18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.G18.TabIndex = 27
        Me.G18.TabStop = False
        '
        'G17
        '
        Me.G17.Image = Global.Palm_Master.My.Resources.Resources.GGG17
        Me.G17.Location = New System.Drawing.Point(26, 44)
        Me.G17.Name = "G17"
        Me.G17.Size = New System.Drawing.Size(140, 195)
        Me.G17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.G17.TabIndex = 26
        Me.G17.TabStop = False
        '
        'MountOfMoon3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Bisque
        Me.ClientSize = New System.Drawing.Size(710, 510)
        Me.Controls.Add(Me.BtnPrv)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblHdng)
        Me.Controls.Add(Me.BtnClose)
        Me.Controls.Add(Me.CG20)
        Me.Controls.Add(Me.CG19)
        Me.Controls.Add(Me.CG18)
        Me.Controls.Add(Me.CG17)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.G20)
        Me.Controls.Add(Me.G19)
        Me.Controls.Add(Me.G18)
        Me.Controls.Add(Me.G17)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.Name = "MountOfMoon3"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " "
        CType(Me.G20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.G19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.G18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.G17, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents G20 As System.Windows.Forms.PictureBox
    Friend WithEvents G19 As System.Windows.Forms.PictureBox
    Friend WithEvents G17 As System.Windows.Forms.PictureBox
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents CG20 As System.Windows.Forms.CheckBox
    Friend WithEvents CG19 As System.Windows.Forms.CheckBox
    Friend WithEvents CG18 As System.Windows.Forms.CheckBox
    Friend WithEvents CG17 As System.Windows.Forms.CheckBox
    Friend WithEvents BtnClose As System.Windows.Forms.Button
    Friend WithEvents lblHdng As System.Windows.Forms.Label
    Friend WithEvents G18 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents BtnPrv As System.Windows.Forms.Button
End Class
