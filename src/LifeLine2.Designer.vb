<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LifeLine2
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
        Me.P12 = New System.Windows.Forms.PictureBox
        Me.P16 = New System.Windows.Forms.PictureBox
        Me.P15 = New System.Windows.Forms.PictureBox
        Me.P13 = New System.Windows.Forms.PictureBox
        Me.P11 = New System.Windows.Forms.PictureBox
        Me.P10 = New System.Windows.Forms.PictureBox
        Me.P9 = New System.Windows.Forms.PictureBox
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox
        Me.lblHdng = New System.Windows.Forms.Label
        Me.C16 = New System.Windows.Forms.CheckBox
        Me.C15 = New System.Windows.Forms.CheckBox
        Me.C14 = New System.Windows.Forms.CheckBox
        Me.C13 = New System.Windows.Forms.CheckBox
        Me.C12 = New System.Windows.Forms.CheckBox
        Me.C11 = New System.Windows.Forms.CheckBox
        Me.C10 = New System.Windows.Forms.CheckBox
        Me.C9 = New System.Windows.Forms.CheckBox
        Me.BtnClose = New System.Windows.Forms.Button
        Me.P14 = New System.Windows.Forms.PictureBox
        Me.Label1 = New System.Windows.Forms.Label
        CType(Me.P12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P14, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnNxt
        '
        Me.btnNxt.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btnNxt.Location = New System.Drawing.Point(648, 477)
        Me.btnNxt.Name = "btnNxt"
        Me.btnNxt.Size = New System.Drawing.Size(62, 23)
        Me.btnNxt.TabIndex = 14
        Me.btnNxt.Text = "Next >"
        Me.btnNxt.UseVisualStyleBackColor = False
        '
        'BtnPrv
        '
        Me.BtnPrv.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.BtnPrv.Location = New System.Drawing.Point(-1, 474)
        Me.BtnPrv.Name = "BtnPrv"
        Me.BtnPrv.Size = New System.Drawing.Size(74, 23)
        Me.BtnPrv.TabIndex = 15
        Me.BtnPrv.Text = "< Previous"
        Me.BtnPrv.UseVisualStyleBackColor = False
        '
        'P12
        '
        Me.P12.Image = My.Resources.Resources.LL12
        Me.P12.Location = New System.Drawing.Point(547, 12)
        Me.P12.Name = "P12"
        Me.P12.Size = New System.Drawing.Size(140, 210)
        Me.P12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.P12.TabIndex = 12
        Me.P12.TabStop = False
        '
        'P16
        '
        Me.P16.Image = My.Resources.Resources.LL16
        Me.P16.Location = New System.Drawing.Point(547, 210)
        Me.P16.Name = "P16"
        Me.P16.Size = New System.Drawing.Size(140, 210)
        Me.P16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.P16.TabIndex = 11
        Me.P16.TabStop = False
        '
        'P15
        '
        Me.P15.Image = My.Resources.Resources.LL15
        Me.P15.Location = New System.Drawing.Point(375, 210)
        Me.P15.Name = "P15"
        Me.P15.Size = New System.Drawing.Size(140, 210)
        Me.P15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.P15.TabIndex = 10
        Me.P15.TabStop = False
        '
        'P13
        '
        Me.P13.Image = My.Resources.Resources.LL13
        Me.P13.Location = New System.Drawing.Point(36, 210)
        Me.P13.Name = "P13"
        Me.P13.Size = New System.Drawing.Size(140, 210)
        Me.P13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.P13.TabIndex = 9
        Me.P13.TabStop = False
        '
        'P11
        '
        Me.P11.Image = My.Resources.Resources.LL11
        Me.P11.Location = New System.Drawing.Point(374, 12)
        Me.P11.Name = "P11"
        Me.P11.Size = New System.Drawing.Size(140, 210)
        Me.P11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.P11.TabIndex = 2
        Me.P11.TabStop = False
        '
        'P10
        '
        Me.P10.Image = My.Resources.Resources.LL10
        Me.P10.Location = New System.Drawing.Point(205, 11)
        Me.P10.Name = "P10"
        Me.P10.Size = New System.Drawing.Size(140, 210)
        Me.P10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.P10.TabIndex = 1
        Me.P10.TabStop = False
        '
        'P9
        '
        Me.P9.Image = My.Resources.Resources.LL9
        Me.P9.Location = New System.Drawing.Point(36, 12)
        Me.P9.Name = "P9"
        Me.P9.Size = New System.Drawing.Size(140, 210)
        Me.P9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.P9.TabIndex = 0
        Me.P9.TabStop = False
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
        Me.RichTextBox1.TabIndex = 20
        Me.RichTextBox1.Text = ""
        '
        'lblHdng
        '
        Me.lblHdng.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHdng.ForeColor = System.Drawing.Color.Red
        Me.lblHdng.Location = New System.Drawing.Point(20, 410)
        Me.lblHdng.Name = "lblHdng"
        Me.lblHdng.Size = New System.Drawing.Size(675, 19)
        Me.lblHdng.TabIndex = 27
        '
        'C16
        '
        Me.C16.AutoSize = True
        Me.C16.Location = New System.Drawing.Point(529, 389)
        Me.C16.Name = "C16"
        Me.C16.Size = New System.Drawing.Size(15, 14)
        Me.C16.TabIndex = 43
        Me.C16.UseVisualStyleBackColor = True
        Me.C16.Visible = False
        '
        'C15
        '
        Me.C15.AutoSize = True
        Me.C15.Location = New System.Drawing.Point(356, 389)
        Me.C15.Name = "C15"
        Me.C15.Size = New System.Drawing.Size(15, 14)
        Me.C15.TabIndex = 42
        Me.C15.UseVisualStyleBackColor = True
        Me.C15.Visible = False
        '
        'C14
        '
        Me.C14.AutoSize = True
        Me.C14.Location = New System.Drawing.Point(188, 389)
        Me.C14.Name = "C14"
        Me.C14.Size = New System.Drawing.Size(15, 14)
        Me.C14.TabIndex = 41
        Me.C14.UseVisualStyleBackColor = True
        Me.C14.Visible = False
        '
        'C13
        '
        Me.C13.AutoSize = True
        Me.C13.Location = New System.Drawing.Point(20, 389)
        Me.C13.Name = "C13"
        Me.C13.Size = New System.Drawing.Size(15, 14)
        Me.C13.TabIndex = 40
        Me.C13.UseVisualStyleBackColor = True
        Me.C13.Visible = False
        '
        'C12
        '
        Me.C12.AutoSize = True
        Me.C12.Location = New System.Drawing.Point(529, 191)
        Me.C12.Name = "C12"
        Me.C12.Size = New System.Drawing.Size(15, 14)
        Me.C12.TabIndex = 39
        Me.C12.UseVisualStyleBackColor = True
        Me.C12.Visible = False
        '
        'C11
        '
        Me.C11.AutoSize = True
        Me.C11.Location = New System.Drawing.Point(356, 191)
        Me.C11.Name = "C11"
        Me.C11.Size = New System.Drawing.Size(15, 14)
        Me.C11.TabIndex = 38
        Me.C11.UseVisualStyleBackColor = True
        Me.C11.Visible = False
        '
        'C10
        '
        Me.C10.AutoSize = True
        Me.C10.Location = New System.Drawing.Point(188, 191)
        Me.C10.Name = "C10"
        Me.C10.Size = New System.Drawing.Size(15, 14)
        Me.C10.TabIndex = 37
        Me.C10.UseVisualStyleBackColor = True
        Me.C10.Visible = False
        '
        'C9
        '
        Me.C9.AutoSize = True
        Me.C9.Location = New System.Drawing.Point(20, 191)
        Me.C9.Name = "C9"
        Me.C9.Size = New System.Drawing.Size(15, 14)
        Me.C9.TabIndex = 36
        Me.C9.UseVisualStyleBackColor = True
        Me.C9.Visible = False
        '
        'BtnClose
        '
        Me.BtnClose.BackColor = System.Drawing.Color.Bisque
        Me.BtnClose.Location = New System.Drawing.Point(694, -1)
        Me.BtnClose.Name = "BtnClose"
        Me.BtnClose.Size = New System.Drawing.Size(16, 23)
        Me.BtnClose.TabIndex = 44
        Me.BtnClose.Text = "X"
        Me.BtnClose.UseVisualStyleBackColor = False
        '
        'P14
        '
        Me.P14.Image = My.Resources.Resources.LL14
        Me.P14.Location = New System.Drawing.Point(205, 210)
        Me.P14.Name = "P14"
        Me.P14.Size = New System.Drawing.Size(140, 210)
        Me.P14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.P14.TabIndex = 13
        Me.P14.TabStop = False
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
        'LifeLine2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Bisque
        Me.ClientSize = New System.Drawing.Size(710, 512)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.BtnClose)
        Me.Controls.Add(Me.C16)
        Me.Controls.Add(Me.C15)
        Me.Controls.Add(Me.C14)
        Me.Controls.Add(Me.C13)
        Me.Controls.Add(Me.C12)
        Me.Controls.Add(Me.C11)
        Me.Controls.Add(Me.C10)
        Me.Controls.Add(Me.C9)
        Me.Controls.Add(Me.lblHdng)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.BtnPrv)
        Me.Controls.Add(Me.btnNxt)
        Me.Controls.Add(Me.P14)
        Me.Controls.Add(Me.P12)
        Me.Controls.Add(Me.P16)
        Me.Controls.Add(Me.P15)
        Me.Controls.Add(Me.P13)
        Me.Controls.Add(Me.P11)
        Me.Controls.Add(Me.P10)
        Me.Controls.Add(Me.P9)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.Name = "LifeLine2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " "
        CType(Me.P12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents P9 As System.Windows.Forms.PictureBox
    Friend WithEvents P10 As System.Windows.Forms.PictureBox
    Friend WithEvents P11 As System.Windows.Forms.PictureBox
    Friend WithEvents P13 As System.Windows.Forms.PictureBox
    Friend WithEvents P15 As System.Windows.Forms.PictureBox
    Friend WithEvents P16 As System.Windows.Forms.PictureBox
    Friend WithEvents P12 As System.Windows.Forms.PictureBox
    Friend WithEvents btnNxt As System.Windows.Forms.Button
    Friend WithEvents BtnPrv As System.Windows.Forms.Button
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents lblHdng As System.Windows.Forms.Label
    Friend WithEvents C16 As System.Windows.Forms.CheckBox
    Friend WithEvents C15 As System.Windows.Forms.CheckBox
    Friend WithEvents C14 As System.Windows.Forms.CheckBox
    Friend WithEvents C13 As System.Windows.Forms.CheckBox
    Friend WithEvents C12 As System.Windows.Forms.CheckBox
    Friend WithEvents C11 As System.Windows.Forms.CheckBox
    Friend WithEvents C10 As System.Windows.Forms.CheckBox
    Friend WithEvents C9 As System.Windows.Forms.CheckBox
    Friend WithEvents BtnClose As System.Windows.Forms.Button
    Friend WithEvents P14 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
