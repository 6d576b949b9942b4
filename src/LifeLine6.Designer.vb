<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LifeLine6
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
        Me.P46 = New System.Windows.Forms.PictureBox
        Me.P44 = New System.Windows.Forms.PictureBox
        Me.P48 = New System.Windows.Forms.PictureBox
        Me.P47 = New System.Windows.Forms.PictureBox
        Me.P45 = New System.Windows.Forms.PictureBox
        Me.P43 = New System.Windows.Forms.PictureBox
        Me.P42 = New System.Windows.Forms.PictureBox
        Me.P41 = New System.Windows.Forms.PictureBox
        Me.BtnPrv = New System.Windows.Forms.Button
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox
        Me.C48 = New System.Windows.Forms.CheckBox
        Me.C47 = New System.Windows.Forms.CheckBox
        Me.C46 = New System.Windows.Forms.CheckBox
        Me.C45 = New System.Windows.Forms.CheckBox
        Me.C44 = New System.Windows.Forms.CheckBox
        Me.C43 = New System.Windows.Forms.CheckBox
        Me.C42 = New System.Windows.Forms.CheckBox
        Me.C41 = New System.Windows.Forms.CheckBox
        Me.BtnClose = New System.Windows.Forms.Button
        Me.lblHdng = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        CType(Me.P46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P41, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnNxt
        '
        Me.btnNxt.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btnNxt.Location = New System.Drawing.Point(648, 478)
        Me.btnNxt.Name = "btnNxt"
        Me.btnNxt.Size = New System.Drawing.Size(62, 23)
        Me.btnNxt.TabIndex = 35
        Me.btnNxt.Text = "Next >"
        Me.btnNxt.UseVisualStyleBackColor = False
        '
        'P46
        '
        Me.P46.Image = My.Resources.Resources.LL46
        Me.P46.Location = New System.Drawing.Point(205, 210)
        Me.P46.Name = "P46"
        Me.P46.Size = New System.Drawing.Size(140, 210)
        Me.P46.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.P46.TabIndex = 34
        Me.P46.TabStop = False
        '
        'P44
        '
        Me.P44.Image = My.Resources.Resources.LL44
        Me.P44.Location = New System.Drawing.Point(547, 12)
        Me.P44.Name = "P44"
        Me.P44.Size = New System.Drawing.Size(140, 210)
        Me.P44.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.P44.TabIndex = 33
        Me.P44.TabStop = False
        '
        'P48
        '
        Me.P48.Image = My.Resources.Resources.LL48
        Me.P48.Location = New System.Drawing.Point(547, 210)
        Me.P48.Name = "P48"
        Me.P48.Size = New System.Drawing.Size(140, 218)
        Me.P48.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.P48.TabIndex = 32
        Me.P48.TabStop = False
        '
        'P47
        '
        Me.P47.Image = My.Resources.Resources.LL47
        Me.P47.Location = New System.Drawing.Point(375, 210)
        Me.P47.Name = "P47"
        Me.P47.Size = New System.Drawing.Size(140, 210)
        Me.P47.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.P47.TabIndex = 31
        Me.P47.TabStop = False
        '
        'P45
        '
        Me.P45.Image = My.Resources.Resources.LL45
        Me.P45.Location = New System.Drawing.Point(36, 210)
        Me.P45.Name = "P45"
        Me.P45.Size = New System.Drawing.Size(140, 210)
        Me.P45.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.P45.TabIndex = 30
        Me.P45.TabStop = False
        '
        'P43
        '
        Me.P43.Image = My.Resources.Resources.LL43
        Me.P43.Location = New System.Drawing.Point(374, 12)
        Me.P43.Name = "P43"
        Me.P43.Size = New System.Drawing.Size(140, 210)
        Me.P43.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.P43.TabIndex = 28
        Me.P43.TabStop = False
        '
        'P42
        '
        Me.P42.Image = My.Resources.Resources.LL42
        Me.P42.Location = New System.Drawing.Point(205, 12)
        Me.P42.Name = "P42"
        Me.P42.Size = New System.Drawing.Size(140, 210)
        Me.P42.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.P42.TabIndex = 27
        Me.P42.TabStop = False
        '
        'P41
        '
        Me.P41.Image = My.Resources.Resources.LL41
        Me.P41.Location = New System.Drawing.Point(36, 12)
        Me.P41.Name = "P41"
        Me.P41.Size = New System.Drawing.Size(140, 210)
        Me.P41.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.P41.TabIndex = 26
        Me.P41.TabStop = False
        '
        'BtnPrv
        '
        Me.BtnPrv.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.BtnPrv.Location = New System.Drawing.Point(-1, 473)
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
        Me.RichTextBox1.Location = New System.Drawing.Point(78, 430)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.ReadOnly = True
        Me.RichTextBox1.Size = New System.Drawing.Size(564, 74)
        Me.RichTextBox1.TabIndex = 37
        Me.RichTextBox1.Text = ""
        '
        'C48
        '
        Me.C48.AutoSize = True
        Me.C48.Location = New System.Drawing.Point(528, 391)
        Me.C48.Name = "C48"
        Me.C48.Size = New System.Drawing.Size(15, 14)
        Me.C48.TabIndex = 51
        Me.C48.UseVisualStyleBackColor = True
        Me.C48.Visible = False
        '
        'C47
        '
        Me.C47.AutoSize = True
        Me.C47.Location = New System.Drawing.Point(355, 391)
        Me.C47.Name = "C47"
        Me.C47.Size = New System.Drawing.Size(15, 14)
        Me.C47.TabIndex = 50
        Me.C47.UseVisualStyleBackColor = True
        Me.C47.Visible = False
        '
        'C46
        '
        Me.C46.AutoSize = True
        Me.C46.Location = New System.Drawing.Point(187, 391)
        Me.C46.Name = "C46"
        Me.C46.Size = New System.Drawing.Size(15, 14)
        Me.C46.TabIndex = 49
        Me.C46.UseVisualStyleBackColor = True
        Me.C46.Visible = False
        '
        'C45
        '
        Me.C45.AutoSize = True
        Me.C45.Location = New System.Drawing.Point(19, 391)
        Me.C45.Name = "C45"
        Me.C45.Size = New System.Drawing.Size(15, 14)
        Me.C45.TabIndex = 48
        Me.C45.UseVisualStyleBackColor = True
        Me.C45.Visible = False
        '
        'C44
        '
        Me.C44.AutoSize = True
        Me.C44.Location = New System.Drawing.Point(528, 193)
        Me.C44.Name = "C44"
        Me.C44.Size = New System.Drawing.Size(15, 14)
        Me.C44.TabIndex = 47
        Me.C44.UseVisualStyleBackColor = True
        Me.C44.Visible = False
        '
        'C43
        '
        Me.C43.AutoSize = True
        Me.C43.Location = New System.Drawing.Point(355, 193)
        Me.C43.Name = "C43"
        Me.C43.Size = New System.Drawing.Size(15, 14)
        Me.C43.TabIndex = 46
        Me.C43.UseVisualStyleBackColor = True
        Me.C43.Visible = False
        '
        'C42
        '
        Me.C42.AutoSize = True
        Me.C42.Location = New System.Drawing.Point(187, 193)
        Me.C42.Name = "C42"
        Me.C42.Size = New System.Drawing.Size(15, 14)
        Me.C42.TabIndex = 45
        Me.C42.UseVisualStyleBackColor = True
        Me.C42.Visible = False
        '
        'C41
        '
        Me.C41.AutoSize = True
        Me.C41.Location = New System.Drawing.Point(19, 193)
        Me.C41.Name = "C41"
        Me.C41.Size = New System.Drawing.Size(15, 14)
        Me.C41.TabIndex = 44
        Me.C41.UseVisualStyleBackColor = True
        Me.C41.Visible = False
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
        Me.lblHdng.Location = New System.Drawing.Point(20, 411)
        Me.lblHdng.Name = "lblHdng"
        Me.lblHdng.Size = New System.Drawing.Size(675, 19)
        Me.lblHdng.TabIndex = 59
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Gray
        Me.Label1.Location = New System.Drawing.Point(4, 4)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(72, 17)
        Me.Label1.TabIndex = 61
        Me.Label1.Text = "Life Lines"
        '
        'LifeLine6
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Bisque
        Me.ClientSize = New System.Drawing.Size(710, 512)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblHdng)
        Me.Controls.Add(Me.BtnClose)
        Me.Controls.Add(Me.C48)
        Me.Controls.Add(Me.C47)
        Me.Controls.Add(Me.C46)
        Me.Controls.Add(Me.C45)
        Me.Controls.Add(Me.C44)
        Me.Controls.Add(Me.C43)
        Me.Controls.Add(Me.C42)
        Me.Controls.Add(Me.C41)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.BtnPrv)
        Me.Controls.Add(Me.btnNxt)
        Me.Controls.Add(Me.P46)
        Me.Controls.Add(Me.P44)
        Me.Controls.Add(Me.P48)
        Me.Controls.Add(Me.P47)
        Me.Controls.Add(Me.P45)
        Me.Controls.Add(Me.P43)
        Me.Controls.Add(Me.P42)
        Me.Controls.Add(Me.P41)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.Name = "LifeLine6"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " "
        CType(Me.P46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P41, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout

End Sub
    Friend WithEvents btnNxt As System.Windows.Forms.Button
    Friend WithEvents P46 As System.Windows.Forms.PictureBox
    Friend WithEvents P44 As System.Windows.Forms.PictureBox
    Friend WithEvents P48 As System.Windows.Forms.PictureBox
    Friend WithEvents P47 As System.Windows.Forms.PictureBox
    Friend WithEvents P45 As System.Windows.Forms.PictureBox
    Friend WithEvents P43 As System.Windows.Forms.PictureBox
    Friend WithEvents P41 As System.Windows.Forms.PictureBox
    Friend WithEvents BtnPrv As System.Windows.Forms.Button
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents C48 As System.Windows.Forms.CheckBox
    Friend WithEvents C47 As System.Windows.Forms.CheckBox
    Friend WithEvents C46 As System.Windows.Forms.CheckBox
    Friend WithEvents C45 As System.Windows.Forms.CheckBox
    Friend WithEvents C44 As System.Windows.Forms.CheckBox
    Friend WithEvents C43 As System.Windows.Forms.CheckBox
    Friend WithEvents C42 As System.Windows.Forms.CheckBox
    Friend WithEvents C41 As System.Windows.Forms.CheckBox
    Friend WithEvents BtnClose As System.Windows.Forms.Button
    Friend WithEvents lblHdng As System.Windows.Forms.Label
    Friend WithEvents P42 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
