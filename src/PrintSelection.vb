' Refreshes ReportViewer1 when the form loads, so its report is rendered as soon as the form
' opens.
Imports Microsoft.Reporting.WinForms
Public Class PrintSelection

    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)

    End Sub
    Private Sub PrintSelection_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        Me.ReportViewer1.RefreshReport()
    End Sub

End Class
