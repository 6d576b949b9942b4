<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Yog14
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
        Me.CC112 = New System.Windows.Forms.CheckBox
        Me.CC111 = New System.Windows.Forms.CheckBox
        Me.CC110 = New System.Windows.Forms.CheckBox
        Me.CC109 = New System.Windows.Forms.CheckBox
        Me.CC108 = New System.Windows.Forms.CheckBox
        Me.CC107 = New System.Windows.Forms.CheckBox
        Me.CC106 = New System.Windows.Forms.CheckBox
        Me.CC105 = New System.Windows.Forms.CheckBox
        Me.BtnClose = New System.Windows.Forms.Button
        Me.lblHdng = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.BtnPrv = New System.Windows.Forms.Button
        Me.C110 = New System.Windows.Forms.PictureBox
        Me.C108 = New System.Windows.Forms.PictureBox
        Me.C112 = New System.Windows.Forms.PictureBox
        Me.C111 = New System.Windows.Forms.PictureBox
        Me.C109 = New System.Windows.Forms.PictureBox
        Me.C107 = New System.Windows.Forms.PictureBox
        Me.C106 = New System.Windows.Forms.PictureBox
        Me.C105 = New System.Windows.Forms.PictureBox
        CType(Me.C110, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C108, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C112, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C111, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C109, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C107, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C106, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C105, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'CC112
        '
        Me.CC112.AutoSize = True
        Me.CC112.Location = New System.Drawing.Point(528, 391)
        Me.CC112.Name = "CC112"
        Me.CC112.Size = New System.Drawing.Size(15, 14)
        Me.CC112.TabIndex = 51
        Me.CC112.UseVisualStyleBackColor = True
        Me.CC112.Visible = False
        '
        'CC111
        '
        Me.CC111.AutoSize = True
        Me.CC111.Location = New System.Drawing.Point(355, 391)
        Me.CC111.Name = "CC111"
        Me.CC111.Size = New System.Drawing.Size(15, 14)
        Me.CC111.TabIndex = 50
        Me.CC111.UseVisualStyleBackColor = True
        Me.CC111.Visible = False
        '
        'CC110
        '
        Me.CC110.AutoSize = True
        Me.CC110.Location = New System.Drawing.Point(187, 391)
        Me.CC110.Name = "CC110"
        Me.CC110.Size = New System.Drawing.Size(15, 14)
        Me.CC110.TabIndex = 49
        Me.CC110.UseVisualStyleBackColor = True
        Me.CC110.Visible = False
        '
        'CC109
        '
        Me.CC109.AutoSize = True
        Me.CC109.Location = New System.Drawing.Point(19, 391)
        Me.CC109.Name = "CC109"
        Me.CC109.Size = New System.Drawing.Size(15, 14)
        Me.CC109.TabIndex = 48
        Me.CC109.UseVisualStyleBackColor = True
        Me.CC109.Visible = False
        '
        'CC108
        '
        Me.CC108.AutoSize = True
        Me.CC108.Location = New System.Drawing.Point(528, 193)
        Me.CC108.Name = "CC108"
        Me.CC108.Size = New System.Drawing.Size(15, 14)
        Me.CC108.TabIndex = 47
        Me.CC108.UseVisualStyleBackColor = True
        Me.CC108.Visible = False
        '
        'CC107
        '
        Me.CC107.AutoSize = True
        Me.CC107.Location = New System.Drawing.Point(355, 193)
        Me.CC107.Name = "CC107"
        Me.CC107.Size = New System.Drawing.Size(15, 14)
        Me.CC107.TabIndex = 46
        Me.CC107.UseVisualStyleBackColor = True
        Me.CC107.Visible = False
        '
        'CC106
        '
        Me.CC106.AutoSize = True
        Me.CC106.Location = New System.Drawing.Point(187, 193)
        Me.CC106.Name = "CC106"
        Me.CC106.Size = New System.Drawing.Size(15, 14)
        Me.CC106.TabIndex = 45
        Me.CC106.UseVisualStyleBackColor = True
        Me.CC106.Visible = False
        '
        'CC105
        '
        Me.CC105.AutoSize = True
        Me.CC105.Location = New System.Drawing.Point(19, 193)
        Me.CC105.Name = "CC105"
        Me.CC105.Size = New System.Drawing.Size(15, 14)
        Me.CC105.TabIndex = 44
        Me.CC105.UseVisualStyleBackColor = True
        Me.CC105.Visible = False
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
        Me.Label1.Text = "Yog" & Global.Microsoft.VisualBasic.ChrW(160) & Global.Microsoft.VisualBasic.ChrW(160)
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
        'C110
        '
        Me.C110.Image = Global.Palm_Master.My.Resources.Resources.G110
        Me.C110.Location = New System.Drawing.Point(205, 210)
        Me.C110.Name = "C110"
        Me.C110.Size = New System.Drawing.Size(140, 197)
        Me.C110.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C110.TabIndex = 34
        Me.C110.TabStop = False
        '
        'C108
        '
        Me.C108.Image = Global.Palm_Master.My.Resources.Resources.G108
        Me.C108.Location = New System.Drawing.Point(547, 8)
        Me.C108.Name = "C108"
        Me.C108.Size = New System.Drawing.Size(140, 199)
        Me.C108.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C108.TabIndex = 33
        Me.C108.TabStop = False
        '
        'C112
        '
        Me.C112.Image = Global.Palm_Master.My.Resources.Resources.G112
        Me.C112.Location = New System.Drawing.Point(547, 211)
        Me.C112.Name = "C112"
        Me.C112.Size = New System.Drawing.Size(140, 196)
        Me.C112.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C112.TabIndex = 32
        Me.C112.TabStop = False
        '
        'C111
        '
        Me.C111.Image = Global.Palm_Master.My.Resources.Resources.G111
        Me.C111.Location = New System.Drawing.Point(375, 210)
        Me.C111.Name = "C111"
        Me.C111.Size = New System.Drawing.Size(140, 197)
        Me.C111.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C111.TabIndex = 31
        Me.C111.TabStop = False
        '
        'C109
        '
        Me.C109.Image = Global.Palm_Master.My.Resources.Resources.G109
        Me.C109.Location = New System.Drawing.Point(36, 213)
        Me.C109.Name = "C109"
        Me.C109.Size = New System.Drawing.Size(140, 197)
        Me.C109.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C109.TabIndex = 30
        Me.C109.TabStop = False
        '
        'C107
        '
        Me.C107.Image = Global.Palm_Master.My.Resources.Resources.G107
        Me.C107.Location = New System.Drawing.Point(374, 12)
        Me.C107.Name = "C107"
        Me.C107.Size = New System.Drawing.Size(140, 195)
        Me.C107.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C107.TabIndex = 28
        Me.C107.TabStop = False
        '
        'C106
        '
        Me.C106.Image = Global.Palm_Master.My.Resources.Resources.G106
        Me.C106.Location = New System.Drawing.Point(205, 12)
        Me.C106.Name = "C106"
        Me.C106.Size = New System.Drawing.Size(140, 195)
        Me.C106.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C106.TabIndex = 27
        Me.C106.TabStop = False
        '
        'C105
        '
        Me.C105.Image = Global.Palm_Master.My.Resources.Resources.G105
        Me.C105.Location = New System.Drawing.Point(36, 12)
        Me.C105.Name = "C105"
        Me.C105.Size = New System.Drawing.Size(140, 195)
        Me.C105.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C105.TabIndex = 26
        Me.C105.TabStop = False
        '
        'Yog14
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Bisque
        Me.ClientSize = New System.Drawing.Size(710, 510)
        Me.Controls.Add(Me.BtnPrv)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblHdng)
        Me.Controls.Add(Me.BtnClose)
        Me.Controls.Add(Me.CC112)
        Me.Controls.Add(Me.CC111)
        Me.Controls.Add(Me.CC110)
        Me.Controls.Add(Me.CC109)
        Me.Controls.Add(Me.CC108)
        Me.Controls.Add(Me.CC107)
        Me.Controls.Add(Me.CC106)
        Me.Controls.Add(Me.CC105)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.btnNxt)
        Me.Controls.Add(Me.C110)
        Me.Controls.Add(Me.C108)
        Me.Controls.Add(Me.C112)
        Me.Controls.Add(Me.C111)
        Me.Controls.Add(Me.C109)
        Me.Controls.Add(Me.C107)
        Me.Controls.Add(Me.C106)
        Me.Controls.Add(Me.C105)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.Name = "Yog14"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " "
        CType(Me.C110, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C108, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C112, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C111, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C109, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C107, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C106, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C105, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnNxt As System.Windows.Forms.Button
    Friend WithEvents C110 As System.Windows.Forms.PictureBox
    Friend WithEvents C108 As System.Windows.Forms.PictureBox
    Friend WithEvents C112 As System.Windows.Forms.PictureBox
    Friend WithEvents C111 As System.Windows.Forms.PictureBox
    Friend WithEvents C109 As System.Windows.Forms.PictureBox
    Friend WithEvents C107 As System.Windows.Forms.PictureBox
    Friend WithEvents C105 As System.Windows.Forms.PictureBox
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents CC112 As System.Windows.Forms.CheckBox
    Friend WithEvents CC111 As System.Windows.Forms.CheckBox
    Friend WithEvents CC110 As System.Windows.Forms.CheckBox
    Friend WithEvents CC109 As System.Windows.Forms.CheckBox
    Friend WithEvents CC108 As System.Windows.Forms.CheckBox
    Friend WithEvents CC107 As System.Windows.Forms.CheckBox
    Friend WithEvents CC106 As System.Windows.Forms.CheckBox
    Friend WithEvents CC105 As System.Windows.Forms.CheckBox
    Friend WithEvents BtnClose As System.Windows.Forms.Button
    Friend WithEvents lblHdng As System.Windows.Forms.Label
    Friend WithEvents C106 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BtnPrv As System.Windows.Forms.Button
End Class
