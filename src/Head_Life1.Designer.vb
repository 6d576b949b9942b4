<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Head_Life1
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
        Me.CH_L8 = New System.Windows.Forms.CheckBox()
        Me.CH_L7 = New System.Windows.Forms.CheckBox()
        Me.CH_L6 = New System.Windows.Forms.CheckBox()
        Me.CH_L5 = New System.Windows.Forms.CheckBox()
        Me.CH_L4 = New System.Windows.Forms.CheckBox()
        Me.CH_L3 = New System.Windows.Forms.CheckBox()
        Me.CH_L2 = New System.Windows.Forms.CheckBox()
        Me.CH_L1 = New System.Windows.Forms.CheckBox()
        Me.BtnClose = New System.Windows.Forms.Button()
        Me.lblHdng = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.H_L6 = New System.Windows.Forms.PictureBox()
        Me.H_L4 = New System.Windows.Forms.PictureBox()
        Me.H_L8 = New System.Windows.Forms.PictureBox()
        Me.H_L7 = New System.Windows.Forms.PictureBox()
        Me.H_L5 = New System.Windows.Forms.PictureBox()
        Me.H_L3 = New System.Windows.Forms.PictureBox()
        Me.H_L2 = New System.Windows.Forms.PictureBox()
        Me.H_L1 = New System.Windows.Forms.PictureBox()
        Me.BtnPrv = New System.Windows.Forms.Button()
        CType(Me.H_L6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.H_L4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.H_L8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.H_L7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.H_L5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.H_L3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.H_L2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.H_L1, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'CH_L8
        '
        Me.CH_L8.AutoSize = True
        Me.CH_L8.Location = New System.Drawing.Point(528, 391)
        Me.CH_L8.Name = "CH_L8"
        Me.CH_L8.Size = New System.Drawing.Size(15, 14)
        Me.CH_L8.TabIndex = 51
        Me.CH_L8.UseVisualStyleBackColor = True
        Me.CH_L8.Visible = False
        '
        'CH_L7
        '
        Me.CH_L7.AutoSize = True
        Me.CH_L7.Location = New System.Drawing.Point(355, 391)
        Me.CH_L7.Name = "CH_L7"
        Me.CH_L7.Size = New System.Drawing.Size(15, 14)
        Me.CH_L7.TabIndex = 50
        Me.CH_L7.UseVisualStyleBackColor = True
        Me.CH_L7.Visible = False
        '
        'CH_L6
        '
        Me.CH_L6.AutoSize = True
        Me.CH_L6.Location = New System.Drawing.Point(187, 391)
        Me.CH_L6.Name = "CH_L6"
        Me.CH_L6.Size = New System.Drawing.Size(15, 14)
        Me.CH_L6.TabIndex = 49
        Me.CH_L6.UseVisualStyleBackColor = True
        Me.CH_L6.Visible = False
        '
        'CH_L5
        '
        Me.CH_L5.AutoSize = True
        Me.CH_L5.Location = New System.Drawing.Point(19, 391)
        Me.CH_L5.Name = "CH_L5"
        Me.CH_L5.Size = New System.Drawing.Size(15, 14)
        Me.CH_L5.TabIndex = 48
        Me.CH_L5.UseVisualStyleBackColor = True
        Me.CH_L5.Visible = False
        '
        'CH_L4
        '
        Me.CH_L4.AutoSize = True
        Me.CH_L4.Location = New System.Drawing.Point(528, 193)
        Me.CH_L4.Name = "CH_L4"
        Me.CH_L4.Size = New System.Drawing.Size(15, 14)
        Me.CH_L4.TabIndex = 47
        Me.CH_L4.UseVisualStyleBackColor = True
        Me.CH_L4.Visible = False
        '
        'CH_L3
        '
        Me.CH_L3.AutoSize = True
        Me.CH_L3.Location = New System.Drawing.Point(355, 193)
        Me.CH_L3.Name = "CH_L3"
        Me.CH_L3.Size = New System.Drawing.Size(15, 14)
        Me.CH_L3.TabIndex = 46
        Me.CH_L3.UseVisualStyleBackColor = True
        Me.CH_L3.Visible = False
        '
        'CH_L2
        '
        Me.CH_L2.AutoSize = True
        Me.CH_L2.Location = New System.Drawing.Point(187, 193)
        Me.CH_L2.Name = "CH_L2"
        Me.CH_L2.Size = New System.Drawing.Size(15, 14)
        Me.CH_L2.TabIndex = 45
        Me.CH_L2.UseVisualStyleBackColor = True
        Me.CH_L2.Visible = False
        '
        'CH_L1
        '
        Me.CH_L1.AutoSize = True
        Me.CH_L1.Location = New System.Drawing.Point(19, 193)
        Me.CH_L1.Name = "CH_L1"
        Me.CH_L1.Size = New System.Drawing.Size(15, 14)
        Me.CH_L1.TabIndex = 44
        Me.CH_L1.UseVisualStyleBackColor = True
        Me.CH_L1.Visible = False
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
        Me.lblHdng.Location = New System.Drawing.Point(20, 410)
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
        Me.Label1.Size = New System.Drawing.Size(186, 15)
        Me.Label1.TabIndex = 61
        Me.Label1.Text = "Head Lines Joined To Life Line"
        '
        'H_L6
        '
        Me.H_L6.Image = My.Resources.Resources.H_L6
        Me.H_L6.Location = New System.Drawing.Point(205, 210)
        Me.H_L6.Name = "H_L6"
        Me.H_L6.Size = New System.Drawing.Size(140, 197)
        Me.H_L6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.H_L6.TabIndex = 34
        Me.H_L6.TabStop = False
        '
        'H_L4
        '
        Me.H_L4.Image = My.Resources.Resources.H_L4
        Me.H_L4.Location = New System.Drawing.Point(547, 8)
        Me.H_L4.Name = "H_L4"
        Me.H_L4.Size = New System.Drawing.Size(140, 199)
        Me.H_L4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.H_L4.TabIndex = 33
        Me.H_L4.TabStop = False
        '
        'H_L8
        '
        Me.H_L8.Image = My.Resources.Resources.H_L8
        Me.H_L8.Location = New System.Drawing.Point(547, 211)
        Me.H_L8.Name = "H_L8"
        Me.H_L8.Size = New System.Drawing.Size(140, 196)
        Me.H_L8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.H_L8.TabIndex = 32
        Me.H_L8.TabStop = False
        '
        'H_L7
        '
        Me.H_L7.Image = My.Resources.Resources.H_L7
        Me.H_L7.Location = New System.Drawing.Point(375, 210)
        Me.H_L7.Name = "H_L7"
        Me.H_L7.Size = New System.Drawing.Size(140, 197)
        Me.H_L7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.H_L7.TabIndex = 31
        Me.H_L7.TabStop = False
        '
        'H_L5
        '
        Me.H_L5.Image = My.Resources.Resources.H_L5
        Me.H_L5.Location = New System.Drawing.Point(36, 210)
        Me.H_L5.Name = "H_L5"
        Me.H_L5.Size = New System.Drawing.Size(140, 197)
        Me.H_L5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.H_L5.TabIndex = 30
        Me.H_L5.TabStop = False
        '
        'H_L3
        '
        Me.H_L3.Image = My.Resources.Resources.H_L3
        Me.H_L3.Location = New System.Drawing.Point(374, 12)
        Me.H_L3.Name = "H_L3"
        Me.H_L3.Size = New System.Drawing.Size(140, 195)
        Me.H_L3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.H_L3.TabIndex = 28
        Me.H_L3.TabStop = False
        '
        'H_L2
        '
        Me.H_L2.Image = My.Resources.Resources.H_L2
        Me.H_L2.Location = New System.Drawing.Point(205, 12)
        Me.H_L2.Name = "H_L2"
        Me.H_L2.Size = New System.Drawing.Size(140, 195)
        Me.H_L2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.H_L2.TabIndex = 27
        Me.H_L2.TabStop = False
        '
        'H_L1
        '
        Me.H_L1.Image = My.Resources.Resources.H_L1
        Me.H_L1.Location = New System.Drawing.Point(36, 12)
        Me.H_L1.Name = "H_L1"
        Me.H_L1.Size = New System.Drawing.Size(140, 195)
        Me.H_L1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.H_L1.TabIndex = 26
        Me.H_L1.TabStop = False
        '
        'BtnPrv
        '
        Me.BtnPrv.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.BtnPrv.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPrv.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.BtnPrv.Location = New System.Drawing.Point(10, 444)
        Me.BtnPrv.Name = "BtnPrv"
        Me.BtnPrv.Size = New System.Drawing.Size(62, 59)
        Me.BtnPrv.TabIndex = 63
        Me.BtnPrv.Text = "Head Lines"
        Me.BtnPrv.UseVisualStyleBackColor = False
        '
        'Head_Life1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Bisque
        Me.ClientSize = New System.Drawing.Size(710, 512)
        Me.Controls.Add(Me.BtnPrv)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblHdng)
        Me.Controls.Add(Me.BtnClose)
        Me.Controls.Add(Me.CH_L8)
        Me.Controls.Add(Me.CH_L7)
        Me.Controls.Add(Me.CH_L6)
        Me.Controls.Add(Me.CH_L5)
        Me.Controls.Add(Me.CH_L4)
        Me.Controls.Add(Me.CH_L3)
        Me.Controls.Add(Me.CH_L2)
        Me.Controls.Add(Me.CH_L1)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.btnNxt)
        Me.Controls.Add(Me.H_L6)
        Me.Controls.Add(Me.H_L4)
        Me.Controls.Add(Me.H_L8)
        Me.Controls.Add(Me.H_L7)
        Me.Controls.Add(Me.H_L5)
        Me.Controls.Add(Me.H_L3)
        Me.Controls.Add(Me.H_L2)
        Me.Controls.Add(Me.H_L1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.Name = "Head_Life1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " "
        CType(Me.H_L6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.H_L4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.H_L8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.H_L7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.H_L5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.H_L3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.H_L2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.H_L1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnNxt As System.Windows.Forms.Button
    Friend WithEvents H_L6 As System.Windows.Forms.PictureBox
    Friend WithEvents H_L4 As System.Windows.Forms.PictureBox
    Friend WithEvents H_L8 As System.Windows.Forms.PictureBox
    Friend WithEvents H_L7 As System.Windows.Forms.PictureBox
    Friend WithEvents H_L5 As System.Windows.Forms.PictureBox
    Friend WithEvents H_L3 As System.Windows.Forms.PictureBox
    Friend WithEvents H_L1 As System.Windows.Forms.PictureBox
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents CH_L8 As System.Windows.Forms.CheckBox
    Friend WithEvents CH_L7 As System.Windows.Forms.CheckBox
    Friend WithEvents CH_L6 As System.Windows.Forms.CheckBox
    Friend WithEvents CH_L5 As System.Windows.Forms.CheckBox
    Friend WithEvents CH_L4 As System.Windows.Forms.CheckBox
    Friend WithEvents CH_L3 As System.Windows.Forms.CheckBox
    Friend WithEvents CH_L2 As System.Windows.Forms.CheckBox
    Friend WithEvents CH_L1 As System.Windows.Forms.CheckBox
    Friend WithEvents BtnClose As System.Windows.Forms.Button
    Friend WithEvents lblHdng As System.Windows.Forms.Label
    Friend WithEvents H_L2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BtnPrv As System.Windows.Forms.Button
End Class
