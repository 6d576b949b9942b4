''' <summary>
''' Lets the user pick any of seven pictured lines, V1 to V7, and read the heading and description
''' stored for each. The choice is kept in the PalmMaster table's Stts flag, so it is still there
''' the next time the form opens. On load each checkbox CV1–CV7 is shown and ticked only when its
''' row is already flagged. Clicking a picture flags its row, highlights that picture alone and
''' shows its text in English or Hindi, following the parent form's language radio button. Clicking
''' a ticked checkbox unflags only that row, while the close button unflags every V row; each
''' query's result is read from MyReader straight after its executereader call.
''' </summary>
Public Class MarriageLine1
#Region " Private Sub "
    ''' <summary>
    ''' Opens the previous form in the sequence as a child of the PalmMaster MDI parent and brings
    ''' it to the front with Focus; this form stays open behind it.
    ''' </summary>
    Private Sub BtnPrv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrv.Click
        Try
            TravelLine1.MdiParent = PalmMaster
            TravelLine1.Show()
            TravelLine1.Focus()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Opens the next form in the sequence inside the same MDI parent; like the previous button, it
    ''' neither closes nor resets this form.
    ''' </summary>
    Private Sub btnNxt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNxt.Click
        Try
            IntuitionLine1.MdiParent = PalmMaster
            IntuitionLine1.Show()
            IntuitionLine1.Focus()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Rebuilds the checkbox state from the database so earlier selections reappear. For each image
    ''' name, the query returns a row only when that row's Stts flag is set, and one Read decides
    ''' the outcome. For example, if only V2 and V5 are flagged, CV2 and CV5 end up visible and
    ''' ticked while the other five are hidden and unticked. In this form Visible and Checked are
    ''' always set together, so a hidden checkbox means the line is not selected.
    ''' </summary>
    Private Sub MarriageLine1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Only whether a row exists matters; the ID value is never read. If several rows share
            ' an image name, any one flagged row among them ticks the box.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='V1'")
            If MyReader.Read = True Then
                CV1.Checked = True
                CV1.Visible = True
            Else
                CV1.Visible = False
                CV1.Checked = False
            End If

            ' The six blocks from here on repeat the V1 check for V2 to V7, each driving its own
            ' checkbox.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='V2'")
            If MyReader.Read = True Then
                CV2.Checked = True
                CV2.Visible = True
            Else
                CV2.Visible = False
                CV2.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='V3'")
            If MyReader.Read = True Then
                CV3.Checked = True
                CV3.Visible = True
            Else
                CV3.Visible = False
                CV3.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='V4'")
            If MyReader.Read = True Then
                CV4.Checked = True
                CV4.Visible = True
            Else
                CV4.Visible = False
                CV4.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='V5'")
            If MyReader.Read = True Then
                CV5.Checked = True
                CV5.Visible = True
            Else
                CV5.Visible = False
                CV5.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='V6'")
            If MyReader.Read = True Then
                CV6.Checked = True
                CV6.Visible = True
            Else
                CV6.Visible = False
                CV6.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='V7'")
            If MyReader.Read = True Then
                CV7.Checked = True
                CV7.Visible = True
            Else
                CV7.Visible = False
                CV7.Checked = False
            End If

            ' Setting both limits to the size the form has when it loads locks it at that size, so
            ' it cannot be resized by dragging its edges.
            Me.MaximumSize = Me.Size
            Me.MinimumSize = Me.Size
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' The hover and leave pairs show a hand cursor while the pointer is over a picture and restore
    ''' the default cursor when it leaves.
    ''' </summary>
    Private Sub PictureBox1_MouseHover(ByVal sender As Object, ByVal e As EventArgs) Handles V1.MouseHover
        V1.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox1_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles V1.MouseLeave
        V1.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox2_MouseHover(ByVal sender As Object, ByVal e As EventArgs) Handles V2.MouseHover
        V2.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox2_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles V2.MouseLeave
        V2.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox3_MouseHover(ByVal sender As Object, ByVal e As EventArgs) Handles V3.MouseHover
        V3.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox3_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles V3.MouseLeave
        V3.Cursor = Cursors.Default
    End Sub
    ''' <summary>
    ''' Despite their names, these handlers serve V4. Likewise the PictureBox4 pair serves V5,
    ''' PictureBox8 serves V6 and PictureBox5 serves V7, so go by the Handles clause when editing
    ''' one.
    ''' </summary>
    Private Sub PictureBox7_MouseHover(ByVal sender As Object, ByVal e As EventArgs) Handles V4.MouseHover
        V4.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox7_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles V4.MouseLeave
        V4.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox4_MouseHover(ByVal sender As Object, ByVal e As EventArgs) Handles V5.MouseHover
        V5.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox4_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles V5.MouseLeave
        V5.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox8_MouseHover(ByVal sender As Object, ByVal e As EventArgs) Handles V6.MouseHover
        V6.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox8_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles V6.MouseLeave
        V6.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox5_MouseHover(ByVal sender As Object, ByVal e As EventArgs) Handles V7.MouseHover
        V7.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox5_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles V7.MouseLeave
        V7.Cursor = Cursors.Default
    End Sub
#End Region

#Region " Marriage Line "
    ''' <summary>
    ''' Selecting V1 saves the selection if needed, makes V1 the only highlighted picture and shows
    ''' its text. The six handlers after it repeat these steps for V2 to V7, changing only the names
    ''' used.
    ''' </summary>
    Public Sub P17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles V1.Click
        Try
            ' The update runs only on the first selection. Clicking a picture that is already
            ' ticked skips the database write and simply redisplays its text. The write is keyed
            ' by ChkBoxName while loading reads by ImageName, so the row whose ImageName is V1
            ' must carry ChkBoxName CV1 for the tick to come back next time.
            If CV1.Checked = False Then
                CV1.Checked = True
                CV1.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CV1'")
            End If
            ' Every picture's border is set on each click, so exactly one picture shows the raised
            ' border, whichever one was highlighted before.
            V1.BorderStyle = BorderStyle.Fixed3D
            V2.BorderStyle = BorderStyle.None
            V3.BorderStyle = BorderStyle.None
            V4.BorderStyle = BorderStyle.None
            V5.BorderStyle = BorderStyle.None
            V6.BorderStyle = BorderStyle.None
            V7.BorderStyle = BorderStyle.None
            ' Clearing first means that if no row matches V1, the panel stays blank instead of
            ' still showing the previous line's text.
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'V1'")
            ' Only the first matching row is used. This lookup ignores Stts, so the text appears
            ' whether or not the row is flagged.
            If MyReader.Read = True Then

                ' The language is read from the parent form's radio button at the moment of the
                ' click. Changing the language later does not redraw text already shown until a
                ' picture is clicked again.
                If PalmMaster.rbEnglish.Checked = True Then

                    lblHdng.Font = fntEnglish
                    RichTextBox1.Font = fntEnglish
                    ' English headings get " :-" appended. Hindi headings below are shown exactly
                    ' as stored.
                    lblHdng.Text = MyReader("Heading") & " :-"
                    RichTextBox1.Text = MyReader("Desc")

                Else

                    ' The Hindi branch reads the HeadingH and DescH columns and switches both
                    ' controls to fntHindi, so that font must be able to render the stored text.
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
    ''' Same steps as the V1 handler, applied to V2 and its checkbox CV2.
    ''' </summary>
    Public Sub P18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles V2.Click
        Try
            If CV2.Checked = False Then
                CV2.Checked = True
                CV2.Visible = True
                ' Marks the V2 row as selected, matched by its ChkBoxName.
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CV2'")
            End If
            ' Highlights V2 and clears the border on all six other pictures.
            V2.BorderStyle = BorderStyle.Fixed3D
            V1.BorderStyle = BorderStyle.None
            V3.BorderStyle = BorderStyle.None
            V4.BorderStyle = BorderStyle.None
            V5.BorderStyle = BorderStyle.None
            V6.BorderStyle = BorderStyle.None
            V7.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'V2'")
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
    ''' Same steps as the V1 handler, applied to V3 and CV3.
    ''' </summary>
    Public Sub P19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles V3.Click
        Try
            If CV3.Checked = False Then
                CV3.Checked = True
                CV3.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CV3'")
            End If
            V3.BorderStyle = BorderStyle.Fixed3D
            V2.BorderStyle = BorderStyle.None
            V1.BorderStyle = BorderStyle.None
            V4.BorderStyle = BorderStyle.None
            V5.BorderStyle = BorderStyle.None
            V6.BorderStyle = BorderStyle.None
            V7.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            ' The text lookup is keyed by ImageName V3 regardless of Stts.
            executereader("Select * From PalmMaster Where ImageName = 'V3'")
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
    ''' Same steps as the V1 handler, applied to V4 and CV4.
    ''' </summary>
    Public Sub P20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles V4.Click
        Try
            If CV4.Checked = False Then
                CV4.Checked = True
                CV4.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CV4'")
            End If
            ' Only V4 keeps a raised border after this block.
            V4.BorderStyle = BorderStyle.Fixed3D
            V2.BorderStyle = BorderStyle.None
            V3.BorderStyle = BorderStyle.None
            V1.BorderStyle = BorderStyle.None
            V5.BorderStyle = BorderStyle.None
            V6.BorderStyle = BorderStyle.None
            V7.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'V4'")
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
    ''' Same steps as the V1 handler, applied to V5 and CV5.
    ''' </summary>
    Public Sub P21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles V5.Click
        Try
            If CV5.Checked = False Then
                CV5.Checked = True
                CV5.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CV5'")
            End If
            V5.BorderStyle = BorderStyle.Fixed3D
            V2.BorderStyle = BorderStyle.None
            V3.BorderStyle = BorderStyle.None
            V4.BorderStyle = BorderStyle.None
            V1.BorderStyle = BorderStyle.None
            V6.BorderStyle = BorderStyle.None
            V7.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            ' If no row has ImageName V5, the heading and text stay empty after the clearing
            ' above.
            executereader("Select * From PalmMaster Where ImageName = 'V5'")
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
    ''' Same steps as the V1 handler, applied to V6 and CV6.
    ''' </summary>
    Public Sub P22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles V6.Click
        Try
            If CV6.Checked = False Then
                CV6.Checked = True
                CV6.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CV6'")
            End If
            V6.BorderStyle = BorderStyle.Fixed3D
            V2.BorderStyle = BorderStyle.None
            V3.BorderStyle = BorderStyle.None
            V4.BorderStyle = BorderStyle.None
            V5.BorderStyle = BorderStyle.None
            V1.BorderStyle = BorderStyle.None
            V7.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            ' Fetches the heading and description for V6 in whichever language is currently
            ' chosen.
            executereader("Select * From PalmMaster Where ImageName = 'V6'")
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
    ''' Same steps as the V1 handler, applied to V7 and CV7.
    ''' </summary>
    Public Sub P23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles V7.Click
        Try
            If CV7.Checked = False Then
                CV7.Checked = True
                CV7.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CV7'")
            End If
            V7.BorderStyle = BorderStyle.Fixed3D
            V2.BorderStyle = BorderStyle.None
            V3.BorderStyle = BorderStyle.None
            V4.BorderStyle = BorderStyle.None
            V5.BorderStyle = BorderStyle.None
            V6.BorderStyle = BorderStyle.None
            V1.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            ' Fetches the V7 row. The English branch appends " :-" to the heading, and the Hindi
            ' branch leaves it as stored.
            executereader("Select * From PalmMaster Where ImageName = 'V7'")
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
#End Region

#Region " Checkbox "
    ''' <summary>
    ''' Asks for confirmation first, because closing through this button clears every selection, not
    ''' just one.
    ''' </summary>
    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        Try
            Dim answer As String
            answer = MsgBox("If You Close This Page, All Selected Marriage Lines Will Be Cancelled. Do You Wish To Exit This Page ?", MsgBoxStyle.YesNo)
            If answer = vbYes Then
                ' LIKE 'V%' matches every ImageName that starts with V. This clears the flag on
                ' all seven lines at once, and on any other row whose image name starts with V.
                executereader("update PalmMaster Set Stts=No Where ImageName like 'V%'")
                ' Only the Yes path clears the flags and closes the form. Answering No returns
                ' with the form and every flag unchanged.
                Me.Close()
            ElseIf answer = vbNo Then
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Unticking CV1 undoes the V1 selection: the checkbox is hidden again, V1 loses its highlight
    ''' and the row's flag is cleared. The heading and text are cleared even when another picture's
    ''' text is on screen. The handlers below repeat this for CV2 to CV7.
    ''' </summary>
    Private Sub CV1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CV1.Click
        Try
            CV1.Visible = False
            CV1.Checked = False
            lblHdng.Text = ""
            V1.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            ' Keyed by ChkBoxName, the same column the picture handler uses to set the flag, so
            ' selecting and unselecting always affect the same rows.
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CV1'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Undoes the V2 selection in the same way as the CV1 handler.
    ''' </summary>
    Private Sub CV2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CV2.Click
        Try
            CV2.Visible = False
            CV2.Checked = False
            lblHdng.Text = ""
            V2.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CV2'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Undoes the V3 selection in the same way as the CV1 handler.
    ''' </summary>
    Private Sub CV3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CV3.Click
        Try
            CV3.Visible = False
            CV3.Checked = False
            lblHdng.Text = ""
            V3.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CV3'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Undoes the V4 selection in the same way as the CV1 handler.
    ''' </summary>
    Private Sub CV4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CV4.Click
        Try
            CV4.Visible = False
            CV4.Checked = False
            lblHdng.Text = ""
            V4.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CV4'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Undoes the V5 selection in the same way as the CV1 handler.
    ''' </summary>
    Private Sub CV5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CV5.Click
        Try
            CV5.Visible = False
            CV5.Checked = False
            lblHdng.Text = ""
            V5.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CV5'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Undoes the V6 selection in the same way as the CV1 handler.
    ''' </summary>
    Private Sub CV6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CV6.Click
        Try
            CV6.Visible = False
            CV6.Checked = False
            lblHdng.Text = ""
            V6.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CV6'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Undoes the V7 selection. A checkbox can only be clicked while it is visible, so this runs
    ''' only for a line that is currently selected.
    ''' </summary>
    Private Sub CV7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CV7.Click
        Try
            CV7.Visible = False
            CV7.Checked = False
            lblHdng.Text = ""
            V7.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            ' After this write, the next load finds no flagged V7 row and starts with CV7 hidden.
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CV7'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
#End Region

End Class
