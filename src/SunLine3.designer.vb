<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SunLine3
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
        Me.CS24 = New System.Windows.Forms.CheckBox
        Me.CS23 = New System.Windows.Forms.CheckBox
        Me.CS22 = New System.Windows.Forms.CheckBox
        Me.CS21 = New System.Windows.Forms.CheckBox
        Me.CS20 = New System.Windows.Forms.CheckBox
        Me.CS19 = New System.Windows.Forms.CheckBox
        Me.CS18 = New System.Windows.Forms.CheckBox
        Me.CS17 = New System.Windows.Forms.CheckBox
        Me.BtnClose = New System.Windows.Forms.Button
        Me.lblHdng = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.BtnPrv = New System.Windows.Forms.Button
        Me.S22 = New System.Windows.Forms.PictureBox
        Me.S20 = New System.Windows.Forms.PictureBox
        Me.S24 = New System.Windows.Forms.PictureBox
        Me.S23 = New System.Windows.Forms.PictureBox
        Me.S21 = New System.Windows.Forms.PictureBox
        Me.S19 = New System.Windows.Forms.PictureBox
        Me.S18 = New System.Windows.Forms.PictureBox
        Me.S17 = New System.Windows.Forms.PictureBox
        CType(Me.S22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.S20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.S24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.S23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.S21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.S19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.S18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.S17, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'CS24
        '
        Me.CS24.AutoSize = True
        Me.CS24.Location = New System.Drawing.Point(528, 391)
        Me.CS24.Name = "CS24"
        Me.CS24.Size = New System.Drawing.Size(15, 14)
        Me.CS24.TabIndex = 51
        Me.CS24.UseVisualStyleBackColor = True
        Me.CS24.Visible = False
        '
        'CS23
        '
        Me.CS23.AutoSize = True
        Me.CS23.Location = New System.Drawing.Point(355, 391)
        Me.CS23.Name = "CS23"
        Me.CS23.Size = New System.Drawing.Size(15, 14)
        Me.CS23.TabIndex = 50
        Me.CS23.UseVisualStyleBackColor = True
        Me.CS23.Visible = False
        '
        'CS22
        '
        Me.CS22.AutoSize = True
        Me.CS22.Location = New System.Drawing.Point(187, 391)
        Me.CS22.Name = "CS22"
        Me.CS22.Size = New System.Drawing.Size(15, 14)
        Me.CS22.TabIndex = 49
        Me.CS22.UseVisualStyleBackColor = True
        Me.CS22.Visible = False
        '
        'CS21
        '
        Me.CS21.AutoSize = True
        Me.CS21.Location = New System.Drawing.Point(19, 391)
        Me.CS21.Name = "CS21"
        Me.CS21.Size = New System.Drawing.Size(15, 14)
        Me.CS21.TabIndex = 48
        Me.CS21.UseVisualStyleBackColor = True
        Me.CS21.Visible = False
        '
        'CS20
        '
        Me.CS20.AutoSize = True
        Me.CS20.Location = New System.Drawing.Point(528, 193)
        Me.CS20.Name = "CS20"
        Me.CS20.Size = New System.Drawing.Size(15, 14)
        Me.CS20.TabIndex = 47
        Me.CS20.UseVisualStyleBackColor = True
        Me.CS20.Visible = False
        '
        'CS19
        '
        Me.CS19.AutoSize = True
        Me.CS19.Location = New System.Drawing.Point(355, 193)
        Me.CS19.Name = "CS19"
        Me.CS19.Size = New System.Drawing.Size(15, 14)
        Me.CS19.TabIndex = 46
        Me.CS19.UseVisualStyleBackColor = True
        Me.CS19.Visible = False
        '
        'CS18
        '
        Me.CS18.AutoSize = True
        Me.CS18.Location = New System.Drawing.Point(187, 193)
        Me.CS18.Name = "CS18"
        Me.CS18.Size = New System.Drawing.Size(15, 14)
        Me.CS18.TabIndex = 45
        Me.CS18.UseVisualStyleBackColor = True
        Me.CS18.Visible = False
        '
        'CS17
        '
        Me.CS17.AutoSize = True
        Me.CS17.Location = New System.Drawing.Point(19, 193)
        Me.CS17.Name = "CS17"
        Me.CS17.Size = New System.Drawing.Size(15, 14)
        Me.CS17.TabIndex = 44
        Me.CS17.UseVisualStyleBackColor = True
        Me.CS17.Visible = False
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
        Me.Label1.Size = New System.Drawing.Size(65, 15)
        Me.Label1.TabIndex = 61
        Me.Label1.Text = "Sun Lines"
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
        'S22
        '
        Me.S22.Image = My.Resources.Resources.S22
        Me.S22.Location = New System.Drawing.Point(205, 210)
        Me.S22.Name = "S22"
        Me.S22.Size = New System.Drawing.Size(140, 197)
        Me.S22.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.S22.TabIndex = 34
        Me.S22.TabStop = False
        '
        'S20
        '
        Me.S20.Image = My.Resources.Resources.S20
        Me.S20.Location = New System.Drawing.Point(547, 8)
        Me.S20.Name = "S20"
        Me.S20.Size = New System.Drawing.Size(140, 199)
        Me.S20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.S20.TabIndex = 33
        Me.S20.TabStop = False
        '
        'S24
        '
        Me.S24.Image = My.Resources.Resources.S24
        Me.S24.Location = New System.Drawing.Point(547, 211)
        Me.S24.Name = "S24"
        Me.S24.Size = New System.Drawing.Size(140, 196)
        Me.S24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.S24.TabIndex = 32
        Me.S24.TabStop = False
        '
        'S23
        '
        Me.S23.Image = My.Resources.Resources.S23
        Me.S23.Location = New System.Drawing.Point(375, 210)
        Me.S23.Name = "S23"
        Me.S23.Size = New System.Drawing.Size(140, 197)
        Me.S23.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.S23.TabIndex = 31
        Me.S23.TabStop = False
        '
        'S21
        '
        Me.S21.Image = My.Resources.Resources.S21
        Me.S21.Location = New System.Drawing.Point(36, 210)
        Me.S21.Name = "S21"
        Me.S21.Size = New System.Drawing.Size(140, 197)
        Me.S21.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.S21.TabIndex = 30
        Me.S21.TabStop = False
        '
        'S19
        '
        Me.S19.Image = My.Resources.Resources.S19
        Me.S19.Location = New System.Drawing.Point(374, 12)
        Me.S19.Name = "S19"
        Me.S19.Size = New System.Drawing.Size(140, 195)
        Me.S19.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.S19.TabIndex = 28
        Me.S19.TabStop = False
        '
        'S18
        '
        Me.S18.Image = My.Resources.Resources.S18
        Me.S18.Location = New System.Drawing.Point(205, 12)
        Me.S18.Name = "S18"
        Me.S18.Size = New System.Drawing.Size(140, 195)
        Me.S18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.S18.TabIndex = 27
        Me.S18.TabStop = False
        '
        'S17
        '
        Me.S17.Image = My.Resources.Resources.S17
        Me.S17.Location = New System.Drawing.Point(36, 12)
        Me.S17.Name = "S17"
        Me.S17.Size = New System.Drawing.Size(140, 195)
        Me.S17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.S17.TabIndex = 26
        Me.S17.TabStop = False
        '
        'SunLine3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Bisque
        Me.ClientSize = New System.Drawing.Size(710, 510)
        Me.Controls.Add(Me.BtnPrv)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblHdng)
        Me.Controls.Add(Me.BtnClose)
        Me.Controls.Add(Me.CS24)
        Me.Controls.Add(Me.CS23)
        Me.Controls.Add(Me.CS22)
        Me.Controls.Add(Me.CS21)
        Me.Controls.Add(Me.CS20)
        Me.Controls.Add(Me.CS19)
        Me.Controls.Add(Me.CS18)
        Me.Controls.Add(Me.CS17)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.btnNxt)
        Me.Controls.Add(Me.S22)
        Me.Controls.Add(Me.S20)
        Me.Controls.Add(Me.S24)
        Me.Controls.Add(Me.S23)
        Me.Controls.Add(Me.S21)
        Me.Controls.Add(Me.S19)
        Me.Controls.Add(Me.S18)
        Me.Controls.Add(Me.S17)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.Name = "SunLine3"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " "
        CType(Me.S22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.S20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.S24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.S23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.S21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.S19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.S18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.S17, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnNxt As System.Windows.Forms.Button
    Friend WithEvents S22 As System.Windows.Forms.PictureBox
    Friend WithEvents S20 As System.Windows.Forms.PictureBox
    Friend WithEvents S24 As System.Windows.Forms.PictureBox
    Friend WithEvents S23 As System.Windows.Forms.PictureBox
    Friend WithEvents S21 As System.Windows.Forms.PictureBox
    Friend WithEvents S19 As System.Windows.Forms.PictureBox
    Friend WithEvents S17 As System.Windows.Forms.PictureBox
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents CS24 As System.Windows.Forms.CheckBox
    Friend WithEvents CS23 As System.Windows.Forms.CheckBox
    Friend WithEvents CS22 As System.Windows.Forms.CheckBox
    Friend WithEvents CS21 As System.Windows.Forms.CheckBox
    Friend WithEvents CS20 As System.Windows.Forms.CheckBox
    Friend WithEvents CS19 As System.Windows.Forms.CheckBox
    Friend WithEvents CS18 As System.Windows.Forms.CheckBox
    Friend WithEvents CS17 As System.Windows.Forms.CheckBox
    Friend WithEvents BtnClose As System.Windows.Forms.Button
    Friend WithEvents lblHdng As System.Windows.Forms.Label
    Friend WithEvents S18 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BtnPrv As System.Windows.Forms.Button
End Class
