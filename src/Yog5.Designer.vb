<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Yog5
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
        Me.CC40 = New System.Windows.Forms.CheckBox
        Me.CC39 = New System.Windows.Forms.CheckBox
        Me.CC38 = New System.Windows.Forms.CheckBox
        Me.CC37 = New System.Windows.Forms.CheckBox
        Me.CC36 = New System.Windows.Forms.CheckBox
        Me.CC35 = New System.Windows.Forms.CheckBox
        Me.CC34 = New System.Windows.Forms.CheckBox
        Me.CC33 = New System.Windows.Forms.CheckBox
        Me.BtnClose = New System.Windows.Forms.Button
        Me.lblHdng = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.BtnPrv = New System.Windows.Forms.Button
        Me.C38 = New System.Windows.Forms.PictureBox
        Me.C36 = New System.Windows.Forms.PictureBox
        Me.C40 = New System.Windows.Forms.PictureBox
        Me.C39 = New System.Windows.Forms.PictureBox
        Me.C37 = New System.Windows.Forms.PictureBox
        Me.C35 = New System.Windows.Forms.PictureBox
        Me.C34 = New System.Windows.Forms.PictureBox
        Me.C33 = New System.Windows.Forms.PictureBox
        CType(Me.C38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C33, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'CC40
        '
        Me.CC40.AutoSize = True
        Me.CC40.Location = New System.Drawing.Point(528, 391)
        Me.CC40.Name = "CC40"
        Me.CC40.Size = New System.Drawing.Size(15, 14)
        Me.CC40.TabIndex = 51
        Me.CC40.UseVisualStyleBackColor = True
        Me.CC40.Visible = False
        '
        'CC39
        '
        Me.CC39.AutoSize = True
        Me.CC39.Location = New System.Drawing.Point(355, 391)
        Me.CC39.Name = "CC39"
        Me.CC39.Size = New System.Drawing.Size(15, 14)
        Me.CC39.TabIndex = 50
        Me.CC39.UseVisualStyleBackColor = True
        Me.CC39.Visible = False
        '
        'CC38
        '
        Me.CC38.AutoSize = True
        Me.CC38.Location = New System.Drawing.Point(187, 391)
        Me.CC38.Name = "CC38"
        Me.CC38.Size = New System.Drawing.Size(15, 14)
        Me.CC38.TabIndex = 49
        Me.CC38.UseVisualStyleBackColor = True
        Me.CC38.Visible = False
        '
        'CC37
        '
        Me.CC37.AutoSize = True
        Me.CC37.Location = New System.Drawing.Point(19, 391)
        Me.CC37.Name = "CC37"
        Me.CC37.Size = New System.Drawing.Size(15, 14)
        Me.CC37.TabIndex = 48
        Me.CC37.UseVisualStyleBackColor = True
        Me.CC37.Visible = False
        '
        'CC36
        '
        Me.CC36.AutoSize = True
        Me.CC36.Location = New System.Drawing.Point(528, 193)
        Me.CC36.Name = "CC36"
        Me.CC36.Size = New System.Drawing.Size(15, 14)
        Me.CC36.TabIndex = 47
        Me.CC36.UseVisualStyleBackColor = True
        Me.CC36.Visible = False
        '
        'CC35
        '
        Me.CC35.AutoSize = True
        Me.CC35.Location = New System.Drawing.Point(355, 193)
        Me.CC35.Name = "CC35"
        Me.CC35.Size = New System.Drawing.Size(15, 14)
        Me.CC35.TabIndex = 46
        Me.CC35.UseVisualStyleBackColor = True
        Me.CC35.Visible = False
        '
        'CC34
        '
        Me.CC34.AutoSize = True
        Me.CC34.Location = New System.Drawing.Point(187, 193)
        Me.CC34.Name = "CC34"
        Me.CC34.Size = New System.Drawing.Size(15, 14)
        Me.CC34.TabIndex = 45
        Me.CC34.UseVisualStyleBackColor = True
        Me.CC34.Visible = False
        '
        'CC33
        '
        Me.CC33.AutoSize = True
        Me.CC33.Location = New System.Drawing.Point(19, 193)
        Me.CC33.Name = "CC33"
        Me.CC33.Size = New System.Drawing.Size(15, 14)
        Me.CC33.TabIndex = 44
        Me.CC33.UseVisualStyleBackColor = True
        Me.CC33.Visible = False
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
        Me.BtnPrv.Location = New System.Drawing.Point(3, 477)
        Me.BtnPrv.Name = "BtnPrv"
        Me.BtnPrv.Size = New System.Drawing.Size(69, 23)
        Me.BtnPrv.TabIndex = 67
        Me.BtnPrv.Text = "< Previous"
        Me.BtnPrv.UseVisualStyleBackColor = False
        '
        'C38
        '
        Me.C38.Image = My.Resources.Resources.G38
        Me.C38.Location = New System.Drawing.Point(205, 210)
        Me.C38.Name = "C38"
        Me.C38.Size = New System.Drawing.Size(140, 197)
        Me.C38.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C38.TabIndex = 34
        Me.C38.TabStop = False
        '
        'C36
        '
        Me.C36.Image = My.Resources.Resources.G36
        Me.C36.Location = New System.Drawing.Point(547, 8)
        Me.C36.Name = "C36"
        Me.C36.Size = New System.Drawing.Size(140, 199)
        Me.C36.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C36.TabIndex = 33
        Me.C36.TabStop = False
        '
        'C40
        '
        Me.C40.Image = My.Resources.Resources.G40
        Me.C40.Location = New System.Drawing.Point(547, 211)
        Me.C40.Name = "C40"
        Me.C40.Size = New System.Drawing.Size(140, 196)
        Me.C40.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C40.TabIndex = 32
        Me.C40.TabStop = False
        '
        'C39
        '
        Me.C39.Image = My.Resources.Resources.G39
        Me.C39.Location = New System.Drawing.Point(375, 210)
        Me.C39.Name = "C39"
        Me.C39.Size = New System.Drawing.Size(140, 197)
        Me.C39.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C39.TabIndex = 31
        Me.C39.TabStop = False
        '
        'C37
        '
        Me.C37.Image = My.Resources.Resources.G37
        Me.C37.Location = New System.Drawing.Point(36, 210)
        Me.C37.Name = "C37"
        Me.C37.Size = New System.Drawing.Size(140, 197)
        Me.C37.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C37.TabIndex = 30
        Me.C37.TabStop = False
        '
        'C35
        '
        Me.C35.Image = My.Resources.Resources.G35
        Me.C35.Location = New System.Drawing.Point(374, 12)
        Me.C35.Name = "C35"
        Me.C35.Size = New System.Drawing.Size(140, 195)
        Me.C35.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C35.TabIndex = 28
        Me.C35.TabStop = False
        '
        'C34
        '
        Me.C34.Image = My.Resources.Resources.G34
        Me.C34.Location = New System.Drawing.Point(205, 12)
        Me.C34.Name = "C34"
        Me.C34.Size = New System.Drawing.Size(140, 195)
        Me.C34.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C34.TabIndex = 27
        Me.C34.TabStop = False
        '
        'C33
        '
        Me.C33.Image = My.Resources.Resources.G33
        Me.C33.Location = New System.Drawing.Point(36, 12)
        Me.C33.Name = "C33"
        Me.C33.Size = New System.Drawing.Size(140, 195)
        Me.C33.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C33.TabIndex = 26
        Me.C33.TabStop = False
        '
        'Yog5
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Bisque
        Me.ClientSize = New System.Drawing.Size(710, 510)
        Me.Controls.Add(Me.BtnPrv)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblHdng)
        Me.Controls.Add(Me.BtnClose)
        Me.Controls.Add(Me.CC40)
        Me.Controls.Add(Me.CC39)
        Me.Controls.Add(Me.CC38)
        Me.Controls.Add(Me.CC37)
        Me.Controls.Add(Me.CC36)
        Me.Controls.Add(Me.CC35)
        Me.Controls.Add(Me.CC34)
        Me.Controls.Add(Me.CC33)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.btnNxt)
        Me.Controls.Add(Me.C38)
        Me.Controls.Add(Me.C36)
        Me.Controls.Add(Me.C40)
        Me.Controls.Add(Me.C39)
        Me.Controls.Add(Me.C37)
        Me.Controls.Add(Me.C35)
        Me.Controls.Add(Me.C34)
        Me.Controls.Add(Me.C33)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.Name = "Yog5"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.C38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C33, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnNxt As System.Windows.Forms.Button
    Friend WithEvents C38 As System.Windows.Forms.PictureBox
    Friend WithEvents C36 As System.Windows.Forms.PictureBox
    Friend WithEvents C40 As System.Windows.Forms.PictureBox
    Friend WithEvents C39 As System.Windows.Forms.PictureBox
    Friend WithEvents C37 As System.Windows.Forms.PictureBox
    Friend WithEvents C35 As System.Windows.Forms.PictureBox
    Friend WithEvents C33 As System.Windows.Forms.PictureBox
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents CC40 As System.Windows.Forms.CheckBox
    Friend WithEvents CC39 As System.Windows.Forms.CheckBox
    Friend WithEvents CC38 As System.Windows.Forms.CheckBox
    Friend WithEvents CC37 As System.Windows.Forms.CheckBox
    Friend WithEvents CC36 As System.Windows.Forms.CheckBox
    Friend WithEvents CC35 As System.Windows.Forms.CheckBox
    Friend WithEvents CC34 As System.Windows.Forms.CheckBox
    Friend WithEvents CC33 As System.Windows.Forms.CheckBox
    Friend WithEvents BtnClose As System.Windows.Forms.Button
    Friend WithEvents lblHdng As System.Windows.Forms.Label
    Friend WithEvents C34 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BtnPrv As System.Windows.Forms.Button
End Class
