<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Triangles2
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
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox
        Me.CT16 = New System.Windows.Forms.CheckBox
        Me.CT15 = New System.Windows.Forms.CheckBox
        Me.CT14 = New System.Windows.Forms.CheckBox
        Me.CT13 = New System.Windows.Forms.CheckBox
        Me.CT12 = New System.Windows.Forms.CheckBox
        Me.CT11 = New System.Windows.Forms.CheckBox
        Me.CT10 = New System.Windows.Forms.CheckBox
        Me.CT9 = New System.Windows.Forms.CheckBox
        Me.BtnClose = New System.Windows.Forms.Button
        Me.lblHdng = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.btnNxt = New System.Windows.Forms.Button
        Me.T14 = New System.Windows.Forms.PictureBox
        Me.T12 = New System.Windows.Forms.PictureBox
        Me.T16 = New System.Windows.Forms.PictureBox
        Me.T15 = New System.Windows.Forms.PictureBox
        Me.T13 = New System.Windows.Forms.PictureBox
        Me.T11 = New System.Windows.Forms.PictureBox
        Me.T10 = New System.Windows.Forms.PictureBox
        Me.T9 = New System.Windows.Forms.PictureBox
        CType(Me.T14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T9, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'CT16
        '
        Me.CT16.AutoSize = True
        Me.CT16.Location = New System.Drawing.Point(528, 391)
        Me.CT16.Name = "CT16"
        Me.CT16.Size = New System.Drawing.Size(15, 14)
        Me.CT16.TabIndex = 51
        Me.CT16.UseVisualStyleBackColor = True
        Me.CT16.Visible = False
        '
        'CT15
        '
        Me.CT15.AutoSize = True
        Me.CT15.Location = New System.Drawing.Point(355, 391)
        Me.CT15.Name = "CT15"
        Me.CT15.Size = New System.Drawing.Size(15, 14)
        Me.CT15.TabIndex = 50
        Me.CT15.UseVisualStyleBackColor = True
        Me.CT15.Visible = False
        '
        'CT14
        '
        Me.CT14.AutoSize = True
        Me.CT14.Location = New System.Drawing.Point(187, 391)
        Me.CT14.Name = "CT14"
        Me.CT14.Size = New System.Drawing.Size(15, 14)
        Me.CT14.TabIndex = 49
        Me.CT14.UseVisualStyleBackColor = True
        Me.CT14.Visible = False
        '
        'CT13
        '
        Me.CT13.AutoSize = True
        Me.CT13.Location = New System.Drawing.Point(19, 391)
        Me.CT13.Name = "CT13"
        Me.CT13.Size = New System.Drawing.Size(15, 14)
        Me.CT13.TabIndex = 48
        Me.CT13.UseVisualStyleBackColor = True
        Me.CT13.Visible = False
        '
        'CT12
        '
        Me.CT12.AutoSize = True
        Me.CT12.Location = New System.Drawing.Point(528, 193)
        Me.CT12.Name = "CT12"
        Me.CT12.Size = New System.Drawing.Size(15, 14)
        Me.CT12.TabIndex = 47
        Me.CT12.UseVisualStyleBackColor = True
        Me.CT12.Visible = False
        '
        'CT11
        '
        Me.CT11.AutoSize = True
        Me.CT11.Location = New System.Drawing.Point(355, 193)
        Me.CT11.Name = "CT11"
        Me.CT11.Size = New System.Drawing.Size(15, 14)
        Me.CT11.TabIndex = 46
        Me.CT11.UseVisualStyleBackColor = True
        Me.CT11.Visible = False
        '
        'CT10
        '
        Me.CT10.AutoSize = True
        Me.CT10.Location = New System.Drawing.Point(187, 193)
        Me.CT10.Name = "CT10"
        Me.CT10.Size = New System.Drawing.Size(15, 14)
        Me.CT10.TabIndex = 45
        Me.CT10.UseVisualStyleBackColor = True
        Me.CT10.Visible = False
        '
        'CT9
        '
        Me.CT9.AutoSize = True
        Me.CT9.Location = New System.Drawing.Point(19, 193)
        Me.CT9.Name = "CT9"
        Me.CT9.Size = New System.Drawing.Size(15, 14)
        Me.CT9.TabIndex = 44
        Me.CT9.UseVisualStyleBackColor = True
        Me.CT9.Visible = False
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
        Me.Label1.Size = New System.Drawing.Size(61, 15)
        Me.Label1.TabIndex = 61
        Me.Label1.Text = "Triangles"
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
        'T14
        '
        Me.T14.Image = My.Resources.Resources.T14
        Me.T14.Location = New System.Drawing.Point(205, 210)
        Me.T14.Name = "T14"
        Me.T14.Size = New System.Drawing.Size(140, 197)
        Me.T14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.T14.TabIndex = 34
        Me.T14.TabStop = False
        '
        'T12
        '
        Me.T12.Image = My.Resources.Resources.T12
        Me.T12.Location = New System.Drawing.Point(547, 8)
        Me.T12.Name = "T12"
        Me.T12.Size = New System.Drawing.Size(140, 199)
        Me.T12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.T12.TabIndex = 33
        Me.T12.TabStop = False
        '
        'T16
        '
        Me.T16.Image = My.Resources.Resources.T16
        Me.T16.Location = New System.Drawing.Point(547, 211)
        Me.T16.Name = "T16"
        Me.T16.Size = New System.Drawing.Size(140, 196)
        Me.T16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.T16.TabIndex = 32
        Me.T16.TabStop = False
        '
        'T15
        '
        Me.T15.Image = My.Resources.Resources.T15
        Me.T15.Location = New System.Drawing.Point(375, 210)
        Me.T15.Name = "T15"
        Me.T15.Size = New System.Drawing.Size(140, 197)
        Me.T15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.T15.TabIndex = 31
        Me.T15.TabStop = False
        '
        'T13
        '
        Me.T13.Image = My.Resources.Resources.T13
        Me.T13.Location = New System.Drawing.Point(36, 210)
        Me.T13.Name = "T13"
        Me.T13.Size = New System.Drawing.Size(140, 197)
        Me.T13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.T13.TabIndex = 30
        Me.T13.TabStop = False
        '
        'T11
        '
        Me.T11.Image = My.Resources.Resources.T11
        Me.T11.Location = New System.Drawing.Point(374, 12)
        Me.T11.Name = "T11"
        Me.T11.Size = New System.Drawing.Size(140, 195)
        Me.T11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.T11.TabIndex = 28
        Me.T11.TabStop = False
        '
        'T10
        '
        Me.T10.Image = My.Resources.Resources.T10
        Me.T10.Location = New System.Drawing.Point(205, 12)
        Me.T10.Name = "T10"
        Me.T10.Size = New System.Drawing.Size(140, 195)
        Me.T10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.T10.TabIndex = 27
        Me.T10.TabStop = False
        '
        'T9
        '
        Me.T9.Image = My.Resources.Resources.T9
        Me.T9.Location = New System.Drawing.Point(36, 12)
        Me.T9.Name = "T9"
        Me.T9.Size = New System.Drawing.Size(140, 195)
        Me.T9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.T9.TabIndex = 26
        Me.T9.TabStop = False
        '
        'Triangles2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Bisque
        Me.ClientSize = New System.Drawing.Size(710, 510)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblHdng)
        Me.Controls.Add(Me.BtnClose)
        Me.Controls.Add(Me.CT16)
        Me.Controls.Add(Me.CT15)
        Me.Controls.Add(Me.CT14)
        Me.Controls.Add(Me.CT13)
        Me.Controls.Add(Me.CT12)
        Me.Controls.Add(Me.CT11)
        Me.Controls.Add(Me.CT10)
        Me.Controls.Add(Me.CT9)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.btnNxt)
        Me.Controls.Add(Me.T14)
        Me.Controls.Add(Me.T12)
        Me.Controls.Add(Me.T16)
        Me.Controls.Add(Me.T15)
        Me.Controls.Add(Me.T13)
        Me.Controls.Add(Me.T11)
        Me.Controls.Add(Me.T10)
        Me.Controls.Add(Me.T9)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.Name = "Triangles2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " "
        CType(Me.T14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents T14 As System.Windows.Forms.PictureBox
    Friend WithEvents T12 As System.Windows.Forms.PictureBox
    Friend WithEvents T16 As System.Windows.Forms.PictureBox
    Friend WithEvents T15 As System.Windows.Forms.PictureBox
    Friend WithEvents T13 As System.Windows.Forms.PictureBox
    Friend WithEvents T11 As System.Windows.Forms.PictureBox
    Friend WithEvents T9 As System.Windows.Forms.PictureBox
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents CT16 As System.Windows.Forms.CheckBox
    Friend WithEvents CT15 As System.Windows.Forms.CheckBox
    Friend WithEvents CT14 As System.Windows.Forms.CheckBox
    Friend WithEvents CT13 As System.Windows.Forms.CheckBox
    Friend WithEvents CT12 As System.Windows.Forms.CheckBox
    Friend WithEvents CT11 As System.Windows.Forms.CheckBox
    Friend WithEvents CT10 As System.Windows.Forms.CheckBox
    Friend WithEvents CT9 As System.Windows.Forms.CheckBox
    Friend WithEvents BtnClose As System.Windows.Forms.Button
    Friend WithEvents lblHdng As System.Windows.Forms.Label
    Friend WithEvents T10 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents btnNxt As System.Windows.Forms.Button
End Class
