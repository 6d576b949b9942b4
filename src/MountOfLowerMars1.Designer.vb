<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MountOfLowerMars1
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
        Me.btnNxt = New System.Windows.Forms.Button()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.CE8 = New System.Windows.Forms.CheckBox()
        Me.CE7 = New System.Windows.Forms.CheckBox()
        Me.CE6 = New System.Windows.Forms.CheckBox()
        Me.CE5 = New System.Windows.Forms.CheckBox()
        Me.CE4 = New System.Windows.Forms.CheckBox()
        Me.CE3 = New System.Windows.Forms.CheckBox()
        Me.CE2 = New System.Windows.Forms.CheckBox()
        Me.CE1 = New System.Windows.Forms.CheckBox()
        Me.BtnClose = New System.Windows.Forms.Button()
        Me.lblHdng = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.BtnPrv = New System.Windows.Forms.Button()
        Me.E6 = New System.Windows.Forms.PictureBox()
        Me.E4 = New System.Windows.Forms.PictureBox()
        Me.E8 = New System.Windows.Forms.PictureBox()
        Me.E7 = New System.Windows.Forms.PictureBox()
        Me.E5 = New System.Windows.Forms.PictureBox()
        Me.E3 = New System.Windows.Forms.PictureBox()
        Me.E2 = New System.Windows.Forms.PictureBox()
        Me.E1 = New System.Windows.Forms.PictureBox()
        CType(Me.E6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.E4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.E8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.E7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.E5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.E3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.E2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.E1, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'CE8
        '
        Me.CE8.AutoSize = True
        Me.CE8.Location = New System.Drawing.Point(528, 391)
        Me.CE8.Name = "CE8"
        Me.CE8.Size = New System.Drawing.Size(15, 14)
        Me.CE8.TabIndex = 51
        Me.CE8.UseVisualStyleBackColor = True
        Me.CE8.Visible = False
        '
        'CE7
        '
        Me.CE7.AutoSize = True
        Me.CE7.Location = New System.Drawing.Point(355, 391)
        Me.CE7.Name = "CE7"
        Me.CE7.Size = New System.Drawing.Size(15, 14)
        Me.CE7.TabIndex = 50
        Me.CE7.UseVisualStyleBackColor = True
        Me.CE7.Visible = False
        '
        'CE6
        '
        Me.CE6.AutoSize = True
        Me.CE6.Location = New System.Drawing.Point(187, 391)
        Me.CE6.Name = "CE6"
        Me.CE6.Size = New System.Drawing.Size(15, 14)
        Me.CE6.TabIndex = 49
        Me.CE6.UseVisualStyleBackColor = True
        Me.CE6.Visible = False
        '
        'CE5
        '
        Me.CE5.AutoSize = True
        Me.CE5.Location = New System.Drawing.Point(19, 391)
        Me.CE5.Name = "CE5"
        Me.CE5.Size = New System.Drawing.Size(15, 14)
        Me.CE5.TabIndex = 48
        Me.CE5.UseVisualStyleBackColor = True
        Me.CE5.Visible = False
        '
        'CE4
        '
        Me.CE4.AutoSize = True
        Me.CE4.Location = New System.Drawing.Point(528, 193)
        Me.CE4.Name = "CE4"
        Me.CE4.Size = New System.Drawing.Size(15, 14)
        Me.CE4.TabIndex = 47
        Me.CE4.UseVisualStyleBackColor = True
        Me.CE4.Visible = False
        '
        'CE3
        '
        Me.CE3.AutoSize = True
        Me.CE3.Location = New System.Drawing.Point(355, 193)
        Me.CE3.Name = "CE3"
        Me.CE3.Size = New System.Drawing.Size(15, 14)
        Me.CE3.TabIndex = 46
        Me.CE3.UseVisualStyleBackColor = True
        Me.CE3.Visible = False
        '
        'CE2
        '
        Me.CE2.AutoSize = True
        Me.CE2.Location = New System.Drawing.Point(187, 193)
        Me.CE2.Name = "CE2"
        Me.CE2.Size = New System.Drawing.Size(15, 14)
        Me.CE2.TabIndex = 45
        Me.CE2.UseVisualStyleBackColor = True
        Me.CE2.Visible = False
        '
        'CE1
        '
        Me.CE1.AutoSize = True
        Me.CE1.Location = New System.Drawing.Point(19, 193)
        Me.CE1.Name = "CE1"
        Me.CE1.Size = New System.Drawing.Size(15, 14)
        Me.CE1.TabIndex = 44
        Me.CE1.UseVisualStyleBackColor = True
        Me.CE1.Visible = False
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
        Me.Label1.Size = New System.Drawing.Size(130, 15)
        Me.Label1.TabIndex = 61
        Me.Label1.Text = "Mount Of Lower Mars"
        '
        'BtnPrv
        '
        Me.BtnPrv.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.BtnPrv.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPrv.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.BtnPrv.Location = New System.Drawing.Point(2, 427)
        Me.BtnPrv.Name = "BtnPrv"
        Me.BtnPrv.Size = New System.Drawing.Size(70, 85)
        Me.BtnPrv.TabIndex = 66
        Me.BtnPrv.Text = "Mount Of Upper Mars"
        Me.BtnPrv.UseVisualStyleBackColor = False
        '
        'E6
        '
        Me.E6.Image = My.Resources.Resources.E6
        Me.E6.Location = New System.Drawing.Point(205, 210)
        Me.E6.Name = "E6"
        Me.E6.Size = New System.Drawing.Size(140, 197)
        Me.E6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.E6.TabIndex = 34
        Me.E6.TabStop = False
        '
        'E4
        '
        Me.E4.Image = My.Resources.Resources.E4
        Me.E4.Location = New System.Drawing.Point(547, 8)
        Me.E4.Name = "E4"
        Me.E4.Size = New System.Drawing.Size(140, 199)
        Me.E4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.E4.TabIndex = 33
        Me.E4.TabStop = False
        '
        'E8
        '
        Me.E8.Image = My.Resources.Resources.E8
        Me.E8.Location = New System.Drawing.Point(547, 211)
        Me.E8.Name = "E8"
        Me.E8.Size = New System.Drawing.Size(140, 196)
        Me.E8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.E8.TabIndex = 32
        Me.E8.TabStop = False
        '
        'E7
        '
        Me.E7.Image = My.Resources.Resources.E7
        Me.E7.Location = New System.Drawing.Point(375, 210)
        Me.E7.Name = "E7"
        Me.E7.Size = New System.Drawing.Size(140, 197)
        Me.E7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.E7.TabIndex = 31
        Me.E7.TabStop = False
        '
        'E5
        '
        Me.E5.Image = My.Resources.Resources.E5
        Me.E5.Location = New System.Drawing.Point(36, 210)
        Me.E5.Name = "E5"
        Me.E5.Size = New System.Drawing.Size(140, 197)
        Me.E5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.E5.TabIndex = 30
        Me.E5.TabStop = False
        '
        'E3
        '
        Me.E3.Image = My.Resources.Resources.E3
        Me.E3.Location = New System.Drawing.Point(374, 12)
        Me.E3.Name = "E3"
        Me.E3.Size = New System.Drawing.Size(140, 195)
        Me.E3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.E3.TabIndex = 28
        Me.E3.TabStop = False
        '
        'E2
        '
        Me.E2.Image = My.Resources.Resources.E2
        Me.E2.Location = New System.Drawing.Point(205, 12)
        Me.E2.Name = "E2"
        Me.E2.Size = New System.Drawing.Size(140, 195)
        Me.E2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.E2.TabIndex = 27
        Me.E2.TabStop = False
        '
        'E1
        '
        Me.E1.Image = My.Resources.Resources.E1
        Me.E1.Location = New System.Drawing.Point(36, 12)
        Me.E1.Name = "E1"
        Me.E1.Size = New System.Drawing.Size(140, 195)
        Me.E1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.E1.TabIndex = 26
        Me.E1.TabStop = False
        '
        'MountOfLowerMars1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Bisque
        Me.ClientSize = New System.Drawing.Size(710, 510)
        Me.Controls.Add(Me.BtnPrv)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblHdng)
        Me.Controls.Add(Me.BtnClose)
        Me.Controls.Add(Me.CE8)
        Me.Controls.Add(Me.CE7)
        Me.Controls.Add(Me.CE6)
        Me.Controls.Add(Me.CE5)
        Me.Controls.Add(Me.CE4)
        Me.Controls.Add(Me.CE3)
        Me.Controls.Add(Me.CE2)
        Me.Controls.Add(Me.CE1)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.btnNxt)
        Me.Controls.Add(Me.E6)
        Me.Controls.Add(Me.E4)
        Me.Controls.Add(Me.E8)
        Me.Controls.Add(Me.E7)
        Me.Controls.Add(Me.E5)
        Me.Controls.Add(Me.E3)
        Me.Controls.Add(Me.E2)
        Me.Controls.Add(Me.E1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.Name = "MountOfLowerMars1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " "
        CType(Me.E6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.E4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.E8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.E7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.E5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.E3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.E2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.E1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnNxt As System.Windows.Forms.Button
    Friend WithEvents E4 As System.Windows.Forms.PictureBox
    Friend WithEvents E8 As System.Windows.Forms.PictureBox
    Friend WithEvents E7 As System.Windows.Forms.PictureBox
    Friend WithEvents E5 As System.Windows.Forms.PictureBox
    Friend WithEvents E3 As System.Windows.Forms.PictureBox
    Friend WithEvents E1 As System.Windows.Forms.PictureBox
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents CE8 As System.Windows.Forms.CheckBox
    Friend WithEvents CE7 As System.Windows.Forms.CheckBox
    Friend WithEvents CE6 As System.Windows.Forms.CheckBox
    Friend WithEvents CE5 As System.Windows.Forms.CheckBox
    Friend WithEvents CE4 As System.Windows.Forms.CheckBox
    Friend WithEvents CE3 As System.Windows.Forms.CheckBox
    Friend WithEvents CE2 As System.Windows.Forms.CheckBox
    Friend WithEvents CE1 As System.Windows.Forms.CheckBox
    Friend WithEvents BtnClose As System.Windows.Forms.Button
    Friend WithEvents lblHdng As System.Windows.Forms.Label
    Friend WithEvents E2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BtnPrv As System.Windows.Forms.Button
    Friend WithEvents E6 As System.Windows.Forms.PictureBox
End Class
