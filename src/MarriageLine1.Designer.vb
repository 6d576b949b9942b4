<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MarriageLine1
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
        Me.CV7 = New System.Windows.Forms.CheckBox
        Me.CV6 = New System.Windows.Forms.CheckBox
        Me.CV5 = New System.Windows.Forms.CheckBox
        Me.CV4 = New System.Windows.Forms.CheckBox
        Me.CV3 = New System.Windows.Forms.CheckBox
        Me.CV2 = New System.Windows.Forms.CheckBox
        Me.CV1 = New System.Windows.Forms.CheckBox
        Me.BtnClose = New System.Windows.Forms.Button
        Me.lblHdng = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.BtnPrv = New System.Windows.Forms.Button
        Me.btnNxt = New System.Windows.Forms.Button
        Me.V6 = New System.Windows.Forms.PictureBox
        Me.V4 = New System.Windows.Forms.PictureBox
        Me.V7 = New System.Windows.Forms.PictureBox
        Me.V5 = New System.Windows.Forms.PictureBox
        Me.V3 = New System.Windows.Forms.PictureBox
        Me.V2 = New System.Windows.Forms.PictureBox
        Me.V1 = New System.Windows.Forms.PictureBox
        CType(Me.V6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.V4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.V7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.V5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.V3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.V2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.V1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RichTextBox1
        '
        Me.RichTextBox1.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.RichTextBox1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox1.ForeColor = System.Drawing.Color.Blue
        Me.RichTextBox1.Location = New System.Drawing.Point(64, 429)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.ReadOnly = True
        Me.RichTextBox1.Size = New System.Drawing.Size(576, 74)
        Me.RichTextBox1.TabIndex = 37
        Me.RichTextBox1.Text = ""
        '
        'CV7
        '
        Me.CV7.AutoSize = True
        Me.CV7.Location = New System.Drawing.Point(438, 391)
        Me.CV7.Name = "CV7"
        Me.CV7.Size = New System.Drawing.Size(15, 14)
        Me.CV7.TabIndex = 50
        Me.CV7.UseVisualStyleBackColor = True
        Me.CV7.Visible = False
        '
        'CV6
        '
        Me.CV6.AutoSize = True
        Me.CV6.Location = New System.Drawing.Point(270, 391)
        Me.CV6.Name = "CV6"
        Me.CV6.Size = New System.Drawing.Size(15, 14)
        Me.CV6.TabIndex = 49
        Me.CV6.UseVisualStyleBackColor = True
        Me.CV6.Visible = False
        '
        'CV5
        '
        Me.CV5.AutoSize = True
        Me.CV5.Location = New System.Drawing.Point(102, 391)
        Me.CV5.Name = "CV5"
        Me.CV5.Size = New System.Drawing.Size(15, 14)
        Me.CV5.TabIndex = 48
        Me.CV5.UseVisualStyleBackColor = True
        Me.CV5.Visible = False
        '
        'CV4
        '
        Me.CV4.AutoSize = True
        Me.CV4.Location = New System.Drawing.Point(528, 193)
        Me.CV4.Name = "CV4"
        Me.CV4.Size = New System.Drawing.Size(15, 14)
        Me.CV4.TabIndex = 47
        Me.CV4.UseVisualStyleBackColor = True
        Me.CV4.Visible = False
        '
        'CV3
        '
        Me.CV3.AutoSize = True
        Me.CV3.Location = New System.Drawing.Point(355, 193)
        Me.CV3.Name = "CV3"
        Me.CV3.Size = New System.Drawing.Size(15, 14)
        Me.CV3.TabIndex = 46
        Me.CV3.UseVisualStyleBackColor = True
        Me.CV3.Visible = False
        '
        'CV2
        '
        Me.CV2.AutoSize = True
        Me.CV2.Location = New System.Drawing.Point(187, 193)
        Me.CV2.Name = "CV2"
        Me.CV2.Size = New System.Drawing.Size(15, 14)
        Me.CV2.TabIndex = 45
        Me.CV2.UseVisualStyleBackColor = True
        Me.CV2.Visible = False
        '
        'CV1
        '
        Me.CV1.AutoSize = True
        Me.CV1.Location = New System.Drawing.Point(19, 193)
        Me.CV1.Name = "CV1"
        Me.CV1.Size = New System.Drawing.Size(15, 14)
        Me.CV1.TabIndex = 44
        Me.CV1.UseVisualStyleBackColor = True
        Me.CV1.Visible = False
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
        Me.Label1.Size = New System.Drawing.Size(92, 15)
        Me.Label1.TabIndex = 61
        Me.Label1.Text = "Marriage Lines"
        '
        'BtnPrv
        '
        Me.BtnPrv.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.BtnPrv.Font = New System.Drawing.Font("Comic Sans MS", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPrv.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.BtnPrv.Location = New System.Drawing.Point(3, 429)
        Me.BtnPrv.Name = "BtnPrv"
        Me.BtnPrv.Size = New System.Drawing.Size(57, 74)
        Me.BtnPrv.TabIndex = 66
        Me.BtnPrv.Text = "Tra-vel Line"
        Me.BtnPrv.UseVisualStyleBackColor = False
        '
        'btnNxt
        '
        Me.btnNxt.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btnNxt.Font = New System.Drawing.Font("Comic Sans MS", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNxt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnNxt.Location = New System.Drawing.Point(646, 429)
        Me.btnNxt.Name = "btnNxt"
        Me.btnNxt.Size = New System.Drawing.Size(61, 71)
        Me.btnNxt.TabIndex = 67
        Me.btnNxt.Text = "Intu-ition Line"
        Me.btnNxt.UseVisualStyleBackColor = False
        '
        'V6
        '
        Me.V6.Image = My.Resources.Resources.V6
        Me.V6.Location = New System.Drawing.Point(288, 210)
        Me.V6.Name = "V6"
        Me.V6.Size = New System.Drawing.Size(140, 197)
        Me.V6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.V6.TabIndex = 34
        Me.V6.TabStop = False
        '
        'V4
        '
        Me.V4.Image = My.Resources.Resources.V4
        Me.V4.Location = New System.Drawing.Point(547, 8)
        Me.V4.Name = "V4"
        Me.V4.Size = New System.Drawing.Size(140, 199)
        Me.V4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.V4.TabIndex = 33
        Me.V4.TabStop = False
        '
        'V7
        '
        Me.V7.Image = My.Resources.Resources.V7
        Me.V7.Location = New System.Drawing.Point(458, 210)
        Me.V7.Name = "V7"
        Me.V7.Size = New System.Drawing.Size(140, 197)
        Me.V7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.V7.TabIndex = 31
        Me.V7.TabStop = False
        '
        'V5
        '
        Me.V5.Image = My.Resources.Resources.V5
        Me.V5.Location = New System.Drawing.Point(119, 210)
        Me.V5.Name = "V5"
        Me.V5.Size = New System.Drawing.Size(140, 197)
        Me.V5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.V5.TabIndex = 30
        Me.V5.TabStop = False
        '
        'V3
        '
        Me.V3.Image = My.Resources.Resources.V3
        Me.V3.Location = New System.Drawing.Point(374, 12)
        Me.V3.Name = "V3"
        Me.V3.Size = New System.Drawing.Size(140, 195)
        Me.V3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.V3.TabIndex = 28
        Me.V3.TabStop = False
        '
        'V2
        '
        Me.V2.Image = My.Resources.Resources.V2
        Me.V2.Location = New System.Drawing.Point(205, 12)
        Me.V2.Name = "V2"
        Me.V2.Size = New System.Drawing.Size(140, 195)
        Me.V2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.V2.TabIndex = 27
        Me.V2.TabStop = False
        '
        'V1
        '
        Me.V1.Image = My.Resources.Resources.V1
        Me.V1.Location = New System.Drawing.Point(36, 12)
        Me.V1.Name = "V1"
        Me.V1.Size = New System.Drawing.Size(140, 195)
        Me.V1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.V1.TabIndex = 26
        Me.V1.TabStop = False
        '
        'MarriageLine1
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
        Me.Controls.Add(Me.CV7)
        Me.Controls.Add(Me.CV6)
        Me.Controls.Add(Me.CV5)
        Me.Controls.Add(Me.CV4)
        Me.Controls.Add(Me.CV3)
        Me.Controls.Add(Me.CV2)
        Me.Controls.Add(Me.CV1)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.V6)
        Me.Controls.Add(Me.V4)
        Me.Controls.Add(Me.V7)
        Me.Controls.Add(Me.V5)
        Me.Controls.Add(Me.V3)
        Me.Controls.Add(Me.V2)
        Me.Controls.Add(Me.V1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.Name = "MarriageLine1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " "
        CType(Me.V6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.V4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.V7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.V5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.V3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.V2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.V1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents V4 As System.Windows.Forms.PictureBox
    Friend WithEvents V7 As System.Windows.Forms.PictureBox
    Friend WithEvents V5 As System.Windows.Forms.PictureBox
    Friend WithEvents V3 As System.Windows.Forms.PictureBox
    Friend WithEvents V1 As System.Windows.Forms.PictureBox
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents CV7 As System.Windows.Forms.CheckBox
    Friend WithEvents CV6 As System.Windows.Forms.CheckBox
    Friend WithEvents CV5 As System.Windows.Forms.CheckBox
    Friend WithEvents CV4 As System.Windows.Forms.CheckBox
    Friend WithEvents CV3 As System.Windows.Forms.CheckBox
    Friend WithEvents CV2 As System.Windows.Forms.CheckBox
    Friend WithEvents CV1 As System.Windows.Forms.CheckBox
    Friend WithEvents BtnClose As System.Windows.Forms.Button
    Friend WithEvents lblHdng As System.Windows.Forms.Label
    Friend WithEvents V2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BtnPrv As System.Windows.Forms.Button
    Friend WithEvents V6 As System.Windows.Forms.PictureBox
    Friend WithEvents btnNxt As System.Windows.Forms.Button
End Class
