<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MountOfJupiter2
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
        Me.CJ12 = New System.Windows.Forms.CheckBox
        Me.CJ11 = New System.Windows.Forms.CheckBox
        Me.CJ10 = New System.Windows.Forms.CheckBox
        Me.CJ9 = New System.Windows.Forms.CheckBox
        Me.BtnClose = New System.Windows.Forms.Button
        Me.lblHdng = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.BtnPrv = New System.Windows.Forms.Button
        Me.J12 = New System.Windows.Forms.PictureBox
        Me.J11 = New System.Windows.Forms.PictureBox
        Me.J10 = New System.Windows.Forms.PictureBox
        Me.J9 = New System.Windows.Forms.PictureBox
        Me.btnNxt = New System.Windows.Forms.Button
        CType(Me.J12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.J11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.J10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.J9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        'CJ12
        '
        Me.CJ12.AutoSize = True
        Me.CJ12.Location = New System.Drawing.Point(522, 236)
        Me.CJ12.Name = "CJ12"
        Me.CJ12.Size = New System.Drawing.Size(15, 14)
        Me.CJ12.TabIndex = 47
        Me.CJ12.UseVisualStyleBackColor = True
        Me.CJ12.Visible = False
        '
        'CJ11
        '
        Me.CJ11.AutoSize = True
        Me.CJ11.Location = New System.Drawing.Point(349, 236)
        Me.CJ11.Name = "CJ11"
        Me.CJ11.Size = New System.Drawing.Size(15, 14)
        Me.CJ11.TabIndex = 46
        Me.CJ11.UseVisualStyleBackColor = True
        Me.CJ11.Visible = False
        '
        'CJ10
        '
        Me.CJ10.AutoSize = True
        Me.CJ10.Location = New System.Drawing.Point(181, 236)
        Me.CJ10.Name = "CJ10"
        Me.CJ10.Size = New System.Drawing.Size(15, 14)
        Me.CJ10.TabIndex = 45
        Me.CJ10.UseVisualStyleBackColor = True
        Me.CJ10.Visible = False
        '
        'CJ9
        '
        Me.CJ9.AutoSize = True
        Me.CJ9.Location = New System.Drawing.Point(13, 236)
        Me.CJ9.Name = "CJ9"
        Me.CJ9.Size = New System.Drawing.Size(15, 14)
        Me.CJ9.TabIndex = 44
        Me.CJ9.UseVisualStyleBackColor = True
        Me.CJ9.Visible = False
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
        Me.Label1.Size = New System.Drawing.Size(103, 15)
        Me.Label1.TabIndex = 61
        Me.Label1.Text = "Mount Of Jupiter"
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
        'J12
        '
        Me.J12.Image = My.Resources.Resources.J12
        Me.J12.Location = New System.Drawing.Point(541, 51)
        Me.J12.Name = "J12"
        Me.J12.Size = New System.Drawing.Size(140, 199)
        Me.J12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.J12.TabIndex = 33
        Me.J12.TabStop = False
        '
        'J11
        '
        Me.J11.Image = My.Resources.Resources.J11
        Me.J11.Location = New System.Drawing.Point(368, 55)
        Me.J11.Name = "J11"
        Me.J11.Size = New System.Drawing.Size(140, 195)
        Me.J11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.J11.TabIndex = 28
        Me.J11.TabStop = False
        '
        'J10
        '
        Me.J10.Image = My.Resources.Resources.J10
        Me.J10.Location = New System.Drawing.Point(199, 55)
        Me.J10.Name = "J10"
        Me.J10.Size = New System.Drawing.Size(140, 195)
        Me.J10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.J10.TabIndex = 27
        Me.J10.TabStop = False
        '
        'J9
        '
        Me.J9.Image = My.Resources.Resources.J9
        Me.J9.Location = New System.Drawing.Point(30, 55)
        Me.J9.Name = "J9"
        Me.J9.Size = New System.Drawing.Size(140, 195)
        Me.J9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.J9.TabIndex = 26
        Me.J9.TabStop = False
        '
        'btnNxt
        '
        Me.btnNxt.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btnNxt.Font = New System.Drawing.Font("Comic Sans MS", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNxt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnNxt.Location = New System.Drawing.Point(641, 429)
        Me.btnNxt.Name = "btnNxt"
        Me.btnNxt.Size = New System.Drawing.Size(69, 78)
        Me.btnNxt.TabIndex = 68
        Me.btnNxt.Text = "Mount Of Saturn"
        Me.btnNxt.UseVisualStyleBackColor = False
        '
        'MountOfJupiter2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Bisque
        Me.ClientSize = New System.Drawing.Size(710, 510)
        Me.Controls.Add(Me.btnNxt)
        Me.Controls.Add(Me.BtnPrv)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblHdng)
        Me.Controls.Add(Me.BtnClose)
        Me.Controls.Add(Me.CJ12)
        Me.Controls.Add(Me.CJ11)
        Me.Controls.Add(Me.CJ10)
        Me.Controls.Add(Me.CJ9)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.J12)
        Me.Controls.Add(Me.J11)
        Me.Controls.Add(Me.J10)
        Me.Controls.Add(Me.J9)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.Name = "MountOfJupiter2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " "
        CType(Me.J12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.J11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.J10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.J9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents J12 As System.Windows.Forms.PictureBox
    Friend WithEvents J11 As System.Windows.Forms.PictureBox
    Friend WithEvents J9 As System.Windows.Forms.PictureBox
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents CJ12 As System.Windows.Forms.CheckBox
    Friend WithEvents CJ11 As System.Windows.Forms.CheckBox
    Friend WithEvents CJ10 As System.Windows.Forms.CheckBox
    Friend WithEvents CJ9 As System.Windows.Forms.CheckBox
    Friend WithEvents BtnClose As System.Windows.Forms.Button
    Friend WithEvents lblHdng As System.Windows.Forms.Label
    Friend WithEvents J10 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BtnPrv As System.Windows.Forms.Button
    Friend WithEvents btnNxt As System.Windows.Forms.Button
End Class
