<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MountOfJupiter1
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
        Me.CJ8 = New System.Windows.Forms.CheckBox
        Me.CJ7 = New System.Windows.Forms.CheckBox
        Me.CJ6 = New System.Windows.Forms.CheckBox
        Me.CJ5 = New System.Windows.Forms.CheckBox
        Me.CJ4 = New System.Windows.Forms.CheckBox
        Me.CJ3 = New System.Windows.Forms.CheckBox
        Me.CJ2 = New System.Windows.Forms.CheckBox
        Me.CJ1 = New System.Windows.Forms.CheckBox
        Me.BtnClose = New System.Windows.Forms.Button
        Me.lblHdng = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.BtnPrv = New System.Windows.Forms.Button
        Me.J6 = New System.Windows.Forms.PictureBox
        Me.J4 = New System.Windows.Forms.PictureBox
        Me.J8 = New System.Windows.Forms.PictureBox
        Me.J7 = New System.Windows.Forms.PictureBox
        Me.J5 = New System.Windows.Forms.PictureBox
        Me.J3 = New System.Windows.Forms.PictureBox
        Me.J2 = New System.Windows.Forms.PictureBox
        Me.J1 = New System.Windows.Forms.PictureBox
        CType(Me.J6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.J4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.J8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.J7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.J5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.J3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.J2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.J1, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'CJ8
        '
        Me.CJ8.AutoSize = True
        Me.CJ8.Location = New System.Drawing.Point(528, 391)
        Me.CJ8.Name = "CJ8"
        Me.CJ8.Size = New System.Drawing.Size(15, 14)
        Me.CJ8.TabIndex = 51
        Me.CJ8.UseVisualStyleBackColor = True
        Me.CJ8.Visible = False
        '
        'CJ7
        '
        Me.CJ7.AutoSize = True
        Me.CJ7.Location = New System.Drawing.Point(355, 391)
        Me.CJ7.Name = "CJ7"
        Me.CJ7.Size = New System.Drawing.Size(15, 14)
        Me.CJ7.TabIndex = 50
        Me.CJ7.UseVisualStyleBackColor = True
        Me.CJ7.Visible = False
        '
        'CJ6
        '
        Me.CJ6.AutoSize = True
        Me.CJ6.Location = New System.Drawing.Point(187, 391)
        Me.CJ6.Name = "CJ6"
        Me.CJ6.Size = New System.Drawing.Size(15, 14)
        Me.CJ6.TabIndex = 49
        Me.CJ6.UseVisualStyleBackColor = True
        Me.CJ6.Visible = False
        '
        'CJ5
        '
        Me.CJ5.AutoSize = True
        Me.CJ5.Location = New System.Drawing.Point(19, 391)
        Me.CJ5.Name = "CJ5"
        Me.CJ5.Size = New System.Drawing.Size(15, 14)
        Me.CJ5.TabIndex = 48
        Me.CJ5.UseVisualStyleBackColor = True
        Me.CJ5.Visible = False
        '
        'CJ4
        '
        Me.CJ4.AutoSize = True
        Me.CJ4.Location = New System.Drawing.Point(528, 193)
        Me.CJ4.Name = "CJ4"
        Me.CJ4.Size = New System.Drawing.Size(15, 14)
        Me.CJ4.TabIndex = 47
        Me.CJ4.UseVisualStyleBackColor = True
        Me.CJ4.Visible = False
        '
        'CJ3
        '
        Me.CJ3.AutoSize = True
        Me.CJ3.Location = New System.Drawing.Point(355, 193)
        Me.CJ3.Name = "CJ3"
        Me.CJ3.Size = New System.Drawing.Size(15, 14)
        Me.CJ3.TabIndex = 46
        Me.CJ3.UseVisualStyleBackColor = True
        Me.CJ3.Visible = False
        '
        'CJ2
        '
        Me.CJ2.AutoSize = True
        Me.CJ2.Location = New System.Drawing.Point(187, 193)
        Me.CJ2.Name = "CJ2"
        Me.CJ2.Size = New System.Drawing.Size(15, 14)
        Me.CJ2.TabIndex = 45
        Me.CJ2.UseVisualStyleBackColor = True
        Me.CJ2.Visible = False
        '
        'CJ1
        '
        Me.CJ1.AutoSize = True
        Me.CJ1.Location = New System.Drawing.Point(19, 193)
        Me.CJ1.Name = "CJ1"
        Me.CJ1.Size = New System.Drawing.Size(15, 14)
        Me.CJ1.TabIndex = 44
        Me.CJ1.UseVisualStyleBackColor = True
        Me.CJ1.Visible = False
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
        Me.Label1.Size = New System.Drawing.Size(103, 15)
        Me.Label1.TabIndex = 61
        Me.Label1.Text = "Mount Of Jupiter"
        '
        'BtnPrv
        '
        Me.BtnPrv.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.BtnPrv.Font = New System.Drawing.Font("Comic Sans MS", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPrv.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.BtnPrv.Location = New System.Drawing.Point(7, 445)
        Me.BtnPrv.Name = "BtnPrv"
        Me.BtnPrv.Size = New System.Drawing.Size(69, 62)
        Me.BtnPrv.TabIndex = 66
        Me.BtnPrv.Text = "Fate Line"
        Me.BtnPrv.UseVisualStyleBackColor = False
        Me.BtnPrv.Visible = False
        '
        'J6
        '
        Me.J6.Image = Global.Palm_Master.My.Resources.Resources.J6
        Me.J6.Location = New System.Drawing.Point(205, 210)
        Me.J6.Name = "J6"
        Me.J6.Size = New System.Drawing.Size(140, 197)
        Me.J6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.J6.TabIndex = 34
        Me.J6.TabStop = False
        '
        'J4
        '
        Me.J4.Image = Global.Palm_Master.My.Resources.Resources.J4
        Me.J4.Location = New System.Drawing.Point(547, 8)
        Me.J4.Name = "J4"
        Me.J4.Size = New System.Drawing.Size(140, 199)
        Me.J4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.J4.TabIndex = 33
        Me.J4.TabStop = False
        '
        'J8
        '
        Me.J8.Image = Global.Palm_Master.My.Resources.Resources.J8
        Me.J8.Location = New System.Drawing.Point(547, 211)
        Me.J8.Name = "J8"
        Me.J8.Size = New System.Drawing.Size(140, 196)
        Me.J8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.J8.TabIndex = 32
        Me.J8.TabStop = False
        '
        'J7
        '
        Me.J7.Image = Global.Palm_Master.My.Resources.Resources.J7
        Me.J7.Location = New System.Drawing.Point(375, 210)
        Me.J7.Name = "J7"
        Me.J7.Size = New System.Drawing.Size(140, 197)
        Me.J7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.J7.TabIndex = 31
        Me.J7.TabStop = False
        '
        'J5
        '
        Me.J5.Image = Global.Palm_Master.My.Resources.Resources.J5
        Me.J5.Location = New System.Drawing.Point(36, 210)
        Me.J5.Name = "J5"
        Me.J5.Size = New System.Drawing.Size(140, 197)
        Me.J5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.J5.TabIndex = 30
        Me.J5.TabStop = False
        '
        'J3
        '
        Me.J3.Image = Global.Palm_Master.My.Resources.Resources.J3
        Me.J3.Location = New System.Drawing.Point(374, 12)
        Me.J3.Name = "J3"
        Me.J3.Size = New System.Drawing.Size(140, 195)
        Me.J3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.J3.TabIndex = 28
        Me.J3.TabStop = False
        '
        'J2
        '
        Me.J2.Image = Global.Palm_Master.My.Resources.Resources.J2
        Me.J2.Location = New System.Drawing.Point(205, 12)
        Me.J2.Name = "J2"
        Me.J2.Size = New System.Drawing.Size(140, 195)
        Me.J2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.J2.TabIndex = 27
        Me.J2.TabStop = False
        '
        'J1
        '
        Me.J1.Image = Global.Palm_Master.My.Resources.Resources.J1
        Me.J1.Location = New System.Drawing.Point(36, 12)
        Me.J1.Name = "J1"
        Me.J1.Size = New System.Drawing.Size(140, 195)
        Me.J1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.J1.TabIndex = 26
        Me.J1.TabStop = False
        '
        'MountOfJupiter1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Bisque
        Me.ClientSize = New System.Drawing.Size(710, 510)
        Me.Controls.Add(Me.BtnPrv)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblHdng)
        Me.Controls.Add(Me.BtnClose)
        Me.Controls.Add(Me.CJ8)
        Me.Controls.Add(Me.CJ7)
        Me.Controls.Add(Me.CJ6)
        Me.Controls.Add(Me.CJ5)
        Me.Controls.Add(Me.CJ4)
        Me.Controls.Add(Me.CJ3)
        Me.Controls.Add(Me.CJ2)
        Me.Controls.Add(Me.CJ1)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.btnNxt)
        Me.Controls.Add(Me.J6)
        Me.Controls.Add(Me.J4)
        Me.Controls.Add(Me.J8)
        Me.Controls.Add(Me.J7)
        Me.Controls.Add(Me.J5)
        Me.Controls.Add(Me.J3)
        Me.Controls.Add(Me.J2)
        Me.Controls.Add(Me.J1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.Name = "MountOfJupiter1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " "
        CType(Me.J6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.J4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.J8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.J7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.J5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.J3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.J2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.J1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnNxt As System.Windows.Forms.Button
    Friend WithEvents J4 As System.Windows.Forms.PictureBox
    Friend WithEvents J8 As System.Windows.Forms.PictureBox
    Friend WithEvents J7 As System.Windows.Forms.PictureBox
    Friend WithEvents J5 As System.Windows.Forms.PictureBox
    Friend WithEvents J3 As System.Windows.Forms.PictureBox
    Friend WithEvents J1 As System.Windows.Forms.PictureBox
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents CJ8 As System.Windows.Forms.CheckBox
    Friend WithEvents CJ7 As System.Windows.Forms.CheckBox
    Friend WithEvents CJ6 As System.Windows.Forms.CheckBox
    Friend WithEvents CJ5 As System.Windows.Forms.CheckBox
    Friend WithEvents CJ4 As System.Windows.Forms.CheckBox
    Friend WithEvents CJ3 As System.Windows.Forms.CheckBox
    Friend WithEvents CJ2 As System.Windows.Forms.CheckBox
    Friend WithEvents CJ1 As System.Windows.Forms.CheckBox
    Friend WithEvents BtnClose As System.Windows.Forms.Button
    Friend WithEvents lblHdng As System.Windows.Forms.Label
    Friend WithEvents J2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BtnPrv As System.Windows.Forms.Button
    Friend WithEvents J6 As System.Windows.Forms.PictureBox
End Class
