''' <summary>
''' Lets the user pick from eight clickable images, C225 to C232, each paired with a check box,
''' CC225 to CC232, whose checked state mirrors the Stts flag of a row in the PalmMaster table.
''' Clicking an image marks its row selected, highlights that image alone, and fills the heading
''' label and rich text box with the row's English or Hindi text, chosen by the language radio
''' button on the PalmMaster parent form. Clicking a visible check box clears that selection on
''' screen and in the table; the close button clears the flag on every C-prefixed row after the user
''' confirms. The previous and next buttons hand over to Yog28 or Yog30 inside the same MDI parent
''' and leave the stored flags as they are. All database work goes through the shared executereader
''' helper, and the code reads MyReader straight after each call.
''' </summary>
Public Class Yog29

    Private Sub BtnPrv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrv.Click
        ' Yog28's default form instance is attached to the PalmMaster MDI parent and shown before
        ' this form closes. If any step throws, the catch reports it and this form stays open.
        ' Stored selections are not touched here, so the next load of this form restores them.
        Try
            Yog28.MdiParent = PalmMaster
            Yog28.Show()
            Yog28.Focus()
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnNxt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNxt.Click
        ' This does the same hand-off as the previous button, but to Yog30, and it also closes
        ' this form only after the target has been shown.
        Try
            Yog30.MdiParent = PalmMaster
            Yog30.Show()
            Yog30.Focus()
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Restores the check state of all eight boxes from the database each time the form loads.
    ''' </summary>
    Private Sub Yog29_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Each of the eight blocks asks whether its row has Stts set to Yes. A returned row checks
        ' and shows the box, and no row hides and unchecks it, so a box is visible exactly when it
        ' is checked. Example: if only the C227 row has Stts = Yes, CC227 alone appears, ticked,
        ' and the other seven are hidden.
        Try
            ' The load matches rows on ImageName, while the click handlers write the flag by
            ' ChkBoxName. A saved choice comes back only when one row carries both names of a
            ' pair, such as ImageName C225 with ChkBoxName CC225.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C225'")

            ' Only the existence of a matching row matters here; the ID value that is selected is
            ' never read.
            If MyReader.Read Then
                CC225.Checked = True
                CC225.Visible = True
            Else
                CC225.Visible = False

                CC225.Checked = False
            End If

            ' The blocks are independent of each other, so a missing or unselected row hides only
            ' its own box and leaves the others as set above.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C226'")

            If MyReader.Read Then
                CC226.Checked = True
                CC226.Visible = True
            Else
                CC226.Visible = False

                CC226.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C227'")

            If MyReader.Read Then
                CC227.Checked = True
                CC227.Visible = True
            Else
                CC227.Visible = False

                CC227.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C228'")

            If MyReader.Read Then
                CC228.Checked = True
                CC228.Visible = True
            Else
                CC228.Visible = False

                CC228.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C229'")

            If MyReader.Read Then
                CC229.Checked = True
                CC229.Visible = True
            Else
                CC229.Visible = False

                CC229.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C230'")

            If MyReader.Read Then
                CC230.Checked = True
                CC230.Visible = True
            Else
                CC230.Visible = False

                CC230.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C231'")

            If MyReader.Read Then
                CC231.Checked = True
                CC231.Visible = True
            Else
                CC231.Visible = False

                CC231.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C232'")

            If MyReader.Read Then
                CC232.Checked = True
                CC232.Visible = True
            Else
                CC232.Visible = False

                CC232.Checked = False
            End If
            ' The size is locked only after all eight queries succeed. If any query throws,
            ' control jumps to the catch, so the form stays resizable and the remaining boxes keep
            ' their designer state.
            Me.MaximumSize = Me.Size
            Me.MinimumSize = Me.Size
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Each hover and leave pair gives its image a hand cursor while the pointer rests over it.
    ''' MouseHover is raised only after the pointer pauses, so the hand appears with a short delay;
    ''' MouseLeave restores the default cursor.
    ''' </summary>
    Private Sub PictureBox1_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C225.MouseHover
        C225.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C225.MouseLeave
        C225.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox2_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C226.MouseHover
        C226.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C226.MouseLeave
        C226.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox3_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C227.MouseHover
        C227.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C227.MouseLeave
        C227.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Handler names do not follow the image order. The Handles clause decides which image a pair
    ''' serves, and here that is C228.
    ''' </summary>
    Private Sub PictureBox7_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C228.MouseHover
        C228.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox7_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C228.MouseLeave
        C228.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox4_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C229.MouseHover
        C229.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C229.MouseLeave
        C229.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox8_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C230.MouseHover
        C230.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox8_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C230.MouseLeave
        C230.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox5_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C231.MouseHover
        C231.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox5_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C231.MouseLeave
        C231.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox6_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C232.MouseHover
        C232.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox6_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C232.MouseLeave
        C232.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Selects image C225. It stores the selection, makes C225 the only image with a 3D border, and
    ''' shows the stored heading and description for it.
    ''' </summary>
    Public Sub P17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C225.Click

        Try


            ' The flag is written only on the first click. Clicking an image that is already
            ' selected just shows its text again without touching the table. Setting Checked in
            ' code does not raise the check box's Click event, so the deselect handler further
            ' down does not run here.
            If CC225.Checked = False Then

                CC225.Checked = True
                CC225.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC225'")

            End If
            ' Every other image's border is reset, so at most one image looks selected no matter
            ' which one was highlighted before.
            C225.BorderStyle = BorderStyle.Fixed3D
            C226.BorderStyle = BorderStyle.None
            C227.BorderStyle = BorderStyle.None
            C228.BorderStyle = BorderStyle.None
            C229.BorderStyle = BorderStyle.None
            C230.BorderStyle = BorderStyle.None
            C231.BorderStyle = BorderStyle.None
            C232.BorderStyle = BorderStyle.None
            ' The texts are cleared first so that, when no row matches the image name, the panel
            ' ends up empty instead of keeping the previous image's text.
            Me.lblHdng.Text = ""
            Me.RichTextBox1.Text = ""

            ' The row is fetched by ImageName whatever its Stts value is, and only the first
            ' matching row is read.
            executereader("Select * From PalmMaster Where ImageName = 'C225'")

            If MyReader.Read Then

                ' The language is taken from the rbEnglish radio button on the PalmMaster parent
                ' form at the moment of the click. Switching language there changes the next image
                ' shown, not the text already on screen.
                If PalmMaster.rbEnglish.Checked = True Then
                    Me.lblHdng.Font = fntEnglish
                    Me.RichTextBox1.Font = fntEnglish
                    ' The English heading gets a " :-" suffix, while the Hindi heading in the
                    ' other branch is shown exactly as stored.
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
    ''' This follows the same selection flow as the C225 handler, for image C226 and box CC226. The
    ''' eight image handlers differ only in these names, so a change to one normally has to be
    ''' repeated in all eight.
    ''' </summary>
    Public Sub P18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C226.Click
        Try


            If CC226.Checked = False Then

                CC226.Checked = True
                CC226.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC226'")

            End If

            C226.BorderStyle = BorderStyle.Fixed3D
            C225.BorderStyle = BorderStyle.None
            C227.BorderStyle = BorderStyle.None
            C228.BorderStyle = BorderStyle.None
            C229.BorderStyle = BorderStyle.None
            C230.BorderStyle = BorderStyle.None
            C231.BorderStyle = BorderStyle.None
            C232.BorderStyle = BorderStyle.None
            Me.lblHdng.Text = ""
            Me.RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'C226'")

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
    ''' Selects C227 with box CC227, using the same steps: check and store, highlight, clear, then
    ''' look up the text.
    ''' </summary>
    Public Sub P19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C227.Click

        Try


            If CC227.Checked = False Then

                CC227.Checked = True
                CC227.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC227'")

            End If

            C227.BorderStyle = BorderStyle.Fixed3D
            C226.BorderStyle = BorderStyle.None
            C225.BorderStyle = BorderStyle.None
            C228.BorderStyle = BorderStyle.None
            C229.BorderStyle = BorderStyle.None
            C230.BorderStyle = BorderStyle.None
            C231.BorderStyle = BorderStyle.None
            C232.BorderStyle = BorderStyle.None
            Me.lblHdng.Text = ""
            Me.RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'C227'")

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
    ''' Selects C228. As in every image handler, the border reset covers all eight images, so this
    ''' one line set must list each image.
    ''' </summary>
    Public Sub P20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C228.Click

        Try


            If CC228.Checked = False Then

                CC228.Checked = True
                CC228.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC228'")

            End If

            C228.BorderStyle = BorderStyle.Fixed3D
            C226.BorderStyle = BorderStyle.None
            C227.BorderStyle = BorderStyle.None
            C225.BorderStyle = BorderStyle.None
            C229.BorderStyle = BorderStyle.None
            C230.BorderStyle = BorderStyle.None
            C231.BorderStyle = BorderStyle.None
            C232.BorderStyle = BorderStyle.None
            Me.lblHdng.Text = ""
            Me.RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'C228'")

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
    ''' Selects C229. The update runs before the read, so the stored flag is already Yes by the time
    ''' the description appears.
    ''' </summary>
    Public Sub P21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C229.Click

        Try
            If CC229.Checked = False Then

                CC229.Checked = True
                CC229.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC229'")

            End If

            C229.BorderStyle = BorderStyle.Fixed3D
            C226.BorderStyle = BorderStyle.None
            C227.BorderStyle = BorderStyle.None
            C228.BorderStyle = BorderStyle.None
            C225.BorderStyle = BorderStyle.None
            C230.BorderStyle = BorderStyle.None
            C231.BorderStyle = BorderStyle.None
            C232.BorderStyle = BorderStyle.None
            Me.lblHdng.Text = ""
            Me.RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'C229'")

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
    ''' Selects C230 through the same sequence of check, highlight and text lookup.
    ''' </summary>
    Public Sub P22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C230.Click

        Try
            If CC230.Checked = False Then

                CC230.Checked = True
                CC230.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC230'")

            End If

            C230.BorderStyle = BorderStyle.Fixed3D
            C226.BorderStyle = BorderStyle.None
            C227.BorderStyle = BorderStyle.None
            C228.BorderStyle = BorderStyle.None
            C229.BorderStyle = BorderStyle.None
            C225.BorderStyle = BorderStyle.None
            C231.BorderStyle = BorderStyle.None
            C232.BorderStyle = BorderStyle.None
            Me.lblHdng.Text = ""
            Me.RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'C230'")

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
    ''' Selects C231. If the update throws, the catch skips the highlight and the text lookup, yet
    ''' CC231 is already shown and ticked on screen.
    ''' </summary>
    Public Sub P23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C231.Click

        Try
            If CC231.Checked = False Then

                CC231.Checked = True
                CC231.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC231'")

            End If

            C231.BorderStyle = BorderStyle.Fixed3D
            C226.BorderStyle = BorderStyle.None
            C227.BorderStyle = BorderStyle.None
            C228.BorderStyle = BorderStyle.None
            C229.BorderStyle = BorderStyle.None
            C230.BorderStyle = BorderStyle.None
            C225.BorderStyle = BorderStyle.None
            C232.BorderStyle = BorderStyle.None
            Me.lblHdng.Text = ""
            Me.RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'C231'")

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
    ''' Selects C232, the last of the eight images on this form.
    ''' </summary>
    Public Sub P24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C232.Click

        Try
            If CC232.Checked = False Then

                CC232.Checked = True
                CC232.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC232'")

            End If

            C232.BorderStyle = BorderStyle.Fixed3D
            C226.BorderStyle = BorderStyle.None
            C227.BorderStyle = BorderStyle.None
            C228.BorderStyle = BorderStyle.None
            C229.BorderStyle = BorderStyle.None
            C230.BorderStyle = BorderStyle.None
            C231.BorderStyle = BorderStyle.None
            C225.BorderStyle = BorderStyle.None
            Me.lblHdng.Text = ""
            Me.RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'C232'")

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
    ''' Only this button resets the stored selections. The previous and next buttons close the form
    ''' without this reset.
    ''' </summary>
    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        Try
            ' With the YesNo style the dialog can return only Yes or No, so these are the only two
            ' branches that matter.
            Dim answer As String = MsgBox("If You Close This Page, All Selected Yog Lines Will Be Cancelled. Do You Wish To Exit This Page ?", MsgBoxStyle.YesNo)
            If answer = vbYes Then

                ' The LIKE pattern clears every row whose ImageName starts with C, not just C225
                ' to C232, so any other C-prefixed rows in the table are reset as well.
                executereader("update PalmMaster Set Stts=No Where ImageName like 'C%'")

                ' The form closes only after the update succeeds. A failed update shows the error
                ' and leaves the form open.
                Me.Close()
            ElseIf answer = vbNo Then
                Exit Sub
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Deselects C225 from its check box. Because the box is visible only while checked, the user
    ''' can reach it only in that state, and the handler forces Checked to False whatever the
    ''' automatic toggle did.
    ''' </summary>
    Private Sub CS33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC225.Click
        Try
            CC225.Visible = False
            CC225.Checked = False
            Me.lblHdng.Text = ""
            C225.BorderStyle = BorderStyle.None
            ' The heading and description are cleared even when they belong to another highlighted
            ' image. Only C225's border is reset, so that other image can stay highlighted with an
            ' empty text panel.
            Me.RichTextBox1.Text = ""

            ' The table is updated last. If this fails, the box is already hidden, so the screen
            ' and the stored flag disagree until the form loads again.
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC225'")

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Runs the same deselect steps for C226 and CC226: hide, untick, clear the texts and border,
    ''' then store No.
    ''' </summary>
    Private Sub CS34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC226.Click
        Try
            CC226.Visible = False
            CC226.Checked = False
            Me.lblHdng.Text = ""
            C226.BorderStyle = BorderStyle.None
            Me.RichTextBox1.Text = ""


            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC226'")

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Deselects C227. Clicking image C227 afterwards shows and ticks CC227 again and stores Yes
    ''' once more.
    ''' </summary>
    Private Sub CS35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC227.Click
        Try
            CC227.Visible = False
            CC227.Checked = False
            Me.lblHdng.Text = ""
            C227.BorderStyle = BorderStyle.None
            Me.RichTextBox1.Text = ""

            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC227'")

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Deselects C228 in the same order, ending with the update of the stored flag.
    ''' </summary>
    Private Sub CS36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC228.Click
        Try
            CC228.Visible = False
            CC228.Checked = False
            Me.lblHdng.Text = ""
            C228.BorderStyle = BorderStyle.None
            Me.RichTextBox1.Text = ""

            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC228'")

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Deselects C229, clearing the shared text panel whatever image it was showing.
    ''' </summary>
    Private Sub CS37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC229.Click
        Try
            CC229.Visible = False
            CC229.Checked = False
            Me.lblHdng.Text = ""
            C229.BorderStyle = BorderStyle.None
            Me.RichTextBox1.Text = ""

            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC229'")

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Deselects C230 and resets only C230's border.
    ''' </summary>
    Private Sub CS38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC230.Click
        Try
            CC230.Visible = False
            CC230.Checked = False
            Me.lblHdng.Text = ""
            C230.BorderStyle = BorderStyle.None
            Me.RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC230'")

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Deselects C231 and stores No for the row named CC231.
    ''' </summary>
    Private Sub CS39_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC231.Click
        Try
            CC231.Visible = False
            CC231.Checked = False
            Me.lblHdng.Text = ""
            C231.BorderStyle = BorderStyle.None
            Me.RichTextBox1.Text = ""


            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC231'")

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Deselects C232, the last pair. Like the other seven, it keeps a box hidden whenever it is
    ''' unchecked.
    ''' </summary>
    Private Sub CS40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC232.Click
        Try
            CC232.Visible = False
            CC232.Checked = False

            Me.lblHdng.Text = ""
            C232.BorderStyle = BorderStyle.None
            Me.RichTextBox1.Text = ""


            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC232'")

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub


End Class
