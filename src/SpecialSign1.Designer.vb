<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SpecialSign1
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
        Me.CP8 = New System.Windows.Forms.CheckBox
        Me.CP7 = New System.Windows.Forms.CheckBox
        Me.CP6 = New System.Windows.Forms.CheckBox
        Me.CP5 = New System.Windows.Forms.CheckBox
        Me.CP4 = New System.Windows.Forms.CheckBox
        Me.CP3 = New System.Windows.Forms.CheckBox
        Me.CP2 = New System.Windows.Forms.CheckBox
        Me.CP1 = New System.Windows.Forms.CheckBox
        Me.BtnClose = New System.Windows.Forms.Button
        Me.lblHdng = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.BtnPrv = New System.Windows.Forms.Button
        Me.P6 = New System.Windows.Forms.PictureBox
        Me.P4 = New System.Windows.Forms.PictureBox
        Me.P8 = New System.Windows.Forms.PictureBox
        Me.P7 = New System.Windows.Forms.PictureBox
        Me.P5 = New System.Windows.Forms.PictureBox
        Me.P3 = New System.Windows.Forms.PictureBox
        Me.P2 = New System.Windows.Forms.PictureBox
        Me.P1 = New System.Windows.Forms.PictureBox
        CType(Me.P6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P1, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'CP8
        '
        Me.CP8.AutoSize = True
        Me.CP8.Location = New System.Drawing.Point(528, 391)
        Me.CP8.Name = "CP8"
        Me.CP8.Size = New System.Drawing.Size(15, 14)
        Me.CP8.TabIndex = 51
        Me.CP8.UseVisualStyleBackColor = True
        Me.CP8.Visible = False
        '
        'CP7
        '
        Me.CP7.AutoSize = True
        Me.CP7.Location = New System.Drawing.Point(355, 391)
        Me.CP7.Name = "CP7"
        Me.CP7.Size = New System.Drawing.Size(15, 14)
        Me.CP7.TabIndex = 50
        Me.CP7.UseVisualStyleBackColor = True
        Me.CP7.Visible = False
        '
        'CP6
        '
        Me.CP6.AutoSize = True
        Me.CP6.Location = New System.Drawing.Point(187, 391)
        Me.CP6.Name = "CP6"
        Me.CP6.Size = New System.Drawing.Size(15, 14)
        Me.CP6.TabIndex = 49
        Me.CP6.UseVisualStyleBackColor = True
        Me.CP6.Visible = False
        '
        'CP5
        '
        Me.CP5.AutoSize = True
        Me.CP5.Location = New System.Drawing.Point(19, 391)
        Me.CP5.Name = "CP5"
        Me.CP5.Size = New System.Drawing.Size(15, 14)
        Me.CP5.TabIndex = 48
        Me.CP5.UseVisualStyleBackColor = True
        Me.CP5.Visible = False
        '
        'CP4
        '
        Me.CP4.AutoSize = True
        Me.CP4.Location = New System.Drawing.Point(528, 193)
        Me.CP4.Name = "CP4"
        Me.CP4.Size = New System.Drawing.Size(15, 14)
        Me.CP4.TabIndex = 47
        Me.CP4.UseVisualStyleBackColor = True
        Me.CP4.Visible = False
        '
        'CP3
        '
        Me.CP3.AutoSize = True
        Me.CP3.Location = New System.Drawing.Point(355, 193)
        Me.CP3.Name = "CP3"
        Me.CP3.Size = New System.Drawing.Size(15, 14)
        Me.CP3.TabIndex = 46
        Me.CP3.UseVisualStyleBackColor = True
        Me.CP3.Visible = False
        '
        'CP2
        '
        Me.CP2.AutoSize = True
        Me.CP2.Location = New System.Drawing.Point(187, 193)
        Me.CP2.Name = "CP2"
        Me.CP2.Size = New System.Drawing.Size(15, 14)
        Me.CP2.TabIndex = 45
        Me.CP2.UseVisualStyleBackColor = True
        Me.CP2.Visible = False
        '
        'CP1
        '
        Me.CP1.AutoSize = True
        Me.CP1.Location = New System.Drawing.Point(19, 193)
        Me.CP1.Name = "CP1"
        Me.CP1.Size = New System.Drawing.Size(15, 14)
        Me.CP1.TabIndex = 44
        Me.CP1.UseVisualStyleBackColor = True
        Me.CP1.Visible = False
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
        Me.Label1.Size = New System.Drawing.Size(80, 15)
        Me.Label1.TabIndex = 61
        Me.Label1.Text = "Special Sign"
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
        'P6
        '
        Me.P6.Image = My.Resources.Resources.spl6
        Me.P6.Location = New System.Drawing.Point(205, 210)
        Me.P6.Name = "P6"
        Me.P6.Size = New System.Drawing.Size(140, 197)
        Me.P6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.P6.TabIndex = 34
        Me.P6.TabStop = False
        '
        'P4
        '
        Me.P4.Image = My.Resources.Resources.spl4
        Me.P4.Location = New System.Drawing.Point(546, 8)
        Me.P4.Name = "P4"
        Me.P4.Size = New System.Drawing.Size(140, 199)
        Me.P4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.P4.TabIndex = 33
        Me.P4.TabStop = False
        '
        'P8
        '
        Me.P8.Image = My.Resources.Resources.spl8
        Me.P8.Location = New System.Drawing.Point(547, 211)
        Me.P8.Name = "P8"
        Me.P8.Size = New System.Drawing.Size(140, 196)
        Me.P8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.P8.TabIndex = 32
        Me.P8.TabStop = False
        '
        'P7
        '
        Me.P7.Image = My.Resources.Resources.spl7
        Me.P7.Location = New System.Drawing.Point(375, 210)
        Me.P7.Name = "P7"
        Me.P7.Size = New System.Drawing.Size(140, 197)
        Me.P7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.P7.TabIndex = 31
        Me.P7.TabStop = False
        '
        'P5
        '
        Me.P5.Image = My.Resources.Resources.spl5
        Me.P5.Location = New System.Drawing.Point(36, 210)
        Me.P5.Name = "P5"
        Me.P5.Size = New System.Drawing.Size(140, 197)
        Me.P5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.P5.TabIndex = 30
        Me.P5.TabStop = False
        '
        'P3
        '
        Me.P3.Image = My.Resources.Resources.spl3
        Me.P3.Location = New System.Drawing.Point(374, 12)
        Me.P3.Name = "P3"
        Me.P3.Size = New System.Drawing.Size(140, 195)
        Me.P3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.P3.TabIndex = 28
        Me.P3.TabStop = False
        '
        'P2
        '
        Me.P2.Image = My.Resources.Resources.spl2
        Me.P2.Location = New System.Drawing.Point(205, 12)
        Me.P2.Name = "P2"
        Me.P2.Size = New System.Drawing.Size(140, 195)
        Me.P2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.P2.TabIndex = 27
        Me.P2.TabStop = False
        '
        'P1
        '
        Me.P1.Image = My.Resources.Resources.spl1
        Me.P1.Location = New System.Drawing.Point(36, 12)
        Me.P1.Name = "P1"
        Me.P1.Size = New System.Drawing.Size(140, 195)
        Me.P1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.P1.TabIndex = 26
        Me.P1.TabStop = False
        '
        'SpecialSign1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Bisque
        Me.ClientSize = New System.Drawing.Size(710, 510)
        Me.Controls.Add(Me.BtnPrv)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblHdng)
        Me.Controls.Add(Me.BtnClose)
        Me.Controls.Add(Me.CP8)
        Me.Controls.Add(Me.CP7)
        Me.Controls.Add(Me.CP6)
        Me.Controls.Add(Me.CP5)
        Me.Controls.Add(Me.CP4)
        Me.Controls.Add(Me.CP3)
        Me.Controls.Add(Me.CP2)
        Me.Controls.Add(Me.CP1)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.btnNxt)
        Me.Controls.Add(Me.P6)
        Me.Controls.Add(Me.P4)
        Me.Controls.Add(Me.P8)
        Me.Controls.Add(Me.P7)
        Me.Controls.Add(Me.P5)
        Me.Controls.Add(Me.P3)
        Me.Controls.Add(Me.P2)
        Me.Controls.Add(Me.P1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.Name = "SpecialSign1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " "
        CType(Me.P6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnNxt As System.Windows.Forms.Button
    Friend WithEvents P4 As System.Windows.Forms.PictureBox
    Friend WithEvents P8 As System.Windows.Forms.PictureBox
    Friend WithEvents P7 As System.Windows.Forms.PictureBox
    Friend WithEvents P5 As System.Windows.Forms.PictureBox
    Friend WithEvents P3 As System.Windows.Forms.PictureBox
    Friend WithEvents P1 As System.Windows.Forms.PictureBox
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents CP8 As System.Windows.Forms.CheckBox
    Friend WithEvents CP7 As System.Windows.Forms.CheckBox
    Friend WithEvents CP6 As System.Windows.Forms.CheckBox
    Friend WithEvents CP5 As System.Windows.Forms.CheckBox
    Friend WithEvents CP4 As System.Windows.Forms.CheckBox
    Friend WithEvents CP3 As System.Windows.Forms.CheckBox
    Friend WithEvents CP2 As System.Windows.Forms.CheckBox
    Friend WithEvents CP1 As System.Windows.Forms.CheckBox
    Friend WithEvents BtnClose As System.Windows.Forms.Button
    Friend WithEvents lblHdng As System.Windows.Forms.Label
    Friend WithEvents P2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BtnPrv As System.Windows.Forms.Button
    Friend WithEvents P6 As System.Windows.Forms.PictureBox
End Class
