''' <summary>
''' Shows eight clickable images, P25 to P32, as a child page of the PalmMaster form, with one
''' checkbox per image that mirrors and edits the Stts flag in the PalmMaster table. On load, each
''' checkbox is shown and ticked only if a row for its image has Stts = Yes. Clicking an image marks
''' it selected, gives it the only raised border and shows its heading and description in English or
''' Hindi. Unticking a checkbox clears that selection. Every query goes through executereader, and
''' the result is read from the shared MyReader right after each call, so a call must not come
''' between a query and its reads.
''' </summary>
Public Class LifeLine4

    ''' <summary>
    ''' Shows LifeLine3 inside PalmMaster, gives it focus and only then closes this page; if showing
    ''' it throws, Me.Close is never reached and this page stays open with the error in a message
    ''' box.
    ''' </summary>
    Private Sub BtnPrv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrv.Click
        Try
            LifeLine3.MdiParent = PalmMaster
            LifeLine3.Show()
            LifeLine3.Focus()
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the checkboxes from the database, so selections made on an earlier visit reappear.
    ''' For each image a row with Stts = Yes leaves the box visible and ticked; no such row hides
    ''' and unticks it. For example, if only P27's row has Stts = Yes, C27 is the only box shown. An
    ''' exception in any query skips all later checks and the size lock, and those boxes keep their
    ''' designer state.
    ''' </summary>
    Private Sub LifeLine4_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            ' Only whether Read finds a row matters; the ID value is never used, and several
            ' matching rows count the same as one.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='P25'")
            If MyReader.Read Then
                C25.Checked = True
                C25.Visible = True
            Else
                C25.Visible = False
                C25.Checked = False
            End If


            ' Same test for P26; each block runs a new query before reading MyReader, so no block
            ' reuses the previous block's rows.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='P26'")
            If MyReader.Read Then
                C26.Checked = True
                C26.Visible = True
            Else
                C26.Visible = False
                C26.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='P27'")
            If MyReader.Read Then
                C27.Checked = True
                C27.Visible = True
            Else
                C27.Visible = False
                C27.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='P28'")
            If MyReader.Read Then
                C28.Checked = True
                C28.Visible = True
            Else
                C28.Visible = False
                C28.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='P29'")
            If MyReader.Read Then
                C29.Checked = True
                C29.Visible = True
            Else
                C29.Visible = False
                C29.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='P30'")
            If MyReader.Read Then
                C30.Checked = True
                C30.Visible = True
            Else
                C30.Visible = False
                C30.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='P31'")
            If MyReader.Read Then
                C31.Checked = True
                C31.Visible = True
            Else
                C31.Visible = False
                C31.Checked = False
            End If


            ' Last of the eight checks; the order of the blocks has no effect on the result
            ' because each one sets only its own box.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='P32'")
            If MyReader.Read Then
                C32.Checked = True
                C32.Visible = True
            Else
                C32.Visible = False
                C32.Checked = False
            End If
            ' Setting both limits to the current size stops the user from resizing the page.
            Me.MaximumSize = Me.Size
            Me.MinimumSize = Me.Size

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The handler names do not match their controls; the Handles clause decides which image each
    ''' pair serves. Hovering shows a hand cursor so the image looks clickable, and MouseLeave
    ''' restores the default.
    ''' </summary>
    Private Sub PictureBox1_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles P25.MouseHover
        P25.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles P25.MouseLeave
        P25.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox2_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles P26.MouseHover
        P26.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles P26.MouseLeave
        P26.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox3_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles P27.MouseHover
        P27.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles P27.MouseLeave
        P27.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox7_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles P28.MouseHover
        P28.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox7_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles P28.MouseLeave
        P28.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox4_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles P29.MouseHover
        P29.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles P29.MouseLeave
        P29.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox8_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles P30.MouseHover
        P30.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox8_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles P30.MouseLeave
        P30.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox5_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles P31.MouseHover
        P31.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox5_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles P31.MouseLeave
        P31.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox6_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles P32.MouseHover
        P32.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox6_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles P32.MouseLeave
        P32.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Selects image P25: persists the selection if it is new, makes P25 the only highlighted image
    ''' and fills the heading and description from its row.
    ''' </summary>
    Sub P25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P25.Click
        Try
            ' The update runs only when the box is unticked, so clicking an already selected image
            ' just re-shows its text without writing to the database.
            If Not C25.Checked Then
                C25.Checked = True
                C25.Visible = True
                ' The load step finds rows by ImageName while this write uses ChkBoxName, so the
                ' tick survives a reload only if the same row has ImageName P25 and ChkBoxName
                ' C25.
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'C25'")
            End If
            ' Every image click handler raises its own image and resets the other seven, so after
            ' any image click exactly one image has the Fixed3D border.
            P25.BorderStyle = BorderStyle.Fixed3D
            P26.BorderStyle = BorderStyle.None
            P27.BorderStyle = BorderStyle.None
            P28.BorderStyle = BorderStyle.None
            P29.BorderStyle = BorderStyle.None
            P30.BorderStyle = BorderStyle.None
            P31.BorderStyle = BorderStyle.None
            P32.BorderStyle = BorderStyle.None
            ' Cleared before the lookup so that, when no row exists for P25, the page shows empty
            ' text rather than the previously clicked image's text.
            lblHdng.Text = ""
            RichTextBox1.Text = ""

            ' Select * is needed because both language pairs, Heading/Desc and HeadingH/DescH, may
            ' be read below.
            executereader("Select * From PalmMaster Where ImageName = 'P25'")
            If MyReader.Read Then
                ' The language is read from the PalmMaster radio button at click time, so
                ' switching language affects only the next click. The English heading gets a
                ' suffix, so "Heading" holding X shows as "X :-". The Hindi heading is shown
                ' unchanged.
                If PalmMaster.rbEnglish.Checked Then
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
    ''' Same steps as P25_Click for image P26: tick and persist C26 if needed, raise P26 alone, then
    ''' show P26's row in the chosen language.
    ''' </summary>
    Sub P26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P26.Click
        Try
            If Not C26.Checked Then
                C26.Checked = True
                C26.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'C26'")
            End If
            ' P26 is raised and the other seven images, including P25, are reset.
            P26.BorderStyle = BorderStyle.Fixed3D
            P25.BorderStyle = BorderStyle.None
            P27.BorderStyle = BorderStyle.None
            P28.BorderStyle = BorderStyle.None
            P29.BorderStyle = BorderStyle.None
            P30.BorderStyle = BorderStyle.None
            P31.BorderStyle = BorderStyle.None
            P32.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'P26'")
            If MyReader.Read Then
                If PalmMaster.rbEnglish.Checked Then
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
    ''' Same steps as P25_Click for image P27, writing by ChkBoxName C27 and reading by ImageName
    ''' P27.
    ''' </summary>
    Sub P27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P27.Click
        Try
            If Not C27.Checked Then
                C27.Checked = True
                C27.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'C27'")
            End If
            P27.BorderStyle = BorderStyle.Fixed3D
            P26.BorderStyle = BorderStyle.None
            P25.BorderStyle = BorderStyle.None
            P28.BorderStyle = BorderStyle.None
            P29.BorderStyle = BorderStyle.None
            P30.BorderStyle = BorderStyle.None
            P31.BorderStyle = BorderStyle.None
            P32.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'P27'")
            If MyReader.Read Then
                If PalmMaster.rbEnglish.Checked Then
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
    ''' Same steps as P25_Click for image P28; the tick is persisted only if C28 was not already
    ''' ticked.
    ''' </summary>
    Sub P28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P28.Click
        Try
            If Not C28.Checked Then
                C28.Checked = True
                C28.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'C28'")
            End If
            P28.BorderStyle = BorderStyle.Fixed3D
            P26.BorderStyle = BorderStyle.None
            P27.BorderStyle = BorderStyle.None
            P25.BorderStyle = BorderStyle.None
            P29.BorderStyle = BorderStyle.None
            P30.BorderStyle = BorderStyle.None
            P31.BorderStyle = BorderStyle.None
            P32.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'P28'")
            If MyReader.Read Then
                If PalmMaster.rbEnglish.Checked Then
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
    ''' Same steps as P25_Click for image P29; its label and text are cleared before the lookup, so
    ''' a missing row leaves them empty.
    ''' </summary>
    Sub P29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P29.Click
        Try
            If Not C29.Checked Then
                C29.Checked = True
                C29.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'C29'")
            End If
            P29.BorderStyle = BorderStyle.Fixed3D
            P26.BorderStyle = BorderStyle.None
            P27.BorderStyle = BorderStyle.None
            P28.BorderStyle = BorderStyle.None
            P25.BorderStyle = BorderStyle.None
            P30.BorderStyle = BorderStyle.None
            P31.BorderStyle = BorderStyle.None
            P32.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'P29'")
            If MyReader.Read Then
                If PalmMaster.rbEnglish.Checked Then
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
    ''' Same steps as P25_Click for image P30, with P30 the only image left with a raised border.
    ''' </summary>
    Sub P30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P30.Click
        Try
            If Not C30.Checked Then
                C30.Checked = True
                C30.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'C30'")
            End If
            P30.BorderStyle = BorderStyle.Fixed3D
            P26.BorderStyle = BorderStyle.None
            P27.BorderStyle = BorderStyle.None
            P28.BorderStyle = BorderStyle.None
            P29.BorderStyle = BorderStyle.None
            P25.BorderStyle = BorderStyle.None
            P31.BorderStyle = BorderStyle.None
            P32.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'P30'")
            If MyReader.Read Then
                If PalmMaster.rbEnglish.Checked Then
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
    ''' Same steps as P25_Click for image P31, choosing English or Hindi fonts and columns from
    ''' PalmMaster's rbEnglish.
    ''' </summary>
    Sub P31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P31.Click
        Try
            If Not C31.Checked Then
                C31.Checked = True
                C31.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'C31'")
            End If
            P31.BorderStyle = BorderStyle.Fixed3D
            P26.BorderStyle = BorderStyle.None
            P27.BorderStyle = BorderStyle.None
            P28.BorderStyle = BorderStyle.None
            P29.BorderStyle = BorderStyle.None
            P30.BorderStyle = BorderStyle.None
            P25.BorderStyle = BorderStyle.None
            P32.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'P31'")
            If MyReader.Read Then
                If PalmMaster.rbEnglish.Checked Then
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
    ''' Same steps as P25_Click for image P32, the last of the eight images.
    ''' </summary>
    Sub P32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P32.Click
        Try
            If Not C32.Checked Then
                C32.Checked = True
                C32.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'C32'")
            End If
            P32.BorderStyle = BorderStyle.Fixed3D
            P26.BorderStyle = BorderStyle.None
            P27.BorderStyle = BorderStyle.None
            P28.BorderStyle = BorderStyle.None
            P29.BorderStyle = BorderStyle.None
            P30.BorderStyle = BorderStyle.None
            P31.BorderStyle = BorderStyle.None
            P25.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'P32'")
            If MyReader.Read Then
                If PalmMaster.rbEnglish.Checked Then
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
    ''' Asks before leaving because closing here discards the selections. On Yes it resets Stts and
    ''' closes; on No, or any other answer, the page stays open and nothing is written.
    ''' </summary>
    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        Try
            Dim answer As String = MsgBox("If You Close This Page, All Selected Life Lines Will Be Cancelled. Do You Wish To Exit This Page ?", MsgBoxStyle.YesNo)
            If answer = vbYes Then
                ' LIKE 'P%' matches every row whose ImageName starts with P, so it resets rows for
                ' images beyond P25 to P32 as well, not just this page's eight.
                executereader("update PalmMaster Set Stts=No Where ImageName like 'P%'")
                Me.Close()
            ElseIf answer = vbNo Then
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Moves on to LifeLine5 without writing anything, so the Stts values saved by earlier clicks
    ''' stay in place for later pages. If showing LifeLine5 throws, this page is not closed.
    ''' </summary>
    Private Sub btnNxt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNxt.Click
        Try
            LifeLine5.MdiParent = PalmMaster
            LifeLine5.Show()
            LifeLine5.Focus()
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Unticking C25 undoes the selection: the box is hidden, so the only way to reselect is
    ''' clicking image P25 again. The heading and text are cleared even if another image's text was
    ''' on display, and Stts is set to No by ChkBoxName.
    ''' </summary>
    Private Sub C25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C25.Click
        Try
            C25.Visible = False
            C25.Checked = False
            lblHdng.Text = ""
            P25.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'C25'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same undo as C25_Click for C26: hide and untick the box, clear the shown text, drop P26's
    ''' border and write Stts = No.
    ''' </summary>
    Private Sub C26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C26.Click
        Try
            C26.Visible = False
            C26.Checked = False
            lblHdng.Text = ""
            P26.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'C26'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same undo as C25_Click for C27; only P27's border is reset, so a raised border on another
    ''' image stays.
    ''' </summary>
    Private Sub C27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C27.Click
        Try
            C27.Visible = False
            C27.Checked = False
            lblHdng.Text = ""
            P27.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'C27'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same undo as C25_Click for C28, persisting Stts = No for the row whose ChkBoxName is C28.
    ''' </summary>
    Private Sub C28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C28.Click
        Try
            C28.Visible = False
            C28.Checked = False
            lblHdng.Text = ""
            P28.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'C28'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same undo as C25_Click for C29; the shared heading and description are cleared regardless of
    ''' which image they belonged to.
    ''' </summary>
    Private Sub C29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C29.Click
        Try
            C29.Visible = False
            C29.Checked = False
            lblHdng.Text = ""
            P29.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'C29'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same undo as C25_Click for C30; after this a reload shows C30 hidden unless another P30 row
    ''' still has Stts = Yes.
    ''' </summary>
    Private Sub C30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C30.Click
        Try
            C30.Visible = False
            C30.Checked = False
            lblHdng.Text = ""
            P30.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'C30'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same undo as C25_Click for C31, hiding the box until image P31 is clicked again.
    ''' </summary>
    Private Sub C31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C31.Click
        Try
            C31.Visible = False
            C31.Checked = False
            lblHdng.Text = ""
            P31.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'C31'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same undo as C25_Click for C32, the last checkbox on the page.
    ''' </summary>
    Private Sub C32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C32.Click
        Try
            C32.Visible = False
            C32.Checked = False
            lblHdng.Text = ""
            P32.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'C32'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
