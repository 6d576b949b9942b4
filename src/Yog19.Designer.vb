<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Yog19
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
        Me.CC152 = New System.Windows.Forms.CheckBox
        Me.CC151 = New System.Windows.Forms.CheckBox
        Me.CC150 = New System.Windows.Forms.CheckBox
        Me.CC149 = New System.Windows.Forms.CheckBox
        Me.CC148 = New System.Windows.Forms.CheckBox
        Me.CC147 = New System.Windows.Forms.CheckBox
        Me.CC146 = New System.Windows.Forms.CheckBox
        Me.CC145 = New System.Windows.Forms.CheckBox
        Me.BtnClose = New System.Windows.Forms.Button
        Me.lblHdng = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.BtnPrv = New System.Windows.Forms.Button
        Me.C150 = New System.Windows.Forms.PictureBox
        Me.C148 = New System.Windows.Forms.PictureBox
        Me.C152 = New System.Windows.Forms.PictureBox
        Me.C151 = New System.Windows.Forms.PictureBox
        Me.C149 = New System.Windows.Forms.PictureBox
        Me.C147 = New System.Windows.Forms.PictureBox
        Me.C146 = New System.Windows.Forms.PictureBox
        Me.C145 = New System.Windows.Forms.PictureBox
        CType(Me.C150, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C148, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C152, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C151, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C149, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C147, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C146, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C145, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'CC152
        '
        Me.CC152.AutoSize = True
        Me.CC152.Location = New System.Drawing.Point(528, 391)
        Me.CC152.Name = "CC152"
        Me.CC152.Size = New System.Drawing.Size(15, 14)
        Me.CC152.TabIndex = 51
        Me.CC152.UseVisualStyleBackColor = True
        Me.CC152.Visible = False
        '
        'CC151
        '
        Me.CC151.AutoSize = True
        Me.CC151.Location = New System.Drawing.Point(355, 391)
        Me.CC151.Name = "CC151"
        Me.CC151.Size = New System.Drawing.Size(15, 14)
        Me.CC151.TabIndex = 50
        Me.CC151.UseVisualStyleBackColor = True
        Me.CC151.Visible = False
        '
        'CC150
        '
        Me.CC150.AutoSize = True
        Me.CC150.Location = New System.Drawing.Point(187, 391)
        Me.CC150.Name = "CC150"
        Me.CC150.Size = New System.Drawing.Size(15, 14)
        Me.CC150.TabIndex = 49
        Me.CC150.UseVisualStyleBackColor = True
        Me.CC150.Visible = False
        '
        'CC149
        '
        Me.CC149.AutoSize = True
        Me.CC149.Location = New System.Drawing.Point(19, 391)
        Me.CC149.Name = "CC149"
        Me.CC149.Size = New System.Drawing.Size(15, 14)
        Me.CC149.TabIndex = 48
        Me.CC149.UseVisualStyleBackColor = True
        Me.CC149.Visible = False
        '
        'CC148
        '
        Me.CC148.AutoSize = True
        Me.CC148.Location = New System.Drawing.Point(528, 193)
        Me.CC148.Name = "CC148"
        Me.CC148.Size = New System.Drawing.Size(15, 14)
        Me.CC148.TabIndex = 47
        Me.CC148.UseVisualStyleBackColor = True
        Me.CC148.Visible = False
        '
        'CC147
        '
        Me.CC147.AutoSize = True
        Me.CC147.Location = New System.Drawing.Point(355, 193)
        Me.CC147.Name = "CC147"
        Me.CC147.Size = New System.Drawing.Size(15, 14)
        Me.CC147.TabIndex = 46
        Me.CC147.UseVisualStyleBackColor = True
        Me.CC147.Visible = False
        '
        'CC146
        '
        Me.CC146.AutoSize = True
        Me.CC146.Location = New System.Drawing.Point(187, 193)
        Me.CC146.Name = "CC146"
        Me.CC146.Size = New System.Drawing.Size(15, 14)
        Me.CC146.TabIndex = 45
        Me.CC146.UseVisualStyleBackColor = True
        Me.CC146.Visible = False
        '
        'CC145
        '
        Me.CC145.AutoSize = True
        Me.CC145.Location = New System.Drawing.Point(19, 193)
        Me.CC145.Name = "CC145"
        Me.CC145.Size = New System.Drawing.Size(15, 14)
        Me.CC145.TabIndex = 44
        Me.CC145.UseVisualStyleBackColor = True
        Me.CC145.Visible = False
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
        Me.Label1.Size = New System.Drawing.Size(39, 15)
        Me.Label1.TabIndex = 61
        Me.Label1.Text = "Yog" & ChrW(160) & ChrW(160)
        '
        'BtnPrv
        '
        Me.BtnPrv.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.BtnPrv.Location = New System.Drawing.Point(0, 475)
        Me.BtnPrv.Name = "BtnPrv"
        Me.BtnPrv.Size = New System.Drawing.Size(74, 23)
        Me.BtnPrv.TabIndex = 67
        Me.BtnPrv.Text = "< Previous"
        Me.BtnPrv.UseVisualStyleBackColor = False
        '
        'C150
        '
        Me.C150.Image = My.Resources.Resources.G150
        Me.C150.Location = New System.Drawing.Point(205, 210)
        Me.C150.Name = "C150"
        Me.C150.Size = New System.Drawing.Size(140, 197)
        Me.C150.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C150.TabIndex = 34
        Me.C150.TabStop = False
        '
        'C148
        '
        Me.C148.Image = My.Resources.Resources.G148
        Me.C148.Location = New System.Drawing.Point(547, 12)
        Me.C148.Name = "C148"
        Me.C148.Size = New System.Drawing.Size(140, 195)
        Me.C148.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C148.TabIndex = 33
        Me.C148.TabStop = False
        '
        'C152
        '
        Me.C152.Image = My.Resources.Resources.G152
        Me.C152.Location = New System.Drawing.Point(547, 211)
        Me.C152.Name = "C152"
        Me.C152.Size = New System.Drawing.Size(140, 196)
        Me.C152.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C152.TabIndex = 32
        Me.C152.TabStop = False
        '
        'C151
        '
        Me.C151.Image = My.Resources.Resources.G151
        Me.C151.Location = New System.Drawing.Point(375, 213)
        Me.C151.Name = "C151"
        Me.C151.Size = New System.Drawing.Size(140, 197)
        Me.C151.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C151.TabIndex = 31
        Me.C151.TabStop = False
        '
        'C149
        '
        Me.C149.Image = My.Resources.Resources.G149
        Me.C149.Location = New System.Drawing.Point(36, 210)
        Me.C149.Name = "C149"
        Me.C149.Size = New System.Drawing.Size(140, 197)
        Me.C149.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C149.TabIndex = 30
        Me.C149.TabStop = False
        '
        'C147
        '
        Me.C147.Image = My.Resources.Resources.G147
        Me.C147.Location = New System.Drawing.Point(374, 12)
        Me.C147.Name = "C147"
        Me.C147.Size = New System.Drawing.Size(140, 195)
        Me.C147.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C147.TabIndex = 28
        Me.C147.TabStop = False
        '
        'C146
        '
        Me.C146.Image = My.Resources.Resources.G146
        Me.C146.Location = New System.Drawing.Point(205, 12)
        Me.C146.Name = "C146"
        Me.C146.Size = New System.Drawing.Size(140, 195)
        Me.C146.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C146.TabIndex = 27
        Me.C146.TabStop = False
        '
        'C145
        '
        Me.C145.Image = My.Resources.Resources.G145
        Me.C145.Location = New System.Drawing.Point(36, 12)
        Me.C145.Name = "C145"
        Me.C145.Size = New System.Drawing.Size(140, 195)
        Me.C145.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C145.TabIndex = 26
        Me.C145.TabStop = False
        '
        'Yog19
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Bisque
        Me.ClientSize = New System.Drawing.Size(710, 510)
        Me.Controls.Add(Me.BtnPrv)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblHdng)
        Me.Controls.Add(Me.BtnClose)
        Me.Controls.Add(Me.CC152)
        Me.Controls.Add(Me.CC151)
        Me.Controls.Add(Me.CC150)
        Me.Controls.Add(Me.CC149)
        Me.Controls.Add(Me.CC148)
        Me.Controls.Add(Me.CC147)
        Me.Controls.Add(Me.CC146)
        Me.Controls.Add(Me.CC145)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.btnNxt)
        Me.Controls.Add(Me.C150)
        Me.Controls.Add(Me.C148)
        Me.Controls.Add(Me.C152)
        Me.Controls.Add(Me.C151)
        Me.Controls.Add(Me.C149)
        Me.Controls.Add(Me.C147)
        Me.Controls.Add(Me.C146)
        Me.Controls.Add(Me.C145)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.Name = "Yog19"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " "
        CType(Me.C150, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C148, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C152, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C151, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C149, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C147, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C146, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C145, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnNxt As System.Windows.Forms.Button
    Friend WithEvents C148 As System.Windows.Forms.PictureBox
    Friend WithEvents C152 As System.Windows.Forms.PictureBox
    Friend WithEvents C151 As System.Windows.Forms.PictureBox
    Friend WithEvents C149 As System.Windows.Forms.PictureBox
    Friend WithEvents C147 As System.Windows.Forms.PictureBox
    Friend WithEvents C145 As System.Windows.Forms.PictureBox
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents CC152 As System.Windows.Forms.CheckBox
    Friend WithEvents CC151 As System.Windows.Forms.CheckBox
    Friend WithEvents CC150 As System.Windows.Forms.CheckBox
    Friend WithEvents CC149 As System.Windows.Forms.CheckBox
    Friend WithEvents CC148 As System.Windows.Forms.CheckBox
    Friend WithEvents CC147 As System.Windows.Forms.CheckBox
    Friend WithEvents CC146 As System.Windows.Forms.CheckBox
    Friend WithEvents CC145 As System.Windows.Forms.CheckBox
    Friend WithEvents BtnClose As System.Windows.Forms.Button
    Friend WithEvents lblHdng As System.Windows.Forms.Label
    Friend WithEvents C146 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents C150 As System.Windows.Forms.PictureBox
    Friend WithEvents BtnPrv As System.Windows.Forms.Button
End Class
