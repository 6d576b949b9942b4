<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MountOfVenus1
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
        Me.CO8 = New System.Windows.Forms.CheckBox
        Me.CO7 = New System.Windows.Forms.CheckBox
        Me.CO6 = New System.Windows.Forms.CheckBox
        Me.CO5 = New System.Windows.Forms.CheckBox
        Me.CO4 = New System.Windows.Forms.CheckBox
        Me.CO3 = New System.Windows.Forms.CheckBox
        Me.CO2 = New System.Windows.Forms.CheckBox
        Me.CO1 = New System.Windows.Forms.CheckBox
        Me.BtnClose = New System.Windows.Forms.Button
        Me.lblHdng = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.BtnPrv = New System.Windows.Forms.Button
        Me.O6 = New System.Windows.Forms.PictureBox
        Me.O4 = New System.Windows.Forms.PictureBox
        Me.O8 = New System.Windows.Forms.PictureBox
        Me.O7 = New System.Windows.Forms.PictureBox
        Me.O5 = New System.Windows.Forms.PictureBox
        Me.O3 = New System.Windows.Forms.PictureBox
        Me.O2 = New System.Windows.Forms.PictureBox
        Me.O1 = New System.Windows.Forms.PictureBox
        CType(Me.O6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.O4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.O8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.O7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.O5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.O3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.O2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.O1, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'CO8
        '
        Me.CO8.AutoSize = True
        Me.CO8.Location = New System.Drawing.Point(528, 391)
        Me.CO8.Name = "CO8"
        Me.CO8.Size = New System.Drawing.Size(15, 14)
        Me.CO8.TabIndex = 51
        Me.CO8.UseVisualStyleBackColor = True
        Me.CO8.Visible = False
        '
        'CO7
        '
        Me.CO7.AutoSize = True
        Me.CO7.Location = New System.Drawing.Point(355, 391)
        Me.CO7.Name = "CO7"
        Me.CO7.Size = New System.Drawing.Size(15, 14)
        Me.CO7.TabIndex = 50
        Me.CO7.UseVisualStyleBackColor = True
        Me.CO7.Visible = False
        '
        'CO6
        '
        Me.CO6.AutoSize = True
        Me.CO6.Location = New System.Drawing.Point(187, 391)
        Me.CO6.Name = "CO6"
        Me.CO6.Size = New System.Drawing.Size(15, 14)
        Me.CO6.TabIndex = 49
        Me.CO6.UseVisualStyleBackColor = True
        Me.CO6.Visible = False
        '
        'CO5
        '
        Me.CO5.AutoSize = True
        Me.CO5.Location = New System.Drawing.Point(19, 391)
        Me.CO5.Name = "CO5"
        Me.CO5.Size = New System.Drawing.Size(15, 14)
        Me.CO5.TabIndex = 48
        Me.CO5.UseVisualStyleBackColor = True
        Me.CO5.Visible = False
        '
        'CO4
        '
        Me.CO4.AutoSize = True
        Me.CO4.Location = New System.Drawing.Point(528, 193)
        Me.CO4.Name = "CO4"
        Me.CO4.Size = New System.Drawing.Size(15, 14)
        Me.CO4.TabIndex = 47
        Me.CO4.UseVisualStyleBackColor = True
        Me.CO4.Visible = False
        '
        'CO3
        '
        Me.CO3.AutoSize = True
        Me.CO3.Location = New System.Drawing.Point(355, 193)
        Me.CO3.Name = "CO3"
        Me.CO3.Size = New System.Drawing.Size(15, 14)
        Me.CO3.TabIndex = 46
        Me.CO3.UseVisualStyleBackColor = True
        Me.CO3.Visible = False
        '
        'CO2
        '
        Me.CO2.AutoSize = True
        Me.CO2.Location = New System.Drawing.Point(187, 193)
        Me.CO2.Name = "CO2"
        Me.CO2.Size = New System.Drawing.Size(15, 14)
        Me.CO2.TabIndex = 45
        Me.CO2.UseVisualStyleBackColor = True
        Me.CO2.Visible = False
        '
        'CO1
        '
        Me.CO1.AutoSize = True
        Me.CO1.Location = New System.Drawing.Point(19, 193)
        Me.CO1.Name = "CO1"
        Me.CO1.Size = New System.Drawing.Size(15, 14)
        Me.CO1.TabIndex = 44
        Me.CO1.UseVisualStyleBackColor = True
        Me.CO1.Visible = False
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
        Me.lblHdng.Location = New System.Drawing.Point(20, 410)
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
        Me.Label1.Size = New System.Drawing.Size(100, 15)
        Me.Label1.TabIndex = 61
        Me.Label1.Text = "Mount Of Venus"
        '
        'BtnPrv
        '
        Me.BtnPrv.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.BtnPrv.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPrv.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.BtnPrv.Location = New System.Drawing.Point(0, 429)
        Me.BtnPrv.Name = "BtnPrv"
        Me.BtnPrv.Size = New System.Drawing.Size(72, 84)
        Me.BtnPrv.TabIndex = 63
        Me.BtnPrv.Text = "Mount Of Lower Mars"
        Me.BtnPrv.UseVisualStyleBackColor = False
        '
        'O6
        '
        Me.O6.Image = My.Resources.Resources.O6
        Me.O6.Location = New System.Drawing.Point(205, 210)
        Me.O6.Name = "O6"
        Me.O6.Size = New System.Drawing.Size(140, 197)
        Me.O6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.O6.TabIndex = 34
        Me.O6.TabStop = False
        '
        'O4
        '
        Me.O4.Image = My.Resources.Resources.O4
        Me.O4.Location = New System.Drawing.Point(547, 8)
        Me.O4.Name = "O4"
        Me.O4.Size = New System.Drawing.Size(140, 199)
        Me.O4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.O4.TabIndex = 33
        Me.O4.TabStop = False
        '
        'O8
        '
        Me.O8.Image = My.Resources.Resources.O8
        Me.O8.Location = New System.Drawing.Point(547, 211)
        Me.O8.Name = "O8"
        Me.O8.Size = New System.Drawing.Size(140, 196)
        Me.O8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.O8.TabIndex = 32
        Me.O8.TabStop = False
        '
        'O7
        '
        Me.O7.Image = My.Resources.Resources.O7
        Me.O7.Location = New System.Drawing.Point(375, 210)
        Me.O7.Name = "O7"
        Me.O7.Size = New System.Drawing.Size(140, 197)
        Me.O7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.O7.TabIndex = 31
        Me.O7.TabStop = False
        '
        'O5
        '
        Me.O5.Image = My.Resources.Resources.O5
        Me.O5.Location = New System.Drawing.Point(36, 210)
        Me.O5.Name = "O5"
        Me.O5.Size = New System.Drawing.Size(140, 197)
        Me.O5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.O5.TabIndex = 30
        Me.O5.TabStop = False
        '
        'O3
        '
        Me.O3.Image = My.Resources.Resources.O3
        Me.O3.Location = New System.Drawing.Point(374, 12)
        Me.O3.Name = "O3"
        Me.O3.Size = New System.Drawing.Size(140, 195)
        Me.O3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.O3.TabIndex = 28
        Me.O3.TabStop = False
        '
        'O2
        '
        Me.O2.Image = My.Resources.Resources.O2
        Me.O2.Location = New System.Drawing.Point(205, 12)
        Me.O2.Name = "O2"
        Me.O2.Size = New System.Drawing.Size(140, 195)
        Me.O2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.O2.TabIndex = 27
        Me.O2.TabStop = False
        '
        'O1
        '
        Me.O1.Image = My.Resources.Resources.O1
        Me.O1.Location = New System.Drawing.Point(36, 12)
        Me.O1.Name = "O1"
        Me.O1.Size = New System.Drawing.Size(140, 195)
        Me.O1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.O1.TabIndex = 26
        Me.O1.TabStop = False
        '
        'MountOfVenus1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Bisque
        Me.ClientSize = New System.Drawing.Size(710, 512)
        Me.Controls.Add(Me.BtnPrv)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblHdng)
        Me.Controls.Add(Me.BtnClose)
        Me.Controls.Add(Me.CO8)
        Me.Controls.Add(Me.CO7)
        Me.Controls.Add(Me.CO6)
        Me.Controls.Add(Me.CO5)
        Me.Controls.Add(Me.CO4)
        Me.Controls.Add(Me.CO3)
        Me.Controls.Add(Me.CO2)
        Me.Controls.Add(Me.CO1)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.btnNxt)
        Me.Controls.Add(Me.O6)
        Me.Controls.Add(Me.O4)
        Me.Controls.Add(Me.O8)
        Me.Controls.Add(Me.O7)
        Me.Controls.Add(Me.O5)
        Me.Controls.Add(Me.O3)
        Me.Controls.Add(Me.O2)
        Me.Controls.Add(Me.O1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.Name = "MountOfVenus1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " "
        CType(Me.O6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.O4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.O8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.O7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.O5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.O3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.O2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.O1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnNxt As System.Windows.Forms.Button
    Friend WithEvents O6 As System.Windows.Forms.PictureBox
    Friend WithEvents O4 As System.Windows.Forms.PictureBox
    Friend WithEvents O8 As System.Windows.Forms.PictureBox
    Friend WithEvents O7 As System.Windows.Forms.PictureBox
    Friend WithEvents O5 As System.Windows.Forms.PictureBox
    Friend WithEvents O3 As System.Windows.Forms.PictureBox
    Friend WithEvents O1 As System.Windows.Forms.PictureBox
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents CO8 As System.Windows.Forms.CheckBox
    Friend WithEvents CO7 As System.Windows.Forms.CheckBox
    Friend WithEvents CO6 As System.Windows.Forms.CheckBox
    Friend WithEvents CO5 As System.Windows.Forms.CheckBox
    Friend WithEvents CO4 As System.Windows.Forms.CheckBox
    Friend WithEvents CO3 As System.Windows.Forms.CheckBox
    Friend WithEvents CO2 As System.Windows.Forms.CheckBox
    Friend WithEvents CO1 As System.Windows.Forms.CheckBox
    Friend WithEvents BtnClose As System.Windows.Forms.Button
    Friend WithEvents lblHdng As System.Windows.Forms.Label
    Friend WithEvents O2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BtnPrv As System.Windows.Forms.Button
End Class
