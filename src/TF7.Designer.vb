<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TF7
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
        Me.CN56 = New System.Windows.Forms.CheckBox
        Me.CN55 = New System.Windows.Forms.CheckBox
        Me.CN54 = New System.Windows.Forms.CheckBox
        Me.CN53 = New System.Windows.Forms.CheckBox
        Me.CN52 = New System.Windows.Forms.CheckBox
        Me.CN51 = New System.Windows.Forms.CheckBox
        Me.CN50 = New System.Windows.Forms.CheckBox
        Me.CN49 = New System.Windows.Forms.CheckBox
        Me.BtnClose = New System.Windows.Forms.Button
        Me.lblHdng = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.N54 = New System.Windows.Forms.PictureBox
        Me.N52 = New System.Windows.Forms.PictureBox
        Me.N56 = New System.Windows.Forms.PictureBox
        Me.N55 = New System.Windows.Forms.PictureBox
        Me.N53 = New System.Windows.Forms.PictureBox
        Me.N51 = New System.Windows.Forms.PictureBox
        Me.N50 = New System.Windows.Forms.PictureBox
        Me.N49 = New System.Windows.Forms.PictureBox
        Me.BtnPrv = New System.Windows.Forms.Button
        CType(Me.N54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N56, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N55, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N49, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'CN56
        '
        Me.CN56.AutoSize = True
        Me.CN56.Location = New System.Drawing.Point(528, 391)
        Me.CN56.Name = "CN56"
        Me.CN56.Size = New System.Drawing.Size(15, 14)
        Me.CN56.TabIndex = 51
        Me.CN56.UseVisualStyleBackColor = True
        Me.CN56.Visible = False
        '
        'CN55
        '
        Me.CN55.AutoSize = True
        Me.CN55.Location = New System.Drawing.Point(355, 391)
        Me.CN55.Name = "CN55"
        Me.CN55.Size = New System.Drawing.Size(15, 14)
        Me.CN55.TabIndex = 50
        Me.CN55.UseVisualStyleBackColor = True
        Me.CN55.Visible = False
        '
        'CN54
        '
        Me.CN54.AutoSize = True
        Me.CN54.Location = New System.Drawing.Point(187, 391)
        Me.CN54.Name = "CN54"
        Me.CN54.Size = New System.Drawing.Size(15, 14)
        Me.CN54.TabIndex = 49
        Me.CN54.UseVisualStyleBackColor = True
        Me.CN54.Visible = False
        '
        'CN53
        '
        Me.CN53.AutoSize = True
        Me.CN53.Location = New System.Drawing.Point(19, 391)
        Me.CN53.Name = "CN53"
        Me.CN53.Size = New System.Drawing.Size(15, 14)
        Me.CN53.TabIndex = 48
        Me.CN53.UseVisualStyleBackColor = True
        Me.CN53.Visible = False
        '
        'CN52
        '
        Me.CN52.AutoSize = True
        Me.CN52.Location = New System.Drawing.Point(528, 193)
        Me.CN52.Name = "CN52"
        Me.CN52.Size = New System.Drawing.Size(15, 14)
        Me.CN52.TabIndex = 47
        Me.CN52.UseVisualStyleBackColor = True
        Me.CN52.Visible = False
        '
        'CN51
        '
        Me.CN51.AutoSize = True
        Me.CN51.Location = New System.Drawing.Point(355, 193)
        Me.CN51.Name = "CN51"
        Me.CN51.Size = New System.Drawing.Size(15, 14)
        Me.CN51.TabIndex = 46
        Me.CN51.UseVisualStyleBackColor = True
        Me.CN51.Visible = False
        '
        'CN50
        '
        Me.CN50.AutoSize = True
        Me.CN50.Location = New System.Drawing.Point(187, 193)
        Me.CN50.Name = "CN50"
        Me.CN50.Size = New System.Drawing.Size(15, 14)
        Me.CN50.TabIndex = 45
        Me.CN50.UseVisualStyleBackColor = True
        Me.CN50.Visible = False
        '
        'CN49
        '
        Me.CN49.AutoSize = True
        Me.CN49.Location = New System.Drawing.Point(19, 193)
        Me.CN49.Name = "CN49"
        Me.CN49.Size = New System.Drawing.Size(15, 14)
        Me.CN49.TabIndex = 44
        Me.CN49.UseVisualStyleBackColor = True
        Me.CN49.Visible = False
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
        'N54
        '
        Me.N54.Image = My.Resources.Resources.N54
        Me.N54.Location = New System.Drawing.Point(205, 210)
        Me.N54.Name = "N54"
        Me.N54.Size = New System.Drawing.Size(140, 197)
        Me.N54.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.N54.TabIndex = 34
        Me.N54.TabStop = False
        '
        'N52
        '
        Me.N52.Image = My.Resources.Resources.N52
        Me.N52.Location = New System.Drawing.Point(547, 8)
        Me.N52.Name = "N52"
        Me.N52.Size = New System.Drawing.Size(140, 199)
        Me.N52.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.N52.TabIndex = 33
        Me.N52.TabStop = False
        '
        'N56
        '
        Me.N56.Image = My.Resources.Resources.N56
        Me.N56.Location = New System.Drawing.Point(547, 211)
        Me.N56.Name = "N56"
        Me.N56.Size = New System.Drawing.Size(140, 196)
        Me.N56.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.N56.TabIndex = 32
        Me.N56.TabStop = False
        '
        'N55
        '
        Me.N55.Image = My.Resources.Resources.N55
        Me.N55.Location = New System.Drawing.Point(375, 210)
        Me.N55.Name = "N55"
        Me.N55.Size = New System.Drawing.Size(140, 197)
        Me.N55.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.N55.TabIndex = 31
        Me.N55.TabStop = False
        '
        'N53
        '
        Me.N53.Image = My.Resources.Resources.N53
        Me.N53.Location = New System.Drawing.Point(36, 210)
        Me.N53.Name = "N53"
        Me.N53.Size = New System.Drawing.Size(140, 197)
        Me.N53.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.N53.TabIndex = 30
        Me.N53.TabStop = False
        '
        'N51
        '
        Me.N51.Image = My.Resources.Resources.N51
        Me.N51.Location = New System.Drawing.Point(374, 12)
        Me.N51.Name = "N51"
        Me.N51.Size = New System.Drawing.Size(140, 195)
        Me.N51.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.N51.TabIndex = 28
        Me.N51.TabStop = False
        '
        'N50
        '
        Me.N50.Image = My.Resources.Resources.N50
        Me.N50.Location = New System.Drawing.Point(205, 12)
        Me.N50.Name = "N50"
        Me.N50.Size = New System.Drawing.Size(140, 195)
        Me.N50.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.N50.TabIndex = 27
        Me.N50.TabStop = False
        '
        'N49
        '
        Me.N49.Image = My.Resources.Resources.N49
        Me.N49.Location = New System.Drawing.Point(36, 12)
        Me.N49.Name = "N49"
        Me.N49.Size = New System.Drawing.Size(140, 195)
        Me.N49.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.N49.TabIndex = 26
        Me.N49.TabStop = False
        '
        'BtnPrv
        '
        Me.BtnPrv.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.BtnPrv.Location = New System.Drawing.Point(0, 475)
        Me.BtnPrv.Name = "BtnPrv"
        Me.BtnPrv.Size = New System.Drawing.Size(74, 23)
        Me.BtnPrv.TabIndex = 67
        Me.BtnPrv.Text = "< Previous"
        Me.BtnPrv.UseVisualStyleBackColor = False
        '
        'TF7
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Bisque
        Me.ClientSize = New System.Drawing.Size(710, 510)
        Me.Controls.Add(Me.BtnPrv)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblHdng)
        Me.Controls.Add(Me.BtnClose)
        Me.Controls.Add(Me.CN56)
        Me.Controls.Add(Me.CN55)
        Me.Controls.Add(Me.CN54)
        Me.Controls.Add(Me.CN53)
        Me.Controls.Add(Me.CN52)
        Me.Controls.Add(Me.CN51)
        Me.Controls.Add(Me.CN50)
        Me.Controls.Add(Me.CN49)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.btnNxt)
        Me.Controls.Add(Me.N54)
        Me.Controls.Add(Me.N52)
        Me.Controls.Add(Me.N56)
        Me.Controls.Add(Me.N55)
        Me.Controls.Add(Me.N53)
        Me.Controls.Add(Me.N51)
        Me.Controls.Add(Me.N50)
        Me.Controls.Add(Me.N49)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.Name = "TF7"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " "
        CType(Me.N54, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N56, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N55, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N53, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N49, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnNxt As System.Windows.Forms.Button
    Friend WithEvents N52 As System.Windows.Forms.PictureBox
    Friend WithEvents N56 As System.Windows.Forms.PictureBox
    Friend WithEvents N55 As System.Windows.Forms.PictureBox
    Friend WithEvents N53 As System.Windows.Forms.PictureBox
    Friend WithEvents N51 As System.Windows.Forms.PictureBox
    Friend WithEvents N49 As System.Windows.Forms.PictureBox
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents CN56 As System.Windows.Forms.CheckBox
    Friend WithEvents CN55 As System.Windows.Forms.CheckBox
    Friend WithEvents CN54 As System.Windows.Forms.CheckBox
    Friend WithEvents CN53 As System.Windows.Forms.CheckBox
    Friend WithEvents CN52 As System.Windows.Forms.CheckBox
    Friend WithEvents CN51 As System.Windows.Forms.CheckBox
    Friend WithEvents CN50 As System.Windows.Forms.CheckBox
    Friend WithEvents CN49 As System.Windows.Forms.CheckBox
    Friend WithEvents BtnClose As System.Windows.Forms.Button
    Friend WithEvents lblHdng As System.Windows.Forms.Label
    Friend WithEvents N50 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents N54 As System.Windows.Forms.PictureBox
    Friend WithEvents BtnPrv As System.Windows.Forms.Button
End Class
