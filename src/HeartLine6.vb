''' <summary>
''' Lets the user pick among eight images, HR41 to HR48, and read a stored heading and description
''' for each, while keeping a per-image selected flag in the Stts column of the PalmMaster table. On
''' load, each image's checkbox is shown and ticked only if its row is already flagged. Clicking an
''' image flags it, gives it a 3D border and loads its text in the language chosen on the PalmMaster
''' parent form, while clicking a visible checkbox clears the flag again. Every query goes through
''' executereader and every result is read from the shared MyReader, so each read must come straight
''' after the call that filled it. Prev and Next swap this form for HeartLine5 or HeartLine7 inside
''' the same MDI parent, and Close can clear all HR flags before leaving.
''' </summary>
Public Class HeartLine6

    ''' <summary>
    ''' Moves back one page by hosting HeartLine5 in the PalmMaster MDI parent and then closing this
    ''' form; nothing is written to the table here, so the flags set on this page stay as they are.
    ''' </summary>
    Private Sub BtnPrv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrv.Click
        Try
            HeartLine5.MdiParent = PalmMaster
            HeartLine5.Show()
            HeartLine5.Focus()
            ' Close runs last so that if setting the parent, showing or focusing throws, the catch
            ' reports the message and this form stays open instead of leaving the user with no
            ' page.
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Moves forward to HeartLine7 the same way Prev moves back: attach it to PalmMaster, show and
    ''' focus it, then close this form, keeping all Stts flags unchanged.
    ''' </summary>
    Private Sub btnNxt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNxt.Click

        Try
            HeartLine7.MdiParent = PalmMaster
            HeartLine7.Show()
            HeartLine7.Focus()
            ' As in BtnPrv_Click, closing only after the next page is up means a failure leaves
            ' the user on this page.
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub


    ''' <summary>
    ''' Rebuilds the checkbox state from the table, so selections survive leaving and reopening the
    ''' page; for example, if only the HR43 row has Stts = Yes, then only CHR43 is shown, and it is
    ''' ticked, while the other seven stay hidden.
    ''' </summary>
    Private Sub HeartLine6_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            ' Load looks rows up by ImageName, while the click handlers write by ChkBoxName, so a
            ' ticked box reappears here only if the row with ChkBoxName 'CHR4n' also has ImageName
            ' 'HR4n'.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='HR41'")
            ' Read returns True when at least one flagged row exists, and only that existence is
            ' used; the ID value itself is never read.
            If MyReader.Read Then
                CHR41.Checked = True
                CHR41.Visible = True
            Else
                CHR41.Visible = False
                CHR41.Checked = False
            End If
            ' The same existence test as for HR41 is repeated for each remaining image, each with
            ' its own literal name and its own checkbox.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='HR42'")
            If MyReader.Read Then
                CHR42.Checked = True
                CHR42.Visible = True
            Else
                CHR42.Visible = False
                CHR42.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='HR43'")
            If MyReader.Read Then
                CHR43.Checked = True
                CHR43.Visible = True
            Else
                CHR43.Visible = False
                CHR43.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='HR44'")
            If MyReader.Read Then
                CHR44.Checked = True
                CHR44.Visible = True
            Else
                CHR44.Visible = False
                CHR44.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='HR45'")
            If MyReader.Read Then
                CHR45.Checked = True
                CHR45.Visible = True
            Else
                CHR45.Visible = False
                CHR45.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='HR46'")
            If MyReader.Read Then
                CHR46.Checked = True
                CHR46.Visible = True
            Else
                CHR46.Visible = False
                CHR46.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='HR47'")
            If MyReader.Read Then
                CHR47.Checked = True
                CHR47.Visible = True
            Else
                CHR47.Visible = False
                CHR47.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='HR48'")
            If MyReader.Read Then
                CHR48.Checked = True
                CHR48.Visible = True
            Else
                CHR48.Visible = False
                CHR48.Checked = False
            End If

            ' Setting both limits to the current size after the checkboxes are laid out fixes the
            ' window at its designed size, so the user cannot resize it.
            Me.MaximumSize = Me.Size
            Me.MinimumSize = Me.Size
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The hover and leave handlers give each image a hand cursor while the pointer is over it and
    ''' restore the default when it leaves, hinting that the image can be clicked.
    ''' </summary>
    Private Sub PictureBox1_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles HR41.MouseHover
        HR41.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles HR41.MouseLeave
        HR41.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox2_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles HR42.MouseHover
        HR42.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles HR42.MouseLeave
        HR42.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox3_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles HR43.MouseHover
        HR43.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles HR43.MouseLeave
        HR43.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' The method names do not follow the image order; PictureBox7 serves HR44 and PictureBox4
    ''' serves HR45, because only the Handles clause decides which control an event comes from.
    ''' </summary>
    Private Sub PictureBox7_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles HR44.MouseHover
        HR44.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox7_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles HR44.MouseLeave
        HR44.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox4_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles HR45.MouseHover
        HR45.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles HR45.MouseLeave
        HR45.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox8_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles HR46.MouseHover
        HR46.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox8_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles HR46.MouseLeave
        HR46.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox5_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles HR47.MouseHover
        HR47.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox5_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles HR47.MouseLeave
        HR47.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox6_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles HR48.MouseHover
        HR48.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox6_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles HR48.MouseLeave
        HR48.Cursor = Cursors.Default
    End Sub
    ''' <summary>
    ''' Handles a click on image HR41, despite the P17 name; it selects the image, highlights it and
    ''' shows its stored text, and the seven handlers that follow repeat this for HR42 to HR48 with
    ''' only the names changed.
    ''' </summary>
    Public Sub P17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HR41.Click
        Try
            ' The update is issued only on the first selection; clicking an image that is already
            ' ticked skips the write and just reloads its text.
            If CHR41.Checked = False Then
                CHR41.Checked = True
                CHR41.Visible = True
                ' Flags the row by ChkBoxName, so the Load query, which matches by ImageName, can
                ' find it again next time only if the two columns pair up as described there.
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CHR41'")
            End If
            ' Exactly one image carries the 3D border afterwards: the clicked one is raised and
            ' all seven others are reset, whichever was highlighted before.
            HR41.BorderStyle = BorderStyle.Fixed3D
            HR42.BorderStyle = BorderStyle.None
            HR43.BorderStyle = BorderStyle.None
            HR44.BorderStyle = BorderStyle.None
            HR45.BorderStyle = BorderStyle.None
            HR46.BorderStyle = BorderStyle.None
            HR47.BorderStyle = BorderStyle.None
            HR48.BorderStyle = BorderStyle.None
            ' Both outputs are cleared before the lookup, so if no row matches ImageName 'HR41'
            ' they stay empty instead of showing the previously clicked image's text.
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'HR41'")
            If MyReader.Read Then
                ' The language radio button on the PalmMaster parent form is read on every click,
                ' so switching language there takes effect on the next image click without
                ' reloading this page.
                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish
                    RichTextBox1.Font = fntEnglish
                    ' Only the English heading gets the " :-" suffix; the other branch shows
                    ' HeadingH as stored.
                    lblHdng.Text = MyReader("Heading") & " :-"
                    RichTextBox1.Text = MyReader("Desc")
                Else
                    ' The other branch takes both the font and the HeadingH and DescH columns, so
                    ' font and text always switch together.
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
    ''' Same flow as the HR41 handler for image HR42 and checkbox CHR42: flag on first click, raise
    ''' HR42 alone, then load its text in the chosen language.
    ''' </summary>
    Public Sub P18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HR42.Click
        Try
            If CHR42.Checked = False Then
                CHR42.Checked = True
                CHR42.Visible = True
                ' As with CHR41, this row is found by ChkBoxName while Load checks ImageName
                ' 'HR42'.
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CHR42'")
            End If
            HR42.BorderStyle = BorderStyle.Fixed3D
            HR41.BorderStyle = BorderStyle.None
            HR43.BorderStyle = BorderStyle.None
            HR44.BorderStyle = BorderStyle.None
            HR45.BorderStyle = BorderStyle.None
            HR46.BorderStyle = BorderStyle.None
            HR47.BorderStyle = BorderStyle.None
            HR48.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            ' The select uses the image name, not the checkbox name, so the displayed text comes
            ' from the row whose ImageName is HR42.
            executereader("Select * From PalmMaster Where ImageName = 'HR42'")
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
    ''' Handles image HR43 with checkbox CHR43; the steps and their order match the HR41 handler.
    ''' </summary>
    Public Sub P19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HR43.Click
        Try
            If CHR43.Checked = False Then
                CHR43.Checked = True
                CHR43.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CHR43'")
            End If
            HR43.BorderStyle = BorderStyle.Fixed3D
            HR42.BorderStyle = BorderStyle.None
            HR41.BorderStyle = BorderStyle.None
            HR44.BorderStyle = BorderStyle.None
            HR45.BorderStyle = BorderStyle.None
            HR46.BorderStyle = BorderStyle.None
            HR47.BorderStyle = BorderStyle.None
            HR48.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'HR43'")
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
    ''' Handles image HR44 with checkbox CHR44; only the names differ from the HR41 handler.
    ''' </summary>
    Public Sub P20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HR44.Click
        Try
            If CHR44.Checked = False Then
                CHR44.Checked = True
                CHR44.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CHR44'")
            End If
            HR44.BorderStyle = BorderStyle.Fixed3D
            HR42.BorderStyle = BorderStyle.None
            HR43.BorderStyle = BorderStyle.None
            HR41.BorderStyle = BorderStyle.None
            HR45.BorderStyle = BorderStyle.None
            HR46.BorderStyle = BorderStyle.None
            HR47.BorderStyle = BorderStyle.None
            HR48.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'HR44'")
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
    ''' Handles image HR45 with checkbox CHR45 in the same order: optional flag write, border reset,
    ''' clear, lookup and display.
    ''' </summary>
    Public Sub P21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HR45.Click
        Try
            If CHR45.Checked = False Then
                CHR45.Checked = True
                CHR45.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CHR45'")
            End If
            HR45.BorderStyle = BorderStyle.Fixed3D
            HR42.BorderStyle = BorderStyle.None
            HR43.BorderStyle = BorderStyle.None
            HR44.BorderStyle = BorderStyle.None
            HR41.BorderStyle = BorderStyle.None
            HR46.BorderStyle = BorderStyle.None
            HR47.BorderStyle = BorderStyle.None
            HR48.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'HR45'")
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
    ''' Handles image HR46 with checkbox CHR46; if the HR46 row is missing, the heading and text are
    ''' left empty, as in the other handlers.
    ''' </summary>
    Public Sub P22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HR46.Click
        Try
            If CHR46.Checked = False Then
                CHR46.Checked = True
                CHR46.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CHR46'")
            End If
            HR46.BorderStyle = BorderStyle.Fixed3D
            HR42.BorderStyle = BorderStyle.None
            HR43.BorderStyle = BorderStyle.None
            HR44.BorderStyle = BorderStyle.None
            HR45.BorderStyle = BorderStyle.None
            HR41.BorderStyle = BorderStyle.None
            HR47.BorderStyle = BorderStyle.None
            HR48.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'HR46'")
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
    ''' Handles image HR47 with checkbox CHR47, following the same steps as the HR41 handler.
    ''' </summary>
    Public Sub P23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HR47.Click
        Try
            If CHR47.Checked = False Then
                CHR47.Checked = True
                CHR47.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CHR47'")
            End If
            HR47.BorderStyle = BorderStyle.Fixed3D
            HR42.BorderStyle = BorderStyle.None
            HR43.BorderStyle = BorderStyle.None
            HR44.BorderStyle = BorderStyle.None
            HR45.BorderStyle = BorderStyle.None
            HR46.BorderStyle = BorderStyle.None
            HR41.BorderStyle = BorderStyle.None
            HR48.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'HR47'")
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
    ''' Handles image HR48 with checkbox CHR48, the last of the eight; as in the others, the clicked
    ''' image is raised and every other image's border is set to None.
    ''' </summary>
    Public Sub P24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HR48.Click
        Try
            If CHR48.Checked = False Then
                CHR48.Checked = True
                CHR48.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CHR48'")
            End If
            HR48.BorderStyle = BorderStyle.Fixed3D
            HR42.BorderStyle = BorderStyle.None
            HR43.BorderStyle = BorderStyle.None
            HR44.BorderStyle = BorderStyle.None
            HR45.BorderStyle = BorderStyle.None
            HR46.BorderStyle = BorderStyle.None
            HR47.BorderStyle = BorderStyle.None
            HR41.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'HR48'")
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
    ''' Leaves the page only after confirmation; Yes clears every HR selection in the table before
    ''' closing, and No returns without changing anything.
    ''' </summary>
    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        Try
            Dim answer As String
            ' The MsgBoxResult is stored as a string and compared with vbYes and vbNo below, so
            ' the branch depends on how those values convert, which here decides whether any rows
            ' are cleared.
            answer = MsgBox("If You Close This Page, All Selected Heart Lines Will Be Cancelled. Do You Wish To Exit This Page ?", MsgBoxStyle.YesNo)
            If answer = vbYes Then
                ' The LIKE pattern resets every row whose ImageName starts with HR, not only HR41
                ' to HR48, so selections made on other pages with HR image names are cleared as
                ' well.
                executereader("update PalmMaster Set Stts=No Where ImageName like 'HR%'")

                ' The table is reset before the form closes, so if the update throws, the catch
                ' shows the message and the page stays open with its flags intact.
                Me.Close()
            ElseIf answer = vbNo Then

                ' Choosing No leaves both the table and the form untouched.
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Deselects HR41 through its checkbox: it hides and unticks the box, clears the shown text and
    ''' border, and writes Stts = No, so Load will keep the box hidden next time; the seven handlers
    ''' that follow do the same for CHR42 to CHR48.
    ''' </summary>
    Private Sub CHR41_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CHR41.Click
        Try
            CHR41.Visible = False
            ' Checked is set to False outright, regardless of any toggle the click itself made, so
            ' the box ends unticked every time.
            CHR41.Checked = False
            ' The shared heading and text are cleared even when they were showing another image's
            ' description at the time.
            lblHdng.Text = ""
            HR41.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            ' This write, like the selecting one, matches by ChkBoxName, so it undoes exactly the
            ' row the HR41 click handler flagged.
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CHR41'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same deselection for CHR42 and image HR42: hide, untick, clear the display, drop the border
    ''' and write Stts = No.
    ''' </summary>
    Private Sub CHR42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CHR42.Click
        Try
            CHR42.Visible = False
            CHR42.Checked = False
            lblHdng.Text = ""
            HR42.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CHR42'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same deselection for CHR43; the HR43 border is removed even if another image is the one
    ''' currently raised.
    ''' </summary>
    Private Sub CHR43_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CHR43.Click
        Try
            CHR43.Visible = False
            CHR43.Checked = False
            lblHdng.Text = ""
            HR43.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CHR43'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same deselection for CHR44 and image HR44.
    ''' </summary>
    Private Sub CHR44_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CHR44.Click
        Try
            CHR44.Visible = False
            CHR44.Checked = False
            lblHdng.Text = ""
            HR44.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CHR44'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Same deselection for CHR45 and image HR45; a later click on HR45 will flag it again, because
    ''' the box is now unticked.
    ''' </summary>
    Private Sub CHR45_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CHR45.Click
        Try
            CHR45.Visible = False
            CHR45.Checked = False
            lblHdng.Text = ""
            HR45.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CHR45'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same deselection for CHR46 and image HR46.
    ''' </summary>
    Private Sub CHR46_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CHR46.Click
        Try
            CHR46.Visible = False
            CHR46.Checked = False
            lblHdng.Text = ""
            HR46.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CHR46'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same deselection for CHR47 and image HR47.
    ''' </summary>
    Private Sub CHR47_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CHR47.Click
        Try
            CHR47.Visible = False
            CHR47.Checked = False
            lblHdng.Text = ""
            HR47.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CHR47'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same deselection for CHR48, the last checkbox; after it, Load shows CHR48 only if some other
    ''' step sets the matching row back to Yes.
    ''' </summary>
    Private Sub CHR48_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CHR48.Click
        Try
            CHR48.Visible = False
            CHR48.Checked = False
            lblHdng.Text = ""
            HR48.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CHR48'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
