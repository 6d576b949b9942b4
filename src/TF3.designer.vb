<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TF3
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
        Me.CN24 = New System.Windows.Forms.CheckBox
        Me.CN23 = New System.Windows.Forms.CheckBox
        Me.CN22 = New System.Windows.Forms.CheckBox
        Me.CN21 = New System.Windows.Forms.CheckBox
        Me.CN20 = New System.Windows.Forms.CheckBox
        Me.CN19 = New System.Windows.Forms.CheckBox
        Me.CN18 = New System.Windows.Forms.CheckBox
        Me.CN17 = New System.Windows.Forms.CheckBox
        Me.BtnClose = New System.Windows.Forms.Button
        Me.lblHdng = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.BtnPrv = New System.Windows.Forms.Button
        Me.N22 = New System.Windows.Forms.PictureBox
        Me.N20 = New System.Windows.Forms.PictureBox
        Me.N24 = New System.Windows.Forms.PictureBox
        Me.N23 = New System.Windows.Forms.PictureBox
        Me.N21 = New System.Windows.Forms.PictureBox
        Me.N19 = New System.Windows.Forms.PictureBox
        Me.N18 = New System.Windows.Forms.PictureBox
        Me.N17 = New System.Windows.Forms.PictureBox
        CType(Me.N22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N17, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'CN24
        '
        Me.CN24.AutoSize = True
        Me.CN24.Location = New System.Drawing.Point(528, 391)
        Me.CN24.Name = "CN24"
        Me.CN24.Size = New System.Drawing.Size(15, 14)
        Me.CN24.TabIndex = 51
        Me.CN24.UseVisualStyleBackColor = True
        Me.CN24.Visible = False
        '
        'CN23
        '
        Me.CN23.AutoSize = True
        Me.CN23.Location = New System.Drawing.Point(355, 391)
        Me.CN23.Name = "CN23"
        Me.CN23.Size = New System.Drawing.Size(15, 14)
        Me.CN23.TabIndex = 50
        Me.CN23.UseVisualStyleBackColor = True
        Me.CN23.Visible = False
        '
        'CN22
        '
        Me.CN22.AutoSize = True
        Me.CN22.Location = New System.Drawing.Point(187, 391)
        Me.CN22.Name = "CN22"
        Me.CN22.Size = New System.Drawing.Size(15, 14)
        Me.CN22.TabIndex = 49
        Me.CN22.UseVisualStyleBackColor = True
        Me.CN22.Visible = False
        '
        'CN21
        '
        Me.CN21.AutoSize = True
        Me.CN21.Location = New System.Drawing.Point(19, 391)
        Me.CN21.Name = "CN21"
        Me.CN21.Size = New System.Drawing.Size(15, 14)
        Me.CN21.TabIndex = 48
        Me.CN21.UseVisualStyleBackColor = True
        Me.CN21.Visible = False
        '
        'CN20
        '
        Me.CN20.AutoSize = True
        Me.CN20.Location = New System.Drawing.Point(528, 193)
        Me.CN20.Name = "CN20"
        Me.CN20.Size = New System.Drawing.Size(15, 14)
        Me.CN20.TabIndex = 47
        Me.CN20.UseVisualStyleBackColor = True
        Me.CN20.Visible = False
        '
        'CN19
        '
        Me.CN19.AutoSize = True
        Me.CN19.Location = New System.Drawing.Point(355, 193)
        Me.CN19.Name = "CN19"
        Me.CN19.Size = New System.Drawing.Size(15, 14)
        Me.CN19.TabIndex = 46
        Me.CN19.UseVisualStyleBackColor = True
        Me.CN19.Visible = False
        '
        'CN18
        '
        Me.CN18.AutoSize = True
        Me.CN18.Location = New System.Drawing.Point(187, 193)
        Me.CN18.Name = "CN18"
        Me.CN18.Size = New System.Drawing.Size(15, 14)
        Me.CN18.TabIndex = 45
        Me.CN18.UseVisualStyleBackColor = True
        Me.CN18.Visible = False
        '
        'CN17
        '
        Me.CN17.AutoSize = True
        Me.CN17.Location = New System.Drawing.Point(19, 193)
        Me.CN17.Name = "CN17"
        Me.CN17.Size = New System.Drawing.Size(15, 14)
        Me.CN17.TabIndex = 44
        Me.CN17.UseVisualStyleBackColor = True
        Me.CN17.Visible = False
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
        'N22
        '
        Me.N22.Image = My.Resources.Resources.N22
        Me.N22.Location = New System.Drawing.Point(205, 210)
        Me.N22.Name = "N22"
        Me.N22.Size = New System.Drawing.Size(140, 197)
        Me.N22.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.N22.TabIndex = 34
        Me.N22.TabStop = False
        '
        'N20
        '
        Me.N20.Image = My.Resources.Resources.N20
        Me.N20.Location = New System.Drawing.Point(547, 8)
        Me.N20.Name = "N20"
        Me.N20.Size = New System.Drawing.Size(140, 199)
        Me.N20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.N20.TabIndex = 33
        Me.N20.TabStop = False
        '
        'N24
        '
        Me.N24.Image = My.Resources.Resources.N24
        Me.N24.Location = New System.Drawing.Point(547, 211)
        Me.N24.Name = "N24"
        Me.N24.Size = New System.Drawing.Size(140, 196)
        Me.N24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.N24.TabIndex = 32
        Me.N24.TabStop = False
        '
        'N23
        '
        Me.N23.Image = My.Resources.Resources.N23
        Me.N23.Location = New System.Drawing.Point(375, 210)
        Me.N23.Name = "N23"
        Me.N23.Size = New System.Drawing.Size(140, 197)
        Me.N23.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.N23.TabIndex = 31
        Me.N23.TabStop = False
        '
        'N21
        '
        Me.N21.Image = My.Resources.Resources.N21
        Me.N21.Location = New System.Drawing.Point(36, 210)
        Me.N21.Name = "N21"
        Me.N21.Size = New System.Drawing.Size(140, 197)
        Me.N21.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.N21.TabIndex = 30
        Me.N21.TabStop = False
        '
        'N19
        '
        Me.N19.Image = My.Resources.Resources.N19
        Me.N19.Location = New System.Drawing.Point(374, 12)
        Me.N19.Name = "N19"
        Me.N19.Size = New System.Drawing.Size(140, 195)
        Me.N19.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.N19.TabIndex = 28
        Me.N19.TabStop = False
        '
        'N18
        '
        Me.N18.Image = My.Resources.Resources.N18
        Me.N18.Location = New System.Drawing.Point(205, 12)
        Me.N18.Name = "N18"
        Me.N18.Size = New System.Drawing.Size(140, 195)
        Me.N18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.N18.TabIndex = 27
        Me.N18.TabStop = False
        '
        'N17
        '
        Me.N17.Image = My.Resources.Resources.N17
        Me.N17.Location = New System.Drawing.Point(36, 12)
        Me.N17.Name = "N17"
        Me.N17.Size = New System.Drawing.Size(140, 195)
        Me.N17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.N17.TabIndex = 26
        Me.N17.TabStop = False
        '
        'TF3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Bisque
        Me.ClientSize = New System.Drawing.Size(710, 510)
        Me.Controls.Add(Me.BtnPrv)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblHdng)
        Me.Controls.Add(Me.BtnClose)
        Me.Controls.Add(Me.CN24)
        Me.Controls.Add(Me.CN23)
        Me.Controls.Add(Me.CN22)
        Me.Controls.Add(Me.CN21)
        Me.Controls.Add(Me.CN20)
        Me.Controls.Add(Me.CN19)
        Me.Controls.Add(Me.CN18)
        Me.Controls.Add(Me.CN17)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.btnNxt)
        Me.Controls.Add(Me.N22)
        Me.Controls.Add(Me.N20)
        Me.Controls.Add(Me.N24)
        Me.Controls.Add(Me.N23)
        Me.Controls.Add(Me.N21)
        Me.Controls.Add(Me.N19)
        Me.Controls.Add(Me.N18)
        Me.Controls.Add(Me.N17)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.Name = "TF3"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " "
        CType(Me.N22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N17, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnNxt As System.Windows.Forms.Button
    Friend WithEvents N22 As System.Windows.Forms.PictureBox
    Friend WithEvents N20 As System.Windows.Forms.PictureBox
    Friend WithEvents N24 As System.Windows.Forms.PictureBox
    Friend WithEvents N23 As System.Windows.Forms.PictureBox
    Friend WithEvents N21 As System.Windows.Forms.PictureBox
    Friend WithEvents N19 As System.Windows.Forms.PictureBox
    Friend WithEvents N17 As System.Windows.Forms.PictureBox
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents CN24 As System.Windows.Forms.CheckBox
    Friend WithEvents CN23 As System.Windows.Forms.CheckBox
    Friend WithEvents CN22 As System.Windows.Forms.CheckBox
    Friend WithEvents CN21 As System.Windows.Forms.CheckBox
    Friend WithEvents CN20 As System.Windows.Forms.CheckBox
    Friend WithEvents CN19 As System.Windows.Forms.CheckBox
    Friend WithEvents CN18 As System.Windows.Forms.CheckBox
    Friend WithEvents CN17 As System.Windows.Forms.CheckBox
    Friend WithEvents BtnClose As System.Windows.Forms.Button
    Friend WithEvents lblHdng As System.Windows.Forms.Label
    Friend WithEvents N18 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BtnPrv As System.Windows.Forms.Button
End Class
