''' <summary>
''' Lets the user pick among eight images, N89 through N96, each paired with a checkbox CN89 through
''' CN96, and stores each pick in the Stts column of the PalmMaster table so it survives moving
''' between pages. On load, a checkbox is checked and shown only if its row is already marked Yes.
''' Clicking an image marks its row Yes, outlines that image alone and shows its heading and
''' description in English or Hindi, following the parent form's rbEnglish choice. Clicking a
''' visible checkbox undoes the pick for that image. Prev and Next open TF11 or TF13 inside the
''' PalmMaster MDI parent without touching Stts, while Close, once confirmed, sets every N-prefixed
''' row back to No; all database work goes through executereader, with results read from MyReader.
''' </summary>
Public Class TF12

    ''' <summary>
    ''' Goes back to TF11 as a child of PalmMaster, then closes this page. Picks already written to
    ''' Stts stay as they are, so coming back here later restores them through the Load handler.
    ''' </summary>
    Private Sub BtnPrv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrv.Click
        Try
            TF11.MdiParent = PalmMaster
            TF11.Show()
            TF11.Focus()
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Moves forward to TF13 in the same way as the Prev button. Stts is left untouched, so the
    ''' picks made on this page carry over to later visits.
    ''' </summary>
    Private Sub btnNxt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNxt.Click
        Try
            TF13.MdiParent = PalmMaster
            TF13.Show()
            TF13.Focus()
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Restores every checkbox from the database before the user sees the form, with one query per
    ''' image. If a row is found, Stts is Yes for that ImageName, so the box is checked and shown;
    ''' if no row is found, the box is hidden and unchecked. Example: if only N91's row has Stts =
    ''' Yes, CN91 is the only box that ends up visible and checked.
    ''' </summary>
    Private Sub TF12_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' This check matches on ImageName, while the click handlers below write Stts by
            ' ChkBoxName. ImageName 'N89' and ChkBoxName 'CN89' must therefore sit on the same
            ' record, or a pick will not show up again on the next load.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='N89'")

            ' Only whether a first row exists matters here; the ID value itself is never read.
            If MyReader.Read Then
                CN89.Checked = True
                CN89.Visible = True
            Else
                CN89.Visible = False
                CN89.Checked = False
            End If

            ' The same check repeats for N90 through N96 without a shared loop. Adding an image
            ' means adding its own block here as well as its own hover, click and checkbox
            ' handlers below.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='N90'")

            If MyReader.Read Then
                CN90.Checked = True
                CN90.Visible = True
            Else
                CN90.Visible = False
                CN90.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='N91'")

            If MyReader.Read Then
                CN91.Checked = True
                CN91.Visible = True
            Else
                CN91.Visible = False
                CN91.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='N92'")

            If MyReader.Read Then
                CN92.Checked = True
                CN92.Visible = True
            Else
                CN92.Visible = False
                CN92.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='N93'")

            If MyReader.Read Then
                CN93.Checked = True
                CN93.Visible = True
            Else
                CN93.Visible = False
                CN93.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='N94'")

            If MyReader.Read Then
                CN94.Checked = True
                CN94.Visible = True
            Else
                CN94.Visible = False
                CN94.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='N95'")

            If MyReader.Read Then
                CN95.Checked = True
                CN95.Visible = True
            Else
                CN95.Visible = False
                CN95.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='N96'")

            If MyReader.Read Then
                CN96.Checked = True
                CN96.Visible = True
            Else
                CN96.Visible = False
                CN96.Checked = False
            End If

            ' Setting both size limits to the current size stops the user from resizing the form.
            ' This runs last in the Try, so an exception in any query above skips it. In that case
            ' the form stays resizable and the remaining checkboxes keep their designer state.
            Me.MaximumSize = Me.Size
            Me.MinimumSize = Me.Size
        Catch ex As Exception
            ' Errors are only shown in a message box, so the form still opens with whatever state
            ' was reached before the failure.
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Each image has a hover and leave pair that switches the pointer to a hand and back, hinting
    ''' that the image is clickable. The handler names count PictureBox1 to PictureBox8 out of
    ''' order; the Handles clause is what ties each one to N89 through N96.
    ''' </summary>
    Private Sub PictureBox1_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles N89.MouseHover
        Me.N89.Cursor = System.Windows.Forms.Cursors.Hand
    End Sub
    Private Sub PictureBox1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles N89.MouseLeave
        Me.N89.Cursor = System.Windows.Forms.Cursors.Default
    End Sub
    Private Sub PictureBox2_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles N90.MouseHover
        Me.N90.Cursor = System.Windows.Forms.Cursors.Hand
    End Sub
    Private Sub PictureBox2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles N90.MouseLeave
        Me.N90.Cursor = System.Windows.Forms.Cursors.Default
    End Sub
    Private Sub PictureBox3_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles N91.MouseHover
        Me.N91.Cursor = System.Windows.Forms.Cursors.Hand
    End Sub
    Private Sub PictureBox3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles N91.MouseLeave
        Me.N91.Cursor = System.Windows.Forms.Cursors.Default
    End Sub
    Private Sub PictureBox7_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles N92.MouseHover
        Me.N92.Cursor = System.Windows.Forms.Cursors.Hand
    End Sub
    Private Sub PictureBox7_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles N92.MouseLeave
        Me.N92.Cursor = System.Windows.Forms.Cursors.Default
    End Sub
    Private Sub PictureBox4_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles N93.MouseHover
        Me.N93.Cursor = System.Windows.Forms.Cursors.Hand
    End Sub
    Private Sub PictureBox4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles N93.MouseLeave
        Me.N93.Cursor = System.Windows.Forms.Cursors.Default
    End Sub
    Private Sub PictureBox8_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles N94.MouseHover
        Me.N94.Cursor = System.Windows.Forms.Cursors.Hand
    End Sub
    Private Sub PictureBox8_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles N94.MouseLeave
        Me.N94.Cursor = System.Windows.Forms.Cursors.Default
    End Sub
    Private Sub PictureBox5_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles N95.MouseHover
        Me.N95.Cursor = System.Windows.Forms.Cursors.Hand
    End Sub
    Private Sub PictureBox5_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles N95.MouseLeave
        Me.N95.Cursor = System.Windows.Forms.Cursors.Default
    End Sub
    Private Sub PictureBox6_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles N96.MouseHover
        Me.N96.Cursor = System.Windows.Forms.Cursors.Hand
    End Sub
    Private Sub PictureBox6_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles N96.MouseLeave
        Me.N96.Cursor = System.Windows.Forms.Cursors.Default
    End Sub

    ''' <summary>
    ''' Selecting N89 does three things in order: it records the pick, outlines the image and shows
    ''' the image's text. The handler name P17 does not follow the image number; the Handles clause
    ''' binds it to N89.
    ''' </summary>
    Public Sub P17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles N89.Click
        Try
            ' The update runs only when the box is not yet checked. Clicking an already selected
            ' image again just shows its text, with no second write.
            If Not CN89.Checked Then
                CN89.Checked = True
                CN89.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CN89'")
            End If

            ' After this block exactly one image has the Fixed3D border, because the other seven
            ' are reset to None. The outline therefore moves from image to image instead of piling
            ' up. Every click handler lists all eight images, so adding one means editing each of
            ' these blocks.
            Me.N89.BorderStyle = Windows.Forms.BorderStyle.Fixed3D
            Me.N90.BorderStyle = Windows.Forms.BorderStyle.None
            Me.N91.BorderStyle = Windows.Forms.BorderStyle.None
            Me.N92.BorderStyle = Windows.Forms.BorderStyle.None
            Me.N93.BorderStyle = Windows.Forms.BorderStyle.None
            Me.N94.BorderStyle = Windows.Forms.BorderStyle.None
            Me.N95.BorderStyle = Windows.Forms.BorderStyle.None
            Me.N96.BorderStyle = Windows.Forms.BorderStyle.None

            ' The text is cleared first so that, if no row matches N89 below, the page shows blank
            ' text rather than the previous image's.
            Me.lblHdng.Text = ""
            Me.RichTextBox1.Text = ""

            ' Unlike the load check, this lookup ignores Stts and matches on ImageName alone. Only
            ' the first row returned is used.
            executereader("Select * From PalmMaster Where ImageName = 'N89'")
            If MyReader.Read Then
                ' The language comes from the parent form's radio button at click time. A language
                ' switch shows up on the next image click, not on text already on screen.
                If PalmMaster.rbEnglish.Checked Then
                    Me.lblHdng.Font = fntEnglish
                    Me.RichTextBox1.Font = fntEnglish
                    ' The English heading gets " :-" appended, so Heading "Sample" shows as
                    ' "Sample :-". The Hindi heading below is shown exactly as stored, with no
                    ' suffix.
                    Me.lblHdng.Text = MyReader.Item("Heading") & " :-"
                    Me.RichTextBox1.Text = MyReader.Item("Desc")
                Else
                    ' The Hindi branch reads the separate HeadingH and DescH columns and switches
                    ' both controls to fntHindi, so each language keeps its own font and text.
                    Me.lblHdng.Font = fntHindi
                    Me.RichTextBox1.Font = fntHindi
                    Me.lblHdng.Text = MyReader.Item("HeadingH")
                    Me.RichTextBox1.Text = MyReader.Item("DescH")
                End If
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same steps as the N89 handler, applied to N90 and CN90: record the pick once, outline only
    ''' N90, then load its text.
    ''' </summary>
    Public Sub P18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles N90.Click
        Try
            If Not CN90.Checked Then
                CN90.Checked = True
                CN90.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CN90'")
            End If

            ' Only the order of the reset lines differs from the N89 handler; the result is still
            ' a single outlined image.
            Me.N90.BorderStyle = Windows.Forms.BorderStyle.Fixed3D
            Me.N89.BorderStyle = Windows.Forms.BorderStyle.None
            Me.N91.BorderStyle = Windows.Forms.BorderStyle.None
            Me.N92.BorderStyle = Windows.Forms.BorderStyle.None
            Me.N93.BorderStyle = Windows.Forms.BorderStyle.None
            Me.N94.BorderStyle = Windows.Forms.BorderStyle.None
            Me.N95.BorderStyle = Windows.Forms.BorderStyle.None
            Me.N96.BorderStyle = Windows.Forms.BorderStyle.None

            Me.lblHdng.Text = ""
            Me.RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'N90'")
            If MyReader.Read Then
                If PalmMaster.rbEnglish.Checked Then
                    Me.lblHdng.Font = fntEnglish
                    Me.RichTextBox1.Font = fntEnglish
                    Me.lblHdng.Text = MyReader.Item("Heading") & " :-"
                    Me.RichTextBox1.Text = MyReader.Item("Desc")
                Else
                    Me.lblHdng.Font = fntHindi
                    Me.RichTextBox1.Font = fntHindi
                    Me.lblHdng.Text = MyReader.Item("HeadingH")
                    Me.RichTextBox1.Text = MyReader.Item("DescH")
                End If
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same steps for N91 and CN91; the text shown comes from the row whose ImageName is 'N91'.
    ''' </summary>
    Public Sub P19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles N91.Click
        Try
            If Not CN91.Checked Then
                CN91.Checked = True
                CN91.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CN91'")
            End If

            Me.N91.BorderStyle = Windows.Forms.BorderStyle.Fixed3D
            Me.N90.BorderStyle = Windows.Forms.BorderStyle.None
            Me.N89.BorderStyle = Windows.Forms.BorderStyle.None
            Me.N92.BorderStyle = Windows.Forms.BorderStyle.None
            Me.N93.BorderStyle = Windows.Forms.BorderStyle.None
            Me.N94.BorderStyle = Windows.Forms.BorderStyle.None
            Me.N95.BorderStyle = Windows.Forms.BorderStyle.None
            Me.N96.BorderStyle = Windows.Forms.BorderStyle.None

            Me.lblHdng.Text = ""
            Me.RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'N91'")
            If MyReader.Read Then
                If PalmMaster.rbEnglish.Checked Then
                    Me.lblHdng.Font = fntEnglish
                    Me.RichTextBox1.Font = fntEnglish
                    Me.lblHdng.Text = MyReader.Item("Heading") & " :-"
                    Me.RichTextBox1.Text = MyReader.Item("Desc")
                Else
                    Me.lblHdng.Font = fntHindi
                    Me.RichTextBox1.Font = fntHindi
                    Me.lblHdng.Text = MyReader.Item("HeadingH")
                    Me.RichTextBox1.Text = MyReader.Item("DescH")
                End If
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same steps for N92 and CN92. The update writes by ChkBoxName 'CN92', while the text lookup
    ''' uses ImageName 'N92'.
    ''' </summary>
    Public Sub P20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles N92.Click
        Try
            If Not CN92.Checked Then
                CN92.Checked = True
                CN92.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CN92'")
            End If

            Me.N92.BorderStyle = Windows.Forms.BorderStyle.Fixed3D
            Me.N90.BorderStyle = Windows.Forms.BorderStyle.None
            Me.N91.BorderStyle = Windows.Forms.BorderStyle.None
            Me.N89.BorderStyle = Windows.Forms.BorderStyle.None
            Me.N93.BorderStyle = Windows.Forms.BorderStyle.None
            Me.N94.BorderStyle = Windows.Forms.BorderStyle.None
            Me.N95.BorderStyle = Windows.Forms.BorderStyle.None
            Me.N96.BorderStyle = Windows.Forms.BorderStyle.None

            Me.lblHdng.Text = ""
            Me.RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'N92'")
            If MyReader.Read Then
                If PalmMaster.rbEnglish.Checked Then
                    Me.lblHdng.Font = fntEnglish
                    Me.RichTextBox1.Font = fntEnglish
                    Me.lblHdng.Text = MyReader.Item("Heading") & " :-"
                    Me.RichTextBox1.Text = MyReader.Item("Desc")
                Else
                    Me.lblHdng.Font = fntHindi
                    Me.RichTextBox1.Font = fntHindi
                    Me.lblHdng.Text = MyReader.Item("HeadingH")
                    Me.RichTextBox1.Text = MyReader.Item("DescH")
                End If
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same steps for N93 and CN93.
    ''' </summary>
    Public Sub P21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles N93.Click
        Try
            If Not CN93.Checked Then
                CN93.Checked = True
                CN93.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CN93'")
            End If

            Me.N93.BorderStyle = Windows.Forms.BorderStyle.Fixed3D
            Me.N90.BorderStyle = Windows.Forms.BorderStyle.None
            Me.N91.BorderStyle = Windows.Forms.BorderStyle.None
            Me.N92.BorderStyle = Windows.Forms.BorderStyle.None
            Me.N89.BorderStyle = Windows.Forms.BorderStyle.None
            Me.N94.BorderStyle = Windows.Forms.BorderStyle.None
            Me.N95.BorderStyle = Windows.Forms.BorderStyle.None
            Me.N96.BorderStyle = Windows.Forms.BorderStyle.None

            Me.lblHdng.Text = ""
            Me.RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'N93'")
            If MyReader.Read Then
                If PalmMaster.rbEnglish.Checked Then
                    Me.lblHdng.Font = fntEnglish
                    Me.RichTextBox1.Font = fntEnglish
                    Me.lblHdng.Text = MyReader.Item("Heading") & " :-"
                    Me.RichTextBox1.Text = MyReader.Item("Desc")
                Else
                    Me.lblHdng.Font = fntHindi
                    Me.RichTextBox1.Font = fntHindi
                    Me.lblHdng.Text = MyReader.Item("HeadingH")
                    Me.RichTextBox1.Text = MyReader.Item("DescH")
                End If
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same steps for N94 and CN94.
    ''' </summary>
    Public Sub P22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles N94.Click
        Try
            If Not CN94.Checked Then
                CN94.Checked = True
                CN94.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CN94'")
            End If

            Me.N94.BorderStyle = Windows.Forms.BorderStyle.Fixed3D
            Me.N90.BorderStyle = Windows.Forms.BorderStyle.None
            Me.N91.BorderStyle = Windows.Forms.BorderStyle.None
            Me.N92.BorderStyle = Windows.Forms.BorderStyle.None
            Me.N93.BorderStyle = Windows.Forms.BorderStyle.None
            Me.N89.BorderStyle = Windows.Forms.BorderStyle.None
            Me.N95.BorderStyle = Windows.Forms.BorderStyle.None
            Me.N96.BorderStyle = Windows.Forms.BorderStyle.None

            Me.lblHdng.Text = ""
            Me.RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'N94'")
            If MyReader.Read Then
                If PalmMaster.rbEnglish.Checked Then
                    Me.lblHdng.Font = fntEnglish
                    Me.RichTextBox1.Font = fntEnglish
                    Me.lblHdng.Text = MyReader.Item("Heading") & " :-"
                    Me.RichTextBox1.Text = MyReader.Item("Desc")
                Else
                    Me.lblHdng.Font = fntHindi
                    Me.RichTextBox1.Font = fntHindi
                    Me.lblHdng.Text = MyReader.Item("HeadingH")
                    Me.RichTextBox1.Text = MyReader.Item("DescH")
                End If
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same steps for N95 and CN95.
    ''' </summary>
    Public Sub P23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles N95.Click
        Try
            If Not CN95.Checked Then
                CN95.Checked = True
                CN95.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CN95'")
            End If

            Me.N95.BorderStyle = Windows.Forms.BorderStyle.Fixed3D
            Me.N90.BorderStyle = Windows.Forms.BorderStyle.None
            Me.N91.BorderStyle = Windows.Forms.BorderStyle.None
            Me.N92.BorderStyle = Windows.Forms.BorderStyle.None
            Me.N93.BorderStyle = Windows.Forms.BorderStyle.None
            Me.N94.BorderStyle = Windows.Forms.BorderStyle.None
            Me.N89.BorderStyle = Windows.Forms.BorderStyle.None
            Me.N96.BorderStyle = Windows.Forms.BorderStyle.None

            Me.lblHdng.Text = ""
            Me.RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'N95'")
            If MyReader.Read Then
                If PalmMaster.rbEnglish.Checked Then
                    Me.lblHdng.Font = fntEnglish
                    Me.RichTextBox1.Font = fntEnglish
                    Me.lblHdng.Text = MyReader.Item("Heading") & " :-"
                    Me.RichTextBox1.Text = MyReader.Item("Desc")
                Else
                    Me.lblHdng.Font = fntHindi
                    Me.RichTextBox1.Font = fntHindi
                    Me.lblHdng.Text = MyReader.Item("HeadingH")
                    Me.RichTextBox1.Text = MyReader.Item("DescH")
                End If
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same steps for N96 and CN96, the last of the eight images on this page.
    ''' </summary>
    Public Sub P24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles N96.Click
        Try
            If Not CN96.Checked Then
                CN96.Checked = True
                CN96.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CN96'")
            End If

            Me.N96.BorderStyle = Windows.Forms.BorderStyle.Fixed3D
            Me.N90.BorderStyle = Windows.Forms.BorderStyle.None
            Me.N91.BorderStyle = Windows.Forms.BorderStyle.None
            Me.N92.BorderStyle = Windows.Forms.BorderStyle.None
            Me.N93.BorderStyle = Windows.Forms.BorderStyle.None
            Me.N94.BorderStyle = Windows.Forms.BorderStyle.None
            Me.N95.BorderStyle = Windows.Forms.BorderStyle.None
            Me.N89.BorderStyle = Windows.Forms.BorderStyle.None

            Me.lblHdng.Text = ""
            Me.RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'N96'")
            If MyReader.Read Then
                If PalmMaster.rbEnglish.Checked Then
                    Me.lblHdng.Font = fntEnglish
                    Me.RichTextBox1.Font = fntEnglish
                    Me.lblHdng.Text = MyReader.Item("Heading") & " :-"
                    Me.RichTextBox1.Text = MyReader.Item("Desc")
                Else
                    Me.lblHdng.Font = fntHindi
                    Me.RichTextBox1.Font = fntHindi
                    Me.lblHdng.Text = MyReader.Item("HeadingH")
                    Me.RichTextBox1.Text = MyReader.Item("DescH")
                End If
            End If


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Asks for confirmation because a Yes resets the whole stored selection, not just what this
    ''' page displays.
    ''' </summary>
    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        Try
            Dim answer As String = MsgBox("If You Close This Page, All Selected Thumb/Finger Lines Will Be Cancelled. Do You Wish To Exit This Page ?", _
                                      MsgBoxStyle.YesNo)
            If answer = vbYes Then
                ' Like 'N%' matches every row whose ImageName starts with N, which can include
                ' rows beyond N89 to N96. The checkboxes are not reset on screen because the form
                ' closes right after.
                executereader("update PalmMaster Set Stts=No Where ImageName like 'N%'")
                Me.Close()
            ElseIf answer = vbNo Then
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Clicking a visible checkbox deselects its image: the box hides and unchecks itself, the
    ''' shared text area and N89's outline are cleared, and then Stts = No is written. Once the box
    ''' is hidden, clicking the image is the only way to pick N89 again, and that click brings the
    ''' box back.
    ''' </summary>
    Private Sub CS41_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CN89.Click
        Try
            CN89.Visible = False
            CN89.Checked = False
            ' The heading and description are cleared even if another image's text is on show,
            ' because all eight images share the same display.
            lblHdng.Text = ""
            N89.BorderStyle = Windows.Forms.BorderStyle.None
            RichTextBox1.Text = ""
            ' The screen changes above happen before this write. If the update throws, the box is
            ' already hidden while the row may still read Yes, and the next load would show it
            ' again.
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CN89'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same deselection for CN90 and N90, ending with Stts = No for the CN90 row.
    ''' </summary>
    Private Sub CS42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CN90.Click
        Try
            CN90.Visible = False
            CN90.Checked = False
            lblHdng.Text = ""
            N90.BorderStyle = Windows.Forms.BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CN90'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same deselection for CN91 and N91.
    ''' </summary>
    Private Sub CS43_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CN91.Click
        Try
            CN91.Visible = False
            CN91.Checked = False
            lblHdng.Text = ""
            N91.BorderStyle = Windows.Forms.BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CN91'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same deselection for CN92 and N92.
    ''' </summary>
    Private Sub CS44_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CN92.Click
        Try
            CN92.Visible = False
            CN92.Checked = False
            lblHdng.Text = ""
            N92.BorderStyle = Windows.Forms.BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CN92'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same deselection for CN93 and N93.
    ''' </summary>
    Private Sub CS45_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CN93.Click
        Try
            CN93.Visible = False
            CN93.Checked = False
            lblHdng.Text = ""
            N93.BorderStyle = Windows.Forms.BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CN93'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same deselection for CN94 and N94.
    ''' </summary>
    Private Sub CS46_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CN94.Click
        Try
            CN94.Visible = False
            CN94.Checked = False
            lblHdng.Text = ""
            N94.BorderStyle = Windows.Forms.BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CN94'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same deselection for CN95 and N95.
    ''' </summary>
    Private Sub CS47_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CN95.Click
        Try
            CN95.Visible = False
            CN95.Checked = False
            lblHdng.Text = ""
            N95.BorderStyle = Windows.Forms.BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CN95'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same deselection for CN96 and N96. Like the others, it clears the shared text whichever
    ''' image was last displayed.
    ''' </summary>
    Private Sub CS48_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CN96.Click
        Try
            CN96.Visible = False
            CN96.Checked = False
            lblHdng.Text = ""
            N96.BorderStyle = Windows.Forms.BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CN96'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
