<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class HeadLine2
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
        Me.BtnPrv = New System.Windows.Forms.Button()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.CH16 = New System.Windows.Forms.CheckBox()
        Me.CH15 = New System.Windows.Forms.CheckBox()
        Me.CH14 = New System.Windows.Forms.CheckBox()
        Me.CH13 = New System.Windows.Forms.CheckBox()
        Me.CH12 = New System.Windows.Forms.CheckBox()
        Me.CH11 = New System.Windows.Forms.CheckBox()
        Me.CH10 = New System.Windows.Forms.CheckBox()
        Me.CH9 = New System.Windows.Forms.CheckBox()
        Me.BtnClose = New System.Windows.Forms.Button()
        Me.lblHdng = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.H14 = New System.Windows.Forms.PictureBox()
        Me.H12 = New System.Windows.Forms.PictureBox()
        Me.H16 = New System.Windows.Forms.PictureBox()
        Me.H15 = New System.Windows.Forms.PictureBox()
        Me.H13 = New System.Windows.Forms.PictureBox()
        Me.H11 = New System.Windows.Forms.PictureBox()
        Me.H10 = New System.Windows.Forms.PictureBox()
        Me.H9 = New System.Windows.Forms.PictureBox()
        CType(Me.H14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.H12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.H16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.H15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.H13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.H11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.H10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.H9, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.RichTextBox1.Location = New System.Drawing.Point(78, 430)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.ReadOnly = True
        Me.RichTextBox1.Size = New System.Drawing.Size(564, 74)
        Me.RichTextBox1.TabIndex = 37
        Me.RichTextBox1.Text = ""
        '
        'CH16
        '
        Me.CH16.AutoSize = True
        Me.CH16.Location = New System.Drawing.Point(528, 391)
        Me.CH16.Name = "CH16"
        Me.CH16.Size = New System.Drawing.Size(15, 14)
        Me.CH16.TabIndex = 51
        Me.CH16.UseVisualStyleBackColor = True
        Me.CH16.Visible = False
        '
        'CH15
        '
        Me.CH15.AutoSize = True
        Me.CH15.Location = New System.Drawing.Point(355, 391)
        Me.CH15.Name = "CH15"
        Me.CH15.Size = New System.Drawing.Size(15, 14)
        Me.CH15.TabIndex = 50
        Me.CH15.UseVisualStyleBackColor = True
        Me.CH15.Visible = False
        '
        'CH14
        '
        Me.CH14.AutoSize = True
        Me.CH14.Location = New System.Drawing.Point(187, 391)
        Me.CH14.Name = "CH14"
        Me.CH14.Size = New System.Drawing.Size(15, 14)
        Me.CH14.TabIndex = 49
        Me.CH14.UseVisualStyleBackColor = True
        Me.CH14.Visible = False
        '
        'CH13
        '
        Me.CH13.AutoSize = True
        Me.CH13.Location = New System.Drawing.Point(19, 391)
        Me.CH13.Name = "CH13"
        Me.CH13.Size = New System.Drawing.Size(15, 14)
        Me.CH13.TabIndex = 48
        Me.CH13.UseVisualStyleBackColor = True
        Me.CH13.Visible = False
        '
        'CH12
        '
        Me.CH12.AutoSize = True
        Me.CH12.Location = New System.Drawing.Point(528, 193)
        Me.CH12.Name = "CH12"
        Me.CH12.Size = New System.Drawing.Size(15, 14)
        Me.CH12.TabIndex = 47
        Me.CH12.UseVisualStyleBackColor = True
        Me.CH12.Visible = False
        '
        'CH11
        '
        Me.CH11.AutoSize = True
        Me.CH11.Location = New System.Drawing.Point(355, 193)
        Me.CH11.Name = "CH11"
        Me.CH11.Size = New System.Drawing.Size(15, 14)
        Me.CH11.TabIndex = 46
        Me.CH11.UseVisualStyleBackColor = True
        Me.CH11.Visible = False
        '
        'CH10
        '
        Me.CH10.AutoSize = True
        Me.CH10.Location = New System.Drawing.Point(187, 193)
        Me.CH10.Name = "CH10"
        Me.CH10.Size = New System.Drawing.Size(15, 14)
        Me.CH10.TabIndex = 45
        Me.CH10.UseVisualStyleBackColor = True
        Me.CH10.Visible = False
        '
        'CH9
        '
        Me.CH9.AutoSize = True
        Me.CH9.Location = New System.Drawing.Point(19, 193)
        Me.CH9.Name = "CH9"
        Me.CH9.Size = New System.Drawing.Size(15, 14)
        Me.CH9.TabIndex = 44
        Me.CH9.UseVisualStyleBackColor = True
        Me.CH9.Visible = False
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
        Me.Label1.BackColor = System.Drawing.Color.Bisque
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Gray
        Me.Label1.Location = New System.Drawing.Point(4, 4)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(82, 17)
        Me.Label1.TabIndex = 61
        Me.Label1.Text = "Head Lines"
        '
        'H14
        '
        Me.H14.Image = My.Resources.Resources.HL14
        Me.H14.Location = New System.Drawing.Point(205, 210)
        Me.H14.Name = "H14"
        Me.H14.Size = New System.Drawing.Size(140, 210)
        Me.H14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.H14.TabIndex = 34
        Me.H14.TabStop = False
        '
        'H12
        '
        Me.H12.Image = My.Resources.Resources.HL12
        Me.H12.Location = New System.Drawing.Point(547, 8)
        Me.H12.Name = "H12"
        Me.H12.Size = New System.Drawing.Size(140, 210)
        Me.H12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.H12.TabIndex = 33
        Me.H12.TabStop = False
        '
        'H16
        '
        Me.H16.Image = My.Resources.Resources.HL16
        Me.H16.Location = New System.Drawing.Point(547, 211)
        Me.H16.Name = "H16"
        Me.H16.Size = New System.Drawing.Size(140, 218)
        Me.H16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.H16.TabIndex = 32
        Me.H16.TabStop = False
        '
        'H15
        '
        Me.H15.Image = My.Resources.Resources.HL15
        Me.H15.Location = New System.Drawing.Point(375, 210)
        Me.H15.Name = "H15"
        Me.H15.Size = New System.Drawing.Size(140, 210)
        Me.H15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.H15.TabIndex = 31
        Me.H15.TabStop = False
        '
        'H13
        '
        Me.H13.Image = My.Resources.Resources.HL13
        Me.H13.Location = New System.Drawing.Point(36, 210)
        Me.H13.Name = "H13"
        Me.H13.Size = New System.Drawing.Size(140, 210)
        Me.H13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.H13.TabIndex = 30
        Me.H13.TabStop = False
        '
        'H11
        '
        Me.H11.Image = My.Resources.Resources.HL11
        Me.H11.Location = New System.Drawing.Point(374, 12)
        Me.H11.Name = "H11"
        Me.H11.Size = New System.Drawing.Size(140, 210)
        Me.H11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.H11.TabIndex = 28
        Me.H11.TabStop = False
        '
        'H10
        '
        Me.H10.Image = My.Resources.Resources.HL10
        Me.H10.Location = New System.Drawing.Point(205, 12)
        Me.H10.Name = "H10"
        Me.H10.Size = New System.Drawing.Size(140, 210)
        Me.H10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.H10.TabIndex = 27
        Me.H10.TabStop = False
        '
        'H9
        '
        Me.H9.Image = My.Resources.Resources.HL9
        Me.H9.Location = New System.Drawing.Point(36, 12)
        Me.H9.Name = "H9"
        Me.H9.Size = New System.Drawing.Size(140, 210)
        Me.H9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.H9.TabIndex = 26
        Me.H9.TabStop = False
        '
        'HeadLine2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Bisque
        Me.ClientSize = New System.Drawing.Size(710, 512)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblHdng)
        Me.Controls.Add(Me.BtnClose)
        Me.Controls.Add(Me.CH16)
        Me.Controls.Add(Me.CH15)
        Me.Controls.Add(Me.CH14)
        Me.Controls.Add(Me.CH13)
        Me.Controls.Add(Me.CH12)
        Me.Controls.Add(Me.CH11)
        Me.Controls.Add(Me.CH10)
        Me.Controls.Add(Me.CH9)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.BtnPrv)
        Me.Controls.Add(Me.btnNxt)
        Me.Controls.Add(Me.H14)
        Me.Controls.Add(Me.H12)
        Me.Controls.Add(Me.H16)
        Me.Controls.Add(Me.H15)
        Me.Controls.Add(Me.H13)
        Me.Controls.Add(Me.H11)
        Me.Controls.Add(Me.H10)
        Me.Controls.Add(Me.H9)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.Name = "HeadLine2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " "
        CType(Me.H14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.H12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.H16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.H15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.H13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.H11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.H10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.H9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnNxt As System.Windows.Forms.Button
    Friend WithEvents H14 As System.Windows.Forms.PictureBox
    Friend WithEvents H12 As System.Windows.Forms.PictureBox
    Friend WithEvents H16 As System.Windows.Forms.PictureBox
    Friend WithEvents H15 As System.Windows.Forms.PictureBox
    Friend WithEvents H13 As System.Windows.Forms.PictureBox
    Friend WithEvents H11 As System.Windows.Forms.PictureBox
    Friend WithEvents H9 As System.Windows.Forms.PictureBox
    Friend WithEvents BtnPrv As System.Windows.Forms.Button
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents CH16 As System.Windows.Forms.CheckBox
    Friend WithEvents CH15 As System.Windows.Forms.CheckBox
    Friend WithEvents CH14 As System.Windows.Forms.CheckBox
    Friend WithEvents CH13 As System.Windows.Forms.CheckBox
    Friend WithEvents CH12 As System.Windows.Forms.CheckBox
    Friend WithEvents CH11 As System.Windows.Forms.CheckBox
    Friend WithEvents CH10 As System.Windows.Forms.CheckBox
    Friend WithEvents CH9 As System.Windows.Forms.CheckBox
    Friend WithEvents BtnClose As System.Windows.Forms.Button
    Friend WithEvents lblHdng As System.Windows.Forms.Label
    Friend WithEvents H10 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
