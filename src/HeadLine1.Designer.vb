<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class HeadLine1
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
        Me.CH8 = New System.Windows.Forms.CheckBox
        Me.CH7 = New System.Windows.Forms.CheckBox
        Me.CH6 = New System.Windows.Forms.CheckBox
        Me.CH5 = New System.Windows.Forms.CheckBox
        Me.CH4 = New System.Windows.Forms.CheckBox
        Me.CH3 = New System.Windows.Forms.CheckBox
        Me.CH2 = New System.Windows.Forms.CheckBox
        Me.CH1 = New System.Windows.Forms.CheckBox
        Me.BtnClose = New System.Windows.Forms.Button
        Me.lblHdng = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.H6 = New System.Windows.Forms.PictureBox
        Me.H4 = New System.Windows.Forms.PictureBox
        Me.H8 = New System.Windows.Forms.PictureBox
        Me.H7 = New System.Windows.Forms.PictureBox
        Me.H5 = New System.Windows.Forms.PictureBox
        Me.H3 = New System.Windows.Forms.PictureBox
        Me.H2 = New System.Windows.Forms.PictureBox
        Me.H1 = New System.Windows.Forms.PictureBox
        Me.BtnPrv = New System.Windows.Forms.Button
        CType(Me.H6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.H4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.H8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.H7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.H5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.H3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.H2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.H1, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.RichTextBox1.Location = New System.Drawing.Point(78, 428)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.ReadOnly = True
        Me.RichTextBox1.Size = New System.Drawing.Size(564, 74)
        Me.RichTextBox1.TabIndex = 37
        Me.RichTextBox1.Text = ""
        '
        'CH8
        '
        Me.CH8.AutoSize = True
        Me.CH8.Location = New System.Drawing.Point(528, 391)
        Me.CH8.Name = "CH8"
        Me.CH8.Size = New System.Drawing.Size(15, 14)
        Me.CH8.TabIndex = 51
        Me.CH8.UseVisualStyleBackColor = True
        Me.CH8.Visible = False
        '
        'CH7
        '
        Me.CH7.AutoSize = True
        Me.CH7.Location = New System.Drawing.Point(355, 391)
        Me.CH7.Name = "CH7"
        Me.CH7.Size = New System.Drawing.Size(15, 14)
        Me.CH7.TabIndex = 50
        Me.CH7.UseVisualStyleBackColor = True
        Me.CH7.Visible = False
        '
        'CH6
        '
        Me.CH6.AutoSize = True
        Me.CH6.Location = New System.Drawing.Point(187, 391)
        Me.CH6.Name = "CH6"
        Me.CH6.Size = New System.Drawing.Size(15, 14)
        Me.CH6.TabIndex = 49
        Me.CH6.UseVisualStyleBackColor = True
        Me.CH6.Visible = False
        '
        'CH5
        '
        Me.CH5.AutoSize = True
        Me.CH5.Location = New System.Drawing.Point(19, 391)
        Me.CH5.Name = "CH5"
        Me.CH5.Size = New System.Drawing.Size(15, 14)
        Me.CH5.TabIndex = 48
        Me.CH5.UseVisualStyleBackColor = True
        Me.CH5.Visible = False
        '
        'CH4
        '
        Me.CH4.AutoSize = True
        Me.CH4.Location = New System.Drawing.Point(528, 193)
        Me.CH4.Name = "CH4"
        Me.CH4.Size = New System.Drawing.Size(15, 14)
        Me.CH4.TabIndex = 47
        Me.CH4.UseVisualStyleBackColor = True
        Me.CH4.Visible = False
        '
        'CH3
        '
        Me.CH3.AutoSize = True
        Me.CH3.Location = New System.Drawing.Point(355, 193)
        Me.CH3.Name = "CH3"
        Me.CH3.Size = New System.Drawing.Size(15, 14)
        Me.CH3.TabIndex = 46
        Me.CH3.UseVisualStyleBackColor = True
        Me.CH3.Visible = False
        '
        'CH2
        '
        Me.CH2.AutoSize = True
        Me.CH2.Location = New System.Drawing.Point(187, 193)
        Me.CH2.Name = "CH2"
        Me.CH2.Size = New System.Drawing.Size(15, 14)
        Me.CH2.TabIndex = 45
        Me.CH2.UseVisualStyleBackColor = True
        Me.CH2.Visible = False
        '
        'CH1
        '
        Me.CH1.AutoSize = True
        Me.CH1.Location = New System.Drawing.Point(19, 193)
        Me.CH1.Name = "CH1"
        Me.CH1.Size = New System.Drawing.Size(15, 14)
        Me.CH1.TabIndex = 44
        Me.CH1.UseVisualStyleBackColor = True
        Me.CH1.Visible = False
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
        Me.lblHdng.Location = New System.Drawing.Point(20, 409)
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
        'H6
        '
        Me.H6.Image = My.Resources.Resources.HL6
        Me.H6.Location = New System.Drawing.Point(205, 210)
        Me.H6.Name = "H6"
        Me.H6.Size = New System.Drawing.Size(140, 210)
        Me.H6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.H6.TabIndex = 34
        Me.H6.TabStop = False
        '
        'H4
        '
        Me.H4.Image = My.Resources.Resources.HL4
        Me.H4.Location = New System.Drawing.Point(547, 7)
        Me.H4.Name = "H4"
        Me.H4.Size = New System.Drawing.Size(140, 210)
        Me.H4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.H4.TabIndex = 33
        Me.H4.TabStop = False
        '
        'H8
        '
        Me.H8.Image = My.Resources.Resources.HL8
        Me.H8.Location = New System.Drawing.Point(547, 210)
        Me.H8.Name = "H8"
        Me.H8.Size = New System.Drawing.Size(140, 218)
        Me.H8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.H8.TabIndex = 32
        Me.H8.TabStop = False
        '
        'H7
        '
        Me.H7.Image = My.Resources.Resources.HL7
        Me.H7.Location = New System.Drawing.Point(375, 210)
        Me.H7.Name = "H7"
        Me.H7.Size = New System.Drawing.Size(140, 210)
        Me.H7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.H7.TabIndex = 31
        Me.H7.TabStop = False
        '
        'H5
        '
        Me.H5.Image = My.Resources.Resources.HL5
        Me.H5.Location = New System.Drawing.Point(36, 210)
        Me.H5.Name = "H5"
        Me.H5.Size = New System.Drawing.Size(140, 210)
        Me.H5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.H5.TabIndex = 30
        Me.H5.TabStop = False
        '
        'H3
        '
        Me.H3.Image = My.Resources.Resources.HL3
        Me.H3.Location = New System.Drawing.Point(374, 12)
        Me.H3.Name = "H3"
        Me.H3.Size = New System.Drawing.Size(140, 210)
        Me.H3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.H3.TabIndex = 28
        Me.H3.TabStop = False
        '
        'H2
        '
        Me.H2.Image = My.Resources.Resources.HL2
        Me.H2.Location = New System.Drawing.Point(205, 12)
        Me.H2.Name = "H2"
        Me.H2.Size = New System.Drawing.Size(140, 210)
        Me.H2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.H2.TabIndex = 27
        Me.H2.TabStop = False
        '
        'H1
        '
        Me.H1.Image = My.Resources.Resources.HL1
        Me.H1.Location = New System.Drawing.Point(36, 12)
        Me.H1.Name = "H1"
        Me.H1.Size = New System.Drawing.Size(140, 210)
        Me.H1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.H1.TabIndex = 26
        Me.H1.TabStop = False
        '
        'BtnPrv
        '
        Me.BtnPrv.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.BtnPrv.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPrv.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.BtnPrv.Location = New System.Drawing.Point(8, 441)
        Me.BtnPrv.Name = "BtnPrv"
        Me.BtnPrv.Size = New System.Drawing.Size(62, 59)
        Me.BtnPrv.TabIndex = 62
        Me.BtnPrv.Text = "Life Lines"
        Me.BtnPrv.UseVisualStyleBackColor = False
        '
        'HeadLine1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Bisque
        Me.ClientSize = New System.Drawing.Size(710, 512)
        Me.Controls.Add(Me.BtnPrv)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblHdng)
        Me.Controls.Add(Me.BtnClose)
        Me.Controls.Add(Me.CH8)
        Me.Controls.Add(Me.CH7)
        Me.Controls.Add(Me.CH6)
        Me.Controls.Add(Me.CH5)
        Me.Controls.Add(Me.CH4)
        Me.Controls.Add(Me.CH3)
        Me.Controls.Add(Me.CH2)
        Me.Controls.Add(Me.CH1)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.btnNxt)
        Me.Controls.Add(Me.H6)
        Me.Controls.Add(Me.H4)
        Me.Controls.Add(Me.H8)
        Me.Controls.Add(Me.H7)
        Me.Controls.Add(Me.H5)
        Me.Controls.Add(Me.H3)
        Me.Controls.Add(Me.H2)
        Me.Controls.Add(Me.H1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.Name = "HeadLine1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " "
        CType(Me.H6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.H4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.H8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.H7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.H5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.H3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.H2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.H1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnNxt As System.Windows.Forms.Button
    Friend WithEvents H6 As System.Windows.Forms.PictureBox
    Friend WithEvents H4 As System.Windows.Forms.PictureBox
    Friend WithEvents H8 As System.Windows.Forms.PictureBox
    Friend WithEvents H7 As System.Windows.Forms.PictureBox
    Friend WithEvents H5 As System.Windows.Forms.PictureBox
    Friend WithEvents H3 As System.Windows.Forms.PictureBox
    Friend WithEvents H1 As System.Windows.Forms.PictureBox
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents CH8 As System.Windows.Forms.CheckBox
    Friend WithEvents CH7 As System.Windows.Forms.CheckBox
    Friend WithEvents CH6 As System.Windows.Forms.CheckBox
    Friend WithEvents CH5 As System.Windows.Forms.CheckBox
    Friend WithEvents CH4 As System.Windows.Forms.CheckBox
    Friend WithEvents CH3 As System.Windows.Forms.CheckBox
    Friend WithEvents CH2 As System.Windows.Forms.CheckBox
    Friend WithEvents CH1 As System.Windows.Forms.CheckBox
    Friend WithEvents BtnClose As System.Windows.Forms.Button
    Friend WithEvents lblHdng As System.Windows.Forms.Label
    Friend WithEvents H2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BtnPrv As System.Windows.Forms.Button
End Class
