''' <summary>
''' Lets the user pick among eight pictures, M9 to M16. Each picture has a checkbox, CM9 to CM16,
''' that mirrors whether its PalmMaster row has Stts set to Yes. Load restores the ticks from the
''' table, a picture click marks its row and shows its heading and description in English or Hindi,
''' a checkbox click unmarks it, and BtnClose unmarks every M row after confirmation. Every query
''' goes through executereader and is read back from the shared MyReader straight after. BtnPrv and
''' btnNxt move to MercuryLine1 or MercuryLine3 inside the PalmMaster window without changing Stts,
''' so selections persist between pages.
''' </summary>
Public Class MercuryLine2

    ''' <summary>
    ''' Opens the previous page. No Stts row is touched, so anything selected here is still selected
    ''' when the user comes back.
    ''' </summary>
    Private Sub BtnPrv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrv.Click
        Try
            ' Setting MdiParent before Show makes MercuryLine1 open as a child inside the
            ' PalmMaster window. Referring to the form by its class name uses the Visual Basic
            ' default instance, which is recreated if the earlier one was closed, so its Load runs
            ' again and rereads the saved selections.
            MercuryLine1.MdiParent = PalmMaster
            MercuryLine1.Show()
            MercuryLine1.Focus()
            ' This page is closed only after the other page is shown and focused, so a page is
            ' visible inside PalmMaster throughout the switch.
            Me.Close()
        Catch ex As Exception
            ' Errors are only reported. If one occurs before Me.Close, this page stays open and
            ' nothing already done is undone.
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same hand-over as BtnPrv, but towards MercuryLine3, with the same order of MdiParent, Show,
    ''' Focus and then Close.
    ''' </summary>
    Private Sub btnNxt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNxt.Click
        Try
            MercuryLine3.MdiParent = PalmMaster
            MercuryLine3.Show()
            MercuryLine3.Focus()
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the checkbox state from the database each time the form loads. For each picture Mn
    ''' it asks for a row with that ImageName whose Stts is Yes. A returned row shows the checkbox
    ''' ticked; no row hides it and clears the tick. For example, if only the M12 row has Stts =
    ''' Yes, CM12 is the one visible checkbox and the other seven are hidden.
    ''' </summary>
    Private Sub MercuryLine2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' The query matches on ImageName, while the click handlers save by ChkBoxName. A tick
            ' saved for CM9 therefore reappears here only if that same row has ImageName M9.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='M9'")
            ' Only the first row is read, so one matching row or several give the same result. The
            ' block reads MyReader right after its own executereader call and relies on that call
            ' to leave the new result there.
            If MyReader.Read = True Then
                CM9.Checked = True
                CM9.Visible = True
            Else
                CM9.Visible = False
                CM9.Checked = False
            End If

            ' Each block is independent, so the eight checks can be reordered or extended to
            ' another picture by copying one block with its own names.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='M10'")
            If MyReader.Read = True Then
                CM10.Checked = True
                CM10.Visible = True
            Else
                CM10.Visible = False
                CM10.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='M11'")
            If MyReader.Read = True Then
                CM11.Checked = True
                CM11.Visible = True
            Else
                CM11.Visible = False
                CM11.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='M12'")
            If MyReader.Read = True Then
                CM12.Checked = True
                CM12.Visible = True
            Else
                CM12.Visible = False
                CM12.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='M13'")
            If MyReader.Read = True Then
                CM13.Checked = True
                CM13.Visible = True
            Else
                CM13.Visible = False
                CM13.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='M14'")
            If MyReader.Read = True Then
                CM14.Checked = True
                CM14.Visible = True
            Else
                CM14.Visible = False
                CM14.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='M15'")
            If MyReader.Read = True Then
                CM15.Checked = True
                CM15.Visible = True
            Else
                CM15.Visible = False
                CM15.Checked = False
            End If

            ' The last check is for M16. After it, every one of the eight checkboxes has been set
            ' either ticked and visible or unticked and hidden.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='M16'")
            If MyReader.Read = True Then
                CM16.Checked = True
                CM16.Visible = True
            Else
                CM16.Visible = False
                CM16.Checked = False
            End If

            ' Fixing both size limits to the current size stops the user from resizing the form.
            ' Because this comes after the eight queries, an exception in any of them skips it and
            ' leaves the form resizable.
            Me.MaximumSize = Me.Size
            Me.MinimumSize = Me.Size

        Catch ex As Exception
            ' A failed query is reported and the remaining checks are skipped. The later
            ' checkboxes keep whatever Checked and Visible values they had before Load.
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' MouseHover fires only after the pointer rests over M9, so the hand cursor appears after a
    ''' short pause rather than on entry. The matching MouseLeave handler puts the default cursor
    ''' back.
    ''' </summary>
    Private Sub PictureBox1_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles M9.MouseHover
        M9.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles M9.MouseLeave
        M9.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Same hover and leave pair for M10. The PictureBoxN handler names do not follow the M
    ''' numbering, so match handlers to pictures by their Handles clause.
    ''' </summary>
    Private Sub PictureBox2_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles M10.MouseHover
        M10.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles M10.MouseLeave
        M10.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox3_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles M11.MouseHover
        M11.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles M11.MouseLeave
        M11.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Here PictureBox7 serves M12 while PictureBox4 below serves M13; the number in the name is
    ''' not the picture's position.
    ''' </summary>
    Private Sub PictureBox7_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles M12.MouseHover
        M12.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox7_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles M12.MouseLeave
        M12.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox4_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles M13.MouseHover
        M13.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles M13.MouseLeave
        M13.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox8_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles M14.MouseHover
        M14.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox8_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles M14.MouseLeave
        M14.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox5_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles M15.MouseHover
        M15.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox5_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles M15.MouseLeave
        M15.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox6_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles M16.MouseHover
        M16.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox6_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles M16.MouseLeave
        M16.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Selects picture M9. If CM9 is unticked, it is ticked, shown and its row saved with Stts=yes.
    ''' An already ticked box skips the update, so repeated clicks write nothing. M9 then becomes
    ''' the only highlighted picture, and the detail pane is refilled from the M9 row.
    ''' </summary>
    Sub P17_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles M9.Click
        Try
            If CM9.Checked = False Then
                CM9.Checked = True
                CM9.Visible = True
                ' The row is found by ChkBoxName here, not by ImageName as in Load and in the
                ' select below.
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CM9'")
            End If
            ' All eight borders are set on every click, which keeps exactly one picture with the
            ' sunken Fixed3D border whichever was highlighted before.
            M9.BorderStyle = BorderStyle.Fixed3D
            M10.BorderStyle = BorderStyle.None
            M11.BorderStyle = BorderStyle.None
            M12.BorderStyle = BorderStyle.None
            M13.BorderStyle = BorderStyle.None
            M14.BorderStyle = BorderStyle.None
            M15.BorderStyle = BorderStyle.None
            M16.BorderStyle = BorderStyle.None
            ' Clearing the pane first means a missing M9 row leaves it empty instead of still
            ' showing the previous picture's text.
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'M9'")
            If MyReader.Read = True Then
                ' The language comes from the rbEnglish radio button on the PalmMaster form at the
                ' moment of the click. Switching language therefore changes only text shown by
                ' later clicks. The font is switched together with the columns, so the Hindi
                ' columns are always shown in fntHindi.
                If (PalmMaster.rbEnglish.Checked = True) Then
                    lblHdng.Font = fntEnglish
                    RichTextBox1.Font = fntEnglish
                    ' Only the English heading gets the " :-" suffix; the Hindi heading from
                    ' HeadingH is shown as stored.
                    lblHdng.Text = MyReader.Item("Heading") & " :-"
                    RichTextBox1.Text = MyReader.Item("Desc")
                Else
                    lblHdng.Font = fntHindi
                    RichTextBox1.Font = fntHindi
                    lblHdng.Text = MyReader.Item("HeadingH")
                    RichTextBox1.Text = MyReader.Item("DescH")
                End If
            End If
        Catch ex As Exception
            ' An error in the select leaves the pane empty but keeps the tick and the Stts=yes
            ' already written above.
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same selection logic for M10 with its CM10 checkbox. P19 to P24 below repeat it for M11 to
    ''' M16 and differ only in the names used.
    ''' </summary>
    Sub P18_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles M10.Click
        Try
            If CM10.Checked = False Then
                CM10.Checked = True
                CM10.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CM10'")
            End If
            ' The order in which the other seven borders are cleared differs between handlers but
            ' has no effect on the result.
            M10.BorderStyle = BorderStyle.Fixed3D

            M9.BorderStyle = BorderStyle.None
            M11.BorderStyle = BorderStyle.None
            M12.BorderStyle = BorderStyle.None
            M13.BorderStyle = BorderStyle.None
            M14.BorderStyle = BorderStyle.None
            M15.BorderStyle = BorderStyle.None
            M16.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'M10'")
            If MyReader.Read = True Then
                If (PalmMaster.rbEnglish.Checked = True) Then
                    lblHdng.Font = fntEnglish
                    RichTextBox1.Font = fntEnglish
                    lblHdng.Text = MyReader.Item("Heading") & " :-"
                    RichTextBox1.Text = MyReader.Item("Desc")
                Else
                    lblHdng.Font = fntHindi
                    RichTextBox1.Font = fntHindi
                    lblHdng.Text = MyReader.Item("HeadingH")
                    RichTextBox1.Text = MyReader.Item("DescH")
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Sub P19_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles M11.Click
        Try
            If CM11.Checked = False Then
                CM11.Checked = True
                CM11.Visible = True
                ' Only CM11's row changes. Ticks on other pictures are left alone, so several
                ' pictures can stay selected while only the last one clicked shows its text.
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CM11'")
            End If
            M11.BorderStyle = BorderStyle.Fixed3D
            M10.BorderStyle = BorderStyle.None
            M9.BorderStyle = BorderStyle.None
            M12.BorderStyle = BorderStyle.None
            M13.BorderStyle = BorderStyle.None
            M14.BorderStyle = BorderStyle.None
            M15.BorderStyle = BorderStyle.None
            M16.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'M11'")
            If MyReader.Read = True Then
                If (PalmMaster.rbEnglish.Checked = True) Then
                    lblHdng.Font = fntEnglish
                    RichTextBox1.Font = fntEnglish
                    lblHdng.Text = MyReader.Item("Heading") & " :-"
                    RichTextBox1.Text = MyReader.Item("Desc")
                Else
                    lblHdng.Font = fntHindi
                    RichTextBox1.Font = fntHindi
                    lblHdng.Text = MyReader.Item("HeadingH")
                    RichTextBox1.Text = MyReader.Item("DescH")
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Sub P20_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles M12.Click
        Try
            If CM12.Checked = False Then
                CM12.Checked = True
                CM12.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CM12'")
            End If
            M12.BorderStyle = BorderStyle.Fixed3D
            M10.BorderStyle = BorderStyle.None
            M11.BorderStyle = BorderStyle.None
            M9.BorderStyle = BorderStyle.None
            M13.BorderStyle = BorderStyle.None
            M14.BorderStyle = BorderStyle.None
            M15.BorderStyle = BorderStyle.None
            M16.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            ' The detail text is taken from the row whose ImageName is M12, the same key Load uses
            ' for CM12.
            executereader("Select * From PalmMaster Where ImageName = 'M12'")
            If MyReader.Read = True Then
                If (PalmMaster.rbEnglish.Checked = True) Then
                    lblHdng.Font = fntEnglish
                    RichTextBox1.Font = fntEnglish
                    lblHdng.Text = MyReader.Item("Heading") & " :-"
                    RichTextBox1.Text = MyReader.Item("Desc")
                Else
                    lblHdng.Font = fntHindi
                    RichTextBox1.Font = fntHindi
                    lblHdng.Text = MyReader.Item("HeadingH")
                    RichTextBox1.Text = MyReader.Item("DescH")
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Sub P21_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles M13.Click
        Try
            If CM13.Checked = False Then
                CM13.Checked = True
                CM13.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CM13'")
            End If
            M13.BorderStyle = BorderStyle.Fixed3D
            M10.BorderStyle = BorderStyle.None
            M11.BorderStyle = BorderStyle.None
            M12.BorderStyle = BorderStyle.None
            M9.BorderStyle = BorderStyle.None
            M14.BorderStyle = BorderStyle.None
            M15.BorderStyle = BorderStyle.None
            M16.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'M13'")
            If MyReader.Read = True Then
                If (PalmMaster.rbEnglish.Checked = True) Then
                    lblHdng.Font = fntEnglish
                    RichTextBox1.Font = fntEnglish
                    lblHdng.Text = MyReader.Item("Heading") & " :-"
                    RichTextBox1.Text = MyReader.Item("Desc")
                Else
                    lblHdng.Font = fntHindi
                    RichTextBox1.Font = fntHindi
                    lblHdng.Text = MyReader.Item("HeadingH")
                    RichTextBox1.Text = MyReader.Item("DescH")
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Selection for M14; a change to the shared pattern has to be made in all eight picture
    ''' handlers to keep them consistent.
    ''' </summary>
    Sub P22_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles M14.Click
        Try
            If CM14.Checked = False Then
                CM14.Checked = True
                CM14.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CM14'")
            End If
            M14.BorderStyle = BorderStyle.Fixed3D
            M10.BorderStyle = BorderStyle.None
            M11.BorderStyle = BorderStyle.None
            M12.BorderStyle = BorderStyle.None
            M13.BorderStyle = BorderStyle.None
            M9.BorderStyle = BorderStyle.None
            M15.BorderStyle = BorderStyle.None
            M16.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'M14'")
            If MyReader.Read = True Then
                If (PalmMaster.rbEnglish.Checked = True) Then
                    lblHdng.Font = fntEnglish
                    RichTextBox1.Font = fntEnglish
                    lblHdng.Text = MyReader.Item("Heading") & " :-"
                    RichTextBox1.Text = MyReader.Item("Desc")
                Else
                    lblHdng.Font = fntHindi
                    RichTextBox1.Font = fntHindi
                    lblHdng.Text = MyReader.Item("HeadingH")
                    RichTextBox1.Text = MyReader.Item("DescH")
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Sub P23_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles M15.Click
        Try
            If CM15.Checked = False Then
                CM15.Checked = True
                CM15.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CM15'")
            End If
            M15.BorderStyle = BorderStyle.Fixed3D
            M10.BorderStyle = BorderStyle.None
            M11.BorderStyle = BorderStyle.None
            M12.BorderStyle = BorderStyle.None
            M13.BorderStyle = BorderStyle.None
            M14.BorderStyle = BorderStyle.None
            M9.BorderStyle = BorderStyle.None
            M16.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'M15'")
            If MyReader.Read = True Then
                If (PalmMaster.rbEnglish.Checked = True) Then
                    lblHdng.Font = fntEnglish
                    RichTextBox1.Font = fntEnglish
                    lblHdng.Text = MyReader.Item("Heading") & " :-"
                    RichTextBox1.Text = MyReader.Item("Desc")
                Else
                    lblHdng.Font = fntHindi
                    RichTextBox1.Font = fntHindi
                    lblHdng.Text = MyReader.Item("HeadingH")
                    RichTextBox1.Text = MyReader.Item("DescH")
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Selection for M16, the last picture on this page.
    ''' </summary>
    Sub P24_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles M16.Click
        Try
            If CM16.Checked = False Then
                CM16.Checked = True
                CM16.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CM16'")
            End If
            M16.BorderStyle = BorderStyle.Fixed3D
            M10.BorderStyle = BorderStyle.None
            M11.BorderStyle = BorderStyle.None
            M12.BorderStyle = BorderStyle.None
            M13.BorderStyle = BorderStyle.None
            M14.BorderStyle = BorderStyle.None
            M15.BorderStyle = BorderStyle.None
            M9.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'M16'")
            If MyReader.Read = True Then
                If (PalmMaster.rbEnglish.Checked = True) Then
                    lblHdng.Font = fntEnglish
                    RichTextBox1.Font = fntEnglish
                    lblHdng.Text = MyReader.Item("Heading") & " :-"
                    RichTextBox1.Text = MyReader.Item("Desc")
                Else
                    lblHdng.Font = fntHindi
                    RichTextBox1.Font = fntHindi
                    lblHdng.Text = MyReader.Item("HeadingH")
                    RichTextBox1.Text = MyReader.Item("DescH")
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Asks before clearing. Yes resets Stts to No and closes the page; No returns and leaves both
    ''' the selections and the page as they were.
    ''' </summary>
    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        Try
            Dim answer As String
            answer = MsgBox("If You Close This Page, All Selected Mercury Lines Will Be Cancelled. Do You Wish To Exit This Page ?", MsgBoxStyle.YesNo)
            If answer = vbYes Then
                ' The LIKE 'M%' pattern matches every row whose ImageName begins with M, not only
                ' the eight shown here, so all of them are reset. The checkboxes are not updated
                ' because the form closes next.
                executereader("update PalmMaster Set Stts=No Where ImageName like 'M%'")
                Me.Close()
            ElseIf answer = vbNo Then
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Unticking CM9 deselects M9: the box is hidden, the picture's border is removed and its row
    ''' is set to Stts=No. Since the box is then hidden, it can only come back by clicking M9, which
    ''' ticks and shows it again.
    ''' </summary>
    Private Sub CM9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CM9.Click
        Try
            CM9.Visible = False
            CM9.Checked = False
            ' The heading and description are cleared whichever picture they belonged to. For
            ' example, after clicking M10 and then unticking CM9, M10 keeps its border but its
            ' text disappears.
            lblHdng.Text = ""
            M9.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            ' The screen is changed before the update. If the update fails, the box is already
            ' hidden although the row may still have Stts=Yes, and the next Load would show it
            ' ticked again.
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CM9'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same deselection for CM10 and picture M10; CM11 to CM16 below repeat it for their own
    ''' pictures.
    ''' </summary>
    Private Sub CM10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CM10.Click
        Try
            CM10.Visible = False
            CM10.Checked = False
            lblHdng.Text = ""
            M10.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CM10'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub CM11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CM11.Click
        Try
            CM11.Visible = False
            CM11.Checked = False
            lblHdng.Text = ""
            M11.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CM11'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub CM12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CM12.Click
        Try
            CM12.Visible = False
            CM12.Checked = False
            lblHdng.Text = ""
            M12.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CM12'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub CM13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CM13.Click
        Try
            CM13.Visible = False
            CM13.Checked = False
            lblHdng.Text = ""
            M13.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CM13'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub CM14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CM14.Click
        Try
            CM14.Visible = False
            CM14.Checked = False
            lblHdng.Text = ""
            M14.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CM14'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub CM15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CM15.Click
        Try
            CM15.Visible = False
            CM15.Checked = False
            lblHdng.Text = ""
            M15.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CM15'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Last of the deselection handlers. Like the others, it writes only its own row, so ticks on
    ''' the other pictures are untouched.
    ''' </summary>
    Private Sub CM16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CM16.Click
        Try
            CM16.Visible = False
            CM16.Checked = False
            lblHdng.Text = ""
            M16.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CM16'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
