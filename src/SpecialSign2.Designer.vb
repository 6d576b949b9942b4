<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SpecialSign2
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
        Me.CL16 = New System.Windows.Forms.CheckBox
        Me.CL15 = New System.Windows.Forms.CheckBox
        Me.CL14 = New System.Windows.Forms.CheckBox
        Me.CL13 = New System.Windows.Forms.CheckBox
        Me.CL12 = New System.Windows.Forms.CheckBox
        Me.CL11 = New System.Windows.Forms.CheckBox
        Me.CL10 = New System.Windows.Forms.CheckBox
        Me.CL9 = New System.Windows.Forms.CheckBox
        Me.BtnClose = New System.Windows.Forms.Button
        Me.lblHdng = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.BtnPrv = New System.Windows.Forms.Button
        Me.L14 = New System.Windows.Forms.PictureBox
        Me.L12 = New System.Windows.Forms.PictureBox
        Me.L16 = New System.Windows.Forms.PictureBox
        Me.L15 = New System.Windows.Forms.PictureBox
        Me.L13 = New System.Windows.Forms.PictureBox
        Me.L11 = New System.Windows.Forms.PictureBox
        Me.L10 = New System.Windows.Forms.PictureBox
        Me.L9 = New System.Windows.Forms.PictureBox
        CType(Me.L14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.L12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.L16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.L15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.L13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.L11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.L10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.L9, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'CL16
        '
        Me.CL16.AutoSize = True
        Me.CL16.Location = New System.Drawing.Point(528, 391)
        Me.CL16.Name = "CL16"
        Me.CL16.Size = New System.Drawing.Size(15, 14)
        Me.CL16.TabIndex = 51
        Me.CL16.UseVisualStyleBackColor = True
        Me.CL16.Visible = False
        '
        'CL15
        '
        Me.CL15.AutoSize = True
        Me.CL15.Location = New System.Drawing.Point(355, 391)
        Me.CL15.Name = "CL15"
        Me.CL15.Size = New System.Drawing.Size(15, 14)
        Me.CL15.TabIndex = 50
        Me.CL15.UseVisualStyleBackColor = True
        Me.CL15.Visible = False
        '
        'CL14
        '
        Me.CL14.AutoSize = True
        Me.CL14.Location = New System.Drawing.Point(187, 391)
        Me.CL14.Name = "CL14"
        Me.CL14.Size = New System.Drawing.Size(15, 14)
        Me.CL14.TabIndex = 49
        Me.CL14.UseVisualStyleBackColor = True
        Me.CL14.Visible = False
        '
        'CL13
        '
        Me.CL13.AutoSize = True
        Me.CL13.Location = New System.Drawing.Point(19, 391)
        Me.CL13.Name = "CL13"
        Me.CL13.Size = New System.Drawing.Size(15, 14)
        Me.CL13.TabIndex = 48
        Me.CL13.UseVisualStyleBackColor = True
        Me.CL13.Visible = False
        '
        'CL12
        '
        Me.CL12.AutoSize = True
        Me.CL12.Location = New System.Drawing.Point(528, 193)
        Me.CL12.Name = "CL12"
        Me.CL12.Size = New System.Drawing.Size(15, 14)
        Me.CL12.TabIndex = 47
        Me.CL12.UseVisualStyleBackColor = True
        Me.CL12.Visible = False
        '
        'CL11
        '
        Me.CL11.AutoSize = True
        Me.CL11.Location = New System.Drawing.Point(355, 193)
        Me.CL11.Name = "CL11"
        Me.CL11.Size = New System.Drawing.Size(15, 14)
        Me.CL11.TabIndex = 46
        Me.CL11.UseVisualStyleBackColor = True
        Me.CL11.Visible = False
        '
        'CL10
        '
        Me.CL10.AutoSize = True
        Me.CL10.Location = New System.Drawing.Point(187, 193)
        Me.CL10.Name = "CL10"
        Me.CL10.Size = New System.Drawing.Size(15, 14)
        Me.CL10.TabIndex = 45
        Me.CL10.UseVisualStyleBackColor = True
        Me.CL10.Visible = False
        '
        'CL9
        '
        Me.CL9.AutoSize = True
        Me.CL9.Location = New System.Drawing.Point(19, 193)
        Me.CL9.Name = "CL9"
        Me.CL9.Size = New System.Drawing.Size(15, 14)
        Me.CL9.TabIndex = 44
        Me.CL9.UseVisualStyleBackColor = True
        Me.CL9.Visible = False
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
        Me.Label1.Size = New System.Drawing.Size(80, 15)
        Me.Label1.TabIndex = 61
        Me.Label1.Text = "Special Sign"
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
        'L14
        '
        Me.L14.Image = My.Resources.Resources.spl14
        Me.L14.Location = New System.Drawing.Point(205, 210)
        Me.L14.Name = "L14"
        Me.L14.Size = New System.Drawing.Size(140, 197)
        Me.L14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.L14.TabIndex = 34
        Me.L14.TabStop = False
        '
        'L12
        '
        Me.L12.Image = My.Resources.Resources.spl12
        Me.L12.Location = New System.Drawing.Point(547, 8)
        Me.L12.Name = "L12"
        Me.L12.Size = New System.Drawing.Size(140, 199)
        Me.L12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.L12.TabIndex = 33
        Me.L12.TabStop = False
        '
        'L16
        '
        Me.L16.Image = My.Resources.Resources.spl16
        Me.L16.Location = New System.Drawing.Point(547, 211)
        Me.L16.Name = "L16"
        Me.L16.Size = New System.Drawing.Size(140, 196)
        Me.L16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.L16.TabIndex = 32
        Me.L16.TabStop = False
        '
        'L15
        '
        Me.L15.Image = My.Resources.Resources.spl15
        Me.L15.Location = New System.Drawing.Point(375, 210)
        Me.L15.Name = "L15"
        Me.L15.Size = New System.Drawing.Size(140, 197)
        Me.L15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.L15.TabIndex = 31
        Me.L15.TabStop = False
        '
        'L13
        '
        Me.L13.Image = My.Resources.Resources.spl13
        Me.L13.Location = New System.Drawing.Point(36, 210)
        Me.L13.Name = "L13"
        Me.L13.Size = New System.Drawing.Size(140, 197)
        Me.L13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.L13.TabIndex = 30
        Me.L13.TabStop = False
        '
        'L11
        '
        Me.L11.Image = My.Resources.Resources.spl11
        Me.L11.Location = New System.Drawing.Point(374, 12)
        Me.L11.Name = "L11"
        Me.L11.Size = New System.Drawing.Size(140, 195)
        Me.L11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.L11.TabIndex = 28
        Me.L11.TabStop = False
        '
        'L10
        '
        Me.L10.Image = My.Resources.Resources.spl10
        Me.L10.Location = New System.Drawing.Point(205, 12)
        Me.L10.Name = "L10"
        Me.L10.Size = New System.Drawing.Size(140, 195)
        Me.L10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.L10.TabIndex = 27
        Me.L10.TabStop = False
        '
        'L9
        '
        Me.L9.Image = My.Resources.Resources.spl9
        Me.L9.Location = New System.Drawing.Point(36, 12)
        Me.L9.Name = "L9"
        Me.L9.Size = New System.Drawing.Size(140, 195)
        Me.L9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.L9.TabIndex = 26
        Me.L9.TabStop = False
        '
        'SpecialSign2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Bisque
        Me.ClientSize = New System.Drawing.Size(710, 510)
        Me.Controls.Add(Me.BtnPrv)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblHdng)
        Me.Controls.Add(Me.BtnClose)
        Me.Controls.Add(Me.CL16)
        Me.Controls.Add(Me.CL15)
        Me.Controls.Add(Me.CL14)
        Me.Controls.Add(Me.CL13)
        Me.Controls.Add(Me.CL12)
        Me.Controls.Add(Me.CL11)
        Me.Controls.Add(Me.CL10)
        Me.Controls.Add(Me.CL9)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.btnNxt)
        Me.Controls.Add(Me.L14)
        Me.Controls.Add(Me.L12)
        Me.Controls.Add(Me.L16)
        Me.Controls.Add(Me.L15)
        Me.Controls.Add(Me.L13)
        Me.Controls.Add(Me.L11)
        Me.Controls.Add(Me.L10)
        Me.Controls.Add(Me.L9)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.Name = "SpecialSign2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " "
        CType(Me.L14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.L12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.L16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.L15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.L13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.L11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.L10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.L9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnNxt As System.Windows.Forms.Button
    Friend WithEvents L14 As System.Windows.Forms.PictureBox
    Friend WithEvents L12 As System.Windows.Forms.PictureBox
    Friend WithEvents L16 As System.Windows.Forms.PictureBox
    Friend WithEvents L15 As System.Windows.Forms.PictureBox
    Friend WithEvents L13 As System.Windows.Forms.PictureBox
    Friend WithEvents L11 As System.Windows.Forms.PictureBox
    Friend WithEvents L9 As System.Windows.Forms.PictureBox
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents CL16 As System.Windows.Forms.CheckBox
    Friend WithEvents CL15 As System.Windows.Forms.CheckBox
    Friend WithEvents CL14 As System.Windows.Forms.CheckBox
    Friend WithEvents CL13 As System.Windows.Forms.CheckBox
    Friend WithEvents CL12 As System.Windows.Forms.CheckBox
    Friend WithEvents CL11 As System.Windows.Forms.CheckBox
    Friend WithEvents CL10 As System.Windows.Forms.CheckBox
    Friend WithEvents CL9 As System.Windows.Forms.CheckBox
    Friend WithEvents BtnClose As System.Windows.Forms.Button
    Friend WithEvents lblHdng As System.Windows.Forms.Label
    Friend WithEvents L10 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BtnPrv As System.Windows.Forms.Button
End Class
