<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MarsLine1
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
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox
        Me.CR8 = New System.Windows.Forms.CheckBox
        Me.CR7 = New System.Windows.Forms.CheckBox
        Me.CR6 = New System.Windows.Forms.CheckBox
        Me.CR5 = New System.Windows.Forms.CheckBox
        Me.CR4 = New System.Windows.Forms.CheckBox
        Me.CR3 = New System.Windows.Forms.CheckBox
        Me.CR2 = New System.Windows.Forms.CheckBox
        Me.CR1 = New System.Windows.Forms.CheckBox
        Me.BtnClose = New System.Windows.Forms.Button
        Me.lblHdng = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.BtnPrv = New System.Windows.Forms.Button
        Me.btnNxt = New System.Windows.Forms.Button
        Me.R6 = New System.Windows.Forms.PictureBox
        Me.R4 = New System.Windows.Forms.PictureBox
        Me.R8 = New System.Windows.Forms.PictureBox
        Me.R7 = New System.Windows.Forms.PictureBox
        Me.R5 = New System.Windows.Forms.PictureBox
        Me.R3 = New System.Windows.Forms.PictureBox
        Me.R2 = New System.Windows.Forms.PictureBox
        Me.R1 = New System.Windows.Forms.PictureBox
        CType(Me.R6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.R4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.R8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.R7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.R5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.R3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.R2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.R1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RichTextBox1
        '
        Me.RichTextBox1.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.RichTextBox1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox1.ForeColor = System.Drawing.Color.Blue
        Me.RichTextBox1.Location = New System.Drawing.Point(64, 429)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.ReadOnly = True
        Me.RichTextBox1.Size = New System.Drawing.Size(576, 74)
        Me.RichTextBox1.TabIndex = 37
        Me.RichTextBox1.Text = ""
        '
        'CR8
        '
        Me.CR8.AutoSize = True
        Me.CR8.Location = New System.Drawing.Point(528, 391)
        Me.CR8.Name = "CR8"
        Me.CR8.Size = New System.Drawing.Size(15, 14)
        Me.CR8.TabIndex = 51
        Me.CR8.UseVisualStyleBackColor = True
        Me.CR8.Visible = False
        '
        'CR7
        '
        Me.CR7.AutoSize = True
        Me.CR7.Location = New System.Drawing.Point(355, 391)
        Me.CR7.Name = "CR7"
        Me.CR7.Size = New System.Drawing.Size(15, 14)
        Me.CR7.TabIndex = 50
        Me.CR7.UseVisualStyleBackColor = True
        Me.CR7.Visible = False
        '
        'CR6
        '
        Me.CR6.AutoSize = True
        Me.CR6.Location = New System.Drawing.Point(187, 391)
        Me.CR6.Name = "CR6"
        Me.CR6.Size = New System.Drawing.Size(15, 14)
        Me.CR6.TabIndex = 49
        Me.CR6.UseVisualStyleBackColor = True
        Me.CR6.Visible = False
        '
        'CR5
        '
        Me.CR5.AutoSize = True
        Me.CR5.Location = New System.Drawing.Point(19, 391)
        Me.CR5.Name = "CR5"
        Me.CR5.Size = New System.Drawing.Size(15, 14)
        Me.CR5.TabIndex = 48
        Me.CR5.UseVisualStyleBackColor = True
        Me.CR5.Visible = False
        '
        'CR4
        '
        Me.CR4.AutoSize = True
        Me.CR4.Location = New System.Drawing.Point(528, 193)
        Me.CR4.Name = "CR4"
        Me.CR4.Size = New System.Drawing.Size(15, 14)
        Me.CR4.TabIndex = 47
        Me.CR4.UseVisualStyleBackColor = True
        Me.CR4.Visible = False
        '
        'CR3
        '
        Me.CR3.AutoSize = True
        Me.CR3.Location = New System.Drawing.Point(355, 193)
        Me.CR3.Name = "CR3"
        Me.CR3.Size = New System.Drawing.Size(15, 14)
        Me.CR3.TabIndex = 46
        Me.CR3.UseVisualStyleBackColor = True
        Me.CR3.Visible = False
        '
        'CR2
        '
        Me.CR2.AutoSize = True
        Me.CR2.Location = New System.Drawing.Point(187, 193)
        Me.CR2.Name = "CR2"
        Me.CR2.Size = New System.Drawing.Size(15, 14)
        Me.CR2.TabIndex = 45
        Me.CR2.UseVisualStyleBackColor = True
        Me.CR2.Visible = False
        '
        'CR1
        '
        Me.CR1.AutoSize = True
        Me.CR1.Location = New System.Drawing.Point(19, 193)
        Me.CR1.Name = "CR1"
        Me.CR1.Size = New System.Drawing.Size(15, 14)
        Me.CR1.TabIndex = 44
        Me.CR1.UseVisualStyleBackColor = True
        Me.CR1.Visible = False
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
        Me.Label1.Size = New System.Drawing.Size(70, 15)
        Me.Label1.TabIndex = 61
        Me.Label1.Text = "Mars Lines"
        '
        'BtnPrv
        '
        Me.BtnPrv.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.BtnPrv.Font = New System.Drawing.Font("Comic Sans MS", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPrv.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.BtnPrv.Location = New System.Drawing.Point(3, 441)
        Me.BtnPrv.Name = "BtnPrv"
        Me.BtnPrv.Size = New System.Drawing.Size(57, 62)
        Me.BtnPrv.TabIndex = 66
        Me.BtnPrv.Text = "Sun Line"
        Me.BtnPrv.UseVisualStyleBackColor = False
        '
        'btnNxt
        '
        Me.btnNxt.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btnNxt.Font = New System.Drawing.Font("Comic Sans MS", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNxt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnNxt.Location = New System.Drawing.Point(646, 429)
        Me.btnNxt.Name = "btnNxt"
        Me.btnNxt.Size = New System.Drawing.Size(61, 71)
        Me.btnNxt.TabIndex = 67
        Me.btnNxt.Text = "Mer-cury Line"
        Me.btnNxt.UseVisualStyleBackColor = False
        '
        'R6
        '
        Me.R6.Image = My.Resources.Resources.M6
        Me.R6.Location = New System.Drawing.Point(205, 210)
        Me.R6.Name = "R6"
        Me.R6.Size = New System.Drawing.Size(140, 197)
        Me.R6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.R6.TabIndex = 34
        Me.R6.TabStop = False
        '
        'R4
        '
        Me.R4.Image = My.Resources.Resources.M4
        Me.R4.Location = New System.Drawing.Point(547, 8)
        Me.R4.Name = "R4"
        Me.R4.Size = New System.Drawing.Size(140, 199)
        Me.R4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.R4.TabIndex = 33
        Me.R4.TabStop = False
        '
        'R8
        '
        Me.R8.Image = My.Resources.Resources.M9
        Me.R8.Location = New System.Drawing.Point(547, 211)
        Me.R8.Name = "R8"
        Me.R8.Size = New System.Drawing.Size(140, 196)
        Me.R8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.R8.TabIndex = 32
        Me.R8.TabStop = False
        '
        'R7
        '
        Me.R7.Image = My.Resources.Resources.M7
        Me.R7.Location = New System.Drawing.Point(375, 210)
        Me.R7.Name = "R7"
        Me.R7.Size = New System.Drawing.Size(140, 197)
        Me.R7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.R7.TabIndex = 31
        Me.R7.TabStop = False
        '
        'R5
        '
        Me.R5.Image = My.Resources.Resources.M5
        Me.R5.Location = New System.Drawing.Point(36, 210)
        Me.R5.Name = "R5"
        Me.R5.Size = New System.Drawing.Size(140, 197)
        Me.R5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.R5.TabIndex = 30
        Me.R5.TabStop = False
        '
        'R3
        '
        Me.R3.Image = My.Resources.Resources.M3
        Me.R3.Location = New System.Drawing.Point(374, 12)
        Me.R3.Name = "R3"
        Me.R3.Size = New System.Drawing.Size(140, 195)
        Me.R3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.R3.TabIndex = 28
        Me.R3.TabStop = False
        '
        'R2
        '
        Me.R2.Image = My.Resources.Resources.M2
        Me.R2.Location = New System.Drawing.Point(205, 12)
        Me.R2.Name = "R2"
        Me.R2.Size = New System.Drawing.Size(140, 195)
        Me.R2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.R2.TabIndex = 27
        Me.R2.TabStop = False
        '
        'R1
        '
        Me.R1.Image = My.Resources.Resources.M1
        Me.R1.Location = New System.Drawing.Point(36, 12)
        Me.R1.Name = "R1"
        Me.R1.Size = New System.Drawing.Size(140, 195)
        Me.R1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.R1.TabIndex = 26
        Me.R1.TabStop = False
        '
        'MarsLine1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Bisque
        Me.ClientSize = New System.Drawing.Size(710, 510)
        Me.Controls.Add(Me.btnNxt)
        Me.Controls.Add(Me.BtnPrv)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblHdng)
        Me.Controls.Add(Me.BtnClose)
        Me.Controls.Add(Me.CR8)
        Me.Controls.Add(Me.CR7)
        Me.Controls.Add(Me.CR6)
        Me.Controls.Add(Me.CR5)
        Me.Controls.Add(Me.CR4)
        Me.Controls.Add(Me.CR3)
        Me.Controls.Add(Me.CR2)
        Me.Controls.Add(Me.CR1)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.R6)
        Me.Controls.Add(Me.R4)
        Me.Controls.Add(Me.R8)
        Me.Controls.Add(Me.R7)
        Me.Controls.Add(Me.R5)
        Me.Controls.Add(Me.R3)
        Me.Controls.Add(Me.R2)
        Me.Controls.Add(Me.R1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.Name = "MarsLine1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " "
        CType(Me.R6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.R4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.R8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.R7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.R5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.R3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.R2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.R1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents R4 As System.Windows.Forms.PictureBox
    Friend WithEvents R8 As System.Windows.Forms.PictureBox
    Friend WithEvents R7 As System.Windows.Forms.PictureBox
    Friend WithEvents R5 As System.Windows.Forms.PictureBox
    Friend WithEvents R3 As System.Windows.Forms.PictureBox
    Friend WithEvents R1 As System.Windows.Forms.PictureBox
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents CR8 As System.Windows.Forms.CheckBox
    Friend WithEvents CR7 As System.Windows.Forms.CheckBox
    Friend WithEvents CR6 As System.Windows.Forms.CheckBox
    Friend WithEvents CR5 As System.Windows.Forms.CheckBox
    Friend WithEvents CR4 As System.Windows.Forms.CheckBox
    Friend WithEvents CR3 As System.Windows.Forms.CheckBox
    Friend WithEvents CR2 As System.Windows.Forms.CheckBox
    Friend WithEvents CR1 As System.Windows.Forms.CheckBox
    Friend WithEvents BtnClose As System.Windows.Forms.Button
    Friend WithEvents lblHdng As System.Windows.Forms.Label
    Friend WithEvents R2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BtnPrv As System.Windows.Forms.Button
    Friend WithEvents R6 As System.Windows.Forms.PictureBox
    Friend WithEvents btnNxt As System.Windows.Forms.Button
End Class
