''' <summary>
''' Shows eight clickable pictures, C41 to C48, each paired with a checkbox, CC41 to CC48, that
''' mirrors whether the matching PalmMaster row has Stts set to Yes. On load, each checkbox is shown
''' and ticked only if its row is already marked, so earlier selections reappear when the page is
''' opened again. Clicking a picture marks its row, highlights that picture alone and fills the
''' heading and text box with the row's English or Hindi text. Clicking a visible checkbox unmarks
''' one row. The close button unmarks every C row after confirmation, while the previous and next
''' buttons leave the marks untouched.
''' </summary>
Public Class Yog6

    ''' <summary>
    ''' Goes back to Yog5 inside the PalmMaster container. Unlike the close button, this leaves the
    ''' Stts marks set on this page as they are, so coming back later restores the ticked
    ''' checkboxes.
    ''' </summary>
    Private Sub BtnPrv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrv.Click
        Try
            ' MdiParent is set before Show so the form opens as a child window of PalmMaster
            ' rather than as a separate top-level window.
            Yog5.MdiParent = PalmMaster
            Yog5.Show()
            Yog5.Focus()
            ' This form closes only after the other form has been shown and focused. If any
            ' earlier step throws, the catch reports it and this form stays open.
            Me.Close()
           
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Runs the same sequence as the previous button but opens Yog7, again without clearing any
    ''' selections.
    ''' </summary>
    Private Sub btnNxt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNxt.Click

        Try
            Yog7.MdiParent = PalmMaster
            Yog7.Show()
            Yog7.Focus()
            ' Closing comes last for the same reason as in the previous button: a failure to open
            ' Yog7 leaves the user on this page.
            Me.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Restores the checkbox state from the database and then fixes the window size. Each of the
    ''' eight blocks runs one query and reads MyReader right away, so it relies on executereader
    ''' having just pointed the shared reader at that query's result. A block's branch depends only
    ''' on whether at least one row comes back; the ID value itself is never read.
    ''' </summary>
    Private Sub Yog6_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try


            ' Example: if the row with ImageName 'C41' has Stts = Yes, Read returns True and CC41
            ' is shown ticked. If no such row exists, or its Stts is No, CC41 is hidden and
            ' unticked.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C41'")

            If MyReader.Read Then

                CC41.Checked = True
                CC41.Visible = True

            Else

                ' Both properties are set explicitly in the Else branch, so the outcome never
                ' depends on how the checkbox was left before the query.
                CC41.Visible = False
                CC41.Checked = False

            End If

            ' Same test for C42 and CC42. The blocks below repeat it for C43 through C48, each
            ' differing only in its literal and checkbox.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C42'")
            If MyReader.Read Then

                CC42.Checked = True
                CC42.Visible = True

            Else

                CC42.Visible = False
                CC42.Checked = False

            End If


            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C43'")
            If MyReader.Read Then

                CC43.Checked = True
                CC43.Visible = True

            Else

                CC43.Visible = False
                CC43.Checked = False

            End If


            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C44'")
            If MyReader.Read Then

                CC44.Checked = True
                CC44.Visible = True

            Else

                CC44.Visible = False
                CC44.Checked = False

            End If


            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C45'")
            If MyReader.Read Then

                CC45.Checked = True
                CC45.Visible = True

            Else

                CC45.Visible = False
                CC45.Checked = False

            End If


            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C46'")
            If MyReader.Read Then

                CC46.Checked = True
                CC46.Visible = True

            Else

                CC46.Visible = False
                CC46.Checked = False

            End If


            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C47'")
            If MyReader.Read Then

                CC47.Checked = True
                CC47.Visible = True

            Else

                CC47.Visible = False
                CC47.Checked = False

            End If


            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C48'")
            If MyReader.Read Then

                CC48.Checked = True
                CC48.Visible = True

            Else

                CC48.Visible = False
                CC48.Checked = False

            End If

            ' Setting both limits to the current size stops the user from resizing the form. This
            ' runs last, so it is skipped if any query above throws.
            Me.MaximumSize = Me.Size
            Me.MinimumSize = Me.Size
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Each MouseHover and MouseLeave pair switches one picture's cursor to a hand while the
    ''' pointer rests on it and back to the default when it leaves, marking the picture as
    ''' clickable. The handler names do not follow the picture numbers; the Handles clause decides
    ''' which picture each pair serves.
    ''' </summary>
    Private Sub PictureBox1_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C41.MouseHover
        Me.C41.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C41.MouseLeave
        Me.C41.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox2_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C42.MouseHover
        Me.C42.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C42.MouseLeave
        Me.C42.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox3_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C43.MouseHover
        Me.C43.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C43.MouseLeave
        Me.C43.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' This pair serves C44 despite its PictureBox7 name, and the next two pairs likewise serve C45
    ''' and C46.
    ''' </summary>
    Private Sub PictureBox7_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C44.MouseHover
        Me.C44.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox7_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C44.MouseLeave
        Me.C44.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox4_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C45.MouseHover
        Me.C45.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C45.MouseLeave
        Me.C45.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox8_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C46.MouseHover
        Me.C46.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox8_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C46.MouseLeave
        Me.C46.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox5_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C47.MouseHover
        Me.C47.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox5_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C47.MouseLeave
        Me.C47.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox6_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C48.MouseHover
        Me.C48.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox6_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C48.MouseLeave
        Me.C48.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Selects picture C41: it marks the row, highlights the picture and shows its text. The seven
    ''' handlers below repeat these steps for C42 to C48 and differ only in names and literals.
    ''' </summary>
    Sub P17_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles C41.Click
        Try


            ' The database is written only when the checkbox is not yet ticked, so clicking an
            ' already selected picture just redisplays its text.
            If CC41.Checked = False Then
                CC41.Checked = True
                CC41.Visible = True
                ' This write matches by ChkBoxName, while Load reads by ImageName. The row whose
                ' ChkBoxName is 'CC41' must therefore be the one whose ImageName is 'C41' for the
                ' tick to come back on the next load. Setting Checked in code raises no Click
                ' event, so the CC41 handler that clears the mark does not run here.
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC41'")
            End If
            ' After this block exactly one picture has the 3D border, which is how the page shows
            ' the current selection. Every other picture is reset explicitly because any of them
            ' may have been highlighted before.
            C41.BorderStyle = BorderStyle.Fixed3D
            C42.BorderStyle = BorderStyle.None
            C43.BorderStyle = BorderStyle.None
            C44.BorderStyle = BorderStyle.None
            C45.BorderStyle = BorderStyle.None
            C46.BorderStyle = BorderStyle.None
            C47.BorderStyle = BorderStyle.None
            C48.BorderStyle = BorderStyle.None
            ' The heading and text are cleared before the lookup so that, if no row matches, the
            ' page shows blanks instead of the previously selected picture's text.
            lblHdng.Text = ""
            RichTextBox1.Text = ""

            ' Unlike the query in Load, this one does not filter on Stts, so the text appears
            ' whatever the row's mark. Only the first returned row is used.
            executereader("Select * From PalmMaster Where ImageName = 'C41'")
            If MyReader.Read Then
                ' The language comes from the radio button on the PalmMaster parent form at the
                ' moment of the click. Switching language there affects only pictures clicked
                ' afterwards; text already shown stays in its language.
                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish
                    RichTextBox1.Font = fntEnglish
                    ' The English heading gets " :-" appended, while the Hindi heading in the Else
                    ' branch is shown exactly as stored.
                    lblHdng.Text = MyReader.Item("Heading") & " :-"
                    RichTextBox1.Text = MyReader.Item("Desc")
                Else
                    ' The Hindi branch reads the HeadingH and DescH columns and applies fntHindi
                    ' to both controls, so font and text are always switched together.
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
    ''' Repeats the C41 selection steps for C42: it marks the CC42 row only if unticked, highlights
    ''' C42 alone and shows the C42 text.
    ''' </summary>
    Sub P18_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles C42.Click


        Try


            If CC42.Checked = False Then
                CC42.Checked = True
                CC42.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC42'")
            End If
            C42.BorderStyle = BorderStyle.Fixed3D
            C41.BorderStyle = BorderStyle.None
            C43.BorderStyle = BorderStyle.None
            C44.BorderStyle = BorderStyle.None
            C45.BorderStyle = BorderStyle.None
            C46.BorderStyle = BorderStyle.None
            C47.BorderStyle = BorderStyle.None
            C48.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'C42'")
            If MyReader.Read Then
                If PalmMaster.rbEnglish.Checked = True Then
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
    ''' Repeats the selection steps for C43 and its checkbox CC43.
    ''' </summary>
    Sub P19_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles C43.Click
        Try


            If CC43.Checked = False Then
                CC43.Checked = True
                CC43.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC43'")
            End If
            C43.BorderStyle = BorderStyle.Fixed3D
            C42.BorderStyle = BorderStyle.None
            C41.BorderStyle = BorderStyle.None
            C44.BorderStyle = BorderStyle.None
            C45.BorderStyle = BorderStyle.None
            C46.BorderStyle = BorderStyle.None
            C47.BorderStyle = BorderStyle.None
            C48.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'C43'")
            If MyReader.Read Then
                If PalmMaster.rbEnglish.Checked = True Then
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
    ''' Repeats the selection steps for C44 and its checkbox CC44.
    ''' </summary>
    Sub P20_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles C44.Click

        Try


            If CC44.Checked = False Then
                CC44.Checked = True
                CC44.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC44'")
            End If
            C44.BorderStyle = BorderStyle.Fixed3D
            C42.BorderStyle = BorderStyle.None
            C43.BorderStyle = BorderStyle.None
            C41.BorderStyle = BorderStyle.None
            C45.BorderStyle = BorderStyle.None
            C46.BorderStyle = BorderStyle.None
            C47.BorderStyle = BorderStyle.None
            C48.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'C44'")
            If MyReader.Read Then
                If PalmMaster.rbEnglish.Checked = True Then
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
    ''' Repeats the selection steps for C45 and its checkbox CC45.
    ''' </summary>
    Sub P21_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles C45.Click

        Try


            If CC45.Checked = False Then
                CC45.Checked = True
                CC45.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC45'")
            End If
            C45.BorderStyle = BorderStyle.Fixed3D
            C42.BorderStyle = BorderStyle.None
            C43.BorderStyle = BorderStyle.None
            C44.BorderStyle = BorderStyle.None
            C41.BorderStyle = BorderStyle.None
            C46.BorderStyle = BorderStyle.None
            C47.BorderStyle = BorderStyle.None
            C48.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'C45'")
            If MyReader.Read Then
                If PalmMaster.rbEnglish.Checked = True Then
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
    ''' Repeats the selection steps for C46 and its checkbox CC46.
    ''' </summary>
    Sub P22_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles C46.Click
        Try


            If CC46.Checked = False Then
                CC46.Checked = True
                CC46.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC46'")
            End If
            C46.BorderStyle = BorderStyle.Fixed3D
            C42.BorderStyle = BorderStyle.None
            C43.BorderStyle = BorderStyle.None
            C44.BorderStyle = BorderStyle.None
            C45.BorderStyle = BorderStyle.None
            C41.BorderStyle = BorderStyle.None
            C47.BorderStyle = BorderStyle.None
            C48.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'C46'")
            If MyReader.Read Then
                If PalmMaster.rbEnglish.Checked = True Then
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
    ''' Repeats the selection steps for C47 and its checkbox CC47.
    ''' </summary>
    Sub P23_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles C47.Click

        Try


            If CC47.Checked = False Then
                CC47.Checked = True
                CC47.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC47'")
            End If
            C47.BorderStyle = BorderStyle.Fixed3D
            C42.BorderStyle = BorderStyle.None
            C43.BorderStyle = BorderStyle.None
            C44.BorderStyle = BorderStyle.None
            C45.BorderStyle = BorderStyle.None
            C46.BorderStyle = BorderStyle.None
            C41.BorderStyle = BorderStyle.None
            C48.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'C47'")
            If MyReader.Read Then
                If PalmMaster.rbEnglish.Checked = True Then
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
    ''' Repeats the selection steps for C48, the last of the eight pictures.
    ''' </summary>
    Sub P24_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles C48.Click

        Try


            If CC48.Checked = False Then
                CC48.Checked = True
                CC48.Visible = True
                ' Example: with CC48 unticked, a click on C48 sets Stts to yes for the CC48 row.
                ' The next Load then finds ImageName 'C48' with Stts = Yes and shows CC48 ticked.
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC48'")
            End If
            C48.BorderStyle = BorderStyle.Fixed3D
            C42.BorderStyle = BorderStyle.None
            C43.BorderStyle = BorderStyle.None
            C44.BorderStyle = BorderStyle.None
            C45.BorderStyle = BorderStyle.None
            C46.BorderStyle = BorderStyle.None
            C47.BorderStyle = BorderStyle.None
            C41.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'C48'")
            If MyReader.Read Then
                If PalmMaster.rbEnglish.Checked = True Then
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
    ''' Leaves the page and, after confirmation, discards every selection, in contrast to the
    ''' previous and next buttons.
    ''' </summary>
    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        Try
            ' MsgBox returns the button pressed. With the YesNo style only Yes or No can come
            ' back, and only Yes changes anything.
            Dim answer As String = MsgBox("If You Close This Page, All Selected Yog Lines Will Be Cancelled. Do You Wish To Exit This Page ?", MsgBoxStyle.YesNo)
            If answer = vbYes Then
                ' The LIKE pattern 'C%' matches every row whose ImageName begins with C, not just
                ' C41 to C48, so any such row is reset as well.
                executereader("update PalmMaster Set Stts=No Where ImageName like 'C%'")
                ' The form closes only after the reset. If the update throws, the catch shows the
                ' message and the form stays open.
                Me.Close()
            ElseIf answer = vbNo Then
                ' Choosing No leaves both the database and the form unchanged.
                Exit Sub
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Deselects C41: it hides the checkbox, clears the shown text and the picture's border, and
    ''' writes Stts = No for the row whose ChkBoxName is 'CC41'. It is bound to Click rather than
    ''' CheckedChanged, so code elsewhere that sets Checked does not trigger it. The handlers below
    ''' do the same for CC42 to CC48.
    ''' </summary>
    Private Sub CS41_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC41.Click
        Try
            ' Checked is forced to False whatever the click toggled it to, and the box is hidden.
            ' It can only be ticked again by clicking picture C41.
            CC41.Visible = False
            CC41.Checked = False
            ' Only C41 loses its border, but the heading and text box are cleared whichever
            ' picture's text they were showing.
            lblHdng.Text = ""
            C41.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            ' Example: after this update, Load's query for ImageName 'C41' with Stts = Yes finds
            ' no row, so CC41 starts hidden the next time the page opens.
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC41'")


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
    
    ''' <summary>
    ''' Same deselection for CC42: it hides and unticks the box, clears the text and the C42 border,
    ''' and sets Stts to No.
    ''' </summary>
    Private Sub CS42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC42.Click

        Try
            CC42.Visible = False
            CC42.Checked = False
            lblHdng.Text = ""
            C42.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC42'")


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Same deselection for CC43 and picture C43.
    ''' </summary>
    Private Sub CS43_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC43.Click

        Try
            CC43.Visible = False
            CC43.Checked = False
            lblHdng.Text = ""
            C43.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC43'")


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Same deselection for CC44 and picture C44.
    ''' </summary>
    Private Sub CS44_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC44.Click

        Try
            CC44.Visible = False
            CC44.Checked = False
            lblHdng.Text = ""
            C44.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC44'")


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Same deselection for CC45 and picture C45.
    ''' </summary>
    Private Sub CS45_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC45.Click
        Try
            CC45.Visible = False
            CC45.Checked = False
            lblHdng.Text = ""
            C45.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC45'")


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Same deselection for CC46 and picture C46.
    ''' </summary>
    Private Sub CS46_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC46.Click
        Try
            CC46.Visible = False
            CC46.Checked = False
            lblHdng.Text = ""
            C46.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC46'")


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Same deselection for CC47 and picture C47.
    ''' </summary>
    Private Sub CS47_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC47.Click
        Try
            CC47.Visible = False
            CC47.Checked = False
            lblHdng.Text = ""
            C47.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC47'")


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Same deselection for CC48 and picture C48, the last checkbox on the page.
    ''' </summary>
    Private Sub CS48_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC48.Click
        Try
            CC48.Visible = False
            CC48.Checked = False
            lblHdng.Text = ""
            C48.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            ' Once this row is set to No, C48 can only be reselected through its picture, which
            ' writes yes again.
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC48'")


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

  
End Class
