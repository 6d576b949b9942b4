<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LifeLine5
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
        Me.lblHdng = New System.Windows.Forms.Label
        Me.C33 = New System.Windows.Forms.CheckBox
        Me.C34 = New System.Windows.Forms.CheckBox
        Me.C35 = New System.Windows.Forms.CheckBox
        Me.C36 = New System.Windows.Forms.CheckBox
        Me.C40 = New System.Windows.Forms.CheckBox
        Me.C39 = New System.Windows.Forms.CheckBox
        Me.C38 = New System.Windows.Forms.CheckBox
        Me.C37 = New System.Windows.Forms.CheckBox
        Me.BtnClose = New System.Windows.Forms.Button
        Me.BtnPrv = New System.Windows.Forms.Button
        Me.P38 = New System.Windows.Forms.PictureBox
        Me.P36 = New System.Windows.Forms.PictureBox
        Me.P40 = New System.Windows.Forms.PictureBox
        Me.P39 = New System.Windows.Forms.PictureBox
        Me.P37 = New System.Windows.Forms.PictureBox
        Me.P35 = New System.Windows.Forms.PictureBox
        Me.P34 = New System.Windows.Forms.PictureBox
        Me.P33 = New System.Windows.Forms.PictureBox
        Me.Label1 = New System.Windows.Forms.Label
        CType(Me.P38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P33, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnNxt
        '
        Me.btnNxt.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btnNxt.Location = New System.Drawing.Point(648, 480)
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
        'C33
        '
        Me.C33.AutoSize = True
        Me.C33.Location = New System.Drawing.Point(20, 191)
        Me.C33.Name = "C33"
        Me.C33.Size = New System.Drawing.Size(15, 14)
        Me.C33.TabIndex = 28
        Me.C33.UseVisualStyleBackColor = True
        Me.C33.Visible = False
        '
        'C34
        '
        Me.C34.AutoSize = True
        Me.C34.Location = New System.Drawing.Point(188, 191)
        Me.C34.Name = "C34"
        Me.C34.Size = New System.Drawing.Size(15, 14)
        Me.C34.TabIndex = 29
        Me.C34.UseVisualStyleBackColor = True
        Me.C34.Visible = False
        '
        'C35
        '
        Me.C35.AutoSize = True
        Me.C35.Location = New System.Drawing.Point(356, 191)
        Me.C35.Name = "C35"
        Me.C35.Size = New System.Drawing.Size(15, 14)
        Me.C35.TabIndex = 30
        Me.C35.UseVisualStyleBackColor = True
        Me.C35.Visible = False
        '
        'C36
        '
        Me.C36.AutoSize = True
        Me.C36.Location = New System.Drawing.Point(529, 191)
        Me.C36.Name = "C36"
        Me.C36.Size = New System.Drawing.Size(15, 14)
        Me.C36.TabIndex = 31
        Me.C36.UseVisualStyleBackColor = True
        Me.C36.Visible = False
        '
        'C40
        '
        Me.C40.AutoSize = True
        Me.C40.Location = New System.Drawing.Point(529, 389)
        Me.C40.Name = "C40"
        Me.C40.Size = New System.Drawing.Size(15, 14)
        Me.C40.TabIndex = 35
        Me.C40.UseVisualStyleBackColor = True
        Me.C40.Visible = False
        '
        'C39
        '
        Me.C39.AutoSize = True
        Me.C39.Location = New System.Drawing.Point(356, 389)
        Me.C39.Name = "C39"
        Me.C39.Size = New System.Drawing.Size(15, 14)
        Me.C39.TabIndex = 34
        Me.C39.UseVisualStyleBackColor = True
        Me.C39.Visible = False
        '
        'C38
        '
        Me.C38.AutoSize = True
        Me.C38.Location = New System.Drawing.Point(188, 389)
        Me.C38.Name = "C38"
        Me.C38.Size = New System.Drawing.Size(15, 14)
        Me.C38.TabIndex = 33
        Me.C38.UseVisualStyleBackColor = True
        Me.C38.Visible = False
        '
        'C37
        '
        Me.C37.AutoSize = True
        Me.C37.Location = New System.Drawing.Point(20, 389)
        Me.C37.Name = "C37"
        Me.C37.Size = New System.Drawing.Size(15, 14)
        Me.C37.TabIndex = 32
        Me.C37.UseVisualStyleBackColor = True
        Me.C37.Visible = False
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
        'BtnPrv
        '
        Me.BtnPrv.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.BtnPrv.Location = New System.Drawing.Point(-1, 478)
        Me.BtnPrv.Name = "BtnPrv"
        Me.BtnPrv.Size = New System.Drawing.Size(74, 23)
        Me.BtnPrv.TabIndex = 48
        Me.BtnPrv.Text = "< Previous"
        Me.BtnPrv.UseVisualStyleBackColor = False
        '
        'P38
        '
        Me.P38.Image = My.Resources.Resources.LL38
        Me.P38.Location = New System.Drawing.Point(205, 210)
        Me.P38.Name = "P38"
        Me.P38.Size = New System.Drawing.Size(140, 210)
        Me.P38.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.P38.TabIndex = 24
        Me.P38.TabStop = False
        '
        'P36
        '
        Me.P36.Image = My.Resources.Resources.LL36
        Me.P36.Location = New System.Drawing.Point(547, 12)
        Me.P36.Name = "P36"
        Me.P36.Size = New System.Drawing.Size(140, 210)
        Me.P36.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.P36.TabIndex = 23
        Me.P36.TabStop = False
        '
        'P40
        '
        Me.P40.Image = My.Resources.Resources.LL40
        Me.P40.Location = New System.Drawing.Point(547, 210)
        Me.P40.Name = "P40"
        Me.P40.Size = New System.Drawing.Size(140, 218)
        Me.P40.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.P40.TabIndex = 22
        Me.P40.TabStop = False
        '
        'P39
        '
        Me.P39.Image = My.Resources.Resources.LL39
        Me.P39.Location = New System.Drawing.Point(375, 210)
        Me.P39.Name = "P39"
        Me.P39.Size = New System.Drawing.Size(140, 210)
        Me.P39.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.P39.TabIndex = 21
        Me.P39.TabStop = False
        '
        'P37
        '
        Me.P37.Image = My.Resources.Resources.LL37
        Me.P37.Location = New System.Drawing.Point(36, 210)
        Me.P37.Name = "P37"
        Me.P37.Size = New System.Drawing.Size(140, 210)
        Me.P37.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.P37.TabIndex = 20
        Me.P37.TabStop = False
        '
        'P35
        '
        Me.P35.BackColor = System.Drawing.Color.Linen
        Me.P35.Image = My.Resources.Resources.LL35
        Me.P35.Location = New System.Drawing.Point(374, 14)
        Me.P35.Name = "P35"
        Me.P35.Size = New System.Drawing.Size(140, 196)
        Me.P35.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.P35.TabIndex = 18
        Me.P35.TabStop = False
        '
        'P34
        '
        Me.P34.Image = My.Resources.Resources.LL34
        Me.P34.Location = New System.Drawing.Point(205, 12)
        Me.P34.Name = "P34"
        Me.P34.Size = New System.Drawing.Size(140, 210)
        Me.P34.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.P34.TabIndex = 17
        Me.P34.TabStop = False
        '
        'P33
        '
        Me.P33.BackColor = System.Drawing.Color.Linen
        Me.P33.Image = My.Resources.Resources.LL33
        Me.P33.Location = New System.Drawing.Point(36, 14)
        Me.P33.Name = "P33"
        Me.P33.Size = New System.Drawing.Size(140, 198)
        Me.P33.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.P33.TabIndex = 16
        Me.P33.TabStop = False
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
        'LifeLine5
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Bisque
        Me.ClientSize = New System.Drawing.Size(710, 512)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.BtnPrv)
        Me.Controls.Add(Me.BtnClose)
        Me.Controls.Add(Me.C40)
        Me.Controls.Add(Me.C39)
        Me.Controls.Add(Me.C38)
        Me.Controls.Add(Me.C37)
        Me.Controls.Add(Me.C36)
        Me.Controls.Add(Me.C35)
        Me.Controls.Add(Me.C34)
        Me.Controls.Add(Me.C33)
        Me.Controls.Add(Me.lblHdng)
        Me.Controls.Add(Me.btnNxt)
        Me.Controls.Add(Me.P38)
        Me.Controls.Add(Me.P36)
        Me.Controls.Add(Me.P40)
        Me.Controls.Add(Me.P39)
        Me.Controls.Add(Me.P37)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.P35)
        Me.Controls.Add(Me.P34)
        Me.Controls.Add(Me.P33)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "LifeLine5"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " "
        CType(Me.P38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P33, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

End Sub
    Friend WithEvents btnNxt As System.Windows.Forms.Button
    Friend WithEvents P38 As System.Windows.Forms.PictureBox
    Friend WithEvents P36 As System.Windows.Forms.PictureBox
    Friend WithEvents P40 As System.Windows.Forms.PictureBox
    Friend WithEvents P39 As System.Windows.Forms.PictureBox
    Friend WithEvents P37 As System.Windows.Forms.PictureBox
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents P35 As System.Windows.Forms.PictureBox
    Friend WithEvents P34 As System.Windows.Forms.PictureBox
    Friend WithEvents P33 As System.Windows.Forms.PictureBox
    Friend WithEvents lblHdng As System.Windows.Forms.Label
    Friend WithEvents C33 As System.Windows.Forms.CheckBox
    Friend WithEvents C34 As System.Windows.Forms.CheckBox
    Friend WithEvents C35 As System.Windows.Forms.CheckBox
    Friend WithEvents C36 As System.Windows.Forms.CheckBox
    Friend WithEvents C40 As System.Windows.Forms.CheckBox
    Friend WithEvents C39 As System.Windows.Forms.CheckBox
    Friend WithEvents C38 As System.Windows.Forms.CheckBox
    Friend WithEvents C37 As System.Windows.Forms.CheckBox
    Friend WithEvents BtnClose As System.Windows.Forms.Button
    Friend WithEvents BtnPrv As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
