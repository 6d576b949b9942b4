<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TF13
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
        Me.CN99 = New System.Windows.Forms.CheckBox
        Me.CN98 = New System.Windows.Forms.CheckBox
        Me.CN97 = New System.Windows.Forms.CheckBox
        Me.BtnClose = New System.Windows.Forms.Button
        Me.lblHdng = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.BtnPrv = New System.Windows.Forms.Button
        Me.N99 = New System.Windows.Forms.PictureBox
        Me.N98 = New System.Windows.Forms.PictureBox
        Me.N97 = New System.Windows.Forms.PictureBox
        Me.btnNxt = New System.Windows.Forms.Button
        CType(Me.N99, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N98, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N97, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'CN99
        '
        Me.CN99.AutoSize = True
        Me.CN99.Location = New System.Drawing.Point(447, 251)
        Me.CN99.Name = "CN99"
        Me.CN99.Size = New System.Drawing.Size(15, 14)
        Me.CN99.TabIndex = 46
        Me.CN99.UseVisualStyleBackColor = True
        Me.CN99.Visible = False
        '
        'CN98
        '
        Me.CN98.AutoSize = True
        Me.CN98.Location = New System.Drawing.Point(252, 251)
        Me.CN98.Name = "CN98"
        Me.CN98.Size = New System.Drawing.Size(15, 14)
        Me.CN98.TabIndex = 45
        Me.CN98.UseVisualStyleBackColor = True
        Me.CN98.Visible = False
        '
        'CN97
        '
        Me.CN97.AutoSize = True
        Me.CN97.Location = New System.Drawing.Point(61, 251)
        Me.CN97.Name = "CN97"
        Me.CN97.Size = New System.Drawing.Size(15, 14)
        Me.CN97.TabIndex = 44
        Me.CN97.UseVisualStyleBackColor = True
        Me.CN97.Visible = False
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
        Me.Label1.Size = New System.Drawing.Size(94, 15)
        Me.Label1.TabIndex = 61
        Me.Label1.Text = "Thumb/Fingers"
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
        'N99
        '
        Me.N99.Image = My.Resources.Resources.N99
        Me.N99.Location = New System.Drawing.Point(466, 70)
        Me.N99.Name = "N99"
        Me.N99.Size = New System.Drawing.Size(140, 195)
        Me.N99.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.N99.TabIndex = 28
        Me.N99.TabStop = False
        '
        'N98
        '
        Me.N98.Image = My.Resources.Resources.N98
        Me.N98.Location = New System.Drawing.Point(270, 70)
        Me.N98.Name = "N98"
        Me.N98.Size = New System.Drawing.Size(140, 195)
        Me.N98.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.N98.TabIndex = 27
        Me.N98.TabStop = False
        '
        'N97
        '
        Me.N97.Image = My.Resources.Resources.N97
        Me.N97.Location = New System.Drawing.Point(78, 70)
        Me.N97.Name = "N97"
        Me.N97.Size = New System.Drawing.Size(140, 195)
        Me.N97.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.N97.TabIndex = 26
        Me.N97.TabStop = False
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
        Me.btnNxt.Visible = False
        '
        'TF13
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
        Me.Controls.Add(Me.CN99)
        Me.Controls.Add(Me.CN98)
        Me.Controls.Add(Me.CN97)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.N99)
        Me.Controls.Add(Me.N98)
        Me.Controls.Add(Me.N97)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.Name = "TF13"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " "
        CType(Me.N99, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N98, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N97, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents N99 As System.Windows.Forms.PictureBox
    Friend WithEvents N97 As System.Windows.Forms.PictureBox
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents CN99 As System.Windows.Forms.CheckBox
    Friend WithEvents CN98 As System.Windows.Forms.CheckBox
    Friend WithEvents CN97 As System.Windows.Forms.CheckBox
    Friend WithEvents BtnClose As System.Windows.Forms.Button
    Friend WithEvents lblHdng As System.Windows.Forms.Label
    Friend WithEvents N98 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BtnPrv As System.Windows.Forms.Button
    Friend WithEvents btnNxt As System.Windows.Forms.Button
End Class
