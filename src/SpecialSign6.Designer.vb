<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SpecialSign6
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
        Me.BtnPrv = New System.Windows.Forms.Button
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox
        Me.CL48 = New System.Windows.Forms.CheckBox
        Me.CL47 = New System.Windows.Forms.CheckBox
        Me.CL46 = New System.Windows.Forms.CheckBox
        Me.CL45 = New System.Windows.Forms.CheckBox
        Me.CL44 = New System.Windows.Forms.CheckBox
        Me.CL43 = New System.Windows.Forms.CheckBox
        Me.CL42 = New System.Windows.Forms.CheckBox
        Me.CL41 = New System.Windows.Forms.CheckBox
        Me.BtnClose = New System.Windows.Forms.Button
        Me.lblHdng = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.btnNxt = New System.Windows.Forms.Button
        Me.L46 = New System.Windows.Forms.PictureBox
        Me.L44 = New System.Windows.Forms.PictureBox
        Me.L48 = New System.Windows.Forms.PictureBox
        Me.L47 = New System.Windows.Forms.PictureBox
        Me.L45 = New System.Windows.Forms.PictureBox
        Me.L43 = New System.Windows.Forms.PictureBox
        Me.L42 = New System.Windows.Forms.PictureBox
        Me.L41 = New System.Windows.Forms.PictureBox
        CType(Me.L46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.L44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.L48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.L47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.L45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.L43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.L42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.L41, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'CL48
        '
        Me.CL48.AutoSize = True
        Me.CL48.Location = New System.Drawing.Point(528, 391)
        Me.CL48.Name = "CL48"
        Me.CL48.Size = New System.Drawing.Size(15, 14)
        Me.CL48.TabIndex = 51
        Me.CL48.UseVisualStyleBackColor = True
        Me.CL48.Visible = False
        '
        'CL47
        '
        Me.CL47.AutoSize = True
        Me.CL47.Location = New System.Drawing.Point(355, 391)
        Me.CL47.Name = "CL47"
        Me.CL47.Size = New System.Drawing.Size(15, 14)
        Me.CL47.TabIndex = 50
        Me.CL47.UseVisualStyleBackColor = True
        Me.CL47.Visible = False
        '
        'CL46
        '
        Me.CL46.AutoSize = True
        Me.CL46.Location = New System.Drawing.Point(187, 391)
        Me.CL46.Name = "CL46"
        Me.CL46.Size = New System.Drawing.Size(15, 14)
        Me.CL46.TabIndex = 49
        Me.CL46.UseVisualStyleBackColor = True
        Me.CL46.Visible = False
        '
        'CL45
        '
        Me.CL45.AutoSize = True
        Me.CL45.Location = New System.Drawing.Point(19, 391)
        Me.CL45.Name = "CL45"
        Me.CL45.Size = New System.Drawing.Size(15, 14)
        Me.CL45.TabIndex = 48
        Me.CL45.UseVisualStyleBackColor = True
        Me.CL45.Visible = False
        '
        'CL44
        '
        Me.CL44.AutoSize = True
        Me.CL44.Location = New System.Drawing.Point(528, 193)
        Me.CL44.Name = "CL44"
        Me.CL44.Size = New System.Drawing.Size(15, 14)
        Me.CL44.TabIndex = 47
        Me.CL44.UseVisualStyleBackColor = True
        Me.CL44.Visible = False
        '
        'CL43
        '
        Me.CL43.AutoSize = True
        Me.CL43.Location = New System.Drawing.Point(355, 193)
        Me.CL43.Name = "CL43"
        Me.CL43.Size = New System.Drawing.Size(15, 14)
        Me.CL43.TabIndex = 46
        Me.CL43.UseVisualStyleBackColor = True
        Me.CL43.Visible = False
        '
        'CL42
        '
        Me.CL42.AutoSize = True
        Me.CL42.Location = New System.Drawing.Point(187, 193)
        Me.CL42.Name = "CL42"
        Me.CL42.Size = New System.Drawing.Size(15, 14)
        Me.CL42.TabIndex = 45
        Me.CL42.UseVisualStyleBackColor = True
        Me.CL42.Visible = False
        '
        'CL41
        '
        Me.CL41.AutoSize = True
        Me.CL41.Location = New System.Drawing.Point(19, 193)
        Me.CL41.Name = "CL41"
        Me.CL41.Size = New System.Drawing.Size(15, 14)
        Me.CL41.TabIndex = 44
        Me.CL41.UseVisualStyleBackColor = True
        Me.CL41.Visible = False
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
        Me.Label1.Size = New System.Drawing.Size(90, 17)
        Me.Label1.TabIndex = 61
        Me.Label1.Text = "Special Sign"
        '
        'btnNxt
        '
        Me.btnNxt.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btnNxt.Location = New System.Drawing.Point(646, 473)
        Me.btnNxt.Name = "btnNxt"
        Me.btnNxt.Size = New System.Drawing.Size(62, 23)
        Me.btnNxt.TabIndex = 68
        Me.btnNxt.Text = "Next >"
        Me.btnNxt.UseVisualStyleBackColor = False
        Me.btnNxt.Visible = False
        '
        'L46
        '
        Me.L46.Image = My.Resources.Resources.spl46
        Me.L46.Location = New System.Drawing.Point(205, 213)
        Me.L46.Name = "L46"
        Me.L46.Size = New System.Drawing.Size(140, 195)
        Me.L46.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.L46.TabIndex = 34
        Me.L46.TabStop = False
        '
        'L44
        '
        Me.L44.Image = My.Resources.Resources.spl44
        Me.L44.Location = New System.Drawing.Point(547, 12)
        Me.L44.Name = "L44"
        Me.L44.Size = New System.Drawing.Size(140, 195)
        Me.L44.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.L44.TabIndex = 33
        Me.L44.TabStop = False
        '
        'L48
        '
        Me.L48.Image = My.Resources.Resources.spl48
        Me.L48.Location = New System.Drawing.Point(547, 213)
        Me.L48.Name = "L48"
        Me.L48.Size = New System.Drawing.Size(140, 195)
        Me.L48.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.L48.TabIndex = 32
        Me.L48.TabStop = False
        '
        'L47
        '
        Me.L47.Image = My.Resources.Resources.spl47
        Me.L47.Location = New System.Drawing.Point(375, 213)
        Me.L47.Name = "L47"
        Me.L47.Size = New System.Drawing.Size(140, 195)
        Me.L47.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.L47.TabIndex = 31
        Me.L47.TabStop = False
        '
        'L45
        '
        Me.L45.Image = My.Resources.Resources.spl45
        Me.L45.Location = New System.Drawing.Point(36, 213)
        Me.L45.Name = "L45"
        Me.L45.Size = New System.Drawing.Size(140, 195)
        Me.L45.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.L45.TabIndex = 30
        Me.L45.TabStop = False
        '
        'L43
        '
        Me.L43.Image = My.Resources.Resources.spl43
        Me.L43.Location = New System.Drawing.Point(374, 12)
        Me.L43.Name = "L43"
        Me.L43.Size = New System.Drawing.Size(140, 195)
        Me.L43.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.L43.TabIndex = 28
        Me.L43.TabStop = False
        '
        'L42
        '
        Me.L42.Image = My.Resources.Resources.spl42
        Me.L42.Location = New System.Drawing.Point(205, 12)
        Me.L42.Name = "L42"
        Me.L42.Size = New System.Drawing.Size(140, 195)
        Me.L42.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.L42.TabIndex = 27
        Me.L42.TabStop = False
        '
        'L41
        '
        Me.L41.Image = My.Resources.Resources.spl41
        Me.L41.Location = New System.Drawing.Point(36, 12)
        Me.L41.Name = "L41"
        Me.L41.Size = New System.Drawing.Size(140, 195)
        Me.L41.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.L41.TabIndex = 26
        Me.L41.TabStop = False
        '
        'SpecialSign6
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Bisque
        Me.ClientSize = New System.Drawing.Size(710, 512)
        Me.Controls.Add(Me.btnNxt)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblHdng)
        Me.Controls.Add(Me.BtnClose)
        Me.Controls.Add(Me.CL48)
        Me.Controls.Add(Me.CL47)
        Me.Controls.Add(Me.CL46)
        Me.Controls.Add(Me.CL45)
        Me.Controls.Add(Me.CL44)
        Me.Controls.Add(Me.CL43)
        Me.Controls.Add(Me.CL42)
        Me.Controls.Add(Me.CL41)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.BtnPrv)
        Me.Controls.Add(Me.L46)
        Me.Controls.Add(Me.L44)
        Me.Controls.Add(Me.L48)
        Me.Controls.Add(Me.L47)
        Me.Controls.Add(Me.L45)
        Me.Controls.Add(Me.L43)
        Me.Controls.Add(Me.L42)
        Me.Controls.Add(Me.L41)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.Name = "SpecialSign6"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " "
        CType(Me.L46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.L44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.L48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.L47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.L45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.L43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.L42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.L41, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents L46 As System.Windows.Forms.PictureBox
    Friend WithEvents L44 As System.Windows.Forms.PictureBox
    Friend WithEvents L48 As System.Windows.Forms.PictureBox
    Friend WithEvents L47 As System.Windows.Forms.PictureBox
    Friend WithEvents L45 As System.Windows.Forms.PictureBox
    Friend WithEvents L43 As System.Windows.Forms.PictureBox
    Friend WithEvents L41 As System.Windows.Forms.PictureBox
    Friend WithEvents BtnPrv As System.Windows.Forms.Button
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents CL48 As System.Windows.Forms.CheckBox
    Friend WithEvents CL47 As System.Windows.Forms.CheckBox
    Friend WithEvents CL46 As System.Windows.Forms.CheckBox
    Friend WithEvents CL45 As System.Windows.Forms.CheckBox
    Friend WithEvents CL44 As System.Windows.Forms.CheckBox
    Friend WithEvents CL43 As System.Windows.Forms.CheckBox
    Friend WithEvents CL42 As System.Windows.Forms.CheckBox
    Friend WithEvents CL41 As System.Windows.Forms.CheckBox
    Friend WithEvents BtnClose As System.Windows.Forms.Button
    Friend WithEvents lblHdng As System.Windows.Forms.Label
    Friend WithEvents L42 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnNxt As System.Windows.Forms.Button
End Class
