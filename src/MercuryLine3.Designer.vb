<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MercuryLine3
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
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.CM24 = New System.Windows.Forms.CheckBox()
        Me.CM23 = New System.Windows.Forms.CheckBox()
        Me.CM22 = New System.Windows.Forms.CheckBox()
        Me.CM21 = New System.Windows.Forms.CheckBox()
        Me.CM20 = New System.Windows.Forms.CheckBox()
        Me.CM19 = New System.Windows.Forms.CheckBox()
        Me.CM18 = New System.Windows.Forms.CheckBox()
        Me.CM17 = New System.Windows.Forms.CheckBox()
        Me.BtnClose = New System.Windows.Forms.Button()
        Me.lblHdng = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.BtnPrv = New System.Windows.Forms.Button()
        Me.M22 = New System.Windows.Forms.PictureBox()
        Me.M20 = New System.Windows.Forms.PictureBox()
        Me.M24 = New System.Windows.Forms.PictureBox()
        Me.M23 = New System.Windows.Forms.PictureBox()
        Me.M21 = New System.Windows.Forms.PictureBox()
        Me.M19 = New System.Windows.Forms.PictureBox()
        Me.M18 = New System.Windows.Forms.PictureBox()
        Me.M17 = New System.Windows.Forms.PictureBox()
        CType(Me.M22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.M20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.M24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.M23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.M21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.M19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.M18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.M17, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'CM24
        '
        Me.CM24.AutoSize = True
        Me.CM24.Location = New System.Drawing.Point(528, 391)
        Me.CM24.Name = "CM24"
        Me.CM24.Size = New System.Drawing.Size(15, 14)
        Me.CM24.TabIndex = 51
        Me.CM24.UseVisualStyleBackColor = True
        Me.CM24.Visible = False
        '
        'CM23
        '
        Me.CM23.AutoSize = True
        Me.CM23.Location = New System.Drawing.Point(355, 391)
        Me.CM23.Name = "CM23"
        Me.CM23.Size = New System.Drawing.Size(15, 14)
        Me.CM23.TabIndex = 50
        Me.CM23.UseVisualStyleBackColor = True
        Me.CM23.Visible = False
        '
        'CM22
        '
        Me.CM22.AutoSize = True
        Me.CM22.Location = New System.Drawing.Point(187, 391)
        Me.CM22.Name = "CM22"
        Me.CM22.Size = New System.Drawing.Size(15, 14)
        Me.CM22.TabIndex = 49
        Me.CM22.UseVisualStyleBackColor = True
        Me.CM22.Visible = False
        '
        'CM21
        '
        Me.CM21.AutoSize = True
        Me.CM21.Location = New System.Drawing.Point(19, 391)
        Me.CM21.Name = "CM21"
        Me.CM21.Size = New System.Drawing.Size(15, 14)
        Me.CM21.TabIndex = 48
        Me.CM21.UseVisualStyleBackColor = True
        Me.CM21.Visible = False
        '
        'CM20
        '
        Me.CM20.AutoSize = True
        Me.CM20.Location = New System.Drawing.Point(528, 193)
        Me.CM20.Name = "CM20"
        Me.CM20.Size = New System.Drawing.Size(15, 14)
        Me.CM20.TabIndex = 47
        Me.CM20.UseVisualStyleBackColor = True
        Me.CM20.Visible = False
        '
        'CM19
        '
        Me.CM19.AutoSize = True
        Me.CM19.Location = New System.Drawing.Point(355, 193)
        Me.CM19.Name = "CM19"
        Me.CM19.Size = New System.Drawing.Size(15, 14)
        Me.CM19.TabIndex = 46
        Me.CM19.UseVisualStyleBackColor = True
        Me.CM19.Visible = False
        '
        'CM18
        '
        Me.CM18.AutoSize = True
        Me.CM18.Location = New System.Drawing.Point(187, 193)
        Me.CM18.Name = "CM18"
        Me.CM18.Size = New System.Drawing.Size(15, 14)
        Me.CM18.TabIndex = 45
        Me.CM18.UseVisualStyleBackColor = True
        Me.CM18.Visible = False
        '
        'CM17
        '
        Me.CM17.AutoSize = True
        Me.CM17.Location = New System.Drawing.Point(19, 193)
        Me.CM17.Name = "CM17"
        Me.CM17.Size = New System.Drawing.Size(15, 14)
        Me.CM17.TabIndex = 44
        Me.CM17.UseVisualStyleBackColor = True
        Me.CM17.Visible = False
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
        Me.Label1.Text = "Mercury Lines"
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
        'M22
        '
        Me.M22.Image = Global.Palm_Master.My.Resources.Resources.MR22
        Me.M22.Location = New System.Drawing.Point(205, 210)
        Me.M22.Name = "M22"
        Me.M22.Size = New System.Drawing.Size(140, 197)
        Me.M22.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.M22.TabIndex = 34
        Me.M22.TabStop = False
        '
        'M20
        '
        Me.M20.Image = Global.Palm_Master.My.Resources.Resources.MR20
        Me.M20.Location = New System.Drawing.Point(547, 8)
        Me.M20.Name = "M20"
        Me.M20.Size = New System.Drawing.Size(140, 199)
        Me.M20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.M20.TabIndex = 33
        Me.M20.TabStop = False
        '
        'M24
        '
        Me.M24.Image = Global.Palm_Master.My.Resources.Resources.MR24
        Me.M24.Location = New System.Drawing.Point(547, 211)
        Me.M24.Name = "M24"
        Me.M24.Size = New System.Drawing.Size(140, 196)
        Me.M24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.M24.TabIndex = 32
        Me.M24.TabStop = False
        '
        'M23
        '
        Me.M23.Image = Global.Palm_Master.My.Resources.Resources.MR23
        Me.M23.Location = New System.Drawing.Point(375, 210)
        Me.M23.Name = "M23"
        Me.M23.Size = New System.Drawing.Size(140, 197)
        Me.M23.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.M23.TabIndex = 31
        Me.M23.TabStop = False
        '
        'M21
        '
        Me.M21.Image = Global.Palm_Master.My.Resources.Resources.MR21
        Me.M21.Location = New System.Drawing.Point(36, 210)
        Me.M21.Name = "M21"
        Me.M21.Size = New System.Drawing.Size(140, 197)
        Me.M21.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.M21.TabIndex = 30
        Me.M21.TabStop = False
        '
        'M19
        '
        Me.M19.Image = Global.Palm_Master.My.Resources.Resources.MR19
        Me.M19.Location = New System.Drawing.Point(374, 12)
        Me.M19.Name = "M19"
        Me.M19.Size = New System.Drawing.Size(140, 195)
        Me.M19.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.M19.TabIndex = 28
        Me.M19.TabStop = False
        '
        'M18
        '
        Me.M18.Image = Global.Palm_Master.My.Resources.Resources.MR18
        Me.M18.Location = New System.Drawing.Point(205, 12)
        Me.M18.Name = "M18"
        Me.M18.Size = New System.Drawing.Size(140, 195)
        Me.M18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.M18.TabIndex = 27
        Me.M18.TabStop = False
        '
        'M17
        '
        Me.M17.Image = Global.Palm_Master.My.Resources.Resources.MR17
        Me.M17.Location = New System.Drawing.Point(36, 12)
        Me.M17.Name = "M17"
        Me.M17.Size = New System.Drawing.Size(140, 195)
        Me.M17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.M17.TabIndex = 26
        Me.M17.TabStop = False
        '
        'MercuryLine3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Bisque
        Me.ClientSize = New System.Drawing.Size(710, 510)
        Me.Controls.Add(Me.BtnPrv)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblHdng)
        Me.Controls.Add(Me.BtnClose)
        Me.Controls.Add(Me.CM24)
        Me.Controls.Add(Me.CM23)
        Me.Controls.Add(Me.CM22)
        Me.Controls.Add(Me.CM21)
        Me.Controls.Add(Me.CM20)
        Me.Controls.Add(Me.CM19)
        Me.Controls.Add(Me.CM18)
        Me.Controls.Add(Me.CM17)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.btnNxt)
        Me.Controls.Add(Me.M22)
        Me.Controls.Add(Me.M20)
        Me.Controls.Add(Me.M24)
        Me.Controls.Add(Me.M23)
        Me.Controls.Add(Me.M21)
        Me.Controls.Add(Me.M19)
        Me.Controls.Add(Me.M18)
        Me.Controls.Add(Me.M17)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.Name = "MercuryLine3"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " "
        CType(Me.M22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.M20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.M24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.M23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.M21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.M19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.M18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.M17, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnNxt As System.Windows.Forms.Button
    Friend WithEvents M22 As System.Windows.Forms.PictureBox
    Friend WithEvents M20 As System.Windows.Forms.PictureBox
    Friend WithEvents M24 As System.Windows.Forms.PictureBox
    Friend WithEvents M23 As System.Windows.Forms.PictureBox
    Friend WithEvents M21 As System.Windows.Forms.PictureBox
    Friend WithEvents M19 As System.Windows.Forms.PictureBox
    Friend WithEvents M17 As System.Windows.Forms.PictureBox
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents CM24 As System.Windows.Forms.CheckBox
    Friend WithEvents CM23 As System.Windows.Forms.CheckBox
    Friend WithEvents CM22 As System.Windows.Forms.CheckBox
    Friend WithEvents CM21 As System.Windows.Forms.CheckBox
    Friend WithEvents CM20 As System.Windows.Forms.CheckBox
    Friend WithEvents CM19 As System.Windows.Forms.CheckBox
    Friend WithEvents CM18 As System.Windows.Forms.CheckBox
    Friend WithEvents CM17 As System.Windows.Forms.CheckBox
    Friend WithEvents BtnClose As System.Windows.Forms.Button
    Friend WithEvents lblHdng As System.Windows.Forms.Label
    Friend WithEvents M18 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BtnPrv As System.Windows.Forms.Button
End Class
