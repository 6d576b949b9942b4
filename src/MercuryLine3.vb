''' <summary>
''' A form that lets the user pick any of eight picture boxes, M17 to M24, and read the heading and
''' description stored for each in the PalmMaster table. Each picked image has a check box, CM17 to
''' CM24, that stays visible and checked while that image's row has Stts set to Yes. Clicking an
''' image sets the row to Yes and shows its text in English or Hindi, chosen by the rbEnglish radio
''' button on the PalmMaster form. Clicking a check box sets the row back to No and hides the box.
''' Load rebuilds the check boxes from the table, so choices survive moving to MercuryLine2 or
''' MercuryLine4 and back, while the Close button clears every M row. Every query goes through
''' executereader, and its result is then read from MyReader.
''' </summary>
Public Class MercuryLine3
    ''' <summary>
    ''' Returns to the previous page. The Stts values in the table are left as they are, so the
    ''' choices made here reappear when this form loads again.
    ''' </summary>
    Private Sub BtnPrv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrv.Click

        Try
            ' MdiParent is set before Show so the form opens inside the PalmMaster window. Focus
            ' brings it to the front before this form closes.
            MercuryLine2.MdiParent = PalmMaster
            MercuryLine2.Show()
            MercuryLine2.Focus()
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Moves to the next page the same way the previous button does. Current choices stay saved in
    ''' the table.
    ''' </summary>
    Private Sub btnNxt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNxt.Click
        Try
            MercuryLine4.MdiParent = PalmMaster
            MercuryLine4.Show()
            MercuryLine4.Focus()
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the check boxes from the table. Each image's box is shown and checked only when a
    ''' row with that ImageName has Stts = Yes; otherwise it is hidden and unchecked.
    ''' </summary>
    Private Sub MercuryLine3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Only whether a row exists matters, and the ID value is never used. For M17, if Read
            ' returns True then CM17 ends up visible and checked; with no matching row it ends up
            ' hidden and unchecked.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='M17'")
            If MyReader.Read = True Then
                CM17.Checked = True
                CM17.Visible = True
            Else
                CM17.Visible = False
                CM17.Checked = False
            End If
            ' The same test repeats for M18 to M24. Load matches rows by ImageName, while the
            ' click handlers update rows by ChkBoxName, so each row must carry both names (for
            ' example 'M18' and 'CM18') for a saved choice to show up here.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='M18'")
            If MyReader.Read = True Then
                CM18.Checked = True
                CM18.Visible = True
            Else
                CM18.Visible = False
                CM18.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='M19'")
            If MyReader.Read = True Then
                CM19.Checked = True
                CM19.Visible = True
            Else
                CM19.Visible = False
                CM19.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='M20'")
            If MyReader.Read = True Then
                CM20.Checked = True
                CM20.Visible = True
            Else
                CM20.Visible = False
                CM20.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='M21'")
            If MyReader.Read = True Then
                CM21.Checked = True
                CM21.Visible = True
            Else
                CM21.Visible = False
                CM21.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='M22'")
            If MyReader.Read = True Then
                CM22.Checked = True
                CM22.Visible = True
            Else
                CM22.Visible = False
                CM22.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='M23'")
            If MyReader.Read = True Then
                CM23.Checked = True
                CM23.Visible = True
            Else
                CM23.Visible = False
                CM23.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='M24'")
            If MyReader.Read = True Then
                CM24.Checked = True
                CM24.Visible = True
            Else
                CM24.Visible = False
                CM24.Checked = False
            End If
            ' Setting both limits to the current size stops the user from resizing the form. If
            ' any query above throws, the catch skips these two lines and the form stays
            ' resizable.
            Me.MaximumSize = Me.Size
            Me.MinimumSize = Me.Size
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Each image has a MouseHover/MouseLeave pair that shows a hand cursor while the pointer rests
    ''' on it and restores the default cursor when it leaves. The Handles clause decides which image
    ''' a handler serves, not the handler's name.
    ''' </summary>
    Private Sub PictureBox1_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M17.MouseHover
        M17.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox1_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M17.MouseLeave
        M17.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox2_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M18.MouseHover
        M18.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox2_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M18.MouseLeave
        M18.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox3_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M19.MouseHover
        M19.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox3_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M19.MouseLeave
        M19.Cursor = Cursors.Default
    End Sub
    ''' <summary>
    ''' The handler numbering does not follow the image numbers (PictureBox7 serves M20, PictureBox4
    ''' serves M21). Go by the Handles clause when changing one.
    ''' </summary>
    Private Sub PictureBox7_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M20.MouseHover
        M20.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox7_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M20.MouseLeave
        M20.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox4_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M21.MouseHover
        M21.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox4_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M21.MouseLeave
        M21.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox8_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M22.MouseHover
        M22.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox8_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M22.MouseLeave
        M22.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox5_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M23.MouseHover
        M23.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox5_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M23.MouseLeave
        M23.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox6_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M24.MouseHover
        M24.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox6_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M24.MouseLeave
        M24.Cursor = Cursors.Default
    End Sub


    ''' <summary>
    ''' Selects image M17: it saves the choice, highlights the image and shows its text.
    ''' </summary>
    Sub P17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M17.Click
        Try
            ' The update runs only when the box was unchecked, so clicking an image that is
            ' already selected just shows its text again. The box is checked before the update
            ' runs, so if the update throws, the box still shows as checked on screen.
            If CM17.Checked = False Then
                CM17.Checked = True
                CM17.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CM17'")
            End If
            ' Only the clicked image gets the raised border, and the other seven are cleared, so
            ' at most one image looks selected at a time.
            M17.BorderStyle = BorderStyle.Fixed3D
            M18.BorderStyle = BorderStyle.None
            M19.BorderStyle = BorderStyle.None
            M20.BorderStyle = BorderStyle.None
            M21.BorderStyle = BorderStyle.None
            M22.BorderStyle = BorderStyle.None
            M23.BorderStyle = BorderStyle.None
            M24.BorderStyle = BorderStyle.None
            ' The heading and text are cleared first so that, if no row matches below, the
            ' previous image's text is not left on screen.
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            ' This query reads the heading and description columns for the image by ImageName. The
            ' Stts update above matched the row by ChkBoxName.
            executereader("Select * From PalmMaster Where ImageName = 'M17'")
            If MyReader.Read = True Then
                ' The language is read from the PalmMaster form at the moment of the click.
                ' Changing the radio button later does not refresh text already shown.
                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish
                    RichTextBox1.Font = fntEnglish
                    ' Only the English heading gets the " :-" suffix, so a heading Abc shows as
                    ' "Abc :-". The Hindi heading is shown as stored.
                    lblHdng.Text = MyReader("Heading") & " :-"
                    RichTextBox1.Text = MyReader("Desc")
                Else
                    lblHdng.Font = fntHindi
                    RichTextBox1.Font = fntHindi
                    lblHdng.Text = MyReader("HeadingH")
                    RichTextBox1.Text = MyReader("DescH")
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Same flow as the M17 handler, but for image M18 and check box CM18. The border lines list
    ''' M17 second, yet only M18 is left raised.
    ''' </summary>
    Sub P18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M18.Click
        Try
            If CM18.Checked = False Then
                CM18.Checked = True
                CM18.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CM18'")
            End If
            M18.BorderStyle = BorderStyle.Fixed3D
            M17.BorderStyle = BorderStyle.None
            M19.BorderStyle = BorderStyle.None
            M20.BorderStyle = BorderStyle.None
            M21.BorderStyle = BorderStyle.None
            M22.BorderStyle = BorderStyle.None
            M23.BorderStyle = BorderStyle.None
            M24.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'M18'")
            If MyReader.Read = True Then
                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish
                    RichTextBox1.Font = fntEnglish
                    lblHdng.Text = MyReader("Heading") & " :-"
                    RichTextBox1.Text = MyReader("Desc")
                Else
                    lblHdng.Font = fntHindi
                    RichTextBox1.Font = fntHindi
                    lblHdng.Text = MyReader("HeadingH")
                    RichTextBox1.Text = MyReader("DescH")
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Same flow for image M19 and check box CM19. It marks the row by ChkBoxName 'CM19' and reads
    ''' text by ImageName 'M19'.
    ''' </summary>
    Sub P19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M19.Click
        Try
            If CM19.Checked = False Then
                CM19.Checked = True
                CM19.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CM19'")
            End If
            M19.BorderStyle = BorderStyle.Fixed3D
            M18.BorderStyle = BorderStyle.None
            M17.BorderStyle = BorderStyle.None
            M20.BorderStyle = BorderStyle.None
            M21.BorderStyle = BorderStyle.None
            M22.BorderStyle = BorderStyle.None
            M23.BorderStyle = BorderStyle.None
            M24.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'M19'")
            If MyReader.Read = True Then
                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish
                    RichTextBox1.Font = fntEnglish
                    lblHdng.Text = MyReader("Heading") & " :-"
                    RichTextBox1.Text = MyReader("Desc")
                Else
                    lblHdng.Font = fntHindi
                    RichTextBox1.Font = fntHindi
                    lblHdng.Text = MyReader("HeadingH")
                    RichTextBox1.Text = MyReader("DescH")
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same flow for image M20 and check box CM20. The order of the border lines does not matter,
    ''' because only M20 gets Fixed3D.
    ''' </summary>
    Sub P20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M20.Click
        Try
            If CM20.Checked = False Then
                CM20.Checked = True
                CM20.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CM20'")
            End If
            M20.BorderStyle = BorderStyle.Fixed3D
            M18.BorderStyle = BorderStyle.None
            M19.BorderStyle = BorderStyle.None
            M17.BorderStyle = BorderStyle.None
            M21.BorderStyle = BorderStyle.None
            M22.BorderStyle = BorderStyle.None
            M23.BorderStyle = BorderStyle.None
            M24.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'M20'")
            If MyReader.Read = True Then
                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish
                    RichTextBox1.Font = fntEnglish
                    lblHdng.Text = MyReader("Heading") & " :-"
                    RichTextBox1.Text = MyReader("Desc")
                Else
                    lblHdng.Font = fntHindi
                    RichTextBox1.Font = fntHindi
                    lblHdng.Text = MyReader("HeadingH")
                    RichTextBox1.Text = MyReader("DescH")
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same flow for image M21 and check box CM21. It loads the English or Hindi text depending on
    ''' rbEnglish at click time.
    ''' </summary>
    Sub P21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M21.Click
        Try
            If CM21.Checked = False Then
                CM21.Checked = True
                CM21.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CM21'")
            End If
            M21.BorderStyle = BorderStyle.Fixed3D
            M18.BorderStyle = BorderStyle.None
            M19.BorderStyle = BorderStyle.None
            M20.BorderStyle = BorderStyle.None
            M17.BorderStyle = BorderStyle.None
            M22.BorderStyle = BorderStyle.None
            M23.BorderStyle = BorderStyle.None
            M24.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'M21'")
            If MyReader.Read = True Then
                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish
                    RichTextBox1.Font = fntEnglish
                    lblHdng.Text = MyReader("Heading") & " :-"
                    RichTextBox1.Text = MyReader("Desc")
                Else
                    lblHdng.Font = fntHindi
                    RichTextBox1.Font = fntHindi
                    lblHdng.Text = MyReader("HeadingH")
                    RichTextBox1.Text = MyReader("DescH")
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same flow for image M22 and check box CM22. The heading and text are cleared before the
    ''' lookup, in case the row is missing.
    ''' </summary>
    Sub P22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M22.Click
        Try
            If CM22.Checked = False Then
                CM22.Checked = True
                CM22.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CM22'")
            End If
            M22.BorderStyle = BorderStyle.Fixed3D
            M18.BorderStyle = BorderStyle.None
            M19.BorderStyle = BorderStyle.None
            M20.BorderStyle = BorderStyle.None
            M21.BorderStyle = BorderStyle.None
            M17.BorderStyle = BorderStyle.None
            M23.BorderStyle = BorderStyle.None
            M24.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'M22'")
            If MyReader.Read = True Then
                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish
                    RichTextBox1.Font = fntEnglish
                    lblHdng.Text = MyReader("Heading") & " :-"
                    RichTextBox1.Text = MyReader("Desc")
                Else
                    lblHdng.Font = fntHindi
                    RichTextBox1.Font = fntHindi
                    lblHdng.Text = MyReader("HeadingH")
                    RichTextBox1.Text = MyReader("DescH")
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same flow for image M23 and check box CM23. The update runs only when CM23 was unchecked
    ''' before the click.
    ''' </summary>
    Sub P23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M23.Click
        Try
            If CM23.Checked = False Then
                CM23.Checked = True
                CM23.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CM23'")
            End If
            M23.BorderStyle = BorderStyle.Fixed3D
            M18.BorderStyle = BorderStyle.None
            M19.BorderStyle = BorderStyle.None
            M20.BorderStyle = BorderStyle.None
            M21.BorderStyle = BorderStyle.None
            M22.BorderStyle = BorderStyle.None
            M17.BorderStyle = BorderStyle.None
            M24.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'M23'")
            If MyReader.Read = True Then
                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish
                    RichTextBox1.Font = fntEnglish
                    lblHdng.Text = MyReader("Heading") & " :-"
                    RichTextBox1.Text = MyReader("Desc")
                Else
                    lblHdng.Font = fntHindi
                    RichTextBox1.Font = fntHindi
                    lblHdng.Text = MyReader("HeadingH")
                    RichTextBox1.Text = MyReader("DescH")
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same flow for image M24 and check box CM24, the last image on this page.
    ''' </summary>
    Sub P24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M24.Click
        Try
            If CM24.Checked = False Then
                CM24.Checked = True
                CM24.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CM24'")
            End If
            M24.BorderStyle = BorderStyle.Fixed3D
            M18.BorderStyle = BorderStyle.None
            M19.BorderStyle = BorderStyle.None
            M20.BorderStyle = BorderStyle.None
            M21.BorderStyle = BorderStyle.None
            M22.BorderStyle = BorderStyle.None
            M23.BorderStyle = BorderStyle.None
            M17.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'M24'")
            If MyReader.Read = True Then
                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish
                    RichTextBox1.Font = fntEnglish
                    lblHdng.Text = MyReader("Heading") & " :-"
                    RichTextBox1.Text = MyReader("Desc")
                Else
                    lblHdng.Font = fntHindi
                    RichTextBox1.Font = fntHindi
                    lblHdng.Text = MyReader("HeadingH")
                    RichTextBox1.Text = MyReader("DescH")
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Leaves the page and, after confirmation, discards the choices, unlike the previous and next
    ''' buttons, which keep them.
    ''' </summary>
    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        Try
            Dim ans As String
            ' MsgBox returns the clicked button, which is stored in ans and compared with vbYes
            ' and vbNo below.
            ans = MsgBox("If You Close This Page, All Selected Mercury Lines Will Be Cancelled. Do You Wish To Exit This Page ?", MsgBoxStyle.YesNo)
            If ans = vbYes Then
                ' The LIKE 'M%' pattern matches every row whose ImageName starts with M, not just
                ' M17 to M24. Choices made on the other Mercury pages that use this table are
                ' therefore reset as well.
                executereader("update PalmMaster Set Stts=No Where ImageName like 'M%'")
                Me.Close()
            ElseIf ans = vbNo Then
                ' Answering No leaves both the form and the table unchanged.
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Clicking the check box deselects M17: the box is hidden and the row's Stts is set back to
    ''' No. The box only reappears when the image is clicked again.
    ''' </summary>
    Private Sub CM17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CM17.Click
        Try
            CM17.Visible = False
            CM17.Checked = False
            ' The heading and text are cleared even if they currently belong to another image, and
            ' only M17's border is removed.
            lblHdng.Text = ""
            M17.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            ' The row is found by ChkBoxName, the same key the image click uses to set Stts to
            ' Yes.
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CM17'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Deselects M18 in the same way as CM17_Click, clearing the shared heading and text panel.
    ''' </summary>
    Private Sub CM18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CM18.Click
        Try
            CM18.Visible = False
            CM18.Checked = False
            lblHdng.Text = ""
            M18.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CM18'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Deselects M19. Its row is set to Stts No by ChkBoxName 'CM19', so the next Load leaves CM19
    ''' hidden.
    ''' </summary>
    Private Sub CM19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CM19.Click
        Try
            CM19.Visible = False
            CM19.Checked = False
            lblHdng.Text = ""
            M19.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CM19'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Deselects M20. It removes only M20's raised border, so any other image's border is left as
    ''' it is.
    ''' </summary>
    Private Sub CM20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CM20.Click
        Try
            CM20.Visible = False
            CM20.Checked = False
            lblHdng.Text = ""
            M20.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CM20'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Deselects M21 and resets its row. If the update throws, the box is already hidden on screen
    ''' while the row keeps Yes, and it reappears on the next Load.
    ''' </summary>
    Private Sub CM21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CM21.Click
        Try
            CM21.Visible = False
            CM21.Checked = False
            lblHdng.Text = ""
            M21.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CM21'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Deselects M22 in the same way, hiding CM22 until M22 is clicked again.
    ''' </summary>
    Private Sub CM22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CM22.Click
        Try
            CM22.Visible = False
            CM22.Checked = False
            lblHdng.Text = ""
            M22.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CM22'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Deselects M23 and sets its row's Stts to No.
    ''' </summary>
    Private Sub CM23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CM23.Click
        Try
            CM23.Visible = False
            CM23.Checked = False
            lblHdng.Text = ""
            M23.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CM23'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Deselects M24, the last of the eight check boxes on this page.
    ''' </summary>
    Private Sub CM24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CM24.Click
        Try
            CM24.Visible = False
            CM24.Checked = False
            lblHdng.Text = ""
            M24.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CM24'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
