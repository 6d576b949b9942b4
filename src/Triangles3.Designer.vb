<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Triangles3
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
        Me.CT22 = New System.Windows.Forms.CheckBox
        Me.CT21 = New System.Windows.Forms.CheckBox
        Me.CT20 = New System.Windows.Forms.CheckBox
        Me.CT19 = New System.Windows.Forms.CheckBox
        Me.CT18 = New System.Windows.Forms.CheckBox
        Me.CT17 = New System.Windows.Forms.CheckBox
        Me.BtnClose = New System.Windows.Forms.Button
        Me.lblHdng = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.BtnPrv = New System.Windows.Forms.Button
        Me.T22 = New System.Windows.Forms.PictureBox
        Me.T20 = New System.Windows.Forms.PictureBox
        Me.T21 = New System.Windows.Forms.PictureBox
        Me.T19 = New System.Windows.Forms.PictureBox
        Me.T18 = New System.Windows.Forms.PictureBox
        Me.T17 = New System.Windows.Forms.PictureBox
        CType(Me.T22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T17, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'CT22
        '
        Me.CT22.AutoSize = True
        Me.CT22.Location = New System.Drawing.Point(356, 394)
        Me.CT22.Name = "CT22"
        Me.CT22.Size = New System.Drawing.Size(15, 14)
        Me.CT22.TabIndex = 49
        Me.CT22.UseVisualStyleBackColor = True
        Me.CT22.Visible = False
        '
        'CT21
        '
        Me.CT21.AutoSize = True
        Me.CT21.Location = New System.Drawing.Point(188, 394)
        Me.CT21.Name = "CT21"
        Me.CT21.Size = New System.Drawing.Size(15, 14)
        Me.CT21.TabIndex = 48
        Me.CT21.UseVisualStyleBackColor = True
        Me.CT21.Visible = False
        '
        'CT20
        '
        Me.CT20.AutoSize = True
        Me.CT20.Location = New System.Drawing.Point(528, 193)
        Me.CT20.Name = "CT20"
        Me.CT20.Size = New System.Drawing.Size(15, 14)
        Me.CT20.TabIndex = 47
        Me.CT20.UseVisualStyleBackColor = True
        Me.CT20.Visible = False
        '
        'CT19
        '
        Me.CT19.AutoSize = True
        Me.CT19.Location = New System.Drawing.Point(355, 193)
        Me.CT19.Name = "CT19"
        Me.CT19.Size = New System.Drawing.Size(15, 14)
        Me.CT19.TabIndex = 46
        Me.CT19.UseVisualStyleBackColor = True
        Me.CT19.Visible = False
        '
        'CT18
        '
        Me.CT18.AutoSize = True
        Me.CT18.Location = New System.Drawing.Point(187, 193)
        Me.CT18.Name = "CT18"
        Me.CT18.Size = New System.Drawing.Size(15, 14)
        Me.CT18.TabIndex = 45
        Me.CT18.UseVisualStyleBackColor = True
        Me.CT18.Visible = False
        '
        'CT17
        '
        Me.CT17.AutoSize = True
        Me.CT17.Location = New System.Drawing.Point(19, 193)
        Me.CT17.Name = "CT17"
        Me.CT17.Size = New System.Drawing.Size(15, 14)
        Me.CT17.TabIndex = 44
        Me.CT17.UseVisualStyleBackColor = True
        Me.CT17.Visible = False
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
        Me.Label1.Size = New System.Drawing.Size(61, 15)
        Me.Label1.TabIndex = 61
        Me.Label1.Text = "Triangles"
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
        Me.BtnPrv.Visible = False
        '
        'T22
        '
        Me.T22.Image = My.Resources.Resources.T22
        Me.T22.Location = New System.Drawing.Point(374, 213)
        Me.T22.Name = "T22"
        Me.T22.Size = New System.Drawing.Size(140, 197)
        Me.T22.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.T22.TabIndex = 34
        Me.T22.TabStop = False
        '
        'T20
        '
        Me.T20.Image = My.Resources.Resources.T20
        Me.T20.Location = New System.Drawing.Point(547, 8)
        Me.T20.Name = "T20"
        Me.T20.Size = New System.Drawing.Size(140, 199)
        Me.T20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.T20.TabIndex = 33
        Me.T20.TabStop = False
        '
        'T21
        '
        Me.T21.Image = My.Resources.Resources.T21
        Me.T21.Location = New System.Drawing.Point(209, 211)
        Me.T21.Name = "T21"
        Me.T21.Size = New System.Drawing.Size(140, 197)
        Me.T21.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.T21.TabIndex = 30
        Me.T21.TabStop = False
        '
        'T19
        '
        Me.T19.Image = My.Resources.Resources.T19
        Me.T19.Location = New System.Drawing.Point(374, 12)
        Me.T19.Name = "T19"
        Me.T19.Size = New System.Drawing.Size(140, 195)
        Me.T19.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.T19.TabIndex = 28
        Me.T19.TabStop = False
        '
        'T18
        '
        Me.T18.Image = My.Resources.Resources.T18
        Me.T18.Location = New System.Drawing.Point(205, 12)
        Me.T18.Name = "T18"
        Me.T18.Size = New System.Drawing.Size(140, 195)
        Me.T18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.T18.TabIndex = 27
        Me.T18.TabStop = False
        '
        'T17
        '
        Me.T17.Image = My.Resources.Resources.T17
        Me.T17.Location = New System.Drawing.Point(36, 12)
        Me.T17.Name = "T17"
        Me.T17.Size = New System.Drawing.Size(140, 195)
        Me.T17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.T17.TabIndex = 26
        Me.T17.TabStop = False
        '
        'Triangles3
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
        Me.Controls.Add(Me.CT22)
        Me.Controls.Add(Me.CT21)
        Me.Controls.Add(Me.CT20)
        Me.Controls.Add(Me.CT19)
        Me.Controls.Add(Me.CT18)
        Me.Controls.Add(Me.CT17)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.T22)
        Me.Controls.Add(Me.T20)
        Me.Controls.Add(Me.T21)
        Me.Controls.Add(Me.T19)
        Me.Controls.Add(Me.T18)
        Me.Controls.Add(Me.T17)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.Name = "Triangles3"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " "
        CType(Me.T22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T17, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents T22 As System.Windows.Forms.PictureBox
    Friend WithEvents T20 As System.Windows.Forms.PictureBox
    Friend WithEvents T21 As System.Windows.Forms.PictureBox
    Friend WithEvents T19 As System.Windows.Forms.PictureBox
    Friend WithEvents T17 As System.Windows.Forms.PictureBox
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents CT22 As System.Windows.Forms.CheckBox
    Friend WithEvents CT21 As System.Windows.Forms.CheckBox
    Friend WithEvents CT20 As System.Windows.Forms.CheckBox
    Friend WithEvents CT19 As System.Windows.Forms.CheckBox
    Friend WithEvents CT18 As System.Windows.Forms.CheckBox
    Friend WithEvents CT17 As System.Windows.Forms.CheckBox
    Friend WithEvents BtnClose As System.Windows.Forms.Button
    Friend WithEvents lblHdng As System.Windows.Forms.Label
    Friend WithEvents T18 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents BtnPrv As System.Windows.Forms.Button
End Class
