''' <summary>
''' Shows eight pictures, C177 to C184, each paired with a checkbox, CC177 to CC184, and keeps each
''' pair in step with the Stts column of its PalmMaster row. On load, a checkbox is checked and
''' visible only when its row already has Stts Yes, so a visible checkbox marks a selected line.
''' Clicking a picture marks its row Yes, highlights that picture alone, and fills the heading label
''' and rich text box from the row's English or Hindi columns. Clicking a visible checkbox undoes
''' the selection and hides the checkbox. Previous and next switch to Yog22 and Yog24 in the
''' PalmMaster MDI parent without touching Stts. Close, after a Yes answer, resets every row whose
''' ImageName starts with C. Each handler calls executereader and then reads the shared MyReader
''' straight away.
''' </summary>
Public Class Yog23
    ''' <summary>
    ''' Goes back to Yog22 and leaves every Stts value as it is. Selections made here are stored in
    ''' the table, so they are shown again when this form loads next time.
    ''' </summary>
    Private Sub BtnPrv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrv.Click
        Try
            ' The next form is parented and shown before this one closes. If showing it throws,
            ' the Catch reports the message and this form stays open, because Me.Close is never
            ' reached.
            Yog22.MdiParent = PalmMaster
            Yog22.Show()
            Yog22.Focus()
            ' Closing here does not run the reset in BtnClose_Click. Only the close button clears
            ' the selections.
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Goes forward to Yog24 in the same order as BtnPrv_Click. Yog24 is given the MDI parent and
    ''' shown before this form closes.
    ''' </summary>
    Private Sub btnNxt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNxt.Click
        Try
            Yog24.MdiParent = PalmMaster
            Yog24.Show()
            Yog24.Focus()
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Restores each checkbox from the database with eight queries of the same shape, one per image
    ''' name. Checked and Visible are always set together, so a checkbox is either checked and shown
    ''' or unchecked and hidden. For example, if a row with ImageName 'C179' has Stts Yes, CC179
    ''' appears ticked; if no such row exists, CC179 is hidden.
    ''' </summary>
    Private Sub Yog23_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Only whether any row comes back matters. The ID value itself is never read.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C177'")

            ' Read returns False when no row matches. Both a missing row and a row marked No
            ' therefore lead to the Else branch.
            If MyReader.Read Then
                CC177.Checked = True
                CC177.Visible = True
            Else
                CC177.Visible = False
                CC177.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C178'")

            If MyReader.Read Then
                CC178.Checked = True
                CC178.Visible = True
            Else
                CC178.Visible = False
                CC178.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C179'")

            If MyReader.Read Then
                CC179.Checked = True
                CC179.Visible = True
            Else
                CC179.Visible = False
                CC179.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C180'")

            If MyReader.Read Then
                CC180.Checked = True
                CC180.Visible = True
            Else
                CC180.Visible = False
                CC180.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C181'")

            If MyReader.Read Then
                CC181.Checked = True
                CC181.Visible = True
            Else
                CC181.Visible = False
                CC181.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C182'")

            If MyReader.Read Then
                CC182.Checked = True
                CC182.Visible = True
            Else
                CC182.Visible = False
                CC182.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C183'")

            If MyReader.Read Then
                CC183.Checked = True
                CC183.Visible = True
            Else
                CC183.Visible = False
                CC183.Checked = False
            End If


            ' The same test as above, for the last of the eight pictures. Adding a picture to this
            ' page means adding another block like this one, plus a click, hover and checkbox
            ' handler for it.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C184'")

            If MyReader.Read Then
                CC184.Checked = True
                CC184.Visible = True
            Else
                CC184.Visible = False
                CC184.Checked = False
            End If


            ' Setting the maximum and minimum to the current size stops the user from resizing the
            ' form. This happens only if every query above succeeded, because an exception jumps
            ' to the Catch first.
            Me.MaximumSize = Me.Size
            Me.MinimumSize = Me.Size


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' The hover and leave handlers for all eight pictures switch the picture's cursor between Hand
    ''' and Default to show that it can be clicked. Each handler is wired to one picture through its
    ''' Handles clause, whatever its own name says.
    ''' </summary>
    Private Sub PictureBox1_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C177.MouseHover
        C177.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C177.MouseLeave
        C177.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox2_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C178.MouseHover
        C178.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C178.MouseLeave
        C178.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox3_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C179.MouseHover
        C179.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C179.MouseLeave
        C179.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox7_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C180.MouseHover
        C180.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox7_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C180.MouseLeave
        C180.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox4_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C181.MouseHover
        C181.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C181.MouseLeave
        C181.Cursor = Cursors.Default
    End Sub


    Private Sub PictureBox8_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C182.MouseHover
        C182.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox8_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C182.MouseLeave
        C182.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox5_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C183.MouseHover
        C183.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox5_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C183.MouseLeave
        C183.Cursor = Cursors.Default
    End Sub


    Private Sub PictureBox6_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C184.MouseHover
        C184.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox6_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C184.MouseLeave
        C184.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Selects picture C177 and shows its text. The seven handlers that follow repeat these steps
    ''' for C178 to C184, changing only the control names and the image name in the queries.
    ''' </summary>
    Sub P17_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles C177.Click
        Try
            ' The update runs only when the checkbox is not yet checked. Clicking an already
            ' selected picture just shows its text again, without writing to the database.
            If CC177.Checked = False Then
                CC177.Checked = True
                CC177.Visible = True
                ' This update finds the row by ChkBoxName, while Load and the text lookup below
                ' find it by ImageName. Both columns must point to the same row for the checkbox
                ' and the text to stay in step.
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC177'")
            End If
            ' Exactly one picture gets the 3D border and the other seven are set to None. This way
            ' the highlight always follows the picture clicked last.
            C177.BorderStyle = BorderStyle.Fixed3D
            C178.BorderStyle = BorderStyle.None
            C179.BorderStyle = BorderStyle.None
            C180.BorderStyle = BorderStyle.None
            C181.BorderStyle = BorderStyle.None
            C182.BorderStyle = BorderStyle.None
            C183.BorderStyle = BorderStyle.None
            C184.BorderStyle = BorderStyle.None
            ' The text is cleared before the lookup. If no row has this ImageName, the label and
            ' box stay empty instead of keeping the previous picture's text.
            lblHdng.Text = ""
            RichTextBox1.Text = ""

            ' This lookup does not filter on Stts. It runs after the update above, so it finds the
            ' row whatever its selection state.
            executereader("Select * From PalmMaster Where ImageName = 'C177'")
            If MyReader.Read Then
                ' The language is read from the PalmMaster form's rbEnglish at click time. Text
                ' already shown does not change when the language is switched; the picture has to
                ' be clicked again.
                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish
                    RichTextBox1.Font = fntEnglish
                    ' Only the English heading gets " :-" appended. The Hindi heading in the Else
                    ' branch is shown as stored.
                    lblHdng.Text = MyReader("Heading") & " :-"
                    RichTextBox1.Text = MyReader("Desc")
                Else
                    ' Any state other than rbEnglish checked uses the Hindi font and the HeadingH
                    ' and DescH columns.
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
    ''' Same steps as P17_Click for picture C178 and checkbox CC178. C178 gets the 3D border and
    ''' C177 loses it.
    ''' </summary>
    Sub P18_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles C178.Click
        Try
            If CC178.Checked = False Then
                CC178.Checked = True
                CC178.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC178'")
            End If
            C178.BorderStyle = BorderStyle.Fixed3D
            C177.BorderStyle = BorderStyle.None
            C179.BorderStyle = BorderStyle.None
            C180.BorderStyle = BorderStyle.None
            C181.BorderStyle = BorderStyle.None
            C182.BorderStyle = BorderStyle.None
            C183.BorderStyle = BorderStyle.None
            C184.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'C178'")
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
    ''' Same steps as P17_Click for picture C179 and checkbox CC179.
    ''' </summary>
    Sub P19_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles C179.Click
        Try
            If CC179.Checked = False Then
                CC179.Checked = True
                CC179.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC179'")
            End If
            C179.BorderStyle = BorderStyle.Fixed3D
            C178.BorderStyle = BorderStyle.None
            C177.BorderStyle = BorderStyle.None
            C180.BorderStyle = BorderStyle.None
            C181.BorderStyle = BorderStyle.None
            C182.BorderStyle = BorderStyle.None
            C183.BorderStyle = BorderStyle.None
            C184.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'C179'")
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
    ''' Same steps as P17_Click for picture C180 and checkbox CC180.
    ''' </summary>
    Sub P20_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles C180.Click
        Try
            If CC180.Checked = False Then
                CC180.Checked = True
                CC180.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC180'")
            End If
            C180.BorderStyle = BorderStyle.Fixed3D
            C178.BorderStyle = BorderStyle.None
            C179.BorderStyle = BorderStyle.None
            C177.BorderStyle = BorderStyle.None
            C181.BorderStyle = BorderStyle.None
            C182.BorderStyle = BorderStyle.None
            C183.BorderStyle = BorderStyle.None
            C184.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'C180'")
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
    ''' Same steps as P17_Click for picture C181 and checkbox CC181.
    ''' </summary>
    Sub P21_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles C181.Click
        Try
            If CC181.Checked = False Then
                CC181.Checked = True
                CC181.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC181'")
            End If
            C181.BorderStyle = BorderStyle.Fixed3D
            C178.BorderStyle = BorderStyle.None
            C179.BorderStyle = BorderStyle.None
            C180.BorderStyle = BorderStyle.None
            C177.BorderStyle = BorderStyle.None
            C182.BorderStyle = BorderStyle.None
            C183.BorderStyle = BorderStyle.None
            C184.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'C181'")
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
    ''' Same steps as P17_Click for picture C182 and checkbox CC182. Unlike the earlier picture
    ''' handlers, this one and the two after it are Public.
    ''' </summary>
    Public Sub P22_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles C182.Click
        Try
            If CC182.Checked = False Then
                CC182.Checked = True
                CC182.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC182'")
            End If
            C182.BorderStyle = BorderStyle.Fixed3D
            C178.BorderStyle = BorderStyle.None
            C179.BorderStyle = BorderStyle.None
            C180.BorderStyle = BorderStyle.None
            C181.BorderStyle = BorderStyle.None
            C177.BorderStyle = BorderStyle.None
            C183.BorderStyle = BorderStyle.None
            C184.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'C182'")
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
    ''' Same steps as P17_Click for picture C183 and checkbox CC183.
    ''' </summary>
    Public Sub P23_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles C183.Click
        Try
            If CC183.Checked = False Then
                CC183.Checked = True
                CC183.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC183'")
            End If
            C183.BorderStyle = BorderStyle.Fixed3D
            C178.BorderStyle = BorderStyle.None
            C179.BorderStyle = BorderStyle.None
            C180.BorderStyle = BorderStyle.None
            C181.BorderStyle = BorderStyle.None
            C182.BorderStyle = BorderStyle.None
            C177.BorderStyle = BorderStyle.None
            C184.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'C183'")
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
    ''' Same steps as P17_Click for picture C184, the last picture on this page.
    ''' </summary>
    Public Sub P24_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles C184.Click
        Try
            If CC184.Checked = False Then
                CC184.Checked = True
                CC184.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC184'")
            End If
            C184.BorderStyle = BorderStyle.Fixed3D
            C178.BorderStyle = BorderStyle.None
            C179.BorderStyle = BorderStyle.None
            C180.BorderStyle = BorderStyle.None
            C181.BorderStyle = BorderStyle.None
            C182.BorderStyle = BorderStyle.None
            C183.BorderStyle = BorderStyle.None
            C177.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'C184'")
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
    ''' Leaving through this button cancels every selection, but only if the user confirms.
    ''' Answering No returns without closing and without changing the database.
    ''' </summary>
    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        Try
            ' MsgBox returns the chosen button. The result is stored in a String and then compared
            ' with vbYes and vbNo below.
            Dim answer As String = MsgBox("If You Close This Page, All Selected Yog Lines Will Be Cancelled. Do You Wish To Exit This Page ?", MsgBoxStyle.YesNo)
            If answer = vbYes Then
                ' The pattern 'C%' resets every row whose ImageName starts with C. This can
                ' include rows beyond the eight pictures shown here. The table is updated before
                ' the form closes.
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
    ''' Unselects line C177 when its visible checkbox is clicked. The checkbox handlers that follow
    ''' do the same for CC178 to CC184.
    ''' </summary>
    Private Sub CS33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC177.Click
        Try
            ' Hiding the checkbox keeps the rule that only selected lines show a checkbox. The box
            ' can be shown again only by clicking its picture.
            CC177.Visible = False
            CC177.Checked = False
            ' The heading and description are cleared even if they belong to a different picture
            ' that was clicked later. Only this picture's own border is removed, so another
            ' picture's highlight stays.
            lblHdng.Text = ""
            C177.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            ' The row is found by ChkBoxName, the same column the picture click handler uses when
            ' it sets Stts to Yes.
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC177'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same steps as CS33_Click for checkbox CC178 and picture C178.
    ''' </summary>
    Private Sub CS34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC178.Click
        Try
            CC178.Visible = False
            CC178.Checked = False
            lblHdng.Text = ""
            C178.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC178'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same steps as CS33_Click for checkbox CC179 and picture C179.
    ''' </summary>
    Private Sub CS35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC179.Click
        Try
            CC179.Visible = False
            CC179.Checked = False
            lblHdng.Text = ""
            C179.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC179'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same steps as CS33_Click for checkbox CC180 and picture C180.
    ''' </summary>
    Private Sub CS36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC180.Click
        Try
            CC180.Visible = False
            CC180.Checked = False
            lblHdng.Text = ""
            C180.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC180'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same steps as CS33_Click for checkbox CC181 and picture C181.
    ''' </summary>
    Private Sub CS37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC181.Click
        Try
            CC181.Visible = False
            CC181.Checked = False
            lblHdng.Text = ""
            C181.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC181'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same steps as CS33_Click for checkbox CC182 and picture C182.
    ''' </summary>
    Private Sub CS38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC182.Click
        Try
            CC182.Visible = False
            CC182.Checked = False
            lblHdng.Text = ""
            C182.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC182'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same steps as CS33_Click for checkbox CC183 and picture C183.
    ''' </summary>
    Private Sub CS39_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC183.Click
        Try
            CC183.Visible = False
            CC183.Checked = False
            lblHdng.Text = ""
            C183.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC183'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same steps as CS33_Click for checkbox CC184 and picture C184, the last pair on this page.
    ''' </summary>
    Private Sub CS40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC184.Click
        Try
            CC184.Visible = False
            CC184.Checked = False
            lblHdng.Text = ""
            C184.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC184'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
