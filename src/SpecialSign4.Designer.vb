<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SpecialSign4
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
        Me.CL32 = New System.Windows.Forms.CheckBox
        Me.CL31 = New System.Windows.Forms.CheckBox
        Me.CL30 = New System.Windows.Forms.CheckBox
        Me.CL29 = New System.Windows.Forms.CheckBox
        Me.CL28 = New System.Windows.Forms.CheckBox
        Me.CL27 = New System.Windows.Forms.CheckBox
        Me.CL26 = New System.Windows.Forms.CheckBox
        Me.CL25 = New System.Windows.Forms.CheckBox
        Me.BtnClose = New System.Windows.Forms.Button
        Me.lblHdng = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.BtnPrv = New System.Windows.Forms.Button
        Me.L30 = New System.Windows.Forms.PictureBox
        Me.L28 = New System.Windows.Forms.PictureBox
        Me.L32 = New System.Windows.Forms.PictureBox
        Me.L31 = New System.Windows.Forms.PictureBox
        Me.L29 = New System.Windows.Forms.PictureBox
        Me.L27 = New System.Windows.Forms.PictureBox
        Me.L26 = New System.Windows.Forms.PictureBox
        Me.L25 = New System.Windows.Forms.PictureBox
        CType(Me.L30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.L28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.L32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.L31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.L29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.L27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.L26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.L25, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'CL32
        '
        Me.CL32.AutoSize = True
        Me.CL32.Location = New System.Drawing.Point(528, 391)
        Me.CL32.Name = "CL32"
        Me.CL32.Size = New System.Drawing.Size(15, 14)
        Me.CL32.TabIndex = 51
        Me.CL32.UseVisualStyleBackColor = True
        Me.CL32.Visible = False
        '
        'CL31
        '
        Me.CL31.AutoSize = True
        Me.CL31.Location = New System.Drawing.Point(355, 391)
        Me.CL31.Name = "CL31"
        Me.CL31.Size = New System.Drawing.Size(15, 14)
        Me.CL31.TabIndex = 50
        Me.CL31.UseVisualStyleBackColor = True
        Me.CL31.Visible = False
        '
        'CL30
        '
        Me.CL30.AutoSize = True
        Me.CL30.Location = New System.Drawing.Point(187, 391)
        Me.CL30.Name = "CL30"
        Me.CL30.Size = New System.Drawing.Size(15, 14)
        Me.CL30.TabIndex = 49
        Me.CL30.UseVisualStyleBackColor = True
        Me.CL30.Visible = False
        '
        'CL29
        '
        Me.CL29.AutoSize = True
        Me.CL29.Location = New System.Drawing.Point(19, 391)
        Me.CL29.Name = "CL29"
        Me.CL29.Size = New System.Drawing.Size(15, 14)
        Me.CL29.TabIndex = 48
        Me.CL29.UseVisualStyleBackColor = True
        Me.CL29.Visible = False
        '
        'CL28
        '
        Me.CL28.AutoSize = True
        Me.CL28.Location = New System.Drawing.Point(528, 193)
        Me.CL28.Name = "CL28"
        Me.CL28.Size = New System.Drawing.Size(15, 14)
        Me.CL28.TabIndex = 47
        Me.CL28.UseVisualStyleBackColor = True
        Me.CL28.Visible = False
        '
        'CL27
        '
        Me.CL27.AutoSize = True
        Me.CL27.Location = New System.Drawing.Point(355, 193)
        Me.CL27.Name = "CL27"
        Me.CL27.Size = New System.Drawing.Size(15, 14)
        Me.CL27.TabIndex = 46
        Me.CL27.UseVisualStyleBackColor = True
        Me.CL27.Visible = False
        '
        'CL26
        '
        Me.CL26.AutoSize = True
        Me.CL26.Location = New System.Drawing.Point(187, 193)
        Me.CL26.Name = "CL26"
        Me.CL26.Size = New System.Drawing.Size(15, 14)
        Me.CL26.TabIndex = 45
        Me.CL26.UseVisualStyleBackColor = True
        Me.CL26.Visible = False
        '
        'CL25
        '
        Me.CL25.AutoSize = True
        Me.CL25.Location = New System.Drawing.Point(19, 193)
        Me.CL25.Name = "CL25"
        Me.CL25.Size = New System.Drawing.Size(15, 14)
        Me.CL25.TabIndex = 44
        Me.CL25.UseVisualStyleBackColor = True
        Me.CL25.Visible = False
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
        'L30
        '
        Me.L30.Image = My.Resources.Resources.spl30
        Me.L30.Location = New System.Drawing.Point(205, 210)
        Me.L30.Name = "L30"
        Me.L30.Size = New System.Drawing.Size(140, 197)
        Me.L30.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.L30.TabIndex = 34
        Me.L30.TabStop = False
        '
        'L28
        '
        Me.L28.Image = My.Resources.Resources.spl28
        Me.L28.Location = New System.Drawing.Point(547, 8)
        Me.L28.Name = "L28"
        Me.L28.Size = New System.Drawing.Size(140, 199)
        Me.L28.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.L28.TabIndex = 33
        Me.L28.TabStop = False
        '
        'L32
        '
        Me.L32.Image = My.Resources.Resources.spl32
        Me.L32.Location = New System.Drawing.Point(547, 211)
        Me.L32.Name = "L32"
        Me.L32.Size = New System.Drawing.Size(140, 196)
        Me.L32.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.L32.TabIndex = 32
        Me.L32.TabStop = False
        '
        'L31
        '
        Me.L31.Image = My.Resources.Resources.spl31
        Me.L31.Location = New System.Drawing.Point(375, 210)
        Me.L31.Name = "L31"
        Me.L31.Size = New System.Drawing.Size(140, 197)
        Me.L31.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.L31.TabIndex = 31
        Me.L31.TabStop = False
        '
        'L29
        '
        Me.L29.Image = My.Resources.Resources.spl29
        Me.L29.Location = New System.Drawing.Point(36, 210)
        Me.L29.Name = "L29"
        Me.L29.Size = New System.Drawing.Size(140, 197)
        Me.L29.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.L29.TabIndex = 30
        Me.L29.TabStop = False
        '
        'L27
        '
        Me.L27.Image = My.Resources.Resources.spl27
        Me.L27.Location = New System.Drawing.Point(374, 12)
        Me.L27.Name = "L27"
        Me.L27.Size = New System.Drawing.Size(140, 195)
        Me.L27.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.L27.TabIndex = 28
        Me.L27.TabStop = False
        '
        'L26
        '
        Me.L26.Image = My.Resources.Resources.spl26
        Me.L26.Location = New System.Drawing.Point(205, 12)
        Me.L26.Name = "L26"
        Me.L26.Size = New System.Drawing.Size(140, 195)
        Me.L26.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.L26.TabIndex = 27
        Me.L26.TabStop = False
        '
        'L25
        '
        Me.L25.Image = My.Resources.Resources.spl25
        Me.L25.Location = New System.Drawing.Point(36, 12)
        Me.L25.Name = "L25"
        Me.L25.Size = New System.Drawing.Size(140, 195)
        Me.L25.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.L25.TabIndex = 26
        Me.L25.TabStop = False
        '
        'SpecialSign4
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Bisque
        Me.ClientSize = New System.Drawing.Size(710, 510)
        Me.Controls.Add(Me.BtnPrv)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblHdng)
        Me.Controls.Add(Me.BtnClose)
        Me.Controls.Add(Me.CL32)
        Me.Controls.Add(Me.CL31)
        Me.Controls.Add(Me.CL30)
        Me.Controls.Add(Me.CL29)
        Me.Controls.Add(Me.CL28)
        Me.Controls.Add(Me.CL27)
        Me.Controls.Add(Me.CL26)
        Me.Controls.Add(Me.CL25)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.btnNxt)
        Me.Controls.Add(Me.L30)
        Me.Controls.Add(Me.L28)
        Me.Controls.Add(Me.L32)
        Me.Controls.Add(Me.L31)
        Me.Controls.Add(Me.L29)
        Me.Controls.Add(Me.L27)
        Me.Controls.Add(Me.L26)
        Me.Controls.Add(Me.L25)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.Name = "SpecialSign4"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " "
        CType(Me.L30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.L28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.L32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.L31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.L29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.L27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.L26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.L25, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnNxt As System.Windows.Forms.Button
    Friend WithEvents L30 As System.Windows.Forms.PictureBox
    Friend WithEvents L28 As System.Windows.Forms.PictureBox
    Friend WithEvents L32 As System.Windows.Forms.PictureBox
    Friend WithEvents L31 As System.Windows.Forms.PictureBox
    Friend WithEvents L29 As System.Windows.Forms.PictureBox
    Friend WithEvents L27 As System.Windows.Forms.PictureBox
    Friend WithEvents L25 As System.Windows.Forms.PictureBox
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents CL32 As System.Windows.Forms.CheckBox
    Friend WithEvents CL31 As System.Windows.Forms.CheckBox
    Friend WithEvents CL30 As System.Windows.Forms.CheckBox
    Friend WithEvents CL29 As System.Windows.Forms.CheckBox
    Friend WithEvents CL28 As System.Windows.Forms.CheckBox
    Friend WithEvents CL27 As System.Windows.Forms.CheckBox
    Friend WithEvents CL26 As System.Windows.Forms.CheckBox
    Friend WithEvents CL25 As System.Windows.Forms.CheckBox
    Friend WithEvents BtnClose As System.Windows.Forms.Button
    Friend WithEvents lblHdng As System.Windows.Forms.Label
    Friend WithEvents L26 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BtnPrv As System.Windows.Forms.Button
End Class
