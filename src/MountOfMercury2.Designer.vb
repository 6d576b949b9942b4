<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MountOfMercury2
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
        Me.CB12 = New System.Windows.Forms.CheckBox
        Me.CB11 = New System.Windows.Forms.CheckBox
        Me.CB10 = New System.Windows.Forms.CheckBox
        Me.CB9 = New System.Windows.Forms.CheckBox
        Me.BtnClose = New System.Windows.Forms.Button
        Me.lblHdng = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.BtnPrv = New System.Windows.Forms.Button
        Me.btnNxt = New System.Windows.Forms.Button
        Me.B12 = New System.Windows.Forms.PictureBox
        Me.B11 = New System.Windows.Forms.PictureBox
        Me.B10 = New System.Windows.Forms.PictureBox
        Me.B9 = New System.Windows.Forms.PictureBox
        CType(Me.B12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.B11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.B10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.B9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RichTextBox1
        '
        Me.RichTextBox1.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.RichTextBox1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox1.ForeColor = System.Drawing.Color.Blue
        Me.RichTextBox1.Location = New System.Drawing.Point(73, 429)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.ReadOnly = True
        Me.RichTextBox1.Size = New System.Drawing.Size(564, 74)
        Me.RichTextBox1.TabIndex = 37
        Me.RichTextBox1.Text = ""
        '
        'CB12
        '
        Me.CB12.AutoSize = True
        Me.CB12.Location = New System.Drawing.Point(522, 236)
        Me.CB12.Name = "CB12"
        Me.CB12.Size = New System.Drawing.Size(15, 14)
        Me.CB12.TabIndex = 47
        Me.CB12.UseVisualStyleBackColor = True
        Me.CB12.Visible = False
        '
        'CB11
        '
        Me.CB11.AutoSize = True
        Me.CB11.Location = New System.Drawing.Point(349, 236)
        Me.CB11.Name = "CB11"
        Me.CB11.Size = New System.Drawing.Size(15, 14)
        Me.CB11.TabIndex = 46
        Me.CB11.UseVisualStyleBackColor = True
        Me.CB11.Visible = False
        '
        'CB10
        '
        Me.CB10.AutoSize = True
        Me.CB10.Location = New System.Drawing.Point(181, 236)
        Me.CB10.Name = "CB10"
        Me.CB10.Size = New System.Drawing.Size(15, 14)
        Me.CB10.TabIndex = 45
        Me.CB10.UseVisualStyleBackColor = True
        Me.CB10.Visible = False
        '
        'CB9
        '
        Me.CB9.AutoSize = True
        Me.CB9.Location = New System.Drawing.Point(13, 236)
        Me.CB9.Name = "CB9"
        Me.CB9.Size = New System.Drawing.Size(15, 14)
        Me.CB9.TabIndex = 44
        Me.CB9.UseVisualStyleBackColor = True
        Me.CB9.Visible = False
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
        Me.Label1.Size = New System.Drawing.Size(110, 15)
        Me.Label1.TabIndex = 61
        Me.Label1.Text = "Mount Of Mercury"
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
        'btnNxt
        '
        Me.btnNxt.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btnNxt.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNxt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnNxt.Location = New System.Drawing.Point(641, 423)
        Me.btnNxt.Name = "btnNxt"
        Me.btnNxt.Size = New System.Drawing.Size(69, 87)
        Me.btnNxt.TabIndex = 68
        Me.btnNxt.Text = "Mount Of Upper Mars"
        Me.btnNxt.UseVisualStyleBackColor = False
        '
        'B12
        '
        Me.B12.Image = My.Resources.Resources.B12
        Me.B12.Location = New System.Drawing.Point(541, 51)
        Me.B12.Name = "B12"
        Me.B12.Size = New System.Drawing.Size(140, 199)
        Me.B12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.B12.TabIndex = 33
        Me.B12.TabStop = False
        '
        'B11
        '
        Me.B11.Image = My.Resources.Resources.B11
        Me.B11.Location = New System.Drawing.Point(368, 55)
        Me.B11.Name = "B11"
        Me.B11.Size = New System.Drawing.Size(140, 195)
        Me.B11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.B11.TabIndex = 28
        Me.B11.TabStop = False
        '
        'B10
        '
        Me.B10.Image = My.Resources.Resources.B10
        Me.B10.Location = New System.Drawing.Point(199, 55)
        Me.B10.Name = "B10"
        Me.B10.Size = New System.Drawing.Size(140, 195)
        Me.B10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.B10.TabIndex = 27
        Me.B10.TabStop = False
        '
        'B9
        '
        Me.B9.Image = My.Resources.Resources.B9
        Me.B9.Location = New System.Drawing.Point(30, 55)
        Me.B9.Name = "B9"
        Me.B9.Size = New System.Drawing.Size(140, 195)
        Me.B9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.B9.TabIndex = 26
        Me.B9.TabStop = False
        '
        'MountOfMercury2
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
        Me.Controls.Add(Me.CB12)
        Me.Controls.Add(Me.CB11)
        Me.Controls.Add(Me.CB10)
        Me.Controls.Add(Me.CB9)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.B12)
        Me.Controls.Add(Me.B11)
        Me.Controls.Add(Me.B10)
        Me.Controls.Add(Me.B9)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.Name = "MountOfMercury2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " "
        CType(Me.B12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.B11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.B10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.B9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents B12 As System.Windows.Forms.PictureBox
    Friend WithEvents B11 As System.Windows.Forms.PictureBox
    Friend WithEvents B9 As System.Windows.Forms.PictureBox
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents CB12 As System.Windows.Forms.CheckBox
    Friend WithEvents CB11 As System.Windows.Forms.CheckBox
    Friend WithEvents CB10 As System.Windows.Forms.CheckBox
    Friend WithEvents CB9 As System.Windows.Forms.CheckBox
    Friend WithEvents BtnClose As System.Windows.Forms.Button
    Friend WithEvents lblHdng As System.Windows.Forms.Label
    Friend WithEvents B10 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BtnPrv As System.Windows.Forms.Button
    Friend WithEvents btnNxt As System.Windows.Forms.Button
End Class
