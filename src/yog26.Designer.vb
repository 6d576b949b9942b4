<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class yog26
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents btnNxt As System.Windows.Forms.Button

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.btnNxt = New System.Windows.Forms.Button
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox
        Me.CC208 = New System.Windows.Forms.CheckBox
        Me.CC207 = New System.Windows.Forms.CheckBox
        Me.CC206 = New System.Windows.Forms.CheckBox
        Me.CC205 = New System.Windows.Forms.CheckBox
        Me.CC204 = New System.Windows.Forms.CheckBox
        Me.CC203 = New System.Windows.Forms.CheckBox
        Me.CC202 = New System.Windows.Forms.CheckBox
        Me.CC201 = New System.Windows.Forms.CheckBox
        Me.BtnClose = New System.Windows.Forms.Button
        Me.lblHdng = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.BtnPrv = New System.Windows.Forms.Button
        Me.C206 = New System.Windows.Forms.PictureBox
        Me.C204 = New System.Windows.Forms.PictureBox
        Me.C208 = New System.Windows.Forms.PictureBox
        Me.C207 = New System.Windows.Forms.PictureBox
        Me.C205 = New System.Windows.Forms.PictureBox
        Me.C203 = New System.Windows.Forms.PictureBox
        Me.C202 = New System.Windows.Forms.PictureBox
        Me.C201 = New System.Windows.Forms.PictureBox
        CType(Me.C206, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C204, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C208, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C207, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C205, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C203, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C202, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C201, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'CC208
        '
        Me.CC208.AutoSize = True
        Me.CC208.Location = New System.Drawing.Point(528, 391)
        Me.CC208.Name = "CC208"
        Me.CC208.Size = New System.Drawing.Size(15, 14)
        Me.CC208.TabIndex = 51
        Me.CC208.UseVisualStyleBackColor = True
        Me.CC208.Visible = False
        '
        'CC207
        '
        Me.CC207.AutoSize = True
        Me.CC207.Location = New System.Drawing.Point(355, 391)
        Me.CC207.Name = "CC207"
        Me.CC207.Size = New System.Drawing.Size(15, 14)
        Me.CC207.TabIndex = 50
        Me.CC207.UseVisualStyleBackColor = True
        Me.CC207.Visible = False
        '
        'CC206
        '
        Me.CC206.AutoSize = True
        Me.CC206.Location = New System.Drawing.Point(187, 391)
        Me.CC206.Name = "CC206"
        Me.CC206.Size = New System.Drawing.Size(15, 14)
        Me.CC206.TabIndex = 49
        Me.CC206.UseVisualStyleBackColor = True
        Me.CC206.Visible = False
        '
        'CC205
        '
        Me.CC205.AutoSize = True
        Me.CC205.Location = New System.Drawing.Point(19, 391)
        Me.CC205.Name = "CC205"
        Me.CC205.Size = New System.Drawing.Size(15, 14)
        Me.CC205.TabIndex = 48
        Me.CC205.UseVisualStyleBackColor = True
        Me.CC205.Visible = False
        '
        'CC204
        '
        Me.CC204.AutoSize = True
        Me.CC204.Location = New System.Drawing.Point(528, 193)
        Me.CC204.Name = "CC204"
        Me.CC204.Size = New System.Drawing.Size(15, 14)
        Me.CC204.TabIndex = 47
        Me.CC204.UseVisualStyleBackColor = True
        Me.CC204.Visible = False
        '
        'CC203
        '
        Me.CC203.AutoSize = True
        Me.CC203.Location = New System.Drawing.Point(355, 193)
        Me.CC203.Name = "CC203"
        Me.CC203.Size = New System.Drawing.Size(15, 14)
        Me.CC203.TabIndex = 46
        Me.CC203.UseVisualStyleBackColor = True
        Me.CC203.Visible = False
        '
        'CC202
        '
        Me.CC202.AutoSize = True
        Me.CC202.Location = New System.Drawing.Point(187, 193)
        Me.CC202.Name = "CC202"
        Me.CC202.Size = New System.Drawing.Size(15, 14)
        Me.CC202.TabIndex = 45
        Me.CC202.UseVisualStyleBackColor = True
        Me.CC202.Visible = False
        '
        'CC201
        '
        Me.CC201.AutoSize = True
        Me.CC201.Location = New System.Drawing.Point(19, 193)
        Me.CC201.Name = "CC201"
        Me.CC201.Size = New System.Drawing.Size(15, 14)
        Me.CC201.TabIndex = 44
        Me.CC201.UseVisualStyleBackColor = True
        Me.CC201.Visible = False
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
        Me.Label1.Size = New System.Drawing.Size(39, 15)
        Me.Label1.TabIndex = 61
        Me.Label1.Text = "Yog" & ChrW(160) & ChrW(160)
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
        'C206
        '
        Me.C206.Image = My.Resources.Resources.G206
        Me.C206.Location = New System.Drawing.Point(205, 210)
        Me.C206.Name = "C206"
        Me.C206.Size = New System.Drawing.Size(140, 197)
        Me.C206.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C206.TabIndex = 34
        Me.C206.TabStop = False
        '
        'C204
        '
        Me.C204.Image = My.Resources.Resources.G204
        Me.C204.Location = New System.Drawing.Point(547, 12)
        Me.C204.Name = "C204"
        Me.C204.Size = New System.Drawing.Size(140, 195)
        Me.C204.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C204.TabIndex = 33
        Me.C204.TabStop = False
        '
        'C208
        '
        Me.C208.Image = My.Resources.Resources.G208
        Me.C208.Location = New System.Drawing.Point(547, 211)
        Me.C208.Name = "C208"
        Me.C208.Size = New System.Drawing.Size(140, 196)
        Me.C208.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C208.TabIndex = 32
        Me.C208.TabStop = False
        '
        'C207
        '
        Me.C207.Image = My.Resources.Resources.G207
        Me.C207.Location = New System.Drawing.Point(375, 210)
        Me.C207.Name = "C207"
        Me.C207.Size = New System.Drawing.Size(140, 197)
        Me.C207.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C207.TabIndex = 31
        Me.C207.TabStop = False
        '
        'C205
        '
        Me.C205.Image = My.Resources.Resources.G205
        Me.C205.Location = New System.Drawing.Point(36, 210)
        Me.C205.Name = "C205"
        Me.C205.Size = New System.Drawing.Size(140, 197)
        Me.C205.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C205.TabIndex = 30
        Me.C205.TabStop = False
        '
        'C203
        '
        Me.C203.Image = My.Resources.Resources.G203
        Me.C203.Location = New System.Drawing.Point(374, 12)
        Me.C203.Name = "C203"
        Me.C203.Size = New System.Drawing.Size(140, 195)
        Me.C203.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C203.TabIndex = 28
        Me.C203.TabStop = False
        '
        'C202
        '
        Me.C202.Image = My.Resources.Resources.G202
        Me.C202.Location = New System.Drawing.Point(205, 12)
        Me.C202.Name = "C202"
        Me.C202.Size = New System.Drawing.Size(140, 195)
        Me.C202.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C202.TabIndex = 27
        Me.C202.TabStop = False
        '
        'C201
        '
        Me.C201.Image = My.Resources.Resources.G201
        Me.C201.Location = New System.Drawing.Point(36, 12)
        Me.C201.Name = "C201"
        Me.C201.Size = New System.Drawing.Size(140, 195)
        Me.C201.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.C201.TabIndex = 26
        Me.C201.TabStop = False
        '
        'yog26
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Bisque
        Me.ClientSize = New System.Drawing.Size(710, 510)
        Me.Controls.Add(Me.BtnPrv)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblHdng)
        Me.Controls.Add(Me.BtnClose)
        Me.Controls.Add(Me.CC208)
        Me.Controls.Add(Me.CC207)
        Me.Controls.Add(Me.CC206)
        Me.Controls.Add(Me.CC205)
        Me.Controls.Add(Me.CC204)
        Me.Controls.Add(Me.CC203)
        Me.Controls.Add(Me.CC202)
        Me.Controls.Add(Me.CC201)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.btnNxt)
        Me.Controls.Add(Me.C206)
        Me.Controls.Add(Me.C204)
        Me.Controls.Add(Me.C208)
        Me.Controls.Add(Me.C207)
        Me.Controls.Add(Me.C205)
        Me.Controls.Add(Me.C203)
        Me.Controls.Add(Me.C202)
        Me.Controls.Add(Me.C201)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.Name = "yog26"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " "
        CType(Me.C206, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C204, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C208, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C207, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C205, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C203, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C202, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C201, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents C206 As System.Windows.Forms.PictureBox
    Friend WithEvents C204 As System.Windows.Forms.PictureBox
    Friend WithEvents C208 As System.Windows.Forms.PictureBox
    Friend WithEvents C207 As System.Windows.Forms.PictureBox
    Friend WithEvents C205 As System.Windows.Forms.PictureBox
    Friend WithEvents C203 As System.Windows.Forms.PictureBox
    Friend WithEvents C201 As System.Windows.Forms.PictureBox
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents CC208 As System.Windows.Forms.CheckBox
    Friend WithEvents CC207 As System.Windows.Forms.CheckBox
    Friend WithEvents CC206 As System.Windows.Forms.CheckBox
    Friend WithEvents CC205 As System.Windows.Forms.CheckBox
    Friend WithEvents CC204 As System.Windows.Forms.CheckBox
    Friend WithEvents CC203 As System.Windows.Forms.CheckBox
    Friend WithEvents CC202 As System.Windows.Forms.CheckBox
    Friend WithEvents CC201 As System.Windows.Forms.CheckBox
    Friend WithEvents BtnClose As System.Windows.Forms.Button
    Friend WithEvents lblHdng As System.Windows.Forms.Label
    Friend WithEvents C202 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BtnPrv As System.Windows.Forms.Button
End Class
