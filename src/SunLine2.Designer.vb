<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SunLine2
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
        Me.CS16 = New System.Windows.Forms.CheckBox()
        Me.CS15 = New System.Windows.Forms.CheckBox()
        Me.CS14 = New System.Windows.Forms.CheckBox()
        Me.CS13 = New System.Windows.Forms.CheckBox()
        Me.CS12 = New System.Windows.Forms.CheckBox()
        Me.CS11 = New System.Windows.Forms.CheckBox()
        Me.CS10 = New System.Windows.Forms.CheckBox()
        Me.CS9 = New System.Windows.Forms.CheckBox()
        Me.BtnClose = New System.Windows.Forms.Button()
        Me.lblHdng = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.BtnPrv = New System.Windows.Forms.Button()
        Me.S14 = New System.Windows.Forms.PictureBox()
        Me.S12 = New System.Windows.Forms.PictureBox()
        Me.S16 = New System.Windows.Forms.PictureBox()
        Me.S15 = New System.Windows.Forms.PictureBox()
        Me.S13 = New System.Windows.Forms.PictureBox()
        Me.S11 = New System.Windows.Forms.PictureBox()
        Me.S10 = New System.Windows.Forms.PictureBox()
        Me.S9 = New System.Windows.Forms.PictureBox()
        CType(Me.S14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.S12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.S16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.S15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.S13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.S11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.S10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.S9, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'CS16
        '
        Me.CS16.AutoSize = True
        Me.CS16.Location = New System.Drawing.Point(528, 391)
        Me.CS16.Name = "CS16"
        Me.CS16.Size = New System.Drawing.Size(15, 14)
        Me.CS16.TabIndex = 51
        Me.CS16.UseVisualStyleBackColor = True
        Me.CS16.Visible = False
        '
        'CS15
        '
        Me.CS15.AutoSize = True
        Me.CS15.Location = New System.Drawing.Point(355, 391)
        Me.CS15.Name = "CS15"
        Me.CS15.Size = New System.Drawing.Size(15, 14)
        Me.CS15.TabIndex = 50
        Me.CS15.UseVisualStyleBackColor = True
        Me.CS15.Visible = False
        '
        'CS14
        '
        Me.CS14.AutoSize = True
        Me.CS14.Location = New System.Drawing.Point(187, 391)
        Me.CS14.Name = "CS14"
        Me.CS14.Size = New System.Drawing.Size(15, 14)
        Me.CS14.TabIndex = 49
        Me.CS14.UseVisualStyleBackColor = True
        Me.CS14.Visible = False
        '
        'CS13
        '
        Me.CS13.AutoSize = True
        Me.CS13.Location = New System.Drawing.Point(19, 391)
        Me.CS13.Name = "CS13"
        Me.CS13.Size = New System.Drawing.Size(15, 14)
        Me.CS13.TabIndex = 48
        Me.CS13.UseVisualStyleBackColor = True
        Me.CS13.Visible = False
        '
        'CS12
        '
        Me.CS12.AutoSize = True
        Me.CS12.Location = New System.Drawing.Point(528, 193)
        Me.CS12.Name = "CS12"
        Me.CS12.Size = New System.Drawing.Size(15, 14)
        Me.CS12.TabIndex = 47
        Me.CS12.UseVisualStyleBackColor = True
        Me.CS12.Visible = False
        '
        'CS11
        '
        Me.CS11.AutoSize = True
        Me.CS11.Location = New System.Drawing.Point(355, 193)
        Me.CS11.Name = "CS11"
        Me.CS11.Size = New System.Drawing.Size(15, 14)
        Me.CS11.TabIndex = 46
        Me.CS11.UseVisualStyleBackColor = True
        Me.CS11.Visible = False
        '
        'CS10
        '
        Me.CS10.AutoSize = True
        Me.CS10.Location = New System.Drawing.Point(187, 193)
        Me.CS10.Name = "CS10"
        Me.CS10.Size = New System.Drawing.Size(15, 14)
        Me.CS10.TabIndex = 45
        Me.CS10.UseVisualStyleBackColor = True
        Me.CS10.Visible = False
        '
        'CS9
        '
        Me.CS9.AutoSize = True
        Me.CS9.Location = New System.Drawing.Point(19, 193)
        Me.CS9.Name = "CS9"
        Me.CS9.Size = New System.Drawing.Size(15, 14)
        Me.CS9.TabIndex = 44
        Me.CS9.UseVisualStyleBackColor = True
        Me.CS9.Visible = False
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
        Me.BtnPrv.Location = New System.Drawing.Point(3, 477)
        Me.BtnPrv.Name = "BtnPrv"
        Me.BtnPrv.Size = New System.Drawing.Size(69, 23)
        Me.BtnPrv.TabIndex = 67
        Me.BtnPrv.Text = "< Previous"
        Me.BtnPrv.UseVisualStyleBackColor = False
        '
        'S14
        '
        Me.S14.Image = My.Resources.Resources.S14
        Me.S14.Location = New System.Drawing.Point(205, 210)
        Me.S14.Name = "S14"
        Me.S14.Size = New System.Drawing.Size(140, 197)
        Me.S14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.S14.TabIndex = 34
        Me.S14.TabStop = False
        '
        'S12
        '
        Me.S12.Image = My.Resources.Resources.S12
        Me.S12.Location = New System.Drawing.Point(547, 8)
        Me.S12.Name = "S12"
        Me.S12.Size = New System.Drawing.Size(140, 199)
        Me.S12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.S12.TabIndex = 33
        Me.S12.TabStop = False
        '
        'S16
        '
        Me.S16.Image = My.Resources.Resources.S16
        Me.S16.Location = New System.Drawing.Point(547, 211)
        Me.S16.Name = "S16"
        Me.S16.Size = New System.Drawing.Size(140, 196)
        Me.S16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.S16.TabIndex = 32
        Me.S16.TabStop = False
        '
        'S15
        '
        Me.S15.Image = My.Resources.Resources.S15
        Me.S15.Location = New System.Drawing.Point(375, 210)
        Me.S15.Name = "S15"
        Me.S15.Size = New System.Drawing.Size(140, 197)
        Me.S15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.S15.TabIndex = 31
        Me.S15.TabStop = False
        '
        'S13
        '
        Me.S13.Image = My.Resources.Resources.S13
        Me.S13.Location = New System.Drawing.Point(36, 210)
        Me.S13.Name = "S13"
        Me.S13.Size = New System.Drawing.Size(140, 197)
        Me.S13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.S13.TabIndex = 30
        Me.S13.TabStop = False
        '
        'S11
        '
        Me.S11.Image = My.Resources.Resources.S11
        Me.S11.Location = New System.Drawing.Point(374, 12)
        Me.S11.Name = "S11"
        Me.S11.Size = New System.Drawing.Size(140, 195)
        Me.S11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.S11.TabIndex = 28
        Me.S11.TabStop = False
        '
        'S10
        '
        Me.S10.Image = My.Resources.Resources.S10
        Me.S10.Location = New System.Drawing.Point(205, 12)
        Me.S10.Name = "S10"
        Me.S10.Size = New System.Drawing.Size(140, 195)
        Me.S10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.S10.TabIndex = 27
        Me.S10.TabStop = False
        '
        'S9
        '
        Me.S9.Image = My.Resources.Resources.S9
        Me.S9.Location = New System.Drawing.Point(36, 12)
        Me.S9.Name = "S9"
        Me.S9.Size = New System.Drawing.Size(140, 195)
        Me.S9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.S9.TabIndex = 26
        Me.S9.TabStop = False
        '
        'SunLine2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Bisque
        Me.ClientSize = New System.Drawing.Size(710, 510)
        Me.Controls.Add(Me.BtnPrv)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblHdng)
        Me.Controls.Add(Me.BtnClose)
        Me.Controls.Add(Me.CS16)
        Me.Controls.Add(Me.CS15)
        Me.Controls.Add(Me.CS14)
        Me.Controls.Add(Me.CS13)
        Me.Controls.Add(Me.CS12)
        Me.Controls.Add(Me.CS11)
        Me.Controls.Add(Me.CS10)
        Me.Controls.Add(Me.CS9)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.btnNxt)
        Me.Controls.Add(Me.S14)
        Me.Controls.Add(Me.S12)
        Me.Controls.Add(Me.S16)
        Me.Controls.Add(Me.S15)
        Me.Controls.Add(Me.S13)
        Me.Controls.Add(Me.S11)
        Me.Controls.Add(Me.S10)
        Me.Controls.Add(Me.S9)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.Name = "SunLine2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " "
        CType(Me.S14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.S12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.S16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.S15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.S13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.S11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.S10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.S9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnNxt As System.Windows.Forms.Button
    Friend WithEvents S14 As System.Windows.Forms.PictureBox
    Friend WithEvents S12 As System.Windows.Forms.PictureBox
    Friend WithEvents S16 As System.Windows.Forms.PictureBox
    Friend WithEvents S15 As System.Windows.Forms.PictureBox
    Friend WithEvents S13 As System.Windows.Forms.PictureBox
    Friend WithEvents S11 As System.Windows.Forms.PictureBox
    Friend WithEvents S9 As System.Windows.Forms.PictureBox
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents CS16 As System.Windows.Forms.CheckBox
    Friend WithEvents CS15 As System.Windows.Forms.CheckBox
    Friend WithEvents CS14 As System.Windows.Forms.CheckBox
    Friend WithEvents CS13 As System.Windows.Forms.CheckBox
    Friend WithEvents CS12 As System.Windows.Forms.CheckBox
    Friend WithEvents CS11 As System.Windows.Forms.CheckBox
    Friend WithEvents CS10 As System.Windows.Forms.CheckBox
    Friend WithEvents CS9 As System.Windows.Forms.CheckBox
    Friend WithEvents BtnClose As System.Windows.Forms.Button
    Friend WithEvents lblHdng As System.Windows.Forms.Label
    Friend WithEvents S10 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BtnPrv As System.Windows.Forms.Button
End Class
