<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TF2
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
        Me.CN16 = New System.Windows.Forms.CheckBox
        Me.CN15 = New System.Windows.Forms.CheckBox
        Me.CN14 = New System.Windows.Forms.CheckBox
        Me.CN13 = New System.Windows.Forms.CheckBox
        Me.CN12 = New System.Windows.Forms.CheckBox
        Me.CN11 = New System.Windows.Forms.CheckBox
        Me.CN10 = New System.Windows.Forms.CheckBox
        Me.CN9 = New System.Windows.Forms.CheckBox
        Me.BtnClose = New System.Windows.Forms.Button
        Me.lblHdng = New System.Windows.Forms.Label
        Me.BtnPrv = New System.Windows.Forms.Button
        Me.N14 = New System.Windows.Forms.PictureBox
        Me.N12 = New System.Windows.Forms.PictureBox
        Me.N16 = New System.Windows.Forms.PictureBox
        Me.N15 = New System.Windows.Forms.PictureBox
        Me.N13 = New System.Windows.Forms.PictureBox
        Me.N11 = New System.Windows.Forms.PictureBox
        Me.N10 = New System.Windows.Forms.PictureBox
        Me.N9 = New System.Windows.Forms.PictureBox
        Me.Label1 = New System.Windows.Forms.Label
        CType(Me.N14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N9, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'CN16
        '
        Me.CN16.AutoSize = True
        Me.CN16.Location = New System.Drawing.Point(528, 391)
        Me.CN16.Name = "CN16"
        Me.CN16.Size = New System.Drawing.Size(15, 14)
        Me.CN16.TabIndex = 51
        Me.CN16.UseVisualStyleBackColor = True
        Me.CN16.Visible = False
        '
        'CN15
        '
        Me.CN15.AutoSize = True
        Me.CN15.Location = New System.Drawing.Point(355, 391)
        Me.CN15.Name = "CN15"
        Me.CN15.Size = New System.Drawing.Size(15, 14)
        Me.CN15.TabIndex = 50
        Me.CN15.UseVisualStyleBackColor = True
        Me.CN15.Visible = False
        '
        'CN14
        '
        Me.CN14.AutoSize = True
        Me.CN14.Location = New System.Drawing.Point(187, 391)
        Me.CN14.Name = "CN14"
        Me.CN14.Size = New System.Drawing.Size(15, 14)
        Me.CN14.TabIndex = 49
        Me.CN14.UseVisualStyleBackColor = True
        Me.CN14.Visible = False
        '
        'CN13
        '
        Me.CN13.AutoSize = True
        Me.CN13.Location = New System.Drawing.Point(19, 391)
        Me.CN13.Name = "CN13"
        Me.CN13.Size = New System.Drawing.Size(15, 14)
        Me.CN13.TabIndex = 48
        Me.CN13.UseVisualStyleBackColor = True
        Me.CN13.Visible = False
        '
        'CN12
        '
        Me.CN12.AutoSize = True
        Me.CN12.Location = New System.Drawing.Point(528, 193)
        Me.CN12.Name = "CN12"
        Me.CN12.Size = New System.Drawing.Size(15, 14)
        Me.CN12.TabIndex = 47
        Me.CN12.UseVisualStyleBackColor = True
        Me.CN12.Visible = False
        '
        'CN11
        '
        Me.CN11.AutoSize = True
        Me.CN11.Location = New System.Drawing.Point(355, 193)
        Me.CN11.Name = "CN11"
        Me.CN11.Size = New System.Drawing.Size(15, 14)
        Me.CN11.TabIndex = 46
        Me.CN11.UseVisualStyleBackColor = True
        Me.CN11.Visible = False
        '
        'CN10
        '
        Me.CN10.AutoSize = True
        Me.CN10.Location = New System.Drawing.Point(187, 193)
        Me.CN10.Name = "CN10"
        Me.CN10.Size = New System.Drawing.Size(15, 14)
        Me.CN10.TabIndex = 45
        Me.CN10.UseVisualStyleBackColor = True
        Me.CN10.Visible = False
        '
        'CN9
        '
        Me.CN9.AutoSize = True
        Me.CN9.Location = New System.Drawing.Point(19, 193)
        Me.CN9.Name = "CN9"
        Me.CN9.Size = New System.Drawing.Size(15, 14)
        Me.CN9.TabIndex = 44
        Me.CN9.UseVisualStyleBackColor = True
        Me.CN9.Visible = False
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
        'N14
        '
        Me.N14.Image = Global.Palm_Master.My.Resources.Resources.N14
        Me.N14.Location = New System.Drawing.Point(205, 210)
        Me.N14.Name = "N14"
        Me.N14.Size = New System.Drawing.Size(140, 197)
        Me.N14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.N14.TabIndex = 34
        Me.N14.TabStop = False
        '
        'N12
        '
        Me.N12.Image = Global.Palm_Master.My.Resources.Resources.N12
        Me.N12.Location = New System.Drawing.Point(547, 8)
        Me.N12.Name = "N12"
        Me.N12.Size = New System.Drawing.Size(140, 199)
        Me.N12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.N12.TabIndex = 33
        Me.N12.TabStop = False
        '
        'N16
        '
        Me.N16.Image = Global.Palm_Master.My.Resources.Resources.N16
        Me.N16.Location = New System.Drawing.Point(547, 211)
        Me.N16.Name = "N16"
        Me.N16.Size = New System.Drawing.Size(140, 196)
        Me.N16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.N16.TabIndex = 32
        Me.N16.TabStop = False
        '
        'N15
        '
        Me.N15.Image = Global.Palm_Master.My.Resources.Resources.N15
        Me.N15.Location = New System.Drawing.Point(375, 210)
        Me.N15.Name = "N15"
        Me.N15.Size = New System.Drawing.Size(140, 197)
        Me.N15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.N15.TabIndex = 31
        Me.N15.TabStop = False
        '
        'N13
        '
        Me.N13.Image = Global.Palm_Master.My.Resources.Resources.N13
        Me.N13.Location = New System.Drawing.Point(36, 210)
        Me.N13.Name = "N13"
        Me.N13.Size = New System.Drawing.Size(140, 197)
        Me.N13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.N13.TabIndex = 30
        Me.N13.TabStop = False
        '
        'N11
        '
        Me.N11.Image = Global.Palm_Master.My.Resources.Resources.N11
        Me.N11.Location = New System.Drawing.Point(374, 12)
        Me.N11.Name = "N11"
        Me.N11.Size = New System.Drawing.Size(140, 195)
        Me.N11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.N11.TabIndex = 28
        Me.N11.TabStop = False
        '
        'N10
        '
        Me.N10.Image = Global.Palm_Master.My.Resources.Resources.N10
        Me.N10.Location = New System.Drawing.Point(205, 12)
        Me.N10.Name = "N10"
        Me.N10.Size = New System.Drawing.Size(140, 195)
        Me.N10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.N10.TabIndex = 27
        Me.N10.TabStop = False
        '
        'N9
        '
        Me.N9.Image = Global.Palm_Master.My.Resources.Resources.N9
        Me.N9.Location = New System.Drawing.Point(36, 12)
        Me.N9.Name = "N9"
        Me.N9.Size = New System.Drawing.Size(140, 195)
        Me.N9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.N9.TabIndex = 26
        Me.N9.TabStop = False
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
        Me.Label1.Size = New System.Drawing.Size(88, 15)
        Me.Label1.TabIndex = 68
        Me.Label1.Text = "Thumb/Finger"
        '
        'TF2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Bisque
        Me.ClientSize = New System.Drawing.Size(710, 510)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.BtnPrv)
        Me.Controls.Add(Me.lblHdng)
        Me.Controls.Add(Me.BtnClose)
        Me.Controls.Add(Me.CN16)
        Me.Controls.Add(Me.CN15)
        Me.Controls.Add(Me.CN14)
        Me.Controls.Add(Me.CN13)
        Me.Controls.Add(Me.CN12)
        Me.Controls.Add(Me.CN11)
        Me.Controls.Add(Me.CN10)
        Me.Controls.Add(Me.CN9)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.btnNxt)
        Me.Controls.Add(Me.N14)
        Me.Controls.Add(Me.N12)
        Me.Controls.Add(Me.N16)
        Me.Controls.Add(Me.N15)
        Me.Controls.Add(Me.N13)
        Me.Controls.Add(Me.N11)
        Me.Controls.Add(Me.N10)
        Me.Controls.Add(Me.N9)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.Name = "TF2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " "
        CType(Me.N14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnNxt As System.Windows.Forms.Button
    Friend WithEvents N14 As System.Windows.Forms.PictureBox
    Friend WithEvents N12 As System.Windows.Forms.PictureBox
    Friend WithEvents N16 As System.Windows.Forms.PictureBox
    Friend WithEvents N15 As System.Windows.Forms.PictureBox
    Friend WithEvents N13 As System.Windows.Forms.PictureBox
    Friend WithEvents N11 As System.Windows.Forms.PictureBox
    Friend WithEvents N9 As System.Windows.Forms.PictureBox
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents CN16 As System.Windows.Forms.CheckBox
    Friend WithEvents CN15 As System.Windows.Forms.CheckBox
    Friend WithEvents CN14 As System.Windows.Forms.CheckBox
    Friend WithEvents CN13 As System.Windows.Forms.CheckBox
    Friend WithEvents CN12 As System.Windows.Forms.CheckBox
    Friend WithEvents CN11 As System.Windows.Forms.CheckBox
    Friend WithEvents CN10 As System.Windows.Forms.CheckBox
    Friend WithEvents CN9 As System.Windows.Forms.CheckBox
    Friend WithEvents BtnClose As System.Windows.Forms.Button
    Friend WithEvents lblHdng As System.Windows.Forms.Label
    Friend WithEvents N10 As System.Windows.Forms.PictureBox
    Friend WithEvents BtnPrv As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label

End Class
