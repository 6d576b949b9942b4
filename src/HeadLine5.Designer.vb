<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class HeadLine5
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
        Me.BtnPrv = New System.Windows.Forms.Button
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox
        Me.CH40 = New System.Windows.Forms.CheckBox
        Me.CH39 = New System.Windows.Forms.CheckBox
        Me.CH38 = New System.Windows.Forms.CheckBox
        Me.CH37 = New System.Windows.Forms.CheckBox
        Me.CH36 = New System.Windows.Forms.CheckBox
        Me.CH35 = New System.Windows.Forms.CheckBox
        Me.CH34 = New System.Windows.Forms.CheckBox
        Me.CH33 = New System.Windows.Forms.CheckBox
        Me.BtnClose = New System.Windows.Forms.Button
        Me.lblHdng = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.H38 = New System.Windows.Forms.PictureBox
        Me.H36 = New System.Windows.Forms.PictureBox
        Me.H40 = New System.Windows.Forms.PictureBox
        Me.H39 = New System.Windows.Forms.PictureBox
        Me.H37 = New System.Windows.Forms.PictureBox
        Me.H35 = New System.Windows.Forms.PictureBox
        Me.H34 = New System.Windows.Forms.PictureBox
        Me.H33 = New System.Windows.Forms.PictureBox
        CType(Me.H38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.H36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.H40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.H39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.H37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.H35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.H34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.H33, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'BtnPrv
        '
        Me.BtnPrv.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.BtnPrv.Location = New System.Drawing.Point(-1, 471)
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
        Me.RichTextBox1.Location = New System.Drawing.Point(78, 429)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.ReadOnly = True
        Me.RichTextBox1.Size = New System.Drawing.Size(564, 74)
        Me.RichTextBox1.TabIndex = 37
        Me.RichTextBox1.Text = ""
        '
        'CH40
        '
        Me.CH40.AutoSize = True
        Me.CH40.Location = New System.Drawing.Point(528, 391)
        Me.CH40.Name = "CH40"
        Me.CH40.Size = New System.Drawing.Size(15, 14)
        Me.CH40.TabIndex = 51
        Me.CH40.UseVisualStyleBackColor = True
        Me.CH40.Visible = False
        '
        'CH39
        '
        Me.CH39.AutoSize = True
        Me.CH39.Location = New System.Drawing.Point(355, 391)
        Me.CH39.Name = "CH39"
        Me.CH39.Size = New System.Drawing.Size(15, 14)
        Me.CH39.TabIndex = 50
        Me.CH39.UseVisualStyleBackColor = True
        Me.CH39.Visible = False
        '
        'CH38
        '
        Me.CH38.AutoSize = True
        Me.CH38.Location = New System.Drawing.Point(187, 391)
        Me.CH38.Name = "CH38"
        Me.CH38.Size = New System.Drawing.Size(15, 14)
        Me.CH38.TabIndex = 49
        Me.CH38.UseVisualStyleBackColor = True
        Me.CH38.Visible = False
        '
        'CH37
        '
        Me.CH37.AutoSize = True
        Me.CH37.Location = New System.Drawing.Point(19, 391)
        Me.CH37.Name = "CH37"
        Me.CH37.Size = New System.Drawing.Size(15, 14)
        Me.CH37.TabIndex = 48
        Me.CH37.UseVisualStyleBackColor = True
        Me.CH37.Visible = False
        '
        'CH36
        '
        Me.CH36.AutoSize = True
        Me.CH36.Location = New System.Drawing.Point(528, 193)
        Me.CH36.Name = "CH36"
        Me.CH36.Size = New System.Drawing.Size(15, 14)
        Me.CH36.TabIndex = 47
        Me.CH36.UseVisualStyleBackColor = True
        Me.CH36.Visible = False
        '
        'CH35
        '
        Me.CH35.AutoSize = True
        Me.CH35.Location = New System.Drawing.Point(355, 193)
        Me.CH35.Name = "CH35"
        Me.CH35.Size = New System.Drawing.Size(15, 14)
        Me.CH35.TabIndex = 46
        Me.CH35.UseVisualStyleBackColor = True
        Me.CH35.Visible = False
        '
        'CH34
        '
        Me.CH34.AutoSize = True
        Me.CH34.Location = New System.Drawing.Point(187, 193)
        Me.CH34.Name = "CH34"
        Me.CH34.Size = New System.Drawing.Size(15, 14)
        Me.CH34.TabIndex = 45
        Me.CH34.UseVisualStyleBackColor = True
        Me.CH34.Visible = False
        '
        'CH33
        '
        Me.CH33.AutoSize = True
        Me.CH33.Location = New System.Drawing.Point(19, 193)
        Me.CH33.Name = "CH33"
        Me.CH33.Size = New System.Drawing.Size(15, 14)
        Me.CH33.TabIndex = 44
        Me.CH33.UseVisualStyleBackColor = True
        Me.CH33.Visible = False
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
        Me.lblHdng.Location = New System.Drawing.Point(20, 410)
        Me.lblHdng.Name = "lblHdng"
        Me.lblHdng.Size = New System.Drawing.Size(675, 19)
        Me.lblHdng.TabIndex = 59
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Bisque
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Gray
        Me.Label1.Location = New System.Drawing.Point(4, 4)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(82, 17)
        Me.Label1.TabIndex = 61
        Me.Label1.Text = "Head Lines"
        '
        'H38
        '
        Me.H38.Image = My.Resources.Resources.HL38
        Me.H38.Location = New System.Drawing.Point(205, 210)
        Me.H38.Name = "H38"
        Me.H38.Size = New System.Drawing.Size(140, 210)
        Me.H38.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.H38.TabIndex = 34
        Me.H38.TabStop = False
        '
        'H36
        '
        Me.H36.Image = My.Resources.Resources.HL36
        Me.H36.Location = New System.Drawing.Point(547, 8)
        Me.H36.Name = "H36"
        Me.H36.Size = New System.Drawing.Size(140, 210)
        Me.H36.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.H36.TabIndex = 33
        Me.H36.TabStop = False
        '
        'H40
        '
        Me.H40.Image = My.Resources.Resources.HL40
        Me.H40.Location = New System.Drawing.Point(547, 211)
        Me.H40.Name = "H40"
        Me.H40.Size = New System.Drawing.Size(140, 218)
        Me.H40.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.H40.TabIndex = 32
        Me.H40.TabStop = False
        '
        'H39
        '
        Me.H39.Image = My.Resources.Resources.HL39
        Me.H39.Location = New System.Drawing.Point(375, 210)
        Me.H39.Name = "H39"
        Me.H39.Size = New System.Drawing.Size(140, 210)
        Me.H39.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.H39.TabIndex = 31
        Me.H39.TabStop = False
        '
        'H37
        '
        Me.H37.Image = My.Resources.Resources.HL37
        Me.H37.Location = New System.Drawing.Point(36, 210)
        Me.H37.Name = "H37"
        Me.H37.Size = New System.Drawing.Size(140, 210)
        Me.H37.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.H37.TabIndex = 30
        Me.H37.TabStop = False
        '
        'H35
        '
        Me.H35.Image = My.Resources.Resources.HL35
        Me.H35.Location = New System.Drawing.Point(374, 12)
        Me.H35.Name = "H35"
        Me.H35.Size = New System.Drawing.Size(140, 210)
        Me.H35.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.H35.TabIndex = 28
        Me.H35.TabStop = False
        '
        'H34
        '
        Me.H34.Image = My.Resources.Resources.HL34
        Me.H34.Location = New System.Drawing.Point(205, 12)
        Me.H34.Name = "H34"
        Me.H34.Size = New System.Drawing.Size(140, 210)
        Me.H34.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.H34.TabIndex = 27
        Me.H34.TabStop = False
        '
        'H33
        '
        Me.H33.Image = My.Resources.Resources.HL33
        Me.H33.Location = New System.Drawing.Point(36, 12)
        Me.H33.Name = "H33"
        Me.H33.Size = New System.Drawing.Size(140, 210)
        Me.H33.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.H33.TabIndex = 26
        Me.H33.TabStop = False
        '
        'HeadLine5
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Bisque
        Me.ClientSize = New System.Drawing.Size(710, 512)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblHdng)
        Me.Controls.Add(Me.BtnClose)
        Me.Controls.Add(Me.CH40)
        Me.Controls.Add(Me.CH39)
        Me.Controls.Add(Me.CH38)
        Me.Controls.Add(Me.CH37)
        Me.Controls.Add(Me.CH36)
        Me.Controls.Add(Me.CH35)
        Me.Controls.Add(Me.CH34)
        Me.Controls.Add(Me.CH33)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.BtnPrv)
        Me.Controls.Add(Me.btnNxt)
        Me.Controls.Add(Me.H38)
        Me.Controls.Add(Me.H36)
        Me.Controls.Add(Me.H40)
        Me.Controls.Add(Me.H39)
        Me.Controls.Add(Me.H37)
        Me.Controls.Add(Me.H35)
        Me.Controls.Add(Me.H34)
        Me.Controls.Add(Me.H33)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.Name = "HeadLine5"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " "
        CType(Me.H38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.H36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.H40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.H39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.H37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.H35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.H34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.H33, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnNxt As System.Windows.Forms.Button
    Friend WithEvents H38 As System.Windows.Forms.PictureBox
    Friend WithEvents H36 As System.Windows.Forms.PictureBox
    Friend WithEvents H40 As System.Windows.Forms.PictureBox
    Friend WithEvents H39 As System.Windows.Forms.PictureBox
    Friend WithEvents H37 As System.Windows.Forms.PictureBox
    Friend WithEvents H35 As System.Windows.Forms.PictureBox
    Friend WithEvents H33 As System.Windows.Forms.PictureBox
    Friend WithEvents BtnPrv As System.Windows.Forms.Button
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents CH40 As System.Windows.Forms.CheckBox
    Friend WithEvents CH39 As System.Windows.Forms.CheckBox
    Friend WithEvents CH38 As System.Windows.Forms.CheckBox
    Friend WithEvents CH37 As System.Windows.Forms.CheckBox
    Friend WithEvents CH36 As System.Windows.Forms.CheckBox
    Friend WithEvents CH35 As System.Windows.Forms.CheckBox
    Friend WithEvents CH34 As System.Windows.Forms.CheckBox
    Friend WithEvents CH33 As System.Windows.Forms.CheckBox
    Friend WithEvents BtnClose As System.Windows.Forms.Button
    Friend WithEvents lblHdng As System.Windows.Forms.Label
    Friend WithEvents H34 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
