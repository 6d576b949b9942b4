<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LifeLine8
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
        Me.P62 = New System.Windows.Forms.PictureBox
        Me.P60 = New System.Windows.Forms.PictureBox
        Me.P64 = New System.Windows.Forms.PictureBox
        Me.P63 = New System.Windows.Forms.PictureBox
        Me.P61 = New System.Windows.Forms.PictureBox
        Me.P59 = New System.Windows.Forms.PictureBox
        Me.P58 = New System.Windows.Forms.PictureBox
        Me.P57 = New System.Windows.Forms.PictureBox
        Me.BtnPrv = New System.Windows.Forms.Button
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox
        Me.C64 = New System.Windows.Forms.CheckBox
        Me.C63 = New System.Windows.Forms.CheckBox
        Me.C62 = New System.Windows.Forms.CheckBox
        Me.C61 = New System.Windows.Forms.CheckBox
        Me.C60 = New System.Windows.Forms.CheckBox
        Me.C59 = New System.Windows.Forms.CheckBox
        Me.C58 = New System.Windows.Forms.CheckBox
        Me.C57 = New System.Windows.Forms.CheckBox
        Me.BtnClose = New System.Windows.Forms.Button
        Me.lblHdng = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        CType(Me.P62, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P60, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P64, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P63, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P61, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P59, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P58, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P57, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnNxt
        '
        Me.btnNxt.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btnNxt.Location = New System.Drawing.Point(648, 478)
        Me.btnNxt.Name = "btnNxt"
        Me.btnNxt.Size = New System.Drawing.Size(62, 23)
        Me.btnNxt.TabIndex = 35
        Me.btnNxt.Text = "Next >"
        Me.btnNxt.UseVisualStyleBackColor = False
        '
        'P62
        '
        Me.P62.Image = My.Resources.Resources.LL62
        Me.P62.Location = New System.Drawing.Point(205, 210)
        Me.P62.Name = "P62"
        Me.P62.Size = New System.Drawing.Size(140, 210)
        Me.P62.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.P62.TabIndex = 34
        Me.P62.TabStop = False
        '
        'P60
        '
        Me.P60.Image = My.Resources.Resources.LL60
        Me.P60.Location = New System.Drawing.Point(547, 9)
        Me.P60.Name = "P60"
        Me.P60.Size = New System.Drawing.Size(140, 210)
        Me.P60.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.P60.TabIndex = 33
        Me.P60.TabStop = False
        '
        'P64
        '
        Me.P64.Image = My.Resources.Resources.LL64
        Me.P64.Location = New System.Drawing.Point(547, 211)
        Me.P64.Name = "P64"
        Me.P64.Size = New System.Drawing.Size(140, 218)
        Me.P64.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.P64.TabIndex = 32
        Me.P64.TabStop = False
        '
        'P63
        '
        Me.P63.Image = My.Resources.Resources.LL63
        Me.P63.Location = New System.Drawing.Point(375, 210)
        Me.P63.Name = "P63"
        Me.P63.Size = New System.Drawing.Size(140, 210)
        Me.P63.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.P63.TabIndex = 31
        Me.P63.TabStop = False
        '
        'P61
        '
        Me.P61.Image = My.Resources.Resources.LL61
        Me.P61.Location = New System.Drawing.Point(36, 210)
        Me.P61.Name = "P61"
        Me.P61.Size = New System.Drawing.Size(140, 210)
        Me.P61.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.P61.TabIndex = 30
        Me.P61.TabStop = False
        '
        'P59
        '
        Me.P59.Image = My.Resources.Resources.LL59
        Me.P59.Location = New System.Drawing.Point(374, 12)
        Me.P59.Name = "P59"
        Me.P59.Size = New System.Drawing.Size(140, 210)
        Me.P59.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.P59.TabIndex = 28
        Me.P59.TabStop = False
        '
        'P58
        '
        Me.P58.Image = My.Resources.Resources.LL58
        Me.P58.Location = New System.Drawing.Point(205, 12)
        Me.P58.Name = "P58"
        Me.P58.Size = New System.Drawing.Size(140, 210)
        Me.P58.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.P58.TabIndex = 27
        Me.P58.TabStop = False
        '
        'P57
        '
        Me.P57.Image = My.Resources.Resources.LL57
        Me.P57.Location = New System.Drawing.Point(36, 12)
        Me.P57.Name = "P57"
        Me.P57.Size = New System.Drawing.Size(140, 210)
        Me.P57.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.P57.TabIndex = 26
        Me.P57.TabStop = False
        '
        'BtnPrv
        '
        Me.BtnPrv.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.BtnPrv.Location = New System.Drawing.Point(-1, 473)
        Me.BtnPrv.Name = "BtnPrv"
        Me.BtnPrv.Size = New System.Drawing.Size(74, 23)
        Me.BtnPrv.TabIndex = 36
        Me.BtnPrv.Text = "< Previous"
        Me.BtnPrv.UseVisualStyleBackColor = False
        '
        'RichTextBox1
        '
        Me.RichTextBox1.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.RichTextBox1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox1.ForeColor = System.Drawing.Color.Blue
        Me.RichTextBox1.Location = New System.Drawing.Point(78, 430)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.ReadOnly = True
        Me.RichTextBox1.Size = New System.Drawing.Size(564, 74)
        Me.RichTextBox1.TabIndex = 37
        Me.RichTextBox1.Text = ""
        '
        'C64
        '
        Me.C64.AutoSize = True
        Me.C64.Location = New System.Drawing.Point(528, 391)
        Me.C64.Name = "C64"
        Me.C64.Size = New System.Drawing.Size(15, 14)
        Me.C64.TabIndex = 51
        Me.C64.UseVisualStyleBackColor = True
        Me.C64.Visible = False
        '
        'C63
        '
        Me.C63.AutoSize = True
        Me.C63.Location = New System.Drawing.Point(355, 391)
        Me.C63.Name = "C63"
        Me.C63.Size = New System.Drawing.Size(15, 14)
        Me.C63.TabIndex = 50
        Me.C63.UseVisualStyleBackColor = True
        Me.C63.Visible = False
        '
        'C62
        '
        Me.C62.AutoSize = True
        Me.C62.Location = New System.Drawing.Point(187, 391)
        Me.C62.Name = "C62"
        Me.C62.Size = New System.Drawing.Size(15, 14)
        Me.C62.TabIndex = 49
        Me.C62.UseVisualStyleBackColor = True
        Me.C62.Visible = False
        '
        'C61
        '
        Me.C61.AutoSize = True
        Me.C61.Location = New System.Drawing.Point(19, 391)
        Me.C61.Name = "C61"
        Me.C61.Size = New System.Drawing.Size(15, 14)
        Me.C61.TabIndex = 48
        Me.C61.UseVisualStyleBackColor = True
        Me.C61.Visible = False
        '
        'C60
        '
        Me.C60.AutoSize = True
        Me.C60.Location = New System.Drawing.Point(528, 193)
        Me.C60.Name = "C60"
        Me.C60.Size = New System.Drawing.Size(15, 14)
        Me.C60.TabIndex = 47
        Me.C60.UseVisualStyleBackColor = True
        Me.C60.Visible = False
        '
        'C59
        '
        Me.C59.AutoSize = True
        Me.C59.Location = New System.Drawing.Point(355, 193)
        Me.C59.Name = "C59"
        Me.C59.Size = New System.Drawing.Size(15, 14)
        Me.C59.TabIndex = 46
        Me.C59.UseVisualStyleBackColor = True
        Me.C59.Visible = False
        '
        'C58
        '
        Me.C58.AutoSize = True
        Me.C58.Location = New System.Drawing.Point(187, 193)
        Me.C58.Name = "C58"
        Me.C58.Size = New System.Drawing.Size(15, 14)
        Me.C58.TabIndex = 45
        Me.C58.UseVisualStyleBackColor = True
        Me.C58.Visible = False
        '
        'C57
        '
        Me.C57.AutoSize = True
        Me.C57.Location = New System.Drawing.Point(19, 193)
        Me.C57.Name = "C57"
        Me.C57.Size = New System.Drawing.Size(15, 14)
        Me.C57.TabIndex = 44
        Me.C57.UseVisualStyleBackColor = True
        Me.C57.Visible = False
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
        Me.lblHdng.Location = New System.Drawing.Point(20, 411)
        Me.lblHdng.Name = "lblHdng"
        Me.lblHdng.Size = New System.Drawing.Size(675, 19)
        Me.lblHdng.TabIndex = 59
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Wheat
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Gray
        Me.Label1.Location = New System.Drawing.Point(4, 4)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(72, 17)
        Me.Label1.TabIndex = 61
        Me.Label1.Text = "Life Lines"
        '
        'LifeLine8
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Bisque
        Me.ClientSize = New System.Drawing.Size(710, 512)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblHdng)
        Me.Controls.Add(Me.BtnClose)
        Me.Controls.Add(Me.C64)
        Me.Controls.Add(Me.C63)
        Me.Controls.Add(Me.C62)
        Me.Controls.Add(Me.C61)
        Me.Controls.Add(Me.C60)
        Me.Controls.Add(Me.C59)
        Me.Controls.Add(Me.C58)
        Me.Controls.Add(Me.C57)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.BtnPrv)
        Me.Controls.Add(Me.btnNxt)
        Me.Controls.Add(Me.P62)
        Me.Controls.Add(Me.P60)
        Me.Controls.Add(Me.P64)
        Me.Controls.Add(Me.P63)
        Me.Controls.Add(Me.P61)
        Me.Controls.Add(Me.P59)
        Me.Controls.Add(Me.P58)
        Me.Controls.Add(Me.P57)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.Name = "LifeLine8"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " "
        CType(Me.P62, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P60, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P64, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P63, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P61, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P59, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P58, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P57, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnNxt As System.Windows.Forms.Button
    Friend WithEvents P62 As System.Windows.Forms.PictureBox
    Friend WithEvents P60 As System.Windows.Forms.PictureBox
    Friend WithEvents P64 As System.Windows.Forms.PictureBox
    Friend WithEvents P63 As System.Windows.Forms.PictureBox
    Friend WithEvents P61 As System.Windows.Forms.PictureBox
    Friend WithEvents P59 As System.Windows.Forms.PictureBox
    Friend WithEvents P57 As System.Windows.Forms.PictureBox
    Friend WithEvents BtnPrv As System.Windows.Forms.Button
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents C64 As System.Windows.Forms.CheckBox
    Friend WithEvents C63 As System.Windows.Forms.CheckBox
    Friend WithEvents C62 As System.Windows.Forms.CheckBox
    Friend WithEvents C61 As System.Windows.Forms.CheckBox
    Friend WithEvents C60 As System.Windows.Forms.CheckBox
    Friend WithEvents C59 As System.Windows.Forms.CheckBox
    Friend WithEvents C58 As System.Windows.Forms.CheckBox
    Friend WithEvents C57 As System.Windows.Forms.CheckBox
    Friend WithEvents BtnClose As System.Windows.Forms.Button
    Friend WithEvents lblHdng As System.Windows.Forms.Label
    Friend WithEvents P58 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
