<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LifeLine1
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
        Me.lblHdng = New System.Windows.Forms.Label()
        Me.C1 = New System.Windows.Forms.CheckBox()
        Me.C2 = New System.Windows.Forms.CheckBox()
        Me.C3 = New System.Windows.Forms.CheckBox()
        Me.C4 = New System.Windows.Forms.CheckBox()
        Me.C8 = New System.Windows.Forms.CheckBox()
        Me.C7 = New System.Windows.Forms.CheckBox()
        Me.C6 = New System.Windows.Forms.CheckBox()
        Me.C5 = New System.Windows.Forms.CheckBox()
        Me.BtnClose = New System.Windows.Forms.Button()
        Me.P6 = New System.Windows.Forms.PictureBox()
        Me.P4 = New System.Windows.Forms.PictureBox()
        Me.P8 = New System.Windows.Forms.PictureBox()
        Me.P7 = New System.Windows.Forms.PictureBox()
        Me.P5 = New System.Windows.Forms.PictureBox()
        Me.P3 = New System.Windows.Forms.PictureBox()
        Me.P2 = New System.Windows.Forms.PictureBox()
        Me.P1 = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        CType(Me.P6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnNxt
        '
        Me.btnNxt.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btnNxt.Location = New System.Drawing.Point(648, 477)
        Me.btnNxt.Name = "btnNxt"
        Me.btnNxt.Size = New System.Drawing.Size(62, 23)
        Me.btnNxt.TabIndex = 25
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
        Me.RichTextBox1.TabIndex = 19
        Me.RichTextBox1.Text = ""
        '
        'lblHdng
        '
        Me.lblHdng.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHdng.ForeColor = System.Drawing.Color.Red
        Me.lblHdng.Location = New System.Drawing.Point(20, 410)
        Me.lblHdng.Name = "lblHdng"
        Me.lblHdng.Size = New System.Drawing.Size(675, 19)
        Me.lblHdng.TabIndex = 26
        '
        'C1
        '
        Me.C1.AutoSize = True
        Me.C1.Location = New System.Drawing.Point(20, 191)
        Me.C1.Name = "C1"
        Me.C1.Size = New System.Drawing.Size(15, 14)
        Me.C1.TabIndex = 28
        Me.C1.UseVisualStyleBackColor = True
        Me.C1.Visible = False
        '
        'C2
        '
        Me.C2.AutoSize = True
        Me.C2.Location = New System.Drawing.Point(188, 191)
        Me.C2.Name = "C2"
        Me.C2.Size = New System.Drawing.Size(15, 14)
        Me.C2.TabIndex = 29
        Me.C2.UseVisualStyleBackColor = True
        Me.C2.Visible = False
        '
        'C3
        '
        Me.C3.AutoSize = True
        Me.C3.Location = New System.Drawing.Point(356, 191)
        Me.C3.Name = "C3"
        Me.C3.Size = New System.Drawing.Size(15, 14)
        Me.C3.TabIndex = 30
        Me.C3.UseVisualStyleBackColor = True
        Me.C3.Visible = False
        '
        'C4
        '
        Me.C4.AutoSize = True
        Me.C4.Location = New System.Drawing.Point(529, 191)
        Me.C4.Name = "C4"
        Me.C4.Size = New System.Drawing.Size(15, 14)
        Me.C4.TabIndex = 31
        Me.C4.UseVisualStyleBackColor = True
        Me.C4.Visible = False
        '
        'C8
        '
        Me.C8.AutoSize = True
        Me.C8.Location = New System.Drawing.Point(529, 389)
        Me.C8.Name = "C8"
        Me.C8.Size = New System.Drawing.Size(15, 14)
        Me.C8.TabIndex = 35
        Me.C8.UseVisualStyleBackColor = True
        Me.C8.Visible = False
        '
        'C7
        '
        Me.C7.AutoSize = True
        Me.C7.Location = New System.Drawing.Point(356, 389)
        Me.C7.Name = "C7"
        Me.C7.Size = New System.Drawing.Size(15, 14)
        Me.C7.TabIndex = 34
        Me.C7.UseVisualStyleBackColor = True
        Me.C7.Visible = False
        '
        'C6
        '
        Me.C6.AutoSize = True
        Me.C6.Location = New System.Drawing.Point(188, 389)
        Me.C6.Name = "C6"
        Me.C6.Size = New System.Drawing.Size(15, 14)
        Me.C6.TabIndex = 33
        Me.C6.UseVisualStyleBackColor = True
        Me.C6.Visible = False
        '
        'C5
        '
        Me.C5.AutoSize = True
        Me.C5.Location = New System.Drawing.Point(20, 389)
        Me.C5.Name = "C5"
        Me.C5.Size = New System.Drawing.Size(15, 14)
        Me.C5.TabIndex = 32
        Me.C5.UseVisualStyleBackColor = True
        Me.C5.Visible = False
        '
        'BtnClose
        '
        Me.BtnClose.BackColor = System.Drawing.Color.Bisque
        Me.BtnClose.Location = New System.Drawing.Point(694, -1)
        Me.BtnClose.Name = "BtnClose"
        Me.BtnClose.Size = New System.Drawing.Size(16, 23)
        Me.BtnClose.TabIndex = 36
        Me.BtnClose.Text = "X"
        Me.BtnClose.UseVisualStyleBackColor = False
        '
        'P6
        '
        Me.P6.Image = My.Resources.Resources.LL6
        Me.P6.Location = New System.Drawing.Point(205, 210)
        Me.P6.Name = "P6"
        Me.P6.Size = New System.Drawing.Size(140, 210)
        Me.P6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.P6.TabIndex = 24
        Me.P6.TabStop = False
        '
        'P4
        '
        Me.P4.Image = My.Resources.Resources.LL4
        Me.P4.Location = New System.Drawing.Point(547, 12)
        Me.P4.Name = "P4"
        Me.P4.Size = New System.Drawing.Size(140, 210)
        Me.P4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.P4.TabIndex = 23
        Me.P4.TabStop = False
        '
        'P8
        '
        Me.P8.Image = My.Resources.Resources.LL8
        Me.P8.Location = New System.Drawing.Point(547, 210)
        Me.P8.Name = "P8"
        Me.P8.Size = New System.Drawing.Size(140, 210)
        Me.P8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.P8.TabIndex = 22
        Me.P8.TabStop = False
        '
        'P7
        '
        Me.P7.Image = My.Resources.Resources.LL7
        Me.P7.Location = New System.Drawing.Point(375, 210)
        Me.P7.Name = "P7"
        Me.P7.Size = New System.Drawing.Size(140, 210)
        Me.P7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.P7.TabIndex = 21
        Me.P7.TabStop = False
        '
        'P5
        '
        Me.P5.Image = My.Resources.Resources.LL5
        Me.P5.Location = New System.Drawing.Point(36, 210)
        Me.P5.Name = "P5"
        Me.P5.Size = New System.Drawing.Size(140, 210)
        Me.P5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.P5.TabIndex = 20
        Me.P5.TabStop = False
        '
        'P3
        '
        Me.P3.BackColor = System.Drawing.Color.Linen
        Me.P3.Image = My.Resources.Resources.LL3
        Me.P3.Location = New System.Drawing.Point(375, 13)
        Me.P3.Name = "P3"
        Me.P3.Size = New System.Drawing.Size(140, 197)
        Me.P3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.P3.TabIndex = 18
        Me.P3.TabStop = False
        '
        'P2
        '
        Me.P2.Image = My.Resources.Resources.LL2
        Me.P2.Location = New System.Drawing.Point(205, 12)
        Me.P2.Name = "P2"
        Me.P2.Size = New System.Drawing.Size(140, 210)
        Me.P2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.P2.TabIndex = 17
        Me.P2.TabStop = False
        '
        'P1
        '
        Me.P1.BackColor = System.Drawing.Color.Linen
        Me.P1.Image = My.Resources.Resources.LL1
        Me.P1.Location = New System.Drawing.Point(36, 13)
        Me.P1.Name = "P1"
        Me.P1.Size = New System.Drawing.Size(140, 198)
        Me.P1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.P1.TabIndex = 16
        Me.P1.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Gray
        Me.Label1.Location = New System.Drawing.Point(4, 4)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(72, 17)
        Me.Label1.TabIndex = 61
        Me.Label1.Text = "Life Lines"
        '
        'LifeLine1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Bisque
        Me.ClientSize = New System.Drawing.Size(710, 512)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.BtnClose)
        Me.Controls.Add(Me.C8)
        Me.Controls.Add(Me.C7)
        Me.Controls.Add(Me.C6)
        Me.Controls.Add(Me.C5)
        Me.Controls.Add(Me.C4)
        Me.Controls.Add(Me.C3)
        Me.Controls.Add(Me.C2)
        Me.Controls.Add(Me.C1)
        Me.Controls.Add(Me.lblHdng)
        Me.Controls.Add(Me.btnNxt)
        Me.Controls.Add(Me.P6)
        Me.Controls.Add(Me.P4)
        Me.Controls.Add(Me.P8)
        Me.Controls.Add(Me.P7)
        Me.Controls.Add(Me.P5)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.P3)
        Me.Controls.Add(Me.P2)
        Me.Controls.Add(Me.P1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "LifeLine1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " "
        CType(Me.P6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnNxt As System.Windows.Forms.Button
    Friend WithEvents P6 As System.Windows.Forms.PictureBox
    Friend WithEvents P4 As System.Windows.Forms.PictureBox
    Friend WithEvents P8 As System.Windows.Forms.PictureBox
    Friend WithEvents P7 As System.Windows.Forms.PictureBox
    Friend WithEvents P5 As System.Windows.Forms.PictureBox
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents P3 As System.Windows.Forms.PictureBox
    Friend WithEvents P2 As System.Windows.Forms.PictureBox
    Friend WithEvents P1 As System.Windows.Forms.PictureBox
    Friend WithEvents lblHdng As System.Windows.Forms.Label
    Friend WithEvents C1 As System.Windows.Forms.CheckBox
    Friend WithEvents C2 As System.Windows.Forms.CheckBox
    Friend WithEvents C3 As System.Windows.Forms.CheckBox
    Friend WithEvents C4 As System.Windows.Forms.CheckBox
    Friend WithEvents C8 As System.Windows.Forms.CheckBox
    Friend WithEvents C7 As System.Windows.Forms.CheckBox
    Friend WithEvents C6 As System.Windows.Forms.CheckBox
    Friend WithEvents C5 As System.Windows.Forms.CheckBox
    Friend WithEvents BtnClose As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
