''' <summary>
''' Shows eight images, C193 to C200, each paired with a checkbox, CC193 to CC200, that marks
''' whether its PalmMaster row has Stts set to Yes. Load rebuilds the checkboxes from the database.
''' Clicking an image selects it, stores Stts=Yes, outlines it and shows its text in English or
''' Hindi as PalmMaster.rbEnglish decides. Clicking a checkbox deselects that image. Every query
''' goes through executereader and is read back from the shared MyReader, so each call replaces the
''' previous result. Prev and Next swap this form for Yog24 or yog26 inside PalmMaster and keep
''' stored selections, while Close clears them.
''' </summary>
Public Class Yog25
    ''' <summary>
    ''' Moves back to Yog24 without touching any Stts values, so the selections stay in the database
    ''' and Load reads them back when this page is opened again.
    ''' </summary>
    Private Sub BtnPrv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrv.Click
        Try
            ' The parent is set before Show so the form opens as an MDI child inside the
            ' PalmMaster window and not as a separate top-level window.
            Yog24.MdiParent = PalmMaster
            Yog24.Show()
            Yog24.Focus()
            ' Closing comes last, after the other form is already shown and focused; if Show or
            ' Focus throws, Close is skipped, the catch reports the message and this form stays
            ' open.
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The same hand-off as the Prev button, but forward to yog26; stored selections likewise
    ''' survive the move.
    ''' </summary>
    Private Sub btnNxt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNxt.Click
        Try
            ' If yog26 cannot be shown, the exception skips Me.Close, so the user stays on this
            ' page with its state unchanged.
            yog26.MdiParent = PalmMaster
            yog26.Show()
            yog26.Focus()
            Me.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Each of the eight blocks asks whether the image's row has Stts = Yes. If a row comes back,
    ''' the checkbox is made checked and visible; if none does, it is hidden and unchecked. An
    ''' unselected image therefore never shows a checkbox on load.
    ''' </summary>
    Private Sub Yog25_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' This lookup filters on ImageName, while the click handlers write by ChkBoxName. A
            ' selection only survives a reload when the row whose ImageName is 'C193' also has
            ' ChkBoxName 'CC193'.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C193'")
            ' Read is True when at least one matching row exists; the ID value itself is never
            ' used, only the presence of a row.
            If MyReader.Read Then
                CC193.Checked = True
                CC193.Visible = True
            Else
                CC193.Visible = False
                CC193.Checked = False
            End If
            ' Each block reissues executereader before reading, because MyReader only ever holds
            ' the most recent query's rows.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C194'")
            If MyReader.Read Then
                CC194.Checked = True
                CC194.Visible = True
            Else
                CC194.Visible = False
                CC194.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C195'")
            If MyReader.Read Then
                CC195.Checked = True
                CC195.Visible = True
            Else
                CC195.Visible = False
                CC195.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C196'")
            If MyReader.Read Then
                CC196.Checked = True
                CC196.Visible = True
            Else
                CC196.Visible = False
                CC196.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C197'")
            If MyReader.Read Then
                CC197.Checked = True
                CC197.Visible = True
            Else
                CC197.Visible = False
                CC197.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C198'")
            If MyReader.Read Then
                CC198.Checked = True
                CC198.Visible = True
            Else
                CC198.Visible = False
                CC198.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C199'")
            If MyReader.Read Then
                CC199.Checked = True
                CC199.Visible = True
            Else
                CC199.Visible = False
                CC199.Checked = False
            End If
            ' The last of the eight checks; a query failure at any earlier block jumps to the
            ' catch and leaves the later checkboxes in their designer state.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C200'")
            If MyReader.Read Then
                CC200.Checked = True
                CC200.Visible = True
            Else
                CC200.Visible = False
                CC200.Checked = False
            End If

            ' Pinning both size limits to the current size stops the user from resizing the form.
            ' Because this comes after the queries inside the Try, a database error leaves the
            ' form resizable.
            Me.MaximumSize = Me.Size
            Me.MinimumSize = Me.Size
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The hover and leave handlers swap the cursor so each image reads as clickable. The
    ''' PictureBox numbers in the handler names do not follow the image numbers; only the Handles
    ''' clause decides which image each handler serves.
    ''' </summary>
    Private Sub PictureBox1_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C193.MouseHover
        C193.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' Leaving the image restores the default cursor, so the hand shows only while the pointer is
    ''' over C193.
    ''' </summary>
    Private Sub PictureBox1_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C193.MouseLeave
        C193.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox2_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C194.MouseHover
        C194.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox2_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C194.MouseLeave
        C194.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox3_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C195.MouseHover
        C195.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox3_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C195.MouseLeave
        C195.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' PictureBox7 serves C196 and PictureBox8 below serves C198, so the names run out of numeric
    ''' order.
    ''' </summary>
    Private Sub PictureBox7_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C196.MouseHover
        C196.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox7_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C196.MouseLeave
        C196.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox4_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C197.MouseHover
        C197.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox4_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C197.MouseLeave
        C197.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox8_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C198.MouseHover
        C198.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox8_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C198.MouseLeave
        C198.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox5_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C199.MouseHover
        C199.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox5_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C199.MouseLeave
        C199.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' The C200 pair closes the set; each of the eight images has exactly one hover and one leave
    ''' handler.
    ''' </summary>
    Private Sub PictureBox6_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C200.MouseHover
        C200.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox6_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C200.MouseLeave
        C200.Cursor = Cursors.Default
    End Sub


    ''' <summary>
    ''' Selects C193: marks it chosen if it is not already, outlines it alone, then loads its
    ''' heading and description. The seven handlers that follow repeat this with their own image
    ''' number.
    ''' </summary>
    Sub P17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C193.Click
        Try
            ' The database write runs only on the first selection. Clicking an already checked
            ' image just redisplays its text without writing again.
            If Not CC193.Checked Then
                CC193.Checked = True
                CC193.Visible = True
                ' The Stts write is what Load later reads to restore the checkbox. It is keyed by
                ' ChkBoxName, so it relies on the row pairing noted in Load.
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC193'")
            End If
            ' Setting Fixed3D here and None on the other seven keeps at most one image outlined,
            ' which marks the image the text below belongs to.
            C193.BorderStyle = BorderStyle.Fixed3D
            C194.BorderStyle = BorderStyle.None
            C195.BorderStyle = BorderStyle.None
            C196.BorderStyle = BorderStyle.None
            C197.BorderStyle = BorderStyle.None
            C198.BorderStyle = BorderStyle.None
            C199.BorderStyle = BorderStyle.None
            C200.BorderStyle = BorderStyle.None

            ' The panel is cleared first, so when no row matches the text stays blank instead of
            ' still showing the previously clicked image.
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            ' Select * brings back both the English and Hindi columns, and the branch below picks
            ' one pair. Only the first matching row is used.
            executereader("Select * From PalmMaster Where ImageName = 'C193'")
            If MyReader.Read Then
                ' The language is read from the radio button on the PalmMaster parent form at the
                ' moment of each click. Changing the language later does not refresh text that is
                ' already shown until an image is clicked again.
                If PalmMaster.rbEnglish.Checked Then
                    lblHdng.Font = fntEnglish
                    RichTextBox1.Font = fntEnglish
                    ' Only the English heading gets " :-" appended, so a Heading of "Line" shows
                    ' as "Line :-"; the Hindi heading below is shown exactly as stored.
                    lblHdng.Text = MyReader.Item("Heading") & " :-"
                    RichTextBox1.Text = MyReader.Item("Desc")
                Else
                    ' fntHindi and fntEnglish are applied to both the label and the text box, so
                    ' heading and description always share one font.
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
    ''' Selects C194 by the same steps as the C193 handler; only the image and checkbox names and
    ''' the literal in each query change.
    ''' </summary>
    Sub P18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C194.Click
        Try
            If Not CC194.Checked Then
                CC194.Checked = True
                CC194.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC194'")
            End If
            C194.BorderStyle = BorderStyle.Fixed3D
            ' The other seven borders are reset in a different order in each handler; since all
            ' are set to None, the order has no effect.
            C193.BorderStyle = BorderStyle.None
            C195.BorderStyle = BorderStyle.None
            C196.BorderStyle = BorderStyle.None
            C197.BorderStyle = BorderStyle.None
            C198.BorderStyle = BorderStyle.None
            C199.BorderStyle = BorderStyle.None
            C200.BorderStyle = BorderStyle.None

            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'C194'")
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
    ''' Selects C195; a row missing for 'C195' leaves the panel empty but still outlines the image
    ''' and stores Stts=Yes.
    ''' </summary>
    Sub P19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C195.Click
        Try
            If Not CC195.Checked Then
                CC195.Checked = True
                CC195.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC195'")
            End If
            C195.BorderStyle = BorderStyle.Fixed3D
            C194.BorderStyle = BorderStyle.None
            C193.BorderStyle = BorderStyle.None
            C196.BorderStyle = BorderStyle.None
            C197.BorderStyle = BorderStyle.None
            C198.BorderStyle = BorderStyle.None
            C199.BorderStyle = BorderStyle.None
            C200.BorderStyle = BorderStyle.None

            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'C195'")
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
    ''' Selects C196 with the same flow; the checkbox becomes visible here even if Load had hidden
    ''' it.
    ''' </summary>
    Sub P20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C196.Click
        Try
            If Not CC196.Checked Then
                CC196.Checked = True
                CC196.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC196'")
            End If
            C196.BorderStyle = BorderStyle.Fixed3D
            C194.BorderStyle = BorderStyle.None
            C195.BorderStyle = BorderStyle.None
            C193.BorderStyle = BorderStyle.None
            C197.BorderStyle = BorderStyle.None
            C198.BorderStyle = BorderStyle.None
            C199.BorderStyle = BorderStyle.None
            C200.BorderStyle = BorderStyle.None


            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'C196'")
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
    ''' Selects C197; like the others, it never clears other selections, so several images can be
    ''' checked at once while only one is outlined.
    ''' </summary>
    Sub P21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C197.Click
        Try
            If Not CC197.Checked Then
                CC197.Checked = True
                CC197.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC197'")
            End If
            C197.BorderStyle = BorderStyle.Fixed3D
            C194.BorderStyle = BorderStyle.None
            C195.BorderStyle = BorderStyle.None
            C196.BorderStyle = BorderStyle.None
            C193.BorderStyle = BorderStyle.None
            C198.BorderStyle = BorderStyle.None
            C199.BorderStyle = BorderStyle.None
            C200.BorderStyle = BorderStyle.None

            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'C197'")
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
    ''' Selects C198 with the same steps.
    ''' </summary>
    Sub P22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C198.Click
        Try
            If Not CC198.Checked Then
                CC198.Checked = True
                CC198.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC198'")
            End If
            C198.BorderStyle = BorderStyle.Fixed3D
            C194.BorderStyle = BorderStyle.None
            C195.BorderStyle = BorderStyle.None
            C196.BorderStyle = BorderStyle.None
            C197.BorderStyle = BorderStyle.None
            C193.BorderStyle = BorderStyle.None
            C199.BorderStyle = BorderStyle.None
            C200.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            ' If this query throws, the catch shows the message after the panel has already been
            ' cleared, so the text area stays empty.
            executereader("Select * From PalmMaster Where ImageName = 'C198'")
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
    ''' Selects C199 with the same steps.
    ''' </summary>
    Sub P23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C199.Click
        Try
            If Not CC199.Checked Then
                CC199.Checked = True
                CC199.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC199'")
            End If
            C199.BorderStyle = BorderStyle.Fixed3D
            C194.BorderStyle = BorderStyle.None
            C195.BorderStyle = BorderStyle.None
            C196.BorderStyle = BorderStyle.None
            C197.BorderStyle = BorderStyle.None
            C198.BorderStyle = BorderStyle.None
            C193.BorderStyle = BorderStyle.None
            C200.BorderStyle = BorderStyle.None

            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'C199'")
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
    ''' Selects C200, the last image on the page, with the same steps.
    ''' </summary>
    Sub P24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C200.Click
        Try
            If Not CC200.Checked Then
                CC200.Checked = True
                CC200.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC200'")
            End If
            C200.BorderStyle = BorderStyle.Fixed3D
            C194.BorderStyle = BorderStyle.None
            C195.BorderStyle = BorderStyle.None
            C196.BorderStyle = BorderStyle.None
            C197.BorderStyle = BorderStyle.None
            C198.BorderStyle = BorderStyle.None
            C199.BorderStyle = BorderStyle.None
            C193.BorderStyle = BorderStyle.None

            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'C200'")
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
    ''' Asks for confirmation because closing through this button, unlike Prev or Next, discards the
    ''' stored selections.
    ''' </summary>
    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        Dim answer As String
        Try
            answer = MsgBox("If You Close This Page, All Selected Yog Lines Will Be Cancelled. Do You Wish To Exit This Page ?", MsgBoxStyle.YesNo)
            ' Any answer other than Yes or No cannot come from a YesNo box, so these two branches
            ' cover every outcome.
            If answer = MsgBoxResult.Yes Then
                ' The LIKE 'C%' filter clears Stts on every row whose ImageName starts with C, not
                ' only C193 to C200, so any such rows outside this page are reset as well.
                executereader("update PalmMaster Set Stts=No Where ImageName like 'C%'")
                ' Close runs only after the update returns; if the update throws, the form stays
                ' open and the stored selections remain.
                Me.Close()
            ElseIf answer = MsgBoxResult.No Then
                ' Choosing No leaves both the database and the form untouched.
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Deselects C193 when its checkbox is clicked: the box is hidden and unchecked, the text panel
    ''' and the image outline are cleared, and Stts=No is stored. Because the box is now hidden,
    ''' clicking the image again is the only way to reselect it.
    ''' </summary>
    Private Sub CS1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC193.Click
        Try
            ' Hiding the box comes before unchecking it, and Checked is set to False explicitly,
            ' so the result does not depend on how the click itself toggled the box.
            CC193.Visible = False
            CC193.Checked = False
            ' The panel is cleared even when it is showing another image's text, not just this
            ' one's.
            lblHdng.Text = ""
            C193.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            ' The write follows the screen reset, so a failing update leaves the box hidden while
            ' the stored Stts stays Yes. The next Load then shows the box again.
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC193'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Deselects C194 by the same steps as the CC193 handler.
    ''' </summary>
    Private Sub CS2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC194.Click
        Try
            CC194.Visible = False
            CC194.Checked = False
            lblHdng.Text = ""
            C194.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC194'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Deselects C195 by the same steps.
    ''' </summary>
    Private Sub CS3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC195.Click
        Try
            CC195.Visible = False
            CC195.Checked = False
            lblHdng.Text = ""
            C195.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC195'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Deselects C196 by the same steps.
    ''' </summary>
    Private Sub CS4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC196.Click
        Try
            CC196.Visible = False
            CC196.Checked = False
            lblHdng.Text = ""
            C196.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC196'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Deselects C197 by the same steps.
    ''' </summary>
    Private Sub CS5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC197.Click
        Try
            CC197.Visible = False
            CC197.Checked = False
            lblHdng.Text = ""
            C197.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC197'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Deselects C198 by the same steps.
    ''' </summary>
    Private Sub CS6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC198.Click
        Try
            CC198.Visible = False
            CC198.Checked = False
            lblHdng.Text = ""
            C198.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC198'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Deselects C199 by the same steps.
    ''' </summary>
    Private Sub CS7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC199.Click
        Try
            CC199.Visible = False
            CC199.Checked = False
            lblHdng.Text = ""
            C199.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC199'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Deselects C200, the last checkbox; after this, the eight handler pairs cover every image and
    ''' checkbox on the page.
    ''' </summary>
    Private Sub CS8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC200.Click
        Try
            CC200.Visible = False
            CC200.Checked = False
            lblHdng.Text = ""
            C200.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC200'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub


End Class
