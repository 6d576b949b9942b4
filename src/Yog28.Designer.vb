<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Yog28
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
    Me.CC224 = New System.Windows.Forms.CheckBox()
    Me.CC223 = New System.Windows.Forms.CheckBox()
    Me.CC222 = New System.Windows.Forms.CheckBox()
    Me.CC221 = New System.Windows.Forms.CheckBox()
    Me.CC220 = New System.Windows.Forms.CheckBox()
    Me.CC219 = New System.Windows.Forms.CheckBox()
    Me.CC218 = New System.Windows.Forms.CheckBox()
    Me.CC217 = New System.Windows.Forms.CheckBox()
    Me.BtnClose = New System.Windows.Forms.Button()
    Me.lblHdng = New System.Windows.Forms.Label()
    Me.Label1 = New System.Windows.Forms.Label()
    Me.BtnPrv = New System.Windows.Forms.Button()
    Me.C222 = New System.Windows.Forms.PictureBox()
    Me.C220 = New System.Windows.Forms.PictureBox()
    Me.C224 = New System.Windows.Forms.PictureBox()
    Me.C223 = New System.Windows.Forms.PictureBox()
    Me.C221 = New System.Windows.Forms.PictureBox()
    Me.C219 = New System.Windows.Forms.PictureBox()
    Me.C218 = New System.Windows.Forms.PictureBox()
    Me.C217 = New System.Windows.Forms.PictureBox()
    CType(Me.C222, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.C220, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.C224, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.C223, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.C221, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.C219, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.C218, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.C217, System.ComponentModel.ISupportInitialize).BeginInit()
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
    'CC224
    '
    Me.CC224.AutoSize = True
    Me.CC224.Location = New System.Drawing.Point(528, 391)
    Me.CC224.Name = "CC224"
    Me.CC224.Size = New System.Drawing.Size(15, 14)
    Me.CC224.TabIndex = 51
    Me.CC224.UseVisualStyleBackColor = True
    Me.CC224.Visible = False
    '
    'CC223
    '
    Me.CC223.AutoSize = True
    Me.CC223.Location = New System.Drawing.Point(355, 391)
    Me.CC223.Name = "CC223"
    Me.CC223.Size = New System.Drawing.Size(15, 14)
    Me.CC223.TabIndex = 50
    Me.CC223.UseVisualStyleBackColor = True
    Me.CC223.Visible = False
    '
    'CC222
    '
    Me.CC222.AutoSize = True
    Me.CC222.Location = New System.Drawing.Point(187, 391)
    Me.CC222.Name = "CC222"
    Me.CC222.Size = New System.Drawing.Size(15, 14)
    Me.CC222.TabIndex = 49
    Me.CC222.UseVisualStyleBackColor = True
    Me.CC222.Visible = False
    '
    'CC221
    '
    Me.CC221.AutoSize = True
    Me.CC221.Location = New System.Drawing.Point(19, 391)
    Me.CC221.Name = "CC221"
    Me.CC221.Size = New System.Drawing.Size(15, 14)
    Me.CC221.TabIndex = 48
    Me.CC221.UseVisualStyleBackColor = True
    Me.CC221.Visible = False
    '
    'CC220
    '
    Me.CC220.AutoSize = True
    Me.CC220.Location = New System.Drawing.Point(528, 193)
    Me.CC220.Name = "CC220"
    Me.CC220.Size = New System.Drawing.Size(15, 14)
    Me.CC220.TabIndex = 47
    Me.CC220.UseVisualStyleBackColor = True
    Me.CC220.Visible = False
    '
    'CC219
    '
    Me.CC219.AutoSize = True
    Me.CC219.Location = New System.Drawing.Point(355, 193)
    Me.CC219.Name = "CC219"
    Me.CC219.Size = New System.Drawing.Size(15, 14)
    Me.CC219.TabIndex = 46
    Me.CC219.UseVisualStyleBackColor = True
    Me.CC219.Visible = False
    '
    'CC218
    '
    Me.CC218.AutoSize = True
    Me.CC218.Location = New System.Drawing.Point(187, 193)
    Me.CC218.Name = "CC218"
    Me.CC218.Size = New System.Drawing.Size(15, 14)
    Me.CC218.TabIndex = 45
    Me.CC218.UseVisualStyleBackColor = True
    Me.CC218.Visible = False
    '
    'CC217
    '
    Me.CC217.AutoSize = True
    Me.CC217.Location = New System.Drawing.Point(19, 193)
    Me.CC217.Name = "CC217"
    Me.CC217.Size = New System.Drawing.Size(15, 14)
    Me.CC217.TabIndex = 44
    Me.CC217.UseVisualStyleBackColor = True
    Me.CC217.Visible = False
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
    'C222
    '
    Me.C222.Image = My.Resources.Resources.G222
    Me.C222.Location = New System.Drawing.Point(205, 210)
    Me.C222.Name = "C222"
    Me.C222.Size = New System.Drawing.Size(140, 197)
    Me.C222.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
    Me.C222.TabIndex = 34
    Me.C222.TabStop = False
    '
    'C220
    '
    Me.C220.Image = My.Resources.Resources.G220
    Me.C220.Location = New System.Drawing.Point(547, 8)
    Me.C220.Name = "C220"
    Me.C220.Size = New System.Drawing.Size(140, 199)
    Me.C220.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
    Me.C220.TabIndex = 33
    Me.C220.TabStop = False
    '
    'C224
    '
    Me.C224.Image = My.Resources.Resources.G224
    Me.C224.Location = New System.Drawing.Point(547, 211)
    Me.C224.Name = "C224"
    Me.C224.Size = New System.Drawing.Size(140, 196)
    Me.C224.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
    Me.C224.TabIndex = 32
    Me.C224.TabStop = False
    '
    'C223
    '
    Me.C223.Image = My.Resources.Resources.G223
    Me.C223.Location = New System.Drawing.Point(375, 210)
    Me.C223.Name = "C223"
    Me.C223.Size = New System.Drawing.Size(140, 197)
    Me.C223.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
    Me.C223.TabIndex = 31
    Me.C223.TabStop = False
    '
    'C221
    '
    Me.C221.Image = My.Resources.Resources.G221
    Me.C221.Location = New System.Drawing.Point(36, 210)
    Me.C221.Name = "C221"
    Me.C221.Size = New System.Drawing.Size(140, 197)
    Me.C221.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
    Me.C221.TabIndex = 30
    Me.C221.TabStop = False
    '
    'C219
    '
    Me.C219.Image = My.Resources.Resources.G219
    Me.C219.Location = New System.Drawing.Point(374, 12)
    Me.C219.Name = "C219"
    Me.C219.Size = New System.Drawing.Size(140, 195)
    Me.C219.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
    Me.C219.TabIndex = 28
    Me.C219.TabStop = False
    '
    'C218
    '
    Me.C218.Image = My.Resources.Resources.G218
    Me.C218.Location = New System.Drawing.Point(205, 12)
    Me.C218.Name = "C218"
    Me.C218.Size = New System.Drawing.Size(140, 195)
    Me.C218.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
    Me.C218.TabIndex = 27
    Me.C218.TabStop = False
    '
    'C217
    '
    Me.C217.Image = My.Resources.Resources.G217
    Me.C217.Location = New System.Drawing.Point(36, 12)
    Me.C217.Name = "C217"
    Me.C217.Size = New System.Drawing.Size(140, 195)
    Me.C217.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
    Me.C217.TabIndex = 26
    Me.C217.TabStop = False
    '
    'Yog28
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.BackColor = System.Drawing.Color.Bisque
    Me.ClientSize = New System.Drawing.Size(710, 510)
    Me.Controls.Add(Me.BtnPrv)
    Me.Controls.Add(Me.Label1)
    Me.Controls.Add(Me.lblHdng)
    Me.Controls.Add(Me.BtnClose)
    Me.Controls.Add(Me.CC224)
    Me.Controls.Add(Me.CC223)
    Me.Controls.Add(Me.CC222)
    Me.Controls.Add(Me.CC221)
    Me.Controls.Add(Me.CC220)
    Me.Controls.Add(Me.CC219)
    Me.Controls.Add(Me.CC218)
    Me.Controls.Add(Me.CC217)
    Me.Controls.Add(Me.RichTextBox1)
    Me.Controls.Add(Me.btnNxt)
    Me.Controls.Add(Me.C222)
    Me.Controls.Add(Me.C220)
    Me.Controls.Add(Me.C224)
    Me.Controls.Add(Me.C223)
    Me.Controls.Add(Me.C221)
    Me.Controls.Add(Me.C219)
    Me.Controls.Add(Me.C218)
    Me.Controls.Add(Me.C217)
    Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
    Me.MaximizeBox = False
    Me.Name = "Yog28"
    Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
    Me.Text = " "
    CType(Me.C222, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.C220, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.C224, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.C223, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.C221, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.C219, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.C218, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.C217, System.ComponentModel.ISupportInitialize).EndInit()
    Me.ResumeLayout(False)
    Me.PerformLayout()

  End Sub
    Friend WithEvents btnNxt As System.Windows.Forms.Button
    Friend WithEvents C222 As System.Windows.Forms.PictureBox
    Friend WithEvents C220 As System.Windows.Forms.PictureBox
    Friend WithEvents C224 As System.Windows.Forms.PictureBox
    Friend WithEvents C223 As System.Windows.Forms.PictureBox
    Friend WithEvents C221 As System.Windows.Forms.PictureBox
    Friend WithEvents C219 As System.Windows.Forms.PictureBox
    Friend WithEvents C217 As System.Windows.Forms.PictureBox
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents CC224 As System.Windows.Forms.CheckBox
    Friend WithEvents CC223 As System.Windows.Forms.CheckBox
    Friend WithEvents CC222 As System.Windows.Forms.CheckBox
    Friend WithEvents CC221 As System.Windows.Forms.CheckBox
    Friend WithEvents CC220 As System.Windows.Forms.CheckBox
    Friend WithEvents CC219 As System.Windows.Forms.CheckBox
    Friend WithEvents CC218 As System.Windows.Forms.CheckBox
    Friend WithEvents CC217 As System.Windows.Forms.CheckBox
  Friend WithEvents BtnClose As System.Windows.Forms.Button
  Friend WithEvents lblHdng As System.Windows.Forms.Label
  Friend WithEvents C218 As System.Windows.Forms.PictureBox
  Friend WithEvents Label1 As System.Windows.Forms.Label
  Friend WithEvents BtnPrv As System.Windows.Forms.Button
End Class
