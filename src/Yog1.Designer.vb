<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Yog1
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
        Me.components = New System.ComponentModel.Container
        Me.btnNxt = New System.Windows.Forms.Button
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox
        Me.CC8 = New System.Windows.Forms.CheckBox
        Me.CC7 = New System.Windows.Forms.CheckBox
        Me.CC6 = New System.Windows.Forms.CheckBox
        Me.CC5 = New System.Windows.Forms.CheckBox
        Me.CC4 = New System.Windows.Forms.CheckBox
        Me.CC3 = New System.Windows.Forms.CheckBox
        Me.CC2 = New System.Windows.Forms.CheckBox
        Me.CC1 = New System.Windows.Forms.CheckBox
        Me.BtnClose = New System.Windows.Forms.Button
        Me.lblHdng = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.BtnPrv = New System.Windows.Forms.Button
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.C6 = New System.Windows.Forms.PictureBox
        Me.C4 = New System.Windows.Forms.PictureBox
        Me.C8 = New System.Windows.Forms.PictureBox
        Me.C7 = New System.Windows.Forms.PictureBox
        Me.C5 = New System.Windows.Forms.PictureBox
        Me.C3 = New System.Windows.Forms.PictureBox
        Me.C2 = New System.Windows.Forms.PictureBox
        Me.C1 = New System.Windows.Forms.PictureBox
        CType(Me.C6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'CC8
        '
        Me.CC8.AutoSize = True
        Me.CC8.Location = New System.Drawing.Point(528, 391)
        Me.CC8.Name = "CC8"
        Me.CC8.Size = New System.Drawing.Size(15, 14)
        Me.CC8.TabIndex = 51
        Me.CC8.UseVisualStyleBackColor = True
        Me.CC8.Visible = False
        '
        'CC7
        '
        Me.CC7.AutoSize = True
        Me.CC7.Location = New System.Drawing.Point(355, 391)
        Me.CC7.Name = "CC7"
        Me.CC7.Size = New System.Drawing.Size(15, 14)
        Me.CC7.TabIndex = 50
        Me.CC7.UseVisualStyleBackColor = True
        Me.CC7.Visible = False
        '
        'CC6
        '
        Me.CC6.AutoSize = True
        Me.CC6.Location = New System.Drawing.Point(187, 391)
        Me.CC6.Name = "CC6"
        Me.CC6.Size = New System.Drawing.Size(15, 14)
        Me.CC6.TabIndex = 49
        Me.CC6.UseVisualStyleBackColor = True
        Me.CC6.Visible = False
        '
        'CC5
        '
        Me.CC5.AutoSize = True
        Me.CC5.Location = New System.Drawing.Point(19, 391)
        Me.CC5.Name = "CC5"
        Me.CC5.Size = New System.Drawing.Size(15, 14)
        Me.CC5.TabIndex = 48
        Me.CC5.UseVisualStyleBackColor = True
        Me.CC5.Visible = False
        '
        'CC4
        '
        Me.CC4.AutoSize = True
        Me.CC4.Location = New System.Drawing.Point(528, 193)
        Me.CC4.Name = "CC4"
        Me.CC4.Size = New System.Drawing.Size(15, 14)
        Me.CC4.TabIndex = 47
        Me.CC4.UseVisualStyleBackColor = True
        Me.CC4.Visible = False
        '
        'CC3
        '
        Me.CC3.AutoSize = True
        Me.CC3.Location = New System.Drawing.Point(355, 193)
        Me.CC3.Name = "CC3"
        Me.CC3.Size = New System.Drawing.Size(15, 14)
        Me.CC3.TabIndex = 46
        Me.CC3.UseVisualStyleBackColor = True
        Me.CC3.Visible = False
        '
        'CC2
        '
        Me.CC2.AutoSize = True
        Me.CC2.Location = New System.Drawing.Point(187, 193)
        Me.CC2.Name = "CC2"
        Me.CC2.Size = New System.Drawing.Size(15, 14)
        Me.CC2.TabIndex = 45
        Me.CC2.UseVisualStyleBackColor = True
        Me.CC2.Visible = False
        '
        'CC1
        '
        Me.CC1.AutoSize = True
        Me.CC1.Location = New System.Drawing.Point(19, 193)
        Me.CC1.Name = "CC1"
        Me.CC1.Size = New System.Drawing.Size(15, 14)
        Me.CC1.TabIndex = 44
        Me.CC1.UseVisualStyleBackColor = True
        Me.CC1.Visible = False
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
        'C6
        '
        Me.C6.Image = My.Resources.Resources.G6
        Me.C6.Location = New System.Drawing.Point(205, 210)
        Me.C6.Name = "C6"
        Me.C6.Size = New System.Drawing.Size(140, 197)
        Me.C6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C6.TabIndex = 34
        Me.C6.TabStop = False
        '
        'C4
        '
        Me.C4.Image = My.Resources.Resources.G4
        Me.C4.Location = New System.Drawing.Point(547, 8)
        Me.C4.Name = "C4"
        Me.C4.Size = New System.Drawing.Size(140, 199)
        Me.C4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C4.TabIndex = 33
        Me.C4.TabStop = False
        '
        'C8
        '
        Me.C8.Image = My.Resources.Resources.G8
        Me.C8.Location = New System.Drawing.Point(547, 211)
        Me.C8.Name = "C8"
        Me.C8.Size = New System.Drawing.Size(140, 196)
        Me.C8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C8.TabIndex = 32
        Me.C8.TabStop = False
        '
        'C7
        '
        Me.C7.Image = My.Resources.Resources.G7
        Me.C7.Location = New System.Drawing.Point(375, 210)
        Me.C7.Name = "C7"
        Me.C7.Size = New System.Drawing.Size(140, 197)
        Me.C7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C7.TabIndex = 31
        Me.C7.TabStop = False
        '
        'C5
        '
        Me.C5.Image = My.Resources.Resources.G5
        Me.C5.Location = New System.Drawing.Point(36, 210)
        Me.C5.Name = "C5"
        Me.C5.Size = New System.Drawing.Size(140, 197)
        Me.C5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C5.TabIndex = 30
        Me.C5.TabStop = False
        '
        'C3
        '
        Me.C3.Image = My.Resources.Resources.G3
        Me.C3.Location = New System.Drawing.Point(374, 12)
        Me.C3.Name = "C3"
        Me.C3.Size = New System.Drawing.Size(140, 195)
        Me.C3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C3.TabIndex = 28
        Me.C3.TabStop = False
        '
        'C2
        '
        Me.C2.Image = My.Resources.Resources.G2
        Me.C2.Location = New System.Drawing.Point(205, 12)
        Me.C2.Name = "C2"
        Me.C2.Size = New System.Drawing.Size(140, 195)
        Me.C2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C2.TabIndex = 27
        Me.C2.TabStop = False
        '
        'C1
        '
        Me.C1.Image = My.Resources.Resources.G1
        Me.C1.Location = New System.Drawing.Point(36, 12)
        Me.C1.Name = "C1"
        Me.C1.Size = New System.Drawing.Size(140, 195)
        Me.C1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C1.TabIndex = 26
        Me.C1.TabStop = False
        '
        'Yog1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Bisque
        Me.ClientSize = New System.Drawing.Size(710, 510)
        Me.Controls.Add(Me.BtnPrv)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblHdng)
        Me.Controls.Add(Me.BtnClose)
        Me.Controls.Add(Me.CC8)
        Me.Controls.Add(Me.CC7)
        Me.Controls.Add(Me.CC6)
        Me.Controls.Add(Me.CC5)
        Me.Controls.Add(Me.CC4)
        Me.Controls.Add(Me.CC3)
        Me.Controls.Add(Me.CC2)
        Me.Controls.Add(Me.CC1)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.btnNxt)
        Me.Controls.Add(Me.C6)
        Me.Controls.Add(Me.C4)
        Me.Controls.Add(Me.C8)
        Me.Controls.Add(Me.C7)
        Me.Controls.Add(Me.C5)
        Me.Controls.Add(Me.C3)
        Me.Controls.Add(Me.C2)
        Me.Controls.Add(Me.C1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.Name = "Yog1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " "
        CType(Me.C6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnNxt As System.Windows.Forms.Button
    Friend WithEvents C4 As System.Windows.Forms.PictureBox
    Friend WithEvents C8 As System.Windows.Forms.PictureBox
    Friend WithEvents C7 As System.Windows.Forms.PictureBox
    Friend WithEvents C5 As System.Windows.Forms.PictureBox
    Friend WithEvents C3 As System.Windows.Forms.PictureBox
    Friend WithEvents C1 As System.Windows.Forms.PictureBox
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents CC8 As System.Windows.Forms.CheckBox
    Friend WithEvents CC7 As System.Windows.Forms.CheckBox
    Friend WithEvents CC6 As System.Windows.Forms.CheckBox
    Friend WithEvents CC5 As System.Windows.Forms.CheckBox
    Friend WithEvents CC4 As System.Windows.Forms.CheckBox
    Friend WithEvents CC3 As System.Windows.Forms.CheckBox
    Friend WithEvents CC2 As System.Windows.Forms.CheckBox
    Friend WithEvents CC1 As System.Windows.Forms.CheckBox
    Friend WithEvents BtnClose As System.Windows.Forms.Button
    Friend WithEvents lblHdng As System.Windows.Forms.Label
    Friend WithEvents C2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BtnPrv As System.Windows.Forms.Button
    Friend WithEvents C6 As System.Windows.Forms.PictureBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
End Class
