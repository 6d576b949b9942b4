<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Yog3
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
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox
        Me.CC24 = New System.Windows.Forms.CheckBox
        Me.CC23 = New System.Windows.Forms.CheckBox
        Me.CC22 = New System.Windows.Forms.CheckBox
        Me.CC21 = New System.Windows.Forms.CheckBox
        Me.CC20 = New System.Windows.Forms.CheckBox
        Me.CC19 = New System.Windows.Forms.CheckBox
        Me.CC18 = New System.Windows.Forms.CheckBox
        Me.CC17 = New System.Windows.Forms.CheckBox
        Me.BtnClose = New System.Windows.Forms.Button
        Me.lblHdng = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.BtnPrv = New System.Windows.Forms.Button
        Me.C22 = New System.Windows.Forms.PictureBox
        Me.C20 = New System.Windows.Forms.PictureBox
        Me.C24 = New System.Windows.Forms.PictureBox
        Me.C23 = New System.Windows.Forms.PictureBox
        Me.C21 = New System.Windows.Forms.PictureBox
        Me.C19 = New System.Windows.Forms.PictureBox
        Me.C18 = New System.Windows.Forms.PictureBox
        Me.C17 = New System.Windows.Forms.PictureBox
        CType(Me.C22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C17, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        'CC24
        '
        Me.CC24.AutoSize = True
        Me.CC24.Location = New System.Drawing.Point(528, 391)
        Me.CC24.Name = "CC24"
        Me.CC24.Size = New System.Drawing.Size(15, 14)
        Me.CC24.TabIndex = 51
        Me.CC24.UseVisualStyleBackColor = True
        Me.CC24.Visible = False
        '
        'CC23
        '
        Me.CC23.AutoSize = True
        Me.CC23.Location = New System.Drawing.Point(355, 391)
        Me.CC23.Name = "CC23"
        Me.CC23.Size = New System.Drawing.Size(15, 14)
        Me.CC23.TabIndex = 50
        Me.CC23.UseVisualStyleBackColor = True
        Me.CC23.Visible = False
        '
        'CC22
        '
        Me.CC22.AutoSize = True
        Me.CC22.Location = New System.Drawing.Point(187, 391)
        Me.CC22.Name = "CC22"
        Me.CC22.Size = New System.Drawing.Size(15, 14)
        Me.CC22.TabIndex = 49
        Me.CC22.UseVisualStyleBackColor = True
        Me.CC22.Visible = False
        '
        'CC21
        '
        Me.CC21.AutoSize = True
        Me.CC21.Location = New System.Drawing.Point(19, 391)
        Me.CC21.Name = "CC21"
        Me.CC21.Size = New System.Drawing.Size(15, 14)
        Me.CC21.TabIndex = 48
        Me.CC21.UseVisualStyleBackColor = True
        Me.CC21.Visible = False
        '
        'CC20
        '
        Me.CC20.AutoSize = True
        Me.CC20.Location = New System.Drawing.Point(528, 193)
        Me.CC20.Name = "CC20"
        Me.CC20.Size = New System.Drawing.Size(15, 14)
        Me.CC20.TabIndex = 47
        Me.CC20.UseVisualStyleBackColor = True
        Me.CC20.Visible = False
        '
        'CC19
        '
        Me.CC19.AutoSize = True
        Me.CC19.Location = New System.Drawing.Point(355, 193)
        Me.CC19.Name = "CC19"
        Me.CC19.Size = New System.Drawing.Size(15, 14)
        Me.CC19.TabIndex = 46
        Me.CC19.UseVisualStyleBackColor = True
        Me.CC19.Visible = False
        '
        'CC18
        '
        Me.CC18.AutoSize = True
        Me.CC18.Location = New System.Drawing.Point(187, 193)
        Me.CC18.Name = "CC18"
        Me.CC18.Size = New System.Drawing.Size(15, 14)
        Me.CC18.TabIndex = 45
        Me.CC18.UseVisualStyleBackColor = True
        Me.CC18.Visible = False
        '
        'CC17
        '
        Me.CC17.AutoSize = True
        Me.CC17.Location = New System.Drawing.Point(19, 193)
        Me.CC17.Name = "CC17"
        Me.CC17.Size = New System.Drawing.Size(15, 14)
        Me.CC17.TabIndex = 44
        Me.CC17.UseVisualStyleBackColor = True
        Me.CC17.Visible = False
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
        Me.Label1.Size = New System.Drawing.Size(39, 15)
        Me.Label1.TabIndex = 61
        Me.Label1.Text = "Yog" & ChrW(160) & ChrW(160)
        '
        'BtnPrv
        '
        Me.BtnPrv.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.BtnPrv.Location = New System.Drawing.Point(3, 477)
        Me.BtnPrv.Name = "BtnPrv"
        Me.BtnPrv.Size = New System.Drawing.Size(69, 23)
        Me.BtnPrv.TabIndex = 67
        Me.BtnPrv.Text = "< Previous"
        Me.BtnPrv.UseVisualStyleBackColor = False
        '
        'C22
        '
        Me.C22.Image = Global.Palm_Master.My.Resources.Resources.G22
        Me.C22.Location = New System.Drawing.Point(205, 210)
        Me.C22.Name = "C22"
        Me.C22.Size = New System.Drawing.Size(140, 197)
        Me.C22.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C22.TabIndex = 34
        Me.C22.TabStop = False
        '
        'C20
        '
        Me.C20.Image = Global.Palm_Master.My.Resources.Resources.G20
        Me.C20.Location = New System.Drawing.Point(547, 8)
        Me.C20.Name = "C20"
        Me.C20.Size = New System.Drawing.Size(140, 199)
        Me.C20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C20.TabIndex = 33
        Me.C20.TabStop = False
        '
        'C24
        '
        Me.C24.Image = Global.Palm_Master.My.Resources.Resources.G24
        Me.C24.Location = New System.Drawing.Point(547, 211)
        Me.C24.Name = "C24"
        Me.C24.Size = New System.Drawing.Size(140, 196)
        Me.C24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C24.TabIndex = 32
        Me.C24.TabStop = False
        '
        'C23
        '
        Me.C23.Image = Global.Palm_Master.My.Resources.Resources.G23
        Me.C23.Location = New System.Drawing.Point(375, 210)
        Me.C23.Name = "C23"
        Me.C23.Size = New System.Drawing.Size(140, 197)
        Me.C23.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C23.TabIndex = 31
        Me.C23.TabStop = False
        '
        'C21
        '
        Me.C21.Image = Global.Palm_Master.My.Resources.Resources.G21
        Me.C21.Location = New System.Drawing.Point(36, 210)
        Me.C21.Name = "C21"
        Me.C21.Size = New System.Drawing.Size(140, 197)
        Me.C21.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C21.TabIndex = 30
        Me.C21.TabStop = False
        '
        'C19
        '
        Me.C19.Image = Global.Palm_Master.My.Resources.Resources.G19
        Me.C19.Location = New System.Drawing.Point(374, 12)
        Me.C19.Name = "C19"
        Me.C19.Size = New System.Drawing.Size(140, 195)
        Me.C19.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C19.TabIndex = 28
        Me.C19.TabStop = False
        '
        'C18
        '
        Me.C18.Image = Global.Palm_Master.My.Resources.Resources.G18
        Me.C18.Location = New System.Drawing.Point(205, 12)
        Me.C18.Name = "C18"
        Me.C18.Size = New System.Drawing.Size(140, 195)
        Me.C18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C18.TabIndex = 27
        Me.C18.TabStop = False
        '
        'C17
        '
        Me.C17.Image = Global.Palm_Master.My.Resources.Resources.G17
        Me.C17.Location = New System.Drawing.Point(36, 12)
        Me.C17.Name = "C17"
        Me.C17.Size = New System.Drawing.Size(140, 195)
        Me.C17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C17.TabIndex = 26
        Me.C17.TabStop = False
        '
        'Yog3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Bisque
        Me.ClientSize = New System.Drawing.Size(710, 510)
        Me.Controls.Add(Me.BtnPrv)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblHdng)
        Me.Controls.Add(Me.BtnClose)
        Me.Controls.Add(Me.CC24)
        Me.Controls.Add(Me.CC23)
        Me.Controls.Add(Me.CC22)
        Me.Controls.Add(Me.CC21)
        Me.Controls.Add(Me.CC20)
        Me.Controls.Add(Me.CC19)
        Me.Controls.Add(Me.CC18)
        Me.Controls.Add(Me.CC17)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.btnNxt)
        Me.Controls.Add(Me.C22)
        Me.Controls.Add(Me.C20)
        Me.Controls.Add(Me.C24)
        Me.Controls.Add(Me.C23)
        Me.Controls.Add(Me.C21)
        Me.Controls.Add(Me.C19)
        Me.Controls.Add(Me.C18)
        Me.Controls.Add(Me.C17)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.Name = "Yog3"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " "
        CType(Me.C22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C17, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnNxt As System.Windows.Forms.Button
    Friend WithEvents C22 As System.Windows.Forms.PictureBox
    Friend WithEvents C20 As System.Windows.Forms.PictureBox
    Friend WithEvents C24 As System.Windows.Forms.PictureBox
    Friend WithEvents C23 As System.Windows.Forms.PictureBox
    Friend WithEvents C21 As System.Windows.Forms.PictureBox
    Friend WithEvents C19 As System.Windows.Forms.PictureBox
    Friend WithEvents C17 As System.Windows.Forms.PictureBox
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents CC24 As System.Windows.Forms.CheckBox
    Friend WithEvents CC23 As System.Windows.Forms.CheckBox
    Friend WithEvents CC22 As System.Windows.Forms.CheckBox
    Friend WithEvents CC21 As System.Windows.Forms.CheckBox
    Friend WithEvents CC20 As System.Windows.Forms.CheckBox
    Friend WithEvents CC19 As System.Windows.Forms.CheckBox
    Friend WithEvents CC18 As System.Windows.Forms.CheckBox
    Friend WithEvents CC17 As System.Windows.Forms.CheckBox
    Friend WithEvents BtnClose As System.Windows.Forms.Button
    Friend WithEvents lblHdng As System.Windows.Forms.Label
    Friend WithEvents C18 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BtnPrv As System.Windows.Forms.Button
End Class
