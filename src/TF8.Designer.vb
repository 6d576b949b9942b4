<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TF8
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
        Me.CN64 = New System.Windows.Forms.CheckBox
        Me.CN63 = New System.Windows.Forms.CheckBox
        Me.CN62 = New System.Windows.Forms.CheckBox
        Me.CN61 = New System.Windows.Forms.CheckBox
        Me.CN60 = New System.Windows.Forms.CheckBox
        Me.CN59 = New System.Windows.Forms.CheckBox
        Me.CN58 = New System.Windows.Forms.CheckBox
        Me.CN57 = New System.Windows.Forms.CheckBox
        Me.BtnClose = New System.Windows.Forms.Button
        Me.lblHdng = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.BtnPrv = New System.Windows.Forms.Button
        Me.N62 = New System.Windows.Forms.PictureBox
        Me.N60 = New System.Windows.Forms.PictureBox
        Me.N64 = New System.Windows.Forms.PictureBox
        Me.N63 = New System.Windows.Forms.PictureBox
        Me.N61 = New System.Windows.Forms.PictureBox
        Me.N59 = New System.Windows.Forms.PictureBox
        Me.N58 = New System.Windows.Forms.PictureBox
        Me.N57 = New System.Windows.Forms.PictureBox
        CType(Me.N62, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N60, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N64, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N63, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N61, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N59, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N58, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N57, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'CN64
        '
        Me.CN64.AutoSize = True
        Me.CN64.Location = New System.Drawing.Point(528, 391)
        Me.CN64.Name = "CN64"
        Me.CN64.Size = New System.Drawing.Size(15, 14)
        Me.CN64.TabIndex = 51
        Me.CN64.UseVisualStyleBackColor = True
        Me.CN64.Visible = False
        '
        'CN63
        '
        Me.CN63.AutoSize = True
        Me.CN63.Location = New System.Drawing.Point(355, 391)
        Me.CN63.Name = "CN63"
        Me.CN63.Size = New System.Drawing.Size(15, 14)
        Me.CN63.TabIndex = 50
        Me.CN63.UseVisualStyleBackColor = True
        Me.CN63.Visible = False
        '
        'CN62
        '
        Me.CN62.AutoSize = True
        Me.CN62.Location = New System.Drawing.Point(187, 391)
        Me.CN62.Name = "CN62"
        Me.CN62.Size = New System.Drawing.Size(15, 14)
        Me.CN62.TabIndex = 49
        Me.CN62.UseVisualStyleBackColor = True
        Me.CN62.Visible = False
        '
        'CN61
        '
        Me.CN61.AutoSize = True
        Me.CN61.Location = New System.Drawing.Point(19, 391)
        Me.CN61.Name = "CN61"
        Me.CN61.Size = New System.Drawing.Size(15, 14)
        Me.CN61.TabIndex = 48
        Me.CN61.UseVisualStyleBackColor = True
        Me.CN61.Visible = False
        '
        'CN60
        '
        Me.CN60.AutoSize = True
        Me.CN60.Location = New System.Drawing.Point(528, 193)
        Me.CN60.Name = "CN60"
        Me.CN60.Size = New System.Drawing.Size(15, 14)
        Me.CN60.TabIndex = 47
        Me.CN60.UseVisualStyleBackColor = True
        Me.CN60.Visible = False
        '
        'CN59
        '
        Me.CN59.AutoSize = True
        Me.CN59.Location = New System.Drawing.Point(355, 193)
        Me.CN59.Name = "CN59"
        Me.CN59.Size = New System.Drawing.Size(15, 14)
        Me.CN59.TabIndex = 46
        Me.CN59.UseVisualStyleBackColor = True
        Me.CN59.Visible = False
        '
        'CN58
        '
        Me.CN58.AutoSize = True
        Me.CN58.Location = New System.Drawing.Point(187, 193)
        Me.CN58.Name = "CN58"
        Me.CN58.Size = New System.Drawing.Size(15, 14)
        Me.CN58.TabIndex = 45
        Me.CN58.UseVisualStyleBackColor = True
        Me.CN58.Visible = False
        '
        'CN57
        '
        Me.CN57.AutoSize = True
        Me.CN57.Location = New System.Drawing.Point(19, 193)
        Me.CN57.Name = "CN57"
        Me.CN57.Size = New System.Drawing.Size(15, 14)
        Me.CN57.TabIndex = 44
        Me.CN57.UseVisualStyleBackColor = True
        Me.CN57.Visible = False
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
        'N62
        '
        Me.N62.Image = My.Resources.Resources.N62
        Me.N62.Location = New System.Drawing.Point(205, 210)
        Me.N62.Name = "N62"
        Me.N62.Size = New System.Drawing.Size(140, 197)
        Me.N62.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.N62.TabIndex = 34
        Me.N62.TabStop = False
        '
        'N60
        '
        Me.N60.Image = My.Resources.Resources.N60
        Me.N60.Location = New System.Drawing.Point(547, 8)
        Me.N60.Name = "N60"
        Me.N60.Size = New System.Drawing.Size(140, 199)
        Me.N60.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.N60.TabIndex = 33
        Me.N60.TabStop = False
        '
        'N64
        '
        Me.N64.Image = My.Resources.Resources.N64
        Me.N64.Location = New System.Drawing.Point(547, 211)
        Me.N64.Name = "N64"
        Me.N64.Size = New System.Drawing.Size(140, 196)
        Me.N64.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.N64.TabIndex = 32
        Me.N64.TabStop = False
        '
        'N63
        '
        Me.N63.Image = My.Resources.Resources.N63
        Me.N63.Location = New System.Drawing.Point(375, 210)
        Me.N63.Name = "N63"
        Me.N63.Size = New System.Drawing.Size(140, 197)
        Me.N63.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.N63.TabIndex = 31
        Me.N63.TabStop = False
        '
        'N61
        '
        Me.N61.Image = My.Resources.Resources.N61
        Me.N61.Location = New System.Drawing.Point(36, 210)
        Me.N61.Name = "N61"
        Me.N61.Size = New System.Drawing.Size(140, 197)
        Me.N61.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.N61.TabIndex = 30
        Me.N61.TabStop = False
        '
        'N59
        '
        Me.N59.Image = My.Resources.Resources.N59
        Me.N59.Location = New System.Drawing.Point(374, 12)
        Me.N59.Name = "N59"
        Me.N59.Size = New System.Drawing.Size(140, 195)
        Me.N59.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.N59.TabIndex = 28
        Me.N59.TabStop = False
        '
        'N58
        '
        Me.N58.Image = My.Resources.Resources.N58
        Me.N58.Location = New System.Drawing.Point(205, 12)
        Me.N58.Name = "N58"
        Me.N58.Size = New System.Drawing.Size(140, 195)
        Me.N58.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.N58.TabIndex = 27
        Me.N58.TabStop = False
        '
        'N57
        '
        Me.N57.Image = My.Resources.Resources.N57
        Me.N57.Location = New System.Drawing.Point(36, 12)
        Me.N57.Name = "N57"
        Me.N57.Size = New System.Drawing.Size(140, 195)
        Me.N57.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.N57.TabIndex = 26
        Me.N57.TabStop = False
        '
        'TF8
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Bisque
        Me.ClientSize = New System.Drawing.Size(710, 510)
        Me.Controls.Add(Me.BtnPrv)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblHdng)
        Me.Controls.Add(Me.BtnClose)
        Me.Controls.Add(Me.CN64)
        Me.Controls.Add(Me.CN63)
        Me.Controls.Add(Me.CN62)
        Me.Controls.Add(Me.CN61)
        Me.Controls.Add(Me.CN60)
        Me.Controls.Add(Me.CN59)
        Me.Controls.Add(Me.CN58)
        Me.Controls.Add(Me.CN57)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.btnNxt)
        Me.Controls.Add(Me.N62)
        Me.Controls.Add(Me.N60)
        Me.Controls.Add(Me.N64)
        Me.Controls.Add(Me.N63)
        Me.Controls.Add(Me.N61)
        Me.Controls.Add(Me.N59)
        Me.Controls.Add(Me.N58)
        Me.Controls.Add(Me.N57)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.Name = "TF8"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " "
        CType(Me.N62, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N60, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N64, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N63, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N61, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N59, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N58, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N57, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnNxt As System.Windows.Forms.Button
    Friend WithEvents N62 As System.Windows.Forms.PictureBox
    Friend WithEvents N60 As System.Windows.Forms.PictureBox
    Friend WithEvents N64 As System.Windows.Forms.PictureBox
    Friend WithEvents N63 As System.Windows.Forms.PictureBox
    Friend WithEvents N61 As System.Windows.Forms.PictureBox
    Friend WithEvents N59 As System.Windows.Forms.PictureBox
    Friend WithEvents N57 As System.Windows.Forms.PictureBox
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents CN64 As System.Windows.Forms.CheckBox
    Friend WithEvents CN63 As System.Windows.Forms.CheckBox
    Friend WithEvents CN62 As System.Windows.Forms.CheckBox
    Friend WithEvents CN61 As System.Windows.Forms.CheckBox
    Friend WithEvents CN60 As System.Windows.Forms.CheckBox
    Friend WithEvents CN59 As System.Windows.Forms.CheckBox
    Friend WithEvents CN58 As System.Windows.Forms.CheckBox
    Friend WithEvents CN57 As System.Windows.Forms.CheckBox
    Friend WithEvents BtnClose As System.Windows.Forms.Button
    Friend WithEvents lblHdng As System.Windows.Forms.Label
    Friend WithEvents N58 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BtnPrv As System.Windows.Forms.Button
End Class
