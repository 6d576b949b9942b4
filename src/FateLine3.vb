''' <summary>
''' Lets the user pick any of eight palm images, F17 to F24, and shows the stored heading and
''' description of the image clicked last. Each pick is kept as a Yes/No Stts flag in the PalmMaster
''' table. On load the flags are read back into eight checkboxes, CF17 to CF24, which are visible
''' only while their image is picked. Clicking an image sets its flag, and clicking its checkbox
''' clears it. Every query goes through executereader and is read from MyReader, so each handler
''' relies on MyReader holding the result of the call just before it. Previous and Next swap this
''' page for FateLine2 or FateLine4 in the PalmMaster MDI parent and leave the flags alone, while
''' Close clears them after asking.
''' </summary>
Public Class FateLine3
    ''' <summary>
    ''' Opens the previous page in the same MDI parent, then closes this one. The Stts flags are
    ''' left as they are, so the picks made here come back the next time this page loads.
    ''' </summary>
    Private Sub BtnPrv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrv.Click
        Try
            FateLine2.MdiParent = PalmMaster
            FateLine2.Show()
            FateLine2.Focus()
            ' Close runs last, after FateLine2 is already shown and focused. If any earlier step
            ' throws, the catch shows the message and this page stays open.
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Does the same as BtnPrv_Click but moves on to FateLine4, again keeping the flags.
    ''' </summary>
    Private Sub btnNxt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNxt.Click
        Try
            FateLine4.MdiParent = PalmMaster
            FateLine4.Show()
            FateLine4.Focus()
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Restores the picks. For each image, a query looks for a row with that ImageName whose Stts
    ''' is Yes, and a returned row means the image is picked. For example, if only F18 and F22 have
    ''' Stts = Yes, then CF18 and CF22 end up checked and visible, and the other six are hidden and
    ''' unchecked.
    ''' </summary>
    Private Sub FateLine3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Only whether a first row exists matters here; the ID value itself is never read.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='F17'")
            ' Checked and Visible are always set together, here and in the click handlers, so a
            ' visible checkbox marks a picked image.
            If MyReader.Read = True Then
                CF17.Checked = True
                CF17.Visible = True
            Else
                ' The else branch matters too: it overrides the designer state for images that
                ' have no picked row.
                CF17.Visible = False
                CF17.Checked = False
            End If
            ' The same check repeats for F18 through F24, with one query for each image, eight
            ' queries in all.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='F18'")
            If MyReader.Read = True Then
                CF18.Checked = True
                CF18.Visible = True
            Else
                CF18.Visible = False
                CF18.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='F19'")
            If MyReader.Read = True Then
                CF19.Checked = True
                CF19.Visible = True
            Else
                CF19.Visible = False
                CF19.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='F20'")
            If MyReader.Read = True Then
                CF20.Checked = True
                CF20.Visible = True
            Else
                CF20.Visible = False
                CF20.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='F21'")
            If MyReader.Read = True Then
                CF21.Checked = True
                CF21.Visible = True
            Else
                CF21.Visible = False
                CF21.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='F22'")
            If MyReader.Read = True Then
                CF22.Checked = True
                CF22.Visible = True
            Else
                CF22.Visible = False
                CF22.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='F23'")
            If MyReader.Read = True Then
                CF23.Checked = True
                CF23.Visible = True
            Else
                CF23.Visible = False
                CF23.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='F24'")
            If MyReader.Read = True Then
                CF24.Checked = True
                CF24.Visible = True
            Else
                CF24.Visible = False
                CF24.Checked = False
            End If
            ' Freezes the form at its current size once the checks are done. If any query above
            ' throws, the catch skips this step, and the checkboxes not yet reached keep their
            ' designer state.
            Me.MaximumSize = Me.Size
            Me.MinimumSize = Me.Size
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Each hover and leave handler below only swaps the cursor: a hand over an image, and the
    ''' default cursor once the pointer leaves, so the images look clickable. Their PictureBox
    ''' numbers don't line up with F17 to F24, so the Handles clause tells which image each one
    ''' serves.
    ''' </summary>
    Private Sub PictureBox1_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles F17.MouseHover
        F17.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles F17.MouseLeave
        F17.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox2_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles F18.MouseHover
        F18.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles F18.MouseLeave
        F18.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox3_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles F19.MouseHover
        F19.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles F19.MouseLeave
        F19.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox7_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles F20.MouseHover
        F20.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox7_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles F20.MouseLeave
        F20.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox4_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles F21.MouseHover
        F21.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles F21.MouseLeave
        F21.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox8_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles F22.MouseHover
        F22.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox8_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles F22.MouseLeave
        F22.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox5_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles F23.MouseHover
        F23.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox5_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles F23.MouseLeave
        F23.Cursor = Cursors.Default
    End Sub
    ''' <summary>
    ''' This is the last hover pair, for F24. Any new image needs its own pair wired through Handles
    ''' in the same way.
    ''' </summary>
    Private Sub PictureBox6_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles F24.MouseHover
        F24.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox6_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles F24.MouseLeave
        F24.Cursor = Cursors.Default
    End Sub
    ''' <summary>
    ''' Picks image F17 and shows its text. The flag is written only while CF17 is unchecked, so a
    ''' second click on a picked image just redisplays its text with no further update.
    ''' </summary>
    Public Sub P17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles F17.Click
        Try
            If CF17.Checked = False Then
                CF17.Checked = True
                CF17.Visible = True
                ' The update finds the row by ChkBoxName, but FateLine3_Load checks by ImageName.
                ' The row whose ImageName is F17 must therefore carry CF17 in ChkBoxName, or this
                ' pick won't be restored on the next load.
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CF17'")
            End If
            ' Only one image carries the sunken Fixed3D border at a time. The clicked image gets
            ' it and the other seven are reset to None, whichever image was highlighted before.
            F17.BorderStyle = BorderStyle.Fixed3D
            F18.BorderStyle = BorderStyle.None
            F19.BorderStyle = BorderStyle.None
            F20.BorderStyle = BorderStyle.None
            F21.BorderStyle = BorderStyle.None
            F22.BorderStyle = BorderStyle.None
            F23.BorderStyle = BorderStyle.None
            F24.BorderStyle = BorderStyle.None
            ' Clearing first means that if no row matches the ImageName below, the heading and
            ' text stay empty rather than showing the previously clicked image.
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            ' This lookup ignores Stts, so it finds the text whether or not the flag update above
            ' ran. If several rows share the ImageName, only the first row read is shown.
            executereader("Select * From PalmMaster Where ImageName = 'F17'")
            If MyReader.Read = True Then
                ' The language comes from the radio button on the PalmMaster form at the moment of
                ' the click. Switching languages therefore shows up on the next image click, not
                ' in the text already on screen.
                If PalmMaster.rbEnglish.Checked Then
                    lblHdng.Font = fntEnglish
                    RichTextBox1.Font = fntEnglish
                    ' The English heading gets " :-" appended, so a Heading value H is shown as "H
                    ' :-". Description text goes into RichTextBox1 unchanged.
                    lblHdng.Text = MyReader("Heading") & " :-"
                    RichTextBox1.Text = MyReader("Desc")
                Else
                    ' The Hindi branch uses the HeadingH and DescH columns and fntHindi for both
                    ' controls, and its heading gets no " :-" suffix.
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
    ''' Follows the same steps as P17_Click for image F18: it checks CF18, updates the row by
    ''' ChkBoxName 'CF18', and loads the text by ImageName 'F18'.
    ''' </summary>
    Public Sub P18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles F18.Click
        Try
            If CF18.Checked = False Then
                CF18.Checked = True
                CF18.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CF18'")
            End If
            F18.BorderStyle = BorderStyle.Fixed3D
            F17.BorderStyle = BorderStyle.None
            F19.BorderStyle = BorderStyle.None
            F20.BorderStyle = BorderStyle.None
            F21.BorderStyle = BorderStyle.None
            F22.BorderStyle = BorderStyle.None
            F23.BorderStyle = BorderStyle.None
            F24.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'F18'")
            If MyReader.Read = True Then
                If PalmMaster.rbEnglish.Checked Then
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
    ''' Follows the same steps as P17_Click for F19. Only the order of the border resets differs,
    ''' which changes nothing, since all seven other images end at None.
    ''' </summary>
    Public Sub P19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles F19.Click
        Try
            If CF19.Checked = False Then
                CF19.Checked = True
                CF19.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CF19'")
            End If
            F19.BorderStyle = BorderStyle.Fixed3D
            F18.BorderStyle = BorderStyle.None
            F17.BorderStyle = BorderStyle.None
            F20.BorderStyle = BorderStyle.None
            F21.BorderStyle = BorderStyle.None
            F22.BorderStyle = BorderStyle.None
            F23.BorderStyle = BorderStyle.None
            F24.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'F19'")
            If MyReader.Read = True Then
                If PalmMaster.rbEnglish.Checked Then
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
    ''' Follows the same steps as P17_Click for F20 and its checkbox CF20.
    ''' </summary>
    Public Sub P20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles F20.Click
        Try
            If CF20.Checked = False Then
                CF20.Checked = True
                CF20.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CF20'")
            End If
            F20.BorderStyle = BorderStyle.Fixed3D
            F18.BorderStyle = BorderStyle.None
            F19.BorderStyle = BorderStyle.None
            F17.BorderStyle = BorderStyle.None
            F21.BorderStyle = BorderStyle.None
            F22.BorderStyle = BorderStyle.None
            F23.BorderStyle = BorderStyle.None
            F24.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'F20'")
            If MyReader.Read = True Then
                If PalmMaster.rbEnglish.Checked Then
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
    ''' Follows the same steps as P17_Click for F21 and its checkbox CF21.
    ''' </summary>
    Public Sub P21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles F21.Click
        Try
            If CF21.Checked = False Then
                CF21.Checked = True
                CF21.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CF21'")
            End If
            F21.BorderStyle = BorderStyle.Fixed3D
            F18.BorderStyle = BorderStyle.None
            F19.BorderStyle = BorderStyle.None
            F20.BorderStyle = BorderStyle.None
            F17.BorderStyle = BorderStyle.None
            F22.BorderStyle = BorderStyle.None
            F23.BorderStyle = BorderStyle.None
            F24.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'F21'")
            If MyReader.Read = True Then
                If PalmMaster.rbEnglish.Checked Then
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
    ''' Follows the same steps as P17_Click for F22 and its checkbox CF22.
    ''' </summary>
    Public Sub P22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles F22.Click
        Try
            If CF22.Checked = False Then
                CF22.Checked = True
                CF22.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CF22'")
            End If
            F22.BorderStyle = BorderStyle.Fixed3D
            F18.BorderStyle = BorderStyle.None
            F19.BorderStyle = BorderStyle.None
            F20.BorderStyle = BorderStyle.None
            F21.BorderStyle = BorderStyle.None
            F17.BorderStyle = BorderStyle.None
            F23.BorderStyle = BorderStyle.None
            F24.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'F22'")
            If MyReader.Read = True Then
                If PalmMaster.rbEnglish.Checked Then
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
    ''' Follows the same steps as P17_Click for F23 and its checkbox CF23.
    ''' </summary>
    Public Sub P23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles F23.Click
        Try
            If CF23.Checked = False Then
                CF23.Checked = True
                CF23.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CF23'")
            End If
            F23.BorderStyle = BorderStyle.Fixed3D
            F18.BorderStyle = BorderStyle.None
            F19.BorderStyle = BorderStyle.None
            F20.BorderStyle = BorderStyle.None
            F21.BorderStyle = BorderStyle.None
            F22.BorderStyle = BorderStyle.None
            F17.BorderStyle = BorderStyle.None
            F24.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'F23'")
            If MyReader.Read = True Then
                If PalmMaster.rbEnglish.Checked Then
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
    ''' Last of the eight image handlers, for F24. Like the others it is Public, so other code can
    ''' call it to pick F24 and show its text directly.
    ''' </summary>
    Public Sub P24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles F24.Click
        Try
            If CF24.Checked = False Then
                CF24.Checked = True
                CF24.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CF24'")
            End If
            F24.BorderStyle = BorderStyle.Fixed3D
            F18.BorderStyle = BorderStyle.None
            F19.BorderStyle = BorderStyle.None
            F20.BorderStyle = BorderStyle.None
            F21.BorderStyle = BorderStyle.None
            F22.BorderStyle = BorderStyle.None
            F23.BorderStyle = BorderStyle.None
            F17.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'F24'")
            If MyReader.Read = True Then
                If PalmMaster.rbEnglish.Checked Then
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
    ''' Leaves the page after a Yes/No prompt. Unlike the Previous and Next buttons, leaving this
    ''' way clears the picks in the table.
    ''' </summary>
    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        Try
            Dim ans As String

            ' MsgBox returns a MsgBoxResult, which is stored in a String here and compared with
            ' vbYes and vbNo through implicit conversion.
            ans = MsgBox("If You Close This Page, All Selected Fate Lines Will Be Cancelled. Do You Wish To Exit This Page ?", MsgBoxStyle.YesNo)
            If ans = vbYes Then
                ' The LIKE 'F%' pattern matches every ImageName that starts with F, not only F17
                ' to F24, so the flags of any other F-named rows are cleared as well. The
                ' checkboxes aren't reset because the form closes straight after.
                executereader("update PalmMaster Set Stts=No Where ImageName like 'F%'")
                Me.Close()
            ElseIf ans = vbNo Then
                ' Answering No leaves the page and the stored flags exactly as they were.
                Exit Sub
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Unpicks F17. The checkbox hides itself, so after this F17 can be picked again only by
    ''' clicking its image. The heading and text are cleared even when they belong to a different
    ''' image.
    ''' </summary>
    Private Sub CF17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CF17.Click
        Try
            CF17.Visible = False
            CF17.Checked = False
            F17.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            ' The flag is written after the screen is updated. If this update throws, the page
            ' shows F17 as unpicked while its row keeps Stts = Yes, and the next load shows it
            ' picked again.
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CF17'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Does the same as CF17_Click for F18: it hides CF18, drops the F18 border, and sets Stts to
    ''' No for ChkBoxName 'CF18'.
    ''' </summary>
    Private Sub CF18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CF18.Click
        Try
            CF18.Visible = False
            CF18.Checked = False
            F18.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CF18'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Does the same as CF17_Click for F19 and its checkbox CF19.
    ''' </summary>
    Private Sub CF19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CF19.Click
        Try
            CF19.Visible = False
            CF19.Checked = False
            F19.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CF19'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Does the same as CF17_Click for F20 and its checkbox CF20.
    ''' </summary>
    Private Sub CF20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CF20.Click
        Try
            CF20.Visible = False
            CF20.Checked = False
            F20.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CF20'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Does the same as CF17_Click for F21 and its checkbox CF21.
    ''' </summary>
    Private Sub CF21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CF21.Click
        Try
            CF21.Visible = False
            CF21.Checked = False
            F21.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CF21'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Does the same as CF17_Click for F22 and its checkbox CF22.
    ''' </summary>
    Private Sub CF22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CF22.Click
        Try
            CF22.Visible = False
            CF22.Checked = False
            F22.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CF22'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Does the same as CF17_Click for F23 and its checkbox CF23.
    ''' </summary>
    Private Sub CF23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CF23.Click
        Try
            CF23.Visible = False
            CF23.Checked = False
            F23.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CF23'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Does the same as CF17_Click for F24, the last image. Once all eight checkboxes are unpicked
    ''' this way, none stays visible, matching a load where no row has Stts = Yes.
    ''' </summary>
    Private Sub CF24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CF24.Click
        Try
            CF24.Visible = False
            CF24.Checked = False
            F24.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CF24'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
