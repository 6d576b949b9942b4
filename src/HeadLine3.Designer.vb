<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class HeadLine3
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
        Me.CH24 = New System.Windows.Forms.CheckBox
        Me.CH23 = New System.Windows.Forms.CheckBox
        Me.CH22 = New System.Windows.Forms.CheckBox
        Me.CH21 = New System.Windows.Forms.CheckBox
        Me.CH20 = New System.Windows.Forms.CheckBox
        Me.CH19 = New System.Windows.Forms.CheckBox
        Me.CH18 = New System.Windows.Forms.CheckBox
        Me.CH17 = New System.Windows.Forms.CheckBox
        Me.BtnClose = New System.Windows.Forms.Button
        Me.lblHdng = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.H22 = New System.Windows.Forms.PictureBox
        Me.H20 = New System.Windows.Forms.PictureBox
        Me.H24 = New System.Windows.Forms.PictureBox
        Me.H23 = New System.Windows.Forms.PictureBox
        Me.H21 = New System.Windows.Forms.PictureBox
        Me.H19 = New System.Windows.Forms.PictureBox
        Me.H18 = New System.Windows.Forms.PictureBox
        Me.H17 = New System.Windows.Forms.PictureBox
        CType(Me.H22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.H20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.H24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.H23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.H21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.H19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.H18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.H17, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'BtnPrv
        '
        Me.BtnPrv.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.BtnPrv.Location = New System.Drawing.Point(-1, 471)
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
        'CH24
        '
        Me.CH24.AutoSize = True
        Me.CH24.Location = New System.Drawing.Point(528, 391)
        Me.CH24.Name = "CH24"
        Me.CH24.Size = New System.Drawing.Size(15, 14)
        Me.CH24.TabIndex = 51
        Me.CH24.UseVisualStyleBackColor = True
        Me.CH24.Visible = False
        '
        'CH23
        '
        Me.CH23.AutoSize = True
        Me.CH23.Location = New System.Drawing.Point(355, 391)
        Me.CH23.Name = "CH23"
        Me.CH23.Size = New System.Drawing.Size(15, 14)
        Me.CH23.TabIndex = 50
        Me.CH23.UseVisualStyleBackColor = True
        Me.CH23.Visible = False
        '
        'CH22
        '
        Me.CH22.AutoSize = True
        Me.CH22.Location = New System.Drawing.Point(187, 391)
        Me.CH22.Name = "CH22"
        Me.CH22.Size = New System.Drawing.Size(15, 14)
        Me.CH22.TabIndex = 49
        Me.CH22.UseVisualStyleBackColor = True
        Me.CH22.Visible = False
        '
        'CH21
        '
        Me.CH21.AutoSize = True
        Me.CH21.Location = New System.Drawing.Point(19, 391)
        Me.CH21.Name = "CH21"
        Me.CH21.Size = New System.Drawing.Size(15, 14)
        Me.CH21.TabIndex = 48
        Me.CH21.UseVisualStyleBackColor = True
        Me.CH21.Visible = False
        '
        'CH20
        '
        Me.CH20.AutoSize = True
        Me.CH20.Location = New System.Drawing.Point(528, 193)
        Me.CH20.Name = "CH20"
        Me.CH20.Size = New System.Drawing.Size(15, 14)
        Me.CH20.TabIndex = 47
        Me.CH20.UseVisualStyleBackColor = True
        Me.CH20.Visible = False
        '
        'CH19
        '
        Me.CH19.AutoSize = True
        Me.CH19.Location = New System.Drawing.Point(355, 193)
        Me.CH19.Name = "CH19"
        Me.CH19.Size = New System.Drawing.Size(15, 14)
        Me.CH19.TabIndex = 46
        Me.CH19.UseVisualStyleBackColor = True
        Me.CH19.Visible = False
        '
        'CH18
        '
        Me.CH18.AutoSize = True
        Me.CH18.Location = New System.Drawing.Point(187, 193)
        Me.CH18.Name = "CH18"
        Me.CH18.Size = New System.Drawing.Size(15, 14)
        Me.CH18.TabIndex = 45
        Me.CH18.UseVisualStyleBackColor = True
        Me.CH18.Visible = False
        '
        'CH17
        '
        Me.CH17.AutoSize = True
        Me.CH17.Location = New System.Drawing.Point(19, 193)
        Me.CH17.Name = "CH17"
        Me.CH17.Size = New System.Drawing.Size(15, 14)
        Me.CH17.TabIndex = 44
        Me.CH17.UseVisualStyleBackColor = True
        Me.CH17.Visible = False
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
        Me.lblHdng.Location = New System.Drawing.Point(19, 412)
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
        'H22
        '
        Me.H22.Image = My.Resources.Resources.HL22
        Me.H22.Location = New System.Drawing.Point(205, 210)
        Me.H22.Name = "H22"
        Me.H22.Size = New System.Drawing.Size(140, 210)
        Me.H22.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.H22.TabIndex = 34
        Me.H22.TabStop = False
        '
        'H20
        '
        Me.H20.Image = My.Resources.Resources.HL20
        Me.H20.Location = New System.Drawing.Point(547, 6)
        Me.H20.Name = "H20"
        Me.H20.Size = New System.Drawing.Size(140, 210)
        Me.H20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.H20.TabIndex = 33
        Me.H20.TabStop = False
        '
        'H24
        '
        Me.H24.Image = My.Resources.Resources.HL24
        Me.H24.Location = New System.Drawing.Point(547, 211)
        Me.H24.Name = "H24"
        Me.H24.Size = New System.Drawing.Size(140, 218)
        Me.H24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.H24.TabIndex = 32
        Me.H24.TabStop = False
        '
        'H23
        '
        Me.H23.Image = My.Resources.Resources.HL23
        Me.H23.Location = New System.Drawing.Point(375, 210)
        Me.H23.Name = "H23"
        Me.H23.Size = New System.Drawing.Size(140, 210)
        Me.H23.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.H23.TabIndex = 31
        Me.H23.TabStop = False
        '
        'H21
        '
        Me.H21.Image = My.Resources.Resources.HL21
        Me.H21.Location = New System.Drawing.Point(36, 210)
        Me.H21.Name = "H21"
        Me.H21.Size = New System.Drawing.Size(140, 210)
        Me.H21.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.H21.TabIndex = 30
        Me.H21.TabStop = False
        '
        'H19
        '
        Me.H19.Image = My.Resources.Resources.HL19
        Me.H19.Location = New System.Drawing.Point(374, 12)
        Me.H19.Name = "H19"
        Me.H19.Size = New System.Drawing.Size(140, 210)
        Me.H19.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.H19.TabIndex = 28
        Me.H19.TabStop = False
        '
        'H18
        '
        Me.H18.Image = My.Resources.Resources.HL18
        Me.H18.Location = New System.Drawing.Point(205, 12)
        Me.H18.Name = "H18"
        Me.H18.Size = New System.Drawing.Size(140, 210)
        Me.H18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.H18.TabIndex = 27
        Me.H18.TabStop = False
        '
        'H17
        '
        Me.H17.Image = My.Resources.Resources.HL17
        Me.H17.Location = New System.Drawing.Point(36, 12)
        Me.H17.Name = "H17"
        Me.H17.Size = New System.Drawing.Size(140, 210)
        Me.H17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.H17.TabIndex = 26
        Me.H17.TabStop = False
        '
        'HeadLine3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Bisque
        Me.ClientSize = New System.Drawing.Size(710, 512)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblHdng)
        Me.Controls.Add(Me.BtnClose)
        Me.Controls.Add(Me.CH24)
        Me.Controls.Add(Me.CH23)
        Me.Controls.Add(Me.CH22)
        Me.Controls.Add(Me.CH21)
        Me.Controls.Add(Me.CH20)
        Me.Controls.Add(Me.CH19)
        Me.Controls.Add(Me.CH18)
        Me.Controls.Add(Me.CH17)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.BtnPrv)
        Me.Controls.Add(Me.btnNxt)
        Me.Controls.Add(Me.H22)
        Me.Controls.Add(Me.H20)
        Me.Controls.Add(Me.H24)
        Me.Controls.Add(Me.H23)
        Me.Controls.Add(Me.H21)
        Me.Controls.Add(Me.H19)
        Me.Controls.Add(Me.H18)
        Me.Controls.Add(Me.H17)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.Name = "HeadLine3"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " "
        CType(Me.H22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.H20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.H24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.H23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.H21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.H19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.H18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.H17, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnNxt As System.Windows.Forms.Button
    Friend WithEvents H22 As System.Windows.Forms.PictureBox
    Friend WithEvents H20 As System.Windows.Forms.PictureBox
    Friend WithEvents H24 As System.Windows.Forms.PictureBox
    Friend WithEvents H23 As System.Windows.Forms.PictureBox
    Friend WithEvents H21 As System.Windows.Forms.PictureBox
    Friend WithEvents H19 As System.Windows.Forms.PictureBox
    Friend WithEvents H17 As System.Windows.Forms.PictureBox
    Friend WithEvents BtnPrv As System.Windows.Forms.Button
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents CH24 As System.Windows.Forms.CheckBox
    Friend WithEvents CH23 As System.Windows.Forms.CheckBox
    Friend WithEvents CH22 As System.Windows.Forms.CheckBox
    Friend WithEvents CH21 As System.Windows.Forms.CheckBox
    Friend WithEvents CH20 As System.Windows.Forms.CheckBox
    Friend WithEvents CH19 As System.Windows.Forms.CheckBox
    Friend WithEvents CH18 As System.Windows.Forms.CheckBox
    Friend WithEvents CH17 As System.Windows.Forms.CheckBox
    Friend WithEvents BtnClose As System.Windows.Forms.Button
    Friend WithEvents lblHdng As System.Windows.Forms.Label
    Friend WithEvents H18 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
