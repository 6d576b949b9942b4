<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Head_s_Life1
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
        Me.CHsL8 = New System.Windows.Forms.CheckBox
        Me.CHsL7 = New System.Windows.Forms.CheckBox
        Me.CHsL6 = New System.Windows.Forms.CheckBox
        Me.CHsL5 = New System.Windows.Forms.CheckBox
        Me.CHsL4 = New System.Windows.Forms.CheckBox
        Me.CHsL3 = New System.Windows.Forms.CheckBox
        Me.CHsL2 = New System.Windows.Forms.CheckBox
        Me.CHsL1 = New System.Windows.Forms.CheckBox
        Me.BtnClose = New System.Windows.Forms.Button
        Me.lblHdng = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.HsL6 = New System.Windows.Forms.PictureBox
        Me.HsL4 = New System.Windows.Forms.PictureBox
        Me.HsL8 = New System.Windows.Forms.PictureBox
        Me.HsL7 = New System.Windows.Forms.PictureBox
        Me.HsL5 = New System.Windows.Forms.PictureBox
        Me.HsL3 = New System.Windows.Forms.PictureBox
        Me.HsL2 = New System.Windows.Forms.PictureBox
        Me.HsL1 = New System.Windows.Forms.PictureBox
        Me.BtnPrv = New System.Windows.Forms.Button
        CType(Me.HsL6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HsL4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HsL8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HsL7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HsL5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HsL3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HsL2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HsL1, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'CHsL8
        '
        Me.CHsL8.AutoSize = True
        Me.CHsL8.Location = New System.Drawing.Point(528, 391)
        Me.CHsL8.Name = "CHsL8"
        Me.CHsL8.Size = New System.Drawing.Size(15, 14)
        Me.CHsL8.TabIndex = 51
        Me.CHsL8.UseVisualStyleBackColor = True
        Me.CHsL8.Visible = False
        '
        'CHsL7
        '
        Me.CHsL7.AutoSize = True
        Me.CHsL7.Location = New System.Drawing.Point(355, 391)
        Me.CHsL7.Name = "CHsL7"
        Me.CHsL7.Size = New System.Drawing.Size(15, 14)
        Me.CHsL7.TabIndex = 50
        Me.CHsL7.UseVisualStyleBackColor = True
        Me.CHsL7.Visible = False
        '
        'CHsL6
        '
        Me.CHsL6.AutoSize = True
        Me.CHsL6.Location = New System.Drawing.Point(187, 391)
        Me.CHsL6.Name = "CHsL6"
        Me.CHsL6.Size = New System.Drawing.Size(15, 14)
        Me.CHsL6.TabIndex = 49
        Me.CHsL6.UseVisualStyleBackColor = True
        Me.CHsL6.Visible = False
        '
        'CHsL5
        '
        Me.CHsL5.AutoSize = True
        Me.CHsL5.Location = New System.Drawing.Point(19, 391)
        Me.CHsL5.Name = "CHsL5"
        Me.CHsL5.Size = New System.Drawing.Size(15, 14)
        Me.CHsL5.TabIndex = 48
        Me.CHsL5.UseVisualStyleBackColor = True
        Me.CHsL5.Visible = False
        '
        'CHsL4
        '
        Me.CHsL4.AutoSize = True
        Me.CHsL4.Location = New System.Drawing.Point(528, 193)
        Me.CHsL4.Name = "CHsL4"
        Me.CHsL4.Size = New System.Drawing.Size(15, 14)
        Me.CHsL4.TabIndex = 47
        Me.CHsL4.UseVisualStyleBackColor = True
        Me.CHsL4.Visible = False
        '
        'CHsL3
        '
        Me.CHsL3.AutoSize = True
        Me.CHsL3.Location = New System.Drawing.Point(355, 193)
        Me.CHsL3.Name = "CHsL3"
        Me.CHsL3.Size = New System.Drawing.Size(15, 14)
        Me.CHsL3.TabIndex = 46
        Me.CHsL3.UseVisualStyleBackColor = True
        Me.CHsL3.Visible = False
        '
        'CHsL2
        '
        Me.CHsL2.AutoSize = True
        Me.CHsL2.Location = New System.Drawing.Point(187, 193)
        Me.CHsL2.Name = "CHsL2"
        Me.CHsL2.Size = New System.Drawing.Size(15, 14)
        Me.CHsL2.TabIndex = 45
        Me.CHsL2.UseVisualStyleBackColor = True
        Me.CHsL2.Visible = False
        '
        'CHsL1
        '
        Me.CHsL1.AutoSize = True
        Me.CHsL1.Location = New System.Drawing.Point(19, 193)
        Me.CHsL1.Name = "CHsL1"
        Me.CHsL1.Size = New System.Drawing.Size(15, 14)
        Me.CHsL1.TabIndex = 44
        Me.CHsL1.UseVisualStyleBackColor = True
        Me.CHsL1.Visible = False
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
        Me.Label1.Size = New System.Drawing.Size(219, 15)
        Me.Label1.TabIndex = 61
        Me.Label1.Text = "Head Lines Separated From Life Line"
        '
        'HsL6
        '
        Me.HsL6.Image = My.Resources.Resources.HsL6
        Me.HsL6.Location = New System.Drawing.Point(205, 210)
        Me.HsL6.Name = "HsL6"
        Me.HsL6.Size = New System.Drawing.Size(140, 197)
        Me.HsL6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.HsL6.TabIndex = 34
        Me.HsL6.TabStop = False
        '
        'HsL4
        '
        Me.HsL4.Image = My.Resources.Resources.HsL4
        Me.HsL4.Location = New System.Drawing.Point(547, 8)
        Me.HsL4.Name = "HsL4"
        Me.HsL4.Size = New System.Drawing.Size(140, 199)
        Me.HsL4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.HsL4.TabIndex = 33
        Me.HsL4.TabStop = False
        '
        'HsL8
        '
        Me.HsL8.Image = My.Resources.Resources.HsL8
        Me.HsL8.Location = New System.Drawing.Point(547, 211)
        Me.HsL8.Name = "HsL8"
        Me.HsL8.Size = New System.Drawing.Size(140, 196)
        Me.HsL8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.HsL8.TabIndex = 32
        Me.HsL8.TabStop = False
        '
        'HsL7
        '
        Me.HsL7.Image = My.Resources.Resources.HsL7
        Me.HsL7.Location = New System.Drawing.Point(375, 210)
        Me.HsL7.Name = "HsL7"
        Me.HsL7.Size = New System.Drawing.Size(140, 197)
        Me.HsL7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.HsL7.TabIndex = 31
        Me.HsL7.TabStop = False
        '
        'HsL5
        '
        Me.HsL5.Image = My.Resources.Resources.HsL5
        Me.HsL5.Location = New System.Drawing.Point(36, 210)
        Me.HsL5.Name = "HsL5"
        Me.HsL5.Size = New System.Drawing.Size(140, 197)
        Me.HsL5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.HsL5.TabIndex = 30
        Me.HsL5.TabStop = False
        '
        'HsL3
        '
        Me.HsL3.Image = My.Resources.Resources.HsL3
        Me.HsL3.Location = New System.Drawing.Point(374, 12)
        Me.HsL3.Name = "HsL3"
        Me.HsL3.Size = New System.Drawing.Size(140, 195)
        Me.HsL3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.HsL3.TabIndex = 28
        Me.HsL3.TabStop = False
        '
        'HsL2
        '
        Me.HsL2.Image = My.Resources.Resources.HsL2
        Me.HsL2.Location = New System.Drawing.Point(205, 12)
        Me.HsL2.Name = "HsL2"
        Me.HsL2.Size = New System.Drawing.Size(140, 195)
        Me.HsL2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.HsL2.TabIndex = 27
        Me.HsL2.TabStop = False
        '
        'HsL1
        '
        Me.HsL1.Image = My.Resources.Resources.HsL1
        Me.HsL1.Location = New System.Drawing.Point(36, 12)
        Me.HsL1.Name = "HsL1"
        Me.HsL1.Size = New System.Drawing.Size(140, 195)
        Me.HsL1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.HsL1.TabIndex = 26
        Me.HsL1.TabStop = False
        '
        'BtnPrv
        '
        Me.BtnPrv.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.BtnPrv.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPrv.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.BtnPrv.Location = New System.Drawing.Point(8, 423)
        Me.BtnPrv.Name = "BtnPrv"
        Me.BtnPrv.Size = New System.Drawing.Size(64, 88)
        Me.BtnPrv.TabIndex = 64
        Me.BtnPrv.Text = "Head Line Joined To Life Line"
        Me.BtnPrv.UseVisualStyleBackColor = False
        '
        'Head_s_Life1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Bisque
        Me.ClientSize = New System.Drawing.Size(710, 510)
        Me.Controls.Add(Me.BtnPrv)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblHdng)
        Me.Controls.Add(Me.BtnClose)
        Me.Controls.Add(Me.CHsL8)
        Me.Controls.Add(Me.CHsL7)
        Me.Controls.Add(Me.CHsL6)
        Me.Controls.Add(Me.CHsL5)
        Me.Controls.Add(Me.CHsL4)
        Me.Controls.Add(Me.CHsL3)
        Me.Controls.Add(Me.CHsL2)
        Me.Controls.Add(Me.CHsL1)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.btnNxt)
        Me.Controls.Add(Me.HsL6)
        Me.Controls.Add(Me.HsL4)
        Me.Controls.Add(Me.HsL8)
        Me.Controls.Add(Me.HsL7)
        Me.Controls.Add(Me.HsL5)
        Me.Controls.Add(Me.HsL3)
        Me.Controls.Add(Me.HsL2)
        Me.Controls.Add(Me.HsL1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.Name = "Head_s_Life1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " "
        CType(Me.HsL6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HsL4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HsL8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HsL7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HsL5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HsL3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HsL2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HsL1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnNxt As System.Windows.Forms.Button
    Friend WithEvents HsL6 As System.Windows.Forms.PictureBox
    Friend WithEvents HsL4 As System.Windows.Forms.PictureBox
    Friend WithEvents HsL8 As System.Windows.Forms.PictureBox
    Friend WithEvents HsL7 As System.Windows.Forms.PictureBox
    Friend WithEvents HsL5 As System.Windows.Forms.PictureBox
    Friend WithEvents HsL3 As System.Windows.Forms.PictureBox
    Friend WithEvents HsL1 As System.Windows.Forms.PictureBox
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents CHsL8 As System.Windows.Forms.CheckBox
    Friend WithEvents CHsL7 As System.Windows.Forms.CheckBox
    Friend WithEvents CHsL6 As System.Windows.Forms.CheckBox
    Friend WithEvents CHsL5 As System.Windows.Forms.CheckBox
    Friend WithEvents CHsL4 As System.Windows.Forms.CheckBox
    Friend WithEvents CHsL3 As System.Windows.Forms.CheckBox
    Friend WithEvents CHsL2 As System.Windows.Forms.CheckBox
    Friend WithEvents CHsL1 As System.Windows.Forms.CheckBox
    Friend WithEvents BtnClose As System.Windows.Forms.Button
    Friend WithEvents lblHdng As System.Windows.Forms.Label
    Friend WithEvents HsL2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BtnPrv As System.Windows.Forms.Button
End Class
