<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MountOfVenus2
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
        Me.CO13 = New System.Windows.Forms.CheckBox()
        Me.CO12 = New System.Windows.Forms.CheckBox()
        Me.CO11 = New System.Windows.Forms.CheckBox()
        Me.CO10 = New System.Windows.Forms.CheckBox()
        Me.CO9 = New System.Windows.Forms.CheckBox()
        Me.BtnClose = New System.Windows.Forms.Button()
        Me.lblHdng = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnNxt = New System.Windows.Forms.Button()
        Me.O12 = New System.Windows.Forms.PictureBox()
        Me.O13 = New System.Windows.Forms.PictureBox()
        Me.O11 = New System.Windows.Forms.PictureBox()
        Me.O10 = New System.Windows.Forms.PictureBox()
        Me.O9 = New System.Windows.Forms.PictureBox()
        CType(Me.O12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.O13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.O11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.O10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.O9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BtnPrv
        '
        Me.BtnPrv.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.BtnPrv.Location = New System.Drawing.Point(1, 471)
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
        'CO13
        '
        Me.CO13.AutoSize = True
        Me.CO13.Location = New System.Drawing.Point(280, 394)
        Me.CO13.Name = "CO13"
        Me.CO13.Size = New System.Drawing.Size(15, 14)
        Me.CO13.TabIndex = 48
        Me.CO13.UseVisualStyleBackColor = True
        Me.CO13.Visible = False
        '
        'CO12
        '
        Me.CO12.AutoSize = True
        Me.CO12.Location = New System.Drawing.Point(528, 193)
        Me.CO12.Name = "CO12"
        Me.CO12.Size = New System.Drawing.Size(15, 14)
        Me.CO12.TabIndex = 47
        Me.CO12.UseVisualStyleBackColor = True
        Me.CO12.Visible = False
        '
        'CO11
        '
        Me.CO11.AutoSize = True
        Me.CO11.Location = New System.Drawing.Point(355, 193)
        Me.CO11.Name = "CO11"
        Me.CO11.Size = New System.Drawing.Size(15, 14)
        Me.CO11.TabIndex = 46
        Me.CO11.UseVisualStyleBackColor = True
        Me.CO11.Visible = False
        '
        'CO10
        '
        Me.CO10.AutoSize = True
        Me.CO10.Location = New System.Drawing.Point(187, 193)
        Me.CO10.Name = "CO10"
        Me.CO10.Size = New System.Drawing.Size(15, 14)
        Me.CO10.TabIndex = 45
        Me.CO10.UseVisualStyleBackColor = True
        Me.CO10.Visible = False
        '
        'CO9
        '
        Me.CO9.AutoSize = True
        Me.CO9.Location = New System.Drawing.Point(19, 193)
        Me.CO9.Name = "CO9"
        Me.CO9.Size = New System.Drawing.Size(15, 14)
        Me.CO9.TabIndex = 44
        Me.CO9.UseVisualStyleBackColor = True
        Me.CO9.Visible = False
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
        Me.Label1.Size = New System.Drawing.Size(100, 15)
        Me.Label1.TabIndex = 61
        Me.Label1.Text = "Mount Of Venus"
        '
        'btnNxt
        '
        Me.btnNxt.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btnNxt.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNxt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnNxt.Location = New System.Drawing.Point(643, 432)
        Me.btnNxt.Name = "btnNxt"
        Me.btnNxt.Size = New System.Drawing.Size(55, 74)
        Me.btnNxt.TabIndex = 65
        Me.btnNxt.Text = "Mount Of Moon"
        Me.btnNxt.UseVisualStyleBackColor = False
        '
        'O12
        '
        Me.O12.Image = My.Resources.Resources.O12
        Me.O12.Location = New System.Drawing.Point(547, 8)
        Me.O12.Name = "O12"
        Me.O12.Size = New System.Drawing.Size(140, 199)
        Me.O12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.O12.TabIndex = 33
        Me.O12.TabStop = False
        '
        'O13
        '
        Me.O13.Image = My.Resources.Resources.O13
        Me.O13.Location = New System.Drawing.Point(297, 213)
        Me.O13.Name = "O13"
        Me.O13.Size = New System.Drawing.Size(140, 197)
        Me.O13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.O13.TabIndex = 30
        Me.O13.TabStop = False
        '
        'O11
        '
        Me.O11.Image = My.Resources.Resources.O11
        Me.O11.Location = New System.Drawing.Point(374, 12)
        Me.O11.Name = "O11"
        Me.O11.Size = New System.Drawing.Size(140, 195)
        Me.O11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.O11.TabIndex = 28
        Me.O11.TabStop = False
        '
        'O10
        '
        Me.O10.Image = My.Resources.Resources._010
        Me.O10.Location = New System.Drawing.Point(205, 12)
        Me.O10.Name = "O10"
        Me.O10.Size = New System.Drawing.Size(140, 195)
        Me.O10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.O10.TabIndex = 27
        Me.O10.TabStop = False
        '
        'O9
        '
        Me.O9.Image = My.Resources.Resources.O9
        Me.O9.Location = New System.Drawing.Point(36, 12)
        Me.O9.Name = "O9"
        Me.O9.Size = New System.Drawing.Size(140, 195)
        Me.O9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.O9.TabIndex = 26
        Me.O9.TabStop = False
        '
        'MountOfVenus2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Bisque
        Me.ClientSize = New System.Drawing.Size(710, 512)
        Me.Controls.Add(Me.btnNxt)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblHdng)
        Me.Controls.Add(Me.BtnClose)
        Me.Controls.Add(Me.CO13)
        Me.Controls.Add(Me.CO12)
        Me.Controls.Add(Me.CO11)
        Me.Controls.Add(Me.CO10)
        Me.Controls.Add(Me.CO9)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.BtnPrv)
        Me.Controls.Add(Me.O12)
        Me.Controls.Add(Me.O13)
        Me.Controls.Add(Me.O11)
        Me.Controls.Add(Me.O10)
        Me.Controls.Add(Me.O9)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.Name = "MountOfVenus2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " "
        CType(Me.O12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.O13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.O11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.O10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.O9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents O12 As System.Windows.Forms.PictureBox
    Friend WithEvents O13 As System.Windows.Forms.PictureBox
    Friend WithEvents O11 As System.Windows.Forms.PictureBox
    Friend WithEvents O9 As System.Windows.Forms.PictureBox
    Friend WithEvents BtnPrv As System.Windows.Forms.Button
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents CO13 As System.Windows.Forms.CheckBox
    Friend WithEvents CO12 As System.Windows.Forms.CheckBox
    Friend WithEvents CO11 As System.Windows.Forms.CheckBox
    Friend WithEvents CO10 As System.Windows.Forms.CheckBox
    Friend WithEvents CO9 As System.Windows.Forms.CheckBox
    Friend WithEvents BtnClose As System.Windows.Forms.Button
    Friend WithEvents lblHdng As System.Windows.Forms.Label
    Friend WithEvents O10 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnNxt As System.Windows.Forms.Button
End Class
