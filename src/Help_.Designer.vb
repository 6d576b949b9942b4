<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Help_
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
        Me.lineHdng = New System.Windows.Forms.Label()
        Me.richHlpTxt = New System.Windows.Forms.RichTextBox()
        Me.p = New System.Windows.Forms.PictureBox()
        Me.q = New System.Windows.Forms.PictureBox()
        Me.r = New System.Windows.Forms.PictureBox()
        Me.s = New System.Windows.Forms.PictureBox()
        Me.t = New System.Windows.Forms.PictureBox()
        Me.u = New System.Windows.Forms.PictureBox()
        Me.v = New System.Windows.Forms.PictureBox()
        Me.w = New System.Windows.Forms.PictureBox()
        Me.b = New System.Windows.Forms.PictureBox()
        Me.c = New System.Windows.Forms.PictureBox()
        Me.d = New System.Windows.Forms.PictureBox()
        Me.e = New System.Windows.Forms.PictureBox()
        Me.f = New System.Windows.Forms.PictureBox()
        Me.g = New System.Windows.Forms.PictureBox()
        Me.h = New System.Windows.Forms.PictureBox()
        Me.i = New System.Windows.Forms.PictureBox()
        Me.j = New System.Windows.Forms.PictureBox()
        Me.k = New System.Windows.Forms.PictureBox()
        Me.l = New System.Windows.Forms.PictureBox()
        Me.m = New System.Windows.Forms.PictureBox()
        Me.n = New System.Windows.Forms.PictureBox()
        Me.o = New System.Windows.Forms.PictureBox()
        Me.a = New System.Windows.Forms.PictureBox()
        CType(Me.p, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.q, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.r, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.s, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.u, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.v, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.w, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.e, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.f, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.g, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.h, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.i, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.j, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.k, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.l, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.n, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.o, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BtnClose
        '
        Me.BtnClose.BackColor = System.Drawing.Color.Bisque
        Me.BtnClose.Location = New System.Drawing.Point(693, 1)
        Me.BtnClose.Name = "BtnClose"
        Me.BtnClose.Size = New System.Drawing.Size(16, 23)
        Me.BtnClose.TabIndex = 58
        Me.BtnClose.Text = "X"
        Me.BtnClose.UseVisualStyleBackColor = False
        '
        'lineHdng
        '
        Me.lineHdng.BackColor = System.Drawing.Color.Bisque
        Me.lineHdng.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lineHdng.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lineHdng.ForeColor = System.Drawing.Color.Gray
        Me.lineHdng.Location = New System.Drawing.Point(5, 5)
        Me.lineHdng.Name = "lineHdng"
        Me.lineHdng.Size = New System.Drawing.Size(680, 17)
        Me.lineHdng.TabIndex = 62
        Me.lineHdng.Text = "Help Of Lines"
        '
        'richHlpTxt
        '
        Me.richHlpTxt.AutoWordSelection = True
        Me.richHlpTxt.BackColor = System.Drawing.Color.Bisque
        Me.richHlpTxt.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.richHlpTxt.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.richHlpTxt.Location = New System.Drawing.Point(166, 43)
        Me.richHlpTxt.Name = "richHlpTxt"
        Me.richHlpTxt.ReadOnly = True
        Me.richHlpTxt.Size = New System.Drawing.Size(535, 437)
        Me.richHlpTxt.TabIndex = 63
        Me.richHlpTxt.Text = ""
        '
        'p
        '
        Me.p.Image = Global.Palm_Master.My.Resources.Resources.Hlp_p
        Me.p.Location = New System.Drawing.Point(12, 29)
        Me.p.Name = "p"
        Me.p.Size = New System.Drawing.Size(140, 195)
        Me.p.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.p.TabIndex = 85
        Me.p.TabStop = False
        '
        'q
        '
        Me.q.Image = Global.Palm_Master.My.Resources.Resources.Hlp_q
        Me.q.Location = New System.Drawing.Point(12, 29)
        Me.q.Name = "q"
        Me.q.Size = New System.Drawing.Size(140, 195)
        Me.q.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.q.TabIndex = 84
        Me.q.TabStop = False
        '
        'r
        '
        Me.r.Image = Global.Palm_Master.My.Resources.Resources.Hlp_r
        Me.r.Location = New System.Drawing.Point(12, 29)
        Me.r.Name = "r"
        Me.r.Size = New System.Drawing.Size(140, 195)
        Me.r.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.r.TabIndex = 83
        Me.r.TabStop = False
        '
        's
        '
        Me.s.Image = Global.Palm_Master.My.Resources.Resources.Hlp_s
        Me.s.Location = New System.Drawing.Point(12, 29)
        Me.s.Name = "s"
        Me.s.Size = New System.Drawing.Size(140, 195)
        Me.s.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.s.TabIndex = 82
        Me.s.TabStop = False
        '
        't
        '
        Me.t.Image = Global.Palm_Master.My.Resources.Resources.Hlp_t
        Me.t.Location = New System.Drawing.Point(12, 29)
        Me.t.Name = "t"
        Me.t.Size = New System.Drawing.Size(140, 195)
        Me.t.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.t.TabIndex = 81
        Me.t.TabStop = False
        '
        'u
        '
        Me.u.Image = Global.Palm_Master.My.Resources.Resources.Hlp_u
        Me.u.Location = New System.Drawing.Point(12, 29)
        Me.u.Name = "u"
        Me.u.Size = New System.Drawing.Size(140, 195)
        Me.u.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.u.TabIndex = 80
        Me.u.TabStop = False
        '
        'v
        '
        Me.v.Image = Global.Palm_Master.My.Resources.Resources.Hlp_v
        Me.v.Location = New System.Drawing.Point(12, 29)
        Me.v.Name = "v"
        Me.v.Size = New System.Drawing.Size(140, 195)
        Me.v.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.v.TabIndex = 79
        Me.v.TabStop = False
        '
        'w
        '
        Me.w.Image = Global.Palm_Master.My.Resources.Resources.Hlp_w
        Me.w.Location = New System.Drawing.Point(12, 29)
        Me.w.Name = "w"
        Me.w.Size = New System.Drawing.Size(140, 195)
        Me.w.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.w.TabIndex = 78
        Me.w.TabStop = False
        '
        'b
        '
        Me.b.Image = Global.Palm_Master.My.Resources.Resources.Hlp_b
        Me.b.Location = New System.Drawing.Point(12, 30)
        Me.b.Name = "b"
        Me.b.Size = New System.Drawing.Size(140, 195)
        Me.b.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.b.TabIndex = 77
        Me.b.TabStop = False
        '
        'c
        '
        Me.c.Image = Global.Palm_Master.My.Resources.Resources.Hlp_c
        Me.c.Location = New System.Drawing.Point(12, 29)
        Me.c.Name = "c"
        Me.c.Size = New System.Drawing.Size(140, 195)
        Me.c.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.c.TabIndex = 76
        Me.c.TabStop = False
        '
        'd
        '
        Me.d.Image = Global.Palm_Master.My.Resources.Resources.Hlp_d
        Me.d.Location = New System.Drawing.Point(12, 30)
        Me.d.Name = "d"
        Me.d.Size = New System.Drawing.Size(140, 195)
        Me.d.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.d.TabIndex = 75
        Me.d.TabStop = False
        '
        'e
        '
        Me.e.Image = Global.Palm_Master.My.Resources.Resources.Hlp_e
        Me.e.Location = New System.Drawing.Point(12, 30)
        Me.e.Name = "e"
        Me.e.Size = New System.Drawing.Size(140, 195)
        Me.e.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.e.TabIndex = 74
        Me.e.TabStop = False
        '
        'f
        '
        Me.f.Image = Global.Palm_Master.My.Resources.Resources.Hlp_f
        Me.f.Location = New System.Drawing.Point(12, 30)
        Me.f.Name = "f"
        Me.f.Size = New System.Drawing.Size(140, 195)
        Me.f.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.f.TabIndex = 73
        Me.f.TabStop = False
        '
        'g
        '
        Me.g.Image = Global.Palm_Master.My.Resources.Resources.Hlp_g
        Me.g.Location = New System.Drawing.Point(12, 30)
        Me.g.Name = "g"
        Me.g.Size = New System.Drawing.Size(140, 195)
        Me.g.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.g.TabIndex = 72
        Me.g.TabStop = False
        '
        'h
        '
        Me.h.Image = Global.Palm_Master.My.Resources.Resources.Hlp_h
        Me.h.Location = New System.Drawing.Point(12, 29)
        Me.h.Name = "h"
        Me.h.Size = New System.Drawing.Size(140, 195)
        Me.h.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.h.TabIndex = 71
        Me.h.TabStop = False
        '
        'i
        '
        Me.i.Image = Global.Palm_Master.My.Resources.Resources.Hlp_ii
        Me.i.Location = New System.Drawing.Point(12, 29)
        Me.i.Name = "i"
        Me.i.Size = New System.Drawing.Size(140, 195)
        Me.i.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.i.TabIndex = 70
        Me.i.TabStop = False
        '
        'j
        '
        Me.j.Image = Global.Palm_Master.My.Resources.Resources.Hlp_J
        Me.j.Location = New System.Drawing.Point(12, 30)
        Me.j.Name = "j"
        Me.j.Size = New System.Drawing.Size(140, 195)
        Me.j.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.j.TabIndex = 69
        Me.j.TabStop = False
        '
        'k
        '
        Me.k.Image = Global.Palm_Master.My.Resources.Resources.Hlp_K
        Me.k.Location = New System.Drawing.Point(12, 30)
        Me.k.Name = "k"
        Me.k.Size = New System.Drawing.Size(140, 195)
        Me.k.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.k.TabIndex = 68
        Me.k.TabStop = False
        '
        'l
        '
        Me.l.Image = Global.Palm_Master.My.Resources.Resources.Hlp_l
        Me.l.Location = New System.Drawing.Point(12, 30)
        Me.l.Name = "l"
        Me.l.Size = New System.Drawing.Size(140, 195)
        Me.l.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.l.TabIndex = 67
        Me.l.TabStop = False
        '
        'm
        '
        Me.m.Image = Global.Palm_Master.My.Resources.Resources.Hlp_m
        Me.m.Location = New System.Drawing.Point(12, 30)
        Me.m.Name = "m"
        Me.m.Size = New System.Drawing.Size(140, 195)
        Me.m.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.m.TabIndex = 66
        Me.m.TabStop = False
        '
        'n
        '
        Me.n.Image = Global.Palm_Master.My.Resources.Resources.Hlp_n
        Me.n.Location = New System.Drawing.Point(12, 29)
        Me.n.Name = "n"
        Me.n.Size = New System.Drawing.Size(140, 195)
        Me.n.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.n.TabIndex = 65
        Me.n.TabStop = False
        '
        'o
        '
        Me.o.Image = Global.Palm_Master.My.Resources.Resources.Hlp_0
        Me.o.Location = New System.Drawing.Point(12, 30)
        Me.o.Name = "o"
        Me.o.Size = New System.Drawing.Size(140, 195)
        Me.o.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.o.TabIndex = 64
        Me.o.TabStop = False
        '
        'a
        '
        Me.a.Image = Global.Palm_Master.My.Resources.Resources.Hlp1
        Me.a.Location = New System.Drawing.Point(12, 29)
        Me.a.Name = "a"
        Me.a.Size = New System.Drawing.Size(140, 195)
        Me.a.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.a.TabIndex = 59
        Me.a.TabStop = False
        '
        'Help_
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Bisque
        Me.ClientSize = New System.Drawing.Size(710, 510)
        Me.Controls.Add(Me.p)
        Me.Controls.Add(Me.q)
        Me.Controls.Add(Me.r)
        Me.Controls.Add(Me.s)
        Me.Controls.Add(Me.t)
        Me.Controls.Add(Me.u)
        Me.Controls.Add(Me.v)
        Me.Controls.Add(Me.w)
        Me.Controls.Add(Me.b)
        Me.Controls.Add(Me.c)
        Me.Controls.Add(Me.d)
        Me.Controls.Add(Me.e)
        Me.Controls.Add(Me.f)
        Me.Controls.Add(Me.g)
        Me.Controls.Add(Me.h)
        Me.Controls.Add(Me.i)
        Me.Controls.Add(Me.j)
        Me.Controls.Add(Me.k)
        Me.Controls.Add(Me.l)
        Me.Controls.Add(Me.m)
        Me.Controls.Add(Me.n)
        Me.Controls.Add(Me.o)
        Me.Controls.Add(Me.richHlpTxt)
        Me.Controls.Add(Me.lineHdng)
        Me.Controls.Add(Me.a)
        Me.Controls.Add(Me.BtnClose)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.Name = "Help_"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " "
        CType(Me.p, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.q, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.r, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.s, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.u, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.v, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.w, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.e, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.f, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.g, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.h, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.i, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.j, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.k, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.l, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.n, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.o, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BtnClose As System.Windows.Forms.Button
    Friend WithEvents a As System.Windows.Forms.PictureBox
    Friend WithEvents lineHdng As System.Windows.Forms.Label
    Friend WithEvents richHlpTxt As System.Windows.Forms.RichTextBox
    Friend WithEvents o As System.Windows.Forms.PictureBox
    Friend WithEvents n As System.Windows.Forms.PictureBox
    Friend WithEvents m As System.Windows.Forms.PictureBox
    Friend WithEvents l As System.Windows.Forms.PictureBox
    Friend WithEvents k As System.Windows.Forms.PictureBox
    Friend WithEvents j As System.Windows.Forms.PictureBox
    Friend WithEvents i As System.Windows.Forms.PictureBox
    Friend WithEvents h As System.Windows.Forms.PictureBox
    Friend WithEvents g As System.Windows.Forms.PictureBox
    Friend WithEvents f As System.Windows.Forms.PictureBox
    Friend WithEvents e As System.Windows.Forms.PictureBox
    Friend WithEvents d As System.Windows.Forms.PictureBox
    Friend WithEvents c As System.Windows.Forms.PictureBox
    Friend WithEvents b As System.Windows.Forms.PictureBox
    Friend WithEvents w As System.Windows.Forms.PictureBox
    Friend WithEvents v As System.Windows.Forms.PictureBox
    Friend WithEvents u As System.Windows.Forms.PictureBox
    Friend WithEvents t As System.Windows.Forms.PictureBox
    Friend WithEvents s As System.Windows.Forms.PictureBox
    Friend WithEvents r As System.Windows.Forms.PictureBox
    Friend WithEvents q As System.Windows.Forms.PictureBox
    Friend WithEvents p As System.Windows.Forms.PictureBox
End Class
