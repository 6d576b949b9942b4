' A stand-in for the report viewer control (Microsoft.Reporting.WinForms.ReportViewer), for Palm Master under Mono.
' It shows the report as plain text in a read-only box (see LocalReport.Render); no layout, paging, printing or export.
Imports System.Reflection
Imports System.Windows.Forms

Namespace Microsoft.Reporting.WinForms

    Public Class ReportViewer
        Inherits UserControl

        Private ReadOnly _box As New TextBox With {.Multiline = True, .ReadOnly = True, .ScrollBars = ScrollBars.Both, .Dock = DockStyle.Fill}

        Public Sub New()
            Controls.Add(_box)
        End Sub

        Public ReadOnly Property LocalReport As New LocalReport()

        Public Property ShowBackButton As Boolean = True
        Public Property ShowContextMenu As Boolean = True
        Public Property ShowCredentialPrompts As Boolean = True
        Public Property ShowDocumentMapButton As Boolean = True
        Public Property ShowExportButton As Boolean = True
        Public Property ShowFindControls As Boolean = True
        Public Property ShowPageNavigationControls As Boolean = True
        Public Property ShowParameterPrompts As Boolean = True
        Public Property ShowProgress As Boolean = True
        Public Property ShowPromptAreaButton As Boolean = True
        Public Property ShowRefreshButton As Boolean = True
        Public Property ShowZoomControl As Boolean = True

        ''' <summary>The text the control shows.</summary>
        Public Overrides Property Text As String
            Get
                Return _box.Text
            End Get
            Set(value As String)
                _box.Text = value
            End Set
        End Property

        ''' <summary>Shows the report, read from the assembly of the form that hosts the control.</summary>
        Public Sub RefreshReport()
            Dim host As Form = FindForm()
            Dim asm As Assembly = If(host IsNot Nothing, host.GetType().Assembly, Assembly.GetEntryAssembly())
            Try
                Text = LocalReport.Render(asm)
            Catch ex As Exception
                Text = "An error occurred during local report processing." & vbCrLf & ex.Message
            End Try
        End Sub
    End Class

End Namespace
