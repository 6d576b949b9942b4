<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TF4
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
        Me.CN32 = New System.Windows.Forms.CheckBox
        Me.CN31 = New System.Windows.Forms.CheckBox
        Me.CN30 = New System.Windows.Forms.CheckBox
        Me.CN29 = New System.Windows.Forms.CheckBox
        Me.CN28 = New System.Windows.Forms.CheckBox
        Me.CN27 = New System.Windows.Forms.CheckBox
        Me.CN26 = New System.Windows.Forms.CheckBox
        Me.CN25 = New System.Windows.Forms.CheckBox
        Me.BtnClose = New System.Windows.Forms.Button
        Me.lblHdng = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.BtnPrv = New System.Windows.Forms.Button
        Me.N30 = New System.Windows.Forms.PictureBox
        Me.N28 = New System.Windows.Forms.PictureBox
        Me.N32 = New System.Windows.Forms.PictureBox
        Me.N31 = New System.Windows.Forms.PictureBox
        Me.N29 = New System.Windows.Forms.PictureBox
        Me.N27 = New System.Windows.Forms.PictureBox
        Me.N26 = New System.Windows.Forms.PictureBox
        Me.N25 = New System.Windows.Forms.PictureBox
        CType(Me.N30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N25, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'CN32
        '
        Me.CN32.AutoSize = True
        Me.CN32.Location = New System.Drawing.Point(528, 391)
        Me.CN32.Name = "CN32"
        Me.CN32.Size = New System.Drawing.Size(15, 14)
        Me.CN32.TabIndex = 51
        Me.CN32.UseVisualStyleBackColor = True
        Me.CN32.Visible = False
        '
        'CN31
        '
        Me.CN31.AutoSize = True
        Me.CN31.Location = New System.Drawing.Point(355, 391)
        Me.CN31.Name = "CN31"
        Me.CN31.Size = New System.Drawing.Size(15, 14)
        Me.CN31.TabIndex = 50
        Me.CN31.UseVisualStyleBackColor = True
        Me.CN31.Visible = False
        '
        'CN30
        '
        Me.CN30.AutoSize = True
        Me.CN30.Location = New System.Drawing.Point(187, 391)
        Me.CN30.Name = "CN30"
        Me.CN30.Size = New System.Drawing.Size(15, 14)
        Me.CN30.TabIndex = 49
        Me.CN30.UseVisualStyleBackColor = True
        Me.CN30.Visible = False
        '
        'CN29
        '
        Me.CN29.AutoSize = True
        Me.CN29.Location = New System.Drawing.Point(19, 391)
        Me.CN29.Name = "CN29"
        Me.CN29.Size = New System.Drawing.Size(15, 14)
        Me.CN29.TabIndex = 48
        Me.CN29.UseVisualStyleBackColor = True
        Me.CN29.Visible = False
        '
        'CN28
        '
        Me.CN28.AutoSize = True
        Me.CN28.Location = New System.Drawing.Point(528, 193)
        Me.CN28.Name = "CN28"
        Me.CN28.Size = New System.Drawing.Size(15, 14)
        Me.CN28.TabIndex = 47
        Me.CN28.UseVisualStyleBackColor = True
        Me.CN28.Visible = False
        '
        'CN27
        '
        Me.CN27.AutoSize = True
        Me.CN27.Location = New System.Drawing.Point(355, 193)
        Me.CN27.Name = "CN27"
        Me.CN27.Size = New System.Drawing.Size(15, 14)
        Me.CN27.TabIndex = 46
        Me.CN27.UseVisualStyleBackColor = True
        Me.CN27.Visible = False
        '
        'CN26
        '
        Me.CN26.AutoSize = True
        Me.CN26.Location = New System.Drawing.Point(187, 193)
        Me.CN26.Name = "CN26"
        Me.CN26.Size = New System.Drawing.Size(15, 14)
        Me.CN26.TabIndex = 45
        Me.CN26.UseVisualStyleBackColor = True
        Me.CN26.Visible = False
        '
        'CN25
        '
        Me.CN25.AutoSize = True
        Me.CN25.Location = New System.Drawing.Point(19, 193)
        Me.CN25.Name = "CN25"
        Me.CN25.Size = New System.Drawing.Size(15, 14)
        Me.CN25.TabIndex = 44
        Me.CN25.UseVisualStyleBackColor = True
        Me.CN25.Visible = False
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
        'N30
        '
        Me.N30.Image = My.Resources.Resources.N30
        Me.N30.Location = New System.Drawing.Point(205, 210)
        Me.N30.Name = "N30"
        Me.N30.Size = New System.Drawing.Size(140, 197)
        Me.N30.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.N30.TabIndex = 34
        Me.N30.TabStop = False
        '
        'N28
        '
        Me.N28.Image = My.Resources.Resources.N28
        Me.N28.Location = New System.Drawing.Point(547, 8)
        Me.N28.Name = "N28"
        Me.N28.Size = New System.Drawing.Size(140, 199)
        Me.N28.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.N28.TabIndex = 33
        Me.N28.TabStop = False
        '
        'N32
        '
        Me.N32.Image = My.Resources.Resources.N32
        Me.N32.Location = New System.Drawing.Point(547, 211)
        Me.N32.Name = "N32"
        Me.N32.Size = New System.Drawing.Size(140, 196)
        Me.N32.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.N32.TabIndex = 32
        Me.N32.TabStop = False
        '
        'N31
        '
        Me.N31.Image = My.Resources.Resources.N31
        Me.N31.Location = New System.Drawing.Point(375, 210)
        Me.N31.Name = "N31"
        Me.N31.Size = New System.Drawing.Size(140, 197)
        Me.N31.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.N31.TabIndex = 31
        Me.N31.TabStop = False
        '
        'N29
        '
        Me.N29.Image = My.Resources.Resources.N29
        Me.N29.Location = New System.Drawing.Point(36, 210)
        Me.N29.Name = "N29"
        Me.N29.Size = New System.Drawing.Size(140, 197)
        Me.N29.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.N29.TabIndex = 30
        Me.N29.TabStop = False
        '
        'N27
        '
        Me.N27.Image = My.Resources.Resources.N27
        Me.N27.Location = New System.Drawing.Point(374, 12)
        Me.N27.Name = "N27"
        Me.N27.Size = New System.Drawing.Size(140, 195)
        Me.N27.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.N27.TabIndex = 28
        Me.N27.TabStop = False
        '
        'N26
        '
        Me.N26.Image = My.Resources.Resources.N26
        Me.N26.Location = New System.Drawing.Point(205, 12)
        Me.N26.Name = "N26"
        Me.N26.Size = New System.Drawing.Size(140, 195)
        Me.N26.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.N26.TabIndex = 27
        Me.N26.TabStop = False
        '
        'N25
        '
        Me.N25.Image = My.Resources.Resources.N25
        Me.N25.Location = New System.Drawing.Point(36, 12)
        Me.N25.Name = "N25"
        Me.N25.Size = New System.Drawing.Size(140, 195)
        Me.N25.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.N25.TabIndex = 26
        Me.N25.TabStop = False
        '
        'TF4
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Bisque
        Me.ClientSize = New System.Drawing.Size(710, 510)
        Me.Controls.Add(Me.BtnPrv)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblHdng)
        Me.Controls.Add(Me.BtnClose)
        Me.Controls.Add(Me.CN32)
        Me.Controls.Add(Me.CN31)
        Me.Controls.Add(Me.CN30)
        Me.Controls.Add(Me.CN29)
        Me.Controls.Add(Me.CN28)
        Me.Controls.Add(Me.CN27)
        Me.Controls.Add(Me.CN26)
        Me.Controls.Add(Me.CN25)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.btnNxt)
        Me.Controls.Add(Me.N30)
        Me.Controls.Add(Me.N28)
        Me.Controls.Add(Me.N32)
        Me.Controls.Add(Me.N31)
        Me.Controls.Add(Me.N29)
        Me.Controls.Add(Me.N27)
        Me.Controls.Add(Me.N26)
        Me.Controls.Add(Me.N25)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.Name = "TF4"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " "
        CType(Me.N30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N25, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnNxt As System.Windows.Forms.Button
    Friend WithEvents N30 As System.Windows.Forms.PictureBox
    Friend WithEvents N28 As System.Windows.Forms.PictureBox
    Friend WithEvents N32 As System.Windows.Forms.PictureBox
    Friend WithEvents N31 As System.Windows.Forms.PictureBox
    Friend WithEvents N29 As System.Windows.Forms.PictureBox
    Friend WithEvents N27 As System.Windows.Forms.PictureBox
    Friend WithEvents N25 As System.Windows.Forms.PictureBox
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents CN32 As System.Windows.Forms.CheckBox
    Friend WithEvents CN31 As System.Windows.Forms.CheckBox
    Friend WithEvents CN30 As System.Windows.Forms.CheckBox
    Friend WithEvents CN29 As System.Windows.Forms.CheckBox
    Friend WithEvents CN28 As System.Windows.Forms.CheckBox
    Friend WithEvents CN27 As System.Windows.Forms.CheckBox
    Friend WithEvents CN26 As System.Windows.Forms.CheckBox
    Friend WithEvents CN25 As System.Windows.Forms.CheckBox
    Friend WithEvents BtnClose As System.Windows.Forms.Button
    Friend WithEvents lblHdng As System.Windows.Forms.Label
    Friend WithEvents N26 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BtnPrv As System.Windows.Forms.Button
End Class
