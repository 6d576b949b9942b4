<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LifeLine7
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
        Me.BtnPrv = New System.Windows.Forms.Button
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox
        Me.C56 = New System.Windows.Forms.CheckBox
        Me.C55 = New System.Windows.Forms.CheckBox
        Me.C54 = New System.Windows.Forms.CheckBox
        Me.C53 = New System.Windows.Forms.CheckBox
        Me.C52 = New System.Windows.Forms.CheckBox
        Me.C51 = New System.Windows.Forms.CheckBox
        Me.C50 = New System.Windows.Forms.CheckBox
        Me.C49 = New System.Windows.Forms.CheckBox
        Me.BtnClose = New System.Windows.Forms.Button
        Me.lblHdng = New System.Windows.Forms.Label
        Me.P54 = New System.Windows.Forms.PictureBox
        Me.P52 = New System.Windows.Forms.PictureBox
        Me.P56 = New System.Windows.Forms.PictureBox
        Me.P55 = New System.Windows.Forms.PictureBox
        Me.P53 = New System.Windows.Forms.PictureBox
        Me.P51 = New System.Windows.Forms.PictureBox
        Me.P50 = New System.Windows.Forms.PictureBox
        Me.P49 = New System.Windows.Forms.PictureBox
        Me.Label1 = New System.Windows.Forms.Label
        CType(Me.P54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P56, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P55, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P49, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.RichTextBox1.Size = New System.Drawing.Size(564, 74)
        Me.RichTextBox1.TabIndex = 37
        Me.RichTextBox1.Text = ""
        '
        'C56
        '
        Me.C56.AutoSize = True
        Me.C56.Location = New System.Drawing.Point(528, 391)
        Me.C56.Name = "C56"
        Me.C56.Size = New System.Drawing.Size(15, 14)
        Me.C56.TabIndex = 51
        Me.C56.UseVisualStyleBackColor = True
        Me.C56.Visible = False
        '
        'C55
        '
        Me.C55.AutoSize = True
        Me.C55.Location = New System.Drawing.Point(355, 391)
        Me.C55.Name = "C55"
        Me.C55.Size = New System.Drawing.Size(15, 14)
        Me.C55.TabIndex = 50
        Me.C55.UseVisualStyleBackColor = True
        Me.C55.Visible = False
        '
        'C54
        '
        Me.C54.AutoSize = True
        Me.C54.Location = New System.Drawing.Point(187, 391)
        Me.C54.Name = "C54"
        Me.C54.Size = New System.Drawing.Size(15, 14)
        Me.C54.TabIndex = 49
        Me.C54.UseVisualStyleBackColor = True
        Me.C54.Visible = False
        '
        'C53
        '
        Me.C53.AutoSize = True
        Me.C53.Location = New System.Drawing.Point(19, 391)
        Me.C53.Name = "C53"
        Me.C53.Size = New System.Drawing.Size(15, 14)
        Me.C53.TabIndex = 48
        Me.C53.UseVisualStyleBackColor = True
        Me.C53.Visible = False
        '
        'C52
        '
        Me.C52.AutoSize = True
        Me.C52.Location = New System.Drawing.Point(528, 193)
        Me.C52.Name = "C52"
        Me.C52.Size = New System.Drawing.Size(15, 14)
        Me.C52.TabIndex = 47
        Me.C52.UseVisualStyleBackColor = True
        Me.C52.Visible = False
        '
        'C51
        '
        Me.C51.AutoSize = True
        Me.C51.Location = New System.Drawing.Point(355, 193)
        Me.C51.Name = "C51"
        Me.C51.Size = New System.Drawing.Size(15, 14)
        Me.C51.TabIndex = 46
        Me.C51.UseVisualStyleBackColor = True
        Me.C51.Visible = False
        '
        'C50
        '
        Me.C50.AutoSize = True
        Me.C50.Location = New System.Drawing.Point(187, 193)
        Me.C50.Name = "C50"
        Me.C50.Size = New System.Drawing.Size(15, 14)
        Me.C50.TabIndex = 45
        Me.C50.UseVisualStyleBackColor = True
        Me.C50.Visible = False
        '
        'C49
        '
        Me.C49.AutoSize = True
        Me.C49.Location = New System.Drawing.Point(19, 193)
        Me.C49.Name = "C49"
        Me.C49.Size = New System.Drawing.Size(15, 14)
        Me.C49.TabIndex = 44
        Me.C49.UseVisualStyleBackColor = True
        Me.C49.Visible = False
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
        'P54
        '
        Me.P54.Image = My.Resources.Resources.LL54
        Me.P54.Location = New System.Drawing.Point(205, 210)
        Me.P54.Name = "P54"
        Me.P54.Size = New System.Drawing.Size(140, 210)
        Me.P54.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.P54.TabIndex = 34
        Me.P54.TabStop = False
        '
        'P52
        '
        Me.P52.Image = My.Resources.Resources.LL52
        Me.P52.Location = New System.Drawing.Point(547, 12)
        Me.P52.Name = "P52"
        Me.P52.Size = New System.Drawing.Size(140, 210)
        Me.P52.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.P52.TabIndex = 33
        Me.P52.TabStop = False
        '
        'P56
        '
        Me.P56.Image = My.Resources.Resources.LL56
        Me.P56.Location = New System.Drawing.Point(547, 210)
        Me.P56.Name = "P56"
        Me.P56.Size = New System.Drawing.Size(140, 218)
        Me.P56.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.P56.TabIndex = 32
        Me.P56.TabStop = False
        '
        'P55
        '
        Me.P55.Image = My.Resources.Resources.LL55
        Me.P55.Location = New System.Drawing.Point(375, 210)
        Me.P55.Name = "P55"
        Me.P55.Size = New System.Drawing.Size(140, 210)
        Me.P55.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.P55.TabIndex = 31
        Me.P55.TabStop = False
        '
        'P53
        '
        Me.P53.Image = My.Resources.Resources.LL53
        Me.P53.Location = New System.Drawing.Point(36, 210)
        Me.P53.Name = "P53"
        Me.P53.Size = New System.Drawing.Size(140, 210)
        Me.P53.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.P53.TabIndex = 30
        Me.P53.TabStop = False
        '
        'P51
        '
        Me.P51.Image = My.Resources.Resources.LL51
        Me.P51.Location = New System.Drawing.Point(374, 12)
        Me.P51.Name = "P51"
        Me.P51.Size = New System.Drawing.Size(140, 210)
        Me.P51.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.P51.TabIndex = 28
        Me.P51.TabStop = False
        '
        'P50
        '
        Me.P50.Image = My.Resources.Resources.LL50
        Me.P50.Location = New System.Drawing.Point(205, 12)
        Me.P50.Name = "P50"
        Me.P50.Size = New System.Drawing.Size(140, 210)
        Me.P50.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.P50.TabIndex = 27
        Me.P50.TabStop = False
        '
        'P49
        '
        Me.P49.Image = My.Resources.Resources.LL49
        Me.P49.Location = New System.Drawing.Point(36, 12)
        Me.P49.Name = "P49"
        Me.P49.Size = New System.Drawing.Size(140, 210)
        Me.P49.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.P49.TabIndex = 26
        Me.P49.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Bisque
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Gray
        Me.Label1.Location = New System.Drawing.Point(4, 4)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(72, 17)
        Me.Label1.TabIndex = 61
        Me.Label1.Text = "Life Lines"
        '
        'LifeLine7
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Bisque
        Me.ClientSize = New System.Drawing.Size(710, 512)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblHdng)
        Me.Controls.Add(Me.BtnClose)
        Me.Controls.Add(Me.C56)
        Me.Controls.Add(Me.C55)
        Me.Controls.Add(Me.C54)
        Me.Controls.Add(Me.C53)
        Me.Controls.Add(Me.C52)
        Me.Controls.Add(Me.C51)
        Me.Controls.Add(Me.C50)
        Me.Controls.Add(Me.C49)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.BtnPrv)
        Me.Controls.Add(Me.btnNxt)
        Me.Controls.Add(Me.P54)
        Me.Controls.Add(Me.P52)
        Me.Controls.Add(Me.P56)
        Me.Controls.Add(Me.P55)
        Me.Controls.Add(Me.P53)
        Me.Controls.Add(Me.P51)
        Me.Controls.Add(Me.P50)
        Me.Controls.Add(Me.P49)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.Name = "LifeLine7"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " "
        CType(Me.P54, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P56, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P55, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P53, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P49, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnNxt As System.Windows.Forms.Button
    Friend WithEvents P54 As System.Windows.Forms.PictureBox
    Friend WithEvents P52 As System.Windows.Forms.PictureBox
    Friend WithEvents P56 As System.Windows.Forms.PictureBox
    Friend WithEvents P55 As System.Windows.Forms.PictureBox
    Friend WithEvents P53 As System.Windows.Forms.PictureBox
    Friend WithEvents P51 As System.Windows.Forms.PictureBox
    Friend WithEvents P49 As System.Windows.Forms.PictureBox
    Friend WithEvents BtnPrv As System.Windows.Forms.Button
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents C56 As System.Windows.Forms.CheckBox
    Friend WithEvents C55 As System.Windows.Forms.CheckBox
    Friend WithEvents C54 As System.Windows.Forms.CheckBox
    Friend WithEvents C53 As System.Windows.Forms.CheckBox
    Friend WithEvents C52 As System.Windows.Forms.CheckBox
    Friend WithEvents C51 As System.Windows.Forms.CheckBox
    Friend WithEvents C50 As System.Windows.Forms.CheckBox
    Friend WithEvents C49 As System.Windows.Forms.CheckBox
    Friend WithEvents BtnClose As System.Windows.Forms.Button
    Friend WithEvents lblHdng As System.Windows.Forms.Label
    Friend WithEvents P50 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
