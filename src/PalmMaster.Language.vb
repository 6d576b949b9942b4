Imports Microsoft.Win32
Imports Microsoft.Reporting.WinForms
Partial Public Class PalmMaster
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs only for the button that becomes checked; the one being unchecked raises the same event.
    ''' </summary>
    Private Sub rbEnglish_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbEnglish.CheckedChanged
        Try
            If rbEnglish.Checked = True Then
                ShowAgain(GetType(HelpH_))
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub rbHindi_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbHindi.CheckedChanged
        Try
            If rbHindi.Checked = True Then
                ShowAgain(GetType(Help_))
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Shows the open help entry and remedy again in the language now checked. The other language's
    ''' help form is closed, then the menu item that recorded the entry (Label2, "1" to "23") or the
    ''' remedy (Label3, "932" to "950") is clicked again; its handler reads the checked button.
    ''' The forms are looked up among the MDI children, since naming Help_, HelpH_ or Remedy
    ''' directly would create their default instances.
    ''' </summary>
    Private Sub ShowAgain(ByVal otherHelp As Type)
        Dim helpOpen As Boolean = False
        Dim remedyOpen As Boolean = False
        For Each f As Form In Me.MdiChildren
            If f.Visible = True Then
                If TypeOf f Is Help_ OrElse TypeOf f Is HelpH_ Then helpOpen = True
                If TypeOf f Is Remedy Then remedyOpen = True
                If f.GetType() Is otherHelp Then f.Close()
            End If
        Next
        If helpOpen = True Then
            ' Item for each tblHlp ID, in ID order.
            Dim hlp() As ToolStripMenuItem = {ToolStripMenuItem3, ToolStripMenuItem4, ToolStripMenuItem7, _
                ToolStripMenuItem8, ToolStripMenuItem9, ToolStripMenuItem11, ToolStripMenuItem12, _
                ToolStripMenuItem13, PracticalOrImaginativeToolStripMenuItem, _
                AggressiveOnResistantToolStripMenuItem, ToolStripMenuItem24, ToolStripMenuItem25, _
                ToolStripMenuItem26, TriangleToolStripMenuItem, CrossesToolStripMenuItem, _
                ToolStripMenuItem10, ToolStripMenuItem14, ToolStripMenuItem16, ToolStripMenuItem17, _
                ToolStripMenuItem18, ToolStripMenuItem19, ToolStripMenuItem20, ToolStripMenuItem21}
            hlp(CInt(Label2.Text) - 1).PerformClick()
        End If
        If remedyOpen = True Then
            ' Item for each remedy ID, 932 to 950.
            Dim rmdy() As ToolStripMenuItem = {q1, q2, q3, q4, q5, q6, q7, q8, q9, q10, _
                q11, q12, q13, q14, q15, q16, q17, q18, q19}
            rmdy(CInt(Label3.Text) - 932).PerformClick()
        End If
    End Sub

End Class
