' Handles clicks on the question buttons q2 through q15. Each click opens the Remedy child window
' and fills it with the stored answer for the clicked button's caption. Each handler writes a
' fixed record ID into Label3 and then looks up a row in table Rmdy whose question column equals
' the caption. It copies that row's answer and question into Remedy's richHlpTxt and Label1, with
' rbEnglish deciding which column pair is searched and shown. After the lookup the handler sends
' an update setting Stts on the PalmMaster row with that ID and ticks Remedy's cb1. Every query is
' passed to executereader, and its results are then read from MyReader.
Imports System.Data.OleDb
Imports System.Math
Partial Public Class PalmMaster
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles q2 with record ID 933. Every handler in this class follows the rule ID = 931 +
    ''' button number, so q3 gets 934 and q15 gets 946.
    ''' </summary>
    Private Sub q2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles q2.Click
        Try
            ' Label3 is written first, so it shows the clicked ID even when a later step throws
            ' and the rest of the handler is skipped.
            Label3.Text = "933"
            Remedy.Show()
            Remedy.BringToFront()
            ' Remedy becomes an MDI child of this form, so after being shown and raised it stays
            ' inside this window.
            Remedy.MdiParent = Me

            ' The language choice switches the searched column and the displayed columns together.
            ' R_Q_E pairs with R_A_E when rbEnglish is checked, and R_Q_H pairs with R_A_H
            ' otherwise.
            If rbEnglish.Checked = True Then
                ' Replace doubles every single quote in the caption so the text stays inside the
                ' SQL string literal. For example, a caption reading it's is sent as it''s in the
                ' WHERE clause.
                executereader("Select * from Rmdy where R_Q_E='" & Replace(Me.q2.Text, "'", "''") & "'")
                ' Read is called once, so only the first matching row fills Remedy. If nothing
                ' matches, richHlpTxt and Label1 keep whatever an earlier click left there.
                If MyReader.Read = True Then
                    Remedy.richHlpTxt.Text = MyReader.Item("R_A_E")
                    Remedy.Label1.Text = MyReader.Item("R_Q_E")
                End If
            Else
                executereader("Select * from Rmdy where R_Q_H='" & Replace(Me.q2.Text, "'", "''") & "'")
                If MyReader.Read = True Then
                    Remedy.richHlpTxt.Text = MyReader.Item("R_A_H")
                    Remedy.Label1.Text = MyReader.Item("R_Q_H")
                End If

            End If
            ' This update is sent whether or not a row matched. Its ID literal has to stay equal
            ' to the value written to Label3 above.
            executereader("update PalmMaster Set Stts=yes Where ID=933")
            ' cb1 is ticked only after every earlier step has finished, because an exception
            ' anywhere jumps straight to the Catch.
            Remedy.cb1.Checked = True
        Catch ex As Exception
            ' The error text is shown and the handler returns normally. Label3 and the already
            ' shown Remedy window stay as they were when the failure happened.
            MsgBox(ex.Message)


        End Try
    End Sub
    ''' <summary>
    ''' Runs the same flow as q2, using q3's caption and record 934.
    ''' </summary>
    Private Sub q3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles q3.Click
        Try
            Label3.Text = "934"
            Remedy.Show()
            Remedy.BringToFront()
            Remedy.MdiParent = Me

            If rbEnglish.Checked = True Then
                ' The caption is compared by plain equality with no wildcards, so the stored R_Q_E
                ' text must equal q3's caption. If one is changed without the other, Remedy stays
                ' unfilled while row 934 is still updated.
                executereader("Select * from Rmdy where R_Q_E='" & Replace(Me.q3.Text, "'", "''") & "'")
                If MyReader.Read = True Then
                    Remedy.richHlpTxt.Text = MyReader.Item("R_A_E")
                    Remedy.Label1.Text = MyReader.Item("R_Q_E")
                End If
            Else
                executereader("Select * from Rmdy where R_Q_H='" & Replace(Me.q3.Text, "'", "''") & "'")
                If MyReader.Read = True Then
                    Remedy.richHlpTxt.Text = MyReader.Item("R_A_H")
                    Remedy.Label1.Text = MyReader.Item("R_Q_H")
                End If
            End If
            ' ID 934 is 931 + 3, matching the value put into Label3 at the start of this handler.
            executereader("update PalmMaster Set Stts=yes Where ID=934")
            Remedy.cb1.Checked = True
        Catch ex As Exception
            MsgBox(ex.Message)


        End Try
    End Sub
    ''' <summary>
    ''' Runs the same flow for q4 and record 935.
    ''' </summary>
    Private Sub q4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles q4.Click
        Try
            Label3.Text = "935"
            Remedy.Show()
            Remedy.BringToFront()
            Remedy.MdiParent = Me

            If rbEnglish.Checked = True Then
                executereader("Select * from Rmdy where R_Q_E='" & Replace(Me.q4.Text, "'", "''") & "'")
                If MyReader.Read = True Then
                    Remedy.richHlpTxt.Text = MyReader.Item("R_A_E")
                    Remedy.Label1.Text = MyReader.Item("R_Q_E")
                End If
            Else
                ' When rbEnglish is unchecked, both the lookup and the displayed text come from
                ' the R_Q_H and R_A_H columns of the same row.
                executereader("Select * from Rmdy where R_Q_H='" & Replace(Me.q4.Text, "'", "''") & "'")
                If MyReader.Read = True Then
                    Remedy.richHlpTxt.Text = MyReader.Item("R_A_H")
                    Remedy.Label1.Text = MyReader.Item("R_Q_H")
                End If
            End If
            ' Marks row 935 even if the select above returned no row.
            executereader("update PalmMaster Set Stts=yes Where ID=935")
            Remedy.cb1.Checked = True
        Catch ex As Exception
            MsgBox(ex.Message)


        End Try
    End Sub
    ''' <summary>
    ''' Runs the same flow for q5 and record 936.
    ''' </summary>
    Private Sub q5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles q5.Click
        Try
            Label3.Text = "936"
            Remedy.Show()
            Remedy.BringToFront()
            Remedy.MdiParent = Me

            If rbEnglish.Checked = True Then
                executereader("Select * from Rmdy where R_Q_E='" & Replace(Me.q5.Text, "'", "''") & "'")
                If MyReader.Read = True Then
                    ' MyReader.Item returns an Object. A DBNull column value cannot become a
                    ' String for Text, so the assignment fails and control lands in the Catch
                    ' before the update and cb1 run.
                    Remedy.richHlpTxt.Text = MyReader.Item("R_A_E")
                    Remedy.Label1.Text = MyReader.Item("R_Q_E")
                End If
            Else
                executereader("Select * from Rmdy where R_Q_H='" & Replace(Me.q5.Text, "'", "''") & "'")
                If MyReader.Read = True Then
                    Remedy.richHlpTxt.Text = MyReader.Item("R_A_H")
                    Remedy.Label1.Text = MyReader.Item("R_Q_H")
                End If
            End If
            ' Row 936 is the PalmMaster ID tied to q5, per the rule ID = 931 + 5.
            executereader("update PalmMaster Set Stts=yes Where ID=936")
            Remedy.cb1.Checked = True
        Catch ex As Exception
            MsgBox(ex.Message)


        End Try
    End Sub
    ''' <summary>
    ''' Runs the same flow for q6 and record 937.
    ''' </summary>
    Private Sub q6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles q6.Click
        Try
            Label3.Text = "937"
            Remedy.Show()
            Remedy.BringToFront()
            Remedy.MdiParent = Me

            If rbEnglish.Checked = True Then
                ' Apostrophes in q6's caption are doubled here just as in every other handler, so
                ' the English and other-language branches build equally valid string literals.
                executereader("Select * from Rmdy where R_Q_E='" & Replace(Me.q6.Text, "'", "''") & "'")
                If MyReader.Read = True Then
                    Remedy.richHlpTxt.Text = MyReader.Item("R_A_E")
                    Remedy.Label1.Text = MyReader.Item("R_Q_E")
                End If
            Else
                executereader("Select * from Rmdy where R_Q_H='" & Replace(Me.q6.Text, "'", "''") & "'")
                If MyReader.Read = True Then
                    Remedy.richHlpTxt.Text = MyReader.Item("R_A_H")
                    Remedy.Label1.Text = MyReader.Item("R_Q_H")
                End If
            End If
            ' Reached only when both the Show calls and the lookup completed without an exception.
            executereader("update PalmMaster Set Stts=yes Where ID=937")
            Remedy.cb1.Checked = True
        Catch ex As Exception
            MsgBox(ex.Message)


        End Try
    End Sub
    ''' <summary>
    ''' Runs the same flow for q7 and record 938.
    ''' </summary>
    Private Sub q7_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles q7.Click
        Try
            Label3.Text = "938"
            Remedy.Show()
            Remedy.BringToFront()
            Remedy.MdiParent = Me

            If rbEnglish.Checked = True Then
                executereader("Select * from Rmdy where R_Q_E='" & Replace(Me.q7.Text, "'", "''") & "'")
                ' Any further rows with the same question text are ignored, since the reader
                ' advances only once.
                If MyReader.Read = True Then
                    Remedy.richHlpTxt.Text = MyReader.Item("R_A_E")
                    Remedy.Label1.Text = MyReader.Item("R_Q_E")
                End If
            Else
                executereader("Select * from Rmdy where R_Q_H='" & Replace(Me.q7.Text, "'", "''") & "'")
                If MyReader.Read = True Then
                    Remedy.richHlpTxt.Text = MyReader.Item("R_A_H")
                    Remedy.Label1.Text = MyReader.Item("R_Q_H")
                End If
            End If
            ' The update text is fixed apart from the ID, so only the literal 938 ties this row to
            ' q7.
            executereader("update PalmMaster Set Stts=yes Where ID=938")
            Remedy.cb1.Checked = True
        Catch ex As Exception
            MsgBox(ex.Message)


        End Try
    End Sub
    ''' <summary>
    ''' Runs the same flow for q8 and record 939.
    ''' </summary>
    Private Sub q8_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles q8.Click
        Try
            Label3.Text = "939"
            Remedy.Show()
            Remedy.BringToFront()
            Remedy.MdiParent = Me

            If rbEnglish.Checked = True Then
                executereader("Select * from Rmdy where R_Q_E='" & Replace(Me.q8.Text, "'", "''") & "'")
                If MyReader.Read = True Then
                    Remedy.richHlpTxt.Text = MyReader.Item("R_A_E")
                    Remedy.Label1.Text = MyReader.Item("R_Q_E")
                End If
            Else
                ' The R_Q_H comparison uses the same caption as the English branch. The lookup
                ' succeeds only if the caption equals the stored text in whichever column is
                ' active.
                executereader("Select * from Rmdy where R_Q_H='" & Replace(Me.q8.Text, "'", "''") & "'")
                If MyReader.Read = True Then
                    Remedy.richHlpTxt.Text = MyReader.Item("R_A_H")
                    Remedy.Label1.Text = MyReader.Item("R_Q_H")
                End If
            End If
            ' Row 939 is updated after Remedy's text is set, so the window's contents and the
            ' status change belong to the same click.
            executereader("update PalmMaster Set Stts=yes Where ID=939")
            Remedy.cb1.Checked = True
        Catch ex As Exception
            MsgBox(ex.Message)


        End Try
    End Sub
    ''' <summary>
    ''' Runs the same flow for q9 and record 940.
    ''' </summary>
    Private Sub q9_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles q9.Click
        Try
            Label3.Text = "940"
            Remedy.Show()
            Remedy.BringToFront()
            Remedy.MdiParent = Me

            If rbEnglish.Checked = True Then
                executereader("Select * from Rmdy where R_Q_E='" & Replace(Me.q9.Text, "'", "''") & "'")
                If MyReader.Read = True Then
                    Remedy.richHlpTxt.Text = MyReader.Item("R_A_E")
                    Remedy.Label1.Text = MyReader.Item("R_Q_E")
                End If
            Else
                ' The else branch covers every state in which rbEnglish is not checked.
                executereader("Select * from Rmdy where R_Q_H='" & Replace(Me.q9.Text, "'", "''") & "'")
                If MyReader.Read = True Then
                    Remedy.richHlpTxt.Text = MyReader.Item("R_A_H")
                    Remedy.Label1.Text = MyReader.Item("R_Q_H")
                End If
            End If
            ' Uses ID 940, which is 931 + 9.
            executereader("update PalmMaster Set Stts=yes Where ID=940")
            Remedy.cb1.Checked = True
        Catch ex As Exception
            MsgBox(ex.Message)


        End Try
    End Sub
    ''' <summary>
    ''' Runs the same flow for q10 and record 941.
    ''' </summary>
    Private Sub q10_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles q10.Click
        Try
            Label3.Text = "941"
            Remedy.Show()
            Remedy.BringToFront()
            Remedy.MdiParent = Me

            If rbEnglish.Checked = True Then
                ' q10's caption is read at click time, so whatever text the button shows when
                ' clicked is what gets searched.
                executereader("Select * from Rmdy where R_Q_E='" & Replace(Me.q10.Text, "'", "''") & "'")
                If MyReader.Read = True Then
                    Remedy.richHlpTxt.Text = MyReader.Item("R_A_E")
                    Remedy.Label1.Text = MyReader.Item("R_Q_E")
                End If
            Else
                executereader("Select * from Rmdy where R_Q_H='" & Replace(Me.q10.Text, "'", "''") & "'")
                If MyReader.Read = True Then
                    Remedy.richHlpTxt.Text = MyReader.Item("R_A_H")
                    Remedy.Label1.Text = MyReader.Item("R_Q_H")
                End If
            End If
            ' Status for row 941 is set no matter which language branch ran.
            executereader("update PalmMaster Set Stts=yes Where ID=941")
            Remedy.cb1.Checked = True
        Catch ex As Exception
            MsgBox(ex.Message)


        End Try
    End Sub
    ''' <summary>
    ''' Runs the same flow for q11 and record 942.
    ''' </summary>
    Private Sub q11_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles q11.Click
        Try
            Label3.Text = "942"
            Remedy.Show()
            Remedy.BringToFront()
            Remedy.MdiParent = Me

            If rbEnglish.Checked = True Then
                executereader("Select * from Rmdy where R_Q_E='" & Replace(Me.q11.Text, "'", "''") & "'")
                ' A failed Read leaves the Remedy controls untouched but still lets execution
                ' continue to the update below.
                If MyReader.Read = True Then
                    Remedy.richHlpTxt.Text = MyReader.Item("R_A_E")
                    Remedy.Label1.Text = MyReader.Item("R_Q_E")
                End If
            Else
                executereader("Select * from Rmdy where R_Q_H='" & Replace(Me.q11.Text, "'", "''") & "'")
                If MyReader.Read = True Then
                    Remedy.richHlpTxt.Text = MyReader.Item("R_A_H")
                    Remedy.Label1.Text = MyReader.Item("R_Q_H")
                End If
            End If
            ' Row 942 goes with q11, so changing this literal without changing Label3 would split
            ' the shown ID from the updated row.
            executereader("update PalmMaster Set Stts=yes Where ID=942")
            Remedy.cb1.Checked = True
        Catch ex As Exception
            MsgBox(ex.Message)


        End Try
    End Sub
    ''' <summary>
    ''' Runs the same flow for q12 and record 943.
    ''' </summary>
    Private Sub q12_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles q12.Click
        Try
            Label3.Text = "943"
            Remedy.Show()
            Remedy.BringToFront()
            Remedy.MdiParent = Me

            If rbEnglish.Checked = True Then
                executereader("Select * from Rmdy where R_Q_E='" & Replace(Me.q12.Text, "'", "''") & "'")
                If MyReader.Read = True Then
                    Remedy.richHlpTxt.Text = MyReader.Item("R_A_E")
                    Remedy.Label1.Text = MyReader.Item("R_Q_E")
                End If
            Else
                ' The other-language question column is searched with the same escaped caption
                ' text.
                executereader("Select * from Rmdy where R_Q_H='" & Replace(Me.q12.Text, "'", "''") & "'")
                If MyReader.Read = True Then
                    Remedy.richHlpTxt.Text = MyReader.Item("R_A_H")
                    Remedy.Label1.Text = MyReader.Item("R_Q_H")
                End If
            End If
            ' Marks row 943 after the lookup finishes.
            executereader("update PalmMaster Set Stts=yes Where ID=943")
            Remedy.cb1.Checked = True
        Catch ex As Exception
            MsgBox(ex.Message)


        End Try
    End Sub
    ''' <summary>
    ''' Runs the same flow for q13 and record 944.
    ''' </summary>
    Private Sub q13_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles q13.Click
        Try
            Label3.Text = "944"
            Remedy.Show()
            Remedy.BringToFront()
            Remedy.MdiParent = Me

            If rbEnglish.Checked = True Then
                executereader("Select * from Rmdy where R_Q_E='" & Replace(Me.q13.Text, "'", "''") & "'")
                If MyReader.Read = True Then
                    ' The answer goes into richHlpTxt and the matched question into Label1, so
                    ' Remedy's title line shows the stored wording rather than the button caption.
                    Remedy.richHlpTxt.Text = MyReader.Item("R_A_E")
                    Remedy.Label1.Text = MyReader.Item("R_Q_E")
                End If
            Else
                executereader("Select * from Rmdy where R_Q_H='" & Replace(Me.q13.Text, "'", "''") & "'")
                If MyReader.Read = True Then
                    Remedy.richHlpTxt.Text = MyReader.Item("R_A_H")
                    Remedy.Label1.Text = MyReader.Item("R_Q_H")
                End If
            End If
            ' ID 944 is 931 + 13.
            executereader("update PalmMaster Set Stts=yes Where ID=944")
            Remedy.cb1.Checked = True
        Catch ex As Exception
            MsgBox(ex.Message)


        End Try
    End Sub
    ''' <summary>
    ''' Runs the same flow for q14 and record 945.
    ''' </summary>
    Private Sub q14_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles q14.Click
        Try
            Label3.Text = "945"
            Remedy.Show()
            Remedy.BringToFront()
            Remedy.MdiParent = Me

            If rbEnglish.Checked = True Then
                executereader("Select * from Rmdy where R_Q_E='" & Replace(Me.q14.Text, "'", "''") & "'")
                If MyReader.Read = True Then
                    Remedy.richHlpTxt.Text = MyReader.Item("R_A_E")
                    Remedy.Label1.Text = MyReader.Item("R_Q_E")
                End If
            Else
                ' Builds the same query shape as the other handlers, with only the button and the
                ' ID differing.
                executereader("Select * from Rmdy where R_Q_H='" & Replace(Me.q14.Text, "'", "''") & "'")
                If MyReader.Read = True Then
                    Remedy.richHlpTxt.Text = MyReader.Item("R_A_H")
                    Remedy.Label1.Text = MyReader.Item("R_Q_H")
                End If
            End If
            executereader("update PalmMaster Set Stts=yes Where ID=945")
            Remedy.cb1.Checked = True
        Catch ex As Exception
            ' Shows the message only; nothing is rolled back, so a failure after the update leaves
            ' row 945 already changed.
            MsgBox(ex.Message)


        End Try

    End Sub
    ''' <summary>
    ''' Runs the same flow for q15 and record 946, the highest ID in this class.
    ''' </summary>
    Private Sub q15_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles q15.Click
        Try
            Label3.Text = "946"
            Remedy.Show()
            Remedy.BringToFront()
            Remedy.MdiParent = Me

            If rbEnglish.Checked = True Then
                executereader("Select * from Rmdy where R_Q_E='" & Replace(Me.q15.Text, "'", "''") & "'")
                If MyReader.Read = True Then
                    Remedy.richHlpTxt.Text = MyReader.Item("R_A_E")
                    Remedy.Label1.Text = MyReader.Item("R_Q_E")
                End If
            Else
                executereader("Select * from Rmdy where R_Q_H='" & Replace(Me.q15.Text, "'", "''") & "'")
                If MyReader.Read = True Then
                    Remedy.richHlpTxt.Text = MyReader.Item("R_A_H")
                    Remedy.Label1.Text = MyReader.Item("R_Q_H")
                End If
            End If
            ' Row 946 is 931 + 15, the last ID covered here.
            executereader("update PalmMaster Set Stts=yes Where ID=946")
            Remedy.cb1.Checked = True
        Catch ex As Exception
            ' Any failure in q15's flow surfaces as a message box, and cb1 stays as it was.
            MsgBox(ex.Message)


        End Try
    End Sub

End Class
