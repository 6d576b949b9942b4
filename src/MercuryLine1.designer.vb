<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MercuryLine1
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
        Me.CM8 = New System.Windows.Forms.CheckBox()
        Me.CM7 = New System.Windows.Forms.CheckBox()
        Me.CM6 = New System.Windows.Forms.CheckBox()
        Me.CM5 = New System.Windows.Forms.CheckBox()
        Me.CM4 = New System.Windows.Forms.CheckBox()
        Me.CM3 = New System.Windows.Forms.CheckBox()
        Me.CM2 = New System.Windows.Forms.CheckBox()
        Me.CM1 = New System.Windows.Forms.CheckBox()
        Me.BtnClose = New System.Windows.Forms.Button()
        Me.lblHdng = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.BtnPrv = New System.Windows.Forms.Button()
        Me.M6 = New System.Windows.Forms.PictureBox()
        Me.M4 = New System.Windows.Forms.PictureBox()
        Me.M8 = New System.Windows.Forms.PictureBox()
        Me.M7 = New System.Windows.Forms.PictureBox()
        Me.M5 = New System.Windows.Forms.PictureBox()
        Me.M3 = New System.Windows.Forms.PictureBox()
        Me.M2 = New System.Windows.Forms.PictureBox()
        Me.M1 = New System.Windows.Forms.PictureBox()
        CType(Me.M6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.M4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.M8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.M7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.M5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.M3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.M2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.M1, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'CM8
        '
        Me.CM8.AutoSize = True
        Me.CM8.Location = New System.Drawing.Point(528, 391)
        Me.CM8.Name = "CM8"
        Me.CM8.Size = New System.Drawing.Size(15, 14)
        Me.CM8.TabIndex = 51
        Me.CM8.UseVisualStyleBackColor = True
        Me.CM8.Visible = False
        '
        'CM7
        '
        Me.CM7.AutoSize = True
        Me.CM7.Location = New System.Drawing.Point(355, 391)
        Me.CM7.Name = "CM7"
        Me.CM7.Size = New System.Drawing.Size(15, 14)
        Me.CM7.TabIndex = 50
        Me.CM7.UseVisualStyleBackColor = True
        Me.CM7.Visible = False
        '
        'CM6
        '
        Me.CM6.AutoSize = True
        Me.CM6.Location = New System.Drawing.Point(187, 391)
        Me.CM6.Name = "CM6"
        Me.CM6.Size = New System.Drawing.Size(15, 14)
        Me.CM6.TabIndex = 49
        Me.CM6.UseVisualStyleBackColor = True
        Me.CM6.Visible = False
        '
        'CM5
        '
        Me.CM5.AutoSize = True
        Me.CM5.Location = New System.Drawing.Point(19, 391)
        Me.CM5.Name = "CM5"
        Me.CM5.Size = New System.Drawing.Size(15, 14)
        Me.CM5.TabIndex = 48
        Me.CM5.UseVisualStyleBackColor = True
        Me.CM5.Visible = False
        '
        'CM4
        '
        Me.CM4.AutoSize = True
        Me.CM4.Location = New System.Drawing.Point(528, 193)
        Me.CM4.Name = "CM4"
        Me.CM4.Size = New System.Drawing.Size(15, 14)
        Me.CM4.TabIndex = 47
        Me.CM4.UseVisualStyleBackColor = True
        Me.CM4.Visible = False
        '
        'CM3
        '
        Me.CM3.AutoSize = True
        Me.CM3.Location = New System.Drawing.Point(355, 193)
        Me.CM3.Name = "CM3"
        Me.CM3.Size = New System.Drawing.Size(15, 14)
        Me.CM3.TabIndex = 46
        Me.CM3.UseVisualStyleBackColor = True
        Me.CM3.Visible = False
        '
        'CM2
        '
        Me.CM2.AutoSize = True
        Me.CM2.Location = New System.Drawing.Point(187, 193)
        Me.CM2.Name = "CM2"
        Me.CM2.Size = New System.Drawing.Size(15, 14)
        Me.CM2.TabIndex = 45
        Me.CM2.UseVisualStyleBackColor = True
        Me.CM2.Visible = False
        '
        'CM1
        '
        Me.CM1.AutoSize = True
        Me.CM1.Location = New System.Drawing.Point(19, 193)
        Me.CM1.Name = "CM1"
        Me.CM1.Size = New System.Drawing.Size(15, 14)
        Me.CM1.TabIndex = 44
        Me.CM1.UseVisualStyleBackColor = True
        Me.CM1.Visible = False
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
        Me.Label1.Size = New System.Drawing.Size(88, 15)
        Me.Label1.TabIndex = 61
        Me.Label1.Text = "Mercury Lines"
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
        Me.BtnPrv.Text = "Mars Line"
        Me.BtnPrv.UseVisualStyleBackColor = False
        '
        'M6
        '
        Me.M6.Image = My.Resources.Resources.MR6
        Me.M6.Location = New System.Drawing.Point(205, 210)
        Me.M6.Name = "M6"
        Me.M6.Size = New System.Drawing.Size(140, 197)
        Me.M6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.M6.TabIndex = 34
        Me.M6.TabStop = False
        '
        'M4
        '
        Me.M4.Image = My.Resources.Resources.MR4
        Me.M4.Location = New System.Drawing.Point(547, 8)
        Me.M4.Name = "M4"
        Me.M4.Size = New System.Drawing.Size(140, 199)
        Me.M4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.M4.TabIndex = 33
        Me.M4.TabStop = False
        '
        'M8
        '
        Me.M8.Image = My.Resources.Resources.MR8
        Me.M8.Location = New System.Drawing.Point(547, 211)
        Me.M8.Name = "M8"
        Me.M8.Size = New System.Drawing.Size(140, 196)
        Me.M8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.M8.TabIndex = 32
        Me.M8.TabStop = False
        '
        'M7
        '
        Me.M7.Image = My.Resources.Resources.MR7
        Me.M7.Location = New System.Drawing.Point(375, 210)
        Me.M7.Name = "M7"
        Me.M7.Size = New System.Drawing.Size(140, 197)
        Me.M7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.M7.TabIndex = 31
        Me.M7.TabStop = False
        '
        'M5
        '
        Me.M5.Image = My.Resources.Resources.MR5
        Me.M5.Location = New System.Drawing.Point(36, 210)
        Me.M5.Name = "M5"
        Me.M5.Size = New System.Drawing.Size(140, 197)
        Me.M5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.M5.TabIndex = 30
        Me.M5.TabStop = False
        '
        'M3
        '
        Me.M3.Image = My.Resources.Resources.MR3
        Me.M3.Location = New System.Drawing.Point(374, 12)
        Me.M3.Name = "M3"
        Me.M3.Size = New System.Drawing.Size(140, 195)
        Me.M3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.M3.TabIndex = 28
        Me.M3.TabStop = False
        '
        'M2
        '
        Me.M2.Image = My.Resources.Resources.MR2
        Me.M2.Location = New System.Drawing.Point(205, 12)
        Me.M2.Name = "M2"
        Me.M2.Size = New System.Drawing.Size(140, 195)
        Me.M2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.M2.TabIndex = 27
        Me.M2.TabStop = False
        '
        'M1
        '
        Me.M1.Image = My.Resources.Resources.MR1
        Me.M1.Location = New System.Drawing.Point(36, 12)
        Me.M1.Name = "M1"
        Me.M1.Size = New System.Drawing.Size(140, 195)
        Me.M1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.M1.TabIndex = 26
        Me.M1.TabStop = False
        '
        'MercuryLine1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Bisque
        Me.ClientSize = New System.Drawing.Size(710, 510)
        Me.Controls.Add(Me.BtnPrv)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblHdng)
        Me.Controls.Add(Me.BtnClose)
        Me.Controls.Add(Me.CM8)
        Me.Controls.Add(Me.CM7)
        Me.Controls.Add(Me.CM6)
        Me.Controls.Add(Me.CM5)
        Me.Controls.Add(Me.CM4)
        Me.Controls.Add(Me.CM3)
        Me.Controls.Add(Me.CM2)
        Me.Controls.Add(Me.CM1)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.btnNxt)
        Me.Controls.Add(Me.M6)
        Me.Controls.Add(Me.M4)
        Me.Controls.Add(Me.M8)
        Me.Controls.Add(Me.M7)
        Me.Controls.Add(Me.M5)
        Me.Controls.Add(Me.M3)
        Me.Controls.Add(Me.M2)
        Me.Controls.Add(Me.M1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.Name = "MercuryLine1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " "
        CType(Me.M6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.M4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.M8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.M7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.M5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.M3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.M2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.M1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnNxt As System.Windows.Forms.Button
    Friend WithEvents M4 As System.Windows.Forms.PictureBox
    Friend WithEvents M8 As System.Windows.Forms.PictureBox
    Friend WithEvents M7 As System.Windows.Forms.PictureBox
    Friend WithEvents M5 As System.Windows.Forms.PictureBox
    Friend WithEvents M3 As System.Windows.Forms.PictureBox
    Friend WithEvents M1 As System.Windows.Forms.PictureBox
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents CM8 As System.Windows.Forms.CheckBox
    Friend WithEvents CM7 As System.Windows.Forms.CheckBox
    Friend WithEvents CM6 As System.Windows.Forms.CheckBox
    Friend WithEvents CM5 As System.Windows.Forms.CheckBox
    Friend WithEvents CM4 As System.Windows.Forms.CheckBox
    Friend WithEvents CM3 As System.Windows.Forms.CheckBox
    Friend WithEvents CM2 As System.Windows.Forms.CheckBox
    Friend WithEvents CM1 As System.Windows.Forms.CheckBox
    Friend WithEvents BtnClose As System.Windows.Forms.Button
    Friend WithEvents lblHdng As System.Windows.Forms.Label
    Friend WithEvents M2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BtnPrv As System.Windows.Forms.Button
    Friend WithEvents M6 As System.Windows.Forms.PictureBox
End Class
