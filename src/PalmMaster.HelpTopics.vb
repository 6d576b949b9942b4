' Shows a help topic inside this MDI window when one of thirteen menu items is clicked. Each
' handler writes the topic number into Label2 and queries that row of tblHlp through
' executereader. It then reads the shared MyReader to fill Help_ from the E columns when rbEnglish
' is checked, or HelpH_ from the H columns when rbHindi is checked. The query has to run before
' MyReader.Read, because every handler reads its row from that shared reader rather than a local
' one. The handlers differ only in the ID, the Label2 text and which letter-named member they
' bring to the front.
Imports System.Data.OleDb
Partial Public Class PalmMaster
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Opens help topic 1. Label2 is set before the query, so it shows "1" even if a later step
    ''' throws. When neither rbEnglish nor rbHindi is checked, the query still runs but no help form
    ''' is shown or filled.
    ''' </summary>
    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click
        Try
            Label2.Text = "1"
            ' MyReader is read inside both branches below, so this call has to stay ahead of them.
            ' In every handler the ID in this SQL text matches the number written to Label2.
            Call executereader("select * from tblHlp where ID=1")
            If rbEnglish.Checked = True Then
                ' The form is attached to this window and shown before the row is read, so it
                ' appears even when tblHlp has no row with ID 1. In that case its heading and text
                ' keep whatever an earlier click put there.
                Help_.MdiParent = Me
                Help_.Focus()
                Help_.Show()
                ' Read returns False when the query matched nothing, which skips the assignments.
                ' Only the first matching row is used.
                If MyReader.Read = True Then
                    ' Item returns an Object that VB converts to String for Text. A null column
                    ' value cannot be converted, so the exception lands in the Catch below with
                    ' the form already shown.
                    Help_.lineHdng.Text = MyReader.Item("LineNameE")
                    Help_.richHlpTxt.Text = MyReader.Item("DescE")
                    ' Member a is the one brought forward for topic 1. The handlers pair each ID
                    ' with the next letter in turn, so ID 2 uses b, ID 9 uses i and ID 13 uses m.
                    Help_.a.BringToFront()
                End If
            ElseIf rbHindi.Checked = True Then


                ' This follows the same steps as the English branch, but on HelpH_ with LineNameH
                ' and DescH. Each click therefore updates only one of the two forms.
                HelpH_.MdiParent = Me
                HelpH_.Focus()
                HelpH_.Show()
                If MyReader.Read = True Then
                    HelpH_.lineHdng.Text = MyReader.Item("LineNameH")
                    HelpH_.richHlpTxt.Text = MyReader.Item("DescH")
                    HelpH_.a.BringToFront()
                End If


            End If


        Catch ex As Exception
            ' Any exception from the query, the reader or the form calls is reported in a message
            ' box and the handler ends. Steps already done, such as the Label2 change or showing
            ' the form, are not undone.
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Opens topic 2 by the same steps as topic 1. Only the ID, the Label2 text and member b
    ''' differ.
    ''' </summary>
    Private Sub ToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem4.Click
        Try
            Label2.Text = "2"
            Call executereader("select * from tblHlp where ID=2")
            If rbEnglish.Checked = True Then
                Help_.MdiParent = Me
                Help_.Focus()
                Help_.Show()
                ' If row 2 is missing, Help_ stays open with the previous topic's heading and
                ' text.
                If MyReader.Read = True Then
                    Help_.lineHdng.Text = MyReader.Item("LineNameE")
                    Help_.richHlpTxt.Text = MyReader.Item("DescE")
                    Help_.b.BringToFront()
                End If
            ElseIf rbHindi.Checked = True Then


                HelpH_.MdiParent = Me
                HelpH_.Focus()
                HelpH_.Show()
                If MyReader.Read = True Then
                    HelpH_.lineHdng.Text = MyReader.Item("LineNameH")
                    HelpH_.richHlpTxt.Text = MyReader.Item("DescH")
                    ' Member b on HelpH_ mirrors the one used on Help_, so both forms select the
                    ' same letter for a given ID.
                    HelpH_.b.BringToFront()
                End If


            End If


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' ToolStripMenuItem7 opens topic 3. The menu item numbers skip values, so an item's name does
    ''' not give the ID it requests.
    ''' </summary>
    Private Sub ToolStripMenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem7.Click
        Try
            Label2.Text = "3"
            Call executereader("select * from tblHlp where ID=3")
            If rbEnglish.Checked = True Then
                Help_.MdiParent = Me
                Help_.Focus()
                Help_.Show()
                If MyReader.Read = True Then
                    Help_.lineHdng.Text = MyReader.Item("LineNameE")
                    Help_.richHlpTxt.Text = MyReader.Item("DescE")
                    ' Member c goes with ID 3.
                    Help_.c.BringToFront()
                End If
            ElseIf rbHindi.Checked = True Then


                HelpH_.MdiParent = Me
                HelpH_.Focus()
                HelpH_.Show()
                If MyReader.Read = True Then
                    HelpH_.lineHdng.Text = MyReader.Item("LineNameH")
                    HelpH_.richHlpTxt.Text = MyReader.Item("DescH")
                    ' If DescH is null for row 3, the conversion to String fails after the form is
                    ' already shown, and the message box reports it.
                    HelpH_.c.BringToFront()
                End If


            End If


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' ToolStripMenuItem8 opens topic 4 with member d, using the same query, show-then-read order
    ''' and language choice as the handlers above.
    ''' </summary>
    Private Sub ToolStripMenuItem8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem8.Click
        Try
            Label2.Text = "4"
            ' A failing query here skips both branches and goes straight to the message box, but
            ' Label2 already reads "4".
            Call executereader("select * from tblHlp where ID=4")
            If rbEnglish.Checked = True Then
                Help_.MdiParent = Me
                Help_.Focus()
                Help_.Show()
                If MyReader.Read = True Then
                    Help_.lineHdng.Text = MyReader.Item("LineNameE")
                    Help_.richHlpTxt.Text = MyReader.Item("DescE")
                    Help_.d.BringToFront()
                End If
            ElseIf rbHindi.Checked = True Then


                HelpH_.MdiParent = Me
                HelpH_.Focus()
                HelpH_.Show()
                If MyReader.Read = True Then
                    HelpH_.lineHdng.Text = MyReader.Item("LineNameH")
                    HelpH_.richHlpTxt.Text = MyReader.Item("DescH")
                    HelpH_.d.BringToFront()
                End If


            End If


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' ToolStripMenuItem9 opens topic 5 with member e.
    ''' </summary>
    Private Sub ToolStripMenuItem9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem9.Click
        Try
            Label2.Text = "5"
            Call executereader("select * from tblHlp where ID=5")
            If rbEnglish.Checked = True Then
                Help_.MdiParent = Me
                Help_.Focus()
                Help_.Show()
                If MyReader.Read = True Then
                    Help_.lineHdng.Text = MyReader.Item("LineNameE")
                    Help_.richHlpTxt.Text = MyReader.Item("DescE")
                    ' Help_.e names the form's member, not this handler's EventArgs parameter e,
                    ' because the access is qualified by Help_.
                    Help_.e.BringToFront()
                End If
            ElseIf rbHindi.Checked = True Then


                HelpH_.MdiParent = Me
                HelpH_.Focus()
                HelpH_.Show()
                If MyReader.Read = True Then
                    HelpH_.lineHdng.Text = MyReader.Item("LineNameH")
                    HelpH_.richHlpTxt.Text = MyReader.Item("DescH")
                    ' HelpH_.e is likewise resolved on HelpH_ and is unaffected by the parameter
                    ' of the same name.
                    HelpH_.e.BringToFront()
                End If


            End If


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' ToolStripMenuItem11 opens topic 6 with member f. The handler ends after one row, so a second
    ''' row with ID 6 would be ignored.
    ''' </summary>
    Private Sub ToolStripMenuItem11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem11.Click
        Try
            Label2.Text = "6"
            Call executereader("select * from tblHlp where ID=6")
            If rbEnglish.Checked = True Then
                Help_.MdiParent = Me
                Help_.Focus()
                Help_.Show()
                If MyReader.Read = True Then
                    Help_.lineHdng.Text = MyReader.Item("LineNameE")
                    Help_.richHlpTxt.Text = MyReader.Item("DescE")
                    ' Member f corresponds to ID 6 in the letter sequence that starts with a at ID
                    ' 1.
                    Help_.f.BringToFront()
                End If
            ElseIf rbHindi.Checked = True Then


                HelpH_.MdiParent = Me
                HelpH_.Focus()
                HelpH_.Show()
                If MyReader.Read = True Then
                    HelpH_.lineHdng.Text = MyReader.Item("LineNameH")
                    HelpH_.richHlpTxt.Text = MyReader.Item("DescH")
                    HelpH_.f.BringToFront()
                End If


            End If


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' ToolStripMenuItem12 opens topic 7 with member g and behaves like the other handlers when no
    ''' language button is checked: the query runs and nothing is shown.
    ''' </summary>
    Private Sub ToolStripMenuItem12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem12.Click
        Try
            Label2.Text = "7"
            Call executereader("select * from tblHlp where ID=7")
            If rbEnglish.Checked = True Then
                Help_.MdiParent = Me
                Help_.Focus()
                Help_.Show()
                If MyReader.Read = True Then
                    Help_.lineHdng.Text = MyReader.Item("LineNameE")
                    Help_.richHlpTxt.Text = MyReader.Item("DescE")
                    ' Member g is brought forward only after both text fields have been assigned
                    ' without error.
                    Help_.g.BringToFront()
                End If
            ElseIf rbHindi.Checked = True Then


                HelpH_.MdiParent = Me
                HelpH_.Focus()
                HelpH_.Show()
                If MyReader.Read = True Then
                    HelpH_.lineHdng.Text = MyReader.Item("LineNameH")
                    HelpH_.richHlpTxt.Text = MyReader.Item("DescH")
                    HelpH_.g.BringToFront()
                End If


            End If


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' ToolStripMenuItem13 opens topic 8 with member h.
    ''' </summary>
    Private Sub ToolStripMenuItem13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem13.Click
        Try
            Label2.Text = "8"
            Call executereader("select * from tblHlp where ID=8")
            If rbEnglish.Checked = True Then
                Help_.MdiParent = Me
                Help_.Focus()
                Help_.Show()
                If MyReader.Read = True Then
                    Help_.lineHdng.Text = MyReader.Item("LineNameE")
                    Help_.richHlpTxt.Text = MyReader.Item("DescE")
                    ' Member h goes with ID 8, the last ID handled by a numbered menu item before
                    ' the jump to ID 11.
                    Help_.h.BringToFront()
                End If
            ElseIf rbHindi.Checked = True Then


                HelpH_.MdiParent = Me
                HelpH_.Focus()
                HelpH_.Show()
                If MyReader.Read = True Then
                    HelpH_.lineHdng.Text = MyReader.Item("LineNameH")
                    HelpH_.richHlpTxt.Text = MyReader.Item("DescH")
                    HelpH_.h.BringToFront()
                End If

             End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' ToolStripMenuItem24 opens ID 11 with member k. IDs 9 and 10 come from the two named menu
    ''' items further down, so the handlers here do not run in ID order.
    ''' </summary>
    Private Sub ToolStripMenuItem24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem24.Click
        Try
            Label2.Text = "11"
            Call executereader("select * from tblHlp where ID=11")
            If rbEnglish.Checked = True Then
                Help_.MdiParent = Me
                Help_.Focus()
                Help_.Show()
                If MyReader.Read = True Then
                    Help_.lineHdng.Text = MyReader.Item("LineNameE")
                    Help_.richHlpTxt.Text = MyReader.Item("DescE")
                    ' Member k keeps the sequence: the eleventh letter for ID 11.
                    Help_.k.BringToFront()
                End If
            ElseIf rbHindi.Checked = True Then


                HelpH_.MdiParent = Me
                HelpH_.Focus()
                HelpH_.Show()
                If MyReader.Read = True Then
                    HelpH_.lineHdng.Text = MyReader.Item("LineNameH")
                    HelpH_.richHlpTxt.Text = MyReader.Item("DescH")
                    HelpH_.k.BringToFront()
                End If


            End If


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' PracticalOrImaginativeToolStripMenuItem opens topic 9 with member i, filling the same two
    ''' forms as the numbered items.
    ''' </summary>
    Private Sub PracticalOrImaginativeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PracticalOrImaginativeToolStripMenuItem.Click
        Try
            Label2.Text = "9"
            Call executereader("select * from tblHlp where ID=9")
            If rbEnglish.Checked = True Then
                Help_.MdiParent = Me
                Help_.Focus()
                Help_.Show()
                If MyReader.Read = True Then
                    Help_.lineHdng.Text = MyReader.Item("LineNameE")
                    Help_.richHlpTxt.Text = MyReader.Item("DescE")
                    ' Member i goes with ID 9.
                    Help_.i.BringToFront()
                End If
            ElseIf rbHindi.Checked = True Then


                HelpH_.MdiParent = Me
                HelpH_.Focus()
                HelpH_.Show()
                If MyReader.Read = True Then
                    HelpH_.lineHdng.Text = MyReader.Item("LineNameH")
                    HelpH_.richHlpTxt.Text = MyReader.Item("DescH")
                    HelpH_.i.BringToFront()
                End If


            End If


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' AggressiveOnResistantToolStripMenuItem opens topic 10 with member j.
    ''' </summary>
    Private Sub AggressiveOnResistantToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AggressiveOnResistantToolStripMenuItem.Click
        Try

            Label2.Text = "10"
            Call executereader("select * from tblHlp where ID=10")
            If rbEnglish.Checked = True Then
                Help_.MdiParent = Me
                Help_.Focus()
                Help_.Show()
                If MyReader.Read = True Then
                    Help_.lineHdng.Text = MyReader.Item("LineNameE")
                    Help_.richHlpTxt.Text = MyReader.Item("DescE")
                    ' Member j goes with ID 10, between i for ID 9 and k for ID 11.
                    Help_.j.BringToFront()
                End If
            ElseIf rbHindi.Checked = True Then


                HelpH_.MdiParent = Me
                HelpH_.Focus()
                HelpH_.Show()
                If MyReader.Read = True Then
                    HelpH_.lineHdng.Text = MyReader.Item("LineNameH")
                    HelpH_.richHlpTxt.Text = MyReader.Item("DescH")
                    HelpH_.j.BringToFront()
                End If


            End If


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' ToolStripMenuItem25 opens topic 12 with member l.
    ''' </summary>
    Private Sub ToolStripMenuItem25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem25.Click
        Try
            Label2.Text = "12"
            Call executereader("select * from tblHlp where ID=12")
            If rbEnglish.Checked = True Then
                Help_.MdiParent = Me
                Help_.Focus()
                Help_.Show()
                If MyReader.Read = True Then
                    Help_.lineHdng.Text = MyReader.Item("LineNameE")
                    Help_.richHlpTxt.Text = MyReader.Item("DescE")
                    ' Member l goes with ID 12.
                    Help_.l.BringToFront()
                End If
            ElseIf rbHindi.Checked = True Then


                HelpH_.MdiParent = Me
                HelpH_.Focus()
                HelpH_.Show()
                If MyReader.Read = True Then
                    HelpH_.lineHdng.Text = MyReader.Item("LineNameH")
                    HelpH_.richHlpTxt.Text = MyReader.Item("DescH")
                    HelpH_.l.BringToFront()
                End If


            End If


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' ToolStripMenuItem26 opens topic 13 with member m. That is the highest ID any of these
    ''' handlers requests, so the IDs run from 1 to 13 without gaps.
    ''' </summary>
    Private Sub ToolStripMenuItem26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem26.Click
        Try
            Label2.Text = "13"
            Call executereader("select * from tblHlp where ID=13")
            If rbEnglish.Checked = True Then
                Help_.MdiParent = Me
                Help_.Focus()
                Help_.Show()
                If MyReader.Read = True Then
                    Help_.lineHdng.Text = MyReader.Item("LineNameE")
                    Help_.richHlpTxt.Text = MyReader.Item("DescE")
                    ' Member m goes with ID 13, the last letter used in the sequence.
                    Help_.m.BringToFront()
                End If
            ElseIf rbHindi.Checked = True Then


                HelpH_.MdiParent = Me
                HelpH_.Focus()
                HelpH_.Show()
                If MyReader.Read = True Then
                    HelpH_.lineHdng.Text = MyReader.Item("LineNameH")
                    HelpH_.richHlpTxt.Text = MyReader.Item("DescH")
                    HelpH_.m.BringToFront()
                End If

            End If

        Catch ex As Exception
            ' As in the other handlers, a failure here leaves Label2 at "13" and any already shown
            ' form open, with its previous text if the failure came before the assignments.
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
