<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Yog6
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
        Me.BtnPrv = New System.Windows.Forms.Button()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.CC48 = New System.Windows.Forms.CheckBox()
        Me.CC47 = New System.Windows.Forms.CheckBox()
        Me.CC46 = New System.Windows.Forms.CheckBox()
        Me.CC45 = New System.Windows.Forms.CheckBox()
        Me.CC44 = New System.Windows.Forms.CheckBox()
        Me.CC43 = New System.Windows.Forms.CheckBox()
        Me.CC42 = New System.Windows.Forms.CheckBox()
        Me.CC41 = New System.Windows.Forms.CheckBox()
        Me.BtnClose = New System.Windows.Forms.Button()
        Me.lblHdng = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.C46 = New System.Windows.Forms.PictureBox()
        Me.C44 = New System.Windows.Forms.PictureBox()
        Me.C48 = New System.Windows.Forms.PictureBox()
        Me.C47 = New System.Windows.Forms.PictureBox()
        Me.C45 = New System.Windows.Forms.PictureBox()
        Me.C43 = New System.Windows.Forms.PictureBox()
        Me.C42 = New System.Windows.Forms.PictureBox()
        Me.C41 = New System.Windows.Forms.PictureBox()
        Me.btnNxt = New System.Windows.Forms.Button()
        CType(Me.C46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C41, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BtnPrv
        '
        Me.BtnPrv.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.BtnPrv.Location = New System.Drawing.Point(3, 477)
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
        'CC48
        '
        Me.CC48.AutoSize = True
        Me.CC48.Location = New System.Drawing.Point(528, 391)
        Me.CC48.Name = "CC48"
        Me.CC48.Size = New System.Drawing.Size(15, 14)
        Me.CC48.TabIndex = 51
        Me.CC48.UseVisualStyleBackColor = True
        Me.CC48.Visible = False
        '
        'CC47
        '
        Me.CC47.AutoSize = True
        Me.CC47.Location = New System.Drawing.Point(355, 391)
        Me.CC47.Name = "CC47"
        Me.CC47.Size = New System.Drawing.Size(15, 14)
        Me.CC47.TabIndex = 50
        Me.CC47.UseVisualStyleBackColor = True
        Me.CC47.Visible = False
        '
        'CC46
        '
        Me.CC46.AutoSize = True
        Me.CC46.Location = New System.Drawing.Point(187, 391)
        Me.CC46.Name = "CC46"
        Me.CC46.Size = New System.Drawing.Size(15, 14)
        Me.CC46.TabIndex = 49
        Me.CC46.UseVisualStyleBackColor = True
        Me.CC46.Visible = False
        '
        'CC45
        '
        Me.CC45.AutoSize = True
        Me.CC45.Location = New System.Drawing.Point(19, 391)
        Me.CC45.Name = "CC45"
        Me.CC45.Size = New System.Drawing.Size(15, 14)
        Me.CC45.TabIndex = 48
        Me.CC45.UseVisualStyleBackColor = True
        Me.CC45.Visible = False
        '
        'CC44
        '
        Me.CC44.AutoSize = True
        Me.CC44.Location = New System.Drawing.Point(528, 193)
        Me.CC44.Name = "CC44"
        Me.CC44.Size = New System.Drawing.Size(15, 14)
        Me.CC44.TabIndex = 47
        Me.CC44.UseVisualStyleBackColor = True
        Me.CC44.Visible = False
        '
        'CC43
        '
        Me.CC43.AutoSize = True
        Me.CC43.Location = New System.Drawing.Point(355, 193)
        Me.CC43.Name = "CC43"
        Me.CC43.Size = New System.Drawing.Size(15, 14)
        Me.CC43.TabIndex = 46
        Me.CC43.UseVisualStyleBackColor = True
        Me.CC43.Visible = False
        '
        'CC42
        '
        Me.CC42.AutoSize = True
        Me.CC42.Location = New System.Drawing.Point(187, 193)
        Me.CC42.Name = "CC42"
        Me.CC42.Size = New System.Drawing.Size(15, 14)
        Me.CC42.TabIndex = 45
        Me.CC42.UseVisualStyleBackColor = True
        Me.CC42.Visible = False
        '
        'CC41
        '
        Me.CC41.AutoSize = True
        Me.CC41.Location = New System.Drawing.Point(19, 193)
        Me.CC41.Name = "CC41"
        Me.CC41.Size = New System.Drawing.Size(15, 14)
        Me.CC41.TabIndex = 44
        Me.CC41.UseVisualStyleBackColor = True
        Me.CC41.Visible = False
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
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Gray
        Me.Label1.Location = New System.Drawing.Point(4, 4)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(41, 17)
        Me.Label1.TabIndex = 61
        Me.Label1.Text = "Yog" & ChrW(160) & ChrW(160)
        '
        'C46
        '
        Me.C46.Image = Global.Palm_Master.My.Resources.Resources.G46
        Me.C46.Location = New System.Drawing.Point(205, 213)
        Me.C46.Name = "C46"
        Me.C46.Size = New System.Drawing.Size(140, 195)
        Me.C46.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C46.TabIndex = 34
        Me.C46.TabStop = False
        '
        'C44
        '
        Me.C44.Image = Global.Palm_Master.My.Resources.Resources.G44
        Me.C44.Location = New System.Drawing.Point(547, 12)
        Me.C44.Name = "C44"
        Me.C44.Size = New System.Drawing.Size(140, 195)
        Me.C44.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C44.TabIndex = 33
        Me.C44.TabStop = False
        '
        'C48
        '
        Me.C48.Image = Global.Palm_Master.My.Resources.Resources.G48
        Me.C48.Location = New System.Drawing.Point(547, 213)
        Me.C48.Name = "C48"
        Me.C48.Size = New System.Drawing.Size(140, 195)
        Me.C48.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C48.TabIndex = 32
        Me.C48.TabStop = False
        '
        'C47
        '
        Me.C47.Image = Global.Palm_Master.My.Resources.Resources.G47
        Me.C47.Location = New System.Drawing.Point(375, 213)
        Me.C47.Name = "C47"
        Me.C47.Size = New System.Drawing.Size(140, 195)
        Me.C47.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C47.TabIndex = 31
        Me.C47.TabStop = False
        '
        'C45
        '
        Me.C45.Image = Global.Palm_Master.My.Resources.Resources.G45
        Me.C45.Location = New System.Drawing.Point(36, 213)
        Me.C45.Name = "C45"
        Me.C45.Size = New System.Drawing.Size(140, 195)
        Me.C45.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C45.TabIndex = 30
        Me.C45.TabStop = False
        '
        'C43
        '
        Me.C43.Image = Global.Palm_Master.My.Resources.Resources.G43
        Me.C43.Location = New System.Drawing.Point(374, 12)
        Me.C43.Name = "C43"
        Me.C43.Size = New System.Drawing.Size(140, 195)
        Me.C43.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C43.TabIndex = 28
        Me.C43.TabStop = False
        '
        'C42
        '
        Me.C42.Image = Global.Palm_Master.My.Resources.Resources.G42
        Me.C42.Location = New System.Drawing.Point(205, 12)
        Me.C42.Name = "C42"
        Me.C42.Size = New System.Drawing.Size(140, 195)
        Me.C42.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C42.TabIndex = 27
        Me.C42.TabStop = False
        '
        'C41
        '
        Me.C41.Image = Global.Palm_Master.My.Resources.Resources.G41
        Me.C41.Location = New System.Drawing.Point(36, 12)
        Me.C41.Name = "C41"
        Me.C41.Size = New System.Drawing.Size(140, 195)
        Me.C41.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C41.TabIndex = 26
        Me.C41.TabStop = False
        '
        'btnNxt
        '
        Me.btnNxt.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btnNxt.Location = New System.Drawing.Point(648, 477)
        Me.btnNxt.Name = "btnNxt"
        Me.btnNxt.Size = New System.Drawing.Size(62, 23)
        Me.btnNxt.TabIndex = 68
        Me.btnNxt.Text = "Next >"
        Me.btnNxt.UseVisualStyleBackColor = False
        '
        'Yog6
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Bisque
        Me.ClientSize = New System.Drawing.Size(710, 512)
        Me.Controls.Add(Me.btnNxt)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblHdng)
        Me.Controls.Add(Me.BtnClose)
        Me.Controls.Add(Me.CC48)
        Me.Controls.Add(Me.CC47)
        Me.Controls.Add(Me.CC46)
        Me.Controls.Add(Me.CC45)
        Me.Controls.Add(Me.CC44)
        Me.Controls.Add(Me.CC43)
        Me.Controls.Add(Me.CC42)
        Me.Controls.Add(Me.CC41)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.BtnPrv)
        Me.Controls.Add(Me.C46)
        Me.Controls.Add(Me.C44)
        Me.Controls.Add(Me.C48)
        Me.Controls.Add(Me.C47)
        Me.Controls.Add(Me.C45)
        Me.Controls.Add(Me.C43)
        Me.Controls.Add(Me.C42)
        Me.Controls.Add(Me.C41)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.Name = "Yog6"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.C46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C41, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents C46 As System.Windows.Forms.PictureBox
    Friend WithEvents C44 As System.Windows.Forms.PictureBox
    Friend WithEvents C48 As System.Windows.Forms.PictureBox
    Friend WithEvents C47 As System.Windows.Forms.PictureBox
    Friend WithEvents C45 As System.Windows.Forms.PictureBox
    Friend WithEvents C43 As System.Windows.Forms.PictureBox
    Friend WithEvents C41 As System.Windows.Forms.PictureBox
    Friend WithEvents BtnPrv As System.Windows.Forms.Button
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents CC48 As System.Windows.Forms.CheckBox
    Friend WithEvents CC47 As System.Windows.Forms.CheckBox
    Friend WithEvents CC46 As System.Windows.Forms.CheckBox
    Friend WithEvents CC45 As System.Windows.Forms.CheckBox
    Friend WithEvents CC44 As System.Windows.Forms.CheckBox
    Friend WithEvents CC43 As System.Windows.Forms.CheckBox
    Friend WithEvents CC42 As System.Windows.Forms.CheckBox
    Friend WithEvents CC41 As System.Windows.Forms.CheckBox
    Friend WithEvents BtnClose As System.Windows.Forms.Button
    Friend WithEvents lblHdng As System.Windows.Forms.Label
    Friend WithEvents C42 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnNxt As System.Windows.Forms.Button
End Class
