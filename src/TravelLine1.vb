''' <summary>
''' Lets the user mark any of eight images, Z1 to Z8, and keeps each mark in the Stts column of the
''' PalmMaster table. Each image has a checkbox, CZ1 to CZ8, that is shown only while its mark is
''' set. On load the checkboxes are rebuilt from the saved rows. Clicking an image marks it,
''' highlights it and shows that row's heading and description in English or Hindi. Clicking a
''' visible checkbox clears the mark. Results are read through MyReader right after each
''' executereader call, and BtnClose clears every Z mark before the form closes.
''' </summary>
Public Class TravelLine1

    ''' <summary>
    ''' Goes back to the previous form in the sequence by showing MercuryLine6 as a child of the
    ''' PalmMaster MDI window. This form stays open, and its marks are left untouched.
    ''' </summary>
    Private Sub BtnPrv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrv.Click
        Try
            ' MdiParent is set before Show, so the form first appears inside the PalmMaster window
            ' and not as a separate top-level window.
            MercuryLine6.MdiParent = PalmMaster
            MercuryLine6.Show()
            MercuryLine6.Focus()
        Catch ex As Exception
            ' If the other form fails to open, the error text is shown in a message box and the
            ' user stays on this form.
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Goes forward to MarriageLine1 the same way BtnPrv goes back: as an MDI child of PalmMaster,
    ''' without closing this form or changing any saved mark.
    ''' </summary>
    Private Sub btnNxt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNxt.Click
        Try
            MarriageLine1.MdiParent = PalmMaster
            MarriageLine1.Show()
            MarriageLine1.Focus()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' This handles this form's own Load event, and reads the saved state of all
    ''' eight choices.
    ''' </summary>
    Private Sub TravelLine1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The eight blocks below repeat one pattern, and each block depends on the query it has
        ' just run. Each executereader call is followed at once by MyReader.Read, so the reader
        ' must never be reused across blocks.
        Try

            ' Only a row that has Stts = Yes and this exact ImageName counts. A row for Z1 whose
            ' Stts is No gives no result, just like a missing row.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='Z1'")
            ' Read returns True only when at least one matching row exists. Its ID value is never
            ' used; the query only tests whether such a row exists.
            If MyReader.Read Then
                CZ1.Checked = True
                CZ1.Visible = True
            Else
                ' A checkbox that is not marked is hidden as well as unchecked. Hiding it means
                ' the user can only clear a mark here, never set one; marks are set by clicking
                ' the image.
                CZ1.Visible = False
                CZ1.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='Z2'")
            If MyReader.Read Then
                CZ2.Checked = True
                CZ2.Visible = True
            Else
                CZ2.Visible = False
                CZ2.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='Z3'")
            If MyReader.Read Then
                CZ3.Checked = True
                CZ3.Visible = True
            Else
                CZ3.Visible = False
                CZ3.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='Z4'")
            If MyReader.Read Then
                CZ4.Checked = True
                CZ4.Visible = True
            Else
                CZ4.Visible = False
                CZ4.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='Z5'")
            If MyReader.Read Then
                CZ5.Checked = True
                CZ5.Visible = True

            Else
                CZ5.Visible = False
                CZ5.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='Z6'")
            If MyReader.Read Then
                CZ6.Checked = True
                CZ6.Visible = True
            Else
                CZ6.Visible = False
                CZ6.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='Z7'")
            If MyReader.Read Then
                CZ7.Checked = True
                CZ7.Visible = True
            Else
                CZ7.Visible = False
                CZ7.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='Z8'")
            If MyReader.Read Then
                CZ8.Checked = True
                CZ8.Visible = True
            Else
                CZ8.Visible = False
                CZ8.Checked = False
            End If
            ' Setting both limits to the current size stops the user from resizing the form. This
            ' runs only if all eight queries succeed.
            MaximumSize = Size
            MinimumSize = Size
        Catch ex As Exception
            ' If any query fails, the steps after it are skipped. The checkboxes already set keep
            ' their saved state, the rest keep their designer state, and the size is not locked.
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The hover and leave handlers come in pairs, one pair per image. Each pair shows a hand
    ''' cursor over its image and restores the default cursor when the mouse leaves.
    ''' </summary>
    Private Sub PictureBox1_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Z1.MouseHover
        Z1.Cursor = Cursors.Hand
    End Sub
    ''' <summary>
    ''' Without this reset the hand cursor would remain on the image after the mouse leaves it.
    ''' </summary>
    Private Sub PictureBox1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Z1.MouseLeave
        Z1.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox2_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Z2.MouseHover
        Z2.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Z2.MouseLeave
        Z2.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox3_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Z3.MouseHover
        Z3.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Z3.MouseLeave
        Z3.Cursor = Cursors.Default
    End Sub
    ''' <summary>
    ''' The method names do not follow the image numbers; this pair belongs to Z4 through its
    ''' Handles clause. Go by the Handles clause when looking for an image's handler.
    ''' </summary>
    Private Sub PictureBox7_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Z4.MouseHover
        Z4.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox7_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Z4.MouseLeave
        Z4.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox4_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Z5.MouseHover
        Z5.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Z5.MouseLeave
        Z5.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox8_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Z6.MouseHover
        Z6.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox8_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Z6.MouseLeave
        Z6.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox5_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Z7.MouseHover
        Z7.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox5_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Z7.MouseLeave
        Z7.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox6_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Z8.MouseHover
        Z8.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox6_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Z8.MouseLeave
        Z8.Cursor = Cursors.Default
    End Sub
    ''' <summary>
    ''' Marks Z1 if needed, highlights it alone among the eight images, and fills the heading and
    ''' text box from its PalmMaster row. P18 to P24 repeat these steps for Z2 to Z8 with their own
    ''' checkbox and image names.
    ''' </summary>
    Sub P17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Z1.Click
        Try
            ' The database is written only on the first click. When CZ1 is already checked, a
            ' repeat click only refreshes the highlight and the text.
            If CZ1.Checked = False Then
                CZ1.Checked = True
                CZ1.Visible = True
                ' The row is found here by ChkBoxName 'CZ1', but the Load query finds it by
                ' ImageName 'Z1'. The mark survives a reopen only if both values belong to the
                ' same row.
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CZ1'")
            End If
            ' The Fixed3D border is the selection highlight. Resetting the other seven borders to
            ' None keeps just one image highlighted at a time.
            Z1.BorderStyle = BorderStyle.Fixed3D
            Z2.BorderStyle = BorderStyle.None
            Z3.BorderStyle = BorderStyle.None
            Z4.BorderStyle = BorderStyle.None
            Z5.BorderStyle = BorderStyle.None
            Z6.BorderStyle = BorderStyle.None
            Z7.BorderStyle = BorderStyle.None
            Z8.BorderStyle = BorderStyle.None
            ' Both fields are cleared before the lookup. If no row has ImageName 'Z1', they stay
            ' blank and do not keep the previous image's text.
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            ' This lookup ignores Stts. The description appears whether or not the write above
            ' changed anything, and only the first matching row is used.
            executereader("Select * From PalmMaster Where ImageName = 'Z1'")
            If MyReader.Read Then
                ' The language comes from the rbEnglish radio button on the PalmMaster form at the
                ' moment of the click. Switching language later does not redraw text that is
                ' already shown.
                If PalmMaster.rbEnglish.Checked Then
                    lblHdng.Font = fntEnglish
                    RichTextBox1.Font = fntEnglish
                    ' The English heading gets a suffix. A Heading value of "Short line" is shown
                    ' as "Short line :-".
                    lblHdng.Text = MyReader.Item("Heading") & " :-"
                    RichTextBox1.Text = MyReader.Item("Desc")
                Else
                    lblHdng.Font = fntHindi
                    RichTextBox1.Font = fntHindi
                    ' The Hindi branch uses the HeadingH and DescH columns with the Hindi font,
                    ' and adds no " :-" suffix to the heading.
                    lblHdng.Text = MyReader.Item("HeadingH")
                    RichTextBox1.Text = MyReader.Item("DescH")
                End If
            End If
        Catch ex As Exception
            ' If the update has already run when the error occurs, the mark stays saved even
            ' though the text may not appear.
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same steps as P17_Click, applied to Z2: it marks CZ2 through the ChkBoxName 'CZ2' row,
    ''' highlights Z2 only, and shows the row whose ImageName is 'Z2'.
    ''' </summary>
    Sub P18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Z2.Click
        Try
            If CZ2.Checked = False Then
                CZ2.Checked = True
                CZ2.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CZ2'")
            End If
            Z2.BorderStyle = BorderStyle.Fixed3D
            Z1.BorderStyle = BorderStyle.None
            Z3.BorderStyle = BorderStyle.None
            Z4.BorderStyle = BorderStyle.None
            Z5.BorderStyle = BorderStyle.None
            Z6.BorderStyle = BorderStyle.None
            Z7.BorderStyle = BorderStyle.None
            Z8.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'Z2'")
            If MyReader.Read Then
                If PalmMaster.rbEnglish.Checked Then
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
    ''' Same steps as P17_Click, applied to Z3 and CZ3: a first-click update, a single Fixed3D
    ''' highlight, and the Z3 description in the chosen language.
    ''' </summary>
    Sub P19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Z3.Click
        Try
            If CZ3.Checked = False Then
                CZ3.Checked = True
                CZ3.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CZ3'")
            End If
            Z3.BorderStyle = BorderStyle.Fixed3D
            Z2.BorderStyle = BorderStyle.None
            Z1.BorderStyle = BorderStyle.None
            Z4.BorderStyle = BorderStyle.None
            Z5.BorderStyle = BorderStyle.None
            Z6.BorderStyle = BorderStyle.None
            Z7.BorderStyle = BorderStyle.None
            Z8.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'Z3'")
            If MyReader.Read Then
                If PalmMaster.rbEnglish.Checked Then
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
    ''' Same steps as P17_Click, applied to Z4 and CZ4. Z4's hover handlers are the PictureBox7
    ''' pair.
    ''' </summary>
    Sub P20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Z4.Click
        Try
            If CZ4.Checked = False Then
                CZ4.Checked = True
                CZ4.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CZ4'")
            End If
            Z4.BorderStyle = BorderStyle.Fixed3D
            Z2.BorderStyle = BorderStyle.None
            Z3.BorderStyle = BorderStyle.None
            Z1.BorderStyle = BorderStyle.None
            Z5.BorderStyle = BorderStyle.None
            Z6.BorderStyle = BorderStyle.None
            Z7.BorderStyle = BorderStyle.None
            Z8.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'Z4'")
            If MyReader.Read Then
                If PalmMaster.rbEnglish.Checked Then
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
    ''' Same steps as P17_Click, applied to Z5 and CZ5. The update is keyed on ChkBoxName 'CZ5' and
    ''' the text lookup on ImageName 'Z5'.
    ''' </summary>
    Sub P21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Z5.Click
        Try
            If CZ5.Checked = False Then
                CZ5.Checked = True
                CZ5.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CZ5'")
            End If
            Z5.BorderStyle = BorderStyle.Fixed3D
            Z2.BorderStyle = BorderStyle.None
            Z3.BorderStyle = BorderStyle.None
            Z4.BorderStyle = BorderStyle.None
            Z1.BorderStyle = BorderStyle.None
            Z6.BorderStyle = BorderStyle.None
            Z7.BorderStyle = BorderStyle.None
            Z8.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'Z5'")
            If MyReader.Read Then
                If PalmMaster.rbEnglish.Checked Then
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
    ''' Same steps as P17_Click, applied to Z6 and CZ6. The other seven images lose their border, so
    ''' Z6 alone is highlighted.
    ''' </summary>
    Sub P22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Z6.Click
        Try
            If CZ6.Checked = False Then
                CZ6.Checked = True
                CZ6.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CZ6'")
            End If
            Z6.BorderStyle = BorderStyle.Fixed3D
            Z2.BorderStyle = BorderStyle.None
            Z3.BorderStyle = BorderStyle.None
            Z4.BorderStyle = BorderStyle.None
            Z5.BorderStyle = BorderStyle.None
            Z1.BorderStyle = BorderStyle.None
            Z7.BorderStyle = BorderStyle.None
            Z8.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'Z6'")
            If MyReader.Read Then
                If PalmMaster.rbEnglish.Checked Then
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
    ''' Same steps as P17_Click, applied to Z7 and CZ7. A second click on Z7 skips the update and
    ''' only refreshes the text.
    ''' </summary>
    Sub P23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Z7.Click
        Try
            If CZ7.Checked = False Then
                CZ7.Checked = True
                CZ7.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CZ7'")
            End If
            Z7.BorderStyle = BorderStyle.Fixed3D
            Z2.BorderStyle = BorderStyle.None
            Z3.BorderStyle = BorderStyle.None
            Z4.BorderStyle = BorderStyle.None
            Z5.BorderStyle = BorderStyle.None
            Z6.BorderStyle = BorderStyle.None
            Z1.BorderStyle = BorderStyle.None
            Z8.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'Z7'")
            If MyReader.Read Then
                If PalmMaster.rbEnglish.Checked Then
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
    ''' Same steps as P17_Click, applied to Z8 and CZ8, which completes the eight image handlers.
    ''' </summary>
    Sub P24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Z8.Click
        Try
            If CZ8.Checked = False Then
                CZ8.Checked = True
                CZ8.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CZ8'")
            End If
            Z8.BorderStyle = BorderStyle.Fixed3D
            Z2.BorderStyle = BorderStyle.None
            Z3.BorderStyle = BorderStyle.None
            Z4.BorderStyle = BorderStyle.None
            Z5.BorderStyle = BorderStyle.None
            Z6.BorderStyle = BorderStyle.None
            Z7.BorderStyle = BorderStyle.None
            Z1.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'Z8'")
            If MyReader.Read Then
                If PalmMaster.rbEnglish.Checked Then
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
    ''' Closes the form only after the user confirms. Confirming discards every mark made here;
    ''' declining leaves both the form and the database unchanged.
    ''' </summary>
    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        Try
            Dim answer As String
            ' MsgBox returns a MsgBoxResult. It is kept here as a String and compared back to the
            ' enum values through Visual Basic conversion.
            answer = MsgBox("If You Close This Page, All Selected Travel Lines Will Be Cancelled. Do You Wish To Exit This Page ?", MsgBoxStyle.YesNo)
            If answer = MsgBoxResult.Yes Then
                ' The LIKE pattern 'Z%' matches every ImageName that starts with Z. That covers Z1
                ' to Z8 and any other row named that way in the table.
                executereader("update PalmMaster Set Stts=No Where ImageName like 'Z%'")
                ' Close runs only after the update has succeeded. If the update fails, the catch
                ' shows the error and the form stays open with its marks intact.
                Close()
            ElseIf answer = MsgBoxResult.No Then
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Clears the Z1 mark. The checkbox is visible only while checked, so this runs only when the
    ''' user removes an existing mark. CZ2_Click to CZ8_Click do the same for their own pair.
    ''' </summary>
    Private Sub CZ1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CZ1.Click
        Try
            ' The checkbox is hidden again, so the only way to mark Z1 once more is to click its
            ' image.
            CZ1.Visible = False
            CZ1.Checked = False
            ' The heading and text are cleared even when another image's description is on screen.
            ' For example, if Z3 is shown and CZ1 is unchecked, Z3's text disappears while Z3
            ' keeps its border.
            lblHdng.Text = ""
            Z1.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            ' The write uses ChkBoxName, as the image handler does, so unchecking undoes exactly
            ' the row that P17_Click marked.
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CZ1'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Clears the Z2 mark: hides and unchecks CZ2, removes Z2's border, blanks the shared heading
    ''' and text, and saves Stts = No.
    ''' </summary>
    Private Sub CZ2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CZ2.Click
        Try
            CZ2.Visible = False
            CZ2.Checked = False
            lblHdng.Text = ""
            Z2.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CZ2'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Clears the Z3 mark the same way, saving Stts = No on the row whose ChkBoxName is 'CZ3'.
    ''' </summary>
    Private Sub CZ3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CZ3.Click
        Try
            CZ3.Visible = False
            CZ3.Checked = False
            lblHdng.Text = ""
            Z3.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CZ3'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Clears the Z4 mark the same way. Only Z4's border is reset; any other highlighted image
    ''' keeps its border.
    ''' </summary>
    Private Sub CZ4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CZ4.Click
        Try
            CZ4.Visible = False
            CZ4.Checked = False
            lblHdng.Text = ""
            Z4.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CZ4'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Clears the Z5 mark the same way. The display fields are blanked before the database write,
    ''' so they stay blank even if the write fails.
    ''' </summary>
    Private Sub CZ5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CZ5.Click
        Try
            CZ5.Visible = False
            CZ5.Checked = False
            lblHdng.Text = ""
            Z5.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CZ5'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Clears the Z6 mark the same way, leaving the other seven checkboxes and their saved rows
    ''' unchanged.
    ''' </summary>
    Private Sub CZ6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CZ6.Click
        Try
            CZ6.Visible = False
            CZ6.Checked = False
            lblHdng.Text = ""
            Z6.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CZ6'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Clears the Z7 mark the same way. On the next load, CZ7 stays hidden because its row no
    ''' longer has Stts = Yes.
    ''' </summary>
    Private Sub CZ7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CZ7.Click
        Try
            CZ7.Visible = False
            CZ7.Checked = False
            lblHdng.Text = ""
            Z7.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CZ7'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Clears the Z8 mark the same way, the last of the eight checkbox handlers that mirror
    ''' P17_Click to P24_Click.
    ''' </summary>
    Private Sub CZ8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CZ8.Click
        Try
            CZ8.Visible = False
            CZ8.Checked = False
            lblHdng.Text = ""
            Z8.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CZ8'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
