<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Yog12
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
        Me.CC96 = New System.Windows.Forms.CheckBox
        Me.CC95 = New System.Windows.Forms.CheckBox
        Me.CC94 = New System.Windows.Forms.CheckBox
        Me.CC93 = New System.Windows.Forms.CheckBox
        Me.CC92 = New System.Windows.Forms.CheckBox
        Me.CC91 = New System.Windows.Forms.CheckBox
        Me.CC90 = New System.Windows.Forms.CheckBox
        Me.CC89 = New System.Windows.Forms.CheckBox
        Me.BtnClose = New System.Windows.Forms.Button
        Me.lblHdng = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.btnNxt = New System.Windows.Forms.Button
        Me.C94 = New System.Windows.Forms.PictureBox
        Me.C92 = New System.Windows.Forms.PictureBox
        Me.C96 = New System.Windows.Forms.PictureBox
        Me.C95 = New System.Windows.Forms.PictureBox
        Me.C93 = New System.Windows.Forms.PictureBox
        Me.C91 = New System.Windows.Forms.PictureBox
        Me.C90 = New System.Windows.Forms.PictureBox
        Me.C89 = New System.Windows.Forms.PictureBox
        CType(Me.C94, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C92, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C96, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C95, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C93, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C91, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C90, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C89, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'CC96
        '
        Me.CC96.AutoSize = True
        Me.CC96.Location = New System.Drawing.Point(528, 391)
        Me.CC96.Name = "CC96"
        Me.CC96.Size = New System.Drawing.Size(15, 14)
        Me.CC96.TabIndex = 51
        Me.CC96.UseVisualStyleBackColor = True
        Me.CC96.Visible = False
        '
        'CC95
        '
        Me.CC95.AutoSize = True
        Me.CC95.Location = New System.Drawing.Point(355, 391)
        Me.CC95.Name = "CC95"
        Me.CC95.Size = New System.Drawing.Size(15, 14)
        Me.CC95.TabIndex = 50
        Me.CC95.UseVisualStyleBackColor = True
        Me.CC95.Visible = False
        '
        'CC94
        '
        Me.CC94.AutoSize = True
        Me.CC94.Location = New System.Drawing.Point(187, 391)
        Me.CC94.Name = "CC94"
        Me.CC94.Size = New System.Drawing.Size(15, 14)
        Me.CC94.TabIndex = 49
        Me.CC94.UseVisualStyleBackColor = True
        Me.CC94.Visible = False
        '
        'CC93
        '
        Me.CC93.AutoSize = True
        Me.CC93.Location = New System.Drawing.Point(19, 391)
        Me.CC93.Name = "CC93"
        Me.CC93.Size = New System.Drawing.Size(15, 14)
        Me.CC93.TabIndex = 48
        Me.CC93.UseVisualStyleBackColor = True
        Me.CC93.Visible = False
        '
        'CC92
        '
        Me.CC92.AutoSize = True
        Me.CC92.Location = New System.Drawing.Point(528, 193)
        Me.CC92.Name = "CC92"
        Me.CC92.Size = New System.Drawing.Size(15, 14)
        Me.CC92.TabIndex = 47
        Me.CC92.UseVisualStyleBackColor = True
        Me.CC92.Visible = False
        '
        'CC91
        '
        Me.CC91.AutoSize = True
        Me.CC91.Location = New System.Drawing.Point(355, 193)
        Me.CC91.Name = "CC91"
        Me.CC91.Size = New System.Drawing.Size(15, 14)
        Me.CC91.TabIndex = 46
        Me.CC91.UseVisualStyleBackColor = True
        Me.CC91.Visible = False
        '
        'CC90
        '
        Me.CC90.AutoSize = True
        Me.CC90.Location = New System.Drawing.Point(187, 193)
        Me.CC90.Name = "CC90"
        Me.CC90.Size = New System.Drawing.Size(15, 14)
        Me.CC90.TabIndex = 45
        Me.CC90.UseVisualStyleBackColor = True
        Me.CC90.Visible = False
        '
        'CC89
        '
        Me.CC89.AutoSize = True
        Me.CC89.Location = New System.Drawing.Point(19, 193)
        Me.CC89.Name = "CC89"
        Me.CC89.Size = New System.Drawing.Size(15, 14)
        Me.CC89.TabIndex = 44
        Me.CC89.UseVisualStyleBackColor = True
        Me.CC89.Visible = False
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
        Me.Label1.Size = New System.Drawing.Size(41, 17)
        Me.Label1.TabIndex = 61
        Me.Label1.Text = "Yog" & Global.Microsoft.VisualBasic.ChrW(160) & Global.Microsoft.VisualBasic.ChrW(160)
        '
        'btnNxt
        '
        Me.btnNxt.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btnNxt.Location = New System.Drawing.Point(646, 477)
        Me.btnNxt.Name = "btnNxt"
        Me.btnNxt.Size = New System.Drawing.Size(62, 23)
        Me.btnNxt.TabIndex = 68
        Me.btnNxt.Text = "Next >"
        Me.btnNxt.UseVisualStyleBackColor = False
        '
        'C94
        '
        Me.C94.Image = My.Resources.Resources.G94
        Me.C94.Location = New System.Drawing.Point(205, 213)
        Me.C94.Name = "C94"
        Me.C94.Size = New System.Drawing.Size(140, 195)
        Me.C94.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C94.TabIndex = 34
        Me.C94.TabStop = False
        '
        'C92
        '
        Me.C92.Image = My.Resources.Resources.G92
        Me.C92.Location = New System.Drawing.Point(547, 12)
        Me.C92.Name = "C92"
        Me.C92.Size = New System.Drawing.Size(140, 195)
        Me.C92.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C92.TabIndex = 33
        Me.C92.TabStop = False
        '
        'C96
        '
        Me.C96.Image = My.Resources.Resources.G96
        Me.C96.Location = New System.Drawing.Point(547, 213)
        Me.C96.Name = "C96"
        Me.C96.Size = New System.Drawing.Size(140, 195)
        Me.C96.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C96.TabIndex = 32
        Me.C96.TabStop = False
        '
        'C95
        '
        Me.C95.Image = My.Resources.Resources.G95
        Me.C95.Location = New System.Drawing.Point(375, 213)
        Me.C95.Name = "C95"
        Me.C95.Size = New System.Drawing.Size(140, 195)
        Me.C95.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C95.TabIndex = 31
        Me.C95.TabStop = False
        '
        'C93
        '
        Me.C93.Image = My.Resources.Resources.G93
        Me.C93.Location = New System.Drawing.Point(36, 213)
        Me.C93.Name = "C93"
        Me.C93.Size = New System.Drawing.Size(140, 195)
        Me.C93.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C93.TabIndex = 30
        Me.C93.TabStop = False
        '
        'C91
        '
        Me.C91.Image = My.Resources.Resources.G91
        Me.C91.Location = New System.Drawing.Point(374, 12)
        Me.C91.Name = "C91"
        Me.C91.Size = New System.Drawing.Size(140, 195)
        Me.C91.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C91.TabIndex = 28
        Me.C91.TabStop = False
        '
        'C90
        '
        Me.C90.Image = My.Resources.Resources.G90
        Me.C90.Location = New System.Drawing.Point(205, 12)
        Me.C90.Name = "C90"
        Me.C90.Size = New System.Drawing.Size(140, 195)
        Me.C90.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C90.TabIndex = 27
        Me.C90.TabStop = False
        '
        'C89
        '
        Me.C89.Image = My.Resources.Resources.G89
        Me.C89.Location = New System.Drawing.Point(36, 12)
        Me.C89.Name = "C89"
        Me.C89.Size = New System.Drawing.Size(140, 195)
        Me.C89.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C89.TabIndex = 26
        Me.C89.TabStop = False
        '
        'Yog12
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Bisque
        Me.ClientSize = New System.Drawing.Size(710, 512)
        Me.Controls.Add(Me.btnNxt)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblHdng)
        Me.Controls.Add(Me.BtnClose)
        Me.Controls.Add(Me.CC96)
        Me.Controls.Add(Me.CC95)
        Me.Controls.Add(Me.CC94)
        Me.Controls.Add(Me.CC93)
        Me.Controls.Add(Me.CC92)
        Me.Controls.Add(Me.CC91)
        Me.Controls.Add(Me.CC90)
        Me.Controls.Add(Me.CC89)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.BtnPrv)
        Me.Controls.Add(Me.C94)
        Me.Controls.Add(Me.C92)
        Me.Controls.Add(Me.C96)
        Me.Controls.Add(Me.C95)
        Me.Controls.Add(Me.C93)
        Me.Controls.Add(Me.C91)
        Me.Controls.Add(Me.C90)
        Me.Controls.Add(Me.C89)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.Name = "Yog12"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " "
        CType(Me.C94, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C92, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C96, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C95, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C93, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C91, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C90, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C89, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents C94 As System.Windows.Forms.PictureBox
    Friend WithEvents C92 As System.Windows.Forms.PictureBox
    Friend WithEvents C96 As System.Windows.Forms.PictureBox
    Friend WithEvents C95 As System.Windows.Forms.PictureBox
    Friend WithEvents C93 As System.Windows.Forms.PictureBox
    Friend WithEvents C91 As System.Windows.Forms.PictureBox
    Friend WithEvents C89 As System.Windows.Forms.PictureBox
    Friend WithEvents BtnPrv As System.Windows.Forms.Button
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents CC96 As System.Windows.Forms.CheckBox
    Friend WithEvents CC95 As System.Windows.Forms.CheckBox
    Friend WithEvents CC94 As System.Windows.Forms.CheckBox
    Friend WithEvents CC93 As System.Windows.Forms.CheckBox
    Friend WithEvents CC92 As System.Windows.Forms.CheckBox
    Friend WithEvents CC91 As System.Windows.Forms.CheckBox
    Friend WithEvents CC90 As System.Windows.Forms.CheckBox
    Friend WithEvents CC89 As System.Windows.Forms.CheckBox
    Friend WithEvents BtnClose As System.Windows.Forms.Button
    Friend WithEvents lblHdng As System.Windows.Forms.Label
    Friend WithEvents C90 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnNxt As System.Windows.Forms.Button
End Class
