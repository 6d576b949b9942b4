<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Head_Life2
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
        Me.BtnPrv = New System.Windows.Forms.Button()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.CH_L15 = New System.Windows.Forms.CheckBox()
        Me.CH_L14 = New System.Windows.Forms.CheckBox()
        Me.CH_L13 = New System.Windows.Forms.CheckBox()
        Me.CH_L12 = New System.Windows.Forms.CheckBox()
        Me.CH_L11 = New System.Windows.Forms.CheckBox()
        Me.CH_L10 = New System.Windows.Forms.CheckBox()
        Me.CH_L9 = New System.Windows.Forms.CheckBox()
        Me.BtnClose = New System.Windows.Forms.Button()
        Me.lblHdng = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.H_L14 = New System.Windows.Forms.PictureBox()
        Me.H_L12 = New System.Windows.Forms.PictureBox()
        Me.H_L15 = New System.Windows.Forms.PictureBox()
        Me.H_L13 = New System.Windows.Forms.PictureBox()
        Me.H_L11 = New System.Windows.Forms.PictureBox()
        Me.H_L10 = New System.Windows.Forms.PictureBox()
        Me.H_L9 = New System.Windows.Forms.PictureBox()
        Me.btnNxt = New System.Windows.Forms.Button()
        CType(Me.H_L14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.H_L12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.H_L15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.H_L13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.H_L11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.H_L10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.H_L9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BtnPrv
        '
        Me.BtnPrv.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.BtnPrv.Location = New System.Drawing.Point(-1, 471)
        Me.BtnPrv.Name = "BtnPrv"
        Me.BtnPrv.Size = New System.Drawing.Size(74, 23)
        Me.BtnPrv.TabIndex = 36
        Me.BtnPrv.Text = "< Previous"
        Me.BtnPrv.UseVisualStyleBackColor = False
        '
        'RichTextBox1
        '
        Me.RichTextBox1.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.RichTextBox1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox1.ForeColor = System.Drawing.Color.Blue
        Me.RichTextBox1.Location = New System.Drawing.Point(78, 429)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.ReadOnly = True
        Me.RichTextBox1.Size = New System.Drawing.Size(554, 74)
        Me.RichTextBox1.TabIndex = 37
        Me.RichTextBox1.Text = ""
        '
        'CH_L15
        '
        Me.CH_L15.AutoSize = True
        Me.CH_L15.Location = New System.Drawing.Point(455, 391)
        Me.CH_L15.Name = "CH_L15"
        Me.CH_L15.Size = New System.Drawing.Size(15, 14)
        Me.CH_L15.TabIndex = 50
        Me.CH_L15.UseVisualStyleBackColor = True
        Me.CH_L15.Visible = False
        '
        'CH_L14
        '
        Me.CH_L14.AutoSize = True
        Me.CH_L14.Location = New System.Drawing.Point(274, 391)
        Me.CH_L14.Name = "CH_L14"
        Me.CH_L14.Size = New System.Drawing.Size(15, 14)
        Me.CH_L14.TabIndex = 49
        Me.CH_L14.UseVisualStyleBackColor = True
        Me.CH_L14.Visible = False
        '
        'CH_L13
        '
        Me.CH_L13.AutoSize = True
        Me.CH_L13.Location = New System.Drawing.Point(96, 391)
        Me.CH_L13.Name = "CH_L13"
        Me.CH_L13.Size = New System.Drawing.Size(15, 14)
        Me.CH_L13.TabIndex = 48
        Me.CH_L13.UseVisualStyleBackColor = True
        Me.CH_L13.Visible = False
        '
        'CH_L12
        '
        Me.CH_L12.AutoSize = True
        Me.CH_L12.Location = New System.Drawing.Point(528, 193)
        Me.CH_L12.Name = "CH_L12"
        Me.CH_L12.Size = New System.Drawing.Size(15, 14)
        Me.CH_L12.TabIndex = 47
        Me.CH_L12.UseVisualStyleBackColor = True
        Me.CH_L12.Visible = False
        '
        'CH_L11
        '
        Me.CH_L11.AutoSize = True
        Me.CH_L11.Location = New System.Drawing.Point(355, 193)
        Me.CH_L11.Name = "CH_L11"
        Me.CH_L11.Size = New System.Drawing.Size(15, 14)
        Me.CH_L11.TabIndex = 46
        Me.CH_L11.UseVisualStyleBackColor = True
        Me.CH_L11.Visible = False
        '
        'CH_L10
        '
        Me.CH_L10.AutoSize = True
        Me.CH_L10.Location = New System.Drawing.Point(187, 193)
        Me.CH_L10.Name = "CH_L10"
        Me.CH_L10.Size = New System.Drawing.Size(15, 14)
        Me.CH_L10.TabIndex = 45
        Me.CH_L10.UseVisualStyleBackColor = True
        Me.CH_L10.Visible = False
        '
        'CH_L9
        '
        Me.CH_L9.AutoSize = True
        Me.CH_L9.Location = New System.Drawing.Point(19, 193)
        Me.CH_L9.Name = "CH_L9"
        Me.CH_L9.Size = New System.Drawing.Size(15, 14)
        Me.CH_L9.TabIndex = 44
        Me.CH_L9.UseVisualStyleBackColor = True
        Me.CH_L9.Visible = False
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
        'H_L14
        '
        Me.H_L14.Image = My.Resources.Resources.H_L14
        Me.H_L14.Location = New System.Drawing.Point(292, 210)
        Me.H_L14.Name = "H_L14"
        Me.H_L14.Size = New System.Drawing.Size(140, 197)
        Me.H_L14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.H_L14.TabIndex = 34
        Me.H_L14.TabStop = False
        '
        'H_L12
        '
        Me.H_L12.Image = My.Resources.Resources.H_L12
        Me.H_L12.Location = New System.Drawing.Point(547, 8)
        Me.H_L12.Name = "H_L12"
        Me.H_L12.Size = New System.Drawing.Size(140, 199)
        Me.H_L12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.H_L12.TabIndex = 33
        Me.H_L12.TabStop = False
        '
        'H_L15
        '
        Me.H_L15.Image = My.Resources.Resources.H_L15
        Me.H_L15.Location = New System.Drawing.Point(475, 210)
        Me.H_L15.Name = "H_L15"
        Me.H_L15.Size = New System.Drawing.Size(140, 197)
        Me.H_L15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.H_L15.TabIndex = 31
        Me.H_L15.TabStop = False
        '
        'H_L13
        '
        Me.H_L13.Image = My.Resources.Resources.H_L13
        Me.H_L13.Location = New System.Drawing.Point(113, 210)
        Me.H_L13.Name = "H_L13"
        Me.H_L13.Size = New System.Drawing.Size(140, 197)
        Me.H_L13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.H_L13.TabIndex = 30
        Me.H_L13.TabStop = False
        '
        'H_L11
        '
        Me.H_L11.Image = My.Resources.Resources.H_L11
        Me.H_L11.Location = New System.Drawing.Point(374, 12)
        Me.H_L11.Name = "H_L11"
        Me.H_L11.Size = New System.Drawing.Size(140, 195)
        Me.H_L11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.H_L11.TabIndex = 28
        Me.H_L11.TabStop = False
        '
        'H_L10
        '
        Me.H_L10.Image = My.Resources.Resources.H_L10
        Me.H_L10.Location = New System.Drawing.Point(205, 12)
        Me.H_L10.Name = "H_L10"
        Me.H_L10.Size = New System.Drawing.Size(140, 195)
        Me.H_L10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.H_L10.TabIndex = 27
        Me.H_L10.TabStop = False
        '
        'H_L9
        '
        Me.H_L9.Image = My.Resources.Resources.H_L9
        Me.H_L9.Location = New System.Drawing.Point(36, 12)
        Me.H_L9.Name = "H_L9"
        Me.H_L9.Size = New System.Drawing.Size(140, 195)
        Me.H_L9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.H_L9.TabIndex = 26
        Me.H_L9.TabStop = False
        '
        'btnNxt
        '
        Me.btnNxt.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btnNxt.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNxt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnNxt.Location = New System.Drawing.Point(635, 418)
        Me.btnNxt.Name = "btnNxt"
        Me.btnNxt.Size = New System.Drawing.Size(72, 88)
        Me.btnNxt.TabIndex = 65
        Me.btnNxt.Text = "Head Line Saparated from Life Line"
        Me.btnNxt.UseVisualStyleBackColor = False
        '
        'Head_Life2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Bisque
        Me.ClientSize = New System.Drawing.Size(710, 512)
        Me.Controls.Add(Me.btnNxt)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblHdng)
        Me.Controls.Add(Me.BtnClose)
        Me.Controls.Add(Me.CH_L15)
        Me.Controls.Add(Me.CH_L14)
        Me.Controls.Add(Me.CH_L13)
        Me.Controls.Add(Me.CH_L12)
        Me.Controls.Add(Me.CH_L11)
        Me.Controls.Add(Me.CH_L10)
        Me.Controls.Add(Me.CH_L9)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.BtnPrv)
        Me.Controls.Add(Me.H_L14)
        Me.Controls.Add(Me.H_L12)
        Me.Controls.Add(Me.H_L15)
        Me.Controls.Add(Me.H_L13)
        Me.Controls.Add(Me.H_L11)
        Me.Controls.Add(Me.H_L10)
        Me.Controls.Add(Me.H_L9)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.Name = "Head_Life2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " "
        CType(Me.H_L14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.H_L12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.H_L15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.H_L13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.H_L11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.H_L10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.H_L9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents H_L14 As System.Windows.Forms.PictureBox
    Friend WithEvents H_L12 As System.Windows.Forms.PictureBox
    Friend WithEvents H_L15 As System.Windows.Forms.PictureBox
    Friend WithEvents H_L13 As System.Windows.Forms.PictureBox
    Friend WithEvents H_L11 As System.Windows.Forms.PictureBox
    Friend WithEvents H_L9 As System.Windows.Forms.PictureBox
    Friend WithEvents BtnPrv As System.Windows.Forms.Button
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents CH_L15 As System.Windows.Forms.CheckBox
    Friend WithEvents CH_L14 As System.Windows.Forms.CheckBox
    Friend WithEvents CH_L13 As System.Windows.Forms.CheckBox
    Friend WithEvents CH_L12 As System.Windows.Forms.CheckBox
    Friend WithEvents CH_L11 As System.Windows.Forms.CheckBox
    Friend WithEvents CH_L10 As System.Windows.Forms.CheckBox
    Friend WithEvents CH_L9 As System.Windows.Forms.CheckBox
    Friend WithEvents BtnClose As System.Windows.Forms.Button
    Friend WithEvents lblHdng As System.Windows.Forms.Label
    Friend WithEvents H_L10 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnNxt As System.Windows.Forms.Button
End Class
