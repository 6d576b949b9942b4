<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FateLine3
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
        Me.CF24 = New System.Windows.Forms.CheckBox
        Me.CF23 = New System.Windows.Forms.CheckBox
        Me.CF22 = New System.Windows.Forms.CheckBox
        Me.CF21 = New System.Windows.Forms.CheckBox
        Me.CF20 = New System.Windows.Forms.CheckBox
        Me.CF19 = New System.Windows.Forms.CheckBox
        Me.CF18 = New System.Windows.Forms.CheckBox
        Me.CF17 = New System.Windows.Forms.CheckBox
        Me.BtnClose = New System.Windows.Forms.Button
        Me.lblHdng = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.BtnPrv = New System.Windows.Forms.Button
        Me.F22 = New System.Windows.Forms.PictureBox
        Me.F20 = New System.Windows.Forms.PictureBox
        Me.F24 = New System.Windows.Forms.PictureBox
        Me.F23 = New System.Windows.Forms.PictureBox
        Me.F21 = New System.Windows.Forms.PictureBox
        Me.F19 = New System.Windows.Forms.PictureBox
        Me.F18 = New System.Windows.Forms.PictureBox
        Me.F17 = New System.Windows.Forms.PictureBox
        CType(Me.F22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.F20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.F24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.F23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.F21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.F19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.F18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.F17, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'CF24
        '
        Me.CF24.AutoSize = True
        Me.CF24.Location = New System.Drawing.Point(528, 391)
        Me.CF24.Name = "CF24"
        Me.CF24.Size = New System.Drawing.Size(15, 14)
        Me.CF24.TabIndex = 51
        Me.CF24.UseVisualStyleBackColor = True
        Me.CF24.Visible = False
        '
        'CF23
        '
        Me.CF23.AutoSize = True
        Me.CF23.Location = New System.Drawing.Point(355, 391)
        Me.CF23.Name = "CF23"
        Me.CF23.Size = New System.Drawing.Size(15, 14)
        Me.CF23.TabIndex = 50
        Me.CF23.UseVisualStyleBackColor = True
        Me.CF23.Visible = False
        '
        'CF22
        '
        Me.CF22.AutoSize = True
        Me.CF22.Location = New System.Drawing.Point(187, 391)
        Me.CF22.Name = "CF22"
        Me.CF22.Size = New System.Drawing.Size(15, 14)
        Me.CF22.TabIndex = 49
        Me.CF22.UseVisualStyleBackColor = True
        Me.CF22.Visible = False
        '
        'CF21
        '
        Me.CF21.AutoSize = True
        Me.CF21.Location = New System.Drawing.Point(19, 391)
        Me.CF21.Name = "CF21"
        Me.CF21.Size = New System.Drawing.Size(15, 14)
        Me.CF21.TabIndex = 48
        Me.CF21.UseVisualStyleBackColor = True
        Me.CF21.Visible = False
        '
        'CF20
        '
        Me.CF20.AutoSize = True
        Me.CF20.Location = New System.Drawing.Point(528, 193)
        Me.CF20.Name = "CF20"
        Me.CF20.Size = New System.Drawing.Size(15, 14)
        Me.CF20.TabIndex = 47
        Me.CF20.UseVisualStyleBackColor = True
        Me.CF20.Visible = False
        '
        'CF19
        '
        Me.CF19.AutoSize = True
        Me.CF19.Location = New System.Drawing.Point(355, 193)
        Me.CF19.Name = "CF19"
        Me.CF19.Size = New System.Drawing.Size(15, 14)
        Me.CF19.TabIndex = 46
        Me.CF19.UseVisualStyleBackColor = True
        Me.CF19.Visible = False
        '
        'CF18
        '
        Me.CF18.AutoSize = True
        Me.CF18.Location = New System.Drawing.Point(187, 193)
        Me.CF18.Name = "CF18"
        Me.CF18.Size = New System.Drawing.Size(15, 14)
        Me.CF18.TabIndex = 45
        Me.CF18.UseVisualStyleBackColor = True
        Me.CF18.Visible = False
        '
        'CF17
        '
        Me.CF17.AutoSize = True
        Me.CF17.Location = New System.Drawing.Point(19, 193)
        Me.CF17.Name = "CF17"
        Me.CF17.Size = New System.Drawing.Size(15, 14)
        Me.CF17.TabIndex = 44
        Me.CF17.UseVisualStyleBackColor = True
        Me.CF17.Visible = False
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
        'F22
        '
        Me.F22.Image = My.Resources.Resources.F22
        Me.F22.Location = New System.Drawing.Point(205, 210)
        Me.F22.Name = "F22"
        Me.F22.Size = New System.Drawing.Size(140, 197)
        Me.F22.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.F22.TabIndex = 34
        Me.F22.TabStop = False
        '
        'F20
        '
        Me.F20.Image = My.Resources.Resources.F20
        Me.F20.Location = New System.Drawing.Point(547, 8)
        Me.F20.Name = "F20"
        Me.F20.Size = New System.Drawing.Size(140, 199)
        Me.F20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.F20.TabIndex = 33
        Me.F20.TabStop = False
        '
        'F24
        '
        Me.F24.Image = My.Resources.Resources.F24
        Me.F24.Location = New System.Drawing.Point(547, 211)
        Me.F24.Name = "F24"
        Me.F24.Size = New System.Drawing.Size(140, 196)
        Me.F24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.F24.TabIndex = 32
        Me.F24.TabStop = False
        '
        'F23
        '
        Me.F23.Image = My.Resources.Resources.F23
        Me.F23.Location = New System.Drawing.Point(375, 210)
        Me.F23.Name = "F23"
        Me.F23.Size = New System.Drawing.Size(140, 197)
        Me.F23.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.F23.TabIndex = 31
        Me.F23.TabStop = False
        '
        'F21
        '
        Me.F21.Image = My.Resources.Resources.F21
        Me.F21.Location = New System.Drawing.Point(36, 210)
        Me.F21.Name = "F21"
        Me.F21.Size = New System.Drawing.Size(140, 197)
        Me.F21.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.F21.TabIndex = 30
        Me.F21.TabStop = False
        '
        'F19
        '
        Me.F19.Image = My.Resources.Resources.F19
        Me.F19.Location = New System.Drawing.Point(374, 12)
        Me.F19.Name = "F19"
        Me.F19.Size = New System.Drawing.Size(140, 195)
        Me.F19.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.F19.TabIndex = 28
        Me.F19.TabStop = False
        '
        'F18
        '
        Me.F18.Image = My.Resources.Resources.F18
        Me.F18.Location = New System.Drawing.Point(205, 12)
        Me.F18.Name = "F18"
        Me.F18.Size = New System.Drawing.Size(140, 195)
        Me.F18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.F18.TabIndex = 27
        Me.F18.TabStop = False
        '
        'F17
        '
        Me.F17.Image = My.Resources.Resources.F17
        Me.F17.Location = New System.Drawing.Point(36, 12)
        Me.F17.Name = "F17"
        Me.F17.Size = New System.Drawing.Size(140, 195)
        Me.F17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.F17.TabIndex = 26
        Me.F17.TabStop = False
        '
        'FateLine3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Bisque
        Me.ClientSize = New System.Drawing.Size(710, 510)
        Me.Controls.Add(Me.BtnPrv)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblHdng)
        Me.Controls.Add(Me.BtnClose)
        Me.Controls.Add(Me.CF24)
        Me.Controls.Add(Me.CF23)
        Me.Controls.Add(Me.CF22)
        Me.Controls.Add(Me.CF21)
        Me.Controls.Add(Me.CF20)
        Me.Controls.Add(Me.CF19)
        Me.Controls.Add(Me.CF18)
        Me.Controls.Add(Me.CF17)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.btnNxt)
        Me.Controls.Add(Me.F22)
        Me.Controls.Add(Me.F20)
        Me.Controls.Add(Me.F24)
        Me.Controls.Add(Me.F23)
        Me.Controls.Add(Me.F21)
        Me.Controls.Add(Me.F19)
        Me.Controls.Add(Me.F18)
        Me.Controls.Add(Me.F17)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.Name = "FateLine3"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " "
        CType(Me.F22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.F20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.F24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.F23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.F21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.F19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.F18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.F17, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnNxt As System.Windows.Forms.Button
    Friend WithEvents F22 As System.Windows.Forms.PictureBox
    Friend WithEvents F20 As System.Windows.Forms.PictureBox
    Friend WithEvents F24 As System.Windows.Forms.PictureBox
    Friend WithEvents F23 As System.Windows.Forms.PictureBox
    Friend WithEvents F21 As System.Windows.Forms.PictureBox
    Friend WithEvents F19 As System.Windows.Forms.PictureBox
    Friend WithEvents F17 As System.Windows.Forms.PictureBox
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents CF24 As System.Windows.Forms.CheckBox
    Friend WithEvents CF23 As System.Windows.Forms.CheckBox
    Friend WithEvents CF22 As System.Windows.Forms.CheckBox
    Friend WithEvents CF21 As System.Windows.Forms.CheckBox
    Friend WithEvents CF20 As System.Windows.Forms.CheckBox
    Friend WithEvents CF19 As System.Windows.Forms.CheckBox
    Friend WithEvents CF18 As System.Windows.Forms.CheckBox
    Friend WithEvents CF17 As System.Windows.Forms.CheckBox
    Friend WithEvents BtnClose As System.Windows.Forms.Button
    Friend WithEvents lblHdng As System.Windows.Forms.Label
    Friend WithEvents F18 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BtnPrv As System.Windows.Forms.Button
End Class
