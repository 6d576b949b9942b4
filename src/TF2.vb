''' <summary>
''' Shows eight clickable controls, N9 through N16, each paired with a tick control, CN9 through
''' CN16, and keeps the selected ones in the Stts column of the PalmMaster table. On load, each tick
''' is shown and checked only when its matching row is marked Yes. Clicking a control marks it Yes,
''' gives it the only raised border and fills the heading label and text box from its row in English
''' or Hindi; clicking a tick marks it No and clears the display. Every database call goes through
''' the shared executereader routine, and results are read from MyReader. The previous and next
''' buttons swap this page for TF1 or TF3 inside the PalmMaster parent without changing Stts, while
''' the close button clears Stts after the user confirms.
''' </summary>
Public Class TF2
    ''' <summary>
    ''' Moves back one page. Nothing is written to the table here, so the selections made on this
    ''' page stay marked Yes and are restored by TF2_Load if the user comes back.
    ''' </summary>
    Private Sub BtnPrv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrv.Click
        Try
            ' Makes TF1 a child window of the PalmMaster form before it is shown, so it opens
            ' inside the same parent that holds this page.
            TF1.MdiParent = PalmMaster
            TF1.Show()
            TF1.Focus()
            ' This page is closed only after the other page is shown and focused, so the parent is
            ' never left with no visible page. If any step throws, this page stays open and the
            ' message is shown instead.
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Moves forward one page the same way BtnPrv_Click moves back, again leaving Stts unchanged so
    ''' the ticks made here are still in the table.
    ''' </summary>
    Private Sub btnNxt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNxt.Click
        Try
            TF3.MdiParent = PalmMaster
            TF3.Show()
            TF3.Focus()
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the ticks from the table instead of from memory. Each tick is visible and checked
    ''' together, or hidden and unchecked together, so a hidden tick is never left checked. The same
    ''' query-and-set block is repeated once for each of N9 through N16.
    ''' </summary>
    Private Sub TF2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' The lookup is keyed on ImageName, while the click handlers below write by
            ' ChkBoxName. For a tick to survive a reload, the row whose ImageName is N9 must also
            ' be the row whose ChkBoxName is CN9.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='N9'")
            ' Only whether a first row exists matters; the ID value itself is never used. If no
            ' row for N9 is marked Yes, including when the row is missing, the tick is hidden.
            If MyReader.Read Then
                Me.CN9.Checked = True
                Me.CN9.Visible = True
            Else
                Me.CN9.Visible = False
                Me.CN9.Checked = False
            End If

            ' Same check for N10 and CN10. Each query replaces the previous result, so MyReader
            ' must be read before the next executereader call.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='N10'")
            If MyReader.Read Then
                Me.CN10.Checked = True
                Me.CN10.Visible = True
            Else
                Me.CN10.Visible = False
                Me.CN10.Checked = False
            End If

            ' Same check for N11 and CN11.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='N11'")
            If MyReader.Read Then
                Me.CN11.Checked = True
                Me.CN11.Visible = True
            Else
                Me.CN11.Visible = False
                Me.CN11.Checked = False
            End If

            ' Same check for N12 and CN12.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='N12'")
            If MyReader.Read Then
                Me.CN12.Checked = True
                Me.CN12.Visible = True
            Else
                Me.CN12.Visible = False
                Me.CN12.Checked = False
            End If

            ' Same check for N13 and CN13.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='N13'")
            If MyReader.Read Then
                Me.CN13.Checked = True
                Me.CN13.Visible = True
            Else
                Me.CN13.Visible = False
                Me.CN13.Checked = False
            End If

            ' Same check for N14 and CN14.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='N14'")
            If MyReader.Read Then
                Me.CN14.Checked = True
                Me.CN14.Visible = True
            Else
                Me.CN14.Visible = False
                Me.CN14.Checked = False
            End If

            ' Same check for N15 and CN15.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='N15'")
            If MyReader.Read Then
                Me.CN15.Checked = True
                Me.CN15.Visible = True
            Else
                Me.CN15.Visible = False
                Me.CN15.Checked = False
            End If

            ' Same check for N16 and CN16.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='N16'")
            If MyReader.Read Then
                Me.CN16.Checked = True
                Me.CN16.Visible = True
            Else
                Me.CN16.Visible = False
                Me.CN16.Checked = False
            End If
            ' Setting the largest and smallest allowed size to the current size stops the user
            ' from resizing the window. Because this runs after the eight queries, a query that
            ' throws skips it and leaves the window resizable.
            Me.MaximumSize = Me.Size
            Me.MinimumSize = Me.Size
        Catch ex As Exception

            ' A failure anywhere in the load shows only the message. Any ticks not yet reached
            ' keep whatever state the designer gave them.
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Shows the hand cursor while the pointer rests over N9 to hint that it can be clicked.
    ''' MouseHover fires only after the pointer pauses, so the cursor does not change the moment the
    ''' pointer enters.
    ''' </summary>
    Private Sub PictureBox1_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles N9.MouseHover
        N9.Cursor = Cursors.Hand
    End Sub
    ''' <summary>
    ''' Restores the normal cursor when the pointer leaves. The same hover and leave pair is
    ''' repeated for each of N10 through N16 below.
    ''' </summary>
    Private Sub PictureBox1_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles N9.MouseLeave
        N9.Cursor = Cursors.Default
    End Sub
    ''' <summary>
    ''' Hand cursor over N10.
    ''' </summary>
    Private Sub PictureBox2_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles N10.MouseHover
        N10.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox2_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles N10.MouseLeave
        N10.Cursor = Cursors.Default
    End Sub
    ''' <summary>
    ''' Hand cursor over N11.
    ''' </summary>
    Private Sub PictureBox3_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles N11.MouseHover
        N11.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox3_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles N11.MouseLeave
        N11.Cursor = Cursors.Default
    End Sub
    ''' <summary>
    ''' Hand cursor over N12; the handler name does not follow the order of the others, but the
    ''' Handles clause decides which control it serves.
    ''' </summary>
    Private Sub PictureBox7_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles N12.MouseHover
        N12.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox7_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles N12.MouseLeave
        N12.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Hand cursor over N13.
    ''' </summary>
    Private Sub PictureBox4_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles N13.MouseHover
        N13.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox4_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles N13.MouseLeave
        N13.Cursor = Cursors.Default
    End Sub
    ''' <summary>
    ''' Hand cursor over N14.
    ''' </summary>
    Private Sub PictureBox8_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles N14.MouseHover
        N14.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox8_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles N14.MouseLeave
        N14.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Hand cursor over N15.
    ''' </summary>
    Private Sub PictureBox5_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles N15.MouseHover
        N15.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox5_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles N15.MouseLeave
        N15.Cursor = Cursors.Default
    End Sub
    ''' <summary>
    ''' Hand cursor over N16.
    ''' </summary>
    Private Sub PictureBox6_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles N16.MouseHover
        N16.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox6_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles N16.MouseLeave
        N16.Cursor = Cursors.Default
    End Sub
    ''' <summary>
    ''' Selecting N9 does three things in order: marks it selected, highlights it alone, and shows
    ''' its text.
    ''' </summary>
    Sub P17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles N9.Click
        Try
            ' The table is written only when the tick is not already checked, so clicking an
            ' already selected control again just redisplays its text without another update.
            If CN9.Checked = False Then
                Me.CN9.Checked = True
                Me.CN9.Visible = True
                ' Marks the row Yes by ChkBoxName, which is what TF2_Load later reads back (by
                ' ImageName) to decide whether CN9 is shown.
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CN9'")
            End If
            ' Exactly one control carries the raised border at a time. Each click handler sets its
            ' own control to Fixed3D and the other seven to None, so adding a ninth control means
            ' editing all eight handlers.
            N9.BorderStyle = BorderStyle.Fixed3D
            N10.BorderStyle = BorderStyle.None
            N11.BorderStyle = BorderStyle.None
            N12.BorderStyle = BorderStyle.None
            N13.BorderStyle = BorderStyle.None
            N14.BorderStyle = BorderStyle.None
            N15.BorderStyle = BorderStyle.None
            N16.BorderStyle = BorderStyle.None
            ' The heading and text are blanked before the lookup. If no row matches, the display
            ' stays empty rather than showing the previously clicked control's text.
            Me.lblHdng.Text = ""
            Me.RichTextBox1.Text = ""
            ' All columns are fetched, but only Heading and Desc or HeadingH and DescH are used,
            ' depending on the language choice.
            executereader("Select * From PalmMaster Where ImageName = 'N9'")
            If MyReader.Read Then
                ' The language comes from the rbEnglish option on the PalmMaster form at the
                ' moment of the click, so changing it later does not update text already shown
                ' until the control is clicked again.
                If PalmMaster.rbEnglish.Checked = True Then
                    ' The font is set before the text so the heading and body render in the script
                    ' of the chosen language, using the shared fntEnglish and fntHindi fonts.
                    Me.lblHdng.Font = fntEnglish
                    Me.RichTextBox1.Font = fntEnglish
                    ' Only the English heading gets a suffix; for example, a Heading value of
                    ' Thumb is shown as Thumb :- while the Hindi heading is shown as stored.
                    Me.lblHdng.Text = MyReader("Heading") & " :-"
                    Me.RichTextBox1.Text = MyReader("Desc")
                Else
                    Me.lblHdng.Font = fntHindi
                    Me.RichTextBox1.Font = fntHindi
                    ' The Hindi branch reads the parallel HeadingH and DescH columns of the same
                    ' row.
                    Me.lblHdng.Text = MyReader("HeadingH")
                    Me.RichTextBox1.Text = MyReader("DescH")

                End If
            End If
        Catch ex As Exception
            ' Any failure, including a missing column, is only shown as a message. The tick and
            ' Stts update made above are not undone.
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same flow as P17_Click for N10 and CN10: mark it Yes if not already, highlight only N10,
    ''' then show its row's text in the chosen language.
    ''' </summary>
    Sub P18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles N10.Click
        Try
            If CN10.Checked = False Then
                Me.CN10.Checked = True
                Me.CN10.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CN10'")
            End If
            N10.BorderStyle = BorderStyle.Fixed3D
            N9.BorderStyle = BorderStyle.None
            N11.BorderStyle = BorderStyle.None
            N12.BorderStyle = BorderStyle.None
            N13.BorderStyle = BorderStyle.None
            N14.BorderStyle = BorderStyle.None
            N15.BorderStyle = BorderStyle.None
            N16.BorderStyle = BorderStyle.None
            Me.lblHdng.Text = ""
            Me.RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'N10'")
            If MyReader.Read Then
                If PalmMaster.rbEnglish.Checked = True Then
                    Me.lblHdng.Font = fntEnglish
                    Me.RichTextBox1.Font = fntEnglish
                    Me.lblHdng.Text = MyReader("Heading") & " :-"
                    Me.RichTextBox1.Text = MyReader("Desc")
                Else
                    Me.lblHdng.Font = fntHindi
                    Me.RichTextBox1.Font = fntHindi
                    Me.lblHdng.Text = MyReader("HeadingH")
                    Me.RichTextBox1.Text = MyReader("DescH")
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same flow for N11 and CN11.
    ''' </summary>
    Sub P19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles N11.Click
        Try
            If CN11.Checked = False Then
                Me.CN11.Checked = True
                Me.CN11.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CN11'")
            End If
            N11.BorderStyle = BorderStyle.Fixed3D
            N10.BorderStyle = BorderStyle.None
            N9.BorderStyle = BorderStyle.None
            N12.BorderStyle = BorderStyle.None
            N13.BorderStyle = BorderStyle.None
            N14.BorderStyle = BorderStyle.None
            N15.BorderStyle = BorderStyle.None
            N16.BorderStyle = BorderStyle.None
            Me.lblHdng.Text = ""
            Me.RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'N11'")
            If MyReader.Read Then
                If PalmMaster.rbEnglish.Checked = True Then
                    Me.lblHdng.Font = fntEnglish
                    Me.RichTextBox1.Font = fntEnglish
                    Me.lblHdng.Text = MyReader("Heading") & " :-"
                    Me.RichTextBox1.Text = MyReader("Desc")
                Else
                    Me.lblHdng.Font = fntHindi
                    Me.RichTextBox1.Font = fntHindi
                    Me.lblHdng.Text = MyReader("HeadingH")
                    Me.RichTextBox1.Text = MyReader("DescH")
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same flow for N12 and CN12.
    ''' </summary>
    Sub P20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles N12.Click
        Try
            If CN12.Checked = False Then
                Me.CN12.Checked = True
                Me.CN12.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CN12'")
            End If
            N12.BorderStyle = BorderStyle.Fixed3D
            N10.BorderStyle = BorderStyle.None
            N11.BorderStyle = BorderStyle.None
            N9.BorderStyle = BorderStyle.None
            N13.BorderStyle = BorderStyle.None
            N14.BorderStyle = BorderStyle.None
            N15.BorderStyle = BorderStyle.None
            N16.BorderStyle = BorderStyle.None
            Me.lblHdng.Text = ""
            Me.RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'N12'")
            If MyReader.Read Then
                If PalmMaster.rbEnglish.Checked = True Then
                    Me.lblHdng.Font = fntEnglish
                    Me.RichTextBox1.Font = fntEnglish
                    Me.lblHdng.Text = MyReader("Heading") & " :-"
                    Me.RichTextBox1.Text = MyReader("Desc")
                Else
                    Me.lblHdng.Font = fntHindi
                    Me.RichTextBox1.Font = fntHindi
                    Me.lblHdng.Text = MyReader("HeadingH")
                    Me.RichTextBox1.Text = MyReader("DescH")
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same flow for N13 and CN13.
    ''' </summary>
    Sub P21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles N13.Click
        Try
            If CN13.Checked = False Then
                Me.CN13.Checked = True
                Me.CN13.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CN13'")
            End If
            N13.BorderStyle = BorderStyle.Fixed3D
            N10.BorderStyle = BorderStyle.None
            N11.BorderStyle = BorderStyle.None
            N12.BorderStyle = BorderStyle.None
            N9.BorderStyle = BorderStyle.None
            N14.BorderStyle = BorderStyle.None
            N15.BorderStyle = BorderStyle.None
            N16.BorderStyle = BorderStyle.None
            Me.lblHdng.Text = ""
            Me.RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'N13'")
            If MyReader.Read Then
                If PalmMaster.rbEnglish.Checked = True Then
                    Me.lblHdng.Font = fntEnglish
                    Me.RichTextBox1.Font = fntEnglish
                    Me.lblHdng.Text = MyReader("Heading") & " :-"
                    Me.RichTextBox1.Text = MyReader("Desc")
                Else
                    Me.lblHdng.Font = fntHindi
                    Me.RichTextBox1.Font = fntHindi
                    Me.lblHdng.Text = MyReader("HeadingH")
                    Me.RichTextBox1.Text = MyReader("DescH")
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Same flow for N14 and CN14.
    ''' </summary>
    Sub P22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles N14.Click
        Try
            If CN14.Checked = False Then
                Me.CN14.Checked = True
                Me.CN14.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CN14'")
            End If
            N14.BorderStyle = BorderStyle.Fixed3D
            N10.BorderStyle = BorderStyle.None
            N11.BorderStyle = BorderStyle.None
            N12.BorderStyle = BorderStyle.None
            N13.BorderStyle = BorderStyle.None
            N9.BorderStyle = BorderStyle.None
            N15.BorderStyle = BorderStyle.None
            N16.BorderStyle = BorderStyle.None
            Me.lblHdng.Text = ""
            Me.RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'N14'")
            If MyReader.Read Then
                If PalmMaster.rbEnglish.Checked = True Then
                    Me.lblHdng.Font = fntEnglish
                    Me.RichTextBox1.Font = fntEnglish
                    Me.lblHdng.Text = MyReader("Heading") & " :-"
                    Me.RichTextBox1.Text = MyReader("Desc")
                Else
                    Me.lblHdng.Font = fntHindi
                    Me.RichTextBox1.Font = fntHindi
                    Me.lblHdng.Text = MyReader("HeadingH")
                    Me.RichTextBox1.Text = MyReader("DescH")
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same flow for N15 and CN15.
    ''' </summary>
    Sub P23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles N15.Click
        Try
            If CN15.Checked = False Then
                Me.CN15.Checked = True
                Me.CN15.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CN15'")
            End If
            N15.BorderStyle = BorderStyle.Fixed3D
            N10.BorderStyle = BorderStyle.None
            N11.BorderStyle = BorderStyle.None
            N12.BorderStyle = BorderStyle.None
            N13.BorderStyle = BorderStyle.None
            N14.BorderStyle = BorderStyle.None
            N9.BorderStyle = BorderStyle.None
            N16.BorderStyle = BorderStyle.None
            Me.lblHdng.Text = ""
            Me.RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'N15'")
            If MyReader.Read Then
                If PalmMaster.rbEnglish.Checked = True Then
                    Me.lblHdng.Font = fntEnglish
                    Me.RichTextBox1.Font = fntEnglish
                    Me.lblHdng.Text = MyReader("Heading") & " :-"
                    Me.RichTextBox1.Text = MyReader("Desc")
                Else
                    Me.lblHdng.Font = fntHindi
                    Me.RichTextBox1.Font = fntHindi
                    Me.lblHdng.Text = MyReader("HeadingH")
                    Me.RichTextBox1.Text = MyReader("DescH")
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same flow for N16 and CN16.
    ''' </summary>
    Sub P24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles N16.Click
        Try
            If CN16.Checked = False Then
                Me.CN16.Checked = True
                Me.CN16.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CN16'")
            End If
            N16.BorderStyle = BorderStyle.Fixed3D
            N10.BorderStyle = BorderStyle.None
            N11.BorderStyle = BorderStyle.None
            N12.BorderStyle = BorderStyle.None
            N13.BorderStyle = BorderStyle.None
            N14.BorderStyle = BorderStyle.None
            N15.BorderStyle = BorderStyle.None
            N9.BorderStyle = BorderStyle.None
            Me.lblHdng.Text = ""
            Me.RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'N16'")
            If MyReader.Read Then
                If PalmMaster.rbEnglish.Checked = True Then
                    Me.lblHdng.Font = fntEnglish
                    Me.RichTextBox1.Font = fntEnglish
                    Me.lblHdng.Text = MyReader("Heading") & " :-"
                    Me.RichTextBox1.Text = MyReader("Desc")
                Else
                    Me.lblHdng.Font = fntHindi
                    Me.RichTextBox1.Font = fntHindi
                    Me.lblHdng.Text = MyReader("HeadingH")
                    Me.RichTextBox1.Text = MyReader("DescH")
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Leaving through this button discards the page's selections, unlike the previous and next
    ''' buttons, which keep them.
    ''' </summary>
    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        Try
            Dim answer As String
            answer = MsgBox("If You Close This Page, All Selected Thumb/Finger Lines Will Be Cancelled. Do You Wish To Exit This Page ?", MsgBoxStyle.YesNo)
            If answer = vbYes Then
                ' The LIKE pattern resets every row whose ImageName begins with N, not only N9
                ' through N16, so other rows named that way are cleared too.
                executereader("update PalmMaster Set Stts=No Where ImageName like 'N%'")
                ' The table is reset before the form closes. If the update throws, the catch shows
                ' the message and the page stays open.
                Me.Close()
            ElseIf answer = vbNo Then
                ' Choosing No leaves the table and the page exactly as they were.
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Clicking a visible tick deselects its control. Because a tick is shown only while checked,
    ''' hiding it here keeps the two states together, and the control can be reselected only by
    ''' clicking N9 again.
    ''' </summary>
    Private Sub CS9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CN9.Click
        Try
            Me.CN9.Visible = False
            Me.CN9.Checked = False
            ' Clears the display and N9's border even if another control is currently the one
            ' shown and highlighted, so the text area may go blank while a different control is
            ' selected.
            Me.lblHdng.Text = ""
            Me.N9.BorderStyle = BorderStyle.None
            Me.RichTextBox1.Text = ""
            ' Writes No by ChkBoxName, the same key the click on N9 used to write Yes, so the next
            ' load hides CN9.
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CN9'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same deselect flow for CN10 and N10.
    ''' </summary>
    Private Sub CS10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CN10.Click
        Try
            Me.CN10.Visible = False
            Me.CN10.Checked = False
            Me.lblHdng.Text = ""
            Me.N10.BorderStyle = BorderStyle.None
            Me.RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CN10'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same deselect flow for CN11 and N11.
    ''' </summary>
    Private Sub CS11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CN11.Click
        Try
            Me.CN11.Visible = False
            Me.CN11.Checked = False
            Me.lblHdng.Text = ""
            Me.N11.BorderStyle = BorderStyle.None
            Me.RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CN11'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same deselect flow for CN12 and N12.
    ''' </summary>
    Private Sub CS12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CN12.Click
        Try
            Me.CN12.Visible = False
            Me.CN12.Checked = False
            Me.lblHdng.Text = ""
            Me.N12.BorderStyle = BorderStyle.None
            Me.RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CN12'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same deselect flow for CN13 and N13.
    ''' </summary>
    Private Sub CS13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CN13.Click
        Try
            Me.CN13.Visible = False
            Me.CN13.Checked = False
            Me.lblHdng.Text = ""
            Me.N13.BorderStyle = BorderStyle.None
            Me.RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CN13'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same deselect flow for CN14 and N14.
    ''' </summary>
    Private Sub CS14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CN14.Click
        Try
            Me.CN14.Visible = False
            Me.CN14.Checked = False
            Me.lblHdng.Text = ""
            Me.N14.BorderStyle = BorderStyle.None
            Me.RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CN14'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same deselect flow for CN15 and N15.
    ''' </summary>
    Private Sub CS15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CN15.Click
        Try
            Me.CN15.Visible = False
            Me.CN15.Checked = False
            Me.lblHdng.Text = ""
            Me.N15.BorderStyle = BorderStyle.None
            Me.RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CN15'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same deselect flow for CN16 and N16; as in the others, the tick is hidden before the table
    ''' is updated, so a failed update leaves it hidden on screen while the row stays Yes until the
    ''' next load shows it again.
    ''' </summary>
    Private Sub CS16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CN16.Click
        Try
            Me.CN16.Visible = False
            Me.CN16.Checked = False
            Me.lblHdng.Text = ""
            Me.N16.BorderStyle = BorderStyle.None
            Me.RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CN16'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
