<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TF5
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
        Me.CN40 = New System.Windows.Forms.CheckBox()
        Me.CN39 = New System.Windows.Forms.CheckBox()
        Me.CN38 = New System.Windows.Forms.CheckBox()
        Me.CN37 = New System.Windows.Forms.CheckBox()
        Me.CN36 = New System.Windows.Forms.CheckBox()
        Me.CN35 = New System.Windows.Forms.CheckBox()
        Me.CN34 = New System.Windows.Forms.CheckBox()
        Me.CN33 = New System.Windows.Forms.CheckBox()
        Me.BtnClose = New System.Windows.Forms.Button()
        Me.lblHdng = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.BtnPrv = New System.Windows.Forms.Button()
        Me.N38 = New System.Windows.Forms.PictureBox()
        Me.N36 = New System.Windows.Forms.PictureBox()
        Me.N40 = New System.Windows.Forms.PictureBox()
        Me.N39 = New System.Windows.Forms.PictureBox()
        Me.N37 = New System.Windows.Forms.PictureBox()
        Me.N35 = New System.Windows.Forms.PictureBox()
        Me.N34 = New System.Windows.Forms.PictureBox()
        Me.N33 = New System.Windows.Forms.PictureBox()
        CType(Me.N38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N33, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'CN40
        '
        Me.CN40.AutoSize = True
        Me.CN40.Location = New System.Drawing.Point(528, 391)
        Me.CN40.Name = "CN40"
        Me.CN40.Size = New System.Drawing.Size(15, 14)
        Me.CN40.TabIndex = 51
        Me.CN40.UseVisualStyleBackColor = True
        Me.CN40.Visible = False
        '
        'CN39
        '
        Me.CN39.AutoSize = True
        Me.CN39.Location = New System.Drawing.Point(355, 391)
        Me.CN39.Name = "CN39"
        Me.CN39.Size = New System.Drawing.Size(15, 14)
        Me.CN39.TabIndex = 50
        Me.CN39.UseVisualStyleBackColor = True
        Me.CN39.Visible = False
        '
        'CN38
        '
        Me.CN38.AutoSize = True
        Me.CN38.Location = New System.Drawing.Point(187, 391)
        Me.CN38.Name = "CN38"
        Me.CN38.Size = New System.Drawing.Size(15, 14)
        Me.CN38.TabIndex = 49
        Me.CN38.UseVisualStyleBackColor = True
        Me.CN38.Visible = False
        '
        'CN37
        '
        Me.CN37.AutoSize = True
        Me.CN37.Location = New System.Drawing.Point(19, 391)
        Me.CN37.Name = "CN37"
        Me.CN37.Size = New System.Drawing.Size(15, 14)
        Me.CN37.TabIndex = 48
        Me.CN37.UseVisualStyleBackColor = True
        Me.CN37.Visible = False
        '
        'CN36
        '
        Me.CN36.AutoSize = True
        Me.CN36.Location = New System.Drawing.Point(528, 193)
        Me.CN36.Name = "CN36"
        Me.CN36.Size = New System.Drawing.Size(15, 14)
        Me.CN36.TabIndex = 47
        Me.CN36.UseVisualStyleBackColor = True
        Me.CN36.Visible = False
        '
        'CN35
        '
        Me.CN35.AutoSize = True
        Me.CN35.Location = New System.Drawing.Point(355, 193)
        Me.CN35.Name = "CN35"
        Me.CN35.Size = New System.Drawing.Size(15, 14)
        Me.CN35.TabIndex = 46
        Me.CN35.UseVisualStyleBackColor = True
        Me.CN35.Visible = False
        '
        'CN34
        '
        Me.CN34.AutoSize = True
        Me.CN34.Location = New System.Drawing.Point(187, 193)
        Me.CN34.Name = "CN34"
        Me.CN34.Size = New System.Drawing.Size(15, 14)
        Me.CN34.TabIndex = 45
        Me.CN34.UseVisualStyleBackColor = True
        Me.CN34.Visible = False
        '
        'CN33
        '
        Me.CN33.AutoSize = True
        Me.CN33.Location = New System.Drawing.Point(19, 193)
        Me.CN33.Name = "CN33"
        Me.CN33.Size = New System.Drawing.Size(15, 14)
        Me.CN33.TabIndex = 44
        Me.CN33.UseVisualStyleBackColor = True
        Me.CN33.Visible = False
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
        Me.Label1.Size = New System.Drawing.Size(88, 15)
        Me.Label1.TabIndex = 61
        Me.Label1.Text = "Thumb/Finger"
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
        'N38
        '
        Me.N38.Image = Global.Palm_Master.My.Resources.Resources.N38
        Me.N38.Location = New System.Drawing.Point(205, 210)
        Me.N38.Name = "N38"
        Me.N38.Size = New System.Drawing.Size(140, 197)
        Me.N38.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.N38.TabIndex = 34
        Me.N38.TabStop = False
        '
        'N36
        '
        Me.N36.Image = Global.Palm_Master.My.Resources.Resources.N36
        Me.N36.Location = New System.Drawing.Point(547, 8)
        Me.N36.Name = "N36"
        Me.N36.Size = New System.Drawing.Size(140, 199)
        Me.N36.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.N36.TabIndex = 33
        Me.N36.TabStop = False
        '
        'N40
        '
        Me.N40.Image = Global.Palm_Master.My.Resources.Resources.N40
        Me.N40.Location = New System.Drawing.Point(547, 211)
        Me.N40.Name = "N40"
        Me.N40.Size = New System.Drawing.Size(140, 196)
        Me.N40.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.N40.TabIndex = 32
        Me.N40.TabStop = False
        '
        'N39
        '
        Me.N39.Image = Global.Palm_Master.My.Resources.Resources.N39
        Me.N39.Location = New System.Drawing.Point(375, 210)
        Me.N39.Name = "N39"
        Me.N39.Size = New System.Drawing.Size(140, 197)
        Me.N39.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.N39.TabIndex = 31
        Me.N39.TabStop = False
        '
        'N37
        '
        Me.N37.Image = Global.Palm_Master.My.Resources.Resources.N37
        Me.N37.Location = New System.Drawing.Point(36, 210)
        Me.N37.Name = "N37"
        Me.N37.Size = New System.Drawing.Size(140, 197)
        Me.N37.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.N37.TabIndex = 30
        Me.N37.TabStop = False
        '
        'N35
        '
        Me.N35.Image = Global.Palm_Master.My.Resources.Resources.N35
        Me.N35.Location = New System.Drawing.Point(374, 12)
        Me.N35.Name = "N35"
        Me.N35.Size = New System.Drawing.Size(140, 195)
        Me.N35.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.N35.TabIndex = 28
        Me.N35.TabStop = False
        '
        'N34
        '
        Me.N34.Image = Global.Palm_Master.My.Resources.Resources.N34
        Me.N34.Location = New System.Drawing.Point(205, 12)
        Me.N34.Name = "N34"
        Me.N34.Size = New System.Drawing.Size(140, 195)
        Me.N34.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.N34.TabIndex = 27
        Me.N34.TabStop = False
        '
        'N33
        '
        Me.N33.Image = Global.Palm_Master.My.Resources.Resources.N33
        Me.N33.Location = New System.Drawing.Point(36, 12)
        Me.N33.Name = "N33"
        Me.N33.Size = New System.Drawing.Size(140, 195)
        Me.N33.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.N33.TabIndex = 26
        Me.N33.TabStop = False
        '
        'TF5
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Bisque
        Me.ClientSize = New System.Drawing.Size(710, 510)
        Me.Controls.Add(Me.BtnPrv)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblHdng)
        Me.Controls.Add(Me.BtnClose)
        Me.Controls.Add(Me.CN40)
        Me.Controls.Add(Me.CN39)
        Me.Controls.Add(Me.CN38)
        Me.Controls.Add(Me.CN37)
        Me.Controls.Add(Me.CN36)
        Me.Controls.Add(Me.CN35)
        Me.Controls.Add(Me.CN34)
        Me.Controls.Add(Me.CN33)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.btnNxt)
        Me.Controls.Add(Me.N38)
        Me.Controls.Add(Me.N36)
        Me.Controls.Add(Me.N40)
        Me.Controls.Add(Me.N39)
        Me.Controls.Add(Me.N37)
        Me.Controls.Add(Me.N35)
        Me.Controls.Add(Me.N34)
        Me.Controls.Add(Me.N33)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.Name = "TF5"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " "
        CType(Me.N38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N33, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnNxt As System.Windows.Forms.Button
    Friend WithEvents N38 As System.Windows.Forms.PictureBox
    Friend WithEvents N36 As System.Windows.Forms.PictureBox
    Friend WithEvents N40 As System.Windows.Forms.PictureBox
    Friend WithEvents N39 As System.Windows.Forms.PictureBox
    Friend WithEvents N37 As System.Windows.Forms.PictureBox
    Friend WithEvents N35 As System.Windows.Forms.PictureBox
    Friend WithEvents N33 As System.Windows.Forms.PictureBox
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents CN40 As System.Windows.Forms.CheckBox
    Friend WithEvents CN39 As System.Windows.Forms.CheckBox
    Friend WithEvents CN38 As System.Windows.Forms.CheckBox
    Friend WithEvents CN37 As System.Windows.Forms.CheckBox
    Friend WithEvents CN36 As System.Windows.Forms.CheckBox
    Friend WithEvents CN35 As System.Windows.Forms.CheckBox
    Friend WithEvents CN34 As System.Windows.Forms.CheckBox
    Friend WithEvents CN33 As System.Windows.Forms.CheckBox
    Friend WithEvents BtnClose As System.Windows.Forms.Button
    Friend WithEvents lblHdng As System.Windows.Forms.Label
    Friend WithEvents N34 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BtnPrv As System.Windows.Forms.Button
End Class
