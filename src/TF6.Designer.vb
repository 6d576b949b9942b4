<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TF6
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
        Me.CN48 = New System.Windows.Forms.CheckBox
        Me.CN47 = New System.Windows.Forms.CheckBox
        Me.CN46 = New System.Windows.Forms.CheckBox
        Me.CN45 = New System.Windows.Forms.CheckBox
        Me.CN44 = New System.Windows.Forms.CheckBox
        Me.CN43 = New System.Windows.Forms.CheckBox
        Me.CN42 = New System.Windows.Forms.CheckBox
        Me.CN41 = New System.Windows.Forms.CheckBox
        Me.BtnClose = New System.Windows.Forms.Button
        Me.lblHdng = New System.Windows.Forms.Label
        Me.N46 = New System.Windows.Forms.PictureBox
        Me.N44 = New System.Windows.Forms.PictureBox
        Me.N48 = New System.Windows.Forms.PictureBox
        Me.N47 = New System.Windows.Forms.PictureBox
        Me.N45 = New System.Windows.Forms.PictureBox
        Me.N43 = New System.Windows.Forms.PictureBox
        Me.N42 = New System.Windows.Forms.PictureBox
        Me.N41 = New System.Windows.Forms.PictureBox
        Me.btnNxt = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        CType(Me.N46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N41, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BtnPrv
        '
        Me.BtnPrv.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.BtnPrv.Location = New System.Drawing.Point(-1, 473)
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
        'CN48
        '
        Me.CN48.AutoSize = True
        Me.CN48.Location = New System.Drawing.Point(528, 391)
        Me.CN48.Name = "CN48"
        Me.CN48.Size = New System.Drawing.Size(15, 14)
        Me.CN48.TabIndex = 51
        Me.CN48.UseVisualStyleBackColor = True
        Me.CN48.Visible = False
        '
        'CN47
        '
        Me.CN47.AutoSize = True
        Me.CN47.Location = New System.Drawing.Point(355, 391)
        Me.CN47.Name = "CN47"
        Me.CN47.Size = New System.Drawing.Size(15, 14)
        Me.CN47.TabIndex = 50
        Me.CN47.UseVisualStyleBackColor = True
        Me.CN47.Visible = False
        '
        'CN46
        '
        Me.CN46.AutoSize = True
        Me.CN46.Location = New System.Drawing.Point(187, 391)
        Me.CN46.Name = "CN46"
        Me.CN46.Size = New System.Drawing.Size(15, 14)
        Me.CN46.TabIndex = 49
        Me.CN46.UseVisualStyleBackColor = True
        Me.CN46.Visible = False
        '
        'CN45
        '
        Me.CN45.AutoSize = True
        Me.CN45.Location = New System.Drawing.Point(19, 391)
        Me.CN45.Name = "CN45"
        Me.CN45.Size = New System.Drawing.Size(15, 14)
        Me.CN45.TabIndex = 48
        Me.CN45.UseVisualStyleBackColor = True
        Me.CN45.Visible = False
        '
        'CN44
        '
        Me.CN44.AutoSize = True
        Me.CN44.Location = New System.Drawing.Point(528, 193)
        Me.CN44.Name = "CN44"
        Me.CN44.Size = New System.Drawing.Size(15, 14)
        Me.CN44.TabIndex = 47
        Me.CN44.UseVisualStyleBackColor = True
        Me.CN44.Visible = False
        '
        'CN43
        '
        Me.CN43.AutoSize = True
        Me.CN43.Location = New System.Drawing.Point(355, 193)
        Me.CN43.Name = "CN43"
        Me.CN43.Size = New System.Drawing.Size(15, 14)
        Me.CN43.TabIndex = 46
        Me.CN43.UseVisualStyleBackColor = True
        Me.CN43.Visible = False
        '
        'CN42
        '
        Me.CN42.AutoSize = True
        Me.CN42.Location = New System.Drawing.Point(187, 193)
        Me.CN42.Name = "CN42"
        Me.CN42.Size = New System.Drawing.Size(15, 14)
        Me.CN42.TabIndex = 45
        Me.CN42.UseVisualStyleBackColor = True
        Me.CN42.Visible = False
        '
        'CN41
        '
        Me.CN41.AutoSize = True
        Me.CN41.Location = New System.Drawing.Point(19, 193)
        Me.CN41.Name = "CN41"
        Me.CN41.Size = New System.Drawing.Size(15, 14)
        Me.CN41.TabIndex = 44
        Me.CN41.UseVisualStyleBackColor = True
        Me.CN41.Visible = False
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
        'N46
        '
        Me.N46.Image = My.Resources.Resources.N46
        Me.N46.Location = New System.Drawing.Point(205, 213)
        Me.N46.Name = "N46"
        Me.N46.Size = New System.Drawing.Size(140, 195)
        Me.N46.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.N46.TabIndex = 34
        Me.N46.TabStop = False
        '
        'N44
        '
        Me.N44.Image = My.Resources.Resources.N44
        Me.N44.Location = New System.Drawing.Point(547, 12)
        Me.N44.Name = "N44"
        Me.N44.Size = New System.Drawing.Size(140, 195)
        Me.N44.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.N44.TabIndex = 33
        Me.N44.TabStop = False
        '
        'N48
        '
        Me.N48.Image = My.Resources.Resources.N48
        Me.N48.Location = New System.Drawing.Point(547, 213)
        Me.N48.Name = "N48"
        Me.N48.Size = New System.Drawing.Size(140, 195)
        Me.N48.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.N48.TabIndex = 32
        Me.N48.TabStop = False
        '
        'N47
        '
        Me.N47.Image = My.Resources.Resources.N47
        Me.N47.Location = New System.Drawing.Point(375, 213)
        Me.N47.Name = "N47"
        Me.N47.Size = New System.Drawing.Size(140, 195)
        Me.N47.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.N47.TabIndex = 31
        Me.N47.TabStop = False
        '
        'N45
        '
        Me.N45.Image = My.Resources.Resources.N45
        Me.N45.Location = New System.Drawing.Point(36, 213)
        Me.N45.Name = "N45"
        Me.N45.Size = New System.Drawing.Size(140, 195)
        Me.N45.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.N45.TabIndex = 30
        Me.N45.TabStop = False
        '
        'N43
        '
        Me.N43.Image = My.Resources.Resources.N43
        Me.N43.Location = New System.Drawing.Point(374, 12)
        Me.N43.Name = "N43"
        Me.N43.Size = New System.Drawing.Size(140, 195)
        Me.N43.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.N43.TabIndex = 28
        Me.N43.TabStop = False
        '
        'N42
        '
        Me.N42.Image = My.Resources.Resources.N42
        Me.N42.Location = New System.Drawing.Point(205, 12)
        Me.N42.Name = "N42"
        Me.N42.Size = New System.Drawing.Size(140, 195)
        Me.N42.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.N42.TabIndex = 27
        Me.N42.TabStop = False
        '
        'N41
        '
        Me.N41.Image = My.Resources.Resources.N41
        Me.N41.Location = New System.Drawing.Point(36, 12)
        Me.N41.Name = "N41"
        Me.N41.Size = New System.Drawing.Size(140, 195)
        Me.N41.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.N41.TabIndex = 26
        Me.N41.TabStop = False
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
        Me.Label1.TabIndex = 69
        Me.Label1.Text = "Thumb/Finger"
        '
        'TF6
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Bisque
        Me.ClientSize = New System.Drawing.Size(710, 512)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnNxt)
        Me.Controls.Add(Me.lblHdng)
        Me.Controls.Add(Me.BtnClose)
        Me.Controls.Add(Me.CN48)
        Me.Controls.Add(Me.CN47)
        Me.Controls.Add(Me.CN46)
        Me.Controls.Add(Me.CN45)
        Me.Controls.Add(Me.CN44)
        Me.Controls.Add(Me.CN43)
        Me.Controls.Add(Me.CN42)
        Me.Controls.Add(Me.CN41)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.BtnPrv)
        Me.Controls.Add(Me.N46)
        Me.Controls.Add(Me.N44)
        Me.Controls.Add(Me.N48)
        Me.Controls.Add(Me.N47)
        Me.Controls.Add(Me.N45)
        Me.Controls.Add(Me.N43)
        Me.Controls.Add(Me.N42)
        Me.Controls.Add(Me.N41)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.Name = "TF6"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " "
        CType(Me.N46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N41, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents N46 As System.Windows.Forms.PictureBox
    Friend WithEvents N44 As System.Windows.Forms.PictureBox
    Friend WithEvents N48 As System.Windows.Forms.PictureBox
    Friend WithEvents N47 As System.Windows.Forms.PictureBox
    Friend WithEvents N45 As System.Windows.Forms.PictureBox
    Friend WithEvents N43 As System.Windows.Forms.PictureBox
    Friend WithEvents N41 As System.Windows.Forms.PictureBox
    Friend WithEvents BtnPrv As System.Windows.Forms.Button
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents CN48 As System.Windows.Forms.CheckBox
    Friend WithEvents CN47 As System.Windows.Forms.CheckBox
    Friend WithEvents CN46 As System.Windows.Forms.CheckBox
    Friend WithEvents CN45 As System.Windows.Forms.CheckBox
    Friend WithEvents CN44 As System.Windows.Forms.CheckBox
    Friend WithEvents CN43 As System.Windows.Forms.CheckBox
    Friend WithEvents CN42 As System.Windows.Forms.CheckBox
    Friend WithEvents CN41 As System.Windows.Forms.CheckBox
    Friend WithEvents BtnClose As System.Windows.Forms.Button
    Friend WithEvents lblHdng As System.Windows.Forms.Label
    Friend WithEvents N42 As System.Windows.Forms.PictureBox
    Friend WithEvents btnNxt As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
