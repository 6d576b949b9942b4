' A Windows Forms window whose fields hold its menu bar, a status strip, a tooltip, a print
' dialog, a timer, three labels and two language radio buttons, plus one public string field.
' Every field starts as Nothing, and the constructor calls InitializeComponent before anything
' else. Because most fields are declared WithEvents, assigning a control to one attaches any
' Handles clauses on that field elsewhere in the class, and replacing or clearing the field
' detaches them. Dispose releases the components container only when it exists and the call comes
' from explicit disposal, then always passes control to the base Form.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PalmMaster
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' A single ToolTip component can supply hover text for many controls, each registered through
    ''' SetToolTip, so one field is enough for the whole window.
    ''' </summary>
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    ''' <summary>
    ''' A status label only appears once it is placed in a strip's Items collection, so this label
    ''' and StatusStrip are meant to be used together.
    ''' </summary>
    Friend WithEvents ToolStripStatusLabel As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents StatusStrip As System.Windows.Forms.StatusStrip
    ''' <summary>
    ''' Many menu fields below share a base name, such as FileToolStripMenuItem and
    ''' FileToolStripMenuItem1. Each one is a separate object with its own events, so a handler
    ''' bound to one never fires for the other.
    ''' </summary>
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ChoiceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LineToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LifeLineLLToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HeadLineToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HeadLineJoindWithLifeLineToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HeadLineSeperatedFromLifeLineToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HeartLineToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FateLineToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SunLineToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MarsLineToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MercuryLineToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TravelLineToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MarriageLineToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IntuitionLineToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MountToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents JupiterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaturnToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SunToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MercuryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UpperMarsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LowerMarsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VenusToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MoonToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TrianglesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents QuadranglesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ThumbToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FingresToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' This second File set mirrors the names of the first set. A change made to one item, such as
    ''' its text, enabled state or handler, does not carry over to its counterpart.
    ''' </summary>
    Friend WithEvents FileToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ChoiceToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LinesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LifeLineToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HeartLineToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HeadLineJoinedWithLifeLineToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MountToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents QuadranglesToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TrianglesToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ThumbToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HeadLineSeperatedFromLiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HeartLineToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FateLineToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SunLineToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MarsLineToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MercuryLineToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TravelLineToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MarriageLineToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IntuitionLineToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MountOfJupiterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MountOfToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MountOfMercuryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MountOfUpperMarsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MountOfLowerMarsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MountOfVenusToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MountOfMoonToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' If both radio buttons share a parent container and keep the default AutoCheck setting,
    ''' checking one unchecks the other. The CheckedChanged event then fires on both, once for the
    ''' button that clears and once for the button that sets.
    ''' </summary>
    Friend WithEvents rbHindi As System.Windows.Forms.RadioButton
    Friend WithEvents rbEnglish As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' A PrintDialog only gathers printer settings and returns a DialogResult from ShowDialog. The
    ''' page drawing has to come from a PrintDocument that the code supplies.
    ''' </summary>
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents ChangeHeaderToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem24 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem25 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem26 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem9 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem11 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem12 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem13 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PracticalOrImaginativeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AggressiveOnResistantToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TriangleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CrossesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem10 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem14 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem16 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem17 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem18 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem19 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem20 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem21 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SpecialSignToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TypeOfHandsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' A Windows Forms Timer raises Tick on the UI thread, so its handlers can touch controls
    ''' directly. It fires only while Enabled is True, and a long handler delays later ticks instead
    ''' of running them in parallel.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents YogToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' This is a third Save item, separate from SaveToolStripMenuItem and SaveToolStripMenuItem1. A
    ''' handler meant to cover every Save command must list each one.
    ''' </summary>
    Friend WithEvents SaveToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label2 As System.Windows.Forms.Label
    ''' <summary>
    ''' English and Hindi can be picked both here and through rbEnglish and rbHindi. These are
    ''' distinct controls with separate events, so any state they share has to be kept in step by
    ''' handler code.
    ''' </summary>
    Friend WithEvents LanguageToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EnglishToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HindiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RemediesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' There are nineteen separate fields, q1 through q19. A handler meant to serve all of them
    ''' must name each one in its Handles clause or be attached to each with AddHandler.
    ''' </summary>
    Friend WithEvents q1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents q2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents q3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents q4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents q5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents q6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents q7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents q8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents q9 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents q10 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents q11 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents q12 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents q13 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents q14 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents q15 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents q16 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents q17 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents q18 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents q19 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label3 As System.Windows.Forms.Label

    ''' <summary>
    ''' This public field has no initializer, so it holds Nothing until some code assigns it. Code
    ''' that reads it, including code outside this class, must allow for Nothing.
    ''' </summary>
    Public nme As String

    ''' <summary>
    ''' The call to InitializeComponent must come first in New. Any code added after it can then see
    ''' the controls that call assigns, while code placed before it would find every field still
    ''' Nothing.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The components container can be Nothing when no container-owned components were created,
        ' and this check prevents a NullReferenceException in that case. Requiring disposing to be
        ' True means the container is never touched on the finalizer path, where other managed
        ' objects may already be gone.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call sits outside the If, so it runs whether or not components exist and on
        ' both the explicit and the finalizer paths. Moving it inside the condition would keep the
        ' form's window handle and child controls from being released on those other paths.
        MyBase.Dispose(disposing)
    End Sub

End Class
