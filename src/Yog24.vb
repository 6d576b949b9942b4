''' <summary>
''' Shows eight clickable images, C185 to C192, each paired with a checkbox, CC185 to CC192, that
''' mirrors the Stts column of that image's row in the PalmMaster table. On load, a checkbox is
''' shown ticked only when a row with that ImageName has Stts = Yes; otherwise it is hidden.
''' Clicking an image marks that row Yes if it is not already selected, gives the image a sunken
''' border, and fills the heading label and text box from the row in English or Hindi. Clicking a
''' visible checkbox deselects the image again, and Stts is written back on every change so other
''' forms and later loads see the same state. The Previous and Next buttons switch to Yog23 or Yog25
''' inside the PalmMaster MDI parent and keep the selections, while Close asks first and then resets
''' them.
''' </summary>
Public Class Yog24

    ''' <summary>
    ''' Switches to the previous page. Stts values are left as they are, so images selected here
    ''' stay selected in the table, unlike with BtnClose.
    ''' </summary>
    Private Sub BtnPrv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrv.Click
        Try
            ' Setting MdiParent before Show opens Yog23, through its default form instance, as a
            ' child window of PalmMaster rather than as a separate top-level window.
            Yog23.MdiParent = PalmMaster
            Yog23.Show()
            Yog23.Focus()
            ' The close comes last, so an exception from Show or Focus skips it and leaves this
            ' form open with the error message shown.
            Me.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Switches to the next page in the same way as BtnPrv_Click, but to Yog25, and also keeps all
    ''' current Stts values.
    ''' </summary>
    Private Sub btnNxt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNxt.Click
        Try
            Yog25.MdiParent = PalmMaster
            Yog25.Show()
            Yog25.Focus()
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Rebuilds the checkbox state from the table, with one query per image, so the form reflects
    ''' selections saved earlier on this page or on any other form that writes Stts.
    ''' </summary>
    Private Sub Yog24_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Only whether Read returns a row matters, and the ID value is never used. For
            ' example, when the C185 row has Stts = Yes, CC185 becomes ticked and visible; when no
            ' such row exists, it is hidden and unticked. Visible and Checked always change
            ' together, so a hidden checkbox means the image is not selected.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C185'")
            If MyReader.Read Then
                CC185.Checked = True
                CC185.Visible = True
            Else
                CC185.Visible = False
                CC185.Checked = False
            End If

            ' Each block issues its own query and then reads MyReader straight away, so the blocks
            ' depend on running one after another in this order.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C186'")
            If MyReader.Read Then
                CC186.Checked = True
                CC186.Visible = True
            Else
                CC186.Visible = False
                CC186.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C187'")
            If MyReader.Read Then
                CC187.Checked = True
                CC187.Visible = True
            Else
                CC187.Visible = False
                CC187.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C188'")
            If MyReader.Read Then
                CC188.Checked = True
                CC188.Visible = True
            Else
                CC188.Visible = False
                CC188.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C189'")
            If MyReader.Read Then
                CC189.Checked = True
                CC189.Visible = True
            Else
                CC189.Visible = False
                CC189.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C190'")
            If MyReader.Read Then
                CC190.Checked = True
                CC190.Visible = True
            Else
                CC190.Visible = False
                CC190.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C191'")
            If MyReader.Read Then
                CC191.Checked = True
                CC191.Visible = True
            Else
                CC191.Visible = False
                CC191.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C192'")
            If MyReader.Read Then
                CC192.Checked = True
                CC192.Visible = True
            Else
                CC192.Visible = False
                CC192.Checked = False
            End If

            ' Pinning MaximumSize and MinimumSize to the current Size stops the user from resizing
            ' the form. It runs last, so the size the form has at the end of Load is the size that
            ' gets locked.
            Me.MaximumSize = Me.Size
            Me.MinimumSize = Me.Size

        Catch ex As Exception
            ' An exception in any query skips the remaining checkbox blocks and the size lock.
            ' Checkboxes that were not reached keep their designer state.
            MsgBox(ex.Message)
        End Try
    End Sub

#Region "MOUSEHOVER"

    ''' <summary>
    ''' Each image shows a hand cursor while the pointer is over it and gets the default cursor back
    ''' on leave, as a cue that it can be clicked.
    ''' </summary>
    Private Sub PictureBox1_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C185.MouseHover
        C185.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C185.MouseLeave
        C185.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox2_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C186.MouseHover
        C186.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C186.MouseLeave
        C186.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox3_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C187.MouseHover
        C187.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C187.MouseLeave
        C187.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' The handler names use PictureBox numbers that do not follow the image order, for example
    ''' PictureBox7 handles C188. Only the Handles clause decides which control a handler is wired
    ''' to.
    ''' </summary>
    Private Sub PictureBox7_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C188.MouseHover
        C188.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox7_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C188.MouseLeave
        C188.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox4_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C189.MouseHover
        C189.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C189.MouseLeave
        C189.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox8_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C190.MouseHover
        C190.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox8_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C190.MouseLeave
        C190.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox5_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C191.MouseHover
        C191.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox5_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C191.MouseLeave
        C191.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox6_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C192.MouseHover
        C192.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox6_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C192.MouseLeave
        C192.Cursor = Cursors.Default
    End Sub

#End Region

#Region "C1"
    ''' <summary>
    ''' Selects C185 and displays its text. The other seven image handlers repeat these steps with
    ''' their own control names and key strings, so a change here must be made in all eight.
    ''' </summary>
    Sub P17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C185.Click
        Try
            ' An image that is already ticked skips the update, so a repeated click only
            ' redisplays its text and does not rewrite the row.
            If CC185.Checked = False Then
                CC185.Checked = True
                CC185.Visible = True
                ' This update matches on ChkBoxName, but Load and the detail query match on
                ' ImageName. A row must therefore carry both 'CC185' and 'C185' for the selection
                ' to be restored the next time the form loads.
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC185'")
            End If
            ' Exactly one image ends up with Fixed3D and the other seven are reset to None. The
            ' sunken border marks the image whose text is showing, which is separate from which
            ' images are ticked.
            C185.BorderStyle = Windows.Forms.BorderStyle.Fixed3D
            C186.BorderStyle = Windows.Forms.BorderStyle.None
            C187.BorderStyle = Windows.Forms.BorderStyle.None
            C188.BorderStyle = Windows.Forms.BorderStyle.None
            C189.BorderStyle = Windows.Forms.BorderStyle.None
            C190.BorderStyle = Windows.Forms.BorderStyle.None
            C191.BorderStyle = Windows.Forms.BorderStyle.None
            C192.BorderStyle = Windows.Forms.BorderStyle.None
            ' The panel is cleared before the lookup, so if no row is found it shows nothing
            ' instead of the previous image's text.
            lblHdng.Text = ""
            RichTextBox1.Text = ""

            ' The lookup ignores Stts and fetches the row by ImageName alone.
            executereader("Select * From PalmMaster Where ImageName = 'C185'")
            If MyReader.Read Then
                ' The language is read from the rbEnglish option on the PalmMaster form at click
                ' time. A language change there only affects text shown after the next image
                ' click, not text already on screen.
                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish
                    RichTextBox1.Font = fntEnglish
                    ' The English heading gets " :-" appended, so a Heading value of "Life"
                    ' displays as "Life :-". The Hindi heading in the other branch is shown
                    ' exactly as stored.
                    lblHdng.Text = MyReader("Heading") & " :-"
                    RichTextBox1.Text = MyReader("Desc")
                Else
                    ' The Hindi columns are shown in fntHindi, and the font is set alongside the
                    ' text so that a previous English display does not leave the wrong font in
                    ' place.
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

#Region "C2"
    ''' <summary>
    ''' Same steps as P17_Click, for image C186 with checkbox CC186 and key strings 'CC186' and
    ''' 'C186'.
    ''' </summary>
    Sub P18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C186.Click
        Try
            If CC186.Checked = False Then
                CC186.Checked = True
                CC186.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC186'")
            End If
            ' The border resets are listed in a different order here, but the result is the same:
            ' only C186 is sunken.
            C186.BorderStyle = Windows.Forms.BorderStyle.Fixed3D
            C185.BorderStyle = Windows.Forms.BorderStyle.None
            C187.BorderStyle = Windows.Forms.BorderStyle.None
            C188.BorderStyle = Windows.Forms.BorderStyle.None
            C189.BorderStyle = Windows.Forms.BorderStyle.None
            C190.BorderStyle = Windows.Forms.BorderStyle.None
            C191.BorderStyle = Windows.Forms.BorderStyle.None
            C192.BorderStyle = Windows.Forms.BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'C186'")
            If MyReader.Read Then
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

#Region "C3"
    ''' <summary>
    ''' Same steps as P17_Click, for image C187 with checkbox CC187.
    ''' </summary>
    Sub P19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C187.Click
        Try
            If CC187.Checked = False Then
                CC187.Checked = True
                CC187.Visible = True
                ' As with the other images, this update is keyed on ChkBoxName while Load reads by
                ' ImageName.
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC187'")
            End If
            C187.BorderStyle = Windows.Forms.BorderStyle.Fixed3D
            C186.BorderStyle = Windows.Forms.BorderStyle.None
            C185.BorderStyle = Windows.Forms.BorderStyle.None
            C188.BorderStyle = Windows.Forms.BorderStyle.None
            C189.BorderStyle = Windows.Forms.BorderStyle.None
            C190.BorderStyle = Windows.Forms.BorderStyle.None
            C191.BorderStyle = Windows.Forms.BorderStyle.None
            C192.BorderStyle = Windows.Forms.BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'C187'")
            If MyReader.Read Then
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

#Region "C4"
    ''' <summary>
    ''' Same steps as P17_Click, for image C188 with checkbox CC188.
    ''' </summary>
    Sub P20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C188.Click
        Try
            If CC188.Checked = False Then
                CC188.Checked = True
                CC188.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC188'")
            End If
            C188.BorderStyle = Windows.Forms.BorderStyle.Fixed3D
            C186.BorderStyle = Windows.Forms.BorderStyle.None
            C187.BorderStyle = Windows.Forms.BorderStyle.None
            C185.BorderStyle = Windows.Forms.BorderStyle.None
            C189.BorderStyle = Windows.Forms.BorderStyle.None
            C190.BorderStyle = Windows.Forms.BorderStyle.None
            C191.BorderStyle = Windows.Forms.BorderStyle.None
            C192.BorderStyle = Windows.Forms.BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'C188'")
            If MyReader.Read Then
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

#Region "C5"
    ''' <summary>
    ''' Same steps as P17_Click, for image C189 with checkbox CC189.
    ''' </summary>
    Sub P21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C189.Click
        Try

            If CC189.Checked = False Then
                CC189.Checked = True
                CC189.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC189'")
            End If
            C189.BorderStyle = Windows.Forms.BorderStyle.Fixed3D
            C186.BorderStyle = Windows.Forms.BorderStyle.None
            C187.BorderStyle = Windows.Forms.BorderStyle.None
            C188.BorderStyle = Windows.Forms.BorderStyle.None
            C185.BorderStyle = Windows.Forms.BorderStyle.None
            C190.BorderStyle = Windows.Forms.BorderStyle.None
            C191.BorderStyle = Windows.Forms.BorderStyle.None
            C192.BorderStyle = Windows.Forms.BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'C189'")
            If MyReader.Read Then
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

#Region "C6"
    ''' <summary>
    ''' Same steps as P17_Click, for image C190 with checkbox CC190.
    ''' </summary>
    Sub P22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C190.Click
        Try
            If CC190.Checked = False Then
                CC190.Checked = True
                CC190.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC190'")
            End If

            C190.BorderStyle = Windows.Forms.BorderStyle.Fixed3D
            C186.BorderStyle = Windows.Forms.BorderStyle.None
            C187.BorderStyle = Windows.Forms.BorderStyle.None
            C188.BorderStyle = Windows.Forms.BorderStyle.None
            C189.BorderStyle = Windows.Forms.BorderStyle.None
            C185.BorderStyle = Windows.Forms.BorderStyle.None
            C191.BorderStyle = Windows.Forms.BorderStyle.None
            C192.BorderStyle = Windows.Forms.BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'C190'")
            If MyReader.Read Then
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

#Region "C7"
    ''' <summary>
    ''' Same steps as P17_Click, for image C191 with checkbox CC191.
    ''' </summary>
    Sub P23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C191.Click
        Try
            If CC191.Checked = False Then
                CC191.Checked = True
                CC191.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC191'")
            End If

            C191.BorderStyle = Windows.Forms.BorderStyle.Fixed3D
            C186.BorderStyle = Windows.Forms.BorderStyle.None
            C187.BorderStyle = Windows.Forms.BorderStyle.None
            C188.BorderStyle = Windows.Forms.BorderStyle.None
            C189.BorderStyle = Windows.Forms.BorderStyle.None
            C190.BorderStyle = Windows.Forms.BorderStyle.None
            C185.BorderStyle = Windows.Forms.BorderStyle.None
            C192.BorderStyle = Windows.Forms.BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'C191'")
            If MyReader.Read Then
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

#Region "C8"
    ''' <summary>
    ''' Same steps as P17_Click, for image C192 with checkbox CC192.
    ''' </summary>
    Sub P24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C192.Click
        Try

            If CC192.Checked = False Then

                CC192.Checked = True
                CC192.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC192'")
            End If

            C192.BorderStyle = Windows.Forms.BorderStyle.Fixed3D
            C186.BorderStyle = Windows.Forms.BorderStyle.None
            C187.BorderStyle = Windows.Forms.BorderStyle.None
            C188.BorderStyle = Windows.Forms.BorderStyle.None
            C189.BorderStyle = Windows.Forms.BorderStyle.None
            C190.BorderStyle = Windows.Forms.BorderStyle.None
            C191.BorderStyle = Windows.Forms.BorderStyle.None
            C185.BorderStyle = Windows.Forms.BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'C192'")
            If MyReader.Read Then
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

#Region "BUTTONS"

    ''' <summary>
    ''' Closes the page after confirmation and cancels every selection, unlike the Previous and Next
    ''' buttons, which keep them.
    ''' </summary>
    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        Dim answer As String
        Try
            ' With the YesNo style, MsgBox returns the button the user pressed. Only Yes goes on
            ' to reset the table and close the form.
            answer = MsgBox("If You Close This Page, All Selected Yog Lines Will Be Cancelled. Do You Wish To Exit This Page ?", MsgBoxStyle.YesNo)
            If answer = vbYes Then
                ' The LIKE pattern matches every row whose ImageName starts with C, not only C185
                ' to C192. Any other such rows in the table are reset to No as well.
                executereader("update PalmMaster Set Stts=No Where ImageName like 'C%'")
                ' The form closes only after the update has run. If the update throws, the catch
                ' shows the message and the form stays open with its selections unchanged.
                Me.Close()
            ElseIf answer = vbNo Then
                ' Choosing No leaves both the table and the form untouched.
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

#End Region

#Region "Checkbox"

    ''' <summary>
    ''' Deselects C185. A checkbox is visible only while it is ticked, so any click here is a
    ''' deselect. The handler forces Checked to False and hides the box regardless of the toggle the
    ''' click itself made.
    ''' </summary>
    Private Sub CS41_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CC185.Click
        Try
            CC185.Visible = False
            CC185.Checked = False
            ' The heading and text box are cleared even when they are showing a different image's
            ' text, because the handler does not check which image is currently displayed.
            lblHdng.Text = ""
            C185.BorderStyle = Windows.Forms.BorderStyle.None
            RichTextBox1.Text = ""
            ' Writes Stts=No keyed on ChkBoxName, mirroring the image click, so the checkbox stays
            ' hidden the next time the form loads.
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC185'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same as CS41_Click, for checkbox CC186 and image C186.
    ''' </summary>
    Private Sub CS42_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CC186.Click
        Try
            CC186.Visible = False
            CC186.Checked = False
            lblHdng.Text = ""
            C186.BorderStyle = Windows.Forms.BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC186'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same as CS41_Click, for checkbox CC187 and image C187.
    ''' </summary>
    Private Sub CS43_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CC187.Click
        Try
            CC187.Visible = False
            CC187.Checked = False
            lblHdng.Text = ""
            C187.BorderStyle = Windows.Forms.BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC187'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same as CS41_Click, for checkbox CC188 and image C188.
    ''' </summary>
    Private Sub CS44_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CC188.Click
        Try
            CC188.Visible = False
            CC188.Checked = False
            lblHdng.Text = ""
            C188.BorderStyle = Windows.Forms.BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC188'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same as CS41_Click, for checkbox CC189 and image C189.
    ''' </summary>
    Private Sub CS45_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CC189.Click
        Try
            CC189.Visible = False
            CC189.Checked = False
            lblHdng.Text = ""
            C189.BorderStyle = Windows.Forms.BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC189'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same as CS41_Click, for checkbox CC190 and image C190.
    ''' </summary>
    Private Sub CS46_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CC190.Click
        Try
            CC190.Visible = False
            CC190.Checked = False
            lblHdng.Text = ""
            C190.BorderStyle = Windows.Forms.BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC190'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same as CS41_Click, for checkbox CC191 and image C191.
    ''' </summary>
    Private Sub CS47_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CC191.Click
        Try
            CC191.Visible = False
            CC191.Checked = False
            lblHdng.Text = ""
            C191.BorderStyle = Windows.Forms.BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC191'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same as CS41_Click, for checkbox CC192 and image C192. As in the others, the displayed text
    ''' is cleared whichever image it belonged to.
    ''' </summary>
    Private Sub CS48_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CC192.Click
        Try
            CC192.Visible = False
            CC192.Checked = False
            lblHdng.Text = ""
            C192.BorderStyle = Windows.Forms.BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC192'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

#End Region


End Class
