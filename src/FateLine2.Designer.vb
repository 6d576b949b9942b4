<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FateLine2
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents btnNxt As System.Windows.Forms.Button
    Friend WithEvents F14 As System.Windows.Forms.PictureBox
    Friend WithEvents F12 As System.Windows.Forms.PictureBox
    Friend WithEvents F16 As System.Windows.Forms.PictureBox
    Friend WithEvents F15 As System.Windows.Forms.PictureBox
    Friend WithEvents F13 As System.Windows.Forms.PictureBox
    Friend WithEvents F11 As System.Windows.Forms.PictureBox
    Friend WithEvents F9 As System.Windows.Forms.PictureBox
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents CF16 As System.Windows.Forms.CheckBox
    Friend WithEvents CF15 As System.Windows.Forms.CheckBox
    Friend WithEvents CF14 As System.Windows.Forms.CheckBox
    Friend WithEvents CF13 As System.Windows.Forms.CheckBox
    Friend WithEvents CF12 As System.Windows.Forms.CheckBox
    Friend WithEvents CF11 As System.Windows.Forms.CheckBox
    Friend WithEvents CF10 As System.Windows.Forms.CheckBox
    Friend WithEvents CF9 As System.Windows.Forms.CheckBox
    Friend WithEvents BtnClose As System.Windows.Forms.Button
    Friend WithEvents lblHdng As System.Windows.Forms.Label
    Friend WithEvents F10 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BtnPrv As System.Windows.Forms.Button

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.btnNxt = New System.Windows.Forms.Button
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox
        Me.CF16 = New System.Windows.Forms.CheckBox
        Me.CF15 = New System.Windows.Forms.CheckBox
        Me.CF14 = New System.Windows.Forms.CheckBox
        Me.CF13 = New System.Windows.Forms.CheckBox
        Me.CF12 = New System.Windows.Forms.CheckBox
        Me.CF11 = New System.Windows.Forms.CheckBox
        Me.CF10 = New System.Windows.Forms.CheckBox
        Me.CF9 = New System.Windows.Forms.CheckBox
        Me.BtnClose = New System.Windows.Forms.Button
        Me.lblHdng = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.BtnPrv = New System.Windows.Forms.Button
        Me.F14 = New System.Windows.Forms.PictureBox
        Me.F12 = New System.Windows.Forms.PictureBox
        Me.F16 = New System.Windows.Forms.PictureBox
        Me.F15 = New System.Windows.Forms.PictureBox
        Me.F13 = New System.Windows.Forms.PictureBox
        Me.F11 = New System.Windows.Forms.PictureBox
        Me.F10 = New System.Windows.Forms.PictureBox
        Me.F9 = New System.Windows.Forms.PictureBox
        CType(Me.F14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.F12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.F16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.F15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.F13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.F11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.F10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.F9, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'CF16
        '
        Me.CF16.AutoSize = True
        Me.CF16.Location = New System.Drawing.Point(528, 391)
        Me.CF16.Name = "CF16"
        Me.CF16.Size = New System.Drawing.Size(15, 14)
        Me.CF16.TabIndex = 51
        Me.CF16.UseVisualStyleBackColor = True
        Me.CF16.Visible = False
        '
        'CF15
        '
        Me.CF15.AutoSize = True
        Me.CF15.Location = New System.Drawing.Point(355, 391)
        Me.CF15.Name = "CF15"
        Me.CF15.Size = New System.Drawing.Size(15, 14)
        Me.CF15.TabIndex = 50
        Me.CF15.UseVisualStyleBackColor = True
        Me.CF15.Visible = False
        '
        'CF14
        '
        Me.CF14.AutoSize = True
        Me.CF14.Location = New System.Drawing.Point(187, 391)
        Me.CF14.Name = "CF14"
        Me.CF14.Size = New System.Drawing.Size(15, 14)
        Me.CF14.TabIndex = 49
        Me.CF14.UseVisualStyleBackColor = True
        Me.CF14.Visible = False
        '
        'CF13
        '
        Me.CF13.AutoSize = True
        Me.CF13.Location = New System.Drawing.Point(19, 391)
        Me.CF13.Name = "CF13"
        Me.CF13.Size = New System.Drawing.Size(15, 14)
        Me.CF13.TabIndex = 48
        Me.CF13.UseVisualStyleBackColor = True
        Me.CF13.Visible = False
        '
        'CF12
        '
        Me.CF12.AutoSize = True
        Me.CF12.Location = New System.Drawing.Point(528, 193)
        Me.CF12.Name = "CF12"
        Me.CF12.Size = New System.Drawing.Size(15, 14)
        Me.CF12.TabIndex = 47
        Me.CF12.UseVisualStyleBackColor = True
        Me.CF12.Visible = False
        '
        'CF11
        '
        Me.CF11.AutoSize = True
        Me.CF11.Location = New System.Drawing.Point(355, 193)
        Me.CF11.Name = "CF11"
        Me.CF11.Size = New System.Drawing.Size(15, 14)
        Me.CF11.TabIndex = 46
        Me.CF11.UseVisualStyleBackColor = True
        Me.CF11.Visible = False
        '
        'CF10
        '
        Me.CF10.AutoSize = True
        Me.CF10.Location = New System.Drawing.Point(187, 193)
        Me.CF10.Name = "CF10"
        Me.CF10.Size = New System.Drawing.Size(15, 14)
        Me.CF10.TabIndex = 45
        Me.CF10.UseVisualStyleBackColor = True
        Me.CF10.Visible = False
        '
        'CF9
        '
        Me.CF9.AutoSize = True
        Me.CF9.Location = New System.Drawing.Point(19, 193)
        Me.CF9.Name = "CF9"
        Me.CF9.Size = New System.Drawing.Size(15, 14)
        Me.CF9.TabIndex = 44
        Me.CF9.UseVisualStyleBackColor = True
        Me.CF9.Visible = False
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
        Me.Label1.Size = New System.Drawing.Size(68, 15)
        Me.Label1.TabIndex = 61
        Me.Label1.Text = "Fate Lines"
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
        'F14
        '
        Me.F14.Image = My.Resources.Resources.F14
        Me.F14.Location = New System.Drawing.Point(205, 210)
        Me.F14.Name = "F14"
        Me.F14.Size = New System.Drawing.Size(140, 197)
        Me.F14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.F14.TabIndex = 34
        Me.F14.TabStop = False
        '
        'F12
        '
        Me.F12.Image = My.Resources.Resources.F12
        Me.F12.Location = New System.Drawing.Point(547, 8)
        Me.F12.Name = "F12"
        Me.F12.Size = New System.Drawing.Size(140, 199)
        Me.F12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.F12.TabIndex = 33
        Me.F12.TabStop = False
        '
        'F16
        '
        Me.F16.Image = My.Resources.Resources.F16
        Me.F16.Location = New System.Drawing.Point(547, 211)
        Me.F16.Name = "F16"
        Me.F16.Size = New System.Drawing.Size(140, 196)
        Me.F16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.F16.TabIndex = 32
        Me.F16.TabStop = False
        '
        'F15
        '
        Me.F15.Image = My.Resources.Resources.F15
        Me.F15.Location = New System.Drawing.Point(375, 210)
        Me.F15.Name = "F15"
        Me.F15.Size = New System.Drawing.Size(140, 197)
        Me.F15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.F15.TabIndex = 31
        Me.F15.TabStop = False
        '
        'F13
        '
        Me.F13.Image = My.Resources.Resources.F13
        Me.F13.Location = New System.Drawing.Point(36, 210)
        Me.F13.Name = "F13"
        Me.F13.Size = New System.Drawing.Size(140, 197)
        Me.F13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.F13.TabIndex = 30
        Me.F13.TabStop = False
        '
        'F11
        '
        Me.F11.Image = My.Resources.Resources.F11
        Me.F11.Location = New System.Drawing.Point(374, 12)
        Me.F11.Name = "F11"
        Me.F11.Size = New System.Drawing.Size(140, 195)
        Me.F11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.F11.TabIndex = 28
        Me.F11.TabStop = False
        '
        'F10
        '
        Me.F10.Image = My.Resources.Resources.F10
        Me.F10.Location = New System.Drawing.Point(205, 12)
        Me.F10.Name = "F10"
        Me.F10.Size = New System.Drawing.Size(140, 195)
        Me.F10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.F10.TabIndex = 27
        Me.F10.TabStop = False
        '
        'F9
        '
        Me.F9.Image = My.Resources.Resources.F9
        Me.F9.Location = New System.Drawing.Point(36, 12)
        Me.F9.Name = "F9"
        Me.F9.Size = New System.Drawing.Size(140, 195)
        Me.F9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.F9.TabIndex = 26
        Me.F9.TabStop = False
        '
        'FateLine2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Bisque
        Me.ClientSize = New System.Drawing.Size(710, 510)
        Me.Controls.Add(Me.BtnPrv)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblHdng)
        Me.Controls.Add(Me.BtnClose)
        Me.Controls.Add(Me.CF16)
        Me.Controls.Add(Me.CF15)
        Me.Controls.Add(Me.CF14)
        Me.Controls.Add(Me.CF13)
        Me.Controls.Add(Me.CF12)
        Me.Controls.Add(Me.CF11)
        Me.Controls.Add(Me.CF10)
        Me.Controls.Add(Me.CF9)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.btnNxt)
        Me.Controls.Add(Me.F14)
        Me.Controls.Add(Me.F12)
        Me.Controls.Add(Me.F16)
        Me.Controls.Add(Me.F15)
        Me.Controls.Add(Me.F13)
        Me.Controls.Add(Me.F11)
        Me.Controls.Add(Me.F10)
        Me.Controls.Add(Me.F9)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.Name = "FateLine2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " "
        CType(Me.F14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.F12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.F16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.F15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.F13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.F11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.F10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.F9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
