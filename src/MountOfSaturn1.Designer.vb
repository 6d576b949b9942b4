<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MountOfSaturn1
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
        Me.CK8 = New System.Windows.Forms.CheckBox
        Me.CK7 = New System.Windows.Forms.CheckBox
        Me.CK6 = New System.Windows.Forms.CheckBox
        Me.CK5 = New System.Windows.Forms.CheckBox
        Me.CK4 = New System.Windows.Forms.CheckBox
        Me.CK3 = New System.Windows.Forms.CheckBox
        Me.CK2 = New System.Windows.Forms.CheckBox
        Me.CK1 = New System.Windows.Forms.CheckBox
        Me.BtnClose = New System.Windows.Forms.Button
        Me.lblHdng = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.BtnPrv = New System.Windows.Forms.Button
        Me.K6 = New System.Windows.Forms.PictureBox
        Me.K4 = New System.Windows.Forms.PictureBox
        Me.K8 = New System.Windows.Forms.PictureBox
        Me.K7 = New System.Windows.Forms.PictureBox
        Me.K5 = New System.Windows.Forms.PictureBox
        Me.K3 = New System.Windows.Forms.PictureBox
        Me.K2 = New System.Windows.Forms.PictureBox
        Me.K1 = New System.Windows.Forms.PictureBox
        CType(Me.K6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.K4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.K8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.K7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.K5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.K3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.K2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.K1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnNxt
        '
        Me.btnNxt.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Int32), CType(CType(192, Byte), Int32), CType(CType(128, Byte), Int32))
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
        'CK8
        '
        Me.CK8.AutoSize = True
        Me.CK8.Location = New System.Drawing.Point(528, 391)
        Me.CK8.Name = "CK8"
        Me.CK8.Size = New System.Drawing.Size(15, 14)
        Me.CK8.TabIndex = 51
        Me.CK8.UseVisualStyleBackColor = True
        Me.CK8.Visible = False
        '
        'CK7
        '
        Me.CK7.AutoSize = True
        Me.CK7.Location = New System.Drawing.Point(355, 391)
        Me.CK7.Name = "CK7"
        Me.CK7.Size = New System.Drawing.Size(15, 14)
        Me.CK7.TabIndex = 50
        Me.CK7.UseVisualStyleBackColor = True
        Me.CK7.Visible = False
        '
        'CK6
        '
        Me.CK6.AutoSize = True
        Me.CK6.Location = New System.Drawing.Point(187, 391)
        Me.CK6.Name = "CK6"
        Me.CK6.Size = New System.Drawing.Size(15, 14)
        Me.CK6.TabIndex = 49
        Me.CK6.UseVisualStyleBackColor = True
        Me.CK6.Visible = False
        '
        'CK5
        '
        Me.CK5.AutoSize = True
        Me.CK5.Location = New System.Drawing.Point(19, 391)
        Me.CK5.Name = "CK5"
        Me.CK5.Size = New System.Drawing.Size(15, 14)
        Me.CK5.TabIndex = 48
        Me.CK5.UseVisualStyleBackColor = True
        Me.CK5.Visible = False
        '
        'CK4
        '
        Me.CK4.AutoSize = True
        Me.CK4.Location = New System.Drawing.Point(528, 193)
        Me.CK4.Name = "CK4"
        Me.CK4.Size = New System.Drawing.Size(15, 14)
        Me.CK4.TabIndex = 47
        Me.CK4.UseVisualStyleBackColor = True
        Me.CK4.Visible = False
        '
        'CK3
        '
        Me.CK3.AutoSize = True
        Me.CK3.Location = New System.Drawing.Point(355, 193)
        Me.CK3.Name = "CK3"
        Me.CK3.Size = New System.Drawing.Size(15, 14)
        Me.CK3.TabIndex = 46
        Me.CK3.UseVisualStyleBackColor = True
        Me.CK3.Visible = False
        '
        'CK2
        '
        Me.CK2.AutoSize = True
        Me.CK2.Location = New System.Drawing.Point(187, 193)
        Me.CK2.Name = "CK2"
        Me.CK2.Size = New System.Drawing.Size(15, 14)
        Me.CK2.TabIndex = 45
        Me.CK2.UseVisualStyleBackColor = True
        Me.CK2.Visible = False
        '
        'CK1
        '
        Me.CK1.AutoSize = True
        Me.CK1.Location = New System.Drawing.Point(19, 193)
        Me.CK1.Name = "CK1"
        Me.CK1.Size = New System.Drawing.Size(15, 14)
        Me.CK1.TabIndex = 44
        Me.CK1.UseVisualStyleBackColor = True
        Me.CK1.Visible = False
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
        Me.Label1.Size = New System.Drawing.Size(102, 15)
        Me.Label1.TabIndex = 61
        Me.Label1.Text = "Mount Of Saturn"
        '
        'BtnPrv
        '
        Me.BtnPrv.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Int32), CType(CType(192, Byte), Int32), CType(CType(128, Byte), Int32))
        Me.BtnPrv.Font = New System.Drawing.Font("Comic Sans MS", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPrv.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Int32), CType(CType(0, Byte), Int32), CType(CType(64, Byte), Int32))
        Me.BtnPrv.Location = New System.Drawing.Point(7, 429)
        Me.BtnPrv.Name = "BtnPrv"
        Me.BtnPrv.Size = New System.Drawing.Size(69, 78)
        Me.BtnPrv.TabIndex = 66
        Me.BtnPrv.Text = "Mount Of Jupiter"
        Me.BtnPrv.UseVisualStyleBackColor = False
        '
        'K6
        '
        Me.K6.Image = My.Resources.Resources.K6
        Me.K6.Location = New System.Drawing.Point(205, 210)
        Me.K6.Name = "K6"
        Me.K6.Size = New System.Drawing.Size(140, 197)
        Me.K6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.K6.TabIndex = 34
        Me.K6.TabStop = False
        '
        'K4
        '
        Me.K4.Image = My.Resources.Resources.K4
        Me.K4.Location = New System.Drawing.Point(547, 8)
        Me.K4.Name = "K4"
        Me.K4.Size = New System.Drawing.Size(140, 199)
        Me.K4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.K4.TabIndex = 33
        Me.K4.TabStop = False
        '
        'K8
        '
        Me.K8.Image = My.Resources.Resources.K8
        Me.K8.Location = New System.Drawing.Point(547, 211)
        Me.K8.Name = "K8"
        Me.K8.Size = New System.Drawing.Size(140, 196)
        Me.K8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.K8.TabIndex = 32
        Me.K8.TabStop = False
        '
        'K7
        '
        Me.K7.Image = My.Resources.Resources.K7
        Me.K7.Location = New System.Drawing.Point(375, 210)
        Me.K7.Name = "K7"
        Me.K7.Size = New System.Drawing.Size(140, 197)
        Me.K7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.K7.TabIndex = 31
        Me.K7.TabStop = False
        '
        'K5
        '
        Me.K5.Image = My.Resources.Resources.K5
        Me.K5.Location = New System.Drawing.Point(36, 210)
        Me.K5.Name = "K5"
        Me.K5.Size = New System.Drawing.Size(140, 197)
        Me.K5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.K5.TabIndex = 30
        Me.K5.TabStop = False
        '
        'K3
        '
        Me.K3.Image = My.Resources.Resources.K3
        Me.K3.Location = New System.Drawing.Point(374, 12)
        Me.K3.Name = "K3"
        Me.K3.Size = New System.Drawing.Size(140, 195)
        Me.K3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.K3.TabIndex = 28
        Me.K3.TabStop = False
        '
        'K2
        '
        Me.K2.Image = My.Resources.Resources.K2
        Me.K2.Location = New System.Drawing.Point(205, 12)
        Me.K2.Name = "K2"
        Me.K2.Size = New System.Drawing.Size(140, 195)
        Me.K2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.K2.TabIndex = 27
        Me.K2.TabStop = False
        '
        'K1
        '
        Me.K1.Image = My.Resources.Resources.K1
        Me.K1.Location = New System.Drawing.Point(36, 12)
        Me.K1.Name = "K1"
        Me.K1.Size = New System.Drawing.Size(140, 195)
        Me.K1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.K1.TabIndex = 26
        Me.K1.TabStop = False
        '
        'MountOfSaturn1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Bisque
        Me.ClientSize = New System.Drawing.Size(710, 510)
        Me.Controls.Add(Me.BtnPrv)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblHdng)
        Me.Controls.Add(Me.BtnClose)
        Me.Controls.Add(Me.CK8)
        Me.Controls.Add(Me.CK7)
        Me.Controls.Add(Me.CK6)
        Me.Controls.Add(Me.CK5)
        Me.Controls.Add(Me.CK4)
        Me.Controls.Add(Me.CK3)
        Me.Controls.Add(Me.CK2)
        Me.Controls.Add(Me.CK1)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.btnNxt)
        Me.Controls.Add(Me.K6)
        Me.Controls.Add(Me.K4)
        Me.Controls.Add(Me.K8)
        Me.Controls.Add(Me.K7)
        Me.Controls.Add(Me.K5)
        Me.Controls.Add(Me.K3)
        Me.Controls.Add(Me.K2)
        Me.Controls.Add(Me.K1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.Name = "MountOfSaturn1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " "
        CType(Me.K6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.K4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.K8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.K7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.K5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.K3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.K2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.K1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnNxt As System.Windows.Forms.Button
    Friend WithEvents K4 As System.Windows.Forms.PictureBox
    Friend WithEvents K8 As System.Windows.Forms.PictureBox
    Friend WithEvents K7 As System.Windows.Forms.PictureBox
    Friend WithEvents K5 As System.Windows.Forms.PictureBox
    Friend WithEvents K3 As System.Windows.Forms.PictureBox
    Friend WithEvents K1 As System.Windows.Forms.PictureBox
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents CK8 As System.Windows.Forms.CheckBox
    Friend WithEvents CK7 As System.Windows.Forms.CheckBox
    Friend WithEvents CK6 As System.Windows.Forms.CheckBox
    Friend WithEvents CK5 As System.Windows.Forms.CheckBox
    Friend WithEvents CK4 As System.Windows.Forms.CheckBox
    Friend WithEvents CK3 As System.Windows.Forms.CheckBox
    Friend WithEvents CK2 As System.Windows.Forms.CheckBox
    Friend WithEvents CK1 As System.Windows.Forms.CheckBox
    Friend WithEvents BtnClose As System.Windows.Forms.Button
    Friend WithEvents lblHdng As System.Windows.Forms.Label
    Friend WithEvents K2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BtnPrv As System.Windows.Forms.Button
    Friend WithEvents K6 As System.Windows.Forms.PictureBox
End Class
