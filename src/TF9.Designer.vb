<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TF9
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
        Me.CN72 = New System.Windows.Forms.CheckBox()
        Me.CN71 = New System.Windows.Forms.CheckBox()
        Me.CN70 = New System.Windows.Forms.CheckBox()
        Me.CN69 = New System.Windows.Forms.CheckBox()
        Me.CN68 = New System.Windows.Forms.CheckBox()
        Me.CN67 = New System.Windows.Forms.CheckBox()
        Me.CN66 = New System.Windows.Forms.CheckBox()
        Me.CN65 = New System.Windows.Forms.CheckBox()
        Me.BtnClose = New System.Windows.Forms.Button()
        Me.lblHdng = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.BtnPrv = New System.Windows.Forms.Button()
        Me.N70 = New System.Windows.Forms.PictureBox()
        Me.N68 = New System.Windows.Forms.PictureBox()
        Me.N72 = New System.Windows.Forms.PictureBox()
        Me.N71 = New System.Windows.Forms.PictureBox()
        Me.N69 = New System.Windows.Forms.PictureBox()
        Me.N67 = New System.Windows.Forms.PictureBox()
        Me.N66 = New System.Windows.Forms.PictureBox()
        Me.N65 = New System.Windows.Forms.PictureBox()
        CType(Me.N70, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N68, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N72, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N71, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N69, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N67, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N66, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N65, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'CN72
        '
        Me.CN72.AutoSize = True
        Me.CN72.Location = New System.Drawing.Point(528, 391)
        Me.CN72.Name = "CN72"
        Me.CN72.Size = New System.Drawing.Size(15, 14)
        Me.CN72.TabIndex = 51
        Me.CN72.UseVisualStyleBackColor = True
        Me.CN72.Visible = False
        '
        'CN71
        '
        Me.CN71.AutoSize = True
        Me.CN71.Location = New System.Drawing.Point(355, 391)
        Me.CN71.Name = "CN71"
        Me.CN71.Size = New System.Drawing.Size(15, 14)
        Me.CN71.TabIndex = 50
        Me.CN71.UseVisualStyleBackColor = True
        Me.CN71.Visible = False
        '
        'CN70
        '
        Me.CN70.AutoSize = True
        Me.CN70.Location = New System.Drawing.Point(187, 391)
        Me.CN70.Name = "CN70"
        Me.CN70.Size = New System.Drawing.Size(15, 14)
        Me.CN70.TabIndex = 49
        Me.CN70.UseVisualStyleBackColor = True
        Me.CN70.Visible = False
        '
        'CN69
        '
        Me.CN69.AutoSize = True
        Me.CN69.Location = New System.Drawing.Point(19, 391)
        Me.CN69.Name = "CN69"
        Me.CN69.Size = New System.Drawing.Size(15, 14)
        Me.CN69.TabIndex = 48
        Me.CN69.UseVisualStyleBackColor = True
        Me.CN69.Visible = False
        '
        'CN68
        '
        Me.CN68.AutoSize = True
        Me.CN68.Location = New System.Drawing.Point(528, 193)
        Me.CN68.Name = "CN68"
        Me.CN68.Size = New System.Drawing.Size(15, 14)
        Me.CN68.TabIndex = 47
        Me.CN68.UseVisualStyleBackColor = True
        Me.CN68.Visible = False
        '
        'CN67
        '
        Me.CN67.AutoSize = True
        Me.CN67.Location = New System.Drawing.Point(355, 193)
        Me.CN67.Name = "CN67"
        Me.CN67.Size = New System.Drawing.Size(15, 14)
        Me.CN67.TabIndex = 46
        Me.CN67.UseVisualStyleBackColor = True
        Me.CN67.Visible = False
        '
        'CN66
        '
        Me.CN66.AutoSize = True
        Me.CN66.Location = New System.Drawing.Point(187, 193)
        Me.CN66.Name = "CN66"
        Me.CN66.Size = New System.Drawing.Size(15, 14)
        Me.CN66.TabIndex = 45
        Me.CN66.UseVisualStyleBackColor = True
        Me.CN66.Visible = False
        '
        'CN65
        '
        Me.CN65.AutoSize = True
        Me.CN65.Location = New System.Drawing.Point(19, 193)
        Me.CN65.Name = "CN65"
        Me.CN65.Size = New System.Drawing.Size(15, 14)
        Me.CN65.TabIndex = 44
        Me.CN65.UseVisualStyleBackColor = True
        Me.CN65.Visible = False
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
        'N70
        '
        Me.N70.Image = Global.Palm_Master.My.Resources.Resources.N70
        Me.N70.Location = New System.Drawing.Point(205, 210)
        Me.N70.Name = "N70"
        Me.N70.Size = New System.Drawing.Size(140, 197)
        Me.N70.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.N70.TabIndex = 34
        Me.N70.TabStop = False
        '
        'N68
        '
        Me.N68.Image = Global.Palm_Master.My.Resources.Resources.N68
        Me.N68.Location = New System.Drawing.Point(547, 8)
        Me.N68.Name = "N68"
        Me.N68.Size = New System.Drawing.Size(140, 199)
        Me.N68.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.N68.TabIndex = 33
        Me.N68.TabStop = False
        '
        'N72
        '
        Me.N72.Image = Global.Palm_Master.My.Resources.Resources.N72
        Me.N72.Location = New System.Drawing.Point(547, 211)
        Me.N72.Name = "N72"
        Me.N72.Size = New System.Drawing.Size(140, 196)
        Me.N72.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.N72.TabIndex = 32
        Me.N72.TabStop = False
        '
        'N71
        '
        Me.N71.Image = Global.Palm_Master.My.Resources.Resources.N71
        Me.N71.Location = New System.Drawing.Point(375, 210)
        Me.N71.Name = "N71"
        Me.N71.Size = New System.Drawing.Size(140, 197)
        Me.N71.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.N71.TabIndex = 31
        Me.N71.TabStop = False
        '
        'N69
        '
        Me.N69.Image = Global.Palm_Master.My.Resources.Resources.N69
        Me.N69.Location = New System.Drawing.Point(36, 210)
        Me.N69.Name = "N69"
        Me.N69.Size = New System.Drawing.Size(140, 197)
        Me.N69.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.N69.TabIndex = 30
        Me.N69.TabStop = False
        '
        'N67
        '
        Me.N67.Image = Global.Palm_Master.My.Resources.Resources.N67
        Me.N67.Location = New System.Drawing.Point(374, 12)
        Me.N67.Name = "N67"
        Me.N67.Size = New System.Drawing.Size(140, 195)
        Me.N67.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.N67.TabIndex = 28
        Me.N67.TabStop = False
        '
        'N66
        '
        Me.N66.Image = Global.Palm_Master.My.Resources.Resources.N66
        Me.N66.Location = New System.Drawing.Point(205, 12)
        Me.N66.Name = "N66"
        Me.N66.Size = New System.Drawing.Size(140, 195)
        Me.N66.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.N66.TabIndex = 27
        Me.N66.TabStop = False
        '
        'N65
        '
        Me.N65.Image = Global.Palm_Master.My.Resources.Resources.N65
        Me.N65.Location = New System.Drawing.Point(36, 12)
        Me.N65.Name = "N65"
        Me.N65.Size = New System.Drawing.Size(140, 195)
        Me.N65.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.N65.TabIndex = 26
        Me.N65.TabStop = False
        '
        'TF9
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Bisque
        Me.ClientSize = New System.Drawing.Size(710, 510)
        Me.Controls.Add(Me.BtnPrv)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblHdng)
        Me.Controls.Add(Me.BtnClose)
        Me.Controls.Add(Me.CN72)
        Me.Controls.Add(Me.CN71)
        Me.Controls.Add(Me.CN70)
        Me.Controls.Add(Me.CN69)
        Me.Controls.Add(Me.CN68)
        Me.Controls.Add(Me.CN67)
        Me.Controls.Add(Me.CN66)
        Me.Controls.Add(Me.CN65)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.btnNxt)
        Me.Controls.Add(Me.N70)
        Me.Controls.Add(Me.N68)
        Me.Controls.Add(Me.N72)
        Me.Controls.Add(Me.N71)
        Me.Controls.Add(Me.N69)
        Me.Controls.Add(Me.N67)
        Me.Controls.Add(Me.N66)
        Me.Controls.Add(Me.N65)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.Name = "TF9"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " "
        CType(Me.N70, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N68, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N72, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N71, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N69, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N67, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N66, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N65, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnNxt As System.Windows.Forms.Button
    Friend WithEvents N70 As System.Windows.Forms.PictureBox
    Friend WithEvents N68 As System.Windows.Forms.PictureBox
    Friend WithEvents N72 As System.Windows.Forms.PictureBox
    Friend WithEvents N71 As System.Windows.Forms.PictureBox
    Friend WithEvents N69 As System.Windows.Forms.PictureBox
    Friend WithEvents N67 As System.Windows.Forms.PictureBox
    Friend WithEvents N65 As System.Windows.Forms.PictureBox
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents CN72 As System.Windows.Forms.CheckBox
    Friend WithEvents CN71 As System.Windows.Forms.CheckBox
    Friend WithEvents CN70 As System.Windows.Forms.CheckBox
    Friend WithEvents CN69 As System.Windows.Forms.CheckBox
    Friend WithEvents CN68 As System.Windows.Forms.CheckBox
    Friend WithEvents CN67 As System.Windows.Forms.CheckBox
    Friend WithEvents CN66 As System.Windows.Forms.CheckBox
    Friend WithEvents CN65 As System.Windows.Forms.CheckBox
    Friend WithEvents BtnClose As System.Windows.Forms.Button
    Friend WithEvents lblHdng As System.Windows.Forms.Label
    Friend WithEvents N66 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BtnPrv As System.Windows.Forms.Button
End Class
