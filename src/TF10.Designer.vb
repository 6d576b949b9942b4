<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TF10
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
        Me.CN80 = New System.Windows.Forms.CheckBox
        Me.CN79 = New System.Windows.Forms.CheckBox
        Me.CN78 = New System.Windows.Forms.CheckBox
        Me.CN77 = New System.Windows.Forms.CheckBox
        Me.CN76 = New System.Windows.Forms.CheckBox
        Me.CN75 = New System.Windows.Forms.CheckBox
        Me.CN74 = New System.Windows.Forms.CheckBox
        Me.CN73 = New System.Windows.Forms.CheckBox
        Me.BtnClose = New System.Windows.Forms.Button
        Me.lblHdng = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.BtnPrv = New System.Windows.Forms.Button
        Me.N78 = New System.Windows.Forms.PictureBox
        Me.N76 = New System.Windows.Forms.PictureBox
        Me.N80 = New System.Windows.Forms.PictureBox
        Me.N79 = New System.Windows.Forms.PictureBox
        Me.N77 = New System.Windows.Forms.PictureBox
        Me.N75 = New System.Windows.Forms.PictureBox
        Me.N74 = New System.Windows.Forms.PictureBox
        Me.N73 = New System.Windows.Forms.PictureBox
        CType(Me.N78, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N76, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N80, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N79, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N77, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N75, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N74, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N73, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'CN80
        '
        Me.CN80.AutoSize = True
        Me.CN80.Location = New System.Drawing.Point(528, 391)
        Me.CN80.Name = "CN80"
        Me.CN80.Size = New System.Drawing.Size(15, 14)
        Me.CN80.TabIndex = 51
        Me.CN80.UseVisualStyleBackColor = True
        Me.CN80.Visible = False
        '
        'CN79
        '
        Me.CN79.AutoSize = True
        Me.CN79.Location = New System.Drawing.Point(355, 391)
        Me.CN79.Name = "CN79"
        Me.CN79.Size = New System.Drawing.Size(15, 14)
        Me.CN79.TabIndex = 50
        Me.CN79.UseVisualStyleBackColor = True
        Me.CN79.Visible = False
        '
        'CN78
        '
        Me.CN78.AutoSize = True
        Me.CN78.Location = New System.Drawing.Point(187, 391)
        Me.CN78.Name = "CN78"
        Me.CN78.Size = New System.Drawing.Size(15, 14)
        Me.CN78.TabIndex = 49
        Me.CN78.UseVisualStyleBackColor = True
        Me.CN78.Visible = False
        '
        'CN77
        '
        Me.CN77.AutoSize = True
        Me.CN77.Location = New System.Drawing.Point(19, 391)
        Me.CN77.Name = "CN77"
        Me.CN77.Size = New System.Drawing.Size(15, 14)
        Me.CN77.TabIndex = 48
        Me.CN77.UseVisualStyleBackColor = True
        Me.CN77.Visible = False
        '
        'CN76
        '
        Me.CN76.AutoSize = True
        Me.CN76.Location = New System.Drawing.Point(528, 193)
        Me.CN76.Name = "CN76"
        Me.CN76.Size = New System.Drawing.Size(15, 14)
        Me.CN76.TabIndex = 47
        Me.CN76.UseVisualStyleBackColor = True
        Me.CN76.Visible = False
        '
        'CN75
        '
        Me.CN75.AutoSize = True
        Me.CN75.Location = New System.Drawing.Point(355, 193)
        Me.CN75.Name = "CN75"
        Me.CN75.Size = New System.Drawing.Size(15, 14)
        Me.CN75.TabIndex = 46
        Me.CN75.UseVisualStyleBackColor = True
        Me.CN75.Visible = False
        '
        'CN74
        '
        Me.CN74.AutoSize = True
        Me.CN74.Location = New System.Drawing.Point(187, 193)
        Me.CN74.Name = "CN74"
        Me.CN74.Size = New System.Drawing.Size(15, 14)
        Me.CN74.TabIndex = 45
        Me.CN74.UseVisualStyleBackColor = True
        Me.CN74.Visible = False
        '
        'CN73
        '
        Me.CN73.AutoSize = True
        Me.CN73.Location = New System.Drawing.Point(19, 193)
        Me.CN73.Name = "CN73"
        Me.CN73.Size = New System.Drawing.Size(15, 14)
        Me.CN73.TabIndex = 44
        Me.CN73.UseVisualStyleBackColor = True
        Me.CN73.Visible = False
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
        'N78
        '
        Me.N78.Image = My.Resources.Resources.N78
        Me.N78.Location = New System.Drawing.Point(205, 210)
        Me.N78.Name = "N78"
        Me.N78.Size = New System.Drawing.Size(140, 197)
        Me.N78.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.N78.TabIndex = 34
        Me.N78.TabStop = False
        '
        'N76
        '
        Me.N76.Image = My.Resources.Resources.N76
        Me.N76.Location = New System.Drawing.Point(547, 8)
        Me.N76.Name = "N76"
        Me.N76.Size = New System.Drawing.Size(140, 199)
        Me.N76.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.N76.TabIndex = 33
        Me.N76.TabStop = False
        '
        'N80
        '
        Me.N80.Image = My.Resources.Resources.N80
        Me.N80.Location = New System.Drawing.Point(547, 211)
        Me.N80.Name = "N80"
        Me.N80.Size = New System.Drawing.Size(140, 196)
        Me.N80.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.N80.TabIndex = 32
        Me.N80.TabStop = False
        '
        'N79
        '
        Me.N79.Image = My.Resources.Resources.N79
        Me.N79.Location = New System.Drawing.Point(375, 210)
        Me.N79.Name = "N79"
        Me.N79.Size = New System.Drawing.Size(140, 197)
        Me.N79.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.N79.TabIndex = 31
        Me.N79.TabStop = False
        '
        'N77
        '
        Me.N77.Image = My.Resources.Resources.N77
        Me.N77.Location = New System.Drawing.Point(36, 210)
        Me.N77.Name = "N77"
        Me.N77.Size = New System.Drawing.Size(140, 197)
        Me.N77.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.N77.TabIndex = 30
        Me.N77.TabStop = False
        '
        'N75
        '
        Me.N75.Image = My.Resources.Resources.N75
        Me.N75.Location = New System.Drawing.Point(374, 12)
        Me.N75.Name = "N75"
        Me.N75.Size = New System.Drawing.Size(140, 195)
        Me.N75.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.N75.TabIndex = 28
        Me.N75.TabStop = False
        '
        'N74
        '
        Me.N74.Image = My.Resources.Resources.N74
        Me.N74.Location = New System.Drawing.Point(205, 12)
        Me.N74.Name = "N74"
        Me.N74.Size = New System.Drawing.Size(140, 195)
        Me.N74.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.N74.TabIndex = 27
        Me.N74.TabStop = False
        '
        'N73
        '
        Me.N73.Image = My.Resources.Resources.N73
        Me.N73.Location = New System.Drawing.Point(36, 12)
        Me.N73.Name = "N73"
        Me.N73.Size = New System.Drawing.Size(140, 195)
        Me.N73.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.N73.TabIndex = 26
        Me.N73.TabStop = False
        '
        'TF10
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Bisque
        Me.ClientSize = New System.Drawing.Size(710, 510)
        Me.Controls.Add(Me.BtnPrv)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblHdng)
        Me.Controls.Add(Me.BtnClose)
        Me.Controls.Add(Me.CN80)
        Me.Controls.Add(Me.CN79)
        Me.Controls.Add(Me.CN78)
        Me.Controls.Add(Me.CN77)
        Me.Controls.Add(Me.CN76)
        Me.Controls.Add(Me.CN75)
        Me.Controls.Add(Me.CN74)
        Me.Controls.Add(Me.CN73)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.btnNxt)
        Me.Controls.Add(Me.N78)
        Me.Controls.Add(Me.N76)
        Me.Controls.Add(Me.N80)
        Me.Controls.Add(Me.N79)
        Me.Controls.Add(Me.N77)
        Me.Controls.Add(Me.N75)
        Me.Controls.Add(Me.N74)
        Me.Controls.Add(Me.N73)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.Name = "TF10"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " "
        CType(Me.N78, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N76, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N80, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N79, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N77, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N75, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N74, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N73, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnNxt As System.Windows.Forms.Button
    Friend WithEvents N78 As System.Windows.Forms.PictureBox
    Friend WithEvents N76 As System.Windows.Forms.PictureBox
    Friend WithEvents N80 As System.Windows.Forms.PictureBox
    Friend WithEvents N79 As System.Windows.Forms.PictureBox
    Friend WithEvents N77 As System.Windows.Forms.PictureBox
    Friend WithEvents N75 As System.Windows.Forms.PictureBox
    Friend WithEvents N73 As System.Windows.Forms.PictureBox
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents CN80 As System.Windows.Forms.CheckBox
    Friend WithEvents CN79 As System.Windows.Forms.CheckBox
    Friend WithEvents CN78 As System.Windows.Forms.CheckBox
    Friend WithEvents CN77 As System.Windows.Forms.CheckBox
    Friend WithEvents CN76 As System.Windows.Forms.CheckBox
    Friend WithEvents CN75 As System.Windows.Forms.CheckBox
    Friend WithEvents CN74 As System.Windows.Forms.CheckBox
    Friend WithEvents CN73 As System.Windows.Forms.CheckBox
    Friend WithEvents BtnClose As System.Windows.Forms.Button
    Friend WithEvents lblHdng As System.Windows.Forms.Label
    Friend WithEvents N74 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BtnPrv As System.Windows.Forms.Button
End Class
