' Menu handlers on the main MDI form open help pages, sub-tools, customer-record forms and one
' remedy entry, each wrapped in its own Try block that reports any exception text in a message
' box. Each help handler stores its numeric ID in Label2 and runs a tblHlp query for that ID
' through executereader. It then calls MyReader.Read, so the query call must come before every
' read. The rbEnglish and rbHindi radio buttons choose between the Help_ and HelpH_ child forms
' and between the E and H column pairs. The remedy handler follows the same query-then-read order
' against Rmdy and then writes to PalmMaster.
Imports System.Data.SqlClient

Partial Public Class PalmMaster
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Help handler for ID 14. The handlers through ID 23 repeat this shape and differ only in the
    ''' ID and in which member of the help form they bring to the front, so a change to one usually
    ''' has to be made in all ten.
    ''' </summary>
    Private Sub TriangleToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TriangleToolStripMenuItem.Click
        Try
            ' The ID is written to Label2 before the query runs, so it stays set even if the query
            ' or the read then fails.
            Label2.Text = "14"
            ' The ID is a literal in the SQL text. Both language branches then call MyReader.Read,
            ' so this query has to run before either branch.
            executereader("select * from tblHlp where ID=14")
            ' When neither rbEnglish nor rbHindi is checked, the query still runs, but no help
            ' form is shown and the reader is never read.
            If rbEnglish.Checked = True Then
                ' Help_ is made a child of this MDI form before Show, so it opens inside the main
                ' window rather than as a separate top-level window.
                Help_.MdiParent = Me
                Help_.Focus()
                Help_.Show()
                ' Read returns False when tblHlp has no row with this ID. The form is then already
                ' shown and keeps whatever heading and text it held before.
                If MyReader.Read Then
                    ' LineNameE fills the heading and DescE fills the body. A DBNull in either
                    ' column cannot be converted to the String Text property, so it raises an
                    ' exception that the Catch reports.
                    Help_.lineHdng.Text = MyReader("LineNameE")
                    Help_.richHlpTxt.Text = MyReader("DescE")
                    Help_.n.BringToFront()
                End If
            ElseIf rbHindi.Checked = True Then
                ' The Hindi path mirrors the English one on the separate HelpH_ form and reads
                ' LineNameH and DescH from the same tblHlp row.
                HelpH_.MdiParent = Me
                HelpH_.Focus()
                HelpH_.Show()
                If MyReader.Read Then
                    HelpH_.lineHdng.Text = MyReader("LineNameH")
                    HelpH_.richHlpTxt.Text = MyReader("DescH")
                    HelpH_.n.BringToFront()
                End If
            End If
        Catch ex As Exception
            ' Any exception from the query, the read or a column lookup is only reported. Because
            ' Show runs before Read, the help form may already be visible with stale text when
            ' this message appears.
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' ID 15 entry: same steps as the ID 14 handler, but it brings member o of the help form
    ''' forward instead of n.
    ''' </summary>
    Private Sub CrossesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CrossesToolStripMenuItem.Click
        Try
            Label2.Text = "15"
            executereader("select * from tblHlp where ID=15")
            If rbEnglish.Checked = True Then
                Help_.MdiParent = Me
                Help_.Focus()
                Help_.Show()
                If MyReader.Read Then
                    Help_.lineHdng.Text = MyReader("LineNameE")
                    Help_.richHlpTxt.Text = MyReader("DescE")
                    Help_.o.BringToFront()
                End If
            ElseIf rbHindi.Checked = True Then
                HelpH_.MdiParent = Me
                HelpH_.Focus()
                HelpH_.Show()
                If MyReader.Read Then
                    HelpH_.lineHdng.Text = MyReader("LineNameH")
                    HelpH_.richHlpTxt.Text = MyReader("DescH")
                    HelpH_.o.BringToFront()
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' ID 16 with member p. The menu item number differs from the help ID, so the link between them
    ''' exists only in the SQL text and the Label2 value.
    ''' </summary>
    Private Sub ToolStripMenuItem10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem10.Click
        Try
            Label2.Text = "16"
            executereader("select * from tblHlp where ID=16")
            If rbEnglish.Checked = True Then
                Help_.MdiParent = Me
                Help_.Focus()
                Help_.Show()
                If MyReader.Read Then
                    Help_.lineHdng.Text = MyReader("LineNameE")
                    Help_.richHlpTxt.Text = MyReader("DescE")
                    Help_.p.BringToFront()
                End If
            ElseIf rbHindi.Checked = True Then
                HelpH_.MdiParent = Me
                HelpH_.Focus()
                HelpH_.Show()
                If MyReader.Read Then
                    HelpH_.lineHdng.Text = MyReader("LineNameH")
                    HelpH_.richHlpTxt.Text = MyReader("DescH")
                    HelpH_.p.BringToFront()
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' ID 17 with member q. The ID appears in three places (Label2, the SQL and, implicitly, the
    ''' menu wiring), and all of them must agree.
    ''' </summary>
    Private Sub ToolStripMenuItem14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem14.Click
        Try
            Label2.Text = "17"
            executereader("select * from tblHlp where ID=17")
            If rbEnglish.Checked = True Then
                Help_.MdiParent = Me
                Help_.Focus()
                Help_.Show()
                If MyReader.Read Then
                    Help_.lineHdng.Text = MyReader("LineNameE")
                    Help_.richHlpTxt.Text = MyReader("DescE")
                    Help_.q.BringToFront()
                End If
            ElseIf rbHindi.Checked = True Then
                HelpH_.MdiParent = Me
                HelpH_.Focus()
                HelpH_.Show()
                If MyReader.Read Then
                    HelpH_.lineHdng.Text = MyReader("LineNameH")
                    HelpH_.richHlpTxt.Text = MyReader("DescH")
                    HelpH_.q.BringToFront()
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' ID 18 with member r, using the same language branching and the same no-row behaviour as the
    ''' ID 14 handler.
    ''' </summary>
    Private Sub ToolStripMenuItem16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem16.Click
        Try
            Label2.Text = "18"
            executereader("select * from tblHlp where ID=18")
            If rbEnglish.Checked = True Then
                Help_.MdiParent = Me
                Help_.Focus()
                Help_.Show()
                If MyReader.Read Then
                    Help_.lineHdng.Text = MyReader("LineNameE")
                    Help_.richHlpTxt.Text = MyReader("DescE")
                    Help_.r.BringToFront()
                End If
            ElseIf rbHindi.Checked = True Then
                HelpH_.MdiParent = Me
                HelpH_.Focus()
                HelpH_.Show()
                If MyReader.Read Then
                    HelpH_.lineHdng.Text = MyReader("LineNameH")
                    HelpH_.richHlpTxt.Text = MyReader("DescH")
                    HelpH_.r.BringToFront()
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' ID 19 with member s.
    ''' </summary>
    Private Sub ToolStripMenuItem17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem17.Click
        Try
            Label2.Text = "19"
            executereader("select * from tblHlp where ID=19")
            If rbEnglish.Checked = True Then
                Help_.MdiParent = Me
                Help_.Focus()
                Help_.Show()
                If MyReader.Read Then
                    Help_.lineHdng.Text = MyReader("LineNameE")
                    Help_.richHlpTxt.Text = MyReader("DescE")
                    Help_.s.BringToFront()
                End If
            ElseIf rbHindi.Checked = True Then
                HelpH_.MdiParent = Me
                HelpH_.Focus()
                HelpH_.Show()
                If MyReader.Read Then
                    HelpH_.lineHdng.Text = MyReader("LineNameH")
                    HelpH_.richHlpTxt.Text = MyReader("DescH")
                    HelpH_.s.BringToFront()
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' ID 20 with member t.
    ''' </summary>
    Private Sub ToolStripMenuItem18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem18.Click
        Try
            Label2.Text = "20"
            executereader("select * from tblHlp where ID=20")
            If rbEnglish.Checked = True Then
                Help_.MdiParent = Me
                Help_.Focus()
                Help_.Show()
                If MyReader.Read Then
                    Help_.lineHdng.Text = MyReader("LineNameE")
                    Help_.richHlpTxt.Text = MyReader("DescE")
                    Help_.t.BringToFront()
                End If
            ElseIf rbHindi.Checked = True Then
                HelpH_.MdiParent = Me
                HelpH_.Focus()
                HelpH_.Show()
                If MyReader.Read Then
                    HelpH_.lineHdng.Text = MyReader("LineNameH")
                    HelpH_.richHlpTxt.Text = MyReader("DescH")
                    HelpH_.t.BringToFront()
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' ID 21 pairs with member w and ID 22 pairs with v, so from here the letters no longer follow
    ''' the ID order.
    ''' </summary>
    Private Sub ToolStripMenuItem19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem19.Click
        Try
            Label2.Text = "21"
            executereader("select * from tblHlp where ID=21")
            If rbEnglish.Checked = True Then
                Help_.MdiParent = Me
                Help_.Focus()
                Help_.Show()
                If MyReader.Read Then
                    Help_.lineHdng.Text = MyReader("LineNameE")
                    Help_.richHlpTxt.Text = MyReader("DescE")
                    Help_.w.BringToFront()
                End If
            ElseIf rbHindi.Checked = True Then
                HelpH_.MdiParent = Me
                HelpH_.Focus()
                HelpH_.Show()
                If MyReader.Read Then
                    HelpH_.lineHdng.Text = MyReader("LineNameH")
                    HelpH_.richHlpTxt.Text = MyReader("DescH")
                    HelpH_.w.BringToFront()
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' ID 22 with member v, the reverse of the w/v pairing one might expect from the IDs.
    ''' </summary>
    Private Sub ToolStripMenuItem20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem20.Click
        Try
            Label2.Text = "22"
            executereader("select * from tblHlp where ID=22")
            If rbEnglish.Checked = True Then
                Help_.MdiParent = Me
                Help_.Focus()
                Help_.Show()
                If MyReader.Read Then
                    Help_.lineHdng.Text = MyReader("LineNameE")
                    Help_.richHlpTxt.Text = MyReader("DescE")
                    Help_.v.BringToFront()
                End If
            ElseIf rbHindi.Checked = True Then
                HelpH_.MdiParent = Me
                HelpH_.Focus()
                HelpH_.Show()
                If MyReader.Read Then
                    HelpH_.lineHdng.Text = MyReader("LineNameH")
                    HelpH_.richHlpTxt.Text = MyReader("DescH")
                    HelpH_.v.BringToFront()
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' ID 23 with member u, the last of the ten help handlers.
    ''' </summary>
    Private Sub ToolStripMenuItem21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem21.Click
        Try
            Label2.Text = "23"
            executereader("select * from tblHlp where ID=23")
            If rbEnglish.Checked = True Then
                Help_.MdiParent = Me
                Help_.Focus()
                Help_.Show()
                If MyReader.Read Then
                    Help_.lineHdng.Text = MyReader("LineNameE")
                    Help_.richHlpTxt.Text = MyReader("DescE")
                    Help_.u.BringToFront()
                End If
            ElseIf rbHindi.Checked = True Then
                HelpH_.MdiParent = Me
                HelpH_.Focus()
                HelpH_.Show()
                If MyReader.Read Then
                    HelpH_.lineHdng.Text = MyReader("LineNameH")
                    HelpH_.richHlpTxt.Text = MyReader("DescH")
                    HelpH_.u.BringToFront()
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the SpecialSign1 child form with no database access. Unlike the help handlers, it
    ''' calls BringToFront before Show and neither sets nor reads Label2.
    ''' </summary>
    Private Sub SpecialSignToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpecialSignToolStripMenuItem.Click
        Try
            SpecialSign1.MdiParent = Me
            SpecialSign1.BringToFront()
            SpecialSign1.Show()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Opens TypeOfHand1 as an MDI child in the same way, with no language check; any language
    ''' handling is left to that form.
    ''' </summary>
    Private Sub TypeOfHandsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TypeOfHandsToolStripMenuItem.Click
        Try
            TypeOfHand1.MdiParent = Me
            TypeOfHand1.BringToFront()
            TypeOfHand1.Show()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

    End Sub

    ''' <summary>
    ''' Opens Yog1 as an MDI child, following the same three-step pattern as the other sub-tool
    ''' handlers.
    ''' </summary>
    Private Sub YogToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles YogToolStripMenuItem.Click
        Try
            Yog1.MdiParent = Me
            Yog1.BringToFront()
            Yog1.Show()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the delete form only when PersonInfo holds at least one row, so an empty table never
    ''' shows the delete screen.
    ''' </summary>
    Private Sub DToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DToolStripMenuItem.Click
        Try
            ' execute_scalar supplies the count(*) result. With 0 rows the comparison is False and
            ' the Else branch shows an information box instead.
            If execute_scalar("select count(*) from PersonInfo") > 0 Then
                DltCstmrDtl.MdiParent = Me
                DltCstmrDtl.BringToFront()
                DltCstmrDtl.Show()
            Else
                ' This is the only path in the file that returns without opening a form and
                ' without an exception.
                MsgBox("There Is No Record To Delete !", MsgBoxStyle.Information)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the save form unconditionally; unlike the delete handler, it does no row-count check
    ''' on PersonInfo.
    ''' </summary>
    Private Sub SaveToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolStripMenuItem2.Click
        Try
            SaveCstmrDtl.MdiParent = Me
            SaveCstmrDtl.BringToFront()
            SaveCstmrDtl.Show()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Remedy entry for the q1 menu item. It looks up the answer whose question text equals q1.Text
    ''' in the chosen language, shows it on Remedy, then marks row 932 in PalmMaster.
    ''' </summary>
    Private Sub q1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles q1.Click
        Try
            ' 932 is also the ID used in the update below, so both values must change together if
            ' this handler is copied for another item.
            Label3.Text = "932"
            Remedy.Show()
            Remedy.BringToFront()
            Remedy.MdiParent = Me
            If rbEnglish.Checked = True Then
                ' Doubling single quotes keeps the menu text inside the SQL string literal; for
                ' example, Don't becomes Don''t. The match is on the whole question text, so
                ' changing q1's text without changing Rmdy.R_Q_E makes the lookup find nothing.
                executereader("Select * from Rmdy where R_Q_E='" & q1.Text.Replace("'", "''") & "'")
                ' If no row matches, Remedy keeps its previous answer and title.
                If MyReader.Read = True Then
                    Remedy.richHlpTxt.Text = MyReader("R_A_E")
                    Remedy.Label1.Text = MyReader("R_Q_E")
                End If
            Else
                ' This Else covers Hindi and also the case where neither radio button is checked,
                ' so that case queries the Hindi columns R_Q_H and R_A_H.
                executereader("Select * from Rmdy where R_Q_H='" & q1.Text.Replace("'", "''") & "'")
                If MyReader.Read = True Then
                    Remedy.richHlpTxt.Text = MyReader("R_A_H")
                    Remedy.Label1.Text = MyReader("R_Q_H")
                End If
            End If
            ' Runs after either lookup, even when no row matched. It sets Stts for row 932 through
            ' the same executereader helper used for the queries.
            executereader("update PalmMaster Set Stts=yes Where ID=932")
            ' cb1 is checked after the update, so it ends up checked whether or not the update
            ' matched a row.
            Remedy.cb1.Checked = True
        Catch ex As Exception
            ' A failure at any step skips the rest, so an error in the lookup also skips the
            ' update and the cb1 check.
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
