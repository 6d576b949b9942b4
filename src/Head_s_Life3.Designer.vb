<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Head_s_Life3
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
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox
        Me.CHsL22 = New System.Windows.Forms.CheckBox
        Me.CHsL21 = New System.Windows.Forms.CheckBox
        Me.CHsL20 = New System.Windows.Forms.CheckBox
        Me.CHsL19 = New System.Windows.Forms.CheckBox
        Me.CHsL18 = New System.Windows.Forms.CheckBox
        Me.CHsL17 = New System.Windows.Forms.CheckBox
        Me.BtnClose = New System.Windows.Forms.Button
        Me.lblHdng = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.BtnPrv = New System.Windows.Forms.Button
        Me.HsL22 = New System.Windows.Forms.PictureBox
        Me.HsL20 = New System.Windows.Forms.PictureBox
        Me.HsL21 = New System.Windows.Forms.PictureBox
        Me.HsL19 = New System.Windows.Forms.PictureBox
        Me.HsL18 = New System.Windows.Forms.PictureBox
        Me.HsL17 = New System.Windows.Forms.PictureBox
        CType(Me.HsL22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HsL20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HsL21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HsL19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HsL18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HsL17, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RichTextBox1
        '
        Me.RichTextBox1.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.RichTextBox1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox1.ForeColor = System.Drawing.Color.Blue
        Me.RichTextBox1.Location = New System.Drawing.Point(74, 429)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.ReadOnly = True
        Me.RichTextBox1.Size = New System.Drawing.Size(564, 74)
        Me.RichTextBox1.TabIndex = 37
        Me.RichTextBox1.Text = ""
        '
        'CHsL22
        '
        Me.CHsL22.AutoSize = True
        Me.CHsL22.Location = New System.Drawing.Point(357, 394)
        Me.CHsL22.Name = "CHsL22"
        Me.CHsL22.Size = New System.Drawing.Size(15, 14)
        Me.CHsL22.TabIndex = 49
        Me.CHsL22.UseVisualStyleBackColor = True
        Me.CHsL22.Visible = False
        '
        'CHsL21
        '
        Me.CHsL21.AutoSize = True
        Me.CHsL21.Location = New System.Drawing.Point(189, 394)
        Me.CHsL21.Name = "CHsL21"
        Me.CHsL21.Size = New System.Drawing.Size(15, 14)
        Me.CHsL21.TabIndex = 48
        Me.CHsL21.UseVisualStyleBackColor = True
        Me.CHsL21.Visible = False
        '
        'CHsL20
        '
        Me.CHsL20.AutoSize = True
        Me.CHsL20.Location = New System.Drawing.Point(528, 193)
        Me.CHsL20.Name = "CHsL20"
        Me.CHsL20.Size = New System.Drawing.Size(15, 14)
        Me.CHsL20.TabIndex = 47
        Me.CHsL20.UseVisualStyleBackColor = True
        Me.CHsL20.Visible = False
        '
        'CHsL19
        '
        Me.CHsL19.AutoSize = True
        Me.CHsL19.Location = New System.Drawing.Point(355, 193)
        Me.CHsL19.Name = "CHsL19"
        Me.CHsL19.Size = New System.Drawing.Size(15, 14)
        Me.CHsL19.TabIndex = 46
        Me.CHsL19.UseVisualStyleBackColor = True
        Me.CHsL19.Visible = False
        '
        'CHsL18
        '
        Me.CHsL18.AutoSize = True
        Me.CHsL18.Location = New System.Drawing.Point(187, 193)
        Me.CHsL18.Name = "CHsL18"
        Me.CHsL18.Size = New System.Drawing.Size(15, 14)
        Me.CHsL18.TabIndex = 45
        Me.CHsL18.UseVisualStyleBackColor = True
        Me.CHsL18.Visible = False
        '
        'CHsL17
        '
        Me.CHsL17.AutoSize = True
        Me.CHsL17.Location = New System.Drawing.Point(19, 193)
        Me.CHsL17.Name = "CHsL17"
        Me.CHsL17.Size = New System.Drawing.Size(15, 14)
        Me.CHsL17.TabIndex = 44
        Me.CHsL17.UseVisualStyleBackColor = True
        Me.CHsL17.Visible = False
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
        Me.Label1.Location = New System.Drawing.Point(0, 1)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(219, 15)
        Me.Label1.TabIndex = 61
        Me.Label1.Text = "Head Lines Separated From Life Line"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button1.Location = New System.Drawing.Point(1, 475)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(69, 23)
        Me.Button1.TabIndex = 62
        Me.Button1.Text = "< Previous"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'BtnPrv
        '
        Me.BtnPrv.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.BtnPrv.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPrv.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.BtnPrv.Location = New System.Drawing.Point(642, 444)
        Me.BtnPrv.Name = "BtnPrv"
        Me.BtnPrv.Size = New System.Drawing.Size(68, 59)
        Me.BtnPrv.TabIndex = 64
        Me.BtnPrv.Text = "Heart Lines"
        Me.BtnPrv.UseVisualStyleBackColor = False
        '
        'HsL22
        '
        Me.HsL22.Image = My.Resources.Resources.HsL22
        Me.HsL22.Location = New System.Drawing.Point(375, 213)
        Me.HsL22.Name = "HsL22"
        Me.HsL22.Size = New System.Drawing.Size(140, 197)
        Me.HsL22.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.HsL22.TabIndex = 34
        Me.HsL22.TabStop = False
        '
        'HsL20
        '
        Me.HsL20.Image = My.Resources.Resources.HsL20
        Me.HsL20.Location = New System.Drawing.Point(547, 8)
        Me.HsL20.Name = "HsL20"
        Me.HsL20.Size = New System.Drawing.Size(140, 199)
        Me.HsL20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.HsL20.TabIndex = 33
        Me.HsL20.TabStop = False
        '
        'HsL21
        '
        Me.HsL21.Image = My.Resources.Resources.HsL21
        Me.HsL21.Location = New System.Drawing.Point(206, 213)
        Me.HsL21.Name = "HsL21"
        Me.HsL21.Size = New System.Drawing.Size(140, 197)
        Me.HsL21.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.HsL21.TabIndex = 30
        Me.HsL21.TabStop = False
        '
        'HsL19
        '
        Me.HsL19.Image = My.Resources.Resources.HsL19
        Me.HsL19.Location = New System.Drawing.Point(374, 12)
        Me.HsL19.Name = "HsL19"
        Me.HsL19.Size = New System.Drawing.Size(140, 195)
        Me.HsL19.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.HsL19.TabIndex = 28
        Me.HsL19.TabStop = False
        '
        'HsL18
        '
        Me.HsL18.Image = My.Resources.Resources.HsL18
        Me.HsL18.Location = New System.Drawing.Point(205, 12)
        Me.HsL18.Name = "HsL18"
        Me.HsL18.Size = New System.Drawing.Size(140, 195)
        Me.HsL18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.HsL18.TabIndex = 27
        Me.HsL18.TabStop = False
        '
        'HsL17
        '
        Me.HsL17.Image = My.Resources.Resources.HsL17
        Me.HsL17.Location = New System.Drawing.Point(36, 12)
        Me.HsL17.Name = "HsL17"
        Me.HsL17.Size = New System.Drawing.Size(140, 195)
        Me.HsL17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.HsL17.TabIndex = 26
        Me.HsL17.TabStop = False
        '
        'Head_s_Life3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Bisque
        Me.ClientSize = New System.Drawing.Size(710, 510)
        Me.Controls.Add(Me.BtnPrv)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblHdng)
        Me.Controls.Add(Me.BtnClose)
        Me.Controls.Add(Me.CHsL22)
        Me.Controls.Add(Me.CHsL21)
        Me.Controls.Add(Me.CHsL20)
        Me.Controls.Add(Me.CHsL19)
        Me.Controls.Add(Me.CHsL18)
        Me.Controls.Add(Me.CHsL17)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.HsL22)
        Me.Controls.Add(Me.HsL20)
        Me.Controls.Add(Me.HsL21)
        Me.Controls.Add(Me.HsL19)
        Me.Controls.Add(Me.HsL18)
        Me.Controls.Add(Me.HsL17)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.Name = "Head_s_Life3"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " "
        CType(Me.HsL22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HsL20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HsL21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HsL19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HsL18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HsL17, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents HsL22 As System.Windows.Forms.PictureBox
    Friend WithEvents HsL20 As System.Windows.Forms.PictureBox
    Friend WithEvents HsL21 As System.Windows.Forms.PictureBox
    Friend WithEvents HsL19 As System.Windows.Forms.PictureBox
    Friend WithEvents HsL17 As System.Windows.Forms.PictureBox
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents CHsL22 As System.Windows.Forms.CheckBox
    Friend WithEvents CHsL21 As System.Windows.Forms.CheckBox
    Friend WithEvents CHsL20 As System.Windows.Forms.CheckBox
    Friend WithEvents CHsL19 As System.Windows.Forms.CheckBox
    Friend WithEvents CHsL18 As System.Windows.Forms.CheckBox
    Friend WithEvents CHsL17 As System.Windows.Forms.CheckBox
    Friend WithEvents BtnClose As System.Windows.Forms.Button
    Friend WithEvents lblHdng As System.Windows.Forms.Label
    Friend WithEvents HsL18 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents BtnPrv As System.Windows.Forms.Button
End Class
