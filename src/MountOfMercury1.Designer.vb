<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MountOfMercury1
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
        Me.CB8 = New System.Windows.Forms.CheckBox()
        Me.CB7 = New System.Windows.Forms.CheckBox()
        Me.CB6 = New System.Windows.Forms.CheckBox()
        Me.CB5 = New System.Windows.Forms.CheckBox()
        Me.CB4 = New System.Windows.Forms.CheckBox()
        Me.CB3 = New System.Windows.Forms.CheckBox()
        Me.CB2 = New System.Windows.Forms.CheckBox()
        Me.CB1 = New System.Windows.Forms.CheckBox()
        Me.BtnClose = New System.Windows.Forms.Button()
        Me.lblHdng = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.BtnPrv = New System.Windows.Forms.Button()
        Me.B6 = New System.Windows.Forms.PictureBox()
        Me.B4 = New System.Windows.Forms.PictureBox()
        Me.B8 = New System.Windows.Forms.PictureBox()
        Me.B7 = New System.Windows.Forms.PictureBox()
        Me.B5 = New System.Windows.Forms.PictureBox()
        Me.B3 = New System.Windows.Forms.PictureBox()
        Me.B2 = New System.Windows.Forms.PictureBox()
        Me.B1 = New System.Windows.Forms.PictureBox()
        CType(Me.B6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.B4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.B8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.B7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.B5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.B3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.B2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.B1, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'CB8
        '
        Me.CB8.AutoSize = True
        Me.CB8.Location = New System.Drawing.Point(528, 391)
        Me.CB8.Name = "CB8"
        Me.CB8.Size = New System.Drawing.Size(15, 14)
        Me.CB8.TabIndex = 51
        Me.CB8.UseVisualStyleBackColor = True
        Me.CB8.Visible = False
        '
        'CB7
        '
        Me.CB7.AutoSize = True
        Me.CB7.Location = New System.Drawing.Point(355, 391)
        Me.CB7.Name = "CB7"
        Me.CB7.Size = New System.Drawing.Size(15, 14)
        Me.CB7.TabIndex = 50
        Me.CB7.UseVisualStyleBackColor = True
        Me.CB7.Visible = False
        '
        'CB6
        '
        Me.CB6.AutoSize = True
        Me.CB6.Location = New System.Drawing.Point(187, 391)
        Me.CB6.Name = "CB6"
        Me.CB6.Size = New System.Drawing.Size(15, 14)
        Me.CB6.TabIndex = 49
        Me.CB6.UseVisualStyleBackColor = True
        Me.CB6.Visible = False
        '
        'CB5
        '
        Me.CB5.AutoSize = True
        Me.CB5.Location = New System.Drawing.Point(19, 391)
        Me.CB5.Name = "CB5"
        Me.CB5.Size = New System.Drawing.Size(15, 14)
        Me.CB5.TabIndex = 48
        Me.CB5.UseVisualStyleBackColor = True
        Me.CB5.Visible = False
        '
        'CB4
        '
        Me.CB4.AutoSize = True
        Me.CB4.Location = New System.Drawing.Point(528, 193)
        Me.CB4.Name = "CB4"
        Me.CB4.Size = New System.Drawing.Size(15, 14)
        Me.CB4.TabIndex = 47
        Me.CB4.UseVisualStyleBackColor = True
        Me.CB4.Visible = False
        '
        'CB3
        '
        Me.CB3.AutoSize = True
        Me.CB3.Location = New System.Drawing.Point(355, 193)
        Me.CB3.Name = "CB3"
        Me.CB3.Size = New System.Drawing.Size(15, 14)
        Me.CB3.TabIndex = 46
        Me.CB3.UseVisualStyleBackColor = True
        Me.CB3.Visible = False
        '
        'CB2
        '
        Me.CB2.AutoSize = True
        Me.CB2.Location = New System.Drawing.Point(187, 193)
        Me.CB2.Name = "CB2"
        Me.CB2.Size = New System.Drawing.Size(15, 14)
        Me.CB2.TabIndex = 45
        Me.CB2.UseVisualStyleBackColor = True
        Me.CB2.Visible = False
        '
        'CB1
        '
        Me.CB1.AutoSize = True
        Me.CB1.Location = New System.Drawing.Point(19, 193)
        Me.CB1.Name = "CB1"
        Me.CB1.Size = New System.Drawing.Size(15, 14)
        Me.CB1.TabIndex = 44
        Me.CB1.UseVisualStyleBackColor = True
        Me.CB1.Visible = False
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
        Me.Label1.Size = New System.Drawing.Size(110, 15)
        Me.Label1.TabIndex = 61
        Me.Label1.Text = "Mount Of Mercury"
        '
        'BtnPrv
        '
        Me.BtnPrv.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.BtnPrv.Font = New System.Drawing.Font("Comic Sans MS", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPrv.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.BtnPrv.Location = New System.Drawing.Point(2, 429)
        Me.BtnPrv.Name = "BtnPrv"
        Me.BtnPrv.Size = New System.Drawing.Size(69, 71)
        Me.BtnPrv.TabIndex = 66
        Me.BtnPrv.Text = "Mount Of Sun"
        Me.BtnPrv.UseVisualStyleBackColor = False
        '
        'B6
        '
        Me.B6.Image = My.Resources.Resources.B6
        Me.B6.Location = New System.Drawing.Point(205, 210)
        Me.B6.Name = "B6"
        Me.B6.Size = New System.Drawing.Size(140, 197)
        Me.B6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.B6.TabIndex = 34
        Me.B6.TabStop = False
        '
        'B4
        '
        Me.B4.Image = My.Resources.Resources.B4
        Me.B4.Location = New System.Drawing.Point(547, 8)
        Me.B4.Name = "B4"
        Me.B4.Size = New System.Drawing.Size(140, 199)
        Me.B4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.B4.TabIndex = 33
        Me.B4.TabStop = False
        '
        'B8
        '
        Me.B8.Image = My.Resources.Resources.B8
        Me.B8.Location = New System.Drawing.Point(547, 211)
        Me.B8.Name = "B8"
        Me.B8.Size = New System.Drawing.Size(140, 196)
        Me.B8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.B8.TabIndex = 32
        Me.B8.TabStop = False
        '
        'B7
        '
        Me.B7.Image = My.Resources.Resources.B7
        Me.B7.Location = New System.Drawing.Point(375, 210)
        Me.B7.Name = "B7"
        Me.B7.Size = New System.Drawing.Size(140, 197)
        Me.B7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.B7.TabIndex = 31
        Me.B7.TabStop = False
        '
        'B5
        '
        Me.B5.Image = My.Resources.Resources.B5
        Me.B5.Location = New System.Drawing.Point(36, 210)
        Me.B5.Name = "B5"
        Me.B5.Size = New System.Drawing.Size(140, 197)
        Me.B5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.B5.TabIndex = 30
        Me.B5.TabStop = False
        '
        'B3
        '
        Me.B3.Image = My.Resources.Resources.B3
        Me.B3.Location = New System.Drawing.Point(374, 12)
        Me.B3.Name = "B3"
        Me.B3.Size = New System.Drawing.Size(140, 195)
        Me.B3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.B3.TabIndex = 28
        Me.B3.TabStop = False
        '
        'B2
        '
        Me.B2.Image = My.Resources.Resources.B2
        Me.B2.Location = New System.Drawing.Point(205, 12)
        Me.B2.Name = "B2"
        Me.B2.Size = New System.Drawing.Size(140, 195)
        Me.B2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.B2.TabIndex = 27
        Me.B2.TabStop = False
        '
        'B1
        '
        Me.B1.Image = My.Resources.Resources.B1
        Me.B1.Location = New System.Drawing.Point(36, 12)
        Me.B1.Name = "B1"
        Me.B1.Size = New System.Drawing.Size(140, 195)
        Me.B1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.B1.TabIndex = 26
        Me.B1.TabStop = False
        '
        'MountOfMercury1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Bisque
        Me.ClientSize = New System.Drawing.Size(710, 510)
        Me.Controls.Add(Me.BtnPrv)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblHdng)
        Me.Controls.Add(Me.BtnClose)
        Me.Controls.Add(Me.CB8)
        Me.Controls.Add(Me.CB7)
        Me.Controls.Add(Me.CB6)
        Me.Controls.Add(Me.CB5)
        Me.Controls.Add(Me.CB4)
        Me.Controls.Add(Me.CB3)
        Me.Controls.Add(Me.CB2)
        Me.Controls.Add(Me.CB1)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.btnNxt)
        Me.Controls.Add(Me.B6)
        Me.Controls.Add(Me.B4)
        Me.Controls.Add(Me.B8)
        Me.Controls.Add(Me.B7)
        Me.Controls.Add(Me.B5)
        Me.Controls.Add(Me.B3)
        Me.Controls.Add(Me.B2)
        Me.Controls.Add(Me.B1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.Name = "MountOfMercury1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " "
        CType(Me.B6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.B4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.B8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.B7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.B5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.B3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.B2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.B1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnNxt As System.Windows.Forms.Button
    Friend WithEvents B4 As System.Windows.Forms.PictureBox
    Friend WithEvents B8 As System.Windows.Forms.PictureBox
    Friend WithEvents B7 As System.Windows.Forms.PictureBox
    Friend WithEvents B5 As System.Windows.Forms.PictureBox
    Friend WithEvents B3 As System.Windows.Forms.PictureBox
    Friend WithEvents B1 As System.Windows.Forms.PictureBox
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents CB8 As System.Windows.Forms.CheckBox
    Friend WithEvents CB7 As System.Windows.Forms.CheckBox
    Friend WithEvents CB6 As System.Windows.Forms.CheckBox
    Friend WithEvents CB5 As System.Windows.Forms.CheckBox
    Friend WithEvents CB4 As System.Windows.Forms.CheckBox
    Friend WithEvents CB3 As System.Windows.Forms.CheckBox
    Friend WithEvents CB2 As System.Windows.Forms.CheckBox
    Friend WithEvents CB1 As System.Windows.Forms.CheckBox
    Friend WithEvents BtnClose As System.Windows.Forms.Button
    Friend WithEvents lblHdng As System.Windows.Forms.Label
    Friend WithEvents B2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BtnPrv As System.Windows.Forms.Button
    Friend WithEvents B6 As System.Windows.Forms.PictureBox
End Class
