<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class HeartLine4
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
        Me.CHR32 = New System.Windows.Forms.CheckBox
        Me.CHR31 = New System.Windows.Forms.CheckBox
        Me.CHR30 = New System.Windows.Forms.CheckBox
        Me.CHR29 = New System.Windows.Forms.CheckBox
        Me.CHR28 = New System.Windows.Forms.CheckBox
        Me.CHR27 = New System.Windows.Forms.CheckBox
        Me.CHR26 = New System.Windows.Forms.CheckBox
        Me.CHR25 = New System.Windows.Forms.CheckBox
        Me.BtnClose = New System.Windows.Forms.Button
        Me.lblHdng = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.BtnPrv = New System.Windows.Forms.Button
        Me.HR30 = New System.Windows.Forms.PictureBox
        Me.HR28 = New System.Windows.Forms.PictureBox
        Me.HR32 = New System.Windows.Forms.PictureBox
        Me.HR31 = New System.Windows.Forms.PictureBox
        Me.HR29 = New System.Windows.Forms.PictureBox
        Me.HR27 = New System.Windows.Forms.PictureBox
        Me.HR26 = New System.Windows.Forms.PictureBox
        Me.HR25 = New System.Windows.Forms.PictureBox
        CType(Me.HR30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HR28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HR32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HR31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HR29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HR27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HR26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HR25, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'CHR32
        '
        Me.CHR32.AutoSize = True
        Me.CHR32.Location = New System.Drawing.Point(528, 391)
        Me.CHR32.Name = "CHR32"
        Me.CHR32.Size = New System.Drawing.Size(15, 14)
        Me.CHR32.TabIndex = 51
        Me.CHR32.UseVisualStyleBackColor = True
        Me.CHR32.Visible = False
        '
        'CHR31
        '
        Me.CHR31.AutoSize = True
        Me.CHR31.Location = New System.Drawing.Point(355, 391)
        Me.CHR31.Name = "CHR31"
        Me.CHR31.Size = New System.Drawing.Size(15, 14)
        Me.CHR31.TabIndex = 50
        Me.CHR31.UseVisualStyleBackColor = True
        Me.CHR31.Visible = False
        '
        'CHR30
        '
        Me.CHR30.AutoSize = True
        Me.CHR30.Location = New System.Drawing.Point(187, 391)
        Me.CHR30.Name = "CHR30"
        Me.CHR30.Size = New System.Drawing.Size(15, 14)
        Me.CHR30.TabIndex = 49
        Me.CHR30.UseVisualStyleBackColor = True
        Me.CHR30.Visible = False
        '
        'CHR29
        '
        Me.CHR29.AutoSize = True
        Me.CHR29.Location = New System.Drawing.Point(19, 391)
        Me.CHR29.Name = "CHR29"
        Me.CHR29.Size = New System.Drawing.Size(15, 14)
        Me.CHR29.TabIndex = 48
        Me.CHR29.UseVisualStyleBackColor = True
        Me.CHR29.Visible = False
        '
        'CHR28
        '
        Me.CHR28.AutoSize = True
        Me.CHR28.Location = New System.Drawing.Point(528, 193)
        Me.CHR28.Name = "CHR28"
        Me.CHR28.Size = New System.Drawing.Size(15, 14)
        Me.CHR28.TabIndex = 47
        Me.CHR28.UseVisualStyleBackColor = True
        Me.CHR28.Visible = False
        '
        'CHR27
        '
        Me.CHR27.AutoSize = True
        Me.CHR27.Location = New System.Drawing.Point(355, 193)
        Me.CHR27.Name = "CHR27"
        Me.CHR27.Size = New System.Drawing.Size(15, 14)
        Me.CHR27.TabIndex = 46
        Me.CHR27.UseVisualStyleBackColor = True
        Me.CHR27.Visible = False
        '
        'CHR26
        '
        Me.CHR26.AutoSize = True
        Me.CHR26.Location = New System.Drawing.Point(187, 193)
        Me.CHR26.Name = "CHR26"
        Me.CHR26.Size = New System.Drawing.Size(15, 14)
        Me.CHR26.TabIndex = 45
        Me.CHR26.UseVisualStyleBackColor = True
        Me.CHR26.Visible = False
        '
        'CHR25
        '
        Me.CHR25.AutoSize = True
        Me.CHR25.Location = New System.Drawing.Point(19, 193)
        Me.CHR25.Name = "CHR25"
        Me.CHR25.Size = New System.Drawing.Size(15, 14)
        Me.CHR25.TabIndex = 44
        Me.CHR25.UseVisualStyleBackColor = True
        Me.CHR25.Visible = False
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
        Me.Label1.Size = New System.Drawing.Size(74, 15)
        Me.Label1.TabIndex = 61
        Me.Label1.Text = "Heart Lines"
        '
        'BtnPrv
        '
        Me.BtnPrv.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.BtnPrv.Location = New System.Drawing.Point(6, 477)
        Me.BtnPrv.Name = "BtnPrv"
        Me.BtnPrv.Size = New System.Drawing.Size(69, 23)
        Me.BtnPrv.TabIndex = 67
        Me.BtnPrv.Text = "< Previous"
        Me.BtnPrv.UseVisualStyleBackColor = False
        '
        'HR30
        '
        Me.HR30.Image = My.Resources.Resources.HR30
        Me.HR30.Location = New System.Drawing.Point(205, 210)
        Me.HR30.Name = "HR30"
        Me.HR30.Size = New System.Drawing.Size(140, 197)
        Me.HR30.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.HR30.TabIndex = 34
        Me.HR30.TabStop = False
        '
        'HR28
        '
        Me.HR28.Image = My.Resources.Resources.HR28
        Me.HR28.Location = New System.Drawing.Point(547, 8)
        Me.HR28.Name = "HR28"
        Me.HR28.Size = New System.Drawing.Size(140, 199)
        Me.HR28.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.HR28.TabIndex = 33
        Me.HR28.TabStop = False
        '
        'HR32
        '
        Me.HR32.Image = My.Resources.Resources.HR32
        Me.HR32.Location = New System.Drawing.Point(547, 211)
        Me.HR32.Name = "HR32"
        Me.HR32.Size = New System.Drawing.Size(140, 196)
        Me.HR32.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.HR32.TabIndex = 32
        Me.HR32.TabStop = False
        '
        'HR31
        '
        Me.HR31.Image = My.Resources.Resources.HR31
        Me.HR31.Location = New System.Drawing.Point(375, 210)
        Me.HR31.Name = "HR31"
        Me.HR31.Size = New System.Drawing.Size(140, 197)
        Me.HR31.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.HR31.TabIndex = 31
        Me.HR31.TabStop = False
        '
        'HR29
        '
        Me.HR29.Image = My.Resources.Resources.HR29
        Me.HR29.Location = New System.Drawing.Point(36, 210)
        Me.HR29.Name = "HR29"
        Me.HR29.Size = New System.Drawing.Size(140, 197)
        Me.HR29.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.HR29.TabIndex = 30
        Me.HR29.TabStop = False
        '
        'HR27
        '
        Me.HR27.Image = My.Resources.Resources.HR27
        Me.HR27.Location = New System.Drawing.Point(374, 12)
        Me.HR27.Name = "HR27"
        Me.HR27.Size = New System.Drawing.Size(140, 195)
        Me.HR27.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.HR27.TabIndex = 28
        Me.HR27.TabStop = False
        '
        'HR26
        '
        Me.HR26.Image = My.Resources.Resources.HR26
        Me.HR26.Location = New System.Drawing.Point(205, 12)
        Me.HR26.Name = "HR26"
        Me.HR26.Size = New System.Drawing.Size(140, 195)
        Me.HR26.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.HR26.TabIndex = 27
        Me.HR26.TabStop = False
        '
        'HR25
        '
        Me.HR25.Image = My.Resources.Resources.HR25
        Me.HR25.Location = New System.Drawing.Point(36, 12)
        Me.HR25.Name = "HR25"
        Me.HR25.Size = New System.Drawing.Size(140, 195)
        Me.HR25.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.HR25.TabIndex = 26
        Me.HR25.TabStop = False
        '
        'HeartLine4
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Bisque
        Me.ClientSize = New System.Drawing.Size(710, 510)
        Me.Controls.Add(Me.BtnPrv)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblHdng)
        Me.Controls.Add(Me.BtnClose)
        Me.Controls.Add(Me.CHR32)
        Me.Controls.Add(Me.CHR31)
        Me.Controls.Add(Me.CHR30)
        Me.Controls.Add(Me.CHR29)
        Me.Controls.Add(Me.CHR28)
        Me.Controls.Add(Me.CHR27)
        Me.Controls.Add(Me.CHR26)
        Me.Controls.Add(Me.CHR25)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.btnNxt)
        Me.Controls.Add(Me.HR30)
        Me.Controls.Add(Me.HR28)
        Me.Controls.Add(Me.HR32)
        Me.Controls.Add(Me.HR31)
        Me.Controls.Add(Me.HR29)
        Me.Controls.Add(Me.HR27)
        Me.Controls.Add(Me.HR26)
        Me.Controls.Add(Me.HR25)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.Name = "HeartLine4"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " "
        CType(Me.HR30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HR28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HR32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HR31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HR29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HR27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HR26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HR25, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnNxt As System.Windows.Forms.Button
    Friend WithEvents HR30 As System.Windows.Forms.PictureBox
    Friend WithEvents HR28 As System.Windows.Forms.PictureBox
    Friend WithEvents HR32 As System.Windows.Forms.PictureBox
    Friend WithEvents HR31 As System.Windows.Forms.PictureBox
    Friend WithEvents HR29 As System.Windows.Forms.PictureBox
    Friend WithEvents HR27 As System.Windows.Forms.PictureBox
    Friend WithEvents HR25 As System.Windows.Forms.PictureBox
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents CHR32 As System.Windows.Forms.CheckBox
    Friend WithEvents CHR31 As System.Windows.Forms.CheckBox
    Friend WithEvents CHR30 As System.Windows.Forms.CheckBox
    Friend WithEvents CHR29 As System.Windows.Forms.CheckBox
    Friend WithEvents CHR28 As System.Windows.Forms.CheckBox
    Friend WithEvents CHR27 As System.Windows.Forms.CheckBox
    Friend WithEvents CHR26 As System.Windows.Forms.CheckBox
    Friend WithEvents CHR25 As System.Windows.Forms.CheckBox
    Friend WithEvents BtnClose As System.Windows.Forms.Button
    Friend WithEvents lblHdng As System.Windows.Forms.Label
    Friend WithEvents HR26 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BtnPrv As System.Windows.Forms.Button
End Class
