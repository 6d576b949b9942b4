<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SunLine6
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
        Me.CS48 = New System.Windows.Forms.CheckBox()
        Me.CS47 = New System.Windows.Forms.CheckBox()
        Me.CS46 = New System.Windows.Forms.CheckBox()
        Me.CS45 = New System.Windows.Forms.CheckBox()
        Me.CS44 = New System.Windows.Forms.CheckBox()
        Me.CS43 = New System.Windows.Forms.CheckBox()
        Me.CS42 = New System.Windows.Forms.CheckBox()
        Me.CS41 = New System.Windows.Forms.CheckBox()
        Me.BtnClose = New System.Windows.Forms.Button()
        Me.lblHdng = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.S46 = New System.Windows.Forms.PictureBox()
        Me.S44 = New System.Windows.Forms.PictureBox()
        Me.S48 = New System.Windows.Forms.PictureBox()
        Me.S47 = New System.Windows.Forms.PictureBox()
        Me.S45 = New System.Windows.Forms.PictureBox()
        Me.S43 = New System.Windows.Forms.PictureBox()
        Me.S42 = New System.Windows.Forms.PictureBox()
        Me.S41 = New System.Windows.Forms.PictureBox()
        Me.btnNxt = New System.Windows.Forms.Button()
        CType(Me.S46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.S44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.S48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.S47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.S45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.S43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.S42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.S41, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'CS48
        '
        Me.CS48.AutoSize = True
        Me.CS48.Location = New System.Drawing.Point(528, 391)
        Me.CS48.Name = "CS48"
        Me.CS48.Size = New System.Drawing.Size(15, 14)
        Me.CS48.TabIndex = 51
        Me.CS48.UseVisualStyleBackColor = True
        Me.CS48.Visible = False
        '
        'CS47
        '
        Me.CS47.AutoSize = True
        Me.CS47.Location = New System.Drawing.Point(355, 391)
        Me.CS47.Name = "CS47"
        Me.CS47.Size = New System.Drawing.Size(15, 14)
        Me.CS47.TabIndex = 50
        Me.CS47.UseVisualStyleBackColor = True
        Me.CS47.Visible = False
        '
        'CS46
        '
        Me.CS46.AutoSize = True
        Me.CS46.Location = New System.Drawing.Point(187, 391)
        Me.CS46.Name = "CS46"
        Me.CS46.Size = New System.Drawing.Size(15, 14)
        Me.CS46.TabIndex = 49
        Me.CS46.UseVisualStyleBackColor = True
        Me.CS46.Visible = False
        '
        'CS45
        '
        Me.CS45.AutoSize = True
        Me.CS45.Location = New System.Drawing.Point(19, 391)
        Me.CS45.Name = "CS45"
        Me.CS45.Size = New System.Drawing.Size(15, 14)
        Me.CS45.TabIndex = 48
        Me.CS45.UseVisualStyleBackColor = True
        Me.CS45.Visible = False
        '
        'CS44
        '
        Me.CS44.AutoSize = True
        Me.CS44.Location = New System.Drawing.Point(528, 193)
        Me.CS44.Name = "CS44"
        Me.CS44.Size = New System.Drawing.Size(15, 14)
        Me.CS44.TabIndex = 47
        Me.CS44.UseVisualStyleBackColor = True
        Me.CS44.Visible = False
        '
        'CS43
        '
        Me.CS43.AutoSize = True
        Me.CS43.Location = New System.Drawing.Point(355, 193)
        Me.CS43.Name = "CS43"
        Me.CS43.Size = New System.Drawing.Size(15, 14)
        Me.CS43.TabIndex = 46
        Me.CS43.UseVisualStyleBackColor = True
        Me.CS43.Visible = False
        '
        'CS42
        '
        Me.CS42.AutoSize = True
        Me.CS42.Location = New System.Drawing.Point(187, 193)
        Me.CS42.Name = "CS42"
        Me.CS42.Size = New System.Drawing.Size(15, 14)
        Me.CS42.TabIndex = 45
        Me.CS42.UseVisualStyleBackColor = True
        Me.CS42.Visible = False
        '
        'CS41
        '
        Me.CS41.AutoSize = True
        Me.CS41.Location = New System.Drawing.Point(19, 193)
        Me.CS41.Name = "CS41"
        Me.CS41.Size = New System.Drawing.Size(15, 14)
        Me.CS41.TabIndex = 44
        Me.CS41.UseVisualStyleBackColor = True
        Me.CS41.Visible = False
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
        Me.Label1.Size = New System.Drawing.Size(73, 17)
        Me.Label1.TabIndex = 61
        Me.Label1.Text = "Sun Lines"
        '
        'S46
        '
        Me.S46.Image = My.Resources.Resources.S46
        Me.S46.Location = New System.Drawing.Point(205, 213)
        Me.S46.Name = "S46"
        Me.S46.Size = New System.Drawing.Size(140, 195)
        Me.S46.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.S46.TabIndex = 34
        Me.S46.TabStop = False
        '
        'S44
        '
        Me.S44.Image = My.Resources.Resources.S44
        Me.S44.Location = New System.Drawing.Point(547, 12)
        Me.S44.Name = "S44"
        Me.S44.Size = New System.Drawing.Size(140, 195)
        Me.S44.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.S44.TabIndex = 33
        Me.S44.TabStop = False
        '
        'S48
        '
        Me.S48.Image = My.Resources.Resources.S48
        Me.S48.Location = New System.Drawing.Point(547, 213)
        Me.S48.Name = "S48"
        Me.S48.Size = New System.Drawing.Size(140, 195)
        Me.S48.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.S48.TabIndex = 32
        Me.S48.TabStop = False
        '
        'S47
        '
        Me.S47.Image = My.Resources.Resources.S47
        Me.S47.Location = New System.Drawing.Point(375, 213)
        Me.S47.Name = "S47"
        Me.S47.Size = New System.Drawing.Size(140, 195)
        Me.S47.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.S47.TabIndex = 31
        Me.S47.TabStop = False
        '
        'S45
        '
        Me.S45.Image = My.Resources.Resources.S45
        Me.S45.Location = New System.Drawing.Point(36, 213)
        Me.S45.Name = "S45"
        Me.S45.Size = New System.Drawing.Size(140, 195)
        Me.S45.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.S45.TabIndex = 30
        Me.S45.TabStop = False
        '
        'S43
        '
        Me.S43.Image = My.Resources.Resources.S43
        Me.S43.Location = New System.Drawing.Point(374, 12)
        Me.S43.Name = "S43"
        Me.S43.Size = New System.Drawing.Size(140, 195)
        Me.S43.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.S43.TabIndex = 28
        Me.S43.TabStop = False
        '
        'S42
        '
        Me.S42.Image = My.Resources.Resources.S42
        Me.S42.Location = New System.Drawing.Point(205, 12)
        Me.S42.Name = "S42"
        Me.S42.Size = New System.Drawing.Size(140, 195)
        Me.S42.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.S42.TabIndex = 27
        Me.S42.TabStop = False
        '
        'S41
        '
        Me.S41.Image = My.Resources.Resources.S41
        Me.S41.Location = New System.Drawing.Point(36, 12)
        Me.S41.Name = "S41"
        Me.S41.Size = New System.Drawing.Size(140, 195)
        Me.S41.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.S41.TabIndex = 26
        Me.S41.TabStop = False
        '
        'btnNxt
        '
        Me.btnNxt.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btnNxt.Font = New System.Drawing.Font("Comic Sans MS", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNxt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnNxt.Location = New System.Drawing.Point(645, 442)
        Me.btnNxt.Name = "btnNxt"
        Me.btnNxt.Size = New System.Drawing.Size(62, 62)
        Me.btnNxt.TabIndex = 67
        Me.btnNxt.Text = "Mars Line"
        Me.btnNxt.UseVisualStyleBackColor = False
        '
        'SunLine6
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Bisque
        Me.ClientSize = New System.Drawing.Size(710, 512)
        Me.Controls.Add(Me.btnNxt)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblHdng)
        Me.Controls.Add(Me.BtnClose)
        Me.Controls.Add(Me.CS48)
        Me.Controls.Add(Me.CS47)
        Me.Controls.Add(Me.CS46)
        Me.Controls.Add(Me.CS45)
        Me.Controls.Add(Me.CS44)
        Me.Controls.Add(Me.CS43)
        Me.Controls.Add(Me.CS42)
        Me.Controls.Add(Me.CS41)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.BtnPrv)
        Me.Controls.Add(Me.S46)
        Me.Controls.Add(Me.S44)
        Me.Controls.Add(Me.S48)
        Me.Controls.Add(Me.S47)
        Me.Controls.Add(Me.S45)
        Me.Controls.Add(Me.S43)
        Me.Controls.Add(Me.S42)
        Me.Controls.Add(Me.S41)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.Name = "SunLine6"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " "
        CType(Me.S46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.S44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.S48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.S47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.S45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.S43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.S42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.S41, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents S46 As System.Windows.Forms.PictureBox
    Friend WithEvents S44 As System.Windows.Forms.PictureBox
    Friend WithEvents S48 As System.Windows.Forms.PictureBox
    Friend WithEvents S47 As System.Windows.Forms.PictureBox
    Friend WithEvents S45 As System.Windows.Forms.PictureBox
    Friend WithEvents S43 As System.Windows.Forms.PictureBox
    Friend WithEvents S41 As System.Windows.Forms.PictureBox
    Friend WithEvents BtnPrv As System.Windows.Forms.Button
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents CS48 As System.Windows.Forms.CheckBox
    Friend WithEvents CS47 As System.Windows.Forms.CheckBox
    Friend WithEvents CS46 As System.Windows.Forms.CheckBox
    Friend WithEvents CS45 As System.Windows.Forms.CheckBox
    Friend WithEvents CS44 As System.Windows.Forms.CheckBox
    Friend WithEvents CS43 As System.Windows.Forms.CheckBox
    Friend WithEvents CS42 As System.Windows.Forms.CheckBox
    Friend WithEvents CS41 As System.Windows.Forms.CheckBox
    Friend WithEvents BtnClose As System.Windows.Forms.Button
    Friend WithEvents lblHdng As System.Windows.Forms.Label
    Friend WithEvents S42 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnNxt As System.Windows.Forms.Button
End Class
