<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LifeLine11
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
        Me.C83 = New System.Windows.Forms.CheckBox
        Me.C82 = New System.Windows.Forms.CheckBox
        Me.C81 = New System.Windows.Forms.CheckBox
        Me.BtnClose = New System.Windows.Forms.Button
        Me.lblHdng = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.P83 = New System.Windows.Forms.PictureBox
        Me.P82 = New System.Windows.Forms.PictureBox
        Me.P81 = New System.Windows.Forms.PictureBox
        CType(Me.P83, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P82, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P81, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnNxt
        '
        Me.btnNxt.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btnNxt.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNxt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnNxt.Location = New System.Drawing.Point(648, 441)
        Me.btnNxt.Name = "btnNxt"
        Me.btnNxt.Size = New System.Drawing.Size(62, 59)
        Me.btnNxt.TabIndex = 35
        Me.btnNxt.Text = "Head Lines"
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
        Me.RichTextBox1.Location = New System.Drawing.Point(78, 426)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.ReadOnly = True
        Me.RichTextBox1.Size = New System.Drawing.Size(564, 74)
        Me.RichTextBox1.TabIndex = 37
        Me.RichTextBox1.Text = ""
        '
        'C83
        '
        Me.C83.AutoSize = True
        Me.C83.Location = New System.Drawing.Point(495, 201)
        Me.C83.Name = "C83"
        Me.C83.Size = New System.Drawing.Size(15, 14)
        Me.C83.TabIndex = 46
        Me.C83.UseVisualStyleBackColor = True
        Me.C83.Visible = False
        '
        'C82
        '
        Me.C82.AutoSize = True
        Me.C82.Location = New System.Drawing.Point(280, 201)
        Me.C82.Name = "C82"
        Me.C82.Size = New System.Drawing.Size(15, 14)
        Me.C82.TabIndex = 45
        Me.C82.UseVisualStyleBackColor = True
        Me.C82.Visible = False
        '
        'C81
        '
        Me.C81.AutoSize = True
        Me.C81.Location = New System.Drawing.Point(77, 201)
        Me.C81.Name = "C81"
        Me.C81.Size = New System.Drawing.Size(15, 14)
        Me.C81.TabIndex = 44
        Me.C81.UseVisualStyleBackColor = True
        Me.C81.Visible = False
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
        Me.lblHdng.Location = New System.Drawing.Point(20, 404)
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
        Me.Label1.Size = New System.Drawing.Size(72, 17)
        Me.Label1.TabIndex = 61
        Me.Label1.Text = "Life Lines"
        '
        'P83
        '
        Me.P83.Image = My.Resources.Resources.LL83
        Me.P83.Location = New System.Drawing.Point(514, 30)
        Me.P83.Name = "P83"
        Me.P83.Size = New System.Drawing.Size(140, 210)
        Me.P83.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.P83.TabIndex = 28
        Me.P83.TabStop = False
        '
        'P82
        '
        Me.P82.Image = My.Resources.Resources.LL82
        Me.P82.Location = New System.Drawing.Point(298, 30)
        Me.P82.Name = "P82"
        Me.P82.Size = New System.Drawing.Size(140, 210)
        Me.P82.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.P82.TabIndex = 27
        Me.P82.TabStop = False
        '
        'P81
        '
        Me.P81.Image = My.Resources.Resources.LL81
        Me.P81.Location = New System.Drawing.Point(94, 30)
        Me.P81.Name = "P81"
        Me.P81.Size = New System.Drawing.Size(140, 210)
        Me.P81.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.P81.TabIndex = 26
        Me.P81.TabStop = False
        '
        'LifeLine11
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Bisque
        Me.ClientSize = New System.Drawing.Size(710, 512)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblHdng)
        Me.Controls.Add(Me.BtnClose)
        Me.Controls.Add(Me.C83)
        Me.Controls.Add(Me.C82)
        Me.Controls.Add(Me.C81)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.BtnPrv)
        Me.Controls.Add(Me.btnNxt)
        Me.Controls.Add(Me.P83)
        Me.Controls.Add(Me.P82)
        Me.Controls.Add(Me.P81)
        Me.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.Name = "LifeLine11"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " "
        CType(Me.P83, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P82, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P81, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnNxt As System.Windows.Forms.Button
    Friend WithEvents P83 As System.Windows.Forms.PictureBox
    Friend WithEvents P81 As System.Windows.Forms.PictureBox
    Friend WithEvents BtnPrv As System.Windows.Forms.Button
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents C83 As System.Windows.Forms.CheckBox
    Friend WithEvents C82 As System.Windows.Forms.CheckBox
    Friend WithEvents C81 As System.Windows.Forms.CheckBox
    Friend WithEvents BtnClose As System.Windows.Forms.Button
    Friend WithEvents lblHdng As System.Windows.Forms.Label
    Friend WithEvents P82 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
