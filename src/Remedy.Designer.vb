<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Remedy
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
        Me.BtnClose = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.richHlpTxt = New System.Windows.Forms.RichTextBox()
        Me.cb1 = New System.Windows.Forms.CheckBox()
        Me.SuspendLayout()
        '
        'BtnClose
        '
        Me.BtnClose.BackColor = System.Drawing.Color.Bisque
        Me.BtnClose.Location = New System.Drawing.Point(693, 1)
        Me.BtnClose.Name = "BtnClose"
        Me.BtnClose.Size = New System.Drawing.Size(16, 23)
        Me.BtnClose.TabIndex = 3
        Me.BtnClose.Text = "X"
        Me.BtnClose.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Bisque
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Gray
        Me.Label1.Location = New System.Drawing.Point(5, 5)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(680, 17)
        Me.Label1.TabIndex = 0
        '
        'richHlpTxt
        '
        Me.richHlpTxt.AutoWordSelection = True
        Me.richHlpTxt.BackColor = System.Drawing.Color.Bisque
        Me.richHlpTxt.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.richHlpTxt.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.richHlpTxt.Location = New System.Drawing.Point(12, 43)
        Me.richHlpTxt.Name = "richHlpTxt"
        Me.richHlpTxt.ReadOnly = True
        Me.richHlpTxt.Size = New System.Drawing.Size(689, 437)
        Me.richHlpTxt.TabIndex = 1
        Me.richHlpTxt.Text = ""
        '
        'cb1
        '
        Me.cb1.AutoCheck = False
        Me.cb1.AutoSize = True
        Me.cb1.BackColor = System.Drawing.Color.Bisque
        Me.cb1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb1.ForeColor = System.Drawing.Color.Gray
        Me.cb1.Location = New System.Drawing.Point(12, 486)
        Me.cb1.Name = "cb1"
        Me.cb1.Size = New System.Drawing.Size(139, 17)
        Me.cb1.TabIndex = 2
        Me.cb1.Text = "Selected For Print"
        Me.cb1.UseVisualStyleBackColor = False
        '
        'Remedy
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Bisque
        Me.ClientSize = New System.Drawing.Size(710, 510)
        Me.Controls.Add(Me.cb1)
        Me.Controls.Add(Me.richHlpTxt)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.BtnClose)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.Name = "Remedy"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " "
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BtnClose As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents richHlpTxt As System.Windows.Forms.RichTextBox
    Friend WithEvents cb1 As System.Windows.Forms.CheckBox
End Class
