<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TypeOfHand2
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
        Me.CY11 = New System.Windows.Forms.CheckBox
        Me.CY10 = New System.Windows.Forms.CheckBox
        Me.CY9 = New System.Windows.Forms.CheckBox
        Me.BtnClose = New System.Windows.Forms.Button
        Me.lblHdng = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.BtnPrv = New System.Windows.Forms.Button
        Me.btnNxt = New System.Windows.Forms.Button
        Me.CY12 = New System.Windows.Forms.CheckBox
        Me.CY13 = New System.Windows.Forms.CheckBox
        Me.CY14 = New System.Windows.Forms.CheckBox
        Me.y14 = New System.Windows.Forms.PictureBox
        Me.Y11 = New System.Windows.Forms.PictureBox
        Me.y13 = New System.Windows.Forms.PictureBox
        Me.Y10 = New System.Windows.Forms.PictureBox
        Me.y12 = New System.Windows.Forms.PictureBox
        Me.Y9 = New System.Windows.Forms.PictureBox
        Me.Label2 = New System.Windows.Forms.Label
        CType(Me.y14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Y11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.y13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Y10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.y12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Y9, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'CY11
        '
        Me.CY11.AutoSize = True
        Me.CY11.Location = New System.Drawing.Point(447, 194)
        Me.CY11.Name = "CY11"
        Me.CY11.Size = New System.Drawing.Size(15, 14)
        Me.CY11.TabIndex = 46
        Me.CY11.UseVisualStyleBackColor = True
        Me.CY11.Visible = False
        '
        'CY10
        '
        Me.CY10.AutoSize = True
        Me.CY10.Location = New System.Drawing.Point(252, 194)
        Me.CY10.Name = "CY10"
        Me.CY10.Size = New System.Drawing.Size(15, 14)
        Me.CY10.TabIndex = 45
        Me.CY10.UseVisualStyleBackColor = True
        Me.CY10.Visible = False
        '
        'CY9
        '
        Me.CY9.AutoSize = True
        Me.CY9.Location = New System.Drawing.Point(61, 194)
        Me.CY9.Name = "CY9"
        Me.CY9.Size = New System.Drawing.Size(15, 14)
        Me.CY9.TabIndex = 44
        Me.CY9.UseVisualStyleBackColor = True
        Me.CY9.Visible = False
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
        Me.Label1.Text = "Type Of Hand"
        '
        'BtnPrv
        '
        Me.BtnPrv.BackColor = System.Drawing.Color.Bisque
        Me.BtnPrv.Location = New System.Drawing.Point(3, 477)
        Me.BtnPrv.Name = "BtnPrv"
        Me.BtnPrv.Size = New System.Drawing.Size(69, 23)
        Me.BtnPrv.TabIndex = 67
        Me.BtnPrv.Text = "< Previous"
        Me.BtnPrv.UseVisualStyleBackColor = False
        '
        'btnNxt
        '
        Me.btnNxt.BackColor = System.Drawing.Color.Bisque
        Me.btnNxt.Font = New System.Drawing.Font("Comic Sans MS", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNxt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnNxt.Location = New System.Drawing.Point(641, 429)
        Me.btnNxt.Name = "btnNxt"
        Me.btnNxt.Size = New System.Drawing.Size(69, 78)
        Me.btnNxt.TabIndex = 68
        Me.btnNxt.Text = "Mount Of Venus"
        Me.btnNxt.UseVisualStyleBackColor = False
        Me.btnNxt.Visible = False
        '
        'CY12
        '
        Me.CY12.AutoSize = True
        Me.CY12.Location = New System.Drawing.Point(61, 390)
        Me.CY12.Name = "CY12"
        Me.CY12.Size = New System.Drawing.Size(15, 14)
        Me.CY12.TabIndex = 44
        Me.CY12.UseVisualStyleBackColor = True
        Me.CY12.Visible = False
        '
        'CY13
        '
        Me.CY13.AutoSize = True
        Me.CY13.Location = New System.Drawing.Point(252, 390)
        Me.CY13.Name = "CY13"
        Me.CY13.Size = New System.Drawing.Size(15, 14)
        Me.CY13.TabIndex = 45
        Me.CY13.UseVisualStyleBackColor = True
        Me.CY13.Visible = False
        '
        'CY14
        '
        Me.CY14.AutoSize = True
        Me.CY14.Location = New System.Drawing.Point(447, 390)
        Me.CY14.Name = "CY14"
        Me.CY14.Size = New System.Drawing.Size(15, 14)
        Me.CY14.TabIndex = 46
        Me.CY14.UseVisualStyleBackColor = True
        Me.CY14.Visible = False
        '
        'y14
        '
        Me.y14.Image = My.Resources.Resources.Typ14
        Me.y14.Location = New System.Drawing.Point(466, 217)
        Me.y14.Name = "y14"
        Me.y14.Size = New System.Drawing.Size(140, 187)
        Me.y14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.y14.TabIndex = 28
        Me.y14.TabStop = False
        '
        'Y11
        '
        Me.Y11.Image = My.Resources.Resources.Typ11
        Me.Y11.Location = New System.Drawing.Point(466, 21)
        Me.Y11.Name = "Y11"
        Me.Y11.Size = New System.Drawing.Size(140, 187)
        Me.Y11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.Y11.TabIndex = 28
        Me.Y11.TabStop = False
        '
        'y13
        '
        Me.y13.Image = My.Resources.Resources.Typ13
        Me.y13.Location = New System.Drawing.Point(270, 217)
        Me.y13.Name = "y13"
        Me.y13.Size = New System.Drawing.Size(140, 187)
        Me.y13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.y13.TabIndex = 27
        Me.y13.TabStop = False
        '
        'Y10
        '
        Me.Y10.Image = My.Resources.Resources.Typ10
        Me.Y10.Location = New System.Drawing.Point(270, 21)
        Me.Y10.Name = "Y10"
        Me.Y10.Size = New System.Drawing.Size(140, 187)
        Me.Y10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.Y10.TabIndex = 27
        Me.Y10.TabStop = False
        '
        'y12
        '
        Me.y12.Image = My.Resources.Resources.Typ12
        Me.y12.Location = New System.Drawing.Point(78, 217)
        Me.y12.Name = "y12"
        Me.y12.Size = New System.Drawing.Size(140, 187)
        Me.y12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.y12.TabIndex = 26
        Me.y12.TabStop = False
        '
        'Y9
        '
        Me.Y9.Image = My.Resources.Resources.Typ9
        Me.Y9.Location = New System.Drawing.Point(78, 21)
        Me.Y9.Name = "Y9"
        Me.Y9.Size = New System.Drawing.Size(140, 187)
        Me.Y9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.Y9.TabIndex = 26
        Me.Y9.TabStop = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Bisque
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Gray
        Me.Label2.Location = New System.Drawing.Point(2, 216)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(99, 15)
        Me.Label2.TabIndex = 61
        Me.Label2.Text = "Type Of Fingers"
        '
        'TypeOfHand2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Bisque
        Me.ClientSize = New System.Drawing.Size(710, 510)
        Me.Controls.Add(Me.btnNxt)
        Me.Controls.Add(Me.BtnPrv)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblHdng)
        Me.Controls.Add(Me.BtnClose)
        Me.Controls.Add(Me.CY14)
        Me.Controls.Add(Me.CY11)
        Me.Controls.Add(Me.CY13)
        Me.Controls.Add(Me.CY10)
        Me.Controls.Add(Me.CY12)
        Me.Controls.Add(Me.CY9)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.y14)
        Me.Controls.Add(Me.Y11)
        Me.Controls.Add(Me.y13)
        Me.Controls.Add(Me.Y10)
        Me.Controls.Add(Me.y12)
        Me.Controls.Add(Me.Y9)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.Name = "TypeOfHand2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Life Lines"
        CType(Me.y14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Y11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.y13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Y10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.y12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Y9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Y11 As System.Windows.Forms.PictureBox
    Friend WithEvents Y9 As System.Windows.Forms.PictureBox
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents CY11 As System.Windows.Forms.CheckBox
    Friend WithEvents CY10 As System.Windows.Forms.CheckBox
    Friend WithEvents CY9 As System.Windows.Forms.CheckBox
    Friend WithEvents BtnClose As System.Windows.Forms.Button
    Friend WithEvents lblHdng As System.Windows.Forms.Label
    Friend WithEvents Y10 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BtnPrv As System.Windows.Forms.Button
    Friend WithEvents btnNxt As System.Windows.Forms.Button
    Friend WithEvents y12 As System.Windows.Forms.PictureBox
    Friend WithEvents y13 As System.Windows.Forms.PictureBox
    Friend WithEvents y14 As System.Windows.Forms.PictureBox
    Friend WithEvents CY12 As System.Windows.Forms.CheckBox
    Friend WithEvents CY13 As System.Windows.Forms.CheckBox
    Friend WithEvents CY14 As System.Windows.Forms.CheckBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
End Class
