<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MountOfSun2
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.BtnPrv = New System.Windows.Forms.Button
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox
        Me.CA14 = New System.Windows.Forms.CheckBox
        Me.CA13 = New System.Windows.Forms.CheckBox
        Me.CA12 = New System.Windows.Forms.CheckBox
        Me.CA11 = New System.Windows.Forms.CheckBox
        Me.CA10 = New System.Windows.Forms.CheckBox
        Me.CA9 = New System.Windows.Forms.CheckBox
        Me.BtnClose = New System.Windows.Forms.Button
        Me.lblHdng = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.btnNxt = New System.Windows.Forms.Button
        Me.A14 = New System.Windows.Forms.PictureBox
        Me.A12 = New System.Windows.Forms.PictureBox
        Me.A13 = New System.Windows.Forms.PictureBox
        Me.A11 = New System.Windows.Forms.PictureBox
        Me.A10 = New System.Windows.Forms.PictureBox
        Me.A9 = New System.Windows.Forms.PictureBox
        CType(Me.A14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.A12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.A13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.A11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.A10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.A9, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.RichTextBox1.Location = New System.Drawing.Point(74, 430)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.ReadOnly = True
        Me.RichTextBox1.Size = New System.Drawing.Size(564, 74)
        Me.RichTextBox1.TabIndex = 37
        Me.RichTextBox1.Text = ""
        '
        'CA14
        '
        Me.CA14.AutoSize = True
        Me.CA14.Location = New System.Drawing.Point(357, 391)
        Me.CA14.Name = "CA14"
        Me.CA14.Size = New System.Drawing.Size(15, 14)
        Me.CA14.TabIndex = 49
        Me.CA14.UseVisualStyleBackColor = True
        Me.CA14.Visible = False
        '
        'CA13
        '
        Me.CA13.AutoSize = True
        Me.CA13.Location = New System.Drawing.Point(189, 391)
        Me.CA13.Name = "CA13"
        Me.CA13.Size = New System.Drawing.Size(15, 14)
        Me.CA13.TabIndex = 48
        Me.CA13.UseVisualStyleBackColor = True
        Me.CA13.Visible = False
        '
        'CA12
        '
        Me.CA12.AutoSize = True
        Me.CA12.Location = New System.Drawing.Point(528, 193)
        Me.CA12.Name = "CA12"
        Me.CA12.Size = New System.Drawing.Size(15, 14)
        Me.CA12.TabIndex = 47
        Me.CA12.UseVisualStyleBackColor = True
        Me.CA12.Visible = False
        '
        'CA11
        '
        Me.CA11.AutoSize = True
        Me.CA11.Location = New System.Drawing.Point(355, 193)
        Me.CA11.Name = "CA11"
        Me.CA11.Size = New System.Drawing.Size(15, 14)
        Me.CA11.TabIndex = 46
        Me.CA11.UseVisualStyleBackColor = True
        Me.CA11.Visible = False
        '
        'CA10
        '
        Me.CA10.AutoSize = True
        Me.CA10.Location = New System.Drawing.Point(187, 193)
        Me.CA10.Name = "CA10"
        Me.CA10.Size = New System.Drawing.Size(15, 14)
        Me.CA10.TabIndex = 45
        Me.CA10.UseVisualStyleBackColor = True
        Me.CA10.Visible = False
        '
        'CA9
        '
        Me.CA9.AutoSize = True
        Me.CA9.Location = New System.Drawing.Point(19, 193)
        Me.CA9.Name = "CA9"
        Me.CA9.Size = New System.Drawing.Size(15, 14)
        Me.CA9.TabIndex = 44
        Me.CA9.UseVisualStyleBackColor = True
        Me.CA9.Visible = False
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
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Gray
        Me.Label1.Location = New System.Drawing.Point(4, 4)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(96, 17)
        Me.Label1.TabIndex = 61
        Me.Label1.Text = "Mount Of Sun"
        '
        'btnNxt
        '
        Me.btnNxt.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btnNxt.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNxt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnNxt.Location = New System.Drawing.Point(637, 433)
        Me.btnNxt.Name = "btnNxt"
        Me.btnNxt.Size = New System.Drawing.Size(73, 70)
        Me.btnNxt.TabIndex = 67
        Me.btnNxt.Text = "Mount Of Mercury"
        Me.btnNxt.UseVisualStyleBackColor = False
        '
        'A14
        '
        Me.A14.Image = My.Resources.Resources.A14
        Me.A14.Location = New System.Drawing.Point(375, 213)
        Me.A14.Name = "A14"
        Me.A14.Size = New System.Drawing.Size(140, 195)
        Me.A14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.A14.TabIndex = 34
        Me.A14.TabStop = False
        '
        'A12
        '
        Me.A12.Image = My.Resources.Resources.A12
        Me.A12.Location = New System.Drawing.Point(547, 12)
        Me.A12.Name = "A12"
        Me.A12.Size = New System.Drawing.Size(140, 195)
        Me.A12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.A12.TabIndex = 33
        Me.A12.TabStop = False
        '
        'A13
        '
        Me.A13.Image = My.Resources.Resources.A13
        Me.A13.Location = New System.Drawing.Point(206, 213)
        Me.A13.Name = "A13"
        Me.A13.Size = New System.Drawing.Size(140, 195)
        Me.A13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.A13.TabIndex = 30
        Me.A13.TabStop = False
        '
        'A11
        '
        Me.A11.Image = My.Resources.Resources.A11
        Me.A11.Location = New System.Drawing.Point(374, 12)
        Me.A11.Name = "A11"
        Me.A11.Size = New System.Drawing.Size(140, 195)
        Me.A11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.A11.TabIndex = 28
        Me.A11.TabStop = False
        '
        'A10
        '
        Me.A10.Image = My.Resources.Resources.A10
        Me.A10.Location = New System.Drawing.Point(205, 12)
        Me.A10.Name = "A10"
        Me.A10.Size = New System.Drawing.Size(140, 195)
        Me.A10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.A10.TabIndex = 27
        Me.A10.TabStop = False
        '
        'A9
        '
        Me.A9.Image = My.Resources.Resources.A9
        Me.A9.Location = New System.Drawing.Point(36, 12)
        Me.A9.Name = "A9"
        Me.A9.Size = New System.Drawing.Size(140, 195)
        Me.A9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.A9.TabIndex = 26
        Me.A9.TabStop = False
        '
        'MountOfSun2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Bisque
        Me.ClientSize = New System.Drawing.Size(710, 512)
        Me.Controls.Add(Me.btnNxt)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblHdng)
        Me.Controls.Add(Me.BtnClose)
        Me.Controls.Add(Me.CA14)
        Me.Controls.Add(Me.CA13)
        Me.Controls.Add(Me.CA12)
        Me.Controls.Add(Me.CA11)
        Me.Controls.Add(Me.CA10)
        Me.Controls.Add(Me.CA9)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.BtnPrv)
        Me.Controls.Add(Me.A14)
        Me.Controls.Add(Me.A12)
        Me.Controls.Add(Me.A13)
        Me.Controls.Add(Me.A11)
        Me.Controls.Add(Me.A10)
        Me.Controls.Add(Me.A9)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.Name = "MountOfSun2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " "
        CType(Me.A14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.A12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.A13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.A11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.A10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.A9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents A14 As System.Windows.Forms.PictureBox
    Friend WithEvents A12 As System.Windows.Forms.PictureBox
    Friend WithEvents A13 As System.Windows.Forms.PictureBox
    Friend WithEvents A11 As System.Windows.Forms.PictureBox
    Friend WithEvents A9 As System.Windows.Forms.PictureBox
    Friend WithEvents BtnPrv As System.Windows.Forms.Button
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents CA14 As System.Windows.Forms.CheckBox
    Friend WithEvents CA13 As System.Windows.Forms.CheckBox
    Friend WithEvents CA12 As System.Windows.Forms.CheckBox
    Friend WithEvents CA11 As System.Windows.Forms.CheckBox
    Friend WithEvents CA10 As System.Windows.Forms.CheckBox
    Friend WithEvents CA9 As System.Windows.Forms.CheckBox
    Friend WithEvents BtnClose As System.Windows.Forms.Button
    Friend WithEvents lblHdng As System.Windows.Forms.Label
    Friend WithEvents A10 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnNxt As System.Windows.Forms.Button
End Class
