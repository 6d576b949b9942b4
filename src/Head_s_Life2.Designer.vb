<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Head_s_Life2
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
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.CHsL16 = New System.Windows.Forms.CheckBox()
        Me.CHsL15 = New System.Windows.Forms.CheckBox()
        Me.CHsL14 = New System.Windows.Forms.CheckBox()
        Me.CHsL13 = New System.Windows.Forms.CheckBox()
        Me.CHsL12 = New System.Windows.Forms.CheckBox()
        Me.CHsL11 = New System.Windows.Forms.CheckBox()
        Me.CHsL10 = New System.Windows.Forms.CheckBox()
        Me.CHsL9 = New System.Windows.Forms.CheckBox()
        Me.BtnClose = New System.Windows.Forms.Button()
        Me.lblHdng = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.btnNxt = New System.Windows.Forms.Button()
        Me.HsL14 = New System.Windows.Forms.PictureBox()
        Me.HsL12 = New System.Windows.Forms.PictureBox()
        Me.HsL16 = New System.Windows.Forms.PictureBox()
        Me.HsL15 = New System.Windows.Forms.PictureBox()
        Me.HsL13 = New System.Windows.Forms.PictureBox()
        Me.HsL11 = New System.Windows.Forms.PictureBox()
        Me.HsL10 = New System.Windows.Forms.PictureBox()
        Me.HsL9 = New System.Windows.Forms.PictureBox()
        CType(Me.HsL14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HsL12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HsL16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HsL15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HsL13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HsL11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HsL10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HsL9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        'CHsL16
        '
        Me.CHsL16.AutoSize = True
        Me.CHsL16.Location = New System.Drawing.Point(528, 391)
        Me.CHsL16.Name = "CHsL16"
        Me.CHsL16.Size = New System.Drawing.Size(15, 14)
        Me.CHsL16.TabIndex = 51
        Me.CHsL16.UseVisualStyleBackColor = True
        Me.CHsL16.Visible = False
        '
        'CHsL15
        '
        Me.CHsL15.AutoSize = True
        Me.CHsL15.Location = New System.Drawing.Point(355, 391)
        Me.CHsL15.Name = "CHsL15"
        Me.CHsL15.Size = New System.Drawing.Size(15, 14)
        Me.CHsL15.TabIndex = 50
        Me.CHsL15.UseVisualStyleBackColor = True
        Me.CHsL15.Visible = False
        '
        'CHsL14
        '
        Me.CHsL14.AutoSize = True
        Me.CHsL14.Location = New System.Drawing.Point(187, 391)
        Me.CHsL14.Name = "CHsL14"
        Me.CHsL14.Size = New System.Drawing.Size(15, 14)
        Me.CHsL14.TabIndex = 49
        Me.CHsL14.UseVisualStyleBackColor = True
        Me.CHsL14.Visible = False
        '
        'CHsL13
        '
        Me.CHsL13.AutoSize = True
        Me.CHsL13.Location = New System.Drawing.Point(19, 391)
        Me.CHsL13.Name = "CHsL13"
        Me.CHsL13.Size = New System.Drawing.Size(15, 14)
        Me.CHsL13.TabIndex = 48
        Me.CHsL13.UseVisualStyleBackColor = True
        Me.CHsL13.Visible = False
        '
        'CHsL12
        '
        Me.CHsL12.AutoSize = True
        Me.CHsL12.Location = New System.Drawing.Point(528, 193)
        Me.CHsL12.Name = "CHsL12"
        Me.CHsL12.Size = New System.Drawing.Size(15, 14)
        Me.CHsL12.TabIndex = 47
        Me.CHsL12.UseVisualStyleBackColor = True
        Me.CHsL12.Visible = False
        '
        'CHsL11
        '
        Me.CHsL11.AutoSize = True
        Me.CHsL11.Location = New System.Drawing.Point(355, 193)
        Me.CHsL11.Name = "CHsL11"
        Me.CHsL11.Size = New System.Drawing.Size(15, 14)
        Me.CHsL11.TabIndex = 46
        Me.CHsL11.UseVisualStyleBackColor = True
        Me.CHsL11.Visible = False
        '
        'CHsL10
        '
        Me.CHsL10.AutoSize = True
        Me.CHsL10.Location = New System.Drawing.Point(187, 193)
        Me.CHsL10.Name = "CHsL10"
        Me.CHsL10.Size = New System.Drawing.Size(15, 14)
        Me.CHsL10.TabIndex = 45
        Me.CHsL10.UseVisualStyleBackColor = True
        Me.CHsL10.Visible = False
        '
        'CHsL9
        '
        Me.CHsL9.AutoSize = True
        Me.CHsL9.Location = New System.Drawing.Point(19, 193)
        Me.CHsL9.Name = "CHsL9"
        Me.CHsL9.Size = New System.Drawing.Size(15, 14)
        Me.CHsL9.TabIndex = 44
        Me.CHsL9.UseVisualStyleBackColor = True
        Me.CHsL9.Visible = False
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
        Me.Label1.Location = New System.Drawing.Point(0, 1)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(219, 15)
        Me.Label1.TabIndex = 61
        Me.Label1.Text = "Head Lines Separated From Life Line"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button1.Location = New System.Drawing.Point(3, 475)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(69, 23)
        Me.Button1.TabIndex = 62
        Me.Button1.Text = "< Previous"
        Me.Button1.UseVisualStyleBackColor = False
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
        'HsL14
        '
        Me.HsL14.Image = My.Resources.Resources.HsL14
        Me.HsL14.Location = New System.Drawing.Point(205, 210)
        Me.HsL14.Name = "HsL14"
        Me.HsL14.Size = New System.Drawing.Size(140, 197)
        Me.HsL14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.HsL14.TabIndex = 34
        Me.HsL14.TabStop = False
        '
        'HsL12
        '
        Me.HsL12.Image = My.Resources.Resources.HsL12
        Me.HsL12.Location = New System.Drawing.Point(547, 8)
        Me.HsL12.Name = "HsL12"
        Me.HsL12.Size = New System.Drawing.Size(140, 199)
        Me.HsL12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.HsL12.TabIndex = 33
        Me.HsL12.TabStop = False
        '
        'HsL16
        '
        Me.HsL16.Image = My.Resources.Resources.HsL16
        Me.HsL16.Location = New System.Drawing.Point(547, 211)
        Me.HsL16.Name = "HsL16"
        Me.HsL16.Size = New System.Drawing.Size(140, 196)
        Me.HsL16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.HsL16.TabIndex = 32
        Me.HsL16.TabStop = False
        '
        'HsL15
        '
        Me.HsL15.Image = My.Resources.Resources.HsL15
        Me.HsL15.Location = New System.Drawing.Point(375, 210)
        Me.HsL15.Name = "HsL15"
        Me.HsL15.Size = New System.Drawing.Size(140, 197)
        Me.HsL15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.HsL15.TabIndex = 31
        Me.HsL15.TabStop = False
        '
        'HsL13
        '
        Me.HsL13.Image = My.Resources.Resources.HsL13
        Me.HsL13.Location = New System.Drawing.Point(36, 210)
        Me.HsL13.Name = "HsL13"
        Me.HsL13.Size = New System.Drawing.Size(140, 197)
        Me.HsL13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.HsL13.TabIndex = 30
        Me.HsL13.TabStop = False
        '
        'HsL11
        '
        Me.HsL11.Image = My.Resources.Resources.HsL11
        Me.HsL11.Location = New System.Drawing.Point(374, 12)
        Me.HsL11.Name = "HsL11"
        Me.HsL11.Size = New System.Drawing.Size(140, 195)
        Me.HsL11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.HsL11.TabIndex = 28
        Me.HsL11.TabStop = False
        '
        'HsL10
        '
        Me.HsL10.Image = My.Resources.Resources.HsL10
        Me.HsL10.Location = New System.Drawing.Point(205, 12)
        Me.HsL10.Name = "HsL10"
        Me.HsL10.Size = New System.Drawing.Size(140, 195)
        Me.HsL10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.HsL10.TabIndex = 27
        Me.HsL10.TabStop = False
        '
        'HsL9
        '
        Me.HsL9.Image = My.Resources.Resources.HsL9
        Me.HsL9.Location = New System.Drawing.Point(36, 12)
        Me.HsL9.Name = "HsL9"
        Me.HsL9.Size = New System.Drawing.Size(140, 195)
        Me.HsL9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.HsL9.TabIndex = 26
        Me.HsL9.TabStop = False
        '
        'Head_s_Life2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Bisque
        Me.ClientSize = New System.Drawing.Size(710, 510)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblHdng)
        Me.Controls.Add(Me.BtnClose)
        Me.Controls.Add(Me.CHsL16)
        Me.Controls.Add(Me.CHsL15)
        Me.Controls.Add(Me.CHsL14)
        Me.Controls.Add(Me.CHsL13)
        Me.Controls.Add(Me.CHsL12)
        Me.Controls.Add(Me.CHsL11)
        Me.Controls.Add(Me.CHsL10)
        Me.Controls.Add(Me.CHsL9)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.btnNxt)
        Me.Controls.Add(Me.HsL14)
        Me.Controls.Add(Me.HsL12)
        Me.Controls.Add(Me.HsL16)
        Me.Controls.Add(Me.HsL15)
        Me.Controls.Add(Me.HsL13)
        Me.Controls.Add(Me.HsL11)
        Me.Controls.Add(Me.HsL10)
        Me.Controls.Add(Me.HsL9)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.Name = "Head_s_Life2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " "
        CType(Me.HsL14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HsL12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HsL16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HsL15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HsL13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HsL11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HsL10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HsL9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents HsL14 As System.Windows.Forms.PictureBox
    Friend WithEvents HsL12 As System.Windows.Forms.PictureBox
    Friend WithEvents HsL16 As System.Windows.Forms.PictureBox
    Friend WithEvents HsL15 As System.Windows.Forms.PictureBox
    Friend WithEvents HsL13 As System.Windows.Forms.PictureBox
    Friend WithEvents HsL11 As System.Windows.Forms.PictureBox
    Friend WithEvents HsL9 As System.Windows.Forms.PictureBox
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents CHsL16 As System.Windows.Forms.CheckBox
    Friend WithEvents CHsL15 As System.Windows.Forms.CheckBox
    Friend WithEvents CHsL14 As System.Windows.Forms.CheckBox
    Friend WithEvents CHsL13 As System.Windows.Forms.CheckBox
    Friend WithEvents CHsL12 As System.Windows.Forms.CheckBox
    Friend WithEvents CHsL11 As System.Windows.Forms.CheckBox
    Friend WithEvents CHsL10 As System.Windows.Forms.CheckBox
    Friend WithEvents CHsL9 As System.Windows.Forms.CheckBox
    Friend WithEvents BtnClose As System.Windows.Forms.Button
    Friend WithEvents lblHdng As System.Windows.Forms.Label
    Friend WithEvents HsL10 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents btnNxt As System.Windows.Forms.Button
End Class
