<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MountOfUpperMars1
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
        Me.CD8 = New System.Windows.Forms.CheckBox
        Me.CD7 = New System.Windows.Forms.CheckBox
        Me.CD6 = New System.Windows.Forms.CheckBox
        Me.CD5 = New System.Windows.Forms.CheckBox
        Me.CD4 = New System.Windows.Forms.CheckBox
        Me.CD3 = New System.Windows.Forms.CheckBox
        Me.CD2 = New System.Windows.Forms.CheckBox
        Me.CD1 = New System.Windows.Forms.CheckBox
        Me.BtnClose = New System.Windows.Forms.Button
        Me.lblHdng = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.BtnPrv = New System.Windows.Forms.Button
        Me.btnNxt = New System.Windows.Forms.Button
        Me.D6 = New System.Windows.Forms.PictureBox
        Me.D4 = New System.Windows.Forms.PictureBox
        Me.D8 = New System.Windows.Forms.PictureBox
        Me.D7 = New System.Windows.Forms.PictureBox
        Me.D5 = New System.Windows.Forms.PictureBox
        Me.D3 = New System.Windows.Forms.PictureBox
        Me.D2 = New System.Windows.Forms.PictureBox
        Me.D1 = New System.Windows.Forms.PictureBox
        CType(Me.D6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.D4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.D8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.D7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.D5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.D3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.D2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.D1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RichTextBox1
        '
        Me.RichTextBox1.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.RichTextBox1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox1.ForeColor = System.Drawing.Color.Blue
        Me.RichTextBox1.Location = New System.Drawing.Point(66, 429)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.ReadOnly = True
        Me.RichTextBox1.Size = New System.Drawing.Size(576, 74)
        Me.RichTextBox1.TabIndex = 37
        Me.RichTextBox1.Text = ""
        '
        'CD8
        '
        Me.CD8.AutoSize = True
        Me.CD8.Location = New System.Drawing.Point(528, 391)
        Me.CD8.Name = "CD8"
        Me.CD8.Size = New System.Drawing.Size(15, 14)
        Me.CD8.TabIndex = 51
        Me.CD8.UseVisualStyleBackColor = True
        Me.CD8.Visible = False
        '
        'CD7
        '
        Me.CD7.AutoSize = True
        Me.CD7.Location = New System.Drawing.Point(355, 391)
        Me.CD7.Name = "CD7"
        Me.CD7.Size = New System.Drawing.Size(15, 14)
        Me.CD7.TabIndex = 50
        Me.CD7.UseVisualStyleBackColor = True
        Me.CD7.Visible = False
        '
        'CD6
        '
        Me.CD6.AutoSize = True
        Me.CD6.Location = New System.Drawing.Point(187, 391)
        Me.CD6.Name = "CD6"
        Me.CD6.Size = New System.Drawing.Size(15, 14)
        Me.CD6.TabIndex = 49
        Me.CD6.UseVisualStyleBackColor = True
        Me.CD6.Visible = False
        '
        'CD5
        '
        Me.CD5.AutoSize = True
        Me.CD5.Location = New System.Drawing.Point(19, 391)
        Me.CD5.Name = "CD5"
        Me.CD5.Size = New System.Drawing.Size(15, 14)
        Me.CD5.TabIndex = 48
        Me.CD5.UseVisualStyleBackColor = True
        Me.CD5.Visible = False
        '
        'CD4
        '
        Me.CD4.AutoSize = True
        Me.CD4.Location = New System.Drawing.Point(528, 193)
        Me.CD4.Name = "CD4"
        Me.CD4.Size = New System.Drawing.Size(15, 14)
        Me.CD4.TabIndex = 47
        Me.CD4.UseVisualStyleBackColor = True
        Me.CD4.Visible = False
        '
        'CD3
        '
        Me.CD3.AutoSize = True
        Me.CD3.Location = New System.Drawing.Point(355, 193)
        Me.CD3.Name = "CD3"
        Me.CD3.Size = New System.Drawing.Size(15, 14)
        Me.CD3.TabIndex = 46
        Me.CD3.UseVisualStyleBackColor = True
        Me.CD3.Visible = False
        '
        'CD2
        '
        Me.CD2.AutoSize = True
        Me.CD2.Location = New System.Drawing.Point(187, 193)
        Me.CD2.Name = "CD2"
        Me.CD2.Size = New System.Drawing.Size(15, 14)
        Me.CD2.TabIndex = 45
        Me.CD2.UseVisualStyleBackColor = True
        Me.CD2.Visible = False
        '
        'CD1
        '
        Me.CD1.AutoSize = True
        Me.CD1.Location = New System.Drawing.Point(19, 193)
        Me.CD1.Name = "CD1"
        Me.CD1.Size = New System.Drawing.Size(15, 14)
        Me.CD1.TabIndex = 44
        Me.CD1.UseVisualStyleBackColor = True
        Me.CD1.Visible = False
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
        Me.Label1.Size = New System.Drawing.Size(130, 15)
        Me.Label1.TabIndex = 61
        Me.Label1.Text = "Mount Of Upper Mars"
        '
        'BtnPrv
        '
        Me.BtnPrv.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.BtnPrv.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPrv.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.BtnPrv.Location = New System.Drawing.Point(-1, 429)
        Me.BtnPrv.Name = "BtnPrv"
        Me.BtnPrv.Size = New System.Drawing.Size(70, 81)
        Me.BtnPrv.TabIndex = 66
        Me.BtnPrv.Text = "Mount Of Mercury"
        Me.BtnPrv.UseVisualStyleBackColor = False
        '
        'btnNxt
        '
        Me.btnNxt.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btnNxt.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNxt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnNxt.Location = New System.Drawing.Point(646, 426)
        Me.btnNxt.Name = "btnNxt"
        Me.btnNxt.Size = New System.Drawing.Size(64, 84)
        Me.btnNxt.TabIndex = 67
        Me.btnNxt.Text = "Mount Of Lower Mars"
        Me.btnNxt.UseVisualStyleBackColor = False
        '
        'D6
        '
        Me.D6.Image = My.Resources.Resources.D7
        Me.D6.Location = New System.Drawing.Point(205, 210)
        Me.D6.Name = "D6"
        Me.D6.Size = New System.Drawing.Size(140, 197)
        Me.D6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.D6.TabIndex = 34
        Me.D6.TabStop = False
        '
        'D4
        '
        Me.D4.Image = My.Resources.Resources.D5
        Me.D4.Location = New System.Drawing.Point(547, 8)
        Me.D4.Name = "D4"
        Me.D4.Size = New System.Drawing.Size(140, 199)
        Me.D4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.D4.TabIndex = 33
        Me.D4.TabStop = False
        '
        'D8
        '
        Me.D8.Image = My.Resources.Resources.D9
        Me.D8.Location = New System.Drawing.Point(547, 211)
        Me.D8.Name = "D8"
        Me.D8.Size = New System.Drawing.Size(140, 196)
        Me.D8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.D8.TabIndex = 32
        Me.D8.TabStop = False
        '
        'D7
        '
        Me.D7.Image = My.Resources.Resources.D8
        Me.D7.Location = New System.Drawing.Point(375, 210)
        Me.D7.Name = "D7"
        Me.D7.Size = New System.Drawing.Size(140, 197)
        Me.D7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.D7.TabIndex = 31
        Me.D7.TabStop = False
        '
        'D5
        '
        Me.D5.Image = My.Resources.Resources.D6
        Me.D5.Location = New System.Drawing.Point(36, 210)
        Me.D5.Name = "D5"
        Me.D5.Size = New System.Drawing.Size(140, 197)
        Me.D5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.D5.TabIndex = 30
        Me.D5.TabStop = False
        '
        'D3
        '
        Me.D3.Image = My.Resources.Resources.D3
        Me.D3.Location = New System.Drawing.Point(374, 12)
        Me.D3.Name = "D3"
        Me.D3.Size = New System.Drawing.Size(140, 195)
        Me.D3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.D3.TabIndex = 28
        Me.D3.TabStop = False
        '
        'D2
        '
        Me.D2.Image = My.Resources.Resources.D2
        Me.D2.Location = New System.Drawing.Point(205, 12)
        Me.D2.Name = "D2"
        Me.D2.Size = New System.Drawing.Size(140, 195)
        Me.D2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.D2.TabIndex = 27
        Me.D2.TabStop = False
        '
        'D1
        '
        Me.D1.Image = My.Resources.Resources.D1
        Me.D1.Location = New System.Drawing.Point(36, 12)
        Me.D1.Name = "D1"
        Me.D1.Size = New System.Drawing.Size(140, 195)
        Me.D1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.D1.TabIndex = 26
        Me.D1.TabStop = False
        '
        'MountOfUpperMars1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Bisque
        Me.ClientSize = New System.Drawing.Size(710, 510)
        Me.Controls.Add(Me.btnNxt)
        Me.Controls.Add(Me.BtnPrv)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblHdng)
        Me.Controls.Add(Me.BtnClose)
        Me.Controls.Add(Me.CD8)
        Me.Controls.Add(Me.CD7)
        Me.Controls.Add(Me.CD6)
        Me.Controls.Add(Me.CD5)
        Me.Controls.Add(Me.CD4)
        Me.Controls.Add(Me.CD3)
        Me.Controls.Add(Me.CD2)
        Me.Controls.Add(Me.CD1)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.D6)
        Me.Controls.Add(Me.D4)
        Me.Controls.Add(Me.D8)
        Me.Controls.Add(Me.D7)
        Me.Controls.Add(Me.D5)
        Me.Controls.Add(Me.D3)
        Me.Controls.Add(Me.D2)
        Me.Controls.Add(Me.D1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.Name = "MountOfUpperMars1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " "
        CType(Me.D6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.D4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.D8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.D7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.D5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.D3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.D2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.D1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents D4 As System.Windows.Forms.PictureBox
    Friend WithEvents D8 As System.Windows.Forms.PictureBox
    Friend WithEvents D7 As System.Windows.Forms.PictureBox
    Friend WithEvents D5 As System.Windows.Forms.PictureBox
    Friend WithEvents D3 As System.Windows.Forms.PictureBox
    Friend WithEvents D1 As System.Windows.Forms.PictureBox
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents CD8 As System.Windows.Forms.CheckBox
    Friend WithEvents CD7 As System.Windows.Forms.CheckBox
    Friend WithEvents CD6 As System.Windows.Forms.CheckBox
    Friend WithEvents CD5 As System.Windows.Forms.CheckBox
    Friend WithEvents CD4 As System.Windows.Forms.CheckBox
    Friend WithEvents CD3 As System.Windows.Forms.CheckBox
    Friend WithEvents CD2 As System.Windows.Forms.CheckBox
    Friend WithEvents CD1 As System.Windows.Forms.CheckBox
    Friend WithEvents BtnClose As System.Windows.Forms.Button
    Friend WithEvents lblHdng As System.Windows.Forms.Label
    Friend WithEvents D2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BtnPrv As System.Windows.Forms.Button
    Friend WithEvents D6 As System.Windows.Forms.PictureBox
    Friend WithEvents btnNxt As System.Windows.Forms.Button
End Class
