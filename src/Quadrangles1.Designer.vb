<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Quadrangles1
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
        Me.CQ6 = New System.Windows.Forms.CheckBox
        Me.CQ5 = New System.Windows.Forms.CheckBox
        Me.CQ4 = New System.Windows.Forms.CheckBox
        Me.CQ3 = New System.Windows.Forms.CheckBox
        Me.CQ2 = New System.Windows.Forms.CheckBox
        Me.CQ1 = New System.Windows.Forms.CheckBox
        Me.BtnClose = New System.Windows.Forms.Button
        Me.lblHdng = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.BtnPrv = New System.Windows.Forms.Button
        Me.btnNxt = New System.Windows.Forms.Button
        Me.Q6 = New System.Windows.Forms.PictureBox
        Me.Q4 = New System.Windows.Forms.PictureBox
        Me.Q5 = New System.Windows.Forms.PictureBox
        Me.Q3 = New System.Windows.Forms.PictureBox
        Me.Q2 = New System.Windows.Forms.PictureBox
        Me.Q1 = New System.Windows.Forms.PictureBox
        CType(Me.Q6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Q4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Q5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Q3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Q2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Q1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RichTextBox1
        '
        Me.RichTextBox1.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.RichTextBox1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox1.ForeColor = System.Drawing.Color.Blue
        Me.RichTextBox1.Location = New System.Drawing.Point(66, 429)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.ReadOnly = True
        Me.RichTextBox1.Size = New System.Drawing.Size(576, 74)
        Me.RichTextBox1.TabIndex = 37
        Me.RichTextBox1.Text = ""
        '
        'CQ6
        '
        Me.CQ6.AutoSize = True
        Me.CQ6.Location = New System.Drawing.Point(356, 394)
        Me.CQ6.Name = "CQ6"
        Me.CQ6.Size = New System.Drawing.Size(15, 14)
        Me.CQ6.TabIndex = 49
        Me.CQ6.UseVisualStyleBackColor = True
        Me.CQ6.Visible = False
        '
        'CQ5
        '
        Me.CQ5.AutoSize = True
        Me.CQ5.Location = New System.Drawing.Point(188, 394)
        Me.CQ5.Name = "CQ5"
        Me.CQ5.Size = New System.Drawing.Size(15, 14)
        Me.CQ5.TabIndex = 48
        Me.CQ5.UseVisualStyleBackColor = True
        Me.CQ5.Visible = False
        '
        'CQ4
        '
        Me.CQ4.AutoSize = True
        Me.CQ4.Location = New System.Drawing.Point(528, 193)
        Me.CQ4.Name = "CQ4"
        Me.CQ4.Size = New System.Drawing.Size(15, 14)
        Me.CQ4.TabIndex = 47
        Me.CQ4.UseVisualStyleBackColor = True
        Me.CQ4.Visible = False
        '
        'CQ3
        '
        Me.CQ3.AutoSize = True
        Me.CQ3.Location = New System.Drawing.Point(355, 193)
        Me.CQ3.Name = "CQ3"
        Me.CQ3.Size = New System.Drawing.Size(15, 14)
        Me.CQ3.TabIndex = 46
        Me.CQ3.UseVisualStyleBackColor = True
        Me.CQ3.Visible = False
        '
        'CQ2
        '
        Me.CQ2.AutoSize = True
        Me.CQ2.Location = New System.Drawing.Point(187, 193)
        Me.CQ2.Name = "CQ2"
        Me.CQ2.Size = New System.Drawing.Size(15, 14)
        Me.CQ2.TabIndex = 45
        Me.CQ2.UseVisualStyleBackColor = True
        Me.CQ2.Visible = False
        '
        'CQ1
        '
        Me.CQ1.AutoSize = True
        Me.CQ1.Location = New System.Drawing.Point(19, 193)
        Me.CQ1.Name = "CQ1"
        Me.CQ1.Size = New System.Drawing.Size(15, 14)
        Me.CQ1.TabIndex = 44
        Me.CQ1.UseVisualStyleBackColor = True
        Me.CQ1.Visible = False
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
        Me.Label1.Size = New System.Drawing.Size(80, 15)
        Me.Label1.TabIndex = 61
        Me.Label1.Text = "Quadrangles"
        '
        'BtnPrv
        '
        Me.BtnPrv.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.BtnPrv.Font = New System.Drawing.Font("Comic Sans MS", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPrv.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.BtnPrv.Location = New System.Drawing.Point(0, 429)
        Me.BtnPrv.Name = "BtnPrv"
        Me.BtnPrv.Size = New System.Drawing.Size(67, 74)
        Me.BtnPrv.TabIndex = 66
        Me.BtnPrv.Text = "Mount Of Moon"
        Me.BtnPrv.UseVisualStyleBackColor = False
        Me.BtnPrv.Visible = False
        '
        'btnNxt
        '
        Me.btnNxt.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btnNxt.Font = New System.Drawing.Font("Comic Sans MS", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNxt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnNxt.Location = New System.Drawing.Point(646, 429)
        Me.btnNxt.Name = "btnNxt"
        Me.btnNxt.Size = New System.Drawing.Size(64, 74)
        Me.btnNxt.TabIndex = 67
        Me.btnNxt.Text = "Trian-gles"
        Me.btnNxt.UseVisualStyleBackColor = False
        '
        'Q6
        '
        Me.Q6.Image = My.Resources.Resources.Q6
        Me.Q6.Location = New System.Drawing.Point(374, 213)
        Me.Q6.Name = "Q6"
        Me.Q6.Size = New System.Drawing.Size(140, 197)
        Me.Q6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.Q6.TabIndex = 34
        Me.Q6.TabStop = False
        '
        'Q4
        '
        Me.Q4.Image = My.Resources.Resources.Q4
        Me.Q4.Location = New System.Drawing.Point(547, 8)
        Me.Q4.Name = "Q4"
        Me.Q4.Size = New System.Drawing.Size(140, 199)
        Me.Q4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.Q4.TabIndex = 33
        Me.Q4.TabStop = False
        '
        'Q5
        '
        Me.Q5.Image = My.Resources.Resources.Q5
        Me.Q5.Location = New System.Drawing.Point(205, 213)
        Me.Q5.Name = "Q5"
        Me.Q5.Size = New System.Drawing.Size(140, 197)
        Me.Q5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.Q5.TabIndex = 30
        Me.Q5.TabStop = False
        '
        'Q3
        '
        Me.Q3.Image = My.Resources.Resources.Q3
        Me.Q3.Location = New System.Drawing.Point(374, 12)
        Me.Q3.Name = "Q3"
        Me.Q3.Size = New System.Drawing.Size(140, 195)
        Me.Q3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.Q3.TabIndex = 28
        Me.Q3.TabStop = False
        '
        'Q2
        '
        Me.Q2.Image = My.Resources.Resources.Q2
        Me.Q2.Location = New System.Drawing.Point(205, 12)
        Me.Q2.Name = "Q2"
        Me.Q2.Size = New System.Drawing.Size(140, 195)
        Me.Q2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.Q2.TabIndex = 27
        Me.Q2.TabStop = False
        '
        'Q1
        '
        Me.Q1.Image = My.Resources.Resources.Q1
        Me.Q1.Location = New System.Drawing.Point(36, 12)
        Me.Q1.Name = "Q1"
        Me.Q1.Size = New System.Drawing.Size(140, 195)
        Me.Q1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.Q1.TabIndex = 26
        Me.Q1.TabStop = False
        '
        'Quadrangles1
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
        Me.Controls.Add(Me.CQ6)
        Me.Controls.Add(Me.CQ5)
        Me.Controls.Add(Me.CQ4)
        Me.Controls.Add(Me.CQ3)
        Me.Controls.Add(Me.CQ2)
        Me.Controls.Add(Me.CQ1)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.Q6)
        Me.Controls.Add(Me.Q4)
        Me.Controls.Add(Me.Q5)
        Me.Controls.Add(Me.Q3)
        Me.Controls.Add(Me.Q2)
        Me.Controls.Add(Me.Q1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.Name = "Quadrangles1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " "
        CType(Me.Q6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Q4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Q5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Q3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Q2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Q1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Q4 As System.Windows.Forms.PictureBox
    Friend WithEvents Q5 As System.Windows.Forms.PictureBox
    Friend WithEvents Q3 As System.Windows.Forms.PictureBox
    Friend WithEvents Q1 As System.Windows.Forms.PictureBox
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents CQ6 As System.Windows.Forms.CheckBox
    Friend WithEvents CQ5 As System.Windows.Forms.CheckBox
    Friend WithEvents CQ4 As System.Windows.Forms.CheckBox
    Friend WithEvents CQ3 As System.Windows.Forms.CheckBox
    Friend WithEvents CQ2 As System.Windows.Forms.CheckBox
    Friend WithEvents CQ1 As System.Windows.Forms.CheckBox
    Friend WithEvents BtnClose As System.Windows.Forms.Button
    Friend WithEvents lblHdng As System.Windows.Forms.Label
    Friend WithEvents Q2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BtnPrv As System.Windows.Forms.Button
    Friend WithEvents Q6 As System.Windows.Forms.PictureBox
    Friend WithEvents btnNxt As System.Windows.Forms.Button
End Class
