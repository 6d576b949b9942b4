<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MountOfSun1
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
        Me.CA8 = New System.Windows.Forms.CheckBox
        Me.CA7 = New System.Windows.Forms.CheckBox
        Me.CA6 = New System.Windows.Forms.CheckBox
        Me.CA5 = New System.Windows.Forms.CheckBox
        Me.CA4 = New System.Windows.Forms.CheckBox
        Me.CA3 = New System.Windows.Forms.CheckBox
        Me.CA2 = New System.Windows.Forms.CheckBox
        Me.CA1 = New System.Windows.Forms.CheckBox
        Me.BtnClose = New System.Windows.Forms.Button
        Me.lblHdng = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.BtnPrv = New System.Windows.Forms.Button
        Me.A6 = New System.Windows.Forms.PictureBox
        Me.A4 = New System.Windows.Forms.PictureBox
        Me.A8 = New System.Windows.Forms.PictureBox
        Me.A7 = New System.Windows.Forms.PictureBox
        Me.A5 = New System.Windows.Forms.PictureBox
        Me.A3 = New System.Windows.Forms.PictureBox
        Me.A2 = New System.Windows.Forms.PictureBox
        Me.A1 = New System.Windows.Forms.PictureBox
        CType(Me.A6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.A4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.A8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.A7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.A5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.A3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.A2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.A1, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'CA8
        '
        Me.CA8.AutoSize = True
        Me.CA8.Location = New System.Drawing.Point(528, 391)
        Me.CA8.Name = "CA8"
        Me.CA8.Size = New System.Drawing.Size(15, 14)
        Me.CA8.TabIndex = 51
        Me.CA8.UseVisualStyleBackColor = True
        Me.CA8.Visible = False
        '
        'CA7
        '
        Me.CA7.AutoSize = True
        Me.CA7.Location = New System.Drawing.Point(355, 391)
        Me.CA7.Name = "CA7"
        Me.CA7.Size = New System.Drawing.Size(15, 14)
        Me.CA7.TabIndex = 50
        Me.CA7.UseVisualStyleBackColor = True
        Me.CA7.Visible = False
        '
        'CA6
        '
        Me.CA6.AutoSize = True
        Me.CA6.Location = New System.Drawing.Point(187, 391)
        Me.CA6.Name = "CA6"
        Me.CA6.Size = New System.Drawing.Size(15, 14)
        Me.CA6.TabIndex = 49
        Me.CA6.UseVisualStyleBackColor = True
        Me.CA6.Visible = False
        '
        'CA5
        '
        Me.CA5.AutoSize = True
        Me.CA5.Location = New System.Drawing.Point(19, 391)
        Me.CA5.Name = "CA5"
        Me.CA5.Size = New System.Drawing.Size(15, 14)
        Me.CA5.TabIndex = 48
        Me.CA5.UseVisualStyleBackColor = True
        Me.CA5.Visible = False
        '
        'CA4
        '
        Me.CA4.AutoSize = True
        Me.CA4.Location = New System.Drawing.Point(528, 193)
        Me.CA4.Name = "CA4"
        Me.CA4.Size = New System.Drawing.Size(15, 14)
        Me.CA4.TabIndex = 47
        Me.CA4.UseVisualStyleBackColor = True
        Me.CA4.Visible = False
        '
        'CA3
        '
        Me.CA3.AutoSize = True
        Me.CA3.Location = New System.Drawing.Point(355, 193)
        Me.CA3.Name = "CA3"
        Me.CA3.Size = New System.Drawing.Size(15, 14)
        Me.CA3.TabIndex = 46
        Me.CA3.UseVisualStyleBackColor = True
        Me.CA3.Visible = False
        '
        'CA2
        '
        Me.CA2.AutoSize = True
        Me.CA2.Location = New System.Drawing.Point(187, 193)
        Me.CA2.Name = "CA2"
        Me.CA2.Size = New System.Drawing.Size(15, 14)
        Me.CA2.TabIndex = 45
        Me.CA2.UseVisualStyleBackColor = True
        Me.CA2.Visible = False
        '
        'CA1
        '
        Me.CA1.AutoSize = True
        Me.CA1.Location = New System.Drawing.Point(19, 193)
        Me.CA1.Name = "CA1"
        Me.CA1.Size = New System.Drawing.Size(15, 14)
        Me.CA1.TabIndex = 44
        Me.CA1.UseVisualStyleBackColor = True
        Me.CA1.Visible = False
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
        Me.Label1.Size = New System.Drawing.Size(87, 15)
        Me.Label1.TabIndex = 61
        Me.Label1.Text = "Mount Of Sun"
        '
        'BtnPrv
        '
        Me.BtnPrv.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.BtnPrv.Font = New System.Drawing.Font("Comic Sans MS", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPrv.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.BtnPrv.Location = New System.Drawing.Point(7, 429)
        Me.BtnPrv.Name = "BtnPrv"
        Me.BtnPrv.Size = New System.Drawing.Size(69, 78)
        Me.BtnPrv.TabIndex = 66
        Me.BtnPrv.Text = "Mount Of Saturn"
        Me.BtnPrv.UseVisualStyleBackColor = False
        '
        'A6
        '
        Me.A6.Image = Global.Palm_Master.My.Resources.Resources.A6
        Me.A6.Location = New System.Drawing.Point(205, 210)
        Me.A6.Name = "A6"
        Me.A6.Size = New System.Drawing.Size(140, 197)
        Me.A6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.A6.TabIndex = 34
        Me.A6.TabStop = False
        '
        'A4
        '
        Me.A4.Image = Global.Palm_Master.My.Resources.Resources.A4
        Me.A4.Location = New System.Drawing.Point(547, 8)
        Me.A4.Name = "A4"
        Me.A4.Size = New System.Drawing.Size(140, 199)
        Me.A4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.A4.TabIndex = 33
        Me.A4.TabStop = False
        '
        'A8
        '
        Me.A8.Image = Global.Palm_Master.My.Resources.Resources.A8
        Me.A8.Location = New System.Drawing.Point(547, 211)
        Me.A8.Name = "A8"
        Me.A8.Size = New System.Drawing.Size(140, 196)
        Me.A8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.A8.TabIndex = 32
        Me.A8.TabStop = False
        '
        'A7
        '
        Me.A7.Image = Global.Palm_Master.My.Resources.Resources.A7
        Me.A7.Location = New System.Drawing.Point(375, 210)
        Me.A7.Name = "A7"
        Me.A7.Size = New System.Drawing.Size(140, 197)
        Me.A7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.A7.TabIndex = 31
        Me.A7.TabStop = False
        '
        'A5
        '
        Me.A5.Image = Global.Palm_Master.My.Resources.Resources.A5
        Me.A5.Location = New System.Drawing.Point(36, 210)
        Me.A5.Name = "A5"
        Me.A5.Size = New System.Drawing.Size(140, 197)
        Me.A5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.A5.TabIndex = 30
        Me.A5.TabStop = False
        '
        'A3
        '
        Me.A3.Image = Global.Palm_Master.My.Resources.Resources.A3
        Me.A3.Location = New System.Drawing.Point(374, 12)
        Me.A3.Name = "A3"
        Me.A3.Size = New System.Drawing.Size(140, 195)
        Me.A3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.A3.TabIndex = 28
        Me.A3.TabStop = False
        '
        'A2
        '
        Me.A2.Image = Global.Palm_Master.My.Resources.Resources.A2
        Me.A2.Location = New System.Drawing.Point(205, 12)
        Me.A2.Name = "A2"
        Me.A2.Size = New System.Drawing.Size(140, 195)
        Me.A2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.A2.TabIndex = 27
        Me.A2.TabStop = False
        '
        'A1
        '
        Me.A1.Image = Global.Palm_Master.My.Resources.Resources.A1
        Me.A1.Location = New System.Drawing.Point(36, 12)
        Me.A1.Name = "A1"
        Me.A1.Size = New System.Drawing.Size(140, 195)
        Me.A1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.A1.TabIndex = 26
        Me.A1.TabStop = False
        '
        'MountOfSun1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Bisque
        Me.ClientSize = New System.Drawing.Size(710, 510)
        Me.Controls.Add(Me.BtnPrv)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblHdng)
        Me.Controls.Add(Me.BtnClose)
        Me.Controls.Add(Me.CA8)
        Me.Controls.Add(Me.CA7)
        Me.Controls.Add(Me.CA6)
        Me.Controls.Add(Me.CA5)
        Me.Controls.Add(Me.CA4)
        Me.Controls.Add(Me.CA3)
        Me.Controls.Add(Me.CA2)
        Me.Controls.Add(Me.CA1)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.btnNxt)
        Me.Controls.Add(Me.A6)
        Me.Controls.Add(Me.A4)
        Me.Controls.Add(Me.A8)
        Me.Controls.Add(Me.A7)
        Me.Controls.Add(Me.A5)
        Me.Controls.Add(Me.A3)
        Me.Controls.Add(Me.A2)
        Me.Controls.Add(Me.A1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.Name = "MountOfSun1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " "
        CType(Me.A6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.A4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.A8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.A7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.A5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.A3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.A2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.A1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnNxt As System.Windows.Forms.Button
    Friend WithEvents A4 As System.Windows.Forms.PictureBox
    Friend WithEvents A8 As System.Windows.Forms.PictureBox
    Friend WithEvents A7 As System.Windows.Forms.PictureBox
    Friend WithEvents A5 As System.Windows.Forms.PictureBox
    Friend WithEvents A3 As System.Windows.Forms.PictureBox
    Friend WithEvents A1 As System.Windows.Forms.PictureBox
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents CA8 As System.Windows.Forms.CheckBox
    Friend WithEvents CA7 As System.Windows.Forms.CheckBox
    Friend WithEvents CA6 As System.Windows.Forms.CheckBox
    Friend WithEvents CA5 As System.Windows.Forms.CheckBox
    Friend WithEvents CA4 As System.Windows.Forms.CheckBox
    Friend WithEvents CA3 As System.Windows.Forms.CheckBox
    Friend WithEvents CA2 As System.Windows.Forms.CheckBox
    Friend WithEvents CA1 As System.Windows.Forms.CheckBox
    Friend WithEvents BtnClose As System.Windows.Forms.Button
    Friend WithEvents lblHdng As System.Windows.Forms.Label
    Friend WithEvents A2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BtnPrv As System.Windows.Forms.Button
    Friend WithEvents A6 As System.Windows.Forms.PictureBox
End Class
