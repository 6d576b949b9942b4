<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SpecialSign3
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
        Me.CL24 = New System.Windows.Forms.CheckBox
        Me.CL23 = New System.Windows.Forms.CheckBox
        Me.CL22 = New System.Windows.Forms.CheckBox
        Me.CL21 = New System.Windows.Forms.CheckBox
        Me.CL20 = New System.Windows.Forms.CheckBox
        Me.CL19 = New System.Windows.Forms.CheckBox
        Me.CL18 = New System.Windows.Forms.CheckBox
        Me.CL17 = New System.Windows.Forms.CheckBox
        Me.BtnClose = New System.Windows.Forms.Button
        Me.lblHdng = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.BtnPrv = New System.Windows.Forms.Button
        Me.L22 = New System.Windows.Forms.PictureBox
        Me.L20 = New System.Windows.Forms.PictureBox
        Me.L24 = New System.Windows.Forms.PictureBox
        Me.L23 = New System.Windows.Forms.PictureBox
        Me.L21 = New System.Windows.Forms.PictureBox
        Me.L19 = New System.Windows.Forms.PictureBox
        Me.L18 = New System.Windows.Forms.PictureBox
        Me.L17 = New System.Windows.Forms.PictureBox
        CType(Me.L22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.L20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.L24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.L23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.L21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.L19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.L18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.L17, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'CL24
        '
        Me.CL24.AutoSize = True
        Me.CL24.Location = New System.Drawing.Point(528, 391)
        Me.CL24.Name = "CL24"
        Me.CL24.Size = New System.Drawing.Size(15, 14)
        Me.CL24.TabIndex = 51
        Me.CL24.UseVisualStyleBackColor = True
        Me.CL24.Visible = False
        '
        'CL23
        '
        Me.CL23.AutoSize = True
        Me.CL23.Location = New System.Drawing.Point(355, 391)
        Me.CL23.Name = "CL23"
        Me.CL23.Size = New System.Drawing.Size(15, 14)
        Me.CL23.TabIndex = 50
        Me.CL23.UseVisualStyleBackColor = True
        Me.CL23.Visible = False
        '
        'CL22
        '
        Me.CL22.AutoSize = True
        Me.CL22.Location = New System.Drawing.Point(187, 391)
        Me.CL22.Name = "CL22"
        Me.CL22.Size = New System.Drawing.Size(15, 14)
        Me.CL22.TabIndex = 49
        Me.CL22.UseVisualStyleBackColor = True
        Me.CL22.Visible = False
        '
        'CL21
        '
        Me.CL21.AutoSize = True
        Me.CL21.Location = New System.Drawing.Point(19, 391)
        Me.CL21.Name = "CL21"
        Me.CL21.Size = New System.Drawing.Size(15, 14)
        Me.CL21.TabIndex = 48
        Me.CL21.UseVisualStyleBackColor = True
        Me.CL21.Visible = False
        '
        'CL20
        '
        Me.CL20.AutoSize = True
        Me.CL20.Location = New System.Drawing.Point(528, 193)
        Me.CL20.Name = "CL20"
        Me.CL20.Size = New System.Drawing.Size(15, 14)
        Me.CL20.TabIndex = 47
        Me.CL20.UseVisualStyleBackColor = True
        Me.CL20.Visible = False
        '
        'CL19
        '
        Me.CL19.AutoSize = True
        Me.CL19.Location = New System.Drawing.Point(355, 193)
        Me.CL19.Name = "CL19"
        Me.CL19.Size = New System.Drawing.Size(15, 14)
        Me.CL19.TabIndex = 46
        Me.CL19.UseVisualStyleBackColor = True
        Me.CL19.Visible = False
        '
        'CL18
        '
        Me.CL18.AutoSize = True
        Me.CL18.Location = New System.Drawing.Point(187, 193)
        Me.CL18.Name = "CL18"
        Me.CL18.Size = New System.Drawing.Size(15, 14)
        Me.CL18.TabIndex = 45
        Me.CL18.UseVisualStyleBackColor = True
        Me.CL18.Visible = False
        '
        'CL17
        '
        Me.CL17.AutoSize = True
        Me.CL17.Location = New System.Drawing.Point(19, 193)
        Me.CL17.Name = "CL17"
        Me.CL17.Size = New System.Drawing.Size(15, 14)
        Me.CL17.TabIndex = 44
        Me.CL17.UseVisualStyleBackColor = True
        Me.CL17.Visible = False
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
        Me.Label1.Size = New System.Drawing.Size(80, 15)
        Me.Label1.TabIndex = 61
        Me.Label1.Text = "Special Sign"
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
        'L22
        '
        Me.L22.Image = My.Resources.Resources.spl22
        Me.L22.Location = New System.Drawing.Point(205, 210)
        Me.L22.Name = "L22"
        Me.L22.Size = New System.Drawing.Size(140, 197)
        Me.L22.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.L22.TabIndex = 34
        Me.L22.TabStop = False
        '
        'L20
        '
        Me.L20.Image = My.Resources.Resources.spl20
        Me.L20.Location = New System.Drawing.Point(547, 8)
        Me.L20.Name = "L20"
        Me.L20.Size = New System.Drawing.Size(140, 199)
        Me.L20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.L20.TabIndex = 33
        Me.L20.TabStop = False
        '
        'L24
        '
        Me.L24.Image = My.Resources.Resources.spl24
        Me.L24.Location = New System.Drawing.Point(547, 211)
        Me.L24.Name = "L24"
        Me.L24.Size = New System.Drawing.Size(140, 196)
        Me.L24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.L24.TabIndex = 32
        Me.L24.TabStop = False
        '
        'L23
        '
        Me.L23.Image = My.Resources.Resources.spl23
        Me.L23.Location = New System.Drawing.Point(375, 210)
        Me.L23.Name = "L23"
        Me.L23.Size = New System.Drawing.Size(140, 197)
        Me.L23.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.L23.TabIndex = 31
        Me.L23.TabStop = False
        '
        'L21
        '
        Me.L21.Image = My.Resources.Resources.spl21
        Me.L21.Location = New System.Drawing.Point(36, 210)
        Me.L21.Name = "L21"
        Me.L21.Size = New System.Drawing.Size(140, 197)
        Me.L21.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.L21.TabIndex = 30
        Me.L21.TabStop = False
        '
        'L19
        '
        Me.L19.Image = My.Resources.Resources.spl19
        Me.L19.Location = New System.Drawing.Point(374, 12)
        Me.L19.Name = "L19"
        Me.L19.Size = New System.Drawing.Size(140, 195)
        Me.L19.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.L19.TabIndex = 28
        Me.L19.TabStop = False
        '
        'L18
        '
        Me.L18.Image = My.Resources.Resources.spl18
        Me.L18.Location = New System.Drawing.Point(205, 12)
        Me.L18.Name = "L18"
        Me.L18.Size = New System.Drawing.Size(140, 195)
        Me.L18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.L18.TabIndex = 27
        Me.L18.TabStop = False
        '
        'L17
        '
        Me.L17.Image = My.Resources.Resources.spl17
        Me.L17.Location = New System.Drawing.Point(36, 12)
        Me.L17.Name = "L17"
        Me.L17.Size = New System.Drawing.Size(140, 195)
        Me.L17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.L17.TabIndex = 26
        Me.L17.TabStop = False
        '
        'SpecialSign3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Bisque
        Me.ClientSize = New System.Drawing.Size(710, 510)
        Me.Controls.Add(Me.BtnPrv)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblHdng)
        Me.Controls.Add(Me.BtnClose)
        Me.Controls.Add(Me.CL24)
        Me.Controls.Add(Me.CL23)
        Me.Controls.Add(Me.CL22)
        Me.Controls.Add(Me.CL21)
        Me.Controls.Add(Me.CL20)
        Me.Controls.Add(Me.CL19)
        Me.Controls.Add(Me.CL18)
        Me.Controls.Add(Me.CL17)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.btnNxt)
        Me.Controls.Add(Me.L22)
        Me.Controls.Add(Me.L20)
        Me.Controls.Add(Me.L24)
        Me.Controls.Add(Me.L23)
        Me.Controls.Add(Me.L21)
        Me.Controls.Add(Me.L19)
        Me.Controls.Add(Me.L18)
        Me.Controls.Add(Me.L17)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.Name = "SpecialSign3"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " "
        CType(Me.L22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.L20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.L24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.L23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.L21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.L19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.L18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.L17, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnNxt As System.Windows.Forms.Button
    Friend WithEvents L22 As System.Windows.Forms.PictureBox
    Friend WithEvents L20 As System.Windows.Forms.PictureBox
    Friend WithEvents L24 As System.Windows.Forms.PictureBox
    Friend WithEvents L23 As System.Windows.Forms.PictureBox
    Friend WithEvents L21 As System.Windows.Forms.PictureBox
    Friend WithEvents L19 As System.Windows.Forms.PictureBox
    Friend WithEvents L17 As System.Windows.Forms.PictureBox
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents CL24 As System.Windows.Forms.CheckBox
    Friend WithEvents CL23 As System.Windows.Forms.CheckBox
    Friend WithEvents CL22 As System.Windows.Forms.CheckBox
    Friend WithEvents CL21 As System.Windows.Forms.CheckBox
    Friend WithEvents CL20 As System.Windows.Forms.CheckBox
    Friend WithEvents CL19 As System.Windows.Forms.CheckBox
    Friend WithEvents CL18 As System.Windows.Forms.CheckBox
    Friend WithEvents CL17 As System.Windows.Forms.CheckBox
    Friend WithEvents BtnClose As System.Windows.Forms.Button
    Friend WithEvents lblHdng As System.Windows.Forms.Label
    Friend WithEvents L18 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BtnPrv As System.Windows.Forms.Button
End Class
