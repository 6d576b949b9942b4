<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SunLine1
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
        Me.CS8 = New System.Windows.Forms.CheckBox
        Me.CS7 = New System.Windows.Forms.CheckBox
        Me.CS6 = New System.Windows.Forms.CheckBox
        Me.CS5 = New System.Windows.Forms.CheckBox
        Me.CS4 = New System.Windows.Forms.CheckBox
        Me.CS3 = New System.Windows.Forms.CheckBox
        Me.CS2 = New System.Windows.Forms.CheckBox
        Me.CS1 = New System.Windows.Forms.CheckBox
        Me.BtnClose = New System.Windows.Forms.Button
        Me.lblHdng = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.BtnPrv = New System.Windows.Forms.Button
        Me.S4 = New System.Windows.Forms.PictureBox
        Me.S8 = New System.Windows.Forms.PictureBox
        Me.S7 = New System.Windows.Forms.PictureBox
        Me.S5 = New System.Windows.Forms.PictureBox
        Me.S3 = New System.Windows.Forms.PictureBox
        Me.S2 = New System.Windows.Forms.PictureBox
        Me.S1 = New System.Windows.Forms.PictureBox
        Me.S6 = New System.Windows.Forms.PictureBox
        CType(Me.S4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.S8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.S7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.S5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.S3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.S2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.S1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.S6, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'CS8
        '
        Me.CS8.AutoSize = True
        Me.CS8.Location = New System.Drawing.Point(528, 391)
        Me.CS8.Name = "CS8"
        Me.CS8.Size = New System.Drawing.Size(15, 14)
        Me.CS8.TabIndex = 51
        Me.CS8.UseVisualStyleBackColor = True
        Me.CS8.Visible = False
        '
        'CS7
        '
        Me.CS7.AutoSize = True
        Me.CS7.Location = New System.Drawing.Point(355, 391)
        Me.CS7.Name = "CS7"
        Me.CS7.Size = New System.Drawing.Size(15, 14)
        Me.CS7.TabIndex = 50
        Me.CS7.UseVisualStyleBackColor = True
        Me.CS7.Visible = False
        '
        'CS6
        '
        Me.CS6.AutoSize = True
        Me.CS6.Location = New System.Drawing.Point(187, 391)
        Me.CS6.Name = "CS6"
        Me.CS6.Size = New System.Drawing.Size(15, 14)
        Me.CS6.TabIndex = 49
        Me.CS6.UseVisualStyleBackColor = True
        Me.CS6.Visible = False
        '
        'CS5
        '
        Me.CS5.AutoSize = True
        Me.CS5.Location = New System.Drawing.Point(19, 391)
        Me.CS5.Name = "CS5"
        Me.CS5.Size = New System.Drawing.Size(15, 14)
        Me.CS5.TabIndex = 48
        Me.CS5.UseVisualStyleBackColor = True
        Me.CS5.Visible = False
        '
        'CS4
        '
        Me.CS4.AutoSize = True
        Me.CS4.Location = New System.Drawing.Point(528, 193)
        Me.CS4.Name = "CS4"
        Me.CS4.Size = New System.Drawing.Size(15, 14)
        Me.CS4.TabIndex = 47
        Me.CS4.UseVisualStyleBackColor = True
        Me.CS4.Visible = False
        '
        'CS3
        '
        Me.CS3.AutoSize = True
        Me.CS3.Location = New System.Drawing.Point(355, 193)
        Me.CS3.Name = "CS3"
        Me.CS3.Size = New System.Drawing.Size(15, 14)
        Me.CS3.TabIndex = 46
        Me.CS3.UseVisualStyleBackColor = True
        Me.CS3.Visible = False
        '
        'CS2
        '
        Me.CS2.AutoSize = True
        Me.CS2.Location = New System.Drawing.Point(187, 193)
        Me.CS2.Name = "CS2"
        Me.CS2.Size = New System.Drawing.Size(15, 14)
        Me.CS2.TabIndex = 45
        Me.CS2.UseVisualStyleBackColor = True
        Me.CS2.Visible = False
        '
        'CS1
        '
        Me.CS1.AutoSize = True
        Me.CS1.Location = New System.Drawing.Point(19, 193)
        Me.CS1.Name = "CS1"
        Me.CS1.Size = New System.Drawing.Size(15, 14)
        Me.CS1.TabIndex = 44
        Me.CS1.UseVisualStyleBackColor = True
        Me.CS1.Visible = False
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
        Me.Label1.Size = New System.Drawing.Size(65, 15)
        Me.Label1.TabIndex = 61
        Me.Label1.Text = "Sun Lines"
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
        '
        'S4
        '
        Me.S4.Image = My.Resources.Resources.S4
        Me.S4.Location = New System.Drawing.Point(547, 8)
        Me.S4.Name = "S4"
        Me.S4.Size = New System.Drawing.Size(140, 199)
        Me.S4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.S4.TabIndex = 33
        Me.S4.TabStop = False
        '
        'S8
        '
        Me.S8.Image = My.Resources.Resources.S8
        Me.S8.Location = New System.Drawing.Point(547, 211)
        Me.S8.Name = "S8"
        Me.S8.Size = New System.Drawing.Size(140, 196)
        Me.S8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.S8.TabIndex = 32
        Me.S8.TabStop = False
        '
        'S7
        '
        Me.S7.Image = My.Resources.Resources.S7
        Me.S7.Location = New System.Drawing.Point(375, 210)
        Me.S7.Name = "S7"
        Me.S7.Size = New System.Drawing.Size(140, 197)
        Me.S7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.S7.TabIndex = 31
        Me.S7.TabStop = False
        '
        'S5
        '
        Me.S5.Image = My.Resources.Resources.S5
        Me.S5.Location = New System.Drawing.Point(36, 210)
        Me.S5.Name = "S5"
        Me.S5.Size = New System.Drawing.Size(140, 197)
        Me.S5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.S5.TabIndex = 30
        Me.S5.TabStop = False
        '
        'S3
        '
        Me.S3.Image = My.Resources.Resources.S3
        Me.S3.Location = New System.Drawing.Point(374, 12)
        Me.S3.Name = "S3"
        Me.S3.Size = New System.Drawing.Size(140, 195)
        Me.S3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.S3.TabIndex = 28
        Me.S3.TabStop = False
        '
        'S2
        '
        Me.S2.Image = My.Resources.Resources.S2
        Me.S2.Location = New System.Drawing.Point(205, 12)
        Me.S2.Name = "S2"
        Me.S2.Size = New System.Drawing.Size(140, 195)
        Me.S2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.S2.TabIndex = 27
        Me.S2.TabStop = False
        '
        'S1
        '
        Me.S1.Image = My.Resources.Resources.S1
        Me.S1.Location = New System.Drawing.Point(36, 12)
        Me.S1.Name = "S1"
        Me.S1.Size = New System.Drawing.Size(140, 195)
        Me.S1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.S1.TabIndex = 26
        Me.S1.TabStop = False
        '
        'S6
        '
        Me.S6.Image = My.Resources.Resources.S6
        Me.S6.Location = New System.Drawing.Point(205, 210)
        Me.S6.Name = "S6"
        Me.S6.Size = New System.Drawing.Size(140, 197)
        Me.S6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.S6.TabIndex = 34
        Me.S6.TabStop = False
        '
        'SunLine1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Bisque
        Me.ClientSize = New System.Drawing.Size(710, 510)
        Me.Controls.Add(Me.BtnPrv)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblHdng)
        Me.Controls.Add(Me.BtnClose)
        Me.Controls.Add(Me.CS8)
        Me.Controls.Add(Me.CS7)
        Me.Controls.Add(Me.CS6)
        Me.Controls.Add(Me.CS5)
        Me.Controls.Add(Me.CS4)
        Me.Controls.Add(Me.CS3)
        Me.Controls.Add(Me.CS2)
        Me.Controls.Add(Me.CS1)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.btnNxt)
        Me.Controls.Add(Me.S6)
        Me.Controls.Add(Me.S4)
        Me.Controls.Add(Me.S8)
        Me.Controls.Add(Me.S7)
        Me.Controls.Add(Me.S5)
        Me.Controls.Add(Me.S3)
        Me.Controls.Add(Me.S2)
        Me.Controls.Add(Me.S1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.Name = "SunLine1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " "
        CType(Me.S4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.S8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.S7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.S5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.S3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.S2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.S1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.S6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnNxt As System.Windows.Forms.Button
    Friend WithEvents S4 As System.Windows.Forms.PictureBox
    Friend WithEvents S8 As System.Windows.Forms.PictureBox
    Friend WithEvents S7 As System.Windows.Forms.PictureBox
    Friend WithEvents S5 As System.Windows.Forms.PictureBox
    Friend WithEvents S3 As System.Windows.Forms.PictureBox
    Friend WithEvents S1 As System.Windows.Forms.PictureBox
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents CS8 As System.Windows.Forms.CheckBox
    Friend WithEvents CS7 As System.Windows.Forms.CheckBox
    Friend WithEvents CS6 As System.Windows.Forms.CheckBox
    Friend WithEvents CS5 As System.Windows.Forms.CheckBox
    Friend WithEvents CS4 As System.Windows.Forms.CheckBox
    Friend WithEvents CS3 As System.Windows.Forms.CheckBox
    Friend WithEvents CS2 As System.Windows.Forms.CheckBox
    Friend WithEvents CS1 As System.Windows.Forms.CheckBox
    Friend WithEvents BtnClose As System.Windows.Forms.Button
    Friend WithEvents lblHdng As System.Windows.Forms.Label
    Friend WithEvents S2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BtnPrv As System.Windows.Forms.Button
    Friend WithEvents S6 As System.Windows.Forms.PictureBox
End Class
