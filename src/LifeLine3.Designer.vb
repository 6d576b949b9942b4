<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LifeLine3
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
        Me.P22 = New System.Windows.Forms.PictureBox()
        Me.P20 = New System.Windows.Forms.PictureBox()
        Me.P24 = New System.Windows.Forms.PictureBox()
        Me.P23 = New System.Windows.Forms.PictureBox()
        Me.P21 = New System.Windows.Forms.PictureBox()
        Me.P19 = New System.Windows.Forms.PictureBox()
        Me.P18 = New System.Windows.Forms.PictureBox()
        Me.P17 = New System.Windows.Forms.PictureBox()
        Me.BtnPrv = New System.Windows.Forms.Button()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.C24 = New System.Windows.Forms.CheckBox()
        Me.C23 = New System.Windows.Forms.CheckBox()
        Me.C22 = New System.Windows.Forms.CheckBox()
        Me.C21 = New System.Windows.Forms.CheckBox()
        Me.C20 = New System.Windows.Forms.CheckBox()
        Me.C19 = New System.Windows.Forms.CheckBox()
        Me.C18 = New System.Windows.Forms.CheckBox()
        Me.C17 = New System.Windows.Forms.CheckBox()
        Me.BtnClose = New System.Windows.Forms.Button()
        Me.lblHdng = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        CType(Me.P22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P17, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'P22
        '
        Me.P22.Image = My.Resources.Resources.LL22
        Me.P22.Location = New System.Drawing.Point(205, 210)
        Me.P22.Name = "P22"
        Me.P22.Size = New System.Drawing.Size(140, 210)
        Me.P22.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.P22.TabIndex = 34
        Me.P22.TabStop = False
        '
        'P20
        '
        Me.P20.Image = My.Resources.Resources.LL20
        Me.P20.Location = New System.Drawing.Point(547, 12)
        Me.P20.Name = "P20"
        Me.P20.Size = New System.Drawing.Size(140, 210)
        Me.P20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.P20.TabIndex = 33
        Me.P20.TabStop = False
        '
        'P24
        '
        Me.P24.Image = My.Resources.Resources.LL24
        Me.P24.Location = New System.Drawing.Point(547, 210)
        Me.P24.Name = "P24"
        Me.P24.Size = New System.Drawing.Size(140, 210)
        Me.P24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.P24.TabIndex = 32
        Me.P24.TabStop = False
        '
        'P23
        '
        Me.P23.Image = My.Resources.Resources.LL23
        Me.P23.Location = New System.Drawing.Point(375, 210)
        Me.P23.Name = "P23"
        Me.P23.Size = New System.Drawing.Size(140, 210)
        Me.P23.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.P23.TabIndex = 31
        Me.P23.TabStop = False
        '
        'P21
        '
        Me.P21.Image = My.Resources.Resources.LL21
        Me.P21.Location = New System.Drawing.Point(36, 210)
        Me.P21.Name = "P21"
        Me.P21.Size = New System.Drawing.Size(140, 210)
        Me.P21.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.P21.TabIndex = 30
        Me.P21.TabStop = False
        '
        'P19
        '
        Me.P19.Image = My.Resources.Resources.LL19
        Me.P19.Location = New System.Drawing.Point(374, 12)
        Me.P19.Name = "P19"
        Me.P19.Size = New System.Drawing.Size(140, 210)
        Me.P19.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.P19.TabIndex = 28
        Me.P19.TabStop = False
        '
        'P18
        '
        Me.P18.Image = My.Resources.Resources.LL18
        Me.P18.Location = New System.Drawing.Point(205, 12)
        Me.P18.Name = "P18"
        Me.P18.Size = New System.Drawing.Size(140, 210)
        Me.P18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.P18.TabIndex = 27
        Me.P18.TabStop = False
        '
        'P17
        '
        Me.P17.Image = My.Resources.Resources.LL17
        Me.P17.Location = New System.Drawing.Point(36, 12)
        Me.P17.Name = "P17"
        Me.P17.Size = New System.Drawing.Size(140, 210)
        Me.P17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.P17.TabIndex = 26
        Me.P17.TabStop = False
        '
        'BtnPrv
        '
        Me.BtnPrv.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.BtnPrv.Location = New System.Drawing.Point(-1, 474)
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
        'C24
        '
        Me.C24.AutoSize = True
        Me.C24.Location = New System.Drawing.Point(528, 391)
        Me.C24.Name = "C24"
        Me.C24.Size = New System.Drawing.Size(15, 14)
        Me.C24.TabIndex = 51
        Me.C24.UseVisualStyleBackColor = True
        Me.C24.Visible = False
        '
        'C23
        '
        Me.C23.AutoSize = True
        Me.C23.Location = New System.Drawing.Point(355, 391)
        Me.C23.Name = "C23"
        Me.C23.Size = New System.Drawing.Size(15, 14)
        Me.C23.TabIndex = 50
        Me.C23.UseVisualStyleBackColor = True
        Me.C23.Visible = False
        '
        'C22
        '
        Me.C22.AutoSize = True
        Me.C22.Location = New System.Drawing.Point(187, 391)
        Me.C22.Name = "C22"
        Me.C22.Size = New System.Drawing.Size(15, 14)
        Me.C22.TabIndex = 49
        Me.C22.UseVisualStyleBackColor = True
        Me.C22.Visible = False
        '
        'C21
        '
        Me.C21.AutoSize = True
        Me.C21.Location = New System.Drawing.Point(19, 391)
        Me.C21.Name = "C21"
        Me.C21.Size = New System.Drawing.Size(15, 14)
        Me.C21.TabIndex = 48
        Me.C21.UseVisualStyleBackColor = True
        Me.C21.Visible = False
        '
        'C20
        '
        Me.C20.AutoSize = True
        Me.C20.Location = New System.Drawing.Point(528, 193)
        Me.C20.Name = "C20"
        Me.C20.Size = New System.Drawing.Size(15, 14)
        Me.C20.TabIndex = 47
        Me.C20.UseVisualStyleBackColor = True
        Me.C20.Visible = False
        '
        'C19
        '
        Me.C19.AutoSize = True
        Me.C19.Location = New System.Drawing.Point(355, 193)
        Me.C19.Name = "C19"
        Me.C19.Size = New System.Drawing.Size(15, 14)
        Me.C19.TabIndex = 46
        Me.C19.UseVisualStyleBackColor = True
        Me.C19.Visible = False
        '
        'C18
        '
        Me.C18.AutoSize = True
        Me.C18.Location = New System.Drawing.Point(187, 193)
        Me.C18.Name = "C18"
        Me.C18.Size = New System.Drawing.Size(15, 14)
        Me.C18.TabIndex = 45
        Me.C18.UseVisualStyleBackColor = True
        Me.C18.Visible = False
        '
        'C17
        '
        Me.C17.AutoSize = True
        Me.C17.Location = New System.Drawing.Point(19, 193)
        Me.C17.Name = "C17"
        Me.C17.Size = New System.Drawing.Size(15, 14)
        Me.C17.TabIndex = 44
        Me.C17.UseVisualStyleBackColor = True
        Me.C17.Visible = False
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
        'LifeLine3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Bisque
        Me.ClientSize = New System.Drawing.Size(710, 512)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblHdng)
        Me.Controls.Add(Me.BtnClose)
        Me.Controls.Add(Me.C24)
        Me.Controls.Add(Me.C23)
        Me.Controls.Add(Me.C22)
        Me.Controls.Add(Me.C21)
        Me.Controls.Add(Me.C20)
        Me.Controls.Add(Me.C19)
        Me.Controls.Add(Me.C18)
        Me.Controls.Add(Me.C17)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.BtnPrv)
        Me.Controls.Add(Me.btnNxt)
        Me.Controls.Add(Me.P22)
        Me.Controls.Add(Me.P20)
        Me.Controls.Add(Me.P24)
        Me.Controls.Add(Me.P23)
        Me.Controls.Add(Me.P21)
        Me.Controls.Add(Me.P19)
        Me.Controls.Add(Me.P18)
        Me.Controls.Add(Me.P17)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.Name = "LifeLine3"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " "
        CType(Me.P22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P17, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnNxt As System.Windows.Forms.Button
    Friend WithEvents P22 As System.Windows.Forms.PictureBox
    Friend WithEvents P20 As System.Windows.Forms.PictureBox
    Friend WithEvents P24 As System.Windows.Forms.PictureBox
    Friend WithEvents P23 As System.Windows.Forms.PictureBox
    Friend WithEvents P21 As System.Windows.Forms.PictureBox
    Friend WithEvents P19 As System.Windows.Forms.PictureBox
    Friend WithEvents P17 As System.Windows.Forms.PictureBox
    Friend WithEvents BtnPrv As System.Windows.Forms.Button
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents C24 As System.Windows.Forms.CheckBox
    Friend WithEvents C23 As System.Windows.Forms.CheckBox
    Friend WithEvents C22 As System.Windows.Forms.CheckBox
    Friend WithEvents C21 As System.Windows.Forms.CheckBox
    Friend WithEvents C20 As System.Windows.Forms.CheckBox
    Friend WithEvents C19 As System.Windows.Forms.CheckBox
    Friend WithEvents C18 As System.Windows.Forms.CheckBox
    Friend WithEvents C17 As System.Windows.Forms.CheckBox
    Friend WithEvents BtnClose As System.Windows.Forms.Button
    Friend WithEvents lblHdng As System.Windows.Forms.Label
    Friend WithEvents P18 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
