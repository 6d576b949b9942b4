<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class HeartLine6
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
        Me.CHR48 = New System.Windows.Forms.CheckBox
        Me.CHR47 = New System.Windows.Forms.CheckBox
        Me.CHR46 = New System.Windows.Forms.CheckBox
        Me.CHR45 = New System.Windows.Forms.CheckBox
        Me.CHR44 = New System.Windows.Forms.CheckBox
        Me.CHR43 = New System.Windows.Forms.CheckBox
        Me.CHR42 = New System.Windows.Forms.CheckBox
        Me.CHR41 = New System.Windows.Forms.CheckBox
        Me.BtnClose = New System.Windows.Forms.Button
        Me.lblHdng = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.BtnPrv = New System.Windows.Forms.Button
        Me.HR46 = New System.Windows.Forms.PictureBox
        Me.HR44 = New System.Windows.Forms.PictureBox
        Me.HR48 = New System.Windows.Forms.PictureBox
        Me.HR47 = New System.Windows.Forms.PictureBox
        Me.HR45 = New System.Windows.Forms.PictureBox
        Me.HR43 = New System.Windows.Forms.PictureBox
        Me.HR42 = New System.Windows.Forms.PictureBox
        Me.HR41 = New System.Windows.Forms.PictureBox
        CType(Me.HR46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HR44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HR48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HR47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HR45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HR43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HR42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HR41, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'CHR48
        '
        Me.CHR48.AutoSize = True
        Me.CHR48.Location = New System.Drawing.Point(528, 391)
        Me.CHR48.Name = "CHR48"
        Me.CHR48.Size = New System.Drawing.Size(15, 14)
        Me.CHR48.TabIndex = 51
        Me.CHR48.UseVisualStyleBackColor = True
        Me.CHR48.Visible = False
        '
        'CHR47
        '
        Me.CHR47.AutoSize = True
        Me.CHR47.Location = New System.Drawing.Point(355, 391)
        Me.CHR47.Name = "CHR47"
        Me.CHR47.Size = New System.Drawing.Size(15, 14)
        Me.CHR47.TabIndex = 50
        Me.CHR47.UseVisualStyleBackColor = True
        Me.CHR47.Visible = False
        '
        'CHR46
        '
        Me.CHR46.AutoSize = True
        Me.CHR46.Location = New System.Drawing.Point(187, 391)
        Me.CHR46.Name = "CHR46"
        Me.CHR46.Size = New System.Drawing.Size(15, 14)
        Me.CHR46.TabIndex = 49
        Me.CHR46.UseVisualStyleBackColor = True
        Me.CHR46.Visible = False
        '
        'CHR45
        '
        Me.CHR45.AutoSize = True
        Me.CHR45.Location = New System.Drawing.Point(19, 391)
        Me.CHR45.Name = "CHR45"
        Me.CHR45.Size = New System.Drawing.Size(15, 14)
        Me.CHR45.TabIndex = 48
        Me.CHR45.UseVisualStyleBackColor = True
        Me.CHR45.Visible = False
        '
        'CHR44
        '
        Me.CHR44.AutoSize = True
        Me.CHR44.Location = New System.Drawing.Point(528, 193)
        Me.CHR44.Name = "CHR44"
        Me.CHR44.Size = New System.Drawing.Size(15, 14)
        Me.CHR44.TabIndex = 47
        Me.CHR44.UseVisualStyleBackColor = True
        Me.CHR44.Visible = False
        '
        'CHR43
        '
        Me.CHR43.AutoSize = True
        Me.CHR43.Location = New System.Drawing.Point(355, 193)
        Me.CHR43.Name = "CHR43"
        Me.CHR43.Size = New System.Drawing.Size(15, 14)
        Me.CHR43.TabIndex = 46
        Me.CHR43.UseVisualStyleBackColor = True
        Me.CHR43.Visible = False
        '
        'CHR42
        '
        Me.CHR42.AutoSize = True
        Me.CHR42.Location = New System.Drawing.Point(187, 193)
        Me.CHR42.Name = "CHR42"
        Me.CHR42.Size = New System.Drawing.Size(15, 14)
        Me.CHR42.TabIndex = 45
        Me.CHR42.UseVisualStyleBackColor = True
        Me.CHR42.Visible = False
        '
        'CHR41
        '
        Me.CHR41.AutoSize = True
        Me.CHR41.Location = New System.Drawing.Point(19, 193)
        Me.CHR41.Name = "CHR41"
        Me.CHR41.Size = New System.Drawing.Size(15, 14)
        Me.CHR41.TabIndex = 44
        Me.CHR41.UseVisualStyleBackColor = True
        Me.CHR41.Visible = False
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
        'HR46
        '
        Me.HR46.Image = My.Resources.Resources.HR47
        Me.HR46.Location = New System.Drawing.Point(205, 210)
        Me.HR46.Name = "HR46"
        Me.HR46.Size = New System.Drawing.Size(140, 197)
        Me.HR46.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.HR46.TabIndex = 34
        Me.HR46.TabStop = False
        '
        'HR44
        '
        Me.HR44.Image = My.Resources.Resources.HR45
        Me.HR44.Location = New System.Drawing.Point(547, 8)
        Me.HR44.Name = "HR44"
        Me.HR44.Size = New System.Drawing.Size(140, 199)
        Me.HR44.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.HR44.TabIndex = 33
        Me.HR44.TabStop = False
        '
        'HR48
        '
        Me.HR48.Image = My.Resources.Resources.HR49
        Me.HR48.Location = New System.Drawing.Point(547, 211)
        Me.HR48.Name = "HR48"
        Me.HR48.Size = New System.Drawing.Size(140, 196)
        Me.HR48.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.HR48.TabIndex = 32
        Me.HR48.TabStop = False
        '
        'HR47
        '
        Me.HR47.Image = My.Resources.Resources.HR48
        Me.HR47.Location = New System.Drawing.Point(375, 210)
        Me.HR47.Name = "HR47"
        Me.HR47.Size = New System.Drawing.Size(140, 197)
        Me.HR47.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.HR47.TabIndex = 31
        Me.HR47.TabStop = False
        '
        'HR45
        '
        Me.HR45.Image = My.Resources.Resources.HR46
        Me.HR45.Location = New System.Drawing.Point(36, 210)
        Me.HR45.Name = "HR45"
        Me.HR45.Size = New System.Drawing.Size(140, 197)
        Me.HR45.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.HR45.TabIndex = 30
        Me.HR45.TabStop = False
        '
        'HR43
        '
        Me.HR43.Image = My.Resources.Resources.HR44
        Me.HR43.Location = New System.Drawing.Point(374, 12)
        Me.HR43.Name = "HR43"
        Me.HR43.Size = New System.Drawing.Size(140, 195)
        Me.HR43.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.HR43.TabIndex = 28
        Me.HR43.TabStop = False
        '
        'HR42
        '
        Me.HR42.Image = My.Resources.Resources.HR43
        Me.HR42.Location = New System.Drawing.Point(205, 12)
        Me.HR42.Name = "HR42"
        Me.HR42.Size = New System.Drawing.Size(140, 195)
        Me.HR42.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.HR42.TabIndex = 27
        Me.HR42.TabStop = False
        '
        'HR41
        '
        Me.HR41.Image = My.Resources.Resources.HR42
        Me.HR41.Location = New System.Drawing.Point(36, 12)
        Me.HR41.Name = "HR41"
        Me.HR41.Size = New System.Drawing.Size(140, 195)
        Me.HR41.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.HR41.TabIndex = 26
        Me.HR41.TabStop = False
        '
        'HeartLine6
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Bisque
        Me.ClientSize = New System.Drawing.Size(710, 510)
        Me.Controls.Add(Me.BtnPrv)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblHdng)
        Me.Controls.Add(Me.BtnClose)
        Me.Controls.Add(Me.CHR48)
        Me.Controls.Add(Me.CHR47)
        Me.Controls.Add(Me.CHR46)
        Me.Controls.Add(Me.CHR45)
        Me.Controls.Add(Me.CHR44)
        Me.Controls.Add(Me.CHR43)
        Me.Controls.Add(Me.CHR42)
        Me.Controls.Add(Me.CHR41)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.btnNxt)
        Me.Controls.Add(Me.HR46)
        Me.Controls.Add(Me.HR44)
        Me.Controls.Add(Me.HR48)
        Me.Controls.Add(Me.HR47)
        Me.Controls.Add(Me.HR45)
        Me.Controls.Add(Me.HR43)
        Me.Controls.Add(Me.HR42)
        Me.Controls.Add(Me.HR41)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.Name = "HeartLine6"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " "
        CType(Me.HR46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HR44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HR48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HR47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HR45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HR43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HR42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HR41, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnNxt As System.Windows.Forms.Button
    Friend WithEvents HR46 As System.Windows.Forms.PictureBox
    Friend WithEvents HR44 As System.Windows.Forms.PictureBox
    Friend WithEvents HR48 As System.Windows.Forms.PictureBox
    Friend WithEvents HR47 As System.Windows.Forms.PictureBox
    Friend WithEvents HR45 As System.Windows.Forms.PictureBox
    Friend WithEvents HR43 As System.Windows.Forms.PictureBox
    Friend WithEvents HR41 As System.Windows.Forms.PictureBox
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents CHR48 As System.Windows.Forms.CheckBox
    Friend WithEvents CHR47 As System.Windows.Forms.CheckBox
    Friend WithEvents CHR46 As System.Windows.Forms.CheckBox
    Friend WithEvents CHR45 As System.Windows.Forms.CheckBox
    Friend WithEvents CHR44 As System.Windows.Forms.CheckBox
    Friend WithEvents CHR43 As System.Windows.Forms.CheckBox
    Friend WithEvents CHR42 As System.Windows.Forms.CheckBox
    Friend WithEvents CHR41 As System.Windows.Forms.CheckBox
    Friend WithEvents BtnClose As System.Windows.Forms.Button
    Friend WithEvents lblHdng As System.Windows.Forms.Label
    Friend WithEvents HR42 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BtnPrv As System.Windows.Forms.Button
End Class
