' A WinForms child page lets the user pick up to eight palm images (C89 to C96) and stores each
' pick as a Stts flag in the PalmMaster table. On load, each check box is shown and ticked only
' when its image's row already has Stts = Yes, so picks made earlier survive moving between pages.
' Clicking an image marks it selected, flags it in the table, frames it and shows its heading and
' description in English or Hindi. Clicking a ticked box clears that one pick, and the close
' button clears every C-prefixed pick. Every query goes through executereader, and each result is
' then read from MyReader, so each Read must follow its own query.
Imports System.Data.OleDb

''' <summary>
''' One page of a chain of forms; the previous and next buttons move to Yog11 and Yog13, and
''' selection state lives in the database rather than in fields of this form.
''' </summary>
Public Class Yog12
    ''' <summary>
    ''' Goes back to the previous page without touching any Stts flags, so picks made here stay
    ''' stored and reappear when this page is loaded again.
    ''' </summary>
    Private Sub BtnPrv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrv.Click
        Try
            ' Yog11 is used through its default form instance, and setting MdiParent to the
            ' PalmMaster main form makes it open inside that window like this page.
            Yog11.MdiParent = PalmMaster
            Yog11.Show()
            Yog11.Focus()
            ' The page is closed only after the next form is shown, so the user never sees a gap;
            ' a later visit to this page opens a fresh default instance whose Load rebuilds the
            ' check boxes from the table.
            Me.Close()
        Catch ex As Exception
            ' Any failure in showing or closing is reported in a message box and leaves this page
            ' open.
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Moves on to the next page (Yog13) the same way, again leaving the stored picks untouched.
    ''' </summary>
    Private Sub btnNxt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNxt.Click
        Try
            Yog13.MdiParent = PalmMaster
            Yog13.Show()
            Yog13.Focus()
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the tick state of all eight check boxes from the table, then locks the window size;
    ''' each block handles one image and repeats the same query, read and branch.
    ''' </summary>
    Private Sub Yog12_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Looks for any row of image C89 whose Stts flag is Yes; Yes and No appear as Boolean
            ' literals in the SQL text.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C89'")
            ' Read returns True when the query found at least one matching row, so a single
            ' flagged row is enough to count the image as selected.
            If MyReader.Read Then
                ' A box is visible only while it is ticked, so a visible box always marks a stored
                ' pick that the user can clear by clicking it.
                CC89.Checked = True
                CC89.Visible = True
            Else
                ' With no flagged row the box is hidden as well as unticked, leaving nothing on
                ' screen for an image that is not picked.
                CC89.Visible = False
                CC89.Checked = False
            End If

            ' Same check for image C90; MyReader now holds this new result, so the previous C89
            ' result is no longer read.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C90'")
            If MyReader.Read Then
                CC90.Checked = True
                CC90.Visible = True

            Else
                CC90.Visible = False
                CC90.Checked = False

            End If

            ' Same check for image C91.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C91'")
            If MyReader.Read Then
                CC91.Checked = True
                CC91.Visible = True

            Else
                CC91.Visible = False
                CC91.Checked = False

            End If

            ' Same check for image C92.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C92'")
            If MyReader.Read Then
                CC92.Checked = True
                CC92.Visible = True

            Else
                CC92.Visible = False
                CC92.Checked = False

            End If

            ' Same check for image C93.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C93'")
            If MyReader.Read Then
                CC93.Checked = True
                CC93.Visible = True

            Else
                CC93.Visible = False
                CC93.Checked = False

            End If

            ' Same check for image C94.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C94'")
            If MyReader.Read Then
                CC94.Checked = True
                CC94.Visible = True

            Else
                CC94.Visible = False
                CC94.Checked = False

            End If

            ' Same check for image C95.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C95'")
            If MyReader.Read Then
                CC95.Checked = True
                CC95.Visible = True

            Else
                CC95.Visible = False
                CC95.Checked = False

            End If

            ' Same check for image C96, the last of the eight.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C96'")
            If MyReader.Read Then
                CC96.Checked = True
                CC96.Visible = True

            Else
                CC96.Visible = False
                CC96.Checked = False

            End If
            ' Setting both bounds to the current size stops resizing; for a window of 800 by 600,
            ' both the maximum and minimum become 800 by 600.
            Me.MaximumSize = Me.Size
            Me.MinimumSize = Me.Size

        Catch ex As Exception
            ' A failing query stops the loop at that image, so the boxes after it keep their
            ' designer state.
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The handler names do not match their images; the Handles clause ties this pair to C89, and
    ''' the pairs below follow the same hand-over, default-on-leave pattern.
    ''' </summary>
    Private Sub PictureBox1_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C89.MouseHover
        C89.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' Restores the normal cursor when the pointer leaves C89.
    ''' </summary>
    Private Sub PictureBox1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C89.MouseLeave
        C89.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Hand cursor over C90.
    ''' </summary>
    Private Sub PictureBox2_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C90.MouseHover
        C90.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' Normal cursor after leaving C90.
    ''' </summary>
    Private Sub PictureBox2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C90.MouseLeave
        C90.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Hand cursor over C91.
    ''' </summary>
    Private Sub PictureBox3_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C91.MouseHover
        C91.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' Normal cursor after leaving C91.
    ''' </summary>
    Private Sub PictureBox3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C91.MouseLeave
        C91.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Hand cursor over C92.
    ''' </summary>
    Private Sub PictureBox7_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C92.MouseHover
        C92.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' Normal cursor after leaving C92.
    ''' </summary>
    Private Sub PictureBox7_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C92.MouseLeave
        C92.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Hand cursor over C93.
    ''' </summary>
    Private Sub PictureBox4_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C93.MouseHover
        C93.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' Normal cursor after leaving C93.
    ''' </summary>
    Private Sub PictureBox4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C93.MouseLeave
        C93.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Hand cursor over C94.
    ''' </summary>
    Private Sub PictureBox8_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C94.MouseHover
        C94.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' Normal cursor after leaving C94.
    ''' </summary>
    Private Sub PictureBox8_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C94.MouseLeave
        C94.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Hand cursor over C95.
    ''' </summary>
    Private Sub PictureBox5_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C95.MouseHover
        C95.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' Normal cursor after leaving C95.
    ''' </summary>
    Private Sub PictureBox5_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C95.MouseLeave
        C95.Cursor = Cursors.Default
    End Sub
    ''' <summary>
    ''' Hand cursor over C96.
    ''' </summary>
    Private Sub PictureBox6_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C96.MouseHover
        C96.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' Normal cursor after leaving C96.
    ''' </summary>
    Private Sub PictureBox6_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C96.MouseLeave
        C96.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Selects image C89: flags it in the table if it is not yet ticked, frames it alone, and shows
    ''' its text in the language chosen on the main form.
    ''' </summary>
    Public Sub P17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C89.Click
        Try
            ' The update runs only on the first pick, so clicking an already ticked image just
            ' redisplays its text without writing again.
            If CC89.Checked = False Then
                ' Setting Checked from code does not raise the check box's Click event, so this
                ' does not run the handler that clears the pick.
                CC89.Checked = True
                CC89.Visible = True
                ' The update finds the row by ChkBoxName, but Load and the text lookup find it by
                ' ImageName, so a row must carry both 'CC89' and 'C89' for a pick to be shown
                ' again on the next load.
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC89'")
            End If
            ' Exactly one image carries the raised border at a time; every other image is reset
            ' here, so a later change to the set of images must update all eight lists.
            C89.BorderStyle = BorderStyle.Fixed3D
            C90.BorderStyle = BorderStyle.None
            C91.BorderStyle = BorderStyle.None
            C92.BorderStyle = BorderStyle.None
            C93.BorderStyle = BorderStyle.None
            C94.BorderStyle = BorderStyle.None
            C95.BorderStyle = BorderStyle.None
            C96.BorderStyle = BorderStyle.None
            ' Clearing first means that, when no row matches the image, the heading and text stay
            ' empty instead of showing the previously clicked image.
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            ' Reads the full row of C89 to get both language versions of its heading and
            ' description.
            executereader("Select * From PalmMaster Where ImageName = 'C89'")
            If MyReader.Read Then
                ' The language comes from the English radio button on the main form, read on every
                ' click, so switching language shows up on the next image click.
                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish
                    RichTextBox1.Font = fntEnglish
                    ' Only the English heading gets the trailing " :-" marker; the Hindi branch
                    ' uses the heading as stored.
                    lblHdng.Text = MyReader.Item("Heading") & " :-"
                    RichTextBox1.Text = MyReader.Item("Desc")
                Else
                    ' Both controls switch to the Hindi font before the Hindi text is assigned.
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
    ''' Selects image C90 through the same steps as the C89 handler, keyed on 'CC90' and 'C90'.
    ''' </summary>
    Public Sub P18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C90.Click
        Try
            If CC90.Checked = False Then
                CC90.Checked = True
                CC90.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC90'")
            End If
            C90.BorderStyle = BorderStyle.Fixed3D
            C89.BorderStyle = BorderStyle.None
            C91.BorderStyle = BorderStyle.None
            C92.BorderStyle = BorderStyle.None
            C93.BorderStyle = BorderStyle.None
            C94.BorderStyle = BorderStyle.None
            C95.BorderStyle = BorderStyle.None
            C96.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'C90'")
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
    ''' Selects image C91 the same way, keyed on 'CC91' and 'C91'.
    ''' </summary>
    Public Sub P19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C91.Click
        Try
            If CC91.Checked = False Then
                CC91.Checked = True
                CC91.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC91'")
            End If
            C91.BorderStyle = BorderStyle.Fixed3D
            C90.BorderStyle = BorderStyle.None
            C89.BorderStyle = BorderStyle.None
            C92.BorderStyle = BorderStyle.None
            C93.BorderStyle = BorderStyle.None
            C94.BorderStyle = BorderStyle.None
            C95.BorderStyle = BorderStyle.None
            C96.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'C91'")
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
    ''' Selects image C92 the same way, keyed on 'CC92' and 'C92'.
    ''' </summary>
    Public Sub P20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C92.Click
        Try
            If CC92.Checked = False Then
                CC92.Checked = True
                CC92.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC92'")
            End If
            C92.BorderStyle = BorderStyle.Fixed3D
            C90.BorderStyle = BorderStyle.None
            C91.BorderStyle = BorderStyle.None
            C89.BorderStyle = BorderStyle.None
            C93.BorderStyle = BorderStyle.None
            C94.BorderStyle = BorderStyle.None
            C95.BorderStyle = BorderStyle.None
            C96.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'C92'")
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
    ''' Selects image C93 the same way, keyed on 'CC93' and 'C93'.
    ''' </summary>
    Public Sub P21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C93.Click
        Try
            If CC93.Checked = False Then
                CC93.Checked = True
                CC93.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC93'")
            End If
            C93.BorderStyle = BorderStyle.Fixed3D
            C90.BorderStyle = BorderStyle.None
            C91.BorderStyle = BorderStyle.None
            C92.BorderStyle = BorderStyle.None
            C89.BorderStyle = BorderStyle.None
            C94.BorderStyle = BorderStyle.None
            C95.BorderStyle = BorderStyle.None
            C96.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'C93'")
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
    ''' Selects image C94 the same way, keyed on 'CC94' and 'C94'.
    ''' </summary>
    Public Sub P22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C94.Click
        Try
            If CC94.Checked = False Then
                CC94.Checked = True
                CC94.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC94'")
            End If
            C94.BorderStyle = BorderStyle.Fixed3D
            C90.BorderStyle = BorderStyle.None
            C91.BorderStyle = BorderStyle.None
            C92.BorderStyle = BorderStyle.None
            C93.BorderStyle = BorderStyle.None
            C89.BorderStyle = BorderStyle.None
            C95.BorderStyle = BorderStyle.None
            C96.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'C94'")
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
    ''' Selects image C95 the same way, keyed on 'CC95' and 'C95'.
    ''' </summary>
    Public Sub P23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C95.Click
        Try
            If CC95.Checked = False Then
                CC95.Checked = True
                CC95.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC95'")
            End If
            C95.BorderStyle = BorderStyle.Fixed3D
            C90.BorderStyle = BorderStyle.None
            C91.BorderStyle = BorderStyle.None
            C92.BorderStyle = BorderStyle.None
            C93.BorderStyle = BorderStyle.None
            C94.BorderStyle = BorderStyle.None
            C89.BorderStyle = BorderStyle.None
            C96.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'C95'")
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
    ''' Selects image C96 the same way, keyed on 'CC96' and 'C96'.
    ''' </summary>
    Public Sub P24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C96.Click
        Try
            If CC96.Checked = False Then
                CC96.Checked = True
                CC96.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC96'")
            End If
            C96.BorderStyle = BorderStyle.Fixed3D
            C90.BorderStyle = BorderStyle.None
            C91.BorderStyle = BorderStyle.None
            C92.BorderStyle = BorderStyle.None
            C93.BorderStyle = BorderStyle.None
            C94.BorderStyle = BorderStyle.None
            C95.BorderStyle = BorderStyle.None
            C89.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'C96'")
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
    ''' Closes the page only after the user confirms, and clearing the stored picks is part of that
    ''' exit.
    ''' </summary>
    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        Try
            Dim answer As String
            ' MsgBox returns the button pressed, and the result is stored in a String variable and
            ' then compared with vbYes and vbNo.
            answer = MsgBox("If You Close This Page, All Selected Yog Lines Will Be Cancelled. Do You Wish To Exit This Page ?", MsgBoxStyle.YesNo)
            If answer = vbYes Then
                ' The LIKE pattern clears every row whose ImageName starts with C, not only C89 to
                ' C96, so picks stored by other pages under C-prefixed names are cleared too.
                executereader("update PalmMaster Set Stts=No Where ImageName like 'C%'")
                ' The flags are reset before the close, so the next load of this page finds no
                ' picks and hides all eight boxes.
                Me.Close()
            ElseIf answer = vbNo Then
                ' Choosing No leaves both the page and the stored picks as they were.
                Exit Sub
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Clicking a ticked C89 box removes that one pick: the box hides, the image loses its frame,
    ''' the text panel empties and the row's flag is set to No.
    ''' </summary>
    Private Sub CS41_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC89.Click
        Try
            ' Hiding keeps the rule that only ticked boxes are visible, so a cleared pick can be
            ' made again only by clicking its image.
            CC89.Visible = False
            CC89.Checked = False
            ' The text is cleared even if another image's text was on display, since the panel is
            ' emptied without checking which image it belonged to.
            lblHdng.Text = ""
            C89.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            ' Like the select handlers, the update finds the row by ChkBoxName, so it resets the
            ' same row Load reads by ImageName only when both columns match.
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC89'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Clears the C90 pick in the same way.
    ''' </summary>
    Private Sub CS42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC90.Click
        Try
            CC90.Visible = False
            CC90.Checked = False
            lblHdng.Text = ""
            C90.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC90'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Clears the C91 pick in the same way.
    ''' </summary>
    Private Sub CS43_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC91.Click
        Try
            CC91.Visible = False
            CC91.Checked = False
            lblHdng.Text = ""
            C91.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC91'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Clears the C92 pick in the same way.
    ''' </summary>
    Private Sub CS44_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC92.Click
        Try
            CC92.Visible = False
            CC92.Checked = False
            lblHdng.Text = ""
            C92.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC92'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Clears the C93 pick in the same way.
    ''' </summary>
    Private Sub CS45_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC93.Click
        Try
            CC93.Visible = False
            CC93.Checked = False
            lblHdng.Text = ""
            C93.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC93'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Clears the C94 pick in the same way.
    ''' </summary>
    Private Sub CS46_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC94.Click
        Try
            CC94.Visible = False
            CC94.Checked = False
            lblHdng.Text = ""
            C94.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC94'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Clears the C95 pick in the same way.
    ''' </summary>
    Private Sub CS47_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC95.Click
        Try
            CC95.Visible = False
            CC95.Checked = False
            lblHdng.Text = ""
            C95.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC95'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Clears the C96 pick in the same way.
    ''' </summary>
    Private Sub CS48_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC96.Click
        Try
            CC96.Visible = False
            CC96.Checked = False
            lblHdng.Text = ""
            C96.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            ' If this update fails, the box is already hidden while the stored flag stays Yes, so
            ' the box shows ticked again on the next load.
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC96'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
