<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TF1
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
        Me.components = New System.ComponentModel.Container()
        Me.btnNxt = New System.Windows.Forms.Button()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.CN8 = New System.Windows.Forms.CheckBox()
        Me.CN7 = New System.Windows.Forms.CheckBox()
        Me.CN6 = New System.Windows.Forms.CheckBox()
        Me.CN5 = New System.Windows.Forms.CheckBox()
        Me.CN4 = New System.Windows.Forms.CheckBox()
        Me.CN3 = New System.Windows.Forms.CheckBox()
        Me.CN2 = New System.Windows.Forms.CheckBox()
        Me.CN1 = New System.Windows.Forms.CheckBox()
        Me.BtnClose = New System.Windows.Forms.Button()
        Me.lblHdng = New System.Windows.Forms.Label()
        Me.BtnPrv = New System.Windows.Forms.Button()
        Me.N6 = New System.Windows.Forms.PictureBox()
        Me.N4 = New System.Windows.Forms.PictureBox()
        Me.N8 = New System.Windows.Forms.PictureBox()
        Me.N7 = New System.Windows.Forms.PictureBox()
        Me.N5 = New System.Windows.Forms.PictureBox()
        Me.N3 = New System.Windows.Forms.PictureBox()
        Me.N2 = New System.Windows.Forms.PictureBox()
        Me.N1 = New System.Windows.Forms.PictureBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        CType(Me.N6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N1, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'CN8
        '
        Me.CN8.AutoSize = True
        Me.CN8.Location = New System.Drawing.Point(528, 391)
        Me.CN8.Name = "CN8"
        Me.CN8.Size = New System.Drawing.Size(15, 14)
        Me.CN8.TabIndex = 51
        Me.CN8.UseVisualStyleBackColor = True
        Me.CN8.Visible = False
        '
        'CN7
        '
        Me.CN7.AutoSize = True
        Me.CN7.Location = New System.Drawing.Point(355, 391)
        Me.CN7.Name = "CN7"
        Me.CN7.Size = New System.Drawing.Size(15, 14)
        Me.CN7.TabIndex = 50
        Me.CN7.UseVisualStyleBackColor = True
        Me.CN7.Visible = False
        '
        'CN6
        '
        Me.CN6.AutoSize = True
        Me.CN6.Location = New System.Drawing.Point(187, 391)
        Me.CN6.Name = "CN6"
        Me.CN6.Size = New System.Drawing.Size(15, 14)
        Me.CN6.TabIndex = 49
        Me.CN6.UseVisualStyleBackColor = True
        Me.CN6.Visible = False
        '
        'CN5
        '
        Me.CN5.AutoSize = True
        Me.CN5.Location = New System.Drawing.Point(19, 391)
        Me.CN5.Name = "CN5"
        Me.CN5.Size = New System.Drawing.Size(15, 14)
        Me.CN5.TabIndex = 48
        Me.CN5.UseVisualStyleBackColor = True
        Me.CN5.Visible = False
        '
        'CN4
        '
        Me.CN4.AutoSize = True
        Me.CN4.Location = New System.Drawing.Point(528, 193)
        Me.CN4.Name = "CN4"
        Me.CN4.Size = New System.Drawing.Size(15, 14)
        Me.CN4.TabIndex = 47
        Me.CN4.UseVisualStyleBackColor = True
        Me.CN4.Visible = False
        '
        'CN3
        '
        Me.CN3.AutoSize = True
        Me.CN3.Location = New System.Drawing.Point(355, 193)
        Me.CN3.Name = "CN3"
        Me.CN3.Size = New System.Drawing.Size(15, 14)
        Me.CN3.TabIndex = 46
        Me.CN3.UseVisualStyleBackColor = True
        Me.CN3.Visible = False
        '
        'CN2
        '
        Me.CN2.AutoSize = True
        Me.CN2.Location = New System.Drawing.Point(187, 193)
        Me.CN2.Name = "CN2"
        Me.CN2.Size = New System.Drawing.Size(15, 14)
        Me.CN2.TabIndex = 45
        Me.CN2.UseVisualStyleBackColor = True
        Me.CN2.Visible = False
        '
        'CN1
        '
        Me.CN1.AutoSize = True
        Me.CN1.Location = New System.Drawing.Point(19, 193)
        Me.CN1.Name = "CN1"
        Me.CN1.Size = New System.Drawing.Size(15, 14)
        Me.CN1.TabIndex = 44
        Me.CN1.UseVisualStyleBackColor = True
        Me.CN1.Visible = False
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
        'BtnPrv
        '
        Me.BtnPrv.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.BtnPrv.Font = New System.Drawing.Font("Comic Sans MS", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPrv.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.BtnPrv.Location = New System.Drawing.Point(7, 445)
        Me.BtnPrv.Name = "BtnPrv"
        Me.BtnPrv.Size = New System.Drawing.Size(69, 62)
        Me.BtnPrv.TabIndex = 66
        Me.BtnPrv.Text = "Fate Line"
        Me.BtnPrv.UseVisualStyleBackColor = False
        Me.BtnPrv.Visible = False
        '
        'N6
        '
        Me.N6.Image = My.Resources.Resources.N6
        Me.N6.Location = New System.Drawing.Point(205, 210)
        Me.N6.Name = "N6"
        Me.N6.Size = New System.Drawing.Size(140, 197)
        Me.N6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.N6.TabIndex = 34
        Me.N6.TabStop = False
        '
        'N4
        '
        Me.N4.Image = My.Resources.Resources.N4
        Me.N4.Location = New System.Drawing.Point(547, 8)
        Me.N4.Name = "N4"
        Me.N4.Size = New System.Drawing.Size(140, 199)
        Me.N4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.N4.TabIndex = 33
        Me.N4.TabStop = False
        '
        'N8
        '
        Me.N8.Image = My.Resources.Resources.N8
        Me.N8.Location = New System.Drawing.Point(547, 211)
        Me.N8.Name = "N8"
        Me.N8.Size = New System.Drawing.Size(140, 196)
        Me.N8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.N8.TabIndex = 32
        Me.N8.TabStop = False
        '
        'N7
        '
        Me.N7.Image = My.Resources.Resources.N7
        Me.N7.Location = New System.Drawing.Point(375, 210)
        Me.N7.Name = "N7"
        Me.N7.Size = New System.Drawing.Size(140, 197)
        Me.N7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.N7.TabIndex = 31
        Me.N7.TabStop = False
        '
        'N5
        '
        Me.N5.Image = My.Resources.Resources.N5
        Me.N5.Location = New System.Drawing.Point(36, 210)
        Me.N5.Name = "N5"
        Me.N5.Size = New System.Drawing.Size(140, 197)
        Me.N5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.N5.TabIndex = 30
        Me.N5.TabStop = False
        '
        'N3
        '
        Me.N3.Image = My.Resources.Resources.N3
        Me.N3.Location = New System.Drawing.Point(374, 12)
        Me.N3.Name = "N3"
        Me.N3.Size = New System.Drawing.Size(140, 195)
        Me.N3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.N3.TabIndex = 28
        Me.N3.TabStop = False
        '
        'N2
        '
        Me.N2.Image = My.Resources.Resources.N2
        Me.N2.Location = New System.Drawing.Point(205, 12)
        Me.N2.Name = "N2"
        Me.N2.Size = New System.Drawing.Size(140, 195)
        Me.N2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.N2.TabIndex = 27
        Me.N2.TabStop = False
        '
        'N1
        '
        Me.N1.Image = My.Resources.Resources.N1
        Me.N1.Location = New System.Drawing.Point(36, 12)
        Me.N1.Name = "N1"
        Me.N1.Size = New System.Drawing.Size(140, 195)
        Me.N1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.N1.TabIndex = 26
        Me.N1.TabStop = False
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
        Me.Label1.TabIndex = 67
        Me.Label1.Text = "Thumb/Finger"
        '
        'TF1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Bisque
        Me.ClientSize = New System.Drawing.Size(710, 510)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.BtnPrv)
        Me.Controls.Add(Me.lblHdng)
        Me.Controls.Add(Me.BtnClose)
        Me.Controls.Add(Me.CN8)
        Me.Controls.Add(Me.CN7)
        Me.Controls.Add(Me.CN6)
        Me.Controls.Add(Me.CN5)
        Me.Controls.Add(Me.CN4)
        Me.Controls.Add(Me.CN3)
        Me.Controls.Add(Me.CN2)
        Me.Controls.Add(Me.CN1)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.btnNxt)
        Me.Controls.Add(Me.N6)
        Me.Controls.Add(Me.N4)
        Me.Controls.Add(Me.N8)
        Me.Controls.Add(Me.N7)
        Me.Controls.Add(Me.N5)
        Me.Controls.Add(Me.N3)
        Me.Controls.Add(Me.N2)
        Me.Controls.Add(Me.N1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.Name = "TF1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " "
        CType(Me.N6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnNxt As System.Windows.Forms.Button
    Friend WithEvents N4 As System.Windows.Forms.PictureBox
    Friend WithEvents N8 As System.Windows.Forms.PictureBox
    Friend WithEvents N7 As System.Windows.Forms.PictureBox
    Friend WithEvents N5 As System.Windows.Forms.PictureBox
    Friend WithEvents N3 As System.Windows.Forms.PictureBox
    Friend WithEvents N1 As System.Windows.Forms.PictureBox
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents CN8 As System.Windows.Forms.CheckBox
    Friend WithEvents CN7 As System.Windows.Forms.CheckBox
    Friend WithEvents CN6 As System.Windows.Forms.CheckBox
    Friend WithEvents CN5 As System.Windows.Forms.CheckBox
    Friend WithEvents CN4 As System.Windows.Forms.CheckBox
    Friend WithEvents CN3 As System.Windows.Forms.CheckBox
    Friend WithEvents CN2 As System.Windows.Forms.CheckBox
    Friend WithEvents CN1 As System.Windows.Forms.CheckBox
    Friend WithEvents BtnClose As System.Windows.Forms.Button
    Friend WithEvents lblHdng As System.Windows.Forms.Label
    Friend WithEvents N2 As System.Windows.Forms.PictureBox
    Friend WithEvents BtnPrv As System.Windows.Forms.Button
    Friend WithEvents N6 As System.Windows.Forms.PictureBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
