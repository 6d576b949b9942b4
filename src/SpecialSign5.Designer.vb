<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SpecialSign5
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
        Me.CL40 = New System.Windows.Forms.CheckBox
        Me.CL39 = New System.Windows.Forms.CheckBox
        Me.CL38 = New System.Windows.Forms.CheckBox
        Me.CL37 = New System.Windows.Forms.CheckBox
        Me.CL36 = New System.Windows.Forms.CheckBox
        Me.CL35 = New System.Windows.Forms.CheckBox
        Me.CL34 = New System.Windows.Forms.CheckBox
        Me.CL33 = New System.Windows.Forms.CheckBox
        Me.BtnClose = New System.Windows.Forms.Button
        Me.lblHdng = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.BtnPrv = New System.Windows.Forms.Button
        Me.L38 = New System.Windows.Forms.PictureBox
        Me.L36 = New System.Windows.Forms.PictureBox
        Me.L40 = New System.Windows.Forms.PictureBox
        Me.L39 = New System.Windows.Forms.PictureBox
        Me.L37 = New System.Windows.Forms.PictureBox
        Me.L35 = New System.Windows.Forms.PictureBox
        Me.L34 = New System.Windows.Forms.PictureBox
        Me.L33 = New System.Windows.Forms.PictureBox
        CType(Me.L38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.L36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.L40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.L39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.L37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.L35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.L34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.L33, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'CL40
        '
        Me.CL40.AutoSize = True
        Me.CL40.Location = New System.Drawing.Point(528, 391)
        Me.CL40.Name = "CL40"
        Me.CL40.Size = New System.Drawing.Size(15, 14)
        Me.CL40.TabIndex = 51
        Me.CL40.UseVisualStyleBackColor = True
        Me.CL40.Visible = False
        '
        'CL39
        '
        Me.CL39.AutoSize = True
        Me.CL39.Location = New System.Drawing.Point(355, 391)
        Me.CL39.Name = "CL39"
        Me.CL39.Size = New System.Drawing.Size(15, 14)
        Me.CL39.TabIndex = 50
        Me.CL39.UseVisualStyleBackColor = True
        Me.CL39.Visible = False
        '
        'CL38
        '
        Me.CL38.AutoSize = True
        Me.CL38.Location = New System.Drawing.Point(187, 391)
        Me.CL38.Name = "CL38"
        Me.CL38.Size = New System.Drawing.Size(15, 14)
        Me.CL38.TabIndex = 49
        Me.CL38.UseVisualStyleBackColor = True
        Me.CL38.Visible = False
        '
        'CL37
        '
        Me.CL37.AutoSize = True
        Me.CL37.Location = New System.Drawing.Point(19, 391)
        Me.CL37.Name = "CL37"
        Me.CL37.Size = New System.Drawing.Size(15, 14)
        Me.CL37.TabIndex = 48
        Me.CL37.UseVisualStyleBackColor = True
        Me.CL37.Visible = False
        '
        'CL36
        '
        Me.CL36.AutoSize = True
        Me.CL36.Location = New System.Drawing.Point(528, 193)
        Me.CL36.Name = "CL36"
        Me.CL36.Size = New System.Drawing.Size(15, 14)
        Me.CL36.TabIndex = 47
        Me.CL36.UseVisualStyleBackColor = True
        Me.CL36.Visible = False
        '
        'CL35
        '
        Me.CL35.AutoSize = True
        Me.CL35.Location = New System.Drawing.Point(355, 193)
        Me.CL35.Name = "CL35"
        Me.CL35.Size = New System.Drawing.Size(15, 14)
        Me.CL35.TabIndex = 46
        Me.CL35.UseVisualStyleBackColor = True
        Me.CL35.Visible = False
        '
        'CL34
        '
        Me.CL34.AutoSize = True
        Me.CL34.Location = New System.Drawing.Point(187, 193)
        Me.CL34.Name = "CL34"
        Me.CL34.Size = New System.Drawing.Size(15, 14)
        Me.CL34.TabIndex = 45
        Me.CL34.UseVisualStyleBackColor = True
        Me.CL34.Visible = False
        '
        'CL33
        '
        Me.CL33.AutoSize = True
        Me.CL33.Location = New System.Drawing.Point(19, 193)
        Me.CL33.Name = "CL33"
        Me.CL33.Size = New System.Drawing.Size(15, 14)
        Me.CL33.TabIndex = 44
        Me.CL33.UseVisualStyleBackColor = True
        Me.CL33.Visible = False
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
        Me.Label1.Size = New System.Drawing.Size(80, 15)
        Me.Label1.TabIndex = 61
        Me.Label1.Text = "Special Sign"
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
        'L38
        '
        Me.L38.Image = My.Resources.Resources.spl38
        Me.L38.Location = New System.Drawing.Point(205, 210)
        Me.L38.Name = "L38"
        Me.L38.Size = New System.Drawing.Size(140, 197)
        Me.L38.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.L38.TabIndex = 34
        Me.L38.TabStop = False
        '
        'L36
        '
        Me.L36.Image = My.Resources.Resources.spl36
        Me.L36.Location = New System.Drawing.Point(547, 8)
        Me.L36.Name = "L36"
        Me.L36.Size = New System.Drawing.Size(140, 199)
        Me.L36.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.L36.TabIndex = 33
        Me.L36.TabStop = False
        '
        'L40
        '
        Me.L40.Image = My.Resources.Resources.spl40
        Me.L40.Location = New System.Drawing.Point(547, 211)
        Me.L40.Name = "L40"
        Me.L40.Size = New System.Drawing.Size(140, 196)
        Me.L40.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.L40.TabIndex = 32
        Me.L40.TabStop = False
        '
        'L39
        '
        Me.L39.Image = My.Resources.Resources.spl39
        Me.L39.Location = New System.Drawing.Point(375, 210)
        Me.L39.Name = "L39"
        Me.L39.Size = New System.Drawing.Size(140, 197)
        Me.L39.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.L39.TabIndex = 31
        Me.L39.TabStop = False
        '
        'L37
        '
        Me.L37.Image = My.Resources.Resources.spl37
        Me.L37.Location = New System.Drawing.Point(36, 210)
        Me.L37.Name = "L37"
        Me.L37.Size = New System.Drawing.Size(140, 197)
        Me.L37.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.L37.TabIndex = 30
        Me.L37.TabStop = False
        '
        'L35
        '
        Me.L35.Image = My.Resources.Resources.spl35
        Me.L35.Location = New System.Drawing.Point(374, 12)
        Me.L35.Name = "L35"
        Me.L35.Size = New System.Drawing.Size(140, 195)
        Me.L35.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.L35.TabIndex = 28
        Me.L35.TabStop = False
        '
        'L34
        '
        Me.L34.Image = My.Resources.Resources.spl34
        Me.L34.Location = New System.Drawing.Point(205, 12)
        Me.L34.Name = "L34"
        Me.L34.Size = New System.Drawing.Size(140, 195)
        Me.L34.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.L34.TabIndex = 27
        Me.L34.TabStop = False
        '
        'L33
        '
        Me.L33.Image = My.Resources.Resources.spl33
        Me.L33.Location = New System.Drawing.Point(36, 12)
        Me.L33.Name = "L33"
        Me.L33.Size = New System.Drawing.Size(140, 195)
        Me.L33.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.L33.TabIndex = 26
        Me.L33.TabStop = False
        '
        'SpecialSign5
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Bisque
        Me.ClientSize = New System.Drawing.Size(710, 510)
        Me.Controls.Add(Me.BtnPrv)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblHdng)
        Me.Controls.Add(Me.BtnClose)
        Me.Controls.Add(Me.CL40)
        Me.Controls.Add(Me.CL39)
        Me.Controls.Add(Me.CL38)
        Me.Controls.Add(Me.CL37)
        Me.Controls.Add(Me.CL36)
        Me.Controls.Add(Me.CL35)
        Me.Controls.Add(Me.CL34)
        Me.Controls.Add(Me.CL33)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.btnNxt)
        Me.Controls.Add(Me.L38)
        Me.Controls.Add(Me.L36)
        Me.Controls.Add(Me.L40)
        Me.Controls.Add(Me.L39)
        Me.Controls.Add(Me.L37)
        Me.Controls.Add(Me.L35)
        Me.Controls.Add(Me.L34)
        Me.Controls.Add(Me.L33)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.Name = "SpecialSign5"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " "
        CType(Me.L38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.L36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.L40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.L39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.L37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.L35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.L34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.L33, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnNxt As System.Windows.Forms.Button
    Friend WithEvents L38 As System.Windows.Forms.PictureBox
    Friend WithEvents L36 As System.Windows.Forms.PictureBox
    Friend WithEvents L40 As System.Windows.Forms.PictureBox
    Friend WithEvents L39 As System.Windows.Forms.PictureBox
    Friend WithEvents L37 As System.Windows.Forms.PictureBox
    Friend WithEvents L35 As System.Windows.Forms.PictureBox
    Friend WithEvents L33 As System.Windows.Forms.PictureBox
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents CL40 As System.Windows.Forms.CheckBox
    Friend WithEvents CL39 As System.Windows.Forms.CheckBox
    Friend WithEvents CL38 As System.Windows.Forms.CheckBox
    Friend WithEvents CL37 As System.Windows.Forms.CheckBox
    Friend WithEvents CL36 As System.Windows.Forms.CheckBox
    Friend WithEvents CL35 As System.Windows.Forms.CheckBox
    Friend WithEvents CL34 As System.Windows.Forms.CheckBox
    Friend WithEvents CL33 As System.Windows.Forms.CheckBox
    Friend WithEvents BtnClose As System.Windows.Forms.Button
    Friend WithEvents lblHdng As System.Windows.Forms.Label
    Friend WithEvents L34 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BtnPrv As System.Windows.Forms.Button
End Class
