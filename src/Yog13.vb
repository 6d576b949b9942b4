''' <summary>
''' Lets the user select and deselect eight pictures, C97 through C104, and keeps each choice as a
''' Stts flag in the PalmMaster table, mirrored by a matching checkbox CC97 through CC104. On load,
''' the flags in the table decide which checkboxes appear ticked. Clicking a picture sets its flag,
''' gives it the only 3D border, and shows its heading and description from the same table in
''' English or Hindi, depending on the PalmMaster form's rbEnglish button. Clicking a visible
''' checkbox clears that flag again. Previous and Next swap this page for Yog12 or Yog14 inside the
''' PalmMaster MDI parent and keep the flags, while Close, after confirmation, clears every flag
''' whose ImageName starts with C.
''' </summary>
Public Class Yog13
    ''' <summary>
    ''' Shows Yog12 inside the PalmMaster MDI parent, then closes this page, as Next does.
    ''' </summary>
    Private Sub BtnPrv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrv.Click
        Try
            Yog12.MdiParent = PalmMaster
            Yog12.Show()
            Yog12.Focus()
            Me.Close()
        Catch ex As Exception
            ' Any exception raised while switching pages is shown to the user, and this page then
            ' stays open, because Me.Close is the last step.
            MsgBox(ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Shows Yog14 as an MDI child of the PalmMaster form, brings it to the front, and then closes
    ''' this page. The Stts flags in the table are left as they are, so Load rebuilds the checkboxes
    ''' from them the next time this page opens.
    ''' </summary>
    Private Sub btnNxt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNxt.Click
        Try
            Yog14.MdiParent = PalmMaster
            Yog14.Show()
            Yog14.Focus()
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Rebuilds the eight checkboxes from the table each time the page loads. For each image name
    ''' from C97 to C104 it asks for a row whose Stts is Yes. When MyReader returns such a row, the
    ''' matching checkbox is shown ticked; otherwise it is hidden and unticked. For example, if only
    ''' the C99 row has Stts = Yes, CC99 alone is visible and checked. The pictures themselves stay
    ''' visible in every case, and only their checkboxes reflect the stored selection.
    ''' </summary>
    Private Sub Yog13_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            'Check CheckBoxes Status
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C97'")
            ' A single Read is enough, because any matching row counts as selected; the ID it
            ' returns is never used.
            If MyReader.Read Then
                CC97.Checked = True
                CC97.Visible = True
            Else
                CC97.Visible = False
                CC97.Checked = False
            End If

            ' The same check repeats for C98 onward. Each block runs a fresh query and sets only
            ' its own checkbox, so the blocks do not depend on each other's results.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C98'")
            If MyReader.Read Then
                CC98.Checked = True
                CC98.Visible = True
            Else
                CC98.Visible = False
                CC98.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C99'")
            If MyReader.Read Then
                CC99.Checked = True
                CC99.Visible = True
            Else
                CC99.Visible = False
                CC99.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C100'")
            If MyReader.Read Then
                CC100.Checked = True
                CC100.Visible = True
            Else
                CC100.Visible = False
                CC100.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C101'")
            If MyReader.Read Then
                CC101.Checked = True
                CC101.Visible = True
            Else
                CC101.Visible = False
                CC101.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C102'")
            If MyReader.Read Then
                CC102.Checked = True
                CC102.Visible = True
            Else
                CC102.Visible = False
                CC102.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C103'")
            If MyReader.Read Then
                CC103.Checked = True
                CC103.Visible = True
            Else
                CC103.Visible = False
                CC103.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C104'")
            If MyReader.Read Then
                CC104.Checked = True
                CC104.Visible = True
            Else
                CC104.Visible = False
                CC104.Checked = False
            End If


            'Set Form Size Maximum nad Minimum
            Me.MaximumSize = Me.Size
            ' Setting both limits to the current size keeps the user from resizing the form. This
            ' runs last inside the Try, so it is skipped if any query above throws.
            Me.MinimumSize = Me.Size
        Catch ex As Exception
            ' An error in any query stops the remaining checkbox blocks, which leaves the later
            ' checkboxes in their designer state, and only the message is shown.
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Hovering over a picture shows a hand cursor to signal that it can be clicked. MouseHover
    ''' fires only after the pointer rests on the control for a moment, so the cursor changes after
    ''' a short delay.
    ''' </summary>
    Private Sub PictureBox1_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C97.MouseHover
        C97.Cursor = Cursors.Hand
    End Sub
    ''' <summary>
    ''' Restores the normal cursor when the pointer leaves C97. Each of the eight pictures has the
    ''' same pair of hover and leave handlers.
    ''' </summary>
    Private Sub PictureBox1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C97.MouseLeave
        C97.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox2_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C98.MouseHover
        C98.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C98.MouseLeave
        C98.Cursor = Cursors.Default

    End Sub
    Private Sub PictureBox3_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C99.MouseHover
        C99.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C99.MouseLeave
        C99.Cursor = Cursors.Default
    End Sub
    ''' <summary>
    ''' These handlers are bound by their Handles clause, not by their names, so PictureBox7 here
    ''' serves C100 and PictureBox8 below serves C102.
    ''' </summary>
    Private Sub PictureBox7_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C100.MouseHover
        C100.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox7_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C100.MouseLeave
        C100.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox4_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C101.MouseHover
        C101.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C101.MouseLeave
        C101.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox8_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C102.MouseHover
        C102.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox8_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C102.MouseLeave
        C102.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox5_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C103.MouseHover
        C103.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox5_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C103.MouseLeave
        C103.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox6_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C104.MouseHover
        C104.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox6_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C104.MouseLeave
        C104.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Selects C97. It marks C97 as chosen both on screen and in the table, makes it the only
    ''' picture with a 3D border, and then loads its heading and description. The checkbox and
    ''' database update happen only when CC97 is not already ticked, so repeated clicks do not write
    ''' again. Setting Checked from code raises CheckedChanged but not Click, so CS1_Click is not
    ''' triggered from here.
    ''' </summary>
    Sub P17_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles C97.Click
        Try
            If CC97.Checked = False Then
                CC97.Checked = True
                CC97.Visible = True
                ' Load reads the flag by ImageName, while this line writes it by ChkBoxName. The
                ' ticked state survives a reload only when the row with ImageName 'C97' also has
                ' ChkBoxName 'CC97'.
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC97'")
            End If

            ' Exactly one picture keeps the 3D border: the clicked one is raised and the other
            ' seven are reset, whatever was highlighted before.
            C97.BorderStyle = BorderStyle.Fixed3D
            C98.BorderStyle = BorderStyle.None
            C99.BorderStyle = BorderStyle.None
            C100.BorderStyle = BorderStyle.None
            C101.BorderStyle = BorderStyle.None
            C102.BorderStyle = BorderStyle.None
            C103.BorderStyle = BorderStyle.None
            C104.BorderStyle = BorderStyle.None
            ' Clearing first means that if no row matches the image name below, the heading and
            ' text stay empty rather than keep the previous picture's content.
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'C97'")
            If MyReader.Read Then
                ' The language is read from the PalmMaster form's rbEnglish button on every click.
                ' Switching language there therefore affects the next picture clicked, not text
                ' already on screen.
                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish
                    RichTextBox1.Font = fntEnglish
                    ' English headings get a " :-" suffix appended, while the Hindi heading below
                    ' is shown exactly as stored.
                    lblHdng.Text = MyReader("Heading") & " :-"
                    RichTextBox1.Text = MyReader("Desc")
                Else
                    ' Both controls switch to the Hindi font together with the HeadingH and DescH
                    ' columns, so the heading and the body always share one font.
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
    ''' Same steps as P17_Click, for C98 and CC98. It ticks and flags C98 if it is not ticked yet,
    ''' raises only C98's border, and shows that row's text in the chosen language.
    ''' </summary>
    Sub P18_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles C98.Click
        Try
            If CC98.Checked = False Then
                CC98.Checked = True
                CC98.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC98'")
            End If
            C98.BorderStyle = BorderStyle.Fixed3D
            C97.BorderStyle = BorderStyle.None
            C99.BorderStyle = BorderStyle.None
            C100.BorderStyle = BorderStyle.None
            C101.BorderStyle = BorderStyle.None
            C102.BorderStyle = BorderStyle.None
            C103.BorderStyle = BorderStyle.None
            C104.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'C98'")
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
    ''' <summary>
    ''' Same steps for C99. The order of the seven border resets differs from the other handlers but
    ''' has no effect, since each reset is independent.
    ''' </summary>
    Sub P19_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles C99.Click
        Try

            If CC99.Checked = False Then
                CC99.Checked = True
                CC99.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC99'")
            End If
            C99.BorderStyle = BorderStyle.Fixed3D
            C98.BorderStyle = BorderStyle.None
            C97.BorderStyle = BorderStyle.None
            C100.BorderStyle = BorderStyle.None
            C101.BorderStyle = BorderStyle.None
            C102.BorderStyle = BorderStyle.None
            C103.BorderStyle = BorderStyle.None
            C104.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'C99'")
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
    ''' <summary>
    ''' Same steps for C100. The flag is written through ChkBoxName 'CC100', and the text is read
    ''' through ImageName 'C100'.
    ''' </summary>
    Sub P20_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles C100.Click
        Try

            If CC100.Checked = False Then
                CC100.Checked = True
                CC100.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC100'")
            End If
            C100.BorderStyle = BorderStyle.Fixed3D
            C98.BorderStyle = BorderStyle.None
            C99.BorderStyle = BorderStyle.None
            C97.BorderStyle = BorderStyle.None
            C101.BorderStyle = BorderStyle.None
            C102.BorderStyle = BorderStyle.None
            C103.BorderStyle = BorderStyle.None
            C104.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'C100'")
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
    ''' <summary>
    ''' Same steps for C101. If CC101 is already ticked, only the border and text change, and the
    ''' table is not written.
    ''' </summary>
    Sub P21_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles C101.Click
        Try

            If CC101.Checked = False Then
                CC101.Checked = True
                CC101.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC101'")
            End If
            C101.BorderStyle = BorderStyle.Fixed3D
            C98.BorderStyle = BorderStyle.None
            C99.BorderStyle = BorderStyle.None
            C100.BorderStyle = BorderStyle.None
            C97.BorderStyle = BorderStyle.None
            C102.BorderStyle = BorderStyle.None
            C103.BorderStyle = BorderStyle.None
            C104.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'C101'")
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
    ''' <summary>
    ''' Same steps for C102. If no row has ImageName 'C102', the picture still gets the border and
    ''' flag, but the heading and text stay blank.
    ''' </summary>
    Sub P22_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles C102.Click
        Try
            If CC102.Checked = False Then
                CC102.Checked = True
                CC102.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC102'")
            End If
            C102.BorderStyle = BorderStyle.Fixed3D
            C98.BorderStyle = BorderStyle.None
            C99.BorderStyle = BorderStyle.None
            C100.BorderStyle = BorderStyle.None
            C101.BorderStyle = BorderStyle.None
            C97.BorderStyle = BorderStyle.None
            C103.BorderStyle = BorderStyle.None
            C104.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'C102'")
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
    ''' <summary>
    ''' Same steps for C103. The language check happens after the row is found, so both languages
    ''' read from the same row.
    ''' </summary>
    Sub P23_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles C103.Click
        Try
            If CC103.Checked = False Then
                CC103.Checked = True
                CC103.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC103'")
            End If
            C103.BorderStyle = BorderStyle.Fixed3D
            C98.BorderStyle = BorderStyle.None
            C99.BorderStyle = BorderStyle.None
            C100.BorderStyle = BorderStyle.None
            C101.BorderStyle = BorderStyle.None
            C102.BorderStyle = BorderStyle.None
            C97.BorderStyle = BorderStyle.None
            C104.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'C103'")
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
    ''' <summary>
    ''' Same steps for C104, the last of the eight pictures on this page.
    ''' </summary>
    Sub P24_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles C104.Click
        Try
            If CC104.Checked = False Then
                CC104.Checked = True
                CC104.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC104'")
            End If
            C104.BorderStyle = BorderStyle.Fixed3D
            C98.BorderStyle = BorderStyle.None
            C99.BorderStyle = BorderStyle.None
            C100.BorderStyle = BorderStyle.None
            C101.BorderStyle = BorderStyle.None
            C102.BorderStyle = BorderStyle.None
            C103.BorderStyle = BorderStyle.None
            C97.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'C104'")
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

    ''' <summary>
    ''' Asks for confirmation before leaving. On Yes, every row whose ImageName starts with C has
    ''' its Stts set to No, which covers any other such rows as well as C97 to C104, and then the
    ''' page closes. On No, nothing changes and the page stays open.
    ''' </summary>
    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        Try
            ' The answer is held as a string and compared against vbYes and vbNo below.
            Dim answer As String = MsgBox("If You Close This Page, All Selected Yog Lines Will Be Cancelled. Do You Wish To Exit This Page ?", MsgBoxStyle.YesNo)
            If answer = vbYes Then
                ' The reset runs before Me.Close, so no flag is left set once the page is gone.
                ' The checkboxes are not touched, because the form is closing.
                executereader("update PalmMaster Set Stts=No Where ImageName like 'C%'")
                Me.Close()
            ElseIf answer = vbNo Then
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Deselects C97. Clicking its checkbox hides and unticks it, removes C97's border, clears the
    ''' heading and description area, and sets Stts to No for the CC97 row. The area is cleared even
    ''' when it was showing another picture's text. The checkbox is visible only while its picture
    ''' is selected, so this handler is reached only for a selected picture.
    ''' </summary>
    Private Sub CS1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC97.Click
        Try
            ' Checked is set to False explicitly, so the box ends up unticked whatever the click
            ' itself did to it.
            CC97.Visible = False
            CC97.Checked = False
            lblHdng.Text = ""
            C97.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            ' The flag is addressed by ChkBoxName, the same column P17_Click uses to set it, so
            ' selecting and deselecting touch the same row.
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC97'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Deselects C98 through CC98, with the same steps as CS1_Click.
    ''' </summary>
    Private Sub CS2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC98.Click
        Try
            CC98.Visible = False
            CC98.Checked = False
            lblHdng.Text = ""
            C98.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC98'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Deselects C99. Hiding the checkbox means it can only be clicked again after P19_Click makes
    ''' it visible.
    ''' </summary>
    Private Sub CS3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC99.Click
        Try
            CC99.Visible = False
            CC99.Checked = False
            lblHdng.Text = ""
            C99.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC99'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Deselects C100 and writes No through ChkBoxName 'CC100'.
    ''' </summary>
    Private Sub CS4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC100.Click
        Try
            CC100.Visible = False
            CC100.Checked = False
            lblHdng.Text = ""
            C100.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC100'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Deselects C101. Another picture's 3D border, if any, is left in place.
    ''' </summary>
    Private Sub CS5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC101.Click
        Try
            CC101.Visible = False
            CC101.Checked = False
            lblHdng.Text = ""
            C101.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC101'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Deselects C102, with the same steps as the other checkbox handlers.
    ''' </summary>
    Private Sub CS6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC102.Click
        Try
            CC102.Visible = False
            CC102.Checked = False
            lblHdng.Text = ""
            C102.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC102'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Deselects C103 and clears its flag in the table.
    ''' </summary>
    Private Sub CS7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC103.Click
        Try
            CC103.Visible = False
            CC103.Checked = False
            lblHdng.Text = ""
            C103.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC103'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Deselects C104, the last checkbox, with the same steps as CS1_Click.
    ''' </summary>
    Private Sub CS8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC104.Click
        Try
            CC104.Visible = False
            CC104.Checked = False
            lblHdng.Text = ""
            C104.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC104'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
