<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FateLine1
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
        Me.CF8 = New System.Windows.Forms.CheckBox()
        Me.CF7 = New System.Windows.Forms.CheckBox()
        Me.CF6 = New System.Windows.Forms.CheckBox()
        Me.CF5 = New System.Windows.Forms.CheckBox()
        Me.CF4 = New System.Windows.Forms.CheckBox()
        Me.CF3 = New System.Windows.Forms.CheckBox()
        Me.CF2 = New System.Windows.Forms.CheckBox()
        Me.CF1 = New System.Windows.Forms.CheckBox()
        Me.BtnClose = New System.Windows.Forms.Button()
        Me.lblHdng = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.BtnPrv = New System.Windows.Forms.Button()
        Me.F6 = New System.Windows.Forms.PictureBox()
        Me.F4 = New System.Windows.Forms.PictureBox()
        Me.F8 = New System.Windows.Forms.PictureBox()
        Me.F7 = New System.Windows.Forms.PictureBox()
        Me.F5 = New System.Windows.Forms.PictureBox()
        Me.F3 = New System.Windows.Forms.PictureBox()
        Me.F2 = New System.Windows.Forms.PictureBox()
        Me.F1 = New System.Windows.Forms.PictureBox()
        CType(Me.F6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.F4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.F8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.F7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.F5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.F3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.F2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.F1, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'CF8
        '
        Me.CF8.AutoSize = True
        Me.CF8.Location = New System.Drawing.Point(528, 391)
        Me.CF8.Name = "CF8"
        Me.CF8.Size = New System.Drawing.Size(15, 14)
        Me.CF8.TabIndex = 51
        Me.CF8.UseVisualStyleBackColor = True
        Me.CF8.Visible = False
        '
        'CF7
        '
        Me.CF7.AutoSize = True
        Me.CF7.Location = New System.Drawing.Point(355, 391)
        Me.CF7.Name = "CF7"
        Me.CF7.Size = New System.Drawing.Size(15, 14)
        Me.CF7.TabIndex = 50
        Me.CF7.UseVisualStyleBackColor = True
        Me.CF7.Visible = False
        '
        'CF6
        '
        Me.CF6.AutoSize = True
        Me.CF6.Location = New System.Drawing.Point(187, 391)
        Me.CF6.Name = "CF6"
        Me.CF6.Size = New System.Drawing.Size(15, 14)
        Me.CF6.TabIndex = 49
        Me.CF6.UseVisualStyleBackColor = True
        Me.CF6.Visible = False
        '
        'CF5
        '
        Me.CF5.AutoSize = True
        Me.CF5.Location = New System.Drawing.Point(19, 391)
        Me.CF5.Name = "CF5"
        Me.CF5.Size = New System.Drawing.Size(15, 14)
        Me.CF5.TabIndex = 48
        Me.CF5.UseVisualStyleBackColor = True
        Me.CF5.Visible = False
        '
        'CF4
        '
        Me.CF4.AutoSize = True
        Me.CF4.Location = New System.Drawing.Point(528, 193)
        Me.CF4.Name = "CF4"
        Me.CF4.Size = New System.Drawing.Size(15, 14)
        Me.CF4.TabIndex = 47
        Me.CF4.UseVisualStyleBackColor = True
        Me.CF4.Visible = False
        '
        'CF3
        '
        Me.CF3.AutoSize = True
        Me.CF3.Location = New System.Drawing.Point(355, 193)
        Me.CF3.Name = "CF3"
        Me.CF3.Size = New System.Drawing.Size(15, 14)
        Me.CF3.TabIndex = 46
        Me.CF3.UseVisualStyleBackColor = True
        Me.CF3.Visible = False
        '
        'CF2
        '
        Me.CF2.AutoSize = True
        Me.CF2.Location = New System.Drawing.Point(187, 193)
        Me.CF2.Name = "CF2"
        Me.CF2.Size = New System.Drawing.Size(15, 14)
        Me.CF2.TabIndex = 45
        Me.CF2.UseVisualStyleBackColor = True
        Me.CF2.Visible = False
        '
        'CF1
        '
        Me.CF1.AutoSize = True
        Me.CF1.Location = New System.Drawing.Point(19, 193)
        Me.CF1.Name = "CF1"
        Me.CF1.Size = New System.Drawing.Size(15, 14)
        Me.CF1.TabIndex = 44
        Me.CF1.UseVisualStyleBackColor = True
        Me.CF1.Visible = False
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
        Me.Label1.Size = New System.Drawing.Size(68, 15)
        Me.Label1.TabIndex = 61
        Me.Label1.Text = "Fate Lines"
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
        Me.BtnPrv.Text = "Heart Line"
        Me.BtnPrv.UseVisualStyleBackColor = False
        '
        'F6
        '
        Me.F6.Image = My.Resources.Resources.F6
        Me.F6.Location = New System.Drawing.Point(205, 210)
        Me.F6.Name = "F6"
        Me.F6.Size = New System.Drawing.Size(140, 197)
        Me.F6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.F6.TabIndex = 34
        Me.F6.TabStop = False
        '
        'F4
        '
        Me.F4.Image = My.Resources.Resources.F4
        Me.F4.Location = New System.Drawing.Point(547, 8)
        Me.F4.Name = "F4"
        Me.F4.Size = New System.Drawing.Size(140, 199)
        Me.F4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.F4.TabIndex = 33
        Me.F4.TabStop = False
        '
        'F8
        '
        Me.F8.Image = My.Resources.Resources.F8
        Me.F8.Location = New System.Drawing.Point(547, 211)
        Me.F8.Name = "F8"
        Me.F8.Size = New System.Drawing.Size(140, 196)
        Me.F8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.F8.TabIndex = 32
        Me.F8.TabStop = False
        '
        'F7
        '
        Me.F7.Image = My.Resources.Resources.F7
        Me.F7.Location = New System.Drawing.Point(375, 210)
        Me.F7.Name = "F7"
        Me.F7.Size = New System.Drawing.Size(140, 197)
        Me.F7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.F7.TabIndex = 31
        Me.F7.TabStop = False
        '
        'F5
        '
        Me.F5.Image = My.Resources.Resources.F5
        Me.F5.Location = New System.Drawing.Point(36, 210)
        Me.F5.Name = "F5"
        Me.F5.Size = New System.Drawing.Size(140, 197)
        Me.F5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.F5.TabIndex = 30
        Me.F5.TabStop = False
        '
        'F3
        '
        Me.F3.Image = My.Resources.Resources.F3
        Me.F3.Location = New System.Drawing.Point(374, 12)
        Me.F3.Name = "F3"
        Me.F3.Size = New System.Drawing.Size(140, 195)
        Me.F3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.F3.TabIndex = 28
        Me.F3.TabStop = False
        '
        'F2
        '
        Me.F2.Image = My.Resources.Resources.F2
        Me.F2.Location = New System.Drawing.Point(205, 12)
        Me.F2.Name = "F2"
        Me.F2.Size = New System.Drawing.Size(140, 195)
        Me.F2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.F2.TabIndex = 27
        Me.F2.TabStop = False
        '
        'F1
        '
        Me.F1.Image = My.Resources.Resources.F1
        Me.F1.Location = New System.Drawing.Point(36, 12)
        Me.F1.Name = "F1"
        Me.F1.Size = New System.Drawing.Size(140, 195)
        Me.F1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.F1.TabIndex = 26
        Me.F1.TabStop = False
        '
        'FateLine1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Bisque
        Me.ClientSize = New System.Drawing.Size(710, 510)
        Me.Controls.Add(Me.BtnPrv)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblHdng)
        Me.Controls.Add(Me.BtnClose)
        Me.Controls.Add(Me.CF8)
        Me.Controls.Add(Me.CF7)
        Me.Controls.Add(Me.CF6)
        Me.Controls.Add(Me.CF5)
        Me.Controls.Add(Me.CF4)
        Me.Controls.Add(Me.CF3)
        Me.Controls.Add(Me.CF2)
        Me.Controls.Add(Me.CF1)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.btnNxt)
        Me.Controls.Add(Me.F6)
        Me.Controls.Add(Me.F4)
        Me.Controls.Add(Me.F8)
        Me.Controls.Add(Me.F7)
        Me.Controls.Add(Me.F5)
        Me.Controls.Add(Me.F3)
        Me.Controls.Add(Me.F2)
        Me.Controls.Add(Me.F1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.Name = "FateLine1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " "
        CType(Me.F6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.F4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.F8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.F7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.F5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.F3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.F2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.F1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnNxt As System.Windows.Forms.Button
    Friend WithEvents F6 As System.Windows.Forms.PictureBox
    Friend WithEvents F4 As System.Windows.Forms.PictureBox
    Friend WithEvents F8 As System.Windows.Forms.PictureBox
    Friend WithEvents F7 As System.Windows.Forms.PictureBox
    Friend WithEvents F5 As System.Windows.Forms.PictureBox
    Friend WithEvents F3 As System.Windows.Forms.PictureBox
    Friend WithEvents F1 As System.Windows.Forms.PictureBox
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents CF8 As System.Windows.Forms.CheckBox
    Friend WithEvents CF7 As System.Windows.Forms.CheckBox
    Friend WithEvents CF6 As System.Windows.Forms.CheckBox
    Friend WithEvents CF5 As System.Windows.Forms.CheckBox
    Friend WithEvents CF4 As System.Windows.Forms.CheckBox
    Friend WithEvents CF3 As System.Windows.Forms.CheckBox
    Friend WithEvents CF2 As System.Windows.Forms.CheckBox
    Friend WithEvents CF1 As System.Windows.Forms.CheckBox
    Friend WithEvents BtnClose As System.Windows.Forms.Button
    Friend WithEvents lblHdng As System.Windows.Forms.Label
    Friend WithEvents F2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BtnPrv As System.Windows.Forms.Button
End Class
