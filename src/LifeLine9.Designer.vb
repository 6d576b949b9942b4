<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LifeLine9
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
        Me.BtnPrv = New System.Windows.Forms.Button
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox
        Me.C72 = New System.Windows.Forms.CheckBox
        Me.C71 = New System.Windows.Forms.CheckBox
        Me.C70 = New System.Windows.Forms.CheckBox
        Me.C69 = New System.Windows.Forms.CheckBox
        Me.C68 = New System.Windows.Forms.CheckBox
        Me.C67 = New System.Windows.Forms.CheckBox
        Me.C66 = New System.Windows.Forms.CheckBox
        Me.C65 = New System.Windows.Forms.CheckBox
        Me.BtnClose = New System.Windows.Forms.Button
        Me.lblHdng = New System.Windows.Forms.Label
        Me.P70 = New System.Windows.Forms.PictureBox
        Me.P68 = New System.Windows.Forms.PictureBox
        Me.P72 = New System.Windows.Forms.PictureBox
        Me.P71 = New System.Windows.Forms.PictureBox
        Me.P69 = New System.Windows.Forms.PictureBox
        Me.P67 = New System.Windows.Forms.PictureBox
        Me.P66 = New System.Windows.Forms.PictureBox
        Me.P65 = New System.Windows.Forms.PictureBox
        Me.Label1 = New System.Windows.Forms.Label
        CType(Me.P70, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P68, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P72, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P71, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P69, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P67, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P66, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P65, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnNxt
        '
        Me.btnNxt.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btnNxt.Location = New System.Drawing.Point(648, 478)
        Me.btnNxt.Name = "btnNxt"
        Me.btnNxt.Size = New System.Drawing.Size(62, 23)
        Me.btnNxt.TabIndex = 35
        Me.btnNxt.Text = "Next >"
        Me.btnNxt.UseVisualStyleBackColor = False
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
        'C72
        '
        Me.C72.AutoSize = True
        Me.C72.Location = New System.Drawing.Point(528, 391)
        Me.C72.Name = "C72"
        Me.C72.Size = New System.Drawing.Size(15, 14)
        Me.C72.TabIndex = 51
        Me.C72.UseVisualStyleBackColor = True
        Me.C72.Visible = False
        '
        'C71
        '
        Me.C71.AutoSize = True
        Me.C71.Location = New System.Drawing.Point(355, 391)
        Me.C71.Name = "C71"
        Me.C71.Size = New System.Drawing.Size(15, 14)
        Me.C71.TabIndex = 50
        Me.C71.UseVisualStyleBackColor = True
        Me.C71.Visible = False
        '
        'C70
        '
        Me.C70.AutoSize = True
        Me.C70.Location = New System.Drawing.Point(187, 391)
        Me.C70.Name = "C70"
        Me.C70.Size = New System.Drawing.Size(15, 14)
        Me.C70.TabIndex = 49
        Me.C70.UseVisualStyleBackColor = True
        Me.C70.Visible = False
        '
        'C69
        '
        Me.C69.AutoSize = True
        Me.C69.Location = New System.Drawing.Point(19, 391)
        Me.C69.Name = "C69"
        Me.C69.Size = New System.Drawing.Size(15, 14)
        Me.C69.TabIndex = 48
        Me.C69.UseVisualStyleBackColor = True
        Me.C69.Visible = False
        '
        'C68
        '
        Me.C68.AutoSize = True
        Me.C68.Location = New System.Drawing.Point(528, 193)
        Me.C68.Name = "C68"
        Me.C68.Size = New System.Drawing.Size(15, 14)
        Me.C68.TabIndex = 47
        Me.C68.UseVisualStyleBackColor = True
        Me.C68.Visible = False
        '
        'C67
        '
        Me.C67.AutoSize = True
        Me.C67.Location = New System.Drawing.Point(355, 193)
        Me.C67.Name = "C67"
        Me.C67.Size = New System.Drawing.Size(15, 14)
        Me.C67.TabIndex = 46
        Me.C67.UseVisualStyleBackColor = True
        Me.C67.Visible = False
        '
        'C66
        '
        Me.C66.AutoSize = True
        Me.C66.Location = New System.Drawing.Point(187, 193)
        Me.C66.Name = "C66"
        Me.C66.Size = New System.Drawing.Size(15, 14)
        Me.C66.TabIndex = 45
        Me.C66.UseVisualStyleBackColor = True
        Me.C66.Visible = False
        '
        'C65
        '
        Me.C65.AutoSize = True
        Me.C65.Location = New System.Drawing.Point(19, 193)
        Me.C65.Name = "C65"
        Me.C65.Size = New System.Drawing.Size(15, 14)
        Me.C65.TabIndex = 44
        Me.C65.UseVisualStyleBackColor = True
        Me.C65.Visible = False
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
        'P70
        '
        Me.P70.Image = My.Resources.Resources.LL70
        Me.P70.Location = New System.Drawing.Point(205, 210)
        Me.P70.Name = "P70"
        Me.P70.Size = New System.Drawing.Size(140, 210)
        Me.P70.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.P70.TabIndex = 34
        Me.P70.TabStop = False
        '
        'P68
        '
        Me.P68.Image = My.Resources.Resources.LL68
        Me.P68.Location = New System.Drawing.Point(547, 9)
        Me.P68.Name = "P68"
        Me.P68.Size = New System.Drawing.Size(140, 210)
        Me.P68.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.P68.TabIndex = 33
        Me.P68.TabStop = False
        '
        'P72
        '
        Me.P72.Image = My.Resources.Resources.LL72
        Me.P72.Location = New System.Drawing.Point(547, 214)
        Me.P72.Name = "P72"
        Me.P72.Size = New System.Drawing.Size(140, 210)
        Me.P72.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.P72.TabIndex = 32
        Me.P72.TabStop = False
        '
        'P71
        '
        Me.P71.Image = My.Resources.Resources.LL71
        Me.P71.Location = New System.Drawing.Point(375, 210)
        Me.P71.Name = "P71"
        Me.P71.Size = New System.Drawing.Size(140, 210)
        Me.P71.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.P71.TabIndex = 31
        Me.P71.TabStop = False
        '
        'P69
        '
        Me.P69.Image = My.Resources.Resources.LL69
        Me.P69.Location = New System.Drawing.Point(36, 210)
        Me.P69.Name = "P69"
        Me.P69.Size = New System.Drawing.Size(140, 210)
        Me.P69.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.P69.TabIndex = 30
        Me.P69.TabStop = False
        '
        'P67
        '
        Me.P67.Image = My.Resources.Resources.LL67
        Me.P67.Location = New System.Drawing.Point(374, 12)
        Me.P67.Name = "P67"
        Me.P67.Size = New System.Drawing.Size(140, 210)
        Me.P67.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.P67.TabIndex = 28
        Me.P67.TabStop = False
        '
        'P66
        '
        Me.P66.Image = My.Resources.Resources.LL66
        Me.P66.Location = New System.Drawing.Point(205, 12)
        Me.P66.Name = "P66"
        Me.P66.Size = New System.Drawing.Size(140, 207)
        Me.P66.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.P66.TabIndex = 27
        Me.P66.TabStop = False
        '
        'P65
        '
        Me.P65.Image = My.Resources.Resources.LL65
        Me.P65.Location = New System.Drawing.Point(36, 12)
        Me.P65.Name = "P65"
        Me.P65.Size = New System.Drawing.Size(140, 207)
        Me.P65.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.P65.TabIndex = 26
        Me.P65.TabStop = False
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
        Me.Label1.TabIndex = 60
        Me.Label1.Text = "Life Lines"
        '
        'LifeLine9
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Bisque
        Me.ClientSize = New System.Drawing.Size(710, 512)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblHdng)
        Me.Controls.Add(Me.BtnClose)
        Me.Controls.Add(Me.C72)
        Me.Controls.Add(Me.C71)
        Me.Controls.Add(Me.C70)
        Me.Controls.Add(Me.C69)
        Me.Controls.Add(Me.C68)
        Me.Controls.Add(Me.C67)
        Me.Controls.Add(Me.C66)
        Me.Controls.Add(Me.C65)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.BtnPrv)
        Me.Controls.Add(Me.btnNxt)
        Me.Controls.Add(Me.P70)
        Me.Controls.Add(Me.P68)
        Me.Controls.Add(Me.P72)
        Me.Controls.Add(Me.P71)
        Me.Controls.Add(Me.P69)
        Me.Controls.Add(Me.P67)
        Me.Controls.Add(Me.P66)
        Me.Controls.Add(Me.P65)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.Name = "LifeLine9"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " "
        CType(Me.P70, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P68, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P72, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P71, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P69, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P67, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P66, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P65, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnNxt As System.Windows.Forms.Button
    Friend WithEvents P70 As System.Windows.Forms.PictureBox
    Friend WithEvents P68 As System.Windows.Forms.PictureBox
    Friend WithEvents P72 As System.Windows.Forms.PictureBox
    Friend WithEvents P71 As System.Windows.Forms.PictureBox
    Friend WithEvents P69 As System.Windows.Forms.PictureBox
    Friend WithEvents P67 As System.Windows.Forms.PictureBox
    Friend WithEvents P65 As System.Windows.Forms.PictureBox
    Friend WithEvents BtnPrv As System.Windows.Forms.Button
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents C72 As System.Windows.Forms.CheckBox
    Friend WithEvents C71 As System.Windows.Forms.CheckBox
    Friend WithEvents C70 As System.Windows.Forms.CheckBox
    Friend WithEvents C69 As System.Windows.Forms.CheckBox
    Friend WithEvents C68 As System.Windows.Forms.CheckBox
    Friend WithEvents C67 As System.Windows.Forms.CheckBox
    Friend WithEvents C66 As System.Windows.Forms.CheckBox
    Friend WithEvents C65 As System.Windows.Forms.CheckBox
    Friend WithEvents BtnClose As System.Windows.Forms.Button
    Friend WithEvents lblHdng As System.Windows.Forms.Label
    Friend WithEvents P66 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
