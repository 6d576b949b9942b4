<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Yog13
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
        Me.components = New System.ComponentModel.Container()
        Me.btnNxt = New System.Windows.Forms.Button()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.CC104 = New System.Windows.Forms.CheckBox()
        Me.CC103 = New System.Windows.Forms.CheckBox()
        Me.CC102 = New System.Windows.Forms.CheckBox()
        Me.CC101 = New System.Windows.Forms.CheckBox()
        Me.CC100 = New System.Windows.Forms.CheckBox()
        Me.CC99 = New System.Windows.Forms.CheckBox()
        Me.CC98 = New System.Windows.Forms.CheckBox()
        Me.CC97 = New System.Windows.Forms.CheckBox()
        Me.BtnClose = New System.Windows.Forms.Button()
        Me.lblHdng = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.C102 = New System.Windows.Forms.PictureBox()
        Me.C100 = New System.Windows.Forms.PictureBox()
        Me.C104 = New System.Windows.Forms.PictureBox()
        Me.C103 = New System.Windows.Forms.PictureBox()
        Me.C101 = New System.Windows.Forms.PictureBox()
        Me.C99 = New System.Windows.Forms.PictureBox()
        Me.C98 = New System.Windows.Forms.PictureBox()
        Me.C97 = New System.Windows.Forms.PictureBox()
        Me.BtnPrv = New System.Windows.Forms.Button()
        CType(Me.C102, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C100, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C104, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C103, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C101, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C99, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C98, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C97, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'CC104
        '
        Me.CC104.AutoSize = True
        Me.CC104.Location = New System.Drawing.Point(528, 391)
        Me.CC104.Name = "CC104"
        Me.CC104.Size = New System.Drawing.Size(15, 14)
        Me.CC104.TabIndex = 51
        Me.CC104.UseVisualStyleBackColor = True
        Me.CC104.Visible = False
        '
        'CC103
        '
        Me.CC103.AutoSize = True
        Me.CC103.Location = New System.Drawing.Point(355, 391)
        Me.CC103.Name = "CC103"
        Me.CC103.Size = New System.Drawing.Size(15, 14)
        Me.CC103.TabIndex = 50
        Me.CC103.UseVisualStyleBackColor = True
        Me.CC103.Visible = False
        '
        'CC102
        '
        Me.CC102.AutoSize = True
        Me.CC102.Location = New System.Drawing.Point(187, 391)
        Me.CC102.Name = "CC102"
        Me.CC102.Size = New System.Drawing.Size(15, 14)
        Me.CC102.TabIndex = 49
        Me.CC102.UseVisualStyleBackColor = True
        Me.CC102.Visible = False
        '
        'CC101
        '
        Me.CC101.AutoSize = True
        Me.CC101.Location = New System.Drawing.Point(19, 391)
        Me.CC101.Name = "CC101"
        Me.CC101.Size = New System.Drawing.Size(15, 14)
        Me.CC101.TabIndex = 48
        Me.CC101.UseVisualStyleBackColor = True
        Me.CC101.Visible = False
        '
        'CC100
        '
        Me.CC100.AutoSize = True
        Me.CC100.Location = New System.Drawing.Point(528, 193)
        Me.CC100.Name = "CC100"
        Me.CC100.Size = New System.Drawing.Size(15, 14)
        Me.CC100.TabIndex = 47
        Me.CC100.UseVisualStyleBackColor = True
        Me.CC100.Visible = False
        '
        'CC99
        '
        Me.CC99.AutoSize = True
        Me.CC99.Location = New System.Drawing.Point(355, 193)
        Me.CC99.Name = "CC99"
        Me.CC99.Size = New System.Drawing.Size(15, 14)
        Me.CC99.TabIndex = 46
        Me.CC99.UseVisualStyleBackColor = True
        Me.CC99.Visible = False
        '
        'CC98
        '
        Me.CC98.AutoSize = True
        Me.CC98.Location = New System.Drawing.Point(187, 193)
        Me.CC98.Name = "CC98"
        Me.CC98.Size = New System.Drawing.Size(15, 14)
        Me.CC98.TabIndex = 45
        Me.CC98.UseVisualStyleBackColor = True
        Me.CC98.Visible = False
        '
        'CC97
        '
        Me.CC97.AutoSize = True
        Me.CC97.Location = New System.Drawing.Point(19, 193)
        Me.CC97.Name = "CC97"
        Me.CC97.Size = New System.Drawing.Size(15, 14)
        Me.CC97.TabIndex = 44
        Me.CC97.UseVisualStyleBackColor = True
        Me.CC97.Visible = False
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
        'C102
        '
        Me.C102.Image = Global.Palm_Master.My.Resources.Resources.G102
        Me.C102.Location = New System.Drawing.Point(205, 210)
        Me.C102.Name = "C102"
        Me.C102.Size = New System.Drawing.Size(140, 197)
        Me.C102.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C102.TabIndex = 34
        Me.C102.TabStop = False
        '
        'C100
        '
        Me.C100.Image = Global.Palm_Master.My.Resources.Resources.G100
        Me.C100.Location = New System.Drawing.Point(547, 8)
        Me.C100.Name = "C100"
        Me.C100.Size = New System.Drawing.Size(140, 199)
        Me.C100.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C100.TabIndex = 33
        Me.C100.TabStop = False
        '
        'C104
        '
        Me.C104.Image = Global.Palm_Master.My.Resources.Resources.G104
        Me.C104.Location = New System.Drawing.Point(547, 211)
        Me.C104.Name = "C104"
        Me.C104.Size = New System.Drawing.Size(140, 196)
        Me.C104.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C104.TabIndex = 32
        Me.C104.TabStop = False
        '
        'C103
        '
        Me.C103.Image = Global.Palm_Master.My.Resources.Resources.G103
        Me.C103.Location = New System.Drawing.Point(375, 210)
        Me.C103.Name = "C103"
        Me.C103.Size = New System.Drawing.Size(140, 197)
        Me.C103.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C103.TabIndex = 31
        Me.C103.TabStop = False
        '
        'C101
        '
        Me.C101.Image = Global.Palm_Master.My.Resources.Resources.G101
        Me.C101.Location = New System.Drawing.Point(36, 210)
        Me.C101.Name = "C101"
        Me.C101.Size = New System.Drawing.Size(140, 197)
        Me.C101.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C101.TabIndex = 30
        Me.C101.TabStop = False
        '
        'C99
        '
        Me.C99.Image = Global.Palm_Master.My.Resources.Resources.G99
        Me.C99.Location = New System.Drawing.Point(374, 12)
        Me.C99.Name = "C99"
        Me.C99.Size = New System.Drawing.Size(140, 195)
        Me.C99.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C99.TabIndex = 28
        Me.C99.TabStop = False
        '
        'C98
        '
        Me.C98.Image = Global.Palm_Master.My.Resources.Resources.G98
        Me.C98.Location = New System.Drawing.Point(205, 12)
        Me.C98.Name = "C98"
        Me.C98.Size = New System.Drawing.Size(140, 195)
        Me.C98.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C98.TabIndex = 27
        Me.C98.TabStop = False
        '
        'C97
        '
        Me.C97.Image = Global.Palm_Master.My.Resources.Resources.G97
        Me.C97.Location = New System.Drawing.Point(36, 12)
        Me.C97.Name = "C97"
        Me.C97.Size = New System.Drawing.Size(140, 195)
        Me.C97.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C97.TabIndex = 26
        Me.C97.TabStop = False
        '
        'BtnPrv
        '
        Me.BtnPrv.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.BtnPrv.Location = New System.Drawing.Point(2, 475)
        Me.BtnPrv.Name = "BtnPrv"
        Me.BtnPrv.Size = New System.Drawing.Size(74, 23)
        Me.BtnPrv.TabIndex = 62
        Me.BtnPrv.Text = "< Previous"
        Me.BtnPrv.UseVisualStyleBackColor = False
        '
        'Yog13
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Bisque
        Me.ClientSize = New System.Drawing.Size(710, 510)
        Me.Controls.Add(Me.BtnPrv)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblHdng)
        Me.Controls.Add(Me.BtnClose)
        Me.Controls.Add(Me.CC104)
        Me.Controls.Add(Me.CC103)
        Me.Controls.Add(Me.CC102)
        Me.Controls.Add(Me.CC101)
        Me.Controls.Add(Me.CC100)
        Me.Controls.Add(Me.CC99)
        Me.Controls.Add(Me.CC98)
        Me.Controls.Add(Me.CC97)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.btnNxt)
        Me.Controls.Add(Me.C102)
        Me.Controls.Add(Me.C100)
        Me.Controls.Add(Me.C104)
        Me.Controls.Add(Me.C103)
        Me.Controls.Add(Me.C101)
        Me.Controls.Add(Me.C99)
        Me.Controls.Add(Me.C98)
        Me.Controls.Add(Me.C97)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.Name = "Yog13"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " "
        CType(Me.C102, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C100, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C104, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C103, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C101, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C99, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C98, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C97, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnNxt As System.Windows.Forms.Button
    Friend WithEvents C100 As System.Windows.Forms.PictureBox
    Friend WithEvents C104 As System.Windows.Forms.PictureBox
    Friend WithEvents C103 As System.Windows.Forms.PictureBox
    Friend WithEvents C101 As System.Windows.Forms.PictureBox
    Friend WithEvents C99 As System.Windows.Forms.PictureBox
    Friend WithEvents C97 As System.Windows.Forms.PictureBox
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents CC104 As System.Windows.Forms.CheckBox
    Friend WithEvents CC103 As System.Windows.Forms.CheckBox
    Friend WithEvents CC102 As System.Windows.Forms.CheckBox
    Friend WithEvents CC101 As System.Windows.Forms.CheckBox
    Friend WithEvents CC100 As System.Windows.Forms.CheckBox
    Friend WithEvents CC99 As System.Windows.Forms.CheckBox
    Friend WithEvents CC98 As System.Windows.Forms.CheckBox
    Friend WithEvents CC97 As System.Windows.Forms.CheckBox
    Friend WithEvents BtnClose As System.Windows.Forms.Button
    Friend WithEvents lblHdng As System.Windows.Forms.Label
    Friend WithEvents C98 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents C102 As System.Windows.Forms.PictureBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents BtnPrv As System.Windows.Forms.Button
End Class
