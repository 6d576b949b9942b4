<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TF11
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
        Me.CN88 = New System.Windows.Forms.CheckBox
        Me.CN87 = New System.Windows.Forms.CheckBox
        Me.CN86 = New System.Windows.Forms.CheckBox
        Me.CN85 = New System.Windows.Forms.CheckBox
        Me.CN84 = New System.Windows.Forms.CheckBox
        Me.CN83 = New System.Windows.Forms.CheckBox
        Me.CN82 = New System.Windows.Forms.CheckBox
        Me.CN81 = New System.Windows.Forms.CheckBox
        Me.BtnClose = New System.Windows.Forms.Button
        Me.lblHdng = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.BtnPrv = New System.Windows.Forms.Button
        Me.N86 = New System.Windows.Forms.PictureBox
        Me.N84 = New System.Windows.Forms.PictureBox
        Me.N88 = New System.Windows.Forms.PictureBox
        Me.N87 = New System.Windows.Forms.PictureBox
        Me.N85 = New System.Windows.Forms.PictureBox
        Me.N83 = New System.Windows.Forms.PictureBox
        Me.N82 = New System.Windows.Forms.PictureBox
        Me.N81 = New System.Windows.Forms.PictureBox
        CType(Me.N86, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N84, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N88, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N87, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N85, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N83, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N82, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N81, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'CN88
        '
        Me.CN88.AutoSize = True
        Me.CN88.Location = New System.Drawing.Point(528, 391)
        Me.CN88.Name = "CN88"
        Me.CN88.Size = New System.Drawing.Size(15, 14)
        Me.CN88.TabIndex = 51
        Me.CN88.UseVisualStyleBackColor = True
        Me.CN88.Visible = False
        '
        'CN87
        '
        Me.CN87.AutoSize = True
        Me.CN87.Location = New System.Drawing.Point(355, 391)
        Me.CN87.Name = "CN87"
        Me.CN87.Size = New System.Drawing.Size(15, 14)
        Me.CN87.TabIndex = 50
        Me.CN87.UseVisualStyleBackColor = True
        Me.CN87.Visible = False
        '
        'CN86
        '
        Me.CN86.AutoSize = True
        Me.CN86.Location = New System.Drawing.Point(187, 391)
        Me.CN86.Name = "CN86"
        Me.CN86.Size = New System.Drawing.Size(15, 14)
        Me.CN86.TabIndex = 49
        Me.CN86.UseVisualStyleBackColor = True
        Me.CN86.Visible = False
        '
        'CN85
        '
        Me.CN85.AutoSize = True
        Me.CN85.Location = New System.Drawing.Point(19, 391)
        Me.CN85.Name = "CN85"
        Me.CN85.Size = New System.Drawing.Size(15, 14)
        Me.CN85.TabIndex = 48
        Me.CN85.UseVisualStyleBackColor = True
        Me.CN85.Visible = False
        '
        'CN84
        '
        Me.CN84.AutoSize = True
        Me.CN84.Location = New System.Drawing.Point(528, 193)
        Me.CN84.Name = "CN84"
        Me.CN84.Size = New System.Drawing.Size(15, 14)
        Me.CN84.TabIndex = 47
        Me.CN84.UseVisualStyleBackColor = True
        Me.CN84.Visible = False
        '
        'CN83
        '
        Me.CN83.AutoSize = True
        Me.CN83.Location = New System.Drawing.Point(355, 193)
        Me.CN83.Name = "CN83"
        Me.CN83.Size = New System.Drawing.Size(15, 14)
        Me.CN83.TabIndex = 46
        Me.CN83.UseVisualStyleBackColor = True
        Me.CN83.Visible = False
        '
        'CN82
        '
        Me.CN82.AutoSize = True
        Me.CN82.Location = New System.Drawing.Point(187, 193)
        Me.CN82.Name = "CN82"
        Me.CN82.Size = New System.Drawing.Size(15, 14)
        Me.CN82.TabIndex = 45
        Me.CN82.UseVisualStyleBackColor = True
        Me.CN82.Visible = False
        '
        'CN81
        '
        Me.CN81.AutoSize = True
        Me.CN81.Location = New System.Drawing.Point(19, 193)
        Me.CN81.Name = "CN81"
        Me.CN81.Size = New System.Drawing.Size(15, 14)
        Me.CN81.TabIndex = 44
        Me.CN81.UseVisualStyleBackColor = True
        Me.CN81.Visible = False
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
        Me.Label1.Text = "Thumb/Finger"
        '
        'BtnPrv
        '
        Me.BtnPrv.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.BtnPrv.Location = New System.Drawing.Point(3, 477)
        Me.BtnPrv.Name = "BtnPrv"
        Me.BtnPrv.Size = New System.Drawing.Size(69, 23)
        Me.BtnPrv.TabIndex = 67
        Me.BtnPrv.Text = "< Previous"
        Me.BtnPrv.UseVisualStyleBackColor = False
        '
        'N86
        '
        Me.N86.Image = My.Resources.Resources.N86
        Me.N86.Location = New System.Drawing.Point(205, 210)
        Me.N86.Name = "N86"
        Me.N86.Size = New System.Drawing.Size(140, 197)
        Me.N86.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.N86.TabIndex = 34
        Me.N86.TabStop = False
        '
        'N84
        '
        Me.N84.Image = My.Resources.Resources.N84
        Me.N84.Location = New System.Drawing.Point(547, 8)
        Me.N84.Name = "N84"
        Me.N84.Size = New System.Drawing.Size(140, 199)
        Me.N84.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.N84.TabIndex = 33
        Me.N84.TabStop = False
        '
        'N88
        '
        Me.N88.Image = My.Resources.Resources.N88
        Me.N88.Location = New System.Drawing.Point(547, 211)
        Me.N88.Name = "N88"
        Me.N88.Size = New System.Drawing.Size(140, 196)
        Me.N88.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.N88.TabIndex = 32
        Me.N88.TabStop = False
        '
        'N87
        '
        Me.N87.Image = My.Resources.Resources.N87
        Me.N87.Location = New System.Drawing.Point(375, 210)
        Me.N87.Name = "N87"
        Me.N87.Size = New System.Drawing.Size(140, 197)
        Me.N87.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.N87.TabIndex = 31
        Me.N87.TabStop = False
        '
        'N85
        '
        Me.N85.Image = My.Resources.Resources.N85
        Me.N85.Location = New System.Drawing.Point(36, 210)
        Me.N85.Name = "N85"
        Me.N85.Size = New System.Drawing.Size(140, 197)
        Me.N85.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.N85.TabIndex = 30
        Me.N85.TabStop = False
        '
        'N83
        '
        Me.N83.Image = My.Resources.Resources.N83
        Me.N83.Location = New System.Drawing.Point(374, 12)
        Me.N83.Name = "N83"
        Me.N83.Size = New System.Drawing.Size(140, 195)
        Me.N83.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.N83.TabIndex = 28
        Me.N83.TabStop = False
        '
        'N82
        '
        Me.N82.Image = My.Resources.Resources.N82
        Me.N82.Location = New System.Drawing.Point(205, 12)
        Me.N82.Name = "N82"
        Me.N82.Size = New System.Drawing.Size(140, 195)
        Me.N82.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.N82.TabIndex = 27
        Me.N82.TabStop = False
        '
        'N81
        '
        Me.N81.Image = My.Resources.Resources.N81
        Me.N81.Location = New System.Drawing.Point(36, 12)
        Me.N81.Name = "N81"
        Me.N81.Size = New System.Drawing.Size(140, 195)
        Me.N81.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.N81.TabIndex = 26
        Me.N81.TabStop = False
        '
        'TF11
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Bisque
        Me.ClientSize = New System.Drawing.Size(710, 510)
        Me.Controls.Add(Me.BtnPrv)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblHdng)
        Me.Controls.Add(Me.BtnClose)
        Me.Controls.Add(Me.CN88)
        Me.Controls.Add(Me.CN87)
        Me.Controls.Add(Me.CN86)
        Me.Controls.Add(Me.CN85)
        Me.Controls.Add(Me.CN84)
        Me.Controls.Add(Me.CN83)
        Me.Controls.Add(Me.CN82)
        Me.Controls.Add(Me.CN81)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.btnNxt)
        Me.Controls.Add(Me.N86)
        Me.Controls.Add(Me.N84)
        Me.Controls.Add(Me.N88)
        Me.Controls.Add(Me.N87)
        Me.Controls.Add(Me.N85)
        Me.Controls.Add(Me.N83)
        Me.Controls.Add(Me.N82)
        Me.Controls.Add(Me.N81)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.Name = "TF11"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " "
        CType(Me.N86, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N84, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N88, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N87, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N85, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N83, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N82, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N81, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnNxt As System.Windows.Forms.Button
    Friend WithEvents N86 As System.Windows.Forms.PictureBox
    Friend WithEvents N84 As System.Windows.Forms.PictureBox
    Friend WithEvents N88 As System.Windows.Forms.PictureBox
    Friend WithEvents N87 As System.Windows.Forms.PictureBox
    Friend WithEvents N85 As System.Windows.Forms.PictureBox
    Friend WithEvents N83 As System.Windows.Forms.PictureBox
    Friend WithEvents N81 As System.Windows.Forms.PictureBox
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents CN88 As System.Windows.Forms.CheckBox
    Friend WithEvents CN87 As System.Windows.Forms.CheckBox
    Friend WithEvents CN86 As System.Windows.Forms.CheckBox
    Friend WithEvents CN85 As System.Windows.Forms.CheckBox
    Friend WithEvents CN84 As System.Windows.Forms.CheckBox
    Friend WithEvents CN83 As System.Windows.Forms.CheckBox
    Friend WithEvents CN82 As System.Windows.Forms.CheckBox
    Friend WithEvents CN81 As System.Windows.Forms.CheckBox
    Friend WithEvents BtnClose As System.Windows.Forms.Button
    Friend WithEvents lblHdng As System.Windows.Forms.Label
    Friend WithEvents N82 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BtnPrv As System.Windows.Forms.Button
End Class
