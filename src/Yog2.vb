''' <summary>
''' Shows eight selectable items, C9 through C16, inside the PalmMaster MDI parent, and keeps each
''' item's marked state in the Stts column of the PalmMaster table. On load the form asks the table
''' which items are already marked, then shows or hides the matching CC9 to CC16 controls. Clicking
''' an item marks it, gives it a 3D border, and fills the heading and text from its row in English
''' or Hindi. Clicking its CC control unmarks it. Every query goes through executereader and is read
''' back through the shared MyReader, so each read must follow its own query. Moving to Yog1 or Yog3
''' keeps the marks; only the close button clears them.
''' </summary>
Public Class Yog2
    ''' <summary>
    ''' Returns to the Yog1 page by hosting it in the same PalmMaster MDI parent and bringing it
    ''' forward. Stts is not touched, so items marked here stay marked in the table and reappear
    ''' when this page loads again.
    ''' </summary>
    Private Sub BtnPrv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrv.Click
        Try
            Yog1.MdiParent = PalmMaster
            Yog1.Show()
            Yog1.Focus()

            ' Closing comes after Show and Focus, so an exception while showing Yog1 lands in the
            ' Catch and this page stays open.
            Me.Close()
        Catch ex As Exception
            ' Failures are only reported in a message box; the handler then returns with the form
            ' as it was.
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Moves forward to Yog3 in the same order as the previous button, leaving every Stts mark in
    ''' place.
    ''' </summary>
    Private Sub btnNxt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNxt.Click
        Try
            Yog3.MdiParent = PalmMaster
            Yog3.Show()
            Yog3.Focus()
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Rebuilds the on-screen marks from the table, since nothing else holds them between visits.
    ''' For each of C9 to C16 it looks for a row with that ImageName and Stts = Yes. A found row
    ''' shows and checks the matching CC control; no row hides and clears it. For example, if only
    ''' the C11 row has Stts = Yes, CC11 is shown and checked and the other seven are hidden.
    ''' </summary>
    Private Sub Yog2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' This matches on ImageName, while the click handlers update by ChkBoxName. A mark set
            ' on CC9 is therefore found here only when that same row also carries ImageName C9.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C9'")

            ' Read only tells whether at least one row matched; the ID value is never used. It has
            ' to happen before the next executereader call, which the following block makes
            ' against MyReader.
            If MyReader.Read = True Then
                CC9.Checked = True
                CC9.Visible = True
            Else
                CC9.Visible = False
                CC9.Checked = False
            End If

            ' Same check for C10. The block repeats unchanged through C16, each one reading
            ' MyReader right after its own query.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C10'")

            If MyReader.Read = True Then
                CC10.Checked = True
                CC10.Visible = True
            Else
                CC10.Visible = False
                CC10.Checked = False
            End If


            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C11'")

            If MyReader.Read = True Then
                CC11.Checked = True
                CC11.Visible = True
            Else
                CC11.Visible = False
                CC11.Checked = False
            End If


            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C12'")

            If MyReader.Read = True Then
                CC12.Checked = True
                CC12.Visible = True
            Else
                CC12.Visible = False
                CC12.Checked = False
            End If


            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C13'")

            If MyReader.Read = True Then
                CC13.Checked = True
                CC13.Visible = True
            Else
                CC13.Visible = False
                CC13.Checked = False
            End If


            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C14'")

            If MyReader.Read = True Then
                CC14.Checked = True
                CC14.Visible = True
            Else
                CC14.Visible = False
                CC14.Checked = False
            End If


            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C15'")

            If MyReader.Read = True Then
                CC15.Checked = True
                CC15.Visible = True
            Else
                CC15.Visible = False
                CC15.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C16'")

            If MyReader.Read = True Then
                CC16.Checked = True
                CC16.Visible = True
            Else
                CC16.Visible = False
                CC16.Checked = False
            End If
            ' Setting both limits to the current size stops the user from resizing the form. This
            ' runs last, so if any query above throws, the Catch skips it and the form stays
            ' resizable.
            Me.MaximumSize = Me.Size
            Me.MinimumSize = Me.Size
        Catch ex As Exception
            ' An error in one block skips every later block, so the CC controls after it keep
            ' whatever Checked and Visible values they already had.
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' The hover and leave handlers for C9 to C16 switch the cursor to a hand over an item and back
    ''' to the default when the pointer leaves. Each pair touches only its own control.
    ''' </summary>
    Private Sub PictureBox1_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C9.MouseHover
        C9.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C9.MouseLeave
        C9.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox2_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C10.MouseHover
        C10.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C10.MouseLeave
        C10.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox3_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C11.MouseHover
        C11.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C11.MouseLeave
        C11.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox7_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C12.MouseHover
        C12.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox7_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C12.MouseLeave
        C12.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox4_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C13.MouseHover
        C13.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C13.MouseLeave
        C13.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox8_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C14.MouseHover
        C14.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox8_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C14.MouseLeave
        C14.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox5_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C15.MouseHover
        C15.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox5_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C15.MouseLeave
        C15.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox6_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C16.MouseHover
        C16.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox6_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C16.MouseLeave
        C16.Cursor = Cursors.Default
    End Sub
    ''' <summary>
    ''' Selects item C9: marks it, highlights it and shows its text. The mark is written only when
    ''' CC9 is unchecked, so repeat clicks do not rewrite the table. The highlight is exclusive: C9
    ''' gets Fixed3D and the other seven are reset to None, so after any click at most one item
    ''' looks selected.
    ''' </summary>
    Public Sub P17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C9.Click
        Try

            If CC9.Checked = False Then
                CC9.Checked = True
                CC9.Visible = True
                ' This sets Stts to yes on the row keyed by ChkBoxName CC9. It is the flag the
                ' load handler later reads back by ImageName C9.
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC9'")
            End If

            C9.BorderStyle = BorderStyle.Fixed3D
            C10.BorderStyle = BorderStyle.None
            C11.BorderStyle = BorderStyle.None
            C12.BorderStyle = BorderStyle.None
            C13.BorderStyle = BorderStyle.None
            C14.BorderStyle = BorderStyle.None
            C15.BorderStyle = BorderStyle.None
            C16.BorderStyle = BorderStyle.None
            ' Blanking first means that if no row has ImageName C9, the previous item's heading
            ' and text are not left on screen.
            lblHdng.Text = ""
            RichTextBox1.Text = ""

            ' Fetches the whole row for C9; only the first matching row is read.
            executereader("Select * From PalmMaster Where ImageName = 'C9'")

            If MyReader.Read = True Then
                ' The language comes from the rbEnglish control on the PalmMaster form and is read
                ' at click time. Changing it there affects the next click, not the text already
                ' shown.
                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish
                    RichTextBox1.Font = fntEnglish

                    ' English uses the Heading and Desc columns and appends " :-" to the heading.
                    ' The Hindi branch uses HeadingH and DescH with no suffix, and each branch
                    ' sets its own font on both controls.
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
    ''' Same steps as the C9 handler, applied to C10, the CC10 control and the C10 row. Only the
    ''' names in the queries and the order of the border resets differ.
    ''' </summary>
    Public Sub P18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C10.Click
        Try

            If CC10.Checked = False Then
                CC10.Checked = True
                CC10.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC10'")
            End If

            C10.BorderStyle = BorderStyle.Fixed3D
            C9.BorderStyle = BorderStyle.None
            C11.BorderStyle = BorderStyle.None
            C12.BorderStyle = BorderStyle.None
            C13.BorderStyle = BorderStyle.None
            C14.BorderStyle = BorderStyle.None
            C15.BorderStyle = BorderStyle.None
            C16.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'C10'")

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
    ''' For C11, the first click checks and shows CC11 and writes Stts=yes for the CC11 row. The
    ''' border and text are refreshed on every click.
    ''' </summary>
    Public Sub P19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C11.Click
        Try

            If CC11.Checked = False Then
                CC11.Checked = True
                CC11.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC11'")
            End If

            C11.BorderStyle = BorderStyle.Fixed3D
            C10.BorderStyle = BorderStyle.None
            C9.BorderStyle = BorderStyle.None
            C12.BorderStyle = BorderStyle.None
            C13.BorderStyle = BorderStyle.None
            C14.BorderStyle = BorderStyle.None
            C15.BorderStyle = BorderStyle.None
            C16.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'C11'")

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
    ''' Worked case for C12: if CC12 is unchecked, clicking C12 checks and shows CC12 and sets
    ''' Stts=yes on the CC12 row. A second click finds CC12 checked, skips the update, and only
    ''' redraws the borders and reloads the C12 text.
    ''' </summary>
    Public Sub P20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C12.Click
        Try

            If CC12.Checked = False Then
                CC12.Checked = True
                CC12.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC12'")
            End If

            C12.BorderStyle = BorderStyle.Fixed3D
            C10.BorderStyle = BorderStyle.None
            C11.BorderStyle = BorderStyle.None
            C9.BorderStyle = BorderStyle.None
            C13.BorderStyle = BorderStyle.None
            C14.BorderStyle = BorderStyle.None
            C15.BorderStyle = BorderStyle.None
            C16.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            ' If the language was switched on PalmMaster since the last click, this reload shows
            ' the C12 text in the new language.
            executereader("Select * From PalmMaster Where ImageName = 'C12'")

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
    ''' For C13, same mark, highlight and display sequence. C9 is reset with the others, so clicking
    ''' C13 after C9 moves the 3D border from C9 to C13.
    ''' </summary>
    Public Sub P21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C13.Click
        Try

            If CC13.Checked = False Then
                CC13.Checked = True
                CC13.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC13'")
            End If

            C13.BorderStyle = BorderStyle.Fixed3D
            C10.BorderStyle = BorderStyle.None
            C11.BorderStyle = BorderStyle.None
            C12.BorderStyle = BorderStyle.None
            C9.BorderStyle = BorderStyle.None
            C14.BorderStyle = BorderStyle.None
            C15.BorderStyle = BorderStyle.None
            C16.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'C13'")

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
    ''' For C14: marks CC14 if needed, makes C14 the only item with a 3D border, and loads the C14
    ''' row's heading and text.
    ''' </summary>
    Public Sub P22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C14.Click
        Try

            If CC14.Checked = False Then
                CC14.Checked = True
                CC14.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC14'")
            End If

            C14.BorderStyle = BorderStyle.Fixed3D
            C10.BorderStyle = BorderStyle.None
            C11.BorderStyle = BorderStyle.None
            C12.BorderStyle = BorderStyle.None
            C13.BorderStyle = BorderStyle.None
            C9.BorderStyle = BorderStyle.None
            C15.BorderStyle = BorderStyle.None
            C16.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'C14'")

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
    ''' For C15, identical to the other item handlers apart from the names. A change to the shared
    ''' sequence has to be made in all eight handlers to keep them consistent.
    ''' </summary>
    Public Sub P23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C15.Click
        Try

            If CC15.Checked = False Then
                CC15.Checked = True
                CC15.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC15'")
            End If

            C15.BorderStyle = BorderStyle.Fixed3D
            C10.BorderStyle = BorderStyle.None
            C11.BorderStyle = BorderStyle.None
            C12.BorderStyle = BorderStyle.None
            C13.BorderStyle = BorderStyle.None
            C14.BorderStyle = BorderStyle.None
            C9.BorderStyle = BorderStyle.None
            C16.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'C15'")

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
    ''' For C16, the last item on the page: marks CC16 if unchecked, highlights C16 and shows its
    ''' row's text.
    ''' </summary>
    Public Sub P24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C16.Click
        Try

            If CC16.Checked = False Then
                CC16.Checked = True
                CC16.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC16'")
            End If

            C16.BorderStyle = BorderStyle.Fixed3D
            C10.BorderStyle = BorderStyle.None
            C11.BorderStyle = BorderStyle.None
            C12.BorderStyle = BorderStyle.None
            C13.BorderStyle = BorderStyle.None
            C14.BorderStyle = BorderStyle.None
            C15.BorderStyle = BorderStyle.None
            C9.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'C16'")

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
    ''' Asks for confirmation before leaving. On Yes it clears the marks and closes; on No it
    ''' returns, leaving the marks and the form untouched.
    ''' </summary>
    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        Try
            Dim answer As String
            answer = MsgBox("If You Close This Page, All Selected Yog Lines Will Be Cancelled. Do You Wish To Exit This Page ?", MsgBoxStyle.YesNo)
            If answer = vbYes Then
                ' The pattern C% matches every row whose ImageName begins with C, which is wider
                ' than C9 to C16. This is the only place in the class where marks are cleared in
                ' bulk; the previous and next buttons never reach it.
                executereader("update PalmMaster Set Stts=No Where ImageName like 'C%'")
                ' The close comes after the update, so if the update throws, the Catch reports it
                ' and the page stays open with its marks intact.
                Me.Close()
            ElseIf answer = vbNo Then
                Exit Sub
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Unmarks item C9: hides and unchecks CC9, removes C9's border and writes Stts=No for the CC9
    ''' row, so the next load keeps CC9 hidden. The heading and text are cleared no matter which
    ''' item they belong to. Unmarking C9 while C12 is displayed blanks C12's text, and C12 keeps
    ''' its border.
    ''' </summary>
    Private Sub CS9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC9.Click
        Try
            ' Once hidden, CC9 can only come back by clicking C9, which shows and checks it again.
            CC9.Visible = False
            CC9.Checked = False
            lblHdng.Text = ""
            C9.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC9'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same unmarking steps for C10: CC10 is hidden and unchecked, C10 loses its border, and the
    ''' CC10 row gets Stts=No.
    ''' </summary>
    Private Sub CS10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC10.Click
        Try
            CC10.Visible = False
            CC10.Checked = False
            lblHdng.Text = ""
            C10.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC10'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Unmarks C11 in the same way. The shared heading and text are blanked even if another item is
    ''' currently displayed.
    ''' </summary>
    Private Sub CS11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC11.Click
        Try
            CC11.Visible = False
            CC11.Checked = False
            lblHdng.Text = ""
            C11.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC11'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Unmarks C12; a later load finds no Stts = Yes row for C12 and keeps CC12 hidden.
    ''' </summary>
    Private Sub CS12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC12.Click
        Try
            CC12.Visible = False
            CC12.Checked = False
            lblHdng.Text = ""
            C12.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC12'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Unmarks C13 by clearing CC13 on screen and in the CC13 row.
    ''' </summary>
    Private Sub CS13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC13.Click
        Try
            CC13.Visible = False
            CC13.Checked = False
            lblHdng.Text = ""
            C13.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC13'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Unmarks C14; the border reset applies only to C14, so any other highlighted item stays
    ''' highlighted.
    ''' </summary>
    Private Sub CS14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC14.Click
        Try
            CC14.Visible = False
            CC14.Checked = False
            lblHdng.Text = ""
            C14.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC14'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Unmarks C15 and writes Stts=No for the CC15 row.
    ''' </summary>
    Private Sub CS15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC15.Click
        Try
            CC15.Visible = False
            CC15.Checked = False
            lblHdng.Text = ""
            C15.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC15'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Unmarks C16, the last item, with the same hide, clear and update steps as the other CC
    ''' handlers.
    ''' </summary>
    Private Sub CS16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC16.Click
        Try
            CC16.Visible = False
            CC16.Checked = False
            lblHdng.Text = ""
            C16.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC16'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
