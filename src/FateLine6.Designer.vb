<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FateLine6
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
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.CF47 = New System.Windows.Forms.CheckBox()
        Me.CF46 = New System.Windows.Forms.CheckBox()
        Me.CF45 = New System.Windows.Forms.CheckBox()
        Me.CF44 = New System.Windows.Forms.CheckBox()
        Me.CF43 = New System.Windows.Forms.CheckBox()
        Me.CF42 = New System.Windows.Forms.CheckBox()
        Me.CF41 = New System.Windows.Forms.CheckBox()
        Me.BtnClose = New System.Windows.Forms.Button()
        Me.lblHdng = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.BtnPrv = New System.Windows.Forms.Button()
        Me.F46 = New System.Windows.Forms.PictureBox()
        Me.F44 = New System.Windows.Forms.PictureBox()
        Me.F47 = New System.Windows.Forms.PictureBox()
        Me.F45 = New System.Windows.Forms.PictureBox()
        Me.F43 = New System.Windows.Forms.PictureBox()
        Me.F42 = New System.Windows.Forms.PictureBox()
        Me.F41 = New System.Windows.Forms.PictureBox()
        Me.btnNxt = New System.Windows.Forms.Button()
        CType(Me.F46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.F44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.F47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.F45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.F43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.F42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.F41, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'CF47
        '
        Me.CF47.AutoSize = True
        Me.CF47.Location = New System.Drawing.Point(452, 392)
        Me.CF47.Name = "CF47"
        Me.CF47.Size = New System.Drawing.Size(15, 14)
        Me.CF47.TabIndex = 50
        Me.CF47.UseVisualStyleBackColor = True
        Me.CF47.Visible = False
        '
        'CF46
        '
        Me.CF46.AutoSize = True
        Me.CF46.Location = New System.Drawing.Point(268, 391)
        Me.CF46.Name = "CF46"
        Me.CF46.Size = New System.Drawing.Size(15, 14)
        Me.CF46.TabIndex = 49
        Me.CF46.UseVisualStyleBackColor = True
        Me.CF46.Visible = False
        '
        'CF45
        '
        Me.CF45.AutoSize = True
        Me.CF45.Location = New System.Drawing.Point(89, 392)
        Me.CF45.Name = "CF45"
        Me.CF45.Size = New System.Drawing.Size(15, 14)
        Me.CF45.TabIndex = 48
        Me.CF45.UseVisualStyleBackColor = True
        Me.CF45.Visible = False
        '
        'CF44
        '
        Me.CF44.AutoSize = True
        Me.CF44.Location = New System.Drawing.Point(528, 193)
        Me.CF44.Name = "CF44"
        Me.CF44.Size = New System.Drawing.Size(15, 14)
        Me.CF44.TabIndex = 47
        Me.CF44.UseVisualStyleBackColor = True
        Me.CF44.Visible = False
        '
        'CF43
        '
        Me.CF43.AutoSize = True
        Me.CF43.Location = New System.Drawing.Point(355, 193)
        Me.CF43.Name = "CF43"
        Me.CF43.Size = New System.Drawing.Size(15, 14)
        Me.CF43.TabIndex = 46
        Me.CF43.UseVisualStyleBackColor = True
        Me.CF43.Visible = False
        '
        'CF42
        '
        Me.CF42.AutoSize = True
        Me.CF42.Location = New System.Drawing.Point(187, 193)
        Me.CF42.Name = "CF42"
        Me.CF42.Size = New System.Drawing.Size(15, 14)
        Me.CF42.TabIndex = 45
        Me.CF42.UseVisualStyleBackColor = True
        Me.CF42.Visible = False
        '
        'CF41
        '
        Me.CF41.AutoSize = True
        Me.CF41.Location = New System.Drawing.Point(19, 193)
        Me.CF41.Name = "CF41"
        Me.CF41.Size = New System.Drawing.Size(15, 14)
        Me.CF41.TabIndex = 44
        Me.CF41.UseVisualStyleBackColor = True
        Me.CF41.Visible = False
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
        Me.Label1.Size = New System.Drawing.Size(68, 15)
        Me.Label1.TabIndex = 61
        Me.Label1.Text = "Fate Lines"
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
        'F46
        '
        Me.F46.Image = My.Resources.Resources.F46
        Me.F46.Location = New System.Drawing.Point(286, 211)
        Me.F46.Name = "F46"
        Me.F46.Size = New System.Drawing.Size(140, 197)
        Me.F46.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.F46.TabIndex = 34
        Me.F46.TabStop = False
        '
        'F44
        '
        Me.F44.Image = My.Resources.Resources.F44
        Me.F44.Location = New System.Drawing.Point(547, 8)
        Me.F44.Name = "F44"
        Me.F44.Size = New System.Drawing.Size(140, 199)
        Me.F44.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.F44.TabIndex = 33
        Me.F44.TabStop = False
        '
        'F47
        '
        Me.F47.Image = My.Resources.Resources.F47
        Me.F47.Location = New System.Drawing.Point(472, 211)
        Me.F47.Name = "F47"
        Me.F47.Size = New System.Drawing.Size(140, 197)
        Me.F47.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.F47.TabIndex = 31
        Me.F47.TabStop = False
        '
        'F45
        '
        Me.F45.Image = My.Resources.Resources.F45
        Me.F45.Location = New System.Drawing.Point(106, 211)
        Me.F45.Name = "F45"
        Me.F45.Size = New System.Drawing.Size(140, 197)
        Me.F45.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.F45.TabIndex = 30
        Me.F45.TabStop = False
        '
        'F43
        '
        Me.F43.Image = My.Resources.Resources.F43
        Me.F43.Location = New System.Drawing.Point(374, 12)
        Me.F43.Name = "F43"
        Me.F43.Size = New System.Drawing.Size(140, 195)
        Me.F43.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.F43.TabIndex = 28
        Me.F43.TabStop = False
        '
        'F42
        '
        Me.F42.Image = My.Resources.Resources.F42
        Me.F42.Location = New System.Drawing.Point(205, 12)
        Me.F42.Name = "F42"
        Me.F42.Size = New System.Drawing.Size(140, 195)
        Me.F42.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.F42.TabIndex = 27
        Me.F42.TabStop = False
        '
        'F41
        '
        Me.F41.Image = My.Resources.Resources.F41
        Me.F41.Location = New System.Drawing.Point(36, 12)
        Me.F41.Name = "F41"
        Me.F41.Size = New System.Drawing.Size(140, 195)
        Me.F41.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.F41.TabIndex = 26
        Me.F41.TabStop = False
        '
        'btnNxt
        '
        Me.btnNxt.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btnNxt.Font = New System.Drawing.Font("Comic Sans MS", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNxt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnNxt.Location = New System.Drawing.Point(641, 436)
        Me.btnNxt.Name = "btnNxt"
        Me.btnNxt.Size = New System.Drawing.Size(69, 62)
        Me.btnNxt.TabIndex = 68
        Me.btnNxt.Text = "Sun Line"
        Me.btnNxt.UseVisualStyleBackColor = False
        '
        'FateLine6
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
        Me.Controls.Add(Me.CF47)
        Me.Controls.Add(Me.CF46)
        Me.Controls.Add(Me.CF45)
        Me.Controls.Add(Me.CF44)
        Me.Controls.Add(Me.CF43)
        Me.Controls.Add(Me.CF42)
        Me.Controls.Add(Me.CF41)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.F46)
        Me.Controls.Add(Me.F44)
        Me.Controls.Add(Me.F47)
        Me.Controls.Add(Me.F45)
        Me.Controls.Add(Me.F43)
        Me.Controls.Add(Me.F42)
        Me.Controls.Add(Me.F41)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.Name = "FateLine6"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " "
        CType(Me.F46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.F44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.F47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.F45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.F43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.F42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.F41, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents F46 As System.Windows.Forms.PictureBox
    Friend WithEvents F44 As System.Windows.Forms.PictureBox
    Friend WithEvents F47 As System.Windows.Forms.PictureBox
    Friend WithEvents F45 As System.Windows.Forms.PictureBox
    Friend WithEvents F43 As System.Windows.Forms.PictureBox
    Friend WithEvents F41 As System.Windows.Forms.PictureBox
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents CF47 As System.Windows.Forms.CheckBox
    Friend WithEvents CF46 As System.Windows.Forms.CheckBox
    Friend WithEvents CF45 As System.Windows.Forms.CheckBox
    Friend WithEvents CF44 As System.Windows.Forms.CheckBox
    Friend WithEvents CF43 As System.Windows.Forms.CheckBox
    Friend WithEvents CF42 As System.Windows.Forms.CheckBox
    Friend WithEvents CF41 As System.Windows.Forms.CheckBox
    Friend WithEvents BtnClose As System.Windows.Forms.Button
    Friend WithEvents lblHdng As System.Windows.Forms.Label
    Friend WithEvents F42 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BtnPrv As System.Windows.Forms.Button
    Friend WithEvents btnNxt As System.Windows.Forms.Button
End Class
