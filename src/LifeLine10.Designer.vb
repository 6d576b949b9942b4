<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LifeLine10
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
        Me.BtnPrv = New System.Windows.Forms.Button
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox
        Me.C80 = New System.Windows.Forms.CheckBox
        Me.C79 = New System.Windows.Forms.CheckBox
        Me.C78 = New System.Windows.Forms.CheckBox
        Me.C77 = New System.Windows.Forms.CheckBox
        Me.C76 = New System.Windows.Forms.CheckBox
        Me.C75 = New System.Windows.Forms.CheckBox
        Me.C74 = New System.Windows.Forms.CheckBox
        Me.C73 = New System.Windows.Forms.CheckBox
        Me.BtnClose = New System.Windows.Forms.Button
        Me.lblHdng = New System.Windows.Forms.Label
        Me.P78 = New System.Windows.Forms.PictureBox
        Me.P76 = New System.Windows.Forms.PictureBox
        Me.P80 = New System.Windows.Forms.PictureBox
        Me.P77 = New System.Windows.Forms.PictureBox
        Me.P75 = New System.Windows.Forms.PictureBox
        Me.P74 = New System.Windows.Forms.PictureBox
        Me.P73 = New System.Windows.Forms.PictureBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.P79 = New System.Windows.Forms.PictureBox
        CType(Me.P78, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P76, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P80, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P77, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P75, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P74, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P73, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P79, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnNxt
        '
        Me.btnNxt.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btnNxt.Location = New System.Drawing.Point(648, 477)
        Me.btnNxt.Name = "btnNxt"
        Me.btnNxt.Size = New System.Drawing.Size(62, 23)
        Me.btnNxt.TabIndex = 9
        Me.btnNxt.Text = "Next >"
        Me.btnNxt.UseVisualStyleBackColor = False
        '
        'BtnPrv
        '
        Me.BtnPrv.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.BtnPrv.Location = New System.Drawing.Point(-1, 471)
        Me.BtnPrv.Name = "BtnPrv"
        Me.BtnPrv.Size = New System.Drawing.Size(74, 23)
        Me.BtnPrv.TabIndex = 8
        Me.BtnPrv.Text = "< Previous"
        Me.BtnPrv.UseVisualStyleBackColor = False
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
        'C80
        '
        Me.C80.AutoSize = True
        Me.C80.Location = New System.Drawing.Point(528, 391)
        Me.C80.Name = "C80"
        Me.C80.Size = New System.Drawing.Size(15, 14)
        Me.C80.TabIndex = 7
        Me.C80.UseVisualStyleBackColor = True
        Me.C80.Visible = False
        '
        'C79
        '
        Me.C79.AutoSize = True
        Me.C79.Location = New System.Drawing.Point(355, 391)
        Me.C79.Name = "C79"
        Me.C79.Size = New System.Drawing.Size(15, 14)
        Me.C79.TabIndex = 6
        Me.C79.UseVisualStyleBackColor = True
        Me.C79.Visible = False
        '
        'C78
        '
        Me.C78.AutoSize = True
        Me.C78.Location = New System.Drawing.Point(187, 391)
        Me.C78.Name = "C78"
        Me.C78.Size = New System.Drawing.Size(15, 14)
        Me.C78.TabIndex = 5
        Me.C78.UseVisualStyleBackColor = True
        Me.C78.Visible = False
        '
        'C77
        '
        Me.C77.AutoSize = True
        Me.C77.Location = New System.Drawing.Point(19, 391)
        Me.C77.Name = "C77"
        Me.C77.Size = New System.Drawing.Size(15, 14)
        Me.C77.TabIndex = 4
        Me.C77.UseVisualStyleBackColor = True
        Me.C77.Visible = False
        '
        'C76
        '
        Me.C76.AutoSize = True
        Me.C76.Location = New System.Drawing.Point(528, 193)
        Me.C76.Name = "C76"
        Me.C76.Size = New System.Drawing.Size(15, 14)
        Me.C76.TabIndex = 3
        Me.C76.UseVisualStyleBackColor = True
        Me.C76.Visible = False
        '
        'C75
        '
        Me.C75.AutoSize = True
        Me.C75.Location = New System.Drawing.Point(355, 193)
        Me.C75.Name = "C75"
        Me.C75.Size = New System.Drawing.Size(15, 14)
        Me.C75.TabIndex = 2
        Me.C75.UseVisualStyleBackColor = True
        Me.C75.Visible = False
        '
        'C74
        '
        Me.C74.AutoSize = True
        Me.C74.Location = New System.Drawing.Point(187, 193)
        Me.C74.Name = "C74"
        Me.C74.Size = New System.Drawing.Size(15, 14)
        Me.C74.TabIndex = 1
        Me.C74.UseVisualStyleBackColor = True
        Me.C74.Visible = False
        '
        'C73
        '
        Me.C73.AutoSize = True
        Me.C73.Location = New System.Drawing.Point(19, 193)
        Me.C73.Name = "C73"
        Me.C73.Size = New System.Drawing.Size(15, 14)
        Me.C73.TabIndex = 0
        Me.C73.UseVisualStyleBackColor = True
        Me.C73.Visible = False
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
        Me.lblHdng.Location = New System.Drawing.Point(20, 410)
        Me.lblHdng.Name = "lblHdng"
        Me.lblHdng.Size = New System.Drawing.Size(675, 19)
        Me.lblHdng.TabIndex = 59
        '
        'P78
        '
        Me.P78.Image = Global.Palm_Master.My.Resources.Resources.LL78
        Me.P78.Location = New System.Drawing.Point(205, 211)
        Me.P78.Name = "P78"
        Me.P78.Size = New System.Drawing.Size(140, 209)
        Me.P78.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.P78.TabIndex = 34
        Me.P78.TabStop = False
        Me.P78.Tag = ""
        '
        'P76
        '
        Me.P76.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.P76.Image = Global.Palm_Master.My.Resources.Resources.LL76
        Me.P76.Location = New System.Drawing.Point(547, 9)
        Me.P76.Name = "P76"
        Me.P76.Size = New System.Drawing.Size(140, 210)
        Me.P76.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.P76.TabIndex = 33
        Me.P76.TabStop = False
        Me.P76.Tag = ""
        '
        'P80
        '
        Me.P80.Image = Global.Palm_Master.My.Resources.Resources.LL80
        Me.P80.Location = New System.Drawing.Point(547, 211)
        Me.P80.Name = "P80"
        Me.P80.Size = New System.Drawing.Size(140, 218)
        Me.P80.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.P80.TabIndex = 32
        Me.P80.TabStop = False
        Me.P80.Tag = ""
        '
        'P77
        '
        Me.P77.Image = Global.Palm_Master.My.Resources.Resources.LL77
        Me.P77.Location = New System.Drawing.Point(36, 211)
        Me.P77.Name = "P77"
        Me.P77.Size = New System.Drawing.Size(140, 209)
        Me.P77.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.P77.TabIndex = 30
        Me.P77.TabStop = False
        Me.P77.Tag = ""
        '
        'P75
        '
        Me.P75.Image = Global.Palm_Master.My.Resources.Resources.LL75
        Me.P75.Location = New System.Drawing.Point(374, 12)
        Me.P75.Name = "P75"
        Me.P75.Size = New System.Drawing.Size(140, 207)
        Me.P75.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.P75.TabIndex = 28
        Me.P75.TabStop = False
        Me.P75.Tag = ""
        '
        'P74
        '
        Me.P74.Image = Global.Palm_Master.My.Resources.Resources.LL74
        Me.P74.Location = New System.Drawing.Point(205, 12)
        Me.P74.Name = "P74"
        Me.P74.Size = New System.Drawing.Size(140, 207)
        Me.P74.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.P74.TabIndex = 27
        Me.P74.TabStop = False
        Me.P74.Tag = ""
        '
        'P73
        '
        Me.P73.Image = Global.Palm_Master.My.Resources.Resources.LL73
        Me.P73.Location = New System.Drawing.Point(36, 12)
        Me.P73.Name = "P73"
        Me.P73.Size = New System.Drawing.Size(140, 207)
        Me.P73.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.P73.TabIndex = 26
        Me.P73.TabStop = False
        Me.P73.Tag = ""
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
        'P79
        '
        Me.P79.Image = Global.Palm_Master.My.Resources.Resources.LL79
        Me.P79.Location = New System.Drawing.Point(375, 210)
        Me.P79.Name = "P79"
        Me.P79.Size = New System.Drawing.Size(140, 210)
        Me.P79.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.P79.TabIndex = 31
        Me.P79.TabStop = False
        Me.P79.Tag = ""
        '
        'LifeLine10
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Bisque
        Me.ClientSize = New System.Drawing.Size(710, 512)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblHdng)
        Me.Controls.Add(Me.BtnClose)
        Me.Controls.Add(Me.C80)
        Me.Controls.Add(Me.C79)
        Me.Controls.Add(Me.C78)
        Me.Controls.Add(Me.C77)
        Me.Controls.Add(Me.C76)
        Me.Controls.Add(Me.C75)
        Me.Controls.Add(Me.C74)
        Me.Controls.Add(Me.C73)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.BtnPrv)
        Me.Controls.Add(Me.btnNxt)
        Me.Controls.Add(Me.P78)
        Me.Controls.Add(Me.P76)
        Me.Controls.Add(Me.P80)
        Me.Controls.Add(Me.P79)
        Me.Controls.Add(Me.P77)
        Me.Controls.Add(Me.P75)
        Me.Controls.Add(Me.P74)
        Me.Controls.Add(Me.P73)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.Name = "LifeLine10"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " "
        CType(Me.P78, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P76, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P80, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P77, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P75, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P74, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P73, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P79, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnNxt As System.Windows.Forms.Button
    Friend WithEvents P78 As System.Windows.Forms.PictureBox
    Friend WithEvents P76 As System.Windows.Forms.PictureBox
    Friend WithEvents P80 As System.Windows.Forms.PictureBox
    Friend WithEvents P77 As System.Windows.Forms.PictureBox
    Friend WithEvents P75 As System.Windows.Forms.PictureBox
    Friend WithEvents P73 As System.Windows.Forms.PictureBox
    Friend WithEvents BtnPrv As System.Windows.Forms.Button
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents C80 As System.Windows.Forms.CheckBox
    Friend WithEvents C79 As System.Windows.Forms.CheckBox
    Friend WithEvents C78 As System.Windows.Forms.CheckBox
    Friend WithEvents C77 As System.Windows.Forms.CheckBox
    Friend WithEvents C76 As System.Windows.Forms.CheckBox
    Friend WithEvents C75 As System.Windows.Forms.CheckBox
    Friend WithEvents C74 As System.Windows.Forms.CheckBox
    Friend WithEvents C73 As System.Windows.Forms.CheckBox
    Friend WithEvents BtnClose As System.Windows.Forms.Button
    Friend WithEvents lblHdng As System.Windows.Forms.Label
    Friend WithEvents P74 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents P79 As System.Windows.Forms.PictureBox
End Class
