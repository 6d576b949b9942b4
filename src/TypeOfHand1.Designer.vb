<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TypeOfHand1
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
        Me.CY8 = New System.Windows.Forms.CheckBox()
        Me.CY7 = New System.Windows.Forms.CheckBox()
        Me.CY6 = New System.Windows.Forms.CheckBox()
        Me.CY5 = New System.Windows.Forms.CheckBox()
        Me.CY4 = New System.Windows.Forms.CheckBox()
        Me.CY3 = New System.Windows.Forms.CheckBox()
        Me.CY2 = New System.Windows.Forms.CheckBox()
        Me.CY1 = New System.Windows.Forms.CheckBox()
        Me.BtnClose = New System.Windows.Forms.Button()
        Me.lblHdng = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.BtnPrv = New System.Windows.Forms.Button()
        Me.Y6 = New System.Windows.Forms.PictureBox()
        Me.Y4 = New System.Windows.Forms.PictureBox()
        Me.Y8 = New System.Windows.Forms.PictureBox()
        Me.Y7 = New System.Windows.Forms.PictureBox()
        Me.Y5 = New System.Windows.Forms.PictureBox()
        Me.Y3 = New System.Windows.Forms.PictureBox()
        Me.Y2 = New System.Windows.Forms.PictureBox()
        Me.Y1 = New System.Windows.Forms.PictureBox()
        CType(Me.Y6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Y4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Y8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Y7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Y5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Y3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Y2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Y1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnNxt
        '
        Me.btnNxt.BackColor = System.Drawing.Color.Bisque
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
        'CY8
        '
        Me.CY8.AutoSize = True
        Me.CY8.Location = New System.Drawing.Point(528, 391)
        Me.CY8.Name = "CY8"
        Me.CY8.Size = New System.Drawing.Size(15, 14)
        Me.CY8.TabIndex = 51
        Me.CY8.UseVisualStyleBackColor = True
        Me.CY8.Visible = False
        '
        'CY7
        '
        Me.CY7.AutoSize = True
        Me.CY7.Location = New System.Drawing.Point(355, 391)
        Me.CY7.Name = "CY7"
        Me.CY7.Size = New System.Drawing.Size(15, 14)
        Me.CY7.TabIndex = 50
        Me.CY7.UseVisualStyleBackColor = True
        Me.CY7.Visible = False
        '
        'CY6
        '
        Me.CY6.AutoSize = True
        Me.CY6.Location = New System.Drawing.Point(187, 391)
        Me.CY6.Name = "CY6"
        Me.CY6.Size = New System.Drawing.Size(15, 14)
        Me.CY6.TabIndex = 49
        Me.CY6.UseVisualStyleBackColor = True
        Me.CY6.Visible = False
        '
        'CY5
        '
        Me.CY5.AutoSize = True
        Me.CY5.Location = New System.Drawing.Point(19, 391)
        Me.CY5.Name = "CY5"
        Me.CY5.Size = New System.Drawing.Size(15, 14)
        Me.CY5.TabIndex = 48
        Me.CY5.UseVisualStyleBackColor = True
        Me.CY5.Visible = False
        '
        'CY4
        '
        Me.CY4.AutoSize = True
        Me.CY4.Location = New System.Drawing.Point(528, 193)
        Me.CY4.Name = "CY4"
        Me.CY4.Size = New System.Drawing.Size(15, 14)
        Me.CY4.TabIndex = 47
        Me.CY4.UseVisualStyleBackColor = True
        Me.CY4.Visible = False
        '
        'CY3
        '
        Me.CY3.AutoSize = True
        Me.CY3.Location = New System.Drawing.Point(355, 193)
        Me.CY3.Name = "CY3"
        Me.CY3.Size = New System.Drawing.Size(15, 14)
        Me.CY3.TabIndex = 46
        Me.CY3.UseVisualStyleBackColor = True
        Me.CY3.Visible = False
        '
        'CY2
        '
        Me.CY2.AutoSize = True
        Me.CY2.Location = New System.Drawing.Point(187, 193)
        Me.CY2.Name = "CY2"
        Me.CY2.Size = New System.Drawing.Size(15, 14)
        Me.CY2.TabIndex = 45
        Me.CY2.UseVisualStyleBackColor = True
        Me.CY2.Visible = False
        '
        'CY1
        '
        Me.CY1.AutoSize = True
        Me.CY1.Location = New System.Drawing.Point(19, 193)
        Me.CY1.Name = "CY1"
        Me.CY1.Size = New System.Drawing.Size(15, 14)
        Me.CY1.TabIndex = 44
        Me.CY1.UseVisualStyleBackColor = True
        Me.CY1.Visible = False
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
        Me.Label1.Text = "Type Of Hand"
        '
        'BtnPrv
        '
        Me.BtnPrv.BackColor = System.Drawing.Color.Bisque
        Me.BtnPrv.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPrv.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.BtnPrv.Location = New System.Drawing.Point(2, 427)
        Me.BtnPrv.Name = "BtnPrv"
        Me.BtnPrv.Size = New System.Drawing.Size(70, 85)
        Me.BtnPrv.TabIndex = 66
        Me.BtnPrv.Text = "Mount Of Upper Mars"
        Me.BtnPrv.UseVisualStyleBackColor = False
        Me.BtnPrv.Visible = False
        '
        'Y6
        '
        Me.Y6.Image = My.Resources.Resources.Typ7
        Me.Y6.Location = New System.Drawing.Point(205, 210)
        Me.Y6.Name = "Y6"
        Me.Y6.Size = New System.Drawing.Size(140, 197)
        Me.Y6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.Y6.TabIndex = 34
        Me.Y6.TabStop = False
        '
        'Y4
        '
        Me.Y4.Image = My.Resources.Resources.Typ4
        Me.Y4.Location = New System.Drawing.Point(547, 8)
        Me.Y4.Name = "Y4"
        Me.Y4.Size = New System.Drawing.Size(140, 199)
        Me.Y4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.Y4.TabIndex = 33
        Me.Y4.TabStop = False
        '
        'Y8
        '
        Me.Y8.Image = My.Resources.Resources.Typ8
        Me.Y8.Location = New System.Drawing.Point(547, 211)
        Me.Y8.Name = "Y8"
        Me.Y8.Size = New System.Drawing.Size(140, 196)
        Me.Y8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.Y8.TabIndex = 32
        Me.Y8.TabStop = False
        '
        'Y7
        '
        Me.Y7.Image = My.Resources.Resources.Typ6
        Me.Y7.Location = New System.Drawing.Point(375, 210)
        Me.Y7.Name = "Y7"
        Me.Y7.Size = New System.Drawing.Size(139, 197)
        Me.Y7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.Y7.TabIndex = 31
        Me.Y7.TabStop = False
        '
        'Y5
        '
        Me.Y5.Image = My.Resources.Resources.Typ5
        Me.Y5.Location = New System.Drawing.Point(36, 210)
        Me.Y5.Name = "Y5"
        Me.Y5.Size = New System.Drawing.Size(140, 197)
        Me.Y5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.Y5.TabIndex = 30
        Me.Y5.TabStop = False
        '
        'Y3
        '
        Me.Y3.Image = My.Resources.Resources.Typ3
        Me.Y3.Location = New System.Drawing.Point(374, 12)
        Me.Y3.Name = "Y3"
        Me.Y3.Size = New System.Drawing.Size(140, 195)
        Me.Y3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.Y3.TabIndex = 28
        Me.Y3.TabStop = False
        '
        'Y2
        '
        Me.Y2.Image = My.Resources.Resources.Typ2
        Me.Y2.Location = New System.Drawing.Point(205, 12)
        Me.Y2.Name = "Y2"
        Me.Y2.Size = New System.Drawing.Size(140, 195)
        Me.Y2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.Y2.TabIndex = 27
        Me.Y2.TabStop = False
        '
        'Y1
        '
        Me.Y1.Image = My.Resources.Resources.Typ1
        Me.Y1.Location = New System.Drawing.Point(36, 12)
        Me.Y1.Name = "Y1"
        Me.Y1.Size = New System.Drawing.Size(140, 195)
        Me.Y1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.Y1.TabIndex = 26
        Me.Y1.TabStop = False
        '
        'TypeOfHand1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Bisque
        Me.ClientSize = New System.Drawing.Size(710, 510)
        Me.Controls.Add(Me.BtnPrv)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblHdng)
        Me.Controls.Add(Me.BtnClose)
        Me.Controls.Add(Me.CY8)
        Me.Controls.Add(Me.CY7)
        Me.Controls.Add(Me.CY6)
        Me.Controls.Add(Me.CY5)
        Me.Controls.Add(Me.CY4)
        Me.Controls.Add(Me.CY3)
        Me.Controls.Add(Me.CY2)
        Me.Controls.Add(Me.CY1)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.btnNxt)
        Me.Controls.Add(Me.Y6)
        Me.Controls.Add(Me.Y4)
        Me.Controls.Add(Me.Y8)
        Me.Controls.Add(Me.Y7)
        Me.Controls.Add(Me.Y5)
        Me.Controls.Add(Me.Y3)
        Me.Controls.Add(Me.Y2)
        Me.Controls.Add(Me.Y1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.Name = "TypeOfHand1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " "
        CType(Me.Y6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Y4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Y8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Y7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Y5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Y3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Y2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Y1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnNxt As System.Windows.Forms.Button
    Friend WithEvents Y4 As System.Windows.Forms.PictureBox
    Friend WithEvents Y8 As System.Windows.Forms.PictureBox
    Friend WithEvents Y7 As System.Windows.Forms.PictureBox
    Friend WithEvents Y5 As System.Windows.Forms.PictureBox
    Friend WithEvents Y3 As System.Windows.Forms.PictureBox
    Friend WithEvents Y1 As System.Windows.Forms.PictureBox
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents CY8 As System.Windows.Forms.CheckBox
    Friend WithEvents CY7 As System.Windows.Forms.CheckBox
    Friend WithEvents CY6 As System.Windows.Forms.CheckBox
    Friend WithEvents CY5 As System.Windows.Forms.CheckBox
    Friend WithEvents CY4 As System.Windows.Forms.CheckBox
    Friend WithEvents CY3 As System.Windows.Forms.CheckBox
    Friend WithEvents CY2 As System.Windows.Forms.CheckBox
    Friend WithEvents CY1 As System.Windows.Forms.CheckBox
    Friend WithEvents BtnClose As System.Windows.Forms.Button
    Friend WithEvents lblHdng As System.Windows.Forms.Label
    Friend WithEvents Y2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BtnPrv As System.Windows.Forms.Button
    Friend WithEvents Y6 As System.Windows.Forms.PictureBox
End Class
