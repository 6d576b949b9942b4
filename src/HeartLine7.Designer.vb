<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class HeartLine7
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
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.CHR55 = New System.Windows.Forms.CheckBox()
        Me.CHR54 = New System.Windows.Forms.CheckBox()
        Me.CHR53 = New System.Windows.Forms.CheckBox()
        Me.CHR52 = New System.Windows.Forms.CheckBox()
        Me.CHR51 = New System.Windows.Forms.CheckBox()
        Me.CHR50 = New System.Windows.Forms.CheckBox()
        Me.CHR49 = New System.Windows.Forms.CheckBox()
        Me.BtnClose = New System.Windows.Forms.Button()
        Me.lblHdng = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.BtnPrv = New System.Windows.Forms.Button()
        Me.HR54 = New System.Windows.Forms.PictureBox()
        Me.HR52 = New System.Windows.Forms.PictureBox()
        Me.HR55 = New System.Windows.Forms.PictureBox()
        Me.HR53 = New System.Windows.Forms.PictureBox()
        Me.HR51 = New System.Windows.Forms.PictureBox()
        Me.HR50 = New System.Windows.Forms.PictureBox()
        Me.HR49 = New System.Windows.Forms.PictureBox()
        Me.btnNxt = New System.Windows.Forms.Button()
        CType(Me.HR54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HR52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HR55, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HR53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HR51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HR50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HR49, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'CHR55
        '
        Me.CHR55.AutoSize = True
        Me.CHR55.Location = New System.Drawing.Point(436, 391)
        Me.CHR55.Name = "CHR55"
        Me.CHR55.Size = New System.Drawing.Size(15, 14)
        Me.CHR55.TabIndex = 50
        Me.CHR55.UseVisualStyleBackColor = True
        Me.CHR55.Visible = False
        '
        'CHR54
        '
        Me.CHR54.AutoSize = True
        Me.CHR54.Location = New System.Drawing.Point(259, 391)
        Me.CHR54.Name = "CHR54"
        Me.CHR54.Size = New System.Drawing.Size(15, 14)
        Me.CHR54.TabIndex = 49
        Me.CHR54.UseVisualStyleBackColor = True
        Me.CHR54.Visible = False
        '
        'CHR53
        '
        Me.CHR53.AutoSize = True
        Me.CHR53.Location = New System.Drawing.Point(83, 391)
        Me.CHR53.Name = "CHR53"
        Me.CHR53.Size = New System.Drawing.Size(15, 14)
        Me.CHR53.TabIndex = 48
        Me.CHR53.UseVisualStyleBackColor = True
        Me.CHR53.Visible = False
        '
        'CHR52
        '
        Me.CHR52.AutoSize = True
        Me.CHR52.Location = New System.Drawing.Point(528, 193)
        Me.CHR52.Name = "CHR52"
        Me.CHR52.Size = New System.Drawing.Size(15, 14)
        Me.CHR52.TabIndex = 47
        Me.CHR52.UseVisualStyleBackColor = True
        Me.CHR52.Visible = False
        '
        'CHR51
        '
        Me.CHR51.AutoSize = True
        Me.CHR51.Location = New System.Drawing.Point(355, 193)
        Me.CHR51.Name = "CHR51"
        Me.CHR51.Size = New System.Drawing.Size(15, 14)
        Me.CHR51.TabIndex = 46
        Me.CHR51.UseVisualStyleBackColor = True
        Me.CHR51.Visible = False
        '
        'CHR50
        '
        Me.CHR50.AutoSize = True
        Me.CHR50.Location = New System.Drawing.Point(187, 193)
        Me.CHR50.Name = "CHR50"
        Me.CHR50.Size = New System.Drawing.Size(15, 14)
        Me.CHR50.TabIndex = 45
        Me.CHR50.UseVisualStyleBackColor = True
        Me.CHR50.Visible = False
        '
        'CHR49
        '
        Me.CHR49.AutoSize = True
        Me.CHR49.Location = New System.Drawing.Point(19, 193)
        Me.CHR49.Name = "CHR49"
        Me.CHR49.Size = New System.Drawing.Size(15, 14)
        Me.CHR49.TabIndex = 44
        Me.CHR49.UseVisualStyleBackColor = True
        Me.CHR49.Visible = False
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
        'HR54
        '
        Me.HR54.Image = My.Resources.Resources.HR55
        Me.HR54.Location = New System.Drawing.Point(277, 210)
        Me.HR54.Name = "HR54"
        Me.HR54.Size = New System.Drawing.Size(151, 197)
        Me.HR54.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.HR54.TabIndex = 34
        Me.HR54.TabStop = False
        '
        'HR52
        '
        Me.HR52.Image = My.Resources.Resources.HR53
        Me.HR52.Location = New System.Drawing.Point(547, 8)
        Me.HR52.Name = "HR52"
        Me.HR52.Size = New System.Drawing.Size(140, 199)
        Me.HR52.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.HR52.TabIndex = 33
        Me.HR52.TabStop = False
        '
        'HR55
        '
        Me.HR55.Image = My.Resources.Resources.HR56
        Me.HR55.Location = New System.Drawing.Point(456, 210)
        Me.HR55.Name = "HR55"
        Me.HR55.Size = New System.Drawing.Size(151, 197)
        Me.HR55.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.HR55.TabIndex = 31
        Me.HR55.TabStop = False
        '
        'HR53
        '
        Me.HR53.Image = My.Resources.Resources.HR54
        Me.HR53.Location = New System.Drawing.Point(100, 210)
        Me.HR53.Name = "HR53"
        Me.HR53.Size = New System.Drawing.Size(151, 197)
        Me.HR53.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.HR53.TabIndex = 30
        Me.HR53.TabStop = False
        '
        'HR51
        '
        Me.HR51.Image = My.Resources.Resources.HR52
        Me.HR51.Location = New System.Drawing.Point(374, 12)
        Me.HR51.Name = "HR51"
        Me.HR51.Size = New System.Drawing.Size(140, 195)
        Me.HR51.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.HR51.TabIndex = 28
        Me.HR51.TabStop = False
        '
        'HR50
        '
        Me.HR50.Image = My.Resources.Resources.HR51
        Me.HR50.Location = New System.Drawing.Point(205, 12)
        Me.HR50.Name = "HR50"
        Me.HR50.Size = New System.Drawing.Size(140, 195)
        Me.HR50.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.HR50.TabIndex = 27
        Me.HR50.TabStop = False
        '
        'HR49
        '
        Me.HR49.Image = My.Resources.Resources.HR50
        Me.HR49.Location = New System.Drawing.Point(36, 12)
        Me.HR49.Name = "HR49"
        Me.HR49.Size = New System.Drawing.Size(140, 195)
        Me.HR49.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.HR49.TabIndex = 26
        Me.HR49.TabStop = False
        '
        'btnNxt
        '
        Me.btnNxt.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btnNxt.Font = New System.Drawing.Font("Comic Sans MS", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNxt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnNxt.Location = New System.Drawing.Point(643, 445)
        Me.btnNxt.Name = "btnNxt"
        Me.btnNxt.Size = New System.Drawing.Size(67, 56)
        Me.btnNxt.TabIndex = 68
        Me.btnNxt.Text = "Fate Line"
        Me.btnNxt.UseVisualStyleBackColor = False
        '
        'HeartLine7
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Bisque
        Me.ClientSize = New System.Drawing.Size(710, 510)
        Me.Controls.Add(Me.btnNxt)
        Me.Controls.Add(Me.BtnPrv)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblHdng)
        Me.Controls.Add(Me.BtnClose)
        Me.Controls.Add(Me.CHR55)
        Me.Controls.Add(Me.CHR54)
        Me.Controls.Add(Me.CHR53)
        Me.Controls.Add(Me.CHR52)
        Me.Controls.Add(Me.CHR51)
        Me.Controls.Add(Me.CHR50)
        Me.Controls.Add(Me.CHR49)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.HR54)
        Me.Controls.Add(Me.HR52)
        Me.Controls.Add(Me.HR55)
        Me.Controls.Add(Me.HR53)
        Me.Controls.Add(Me.HR51)
        Me.Controls.Add(Me.HR50)
        Me.Controls.Add(Me.HR49)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.Name = "HeartLine7"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " "
        CType(Me.HR54, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HR52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HR55, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HR53, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HR51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HR50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HR49, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents HR54 As System.Windows.Forms.PictureBox
    Friend WithEvents HR52 As System.Windows.Forms.PictureBox
    Friend WithEvents HR55 As System.Windows.Forms.PictureBox
    Friend WithEvents HR53 As System.Windows.Forms.PictureBox
    Friend WithEvents HR51 As System.Windows.Forms.PictureBox
    Friend WithEvents HR49 As System.Windows.Forms.PictureBox
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents CHR55 As System.Windows.Forms.CheckBox
    Friend WithEvents CHR54 As System.Windows.Forms.CheckBox
    Friend WithEvents CHR53 As System.Windows.Forms.CheckBox
    Friend WithEvents CHR52 As System.Windows.Forms.CheckBox
    Friend WithEvents CHR51 As System.Windows.Forms.CheckBox
    Friend WithEvents CHR50 As System.Windows.Forms.CheckBox
    Friend WithEvents CHR49 As System.Windows.Forms.CheckBox
    Friend WithEvents BtnClose As System.Windows.Forms.Button
    Friend WithEvents lblHdng As System.Windows.Forms.Label
    Friend WithEvents HR50 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BtnPrv As System.Windows.Forms.Button
    Friend WithEvents btnNxt As System.Windows.Forms.Button
End Class
