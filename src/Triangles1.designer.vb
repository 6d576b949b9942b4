<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Triangles1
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
        Me.btnNxt = New System.Windows.Forms.Button()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.CT8 = New System.Windows.Forms.CheckBox()
        Me.CT7 = New System.Windows.Forms.CheckBox()
        Me.CT6 = New System.Windows.Forms.CheckBox()
        Me.CT5 = New System.Windows.Forms.CheckBox()
        Me.CT4 = New System.Windows.Forms.CheckBox()
        Me.CT3 = New System.Windows.Forms.CheckBox()
        Me.CT2 = New System.Windows.Forms.CheckBox()
        Me.CT1 = New System.Windows.Forms.CheckBox()
        Me.BtnClose = New System.Windows.Forms.Button()
        Me.lblHdng = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.BtnPrv = New System.Windows.Forms.Button()
        Me.T6 = New System.Windows.Forms.PictureBox()
        Me.T4 = New System.Windows.Forms.PictureBox()
        Me.T8 = New System.Windows.Forms.PictureBox()
        Me.T7 = New System.Windows.Forms.PictureBox()
        Me.T5 = New System.Windows.Forms.PictureBox()
        Me.T3 = New System.Windows.Forms.PictureBox()
        Me.T2 = New System.Windows.Forms.PictureBox()
        Me.T1 = New System.Windows.Forms.PictureBox()
        CType(Me.T6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T1, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'CT8
        '
        Me.CT8.AutoSize = True
        Me.CT8.Location = New System.Drawing.Point(528, 391)
        Me.CT8.Name = "CT8"
        Me.CT8.Size = New System.Drawing.Size(15, 14)
        Me.CT8.TabIndex = 51
        Me.CT8.UseVisualStyleBackColor = True
        Me.CT8.Visible = False
        '
        'CT7
        '
        Me.CT7.AutoSize = True
        Me.CT7.Location = New System.Drawing.Point(355, 391)
        Me.CT7.Name = "CT7"
        Me.CT7.Size = New System.Drawing.Size(15, 14)
        Me.CT7.TabIndex = 50
        Me.CT7.UseVisualStyleBackColor = True
        Me.CT7.Visible = False
        '
        'CT6
        '
        Me.CT6.AutoSize = True
        Me.CT6.Location = New System.Drawing.Point(187, 391)
        Me.CT6.Name = "CT6"
        Me.CT6.Size = New System.Drawing.Size(15, 14)
        Me.CT6.TabIndex = 49
        Me.CT6.UseVisualStyleBackColor = True
        Me.CT6.Visible = False
        '
        'CT5
        '
        Me.CT5.AutoSize = True
        Me.CT5.Location = New System.Drawing.Point(19, 391)
        Me.CT5.Name = "CT5"
        Me.CT5.Size = New System.Drawing.Size(15, 14)
        Me.CT5.TabIndex = 48
        Me.CT5.UseVisualStyleBackColor = True
        Me.CT5.Visible = False
        '
        'CT4
        '
        Me.CT4.AutoSize = True
        Me.CT4.Location = New System.Drawing.Point(528, 193)
        Me.CT4.Name = "CT4"
        Me.CT4.Size = New System.Drawing.Size(15, 14)
        Me.CT4.TabIndex = 47
        Me.CT4.UseVisualStyleBackColor = True
        Me.CT4.Visible = False
        '
        'CT3
        '
        Me.CT3.AutoSize = True
        Me.CT3.Location = New System.Drawing.Point(355, 193)
        Me.CT3.Name = "CT3"
        Me.CT3.Size = New System.Drawing.Size(15, 14)
        Me.CT3.TabIndex = 46
        Me.CT3.UseVisualStyleBackColor = True
        Me.CT3.Visible = False
        '
        'CT2
        '
        Me.CT2.AutoSize = True
        Me.CT2.Location = New System.Drawing.Point(187, 193)
        Me.CT2.Name = "CT2"
        Me.CT2.Size = New System.Drawing.Size(15, 14)
        Me.CT2.TabIndex = 45
        Me.CT2.UseVisualStyleBackColor = True
        Me.CT2.Visible = False
        '
        'CT1
        '
        Me.CT1.AutoSize = True
        Me.CT1.Location = New System.Drawing.Point(19, 193)
        Me.CT1.Name = "CT1"
        Me.CT1.Size = New System.Drawing.Size(15, 14)
        Me.CT1.TabIndex = 44
        Me.CT1.UseVisualStyleBackColor = True
        Me.CT1.Visible = False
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
        Me.Label1.Location = New System.Drawing.Point(0, 1)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(61, 15)
        Me.Label1.TabIndex = 61
        Me.Label1.Text = "Triangles"
        '
        'BtnPrv
        '
        Me.BtnPrv.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.BtnPrv.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPrv.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.BtnPrv.Location = New System.Drawing.Point(8, 429)
        Me.BtnPrv.Name = "BtnPrv"
        Me.BtnPrv.Size = New System.Drawing.Size(64, 71)
        Me.BtnPrv.TabIndex = 64
        Me.BtnPrv.Text = "Quadr-angles"
        Me.BtnPrv.UseVisualStyleBackColor = False
        '
        'T6
        '
        Me.T6.Image = Global.Palm_Master.My.Resources.Resources.Z6
        Me.T6.Location = New System.Drawing.Point(205, 210)
        Me.T6.Name = "T6"
        Me.T6.Size = New System.Drawing.Size(140, 197)
        Me.T6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.T6.TabIndex = 34
        Me.T6.TabStop = False
        '
        'T4
        '
        Me.T4.Image = Global.Palm_Master.My.Resources.Resources.Z4
        Me.T4.Location = New System.Drawing.Point(547, 8)
        Me.T4.Name = "T4"
        Me.T4.Size = New System.Drawing.Size(140, 199)
        Me.T4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.T4.TabIndex = 33
        Me.T4.TabStop = False
        '
        'T8
        '
        Me.T8.Image = Global.Palm_Master.My.Resources.Resources.Z8
        Me.T8.Location = New System.Drawing.Point(547, 211)
        Me.T8.Name = "T8"
        Me.T8.Size = New System.Drawing.Size(140, 196)
        Me.T8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.T8.TabIndex = 32
        Me.T8.TabStop = False
        '
        'T7
        '
        Me.T7.Image = Global.Palm_Master.My.Resources.Resources.Z7
        Me.T7.Location = New System.Drawing.Point(375, 210)
        Me.T7.Name = "T7"
        Me.T7.Size = New System.Drawing.Size(140, 197)
        Me.T7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.T7.TabIndex = 31
        Me.T7.TabStop = False
        '
        'T5
        '
        Me.T5.Image = Global.Palm_Master.My.Resources.Resources.Z5
        Me.T5.Location = New System.Drawing.Point(36, 210)
        Me.T5.Name = "T5"
        Me.T5.Size = New System.Drawing.Size(140, 197)
        Me.T5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.T5.TabIndex = 30
        Me.T5.TabStop = False
        '
        'T3
        '
        Me.T3.Image = Global.Palm_Master.My.Resources.Resources.Z3
        Me.T3.Location = New System.Drawing.Point(374, 12)
        Me.T3.Name = "T3"
        Me.T3.Size = New System.Drawing.Size(140, 195)
        Me.T3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.T3.TabIndex = 28
        Me.T3.TabStop = False
        '
        'T2
        '
        Me.T2.Image = Global.Palm_Master.My.Resources.Resources.Z2
        Me.T2.Location = New System.Drawing.Point(205, 12)
        Me.T2.Name = "T2"
        Me.T2.Size = New System.Drawing.Size(140, 195)
        Me.T2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.T2.TabIndex = 27
        Me.T2.TabStop = False
        '
        'T1
        '
        Me.T1.Image = Global.Palm_Master.My.Resources.Resources.Z1
        Me.T1.Location = New System.Drawing.Point(36, 12)
        Me.T1.Name = "T1"
        Me.T1.Size = New System.Drawing.Size(140, 195)
        Me.T1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.T1.TabIndex = 26
        Me.T1.TabStop = False
        '
        'Triangles1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Bisque
        Me.ClientSize = New System.Drawing.Size(710, 510)
        Me.Controls.Add(Me.BtnPrv)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblHdng)
        Me.Controls.Add(Me.BtnClose)
        Me.Controls.Add(Me.CT8)
        Me.Controls.Add(Me.CT7)
        Me.Controls.Add(Me.CT6)
        Me.Controls.Add(Me.CT5)
        Me.Controls.Add(Me.CT4)
        Me.Controls.Add(Me.CT3)
        Me.Controls.Add(Me.CT2)
        Me.Controls.Add(Me.CT1)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.btnNxt)
        Me.Controls.Add(Me.T6)
        Me.Controls.Add(Me.T4)
        Me.Controls.Add(Me.T8)
        Me.Controls.Add(Me.T7)
        Me.Controls.Add(Me.T5)
        Me.Controls.Add(Me.T3)
        Me.Controls.Add(Me.T2)
        Me.Controls.Add(Me.T1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.Name = "Triangles1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " "
        CType(Me.T6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnNxt As System.Windows.Forms.Button
    Friend WithEvents T6 As System.Windows.Forms.PictureBox
    Friend WithEvents T4 As System.Windows.Forms.PictureBox
    Friend WithEvents T8 As System.Windows.Forms.PictureBox
    Friend WithEvents T7 As System.Windows.Forms.PictureBox
    Friend WithEvents T5 As System.Windows.Forms.PictureBox
    Friend WithEvents T3 As System.Windows.Forms.PictureBox
    Friend WithEvents T1 As System.Windows.Forms.PictureBox
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents CT8 As System.Windows.Forms.CheckBox
    Friend WithEvents CT7 As System.Windows.Forms.CheckBox
    Friend WithEvents CT6 As System.Windows.Forms.CheckBox
    Friend WithEvents CT5 As System.Windows.Forms.CheckBox
    Friend WithEvents CT4 As System.Windows.Forms.CheckBox
    Friend WithEvents CT3 As System.Windows.Forms.CheckBox
    Friend WithEvents CT2 As System.Windows.Forms.CheckBox
    Friend WithEvents CT1 As System.Windows.Forms.CheckBox
    Friend WithEvents BtnClose As System.Windows.Forms.Button
    Friend WithEvents lblHdng As System.Windows.Forms.Label
    Friend WithEvents T2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BtnPrv As System.Windows.Forms.Button
End Class
