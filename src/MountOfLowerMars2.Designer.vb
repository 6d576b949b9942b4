<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MountOfLowerMars2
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
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox
        Me.CE11 = New System.Windows.Forms.CheckBox
        Me.CE10 = New System.Windows.Forms.CheckBox
        Me.CE9 = New System.Windows.Forms.CheckBox
        Me.BtnClose = New System.Windows.Forms.Button
        Me.lblHdng = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.BtnPrv = New System.Windows.Forms.Button
        Me.E11 = New System.Windows.Forms.PictureBox
        Me.E10 = New System.Windows.Forms.PictureBox
        Me.E9 = New System.Windows.Forms.PictureBox
        Me.btnNxt = New System.Windows.Forms.Button
        CType(Me.E11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.E10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.E9, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'CE11
        '
        Me.CE11.AutoSize = True
        Me.CE11.Location = New System.Drawing.Point(447, 251)
        Me.CE11.Name = "CE11"
        Me.CE11.Size = New System.Drawing.Size(15, 14)
        Me.CE11.TabIndex = 46
        Me.CE11.UseVisualStyleBackColor = True
        Me.CE11.Visible = False
        '
        'CE10
        '
        Me.CE10.AutoSize = True
        Me.CE10.Location = New System.Drawing.Point(252, 251)
        Me.CE10.Name = "CE10"
        Me.CE10.Size = New System.Drawing.Size(15, 14)
        Me.CE10.TabIndex = 45
        Me.CE10.UseVisualStyleBackColor = True
        Me.CE10.Visible = False
        '
        'CE9
        '
        Me.CE9.AutoSize = True
        Me.CE9.Location = New System.Drawing.Point(61, 251)
        Me.CE9.Name = "CE9"
        Me.CE9.Size = New System.Drawing.Size(15, 14)
        Me.CE9.TabIndex = 44
        Me.CE9.UseVisualStyleBackColor = True
        Me.CE9.Visible = False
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
        Me.Label1.Size = New System.Drawing.Size(130, 15)
        Me.Label1.TabIndex = 61
        Me.Label1.Text = "Mount Of Lower Mars"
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
        'E11
        '
        Me.E11.Image = My.Resources.Resources.E11
        Me.E11.Location = New System.Drawing.Point(466, 70)
        Me.E11.Name = "E11"
        Me.E11.Size = New System.Drawing.Size(140, 195)
        Me.E11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.E11.TabIndex = 28
        Me.E11.TabStop = False
        '
        'E10
        '
        Me.E10.Image = My.Resources.Resources.E10
        Me.E10.Location = New System.Drawing.Point(270, 70)
        Me.E10.Name = "E10"
        Me.E10.Size = New System.Drawing.Size(140, 195)
        Me.E10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.E10.TabIndex = 27
        Me.E10.TabStop = False
        '
        'E9
        '
        Me.E9.Image = My.Resources.Resources.E9
        Me.E9.Location = New System.Drawing.Point(78, 70)
        Me.E9.Name = "E9"
        Me.E9.Size = New System.Drawing.Size(140, 195)
        Me.E9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.E9.TabIndex = 26
        Me.E9.TabStop = False
        '
        'btnNxt
        '
        Me.btnNxt.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btnNxt.Font = New System.Drawing.Font("Comic Sans MS", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNxt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnNxt.Location = New System.Drawing.Point(641, 429)
        Me.btnNxt.Name = "btnNxt"
        Me.btnNxt.Size = New System.Drawing.Size(69, 78)
        Me.btnNxt.TabIndex = 68
        Me.btnNxt.Text = "Mount Of Venus"
        Me.btnNxt.UseVisualStyleBackColor = False
        '
        'MountOfLowerMars2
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
        Me.Controls.Add(Me.CE11)
        Me.Controls.Add(Me.CE10)
        Me.Controls.Add(Me.CE9)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.E11)
        Me.Controls.Add(Me.E10)
        Me.Controls.Add(Me.E9)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.Name = "MountOfLowerMars2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " "
        CType(Me.E11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.E10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.E9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents E11 As System.Windows.Forms.PictureBox
    Friend WithEvents E9 As System.Windows.Forms.PictureBox
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents CE11 As System.Windows.Forms.CheckBox
    Friend WithEvents CE10 As System.Windows.Forms.CheckBox
    Friend WithEvents CE9 As System.Windows.Forms.CheckBox
    Friend WithEvents BtnClose As System.Windows.Forms.Button
    Friend WithEvents lblHdng As System.Windows.Forms.Label
    Friend WithEvents E10 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BtnPrv As System.Windows.Forms.Button
    Friend WithEvents btnNxt As System.Windows.Forms.Button
End Class
