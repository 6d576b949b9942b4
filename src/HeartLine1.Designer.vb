<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class HeartLine1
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
        Me.CHR8 = New System.Windows.Forms.CheckBox
        Me.CHR7 = New System.Windows.Forms.CheckBox
        Me.CHR6 = New System.Windows.Forms.CheckBox
        Me.CHR5 = New System.Windows.Forms.CheckBox
        Me.CHR4 = New System.Windows.Forms.CheckBox
        Me.CHR3 = New System.Windows.Forms.CheckBox
        Me.CHR2 = New System.Windows.Forms.CheckBox
        Me.CHR1 = New System.Windows.Forms.CheckBox
        Me.BtnClose = New System.Windows.Forms.Button
        Me.lblHdng = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.BtnPrv = New System.Windows.Forms.Button
        Me.HR6 = New System.Windows.Forms.PictureBox
        Me.HR4 = New System.Windows.Forms.PictureBox
        Me.HR8 = New System.Windows.Forms.PictureBox
        Me.HR7 = New System.Windows.Forms.PictureBox
        Me.HR5 = New System.Windows.Forms.PictureBox
        Me.HR3 = New System.Windows.Forms.PictureBox
        Me.HR2 = New System.Windows.Forms.PictureBox
        Me.HR1 = New System.Windows.Forms.PictureBox
        CType(Me.HR6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HR4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HR8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HR7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HR5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HR3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HR2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HR1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        'btnNxt
        Me.btnNxt.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btnNxt.Location = New System.Drawing.Point(648, 477)
        Me.btnNxt.Name = "btnNxt"
        Me.btnNxt.Size = New System.Drawing.Size(62, 23)
        Me.btnNxt.TabIndex = 35
        Me.btnNxt.Text = "Next >"
        Me.btnNxt.UseVisualStyleBackColor = False
        'RichTextBox1
        Me.RichTextBox1.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.RichTextBox1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox1.ForeColor = System.Drawing.Color.Blue
        Me.RichTextBox1.Location = New System.Drawing.Point(78, 429)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.ReadOnly = True
        Me.RichTextBox1.Size = New System.Drawing.Size(564, 74)
        Me.RichTextBox1.TabIndex = 37
        Me.RichTextBox1.Text = ""
        'CHR8
        Me.CHR8.AutoSize = True
        Me.CHR8.Location = New System.Drawing.Point(528, 391)
        Me.CHR8.Name = "CHR8"
        Me.CHR8.Size = New System.Drawing.Size(15, 14)
        Me.CHR8.TabIndex = 51
        Me.CHR8.UseVisualStyleBackColor = True
        Me.CHR8.Visible = False
        'CHR7
        Me.CHR7.AutoSize = True
        Me.CHR7.Location = New System.Drawing.Point(355, 391)
        Me.CHR7.Name = "CHR7"
        Me.CHR7.Size = New System.Drawing.Size(15, 14)
        Me.CHR7.TabIndex = 50
        Me.CHR7.UseVisualStyleBackColor = True
        Me.CHR7.Visible = False
        'CHR6
        Me.CHR6.AutoSize = True
        Me.CHR6.Location = New System.Drawing.Point(187, 391)
        Me.CHR6.Name = "CHR6"
        Me.CHR6.Size = New System.Drawing.Size(15, 14)
        Me.CHR6.TabIndex = 49
        Me.CHR6.UseVisualStyleBackColor = True
        Me.CHR6.Visible = False
        'CHR5
        Me.CHR5.AutoSize = True
        Me.CHR5.Location = New System.Drawing.Point(19, 391)
        Me.CHR5.Name = "CHR5"
        Me.CHR5.Size = New System.Drawing.Size(15, 14)
        Me.CHR5.TabIndex = 48
        Me.CHR5.UseVisualStyleBackColor = True
        Me.CHR5.Visible = False
        'CHR4
        Me.CHR4.AutoSize = True
        Me.CHR4.Location = New System.Drawing.Point(528, 193)
        Me.CHR4.Name = "CHR4"
        Me.CHR4.Size = New System.Drawing.Size(15, 14)
        Me.CHR4.TabIndex = 47
        Me.CHR4.UseVisualStyleBackColor = True
        Me.CHR4.Visible = False
        'CHR3
        Me.CHR3.AutoSize = True
        Me.CHR3.Location = New System.Drawing.Point(355, 193)
        Me.CHR3.Name = "CHR3"
        Me.CHR3.Size = New System.Drawing.Size(15, 14)
        Me.CHR3.TabIndex = 46
        Me.CHR3.UseVisualStyleBackColor = True
        Me.CHR3.Visible = False
        'CHR2
        Me.CHR2.AutoSize = True
        Me.CHR2.Location = New System.Drawing.Point(187, 193)
        Me.CHR2.Name = "CHR2"
        Me.CHR2.Size = New System.Drawing.Size(15, 14)
        Me.CHR2.TabIndex = 45
        Me.CHR2.UseVisualStyleBackColor = True
        Me.CHR2.Visible = False
        'CHR1
        Me.CHR1.AutoSize = True
        Me.CHR1.Location = New System.Drawing.Point(19, 193)
        Me.CHR1.Name = "CHR1"
        Me.CHR1.Size = New System.Drawing.Size(15, 14)
        Me.CHR1.TabIndex = 44
        Me.CHR1.UseVisualStyleBackColor = True
        Me.CHR1.Visible = False
        'BtnClose
        Me.BtnClose.BackColor = System.Drawing.Color.Bisque
        Me.BtnClose.Location = New System.Drawing.Point(694, -1)
        Me.BtnClose.Name = "BtnClose"
        Me.BtnClose.Size = New System.Drawing.Size(16, 23)
        Me.BtnClose.TabIndex = 58
        Me.BtnClose.Text = "X"
        Me.BtnClose.UseVisualStyleBackColor = False
        'lblHdng
        Me.lblHdng.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHdng.ForeColor = System.Drawing.Color.Red
        Me.lblHdng.Location = New System.Drawing.Point(20, 407)
        Me.lblHdng.Name = "lblHdng"
        Me.lblHdng.Size = New System.Drawing.Size(675, 19)
        Me.lblHdng.TabIndex = 59
        'Label1
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Bisque
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Gray
        Me.Label1.Location = New System.Drawing.Point(2, 3)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(74, 15)
        Me.Label1.TabIndex = 61
        Me.Label1.Text = "Heart Lines"
        'BtnPrv
        Me.BtnPrv.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.BtnPrv.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPrv.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.BtnPrv.Location = New System.Drawing.Point(3, 429)
        Me.BtnPrv.Name = "BtnPrv"
        Me.BtnPrv.Size = New System.Drawing.Size(72, 78)
        Me.BtnPrv.TabIndex = 66
        Me.BtnPrv.Text = "Head Line Saparated from Life Line"
        Me.BtnPrv.UseVisualStyleBackColor = False
        'HR6
        Me.HR6.Image = My.Resources.Resources.HR6
        Me.HR6.Location = New System.Drawing.Point(205, 210)
        Me.HR6.Name = "HR6"
        Me.HR6.Size = New System.Drawing.Size(140, 197)
        Me.HR6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.HR6.TabIndex = 34
        Me.HR6.TabStop = False
        'HR4
        Me.HR4.Image = My.Resources.Resources.HR4
        Me.HR4.Location = New System.Drawing.Point(547, 8)
        Me.HR4.Name = "HR4"
        Me.HR4.Size = New System.Drawing.Size(140, 199)
        Me.HR4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.HR4.TabIndex = 33
        Me.HR4.TabStop = False
        'HR8
        Me.HR8.Image = My.Resources.Resources.HR8
        Me.HR8.Location = New System.Drawing.Point(547, 211)
        Me.HR8.Name = "HR8"
        Me.HR8.Size = New System.Drawing.Size(140, 196)
        Me.HR8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.HR8.TabIndex = 32
        Me.HR8.TabStop = False
        'HR7
        Me.HR7.Image = My.Resources.Resources.HR7
        Me.HR7.Location = New System.Drawing.Point(375, 210)
        Me.HR7.Name = "HR7"
        Me.HR7.Size = New System.Drawing.Size(140, 197)
        Me.HR7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.HR7.TabIndex = 31
        Me.HR7.TabStop = False
        'HR5
        Me.HR5.Image = My.Resources.Resources.HR5
        Me.HR5.Location = New System.Drawing.Point(36, 210)
        Me.HR5.Name = "HR5"
        Me.HR5.Size = New System.Drawing.Size(140, 197)
        Me.HR5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.HR5.TabIndex = 30
        Me.HR5.TabStop = False
        'HR3
        Me.HR3.Image = My.Resources.Resources.HR3
        Me.HR3.Location = New System.Drawing.Point(374, 12)
        Me.HR3.Name = "HR3"
        Me.HR3.Size = New System.Drawing.Size(140, 195)
        Me.HR3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.HR3.TabIndex = 28
        Me.HR3.TabStop = False
        'HR2
        Me.HR2.Image = My.Resources.Resources.HR2
        Me.HR2.Location = New System.Drawing.Point(205, 12)
        Me.HR2.Name = "HR2"
        Me.HR2.Size = New System.Drawing.Size(140, 195)
        Me.HR2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.HR2.TabIndex = 27
        Me.HR2.TabStop = False
        'HR1
        Me.HR1.Image = My.Resources.Resources.HR1
        Me.HR1.Location = New System.Drawing.Point(36, 12)
        Me.HR1.Name = "HR1"
        Me.HR1.Size = New System.Drawing.Size(140, 195)
        Me.HR1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.HR1.TabIndex = 26
        Me.HR1.TabStop = False
        'HeartLine1
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Bisque
        Me.ClientSize = New System.Drawing.Size(710, 510)
        Me.Controls.Add(Me.BtnPrv)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblHdng)
        Me.Controls.Add(Me.BtnClose)
        Me.Controls.Add(Me.CHR8)
        Me.Controls.Add(Me.CHR7)
        Me.Controls.Add(Me.CHR6)
        Me.Controls.Add(Me.CHR5)
        Me.Controls.Add(Me.CHR4)
        Me.Controls.Add(Me.CHR3)
        Me.Controls.Add(Me.CHR2)
        Me.Controls.Add(Me.CHR1)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.btnNxt)
        Me.Controls.Add(Me.HR6)
        Me.Controls.Add(Me.HR4)
        Me.Controls.Add(Me.HR8)
        Me.Controls.Add(Me.HR7)
        Me.Controls.Add(Me.HR5)
        Me.Controls.Add(Me.HR3)
        Me.Controls.Add(Me.HR2)
        Me.Controls.Add(Me.HR1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.Name = "HeartLine1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " "
        CType(Me.HR6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HR4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HR8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HR7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HR5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HR3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HR2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HR1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnNxt As System.Windows.Forms.Button
    Friend WithEvents HR6 As System.Windows.Forms.PictureBox
    Friend WithEvents HR4 As System.Windows.Forms.PictureBox
    Friend WithEvents HR8 As System.Windows.Forms.PictureBox
    Friend WithEvents HR7 As System.Windows.Forms.PictureBox
    Friend WithEvents HR5 As System.Windows.Forms.PictureBox
    Friend WithEvents HR3 As System.Windows.Forms.PictureBox
    Friend WithEvents HR1 As System.Windows.Forms.PictureBox
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents CHR8 As System.Windows.Forms.CheckBox
    Friend WithEvents CHR7 As System.Windows.Forms.CheckBox
    Friend WithEvents CHR6 As System.Windows.Forms.CheckBox
    Friend WithEvents CHR5 As System.Windows.Forms.CheckBox
    Friend WithEvents CHR4 As System.Windows.Forms.CheckBox
    Friend WithEvents CHR3 As System.Windows.Forms.CheckBox
    Friend WithEvents CHR2 As System.Windows.Forms.CheckBox
    Friend WithEvents CHR1 As System.Windows.Forms.CheckBox
    Friend WithEvents BtnClose As System.Windows.Forms.Button
    Friend WithEvents lblHdng As System.Windows.Forms.Label
    Friend WithEvents HR2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BtnPrv As System.Windows.Forms.Button
End Class
