Partial Class PalmMaster
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PalmMaster))
        Me.StatusStrip = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.DToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.LanguageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EnglishToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HindiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChangeHeaderToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChoiceToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.LinesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LifeLineToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HeartLineToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.HeadLineJoinedWithLifeLineToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HeadLineSeperatedFromLiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HeartLineToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.FateLineToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SunLineToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MarsLineToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MercuryLineToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TravelLineToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MarriageLineToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.IntuitionLineToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MountToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MountOfJupiterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MountOfToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MountOfMercuryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MountOfUpperMarsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MountOfLowerMarsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MountOfVenusToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MountOfMoonToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.QuadranglesToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TrianglesToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ThumbToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SpecialSignToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TypeOfHandsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.YogToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RemediesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.q1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.q2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.q3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.q4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.q5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.q6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.q7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.q8 = New System.Windows.Forms.ToolStripMenuItem()
        Me.q9 = New System.Windows.Forms.ToolStripMenuItem()
        Me.q10 = New System.Windows.Forms.ToolStripMenuItem()
        Me.q11 = New System.Windows.Forms.ToolStripMenuItem()
        Me.q12 = New System.Windows.Forms.ToolStripMenuItem()
        Me.q13 = New System.Windows.Forms.ToolStripMenuItem()
        Me.q14 = New System.Windows.Forms.ToolStripMenuItem()
        Me.q15 = New System.Windows.Forms.ToolStripMenuItem()
        Me.q16 = New System.Windows.Forms.ToolStripMenuItem()
        Me.q17 = New System.Windows.Forms.ToolStripMenuItem()
        Me.q18 = New System.Windows.Forms.ToolStripMenuItem()
        Me.q19 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem9 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem11 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem12 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem13 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PracticalOrImaginativeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AggressiveOnResistantToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem10 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem14 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem16 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem17 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem18 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem19 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem20 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem21 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem24 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem25 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem26 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TriangleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CrossesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChoiceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LineToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LifeLineLLToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HeadLineToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HeadLineJoindWithLifeLineToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HeadLineSeperatedFromLifeLineToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HeartLineToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FateLineToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SunLineToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MarsLineToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MercuryLineToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TravelLineToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MarriageLineToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.IntuitionLineToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MountToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.JupiterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaturnToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SunToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MercuryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UpperMarsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LowerMarsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VenusToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MoonToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TrianglesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.QuadranglesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ThumbToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FingresToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.rbHindi = New System.Windows.Forms.RadioButton()
        Me.rbEnglish = New System.Windows.Forms.RadioButton()
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusStrip
        '
        Me.StatusStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel})
        Me.StatusStrip.Location = New System.Drawing.Point(0, 724)
        Me.StatusStrip.Name = "StatusStrip"
        Me.StatusStrip.Size = New System.Drawing.Size(992, 22)
        Me.StatusStrip.TabIndex = 7
        Me.StatusStrip.Text = "StatusStrip"
        '
        'ToolStripStatusLabel
        '
        Me.ToolStripStatusLabel.Name = "ToolStripStatusLabel"
        Me.ToolStripStatusLabel.Size = New System.Drawing.Size(38, 17)
        Me.ToolStripStatusLabel.Text = "Status"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.MenuStrip1.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem1, Me.ChoiceToolStripMenuItem1, Me.RemediesToolStripMenuItem, Me.ToolStripMenuItem1, Me.AToolStripMenuItem1})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Padding = New System.Windows.Forms.Padding(7, 2, 0, 2)
        Me.MenuStrip1.Size = New System.Drawing.Size(992, 24)
        Me.MenuStrip1.TabIndex = 9
        Me.MenuStrip1.Text = "=="
        '
        'FileToolStripMenuItem1
        '
        Me.FileToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripMenuItem1, Me.OpenToolStripMenuItem1, Me.SaveToolStripMenuItem2, Me.SaveToolStripMenuItem1, Me.DToolStripMenuItem, Me.PrintToolStripMenuItem1, Me.LanguageToolStripMenuItem, Me.ChangeHeaderToolStripMenuItem, Me.ExitToolStripMenuItem1})
        Me.FileToolStripMenuItem1.Name = "FileToolStripMenuItem1"
        Me.FileToolStripMenuItem1.Size = New System.Drawing.Size(35, 20)
        Me.FileToolStripMenuItem1.Text = "&File"
        '
        'NewToolStripMenuItem1
        '
        Me.NewToolStripMenuItem1.Name = "NewToolStripMenuItem1"
        Me.NewToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.NewToolStripMenuItem1.Size = New System.Drawing.Size(196, 22)
        Me.NewToolStripMenuItem1.Text = "&New"
        '
        'OpenToolStripMenuItem1
        '
        Me.OpenToolStripMenuItem1.Name = "OpenToolStripMenuItem1"
        Me.OpenToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.OpenToolStripMenuItem1.Size = New System.Drawing.Size(196, 22)
        Me.OpenToolStripMenuItem1.Text = "&Open"
        '
        'SaveToolStripMenuItem2
        '
        Me.SaveToolStripMenuItem2.Name = "SaveToolStripMenuItem2"
        Me.SaveToolStripMenuItem2.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.SaveToolStripMenuItem2.Size = New System.Drawing.Size(196, 22)
        Me.SaveToolStripMenuItem2.Text = "&Save Record"
        '
        'SaveToolStripMenuItem1
        '
        Me.SaveToolStripMenuItem1.Name = "SaveToolStripMenuItem1"
        Me.SaveToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.U), System.Windows.Forms.Keys)
        Me.SaveToolStripMenuItem1.Size = New System.Drawing.Size(196, 22)
        Me.SaveToolStripMenuItem1.Text = "&Update Record"
        '
        'DToolStripMenuItem
        '
        Me.DToolStripMenuItem.Name = "DToolStripMenuItem"
        Me.DToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D), System.Windows.Forms.Keys)
        Me.DToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.DToolStripMenuItem.Text = "&Delete Record"
        '
        'PrintToolStripMenuItem1
        '
        Me.PrintToolStripMenuItem1.Name = "PrintToolStripMenuItem1"
        Me.PrintToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.PrintToolStripMenuItem1.Size = New System.Drawing.Size(196, 22)
        Me.PrintToolStripMenuItem1.Text = "&Print"
        '
        'LanguageToolStripMenuItem
        '
        Me.LanguageToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EnglishToolStripMenuItem, Me.HindiToolStripMenuItem})
        Me.LanguageToolStripMenuItem.Name = "LanguageToolStripMenuItem"
        Me.LanguageToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.LanguageToolStripMenuItem.Text = "&Language"
        '
        'EnglishToolStripMenuItem
        '
        Me.EnglishToolStripMenuItem.CheckOnClick = True
        Me.EnglishToolStripMenuItem.Name = "EnglishToolStripMenuItem"
        Me.EnglishToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.K), System.Windows.Forms.Keys)
        Me.EnglishToolStripMenuItem.Size = New System.Drawing.Size(156, 22)
        Me.EnglishToolStripMenuItem.Text = "English"
        '
        'HindiToolStripMenuItem
        '
        Me.HindiToolStripMenuItem.CheckOnClick = True
        Me.HindiToolStripMenuItem.Name = "HindiToolStripMenuItem"
        Me.HindiToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.K), System.Windows.Forms.Keys)
        Me.HindiToolStripMenuItem.Size = New System.Drawing.Size(156, 22)
        Me.HindiToolStripMenuItem.Text = "Hindi"
        '
        'ChangeHeaderToolStripMenuItem
        '
        Me.ChangeHeaderToolStripMenuItem.Name = "ChangeHeaderToolStripMenuItem"
        Me.ChangeHeaderToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.ChangeHeaderToolStripMenuItem.Text = "Change P&rint Header"
        '
        'ExitToolStripMenuItem1
        '
        Me.ExitToolStripMenuItem1.Name = "ExitToolStripMenuItem1"
        Me.ExitToolStripMenuItem1.Size = New System.Drawing.Size(196, 22)
        Me.ExitToolStripMenuItem1.Text = "E&xit   "
        '
        'ChoiceToolStripMenuItem1
        '
        Me.ChoiceToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LinesToolStripMenuItem, Me.MountToolStripMenuItem1, Me.QuadranglesToolStripMenuItem1, Me.TrianglesToolStripMenuItem1, Me.ThumbToolStripMenuItem1, Me.SpecialSignToolStripMenuItem, Me.TypeOfHandsToolStripMenuItem, Me.YogToolStripMenuItem})
        Me.ChoiceToolStripMenuItem1.Name = "ChoiceToolStripMenuItem1"
        Me.ChoiceToolStripMenuItem1.Size = New System.Drawing.Size(48, 20)
        Me.ChoiceToolStripMenuItem1.Text = "&Select"
        '
        'LinesToolStripMenuItem
        '
        Me.LinesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LifeLineToolStripMenuItem, Me.HeartLineToolStripMenuItem1, Me.HeadLineJoinedWithLifeLineToolStripMenuItem, Me.HeadLineSeperatedFromLiToolStripMenuItem, Me.HeartLineToolStripMenuItem2, Me.FateLineToolStripMenuItem1, Me.SunLineToolStripMenuItem1, Me.MarsLineToolStripMenuItem1, Me.MercuryLineToolStripMenuItem1, Me.TravelLineToolStripMenuItem1, Me.MarriageLineToolStripMenuItem1, Me.IntuitionLineToolStripMenuItem1})
        Me.LinesToolStripMenuItem.Name = "LinesToolStripMenuItem"
        Me.LinesToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.LinesToolStripMenuItem.Text = "Lines"
        '
        'LifeLineToolStripMenuItem
        '
        Me.LifeLineToolStripMenuItem.Name = "LifeLineToolStripMenuItem"
        Me.LifeLineToolStripMenuItem.Size = New System.Drawing.Size(251, 22)
        Me.LifeLineToolStripMenuItem.Text = "Life Line"
        '
        'HeartLineToolStripMenuItem1
        '
        Me.HeartLineToolStripMenuItem1.Name = "HeartLineToolStripMenuItem1"
        Me.HeartLineToolStripMenuItem1.Size = New System.Drawing.Size(251, 22)
        Me.HeartLineToolStripMenuItem1.Text = "Head Line"
        '
        'HeadLineJoinedWithLifeLineToolStripMenuItem
        '
        Me.HeadLineJoinedWithLifeLineToolStripMenuItem.Name = "HeadLineJoinedWithLifeLineToolStripMenuItem"
        Me.HeadLineJoinedWithLifeLineToolStripMenuItem.Size = New System.Drawing.Size(251, 22)
        Me.HeadLineJoinedWithLifeLineToolStripMenuItem.Text = "Head Line joined with Life Line"
        '
        'HeadLineSeperatedFromLiToolStripMenuItem
        '
        Me.HeadLineSeperatedFromLiToolStripMenuItem.Name = "HeadLineSeperatedFromLiToolStripMenuItem"
        Me.HeadLineSeperatedFromLiToolStripMenuItem.Size = New System.Drawing.Size(251, 22)
        Me.HeadLineSeperatedFromLiToolStripMenuItem.Text = "Head Line seperated from Life Line"
        '
        'HeartLineToolStripMenuItem2
        '
        Me.HeartLineToolStripMenuItem2.Name = "HeartLineToolStripMenuItem2"
        Me.HeartLineToolStripMenuItem2.Size = New System.Drawing.Size(251, 22)
        Me.HeartLineToolStripMenuItem2.Text = "Heart Line"
        '
        'FateLineToolStripMenuItem1
        '
        Me.FateLineToolStripMenuItem1.Name = "FateLineToolStripMenuItem1"
        Me.FateLineToolStripMenuItem1.Size = New System.Drawing.Size(251, 22)
        Me.FateLineToolStripMenuItem1.Text = "Fate Line"
        '
        'SunLineToolStripMenuItem1
        '
        Me.SunLineToolStripMenuItem1.Name = "SunLineToolStripMenuItem1"
        Me.SunLineToolStripMenuItem1.Size = New System.Drawing.Size(251, 22)
        Me.SunLineToolStripMenuItem1.Text = "Sun Line"
        '
        'MarsLineToolStripMenuItem1
        '
        Me.MarsLineToolStripMenuItem1.Name = "MarsLineToolStripMenuItem1"
        Me.MarsLineToolStripMenuItem1.Size = New System.Drawing.Size(251, 22)
        Me.MarsLineToolStripMenuItem1.Text = "Mars Line"
        '
        'MercuryLineToolStripMenuItem1
        '
        Me.MercuryLineToolStripMenuItem1.Name = "MercuryLineToolStripMenuItem1"
        Me.MercuryLineToolStripMenuItem1.Size = New System.Drawing.Size(251, 22)
        Me.MercuryLineToolStripMenuItem1.Text = "Mercury Line"
        '
        'TravelLineToolStripMenuItem1
        '
        Me.TravelLineToolStripMenuItem1.Name = "TravelLineToolStripMenuItem1"
        Me.TravelLineToolStripMenuItem1.Size = New System.Drawing.Size(251, 22)
        Me.TravelLineToolStripMenuItem1.Text = "Travel Line"
        '
        'MarriageLineToolStripMenuItem1
        '
        Me.MarriageLineToolStripMenuItem1.Name = "MarriageLineToolStripMenuItem1"
        Me.MarriageLineToolStripMenuItem1.Size = New System.Drawing.Size(251, 22)
        Me.MarriageLineToolStripMenuItem1.Text = "Marriage Line"
        '
        'IntuitionLineToolStripMenuItem1
        '
        Me.IntuitionLineToolStripMenuItem1.Name = "IntuitionLineToolStripMenuItem1"
        Me.IntuitionLineToolStripMenuItem1.Size = New System.Drawing.Size(251, 22)
        Me.IntuitionLineToolStripMenuItem1.Text = "Intuition Line"
        '
        'MountToolStripMenuItem1
        '
        Me.MountToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MountOfJupiterToolStripMenuItem, Me.MountOfToolStripMenuItem, Me.AToolStripMenuItem, Me.MountOfMercuryToolStripMenuItem, Me.MountOfUpperMarsToolStripMenuItem, Me.MountOfLowerMarsToolStripMenuItem, Me.MountOfVenusToolStripMenuItem, Me.MountOfMoonToolStripMenuItem})
        Me.MountToolStripMenuItem1.Name = "MountToolStripMenuItem1"
        Me.MountToolStripMenuItem1.Size = New System.Drawing.Size(196, 22)
        Me.MountToolStripMenuItem1.Text = "&Mount"
        '
        'MountOfJupiterToolStripMenuItem
        '
        Me.MountOfJupiterToolStripMenuItem.Name = "MountOfJupiterToolStripMenuItem"
        Me.MountOfJupiterToolStripMenuItem.Size = New System.Drawing.Size(186, 22)
        Me.MountOfJupiterToolStripMenuItem.Text = "Mount of Jupiter"
        '
        'MountOfToolStripMenuItem
        '
        Me.MountOfToolStripMenuItem.Name = "MountOfToolStripMenuItem"
        Me.MountOfToolStripMenuItem.Size = New System.Drawing.Size(186, 22)
        Me.MountOfToolStripMenuItem.Text = "Mount of Saturn"
        '
        'AToolStripMenuItem
        '
        Me.AToolStripMenuItem.Name = "AToolStripMenuItem"
        Me.AToolStripMenuItem.Size = New System.Drawing.Size(186, 22)
        Me.AToolStripMenuItem.Text = "Mount of Sun"
        '
        'MountOfMercuryToolStripMenuItem
        '
        Me.MountOfMercuryToolStripMenuItem.Name = "MountOfMercuryToolStripMenuItem"
        Me.MountOfMercuryToolStripMenuItem.Size = New System.Drawing.Size(186, 22)
        Me.MountOfMercuryToolStripMenuItem.Text = "Mount of Mercury"
        '
        'MountOfUpperMarsToolStripMenuItem
        '
        Me.MountOfUpperMarsToolStripMenuItem.Name = "MountOfUpperMarsToolStripMenuItem"
        Me.MountOfUpperMarsToolStripMenuItem.Size = New System.Drawing.Size(186, 22)
        Me.MountOfUpperMarsToolStripMenuItem.Text = "Mount of Upper Mars"
        '
        'MountOfLowerMarsToolStripMenuItem
        '
        Me.MountOfLowerMarsToolStripMenuItem.Name = "MountOfLowerMarsToolStripMenuItem"
        Me.MountOfLowerMarsToolStripMenuItem.Size = New System.Drawing.Size(186, 22)
        Me.MountOfLowerMarsToolStripMenuItem.Text = "Mount of Lower Mars"
        '
        'MountOfVenusToolStripMenuItem
        '
        Me.MountOfVenusToolStripMenuItem.Name = "MountOfVenusToolStripMenuItem"
        Me.MountOfVenusToolStripMenuItem.Size = New System.Drawing.Size(186, 22)
        Me.MountOfVenusToolStripMenuItem.Text = "Mount of Venus"
        '
        'MountOfMoonToolStripMenuItem
        '
        Me.MountOfMoonToolStripMenuItem.Name = "MountOfMoonToolStripMenuItem"
        Me.MountOfMoonToolStripMenuItem.Size = New System.Drawing.Size(186, 22)
        Me.MountOfMoonToolStripMenuItem.Text = "Mount of Moon"
        '
        'QuadranglesToolStripMenuItem1
        '
        Me.QuadranglesToolStripMenuItem1.Name = "QuadranglesToolStripMenuItem1"
        Me.QuadranglesToolStripMenuItem1.Size = New System.Drawing.Size(196, 22)
        Me.QuadranglesToolStripMenuItem1.Text = "&Quadrangles"
        '
        'TrianglesToolStripMenuItem1
        '
        Me.TrianglesToolStripMenuItem1.Name = "TrianglesToolStripMenuItem1"
        Me.TrianglesToolStripMenuItem1.Size = New System.Drawing.Size(196, 22)
        Me.TrianglesToolStripMenuItem1.Text = "&Triangles"
        '
        'ThumbToolStripMenuItem1
        '
        Me.ThumbToolStripMenuItem1.Name = "ThumbToolStripMenuItem1"
        Me.ThumbToolStripMenuItem1.Size = New System.Drawing.Size(196, 22)
        Me.ThumbToolStripMenuItem1.Text = "T&humb/Fingers"
        '
        'SpecialSignToolStripMenuItem
        '
        Me.SpecialSignToolStripMenuItem.Name = "SpecialSignToolStripMenuItem"
        Me.SpecialSignToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.SpecialSignToolStripMenuItem.Text = "Special Sign"
        '
        'TypeOfHandsToolStripMenuItem
        '
        Me.TypeOfHandsToolStripMenuItem.Name = "TypeOfHandsToolStripMenuItem"
        Me.TypeOfHandsToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.TypeOfHandsToolStripMenuItem.Text = "Type Of Hands/Fingers"
        '
        'YogToolStripMenuItem
        '
        Me.YogToolStripMenuItem.Name = "YogToolStripMenuItem"
        Me.YogToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.YogToolStripMenuItem.Text = "Yog"
        '
        'RemediesToolStripMenuItem
        '
        Me.RemediesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.q1, Me.q2, Me.q3, Me.q4, Me.q5, Me.q6, Me.q7, Me.q8, Me.q9, Me.q10, Me.q11, Me.q12, Me.q13, Me.q14, Me.q15, Me.q16, Me.q17, Me.q18, Me.q19})
        Me.RemediesToolStripMenuItem.Name = "RemediesToolStripMenuItem"
        Me.RemediesToolStripMenuItem.Size = New System.Drawing.Size(65, 20)
        Me.RemediesToolStripMenuItem.Text = "Remedies"
        '
        'q1
        '
        Me.q1.Name = "q1"
        Me.q1.Size = New System.Drawing.Size(323, 22)
        Me.q1.Text = "Remedies to stable financial position"
        '
        'q2
        '
        Me.q2.Name = "q2"
        Me.q2.Size = New System.Drawing.Size(323, 22)
        Me.q2.Text = "Instability in business"
        '
        'q3
        '
        Me.q3.Name = "q3"
        Me.q3.Size = New System.Drawing.Size(323, 22)
        Me.q3.Text = "Laxmi kripa prapti"
        '
        'q4
        '
        Me.q4.Name = "q4"
        Me.q4.Size = New System.Drawing.Size(323, 22)
        Me.q4.Text = "Business"
        '
        'q5
        '
        Me.q5.Name = "q5"
        Me.q5.Size = New System.Drawing.Size(323, 22)
        Me.q5.Text = "Loss in Business"
        '
        'q6
        '
        Me.q6.Name = "q6"
        Me.q6.Size = New System.Drawing.Size(323, 22)
        Me.q6.Text = "Karz Nivaran"
        '
        'q7
        '
        Me.q7.Name = "q7"
        Me.q7.Size = New System.Drawing.Size(323, 22)
        Me.q7.Text = "Become Rich and Lucky"
        '
        'q8
        '
        Me.q8.Name = "q8"
        Me.q8.Size = New System.Drawing.Size(323, 22)
        Me.q8.Text = "Success in Profession"
        '
        'q9
        '
        Me.q9.Name = "q9"
        Me.q9.Size = New System.Drawing.Size(323, 22)
        Me.q9.Text = "Sources of Life Long Earning"
        '
        'q10
        '
        Me.q10.Name = "q10"
        Me.q10.Size = New System.Drawing.Size(323, 22)
        Me.q10.Text = "To Earn Wealth"
        '
        'q11
        '
        Me.q11.Name = "q11"
        Me.q11.Size = New System.Drawing.Size(323, 22)
        Me.q11.Text = "Some More Remedies to Earn Wealth"
        '
        'q12
        '
        Me.q12.Name = "q12"
        Me.q12.Size = New System.Drawing.Size(323, 22)
        Me.q12.Text = "Remedies to Stable Wealth"
        '
        'q13
        '
        Me.q13.Name = "q13"
        Me.q13.Size = New System.Drawing.Size(323, 22)
        Me.q13.Text = "Remedies to Cure Defects in Fate Line"
        '
        'q14
        '
        Me.q14.Name = "q14"
        Me.q14.Size = New System.Drawing.Size(323, 22)
        Me.q14.Text = "Laksmi Rekhaon Ko Prabhavit Banayen"
        '
        'q15
        '
        Me.q15.Name = "q15"
        Me.q15.Size = New System.Drawing.Size(323, 22)
        Me.q15.Text = "Remedies to Get Money"
        '
        'q16
        '
        Me.q16.Name = "q16"
        Me.q16.Size = New System.Drawing.Size(323, 22)
        Me.q16.Text = "Remedies to Get Property and Good Luck"
        '
        'q17
        '
        Me.q17.Name = "q17"
        Me.q17.Size = New System.Drawing.Size(323, 22)
        Me.q17.Text = "Bhagya Rekha ke Bina Dhan Varsha Ke Upaya"
        '
        'q18
        '
        Me.q18.Name = "q18"
        Me.q18.Size = New System.Drawing.Size(323, 22)
        Me.q18.Text = "Remedies to Solve the Problem of Debt"
        '
        'q19
        '
        Me.q19.Name = "q19"
        Me.q19.Size = New System.Drawing.Size(323, 22)
        Me.q19.Text = "Remedies to Remove Problems Arising in Progress"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem2, Me.ToolStripMenuItem5, Me.ToolStripMenuItem6, Me.ToolStripMenuItem24, Me.ToolStripMenuItem25, Me.ToolStripMenuItem26, Me.TriangleToolStripMenuItem, Me.CrossesToolStripMenuItem})
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(40, 20)
        Me.ToolStripMenuItem1.Text = "&Help"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem3, Me.ToolStripMenuItem4, Me.ToolStripMenuItem7, Me.ToolStripMenuItem8, Me.ToolStripMenuItem9, Me.ToolStripMenuItem11, Me.ToolStripMenuItem12, Me.ToolStripMenuItem13})
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(156, 22)
        Me.ToolStripMenuItem2.Text = "Lines"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) _
                    Or System.Windows.Forms.Keys.L), System.Windows.Forms.Keys)
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(191, 22)
        Me.ToolStripMenuItem3.Text = "Life Line"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(191, 22)
        Me.ToolStripMenuItem4.Text = "Head Line"
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.Size = New System.Drawing.Size(191, 22)
        Me.ToolStripMenuItem7.Text = "Heart Line"
        '
        'ToolStripMenuItem8
        '
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        Me.ToolStripMenuItem8.Size = New System.Drawing.Size(191, 22)
        Me.ToolStripMenuItem8.Text = "Fate Line"
        '
        'ToolStripMenuItem9
        '
        Me.ToolStripMenuItem9.Name = "ToolStripMenuItem9"
        Me.ToolStripMenuItem9.Size = New System.Drawing.Size(191, 22)
        Me.ToolStripMenuItem9.Text = "Sun Line"
        '
        'ToolStripMenuItem11
        '
        Me.ToolStripMenuItem11.Name = "ToolStripMenuItem11"
        Me.ToolStripMenuItem11.Size = New System.Drawing.Size(191, 22)
        Me.ToolStripMenuItem11.Text = "Mercury Line"
        '
        'ToolStripMenuItem12
        '
        Me.ToolStripMenuItem12.Name = "ToolStripMenuItem12"
        Me.ToolStripMenuItem12.Size = New System.Drawing.Size(191, 22)
        Me.ToolStripMenuItem12.Text = "Travel Line"
        '
        'ToolStripMenuItem13
        '
        Me.ToolStripMenuItem13.Name = "ToolStripMenuItem13"
        Me.ToolStripMenuItem13.Size = New System.Drawing.Size(191, 22)
        Me.ToolStripMenuItem13.Text = "Marriage Line"
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PracticalOrImaginativeToolStripMenuItem, Me.AggressiveOnResistantToolStripMenuItem})
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(156, 22)
        Me.ToolStripMenuItem5.Text = "Zone"
        '
        'PracticalOrImaginativeToolStripMenuItem
        '
        Me.PracticalOrImaginativeToolStripMenuItem.Name = "PracticalOrImaginativeToolStripMenuItem"
        Me.PracticalOrImaginativeToolStripMenuItem.Size = New System.Drawing.Size(203, 22)
        Me.PracticalOrImaginativeToolStripMenuItem.Text = "Practical Or Imaginative"
        '
        'AggressiveOnResistantToolStripMenuItem
        '
        Me.AggressiveOnResistantToolStripMenuItem.Name = "AggressiveOnResistantToolStripMenuItem"
        Me.AggressiveOnResistantToolStripMenuItem.Size = New System.Drawing.Size(203, 22)
        Me.AggressiveOnResistantToolStripMenuItem.Text = "Aggressive On Resistant"
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem10, Me.ToolStripMenuItem14, Me.ToolStripMenuItem16, Me.ToolStripMenuItem17, Me.ToolStripMenuItem18, Me.ToolStripMenuItem19, Me.ToolStripMenuItem20, Me.ToolStripMenuItem21})
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(156, 22)
        Me.ToolStripMenuItem6.Text = "&Mount"
        '
        'ToolStripMenuItem10
        '
        Me.ToolStripMenuItem10.Name = "ToolStripMenuItem10"
        Me.ToolStripMenuItem10.Size = New System.Drawing.Size(186, 22)
        Me.ToolStripMenuItem10.Text = "Mount of Jupiter"
        '
        'ToolStripMenuItem14
        '
        Me.ToolStripMenuItem14.Name = "ToolStripMenuItem14"
        Me.ToolStripMenuItem14.Size = New System.Drawing.Size(186, 22)
        Me.ToolStripMenuItem14.Text = "Mount of Saturn"
        '
        'ToolStripMenuItem16
        '
        Me.ToolStripMenuItem16.Name = "ToolStripMenuItem16"
        Me.ToolStripMenuItem16.Size = New System.Drawing.Size(186, 22)
        Me.ToolStripMenuItem16.Text = "Mount of Sun"
        '
        'ToolStripMenuItem17
        '
        Me.ToolStripMenuItem17.Name = "ToolStripMenuItem17"
        Me.ToolStripMenuItem17.Size = New System.Drawing.Size(186, 22)
        Me.ToolStripMenuItem17.Text = "Mount of Mercury"
        '
        'ToolStripMenuItem18
        '
        Me.ToolStripMenuItem18.Name = "ToolStripMenuItem18"
        Me.ToolStripMenuItem18.Size = New System.Drawing.Size(186, 22)
        Me.ToolStripMenuItem18.Text = "Mount of Upper Mars"
        '
        'ToolStripMenuItem19
        '
        Me.ToolStripMenuItem19.Name = "ToolStripMenuItem19"
        Me.ToolStripMenuItem19.Size = New System.Drawing.Size(186, 22)
        Me.ToolStripMenuItem19.Text = "Mount of Lower Mars"
        '
        'ToolStripMenuItem20
        '
        Me.ToolStripMenuItem20.Name = "ToolStripMenuItem20"
        Me.ToolStripMenuItem20.Size = New System.Drawing.Size(186, 22)
        Me.ToolStripMenuItem20.Text = "Mount of Venus"
        '
        'ToolStripMenuItem21
        '
        Me.ToolStripMenuItem21.Name = "ToolStripMenuItem21"
        Me.ToolStripMenuItem21.Size = New System.Drawing.Size(186, 22)
        Me.ToolStripMenuItem21.Text = "Mount of Moon"
        '
        'ToolStripMenuItem24
        '
        Me.ToolStripMenuItem24.Name = "ToolStripMenuItem24"
        Me.ToolStripMenuItem24.Size = New System.Drawing.Size(156, 22)
        Me.ToolStripMenuItem24.Text = "Star Formation"
        '
        'ToolStripMenuItem25
        '
        Me.ToolStripMenuItem25.Name = "ToolStripMenuItem25"
        Me.ToolStripMenuItem25.Size = New System.Drawing.Size(156, 22)
        Me.ToolStripMenuItem25.Text = "Square"
        '
        'ToolStripMenuItem26
        '
        Me.ToolStripMenuItem26.Name = "ToolStripMenuItem26"
        Me.ToolStripMenuItem26.Size = New System.Drawing.Size(156, 22)
        Me.ToolStripMenuItem26.Text = "Grid"
        '
        'TriangleToolStripMenuItem
        '
        Me.TriangleToolStripMenuItem.Name = "TriangleToolStripMenuItem"
        Me.TriangleToolStripMenuItem.Size = New System.Drawing.Size(156, 22)
        Me.TriangleToolStripMenuItem.Text = "Triangle"
        '
        'CrossesToolStripMenuItem
        '
        Me.CrossesToolStripMenuItem.Name = "CrossesToolStripMenuItem"
        Me.CrossesToolStripMenuItem.Size = New System.Drawing.Size(156, 22)
        Me.CrossesToolStripMenuItem.Text = "Crosses"
        '
        'AToolStripMenuItem1
        '
        Me.AToolStripMenuItem1.Name = "AToolStripMenuItem1"
        Me.AToolStripMenuItem1.Size = New System.Drawing.Size(63, 20)
        Me.AToolStripMenuItem1.Text = "About &Us"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripMenuItem, Me.OpenToolStripMenuItem, Me.SaveToolStripMenuItem, Me.PrintToolStripMenuItem, Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(35, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'NewToolStripMenuItem
        '
        Me.NewToolStripMenuItem.Name = "NewToolStripMenuItem"
        Me.NewToolStripMenuItem.Size = New System.Drawing.Size(111, 22)
        Me.NewToolStripMenuItem.Text = "New"
        '
        'OpenToolStripMenuItem
        '
        Me.OpenToolStripMenuItem.Name = "OpenToolStripMenuItem"
        Me.OpenToolStripMenuItem.Size = New System.Drawing.Size(111, 22)
        Me.OpenToolStripMenuItem.Text = "Open"
        '
        'SaveToolStripMenuItem
        '
        Me.SaveToolStripMenuItem.Name = "SaveToolStripMenuItem"
        Me.SaveToolStripMenuItem.Size = New System.Drawing.Size(111, 22)
        Me.SaveToolStripMenuItem.Text = "Save"
        '
        'PrintToolStripMenuItem
        '
        Me.PrintToolStripMenuItem.Name = "PrintToolStripMenuItem"
        Me.PrintToolStripMenuItem.Size = New System.Drawing.Size(111, 22)
        Me.PrintToolStripMenuItem.Text = "Print"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(111, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'ChoiceToolStripMenuItem
        '
        Me.ChoiceToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LineToolStripMenuItem, Me.MountToolStripMenuItem, Me.TrianglesToolStripMenuItem, Me.QuadranglesToolStripMenuItem, Me.ThumbToolStripMenuItem, Me.FingresToolStripMenuItem})
        Me.ChoiceToolStripMenuItem.Name = "ChoiceToolStripMenuItem"
        Me.ChoiceToolStripMenuItem.Size = New System.Drawing.Size(51, 20)
        Me.ChoiceToolStripMenuItem.Text = "Choice"
        '
        'LineToolStripMenuItem
        '
        Me.LineToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LifeLineLLToolStripMenuItem, Me.HeadLineToolStripMenuItem, Me.HeadLineJoindWithLifeLineToolStripMenuItem, Me.HeadLineSeperatedFromLifeLineToolStripMenuItem, Me.HeartLineToolStripMenuItem, Me.FateLineToolStripMenuItem, Me.SunLineToolStripMenuItem, Me.MarsLineToolStripMenuItem, Me.MercuryLineToolStripMenuItem, Me.TravelLineToolStripMenuItem, Me.MarriageLineToolStripMenuItem, Me.IntuitionLineToolStripMenuItem})
        Me.LineToolStripMenuItem.Name = "LineToolStripMenuItem"
        Me.LineToolStripMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.LineToolStripMenuItem.Text = "Line"
        '
        'LifeLineLLToolStripMenuItem
        '
        Me.LifeLineLLToolStripMenuItem.Name = "LifeLineLLToolStripMenuItem"
        Me.LifeLineLLToolStripMenuItem.Size = New System.Drawing.Size(254, 22)
        Me.LifeLineLLToolStripMenuItem.Text = "Life Line"
        '
        'HeadLineToolStripMenuItem
        '
        Me.HeadLineToolStripMenuItem.Name = "HeadLineToolStripMenuItem"
        Me.HeadLineToolStripMenuItem.Size = New System.Drawing.Size(254, 22)
        Me.HeadLineToolStripMenuItem.Text = "Head Line"
        '
        'HeadLineJoindWithLifeLineToolStripMenuItem
        '
        Me.HeadLineJoindWithLifeLineToolStripMenuItem.Name = "HeadLineJoindWithLifeLineToolStripMenuItem"
        Me.HeadLineJoindWithLifeLineToolStripMenuItem.Size = New System.Drawing.Size(254, 22)
        Me.HeadLineJoindWithLifeLineToolStripMenuItem.Text = "Head Line Joind With Life Line"
        '
        'HeadLineSeperatedFromLifeLineToolStripMenuItem
        '
        Me.HeadLineSeperatedFromLifeLineToolStripMenuItem.Name = "HeadLineSeperatedFromLifeLineToolStripMenuItem"
        Me.HeadLineSeperatedFromLifeLineToolStripMenuItem.Size = New System.Drawing.Size(254, 22)
        Me.HeadLineSeperatedFromLifeLineToolStripMenuItem.Text = "Head Line Seperated From Life Line"
        '
        'HeartLineToolStripMenuItem
        '
        Me.HeartLineToolStripMenuItem.Name = "HeartLineToolStripMenuItem"
        Me.HeartLineToolStripMenuItem.Size = New System.Drawing.Size(254, 22)
        Me.HeartLineToolStripMenuItem.Text = "Heart Line"
        '
        'FateLineToolStripMenuItem
        '
        Me.FateLineToolStripMenuItem.Name = "FateLineToolStripMenuItem"
        Me.FateLineToolStripMenuItem.Size = New System.Drawing.Size(254, 22)
        Me.FateLineToolStripMenuItem.Text = "Fate Line"
        '
        'SunLineToolStripMenuItem
        '
        Me.SunLineToolStripMenuItem.Name = "SunLineToolStripMenuItem"
        Me.SunLineToolStripMenuItem.Size = New System.Drawing.Size(254, 22)
        Me.SunLineToolStripMenuItem.Text = "Sun Line"
        '
        'MarsLineToolStripMenuItem
        '
        Me.MarsLineToolStripMenuItem.Name = "MarsLineToolStripMenuItem"
        Me.MarsLineToolStripMenuItem.Size = New System.Drawing.Size(254, 22)
        Me.MarsLineToolStripMenuItem.Text = "Mars Line"
        '
        'MercuryLineToolStripMenuItem
        '
        Me.MercuryLineToolStripMenuItem.Name = "MercuryLineToolStripMenuItem"
        Me.MercuryLineToolStripMenuItem.Size = New System.Drawing.Size(254, 22)
        Me.MercuryLineToolStripMenuItem.Text = "Mercury Line"
        '
        'TravelLineToolStripMenuItem
        '
        Me.TravelLineToolStripMenuItem.Name = "TravelLineToolStripMenuItem"
        Me.TravelLineToolStripMenuItem.Size = New System.Drawing.Size(254, 22)
        Me.TravelLineToolStripMenuItem.Text = "Travel Line"
        '
        'MarriageLineToolStripMenuItem
        '
        Me.MarriageLineToolStripMenuItem.Name = "MarriageLineToolStripMenuItem"
        Me.MarriageLineToolStripMenuItem.Size = New System.Drawing.Size(254, 22)
        Me.MarriageLineToolStripMenuItem.Text = "Marriage Line"
        '
        'IntuitionLineToolStripMenuItem
        '
        Me.IntuitionLineToolStripMenuItem.Name = "IntuitionLineToolStripMenuItem"
        Me.IntuitionLineToolStripMenuItem.Size = New System.Drawing.Size(254, 22)
        Me.IntuitionLineToolStripMenuItem.Text = "Intuition Line"
        '
        'MountToolStripMenuItem
        '
        Me.MountToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.JupiterToolStripMenuItem, Me.SaturnToolStripMenuItem, Me.SunToolStripMenuItem, Me.MercuryToolStripMenuItem, Me.UpperMarsToolStripMenuItem, Me.LowerMarsToolStripMenuItem, Me.VenusToolStripMenuItem, Me.MoonToolStripMenuItem})
        Me.MountToolStripMenuItem.Name = "MountToolStripMenuItem"
        Me.MountToolStripMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.MountToolStripMenuItem.Text = "Mount"
        '
        'JupiterToolStripMenuItem
        '
        Me.JupiterToolStripMenuItem.Name = "JupiterToolStripMenuItem"
        Me.JupiterToolStripMenuItem.Size = New System.Drawing.Size(140, 22)
        Me.JupiterToolStripMenuItem.Text = "Jupiter"
        '
        'SaturnToolStripMenuItem
        '
        Me.SaturnToolStripMenuItem.Name = "SaturnToolStripMenuItem"
        Me.SaturnToolStripMenuItem.Size = New System.Drawing.Size(140, 22)
        Me.SaturnToolStripMenuItem.Text = "Saturn"
        '
        'SunToolStripMenuItem
        '
        Me.SunToolStripMenuItem.Name = "SunToolStripMenuItem"
        Me.SunToolStripMenuItem.Size = New System.Drawing.Size(140, 22)
        Me.SunToolStripMenuItem.Text = "Sun"
        '
        'MercuryToolStripMenuItem
        '
        Me.MercuryToolStripMenuItem.Name = "MercuryToolStripMenuItem"
        Me.MercuryToolStripMenuItem.Size = New System.Drawing.Size(140, 22)
        Me.MercuryToolStripMenuItem.Text = "Mercury"
        '
        'UpperMarsToolStripMenuItem
        '
        Me.UpperMarsToolStripMenuItem.Name = "UpperMarsToolStripMenuItem"
        Me.UpperMarsToolStripMenuItem.Size = New System.Drawing.Size(140, 22)
        Me.UpperMarsToolStripMenuItem.Text = "Upper Mars"
        '
        'LowerMarsToolStripMenuItem
        '
        Me.LowerMarsToolStripMenuItem.Name = "LowerMarsToolStripMenuItem"
        Me.LowerMarsToolStripMenuItem.Size = New System.Drawing.Size(140, 22)
        Me.LowerMarsToolStripMenuItem.Text = "Lower Mars"
        '
        'VenusToolStripMenuItem
        '
        Me.VenusToolStripMenuItem.Name = "VenusToolStripMenuItem"
        Me.VenusToolStripMenuItem.Size = New System.Drawing.Size(140, 22)
        Me.VenusToolStripMenuItem.Text = "Venus"
        '
        'MoonToolStripMenuItem
        '
        Me.MoonToolStripMenuItem.Name = "MoonToolStripMenuItem"
        Me.MoonToolStripMenuItem.Size = New System.Drawing.Size(140, 22)
        Me.MoonToolStripMenuItem.Text = "Moon"
        '
        'TrianglesToolStripMenuItem
        '
        Me.TrianglesToolStripMenuItem.Name = "TrianglesToolStripMenuItem"
        Me.TrianglesToolStripMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.TrianglesToolStripMenuItem.Text = "Triangles"
        '
        'QuadranglesToolStripMenuItem
        '
        Me.QuadranglesToolStripMenuItem.Name = "QuadranglesToolStripMenuItem"
        Me.QuadranglesToolStripMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.QuadranglesToolStripMenuItem.Text = "Quadrangles"
        '
        'ThumbToolStripMenuItem
        '
        Me.ThumbToolStripMenuItem.Name = "ThumbToolStripMenuItem"
        Me.ThumbToolStripMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.ThumbToolStripMenuItem.Text = "Thumb"
        '
        'FingresToolStripMenuItem
        '
        Me.FingresToolStripMenuItem.Name = "FingresToolStripMenuItem"
        Me.FingresToolStripMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.FingresToolStripMenuItem.Text = "Fingres"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(69, 20)
        Me.HelpToolStripMenuItem.Text = "About Us"
        '
        'HelpToolStripMenuItem1
        '
        Me.HelpToolStripMenuItem1.Name = "HelpToolStripMenuItem1"
        Me.HelpToolStripMenuItem1.Size = New System.Drawing.Size(40, 20)
        Me.HelpToolStripMenuItem1.Text = "Help"
        '
        'rbHindi
        '
        Me.rbHindi.BackColor = System.Drawing.Color.Transparent
        Me.rbHindi.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbHindi.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.rbHindi.Location = New System.Drawing.Point(-2, 440)
        Me.rbHindi.Name = "rbHindi"
        Me.rbHindi.Size = New System.Drawing.Size(10, 10)
        Me.rbHindi.TabIndex = 11
        Me.rbHindi.Text = "Hindi"
        Me.rbHindi.UseVisualStyleBackColor = False
        Me.rbHindi.Visible = False
        '
        'rbEnglish
        '
        Me.rbEnglish.BackColor = System.Drawing.Color.Transparent
        Me.rbEnglish.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbEnglish.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.rbEnglish.Location = New System.Drawing.Point(0, 416)
        Me.rbEnglish.Name = "rbEnglish"
        Me.rbEnglish.Size = New System.Drawing.Size(10, 10)
        Me.rbEnglish.TabIndex = 12
        Me.rbEnglish.Text = "English"
        Me.rbEnglish.UseVisualStyleBackColor = False
        Me.rbEnglish.Visible = False
        '
        'PrintDialog1
        '
        Me.PrintDialog1.UseEXDialog = True
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Blue
        Me.Label1.Location = New System.Drawing.Point(565, 3)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(116, 19)
        Me.Label1.TabIndex = 14
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label1.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(-2, 429)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(19, 13)
        Me.Label2.TabIndex = 16
        Me.Label2.Text = "=="
        Me.Label2.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(653, 6)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(39, 13)
        Me.Label3.TabIndex = 18
        Me.Label3.Text = "Label3"
        Me.Label3.Visible = False
        '
        'PalmMaster
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.Main3
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(992, 746)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.rbEnglish)
        Me.Controls.Add(Me.rbHindi)
        Me.Controls.Add(Me.StatusStrip)
        Me.Controls.Add(Me.MenuStrip1)
        Me.DoubleBuffered = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.Name = "PalmMaster"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Palm Master"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
