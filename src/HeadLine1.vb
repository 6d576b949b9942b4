''' <summary>
''' Shows eight clickable headline pictures (H1 to H8) inside the PalmMaster MDI parent and records
''' in the PalmMaster table which of them the user has selected. All database work goes through the
''' shared executereader helper, and results are read back through MyReader. On load, each picture's
''' checkbox is shown and ticked only if a row with that ImageName already has Stts = Yes. Clicking
''' a picture marks its row selected, outlines it, and shows its text in English or Hindi. Clicking
''' a visible checkbox undoes that selection, and confirming Close clears the selections for a fixed
''' id range.
''' </summary>
Public Class HeadLine1
    ''' <summary>
    ''' Opens the previous page as another child of PalmMaster and brings it forward. Unlike the
    ''' next button, it leaves this page open, so both pages stay inside the MDI parent.
    ''' </summary>
    Private Sub BtnPrv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrv.Click
        Try
            ' Setting MdiParent before Show makes the page open inside PalmMaster rather than as a
            ' separate top-level window.
            LifeLine11.MdiParent = PalmMaster
            LifeLine11.Show()
            LifeLine11.Focus()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Moves on to HeadLine2 inside the same MDI parent. Selections already written to the table
    ''' stay as they are, because moving forward runs no update.
    ''' </summary>
    Private Sub btnNxt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNxt.Click
        Try
            HeadLine2.MdiParent = PalmMaster
            HeadLine2.Show()
            HeadLine2.Focus()
            ' Closing comes last, so if showing HeadLine2 throws, this page stays open and the
            ' catch reports the error.
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds checkbox state from the table rather than from anything held in memory, so
    ''' selections made on an earlier visit reappear. The eight blocks are identical apart from the
    ''' ImageName literal and the checkbox they drive.
    ''' </summary>
    Private Sub HeadLine1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Each executereader call replaces the result in MyReader, so the Read below must
            ' happen before the next query is issued.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='H1'")

            ' Read returns True when at least one row matched; one match is enough and any extra
            ' rows are ignored. For example, if the H1 row has Stts = Yes, CH1 appears ticked;
            ' otherwise it is hidden.
            If MyReader.Read = True Then
                CH1.Checked = True
                CH1.Visible = True
            Else
                ' A hidden checkbox cannot be clicked, so the only way to select this headline is
                ' to click the H1 picture.
                CH1.Visible = False
                CH1.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='H2'")

            If MyReader.Read = True Then
                CH2.Checked = True
                CH2.Visible = True
            Else
                CH2.Visible = False
                CH2.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='H3'")

            If MyReader.Read = True Then
                CH3.Checked = True
                CH3.Visible = True
            Else
                CH3.Visible = False
                CH3.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='H4'")

            If MyReader.Read = True Then
                CH4.Checked = True
                CH4.Visible = True
            Else
                CH4.Visible = False
                CH4.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='H5'")

            If MyReader.Read = True Then
                CH5.Checked = True
                CH5.Visible = True
            Else
                CH5.Visible = False
                CH5.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='H6'")

            If MyReader.Read = True Then
                CH6.Checked = True
                CH6.Visible = True
            Else
                CH6.Visible = False
                CH6.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='H7'")

            If MyReader.Read = True Then
                CH7.Checked = True
                CH7.Visible = True
            Else
                CH7.Visible = False
                CH7.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='H8'")

            If MyReader.Read = True Then
                CH8.Checked = True
                CH8.Visible = True
            Else
                CH8.Visible = False
                CH8.Checked = False
            End If
            ' Pinning both limits to the current size stops the user from resizing the form. It
            ' runs after all eight queries, so an exception in any of them skips it and the form
            ' stays resizable.
            Me.MaximumSize = Me.Size
            Me.MinimumSize = Me.Size
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' The hover and leave handlers switch each picture's cursor to a hand and back, hinting that
    ''' it can be clicked. The picture each handler serves is set by its Handles clause, not by its
    ''' name.
    ''' </summary>
    Private Sub PictureBox1_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles H1.MouseHover
        H1.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles H1.MouseLeave
        H1.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox2_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles H2.MouseHover
        H2.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles H2.MouseLeave
        H2.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox3_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles H3.MouseHover
        H3.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles H3.MouseLeave
        H3.Cursor = Cursors.Default
    End Sub
    ''' <summary>
    ''' Despite the PictureBox7 name, this pair serves H4. The remaining pairs are matched the same
    ''' way by Handles, for example PictureBox4 for H5 and PictureBox8 for H6.
    ''' </summary>
    Private Sub PictureBox7_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles H4.MouseHover
        H4.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox7_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles H4.MouseLeave
        H4.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox4_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles H5.MouseHover
        H5.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles H5.MouseLeave
        H5.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox8_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles H6.MouseHover
        H6.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox8_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles H6.MouseLeave
        H6.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox5_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles H7.MouseHover
        H7.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox5_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles H7.MouseLeave
        H7.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox6_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles H8.MouseHover
        H8.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox6_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles H8.MouseLeave
        H8.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Selects headline H1: it saves the selection, outlines H1 alone and shows its text. The seven
    ''' handlers below repeat this with only the picture, checkbox and literals changed, so any edit
    ''' here must be copied to all eight.
    ''' </summary>
    Sub P17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles H1.Click
        Try
            'CheckBox must be ON whether any one click on Any Headline 
            If CH1.Checked = False Then
                ' Because of the guard, the update runs once per selection; clicking an already
                ' ticked picture again only refreshes the display.
                CH1.Checked = True
                CH1.Visible = True
                ' This write finds the row by ChkBoxName, while HeadLine1_Load checks ImageName.
                ' The row whose ChkBoxName is 'CH1' must therefore be the one whose ImageName is
                ' 'H1' for the tick to return on the next load.
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CH1'")
            End If

            'Border Appears Around the Selected PictureBox Only
            H1.BorderStyle = BorderStyle.Fixed3D
            ' Every other picture is reset explicitly because the previous selection may be any of
            ' the eight; dropping one of these lines would leave a stale border.
            H2.BorderStyle = BorderStyle.None
            H3.BorderStyle = BorderStyle.None
            H4.BorderStyle = BorderStyle.None
            H5.BorderStyle = BorderStyle.None
            H6.BorderStyle = BorderStyle.None
            H7.BorderStyle = BorderStyle.None
            H8.BorderStyle = BorderStyle.None
            ' Clearing first keeps the previous headline's text from lingering if the lookup below
            ' finds no row.
            lblHdng.Text = ""
            RichTextBox1.Text = ""

            ' Reads the picture's whole row regardless of Stts, because the heading and
            ' description columns for both languages are on that row.
            executereader("Select * From PalmMaster Where ImageName = 'H1'")

            If MyReader.Read = True Then
                ' The language comes from the parent form's radio button at click time. Switching
                ' languages therefore takes effect on the next picture click, not on text already
                ' shown.
                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish
                    RichTextBox1.Font = fntEnglish
                    ' Only the English heading gets the " :-" suffix: a heading stored as "Life"
                    ' shows as "Life :-", while the Hindi heading is shown exactly as stored.
                    lblHdng.Text = MyReader("Heading") & " :-"
                    RichTextBox1.Text = MyReader("Desc")
                Else
                    ' The font is set alongside the text, so a click after a language switch never
                    ' shows Hindi text in the English font or the reverse.
                    lblHdng.Font = fntHindi
                    RichTextBox1.Font = fntHindi
                    lblHdng.Text = MyReader("HeadingH")
                    RichTextBox1.Text = MyReader("DescH")
                End If
            End If
        Catch ex As Exception
            ' Any failure, such as a column name missing from the reader, is shown in a message
            ' box. The form stays open with whatever was set before the failure.
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same flow as P17_Click, for picture H2 and checkbox CH2.
    ''' </summary>
    Sub P18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles H2.Click
        Try

            If CH2.Checked = False Then
                CH2.Checked = True
                CH2.Visible = True
                ' As with CH1, this update finds the row by ChkBoxName 'CH2', while the load check
                ' and the lookup below use ImageName 'H2'.
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CH2'")
            End If
            H2.BorderStyle = BorderStyle.Fixed3D
            H1.BorderStyle = BorderStyle.None
            H3.BorderStyle = BorderStyle.None
            H4.BorderStyle = BorderStyle.None
            H5.BorderStyle = BorderStyle.None
            H6.BorderStyle = BorderStyle.None
            H7.BorderStyle = BorderStyle.None
            H8.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'H2'")

            If MyReader.Read = True Then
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
    ''' Same flow as P17_Click, for picture H3 and checkbox CH3.
    ''' </summary>
    Sub P19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles H3.Click
        Try

            If CH3.Checked = False Then
                CH3.Checked = True
                CH3.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CH3'")
            End If
            H3.BorderStyle = BorderStyle.Fixed3D
            H2.BorderStyle = BorderStyle.None
            H1.BorderStyle = BorderStyle.None
            H4.BorderStyle = BorderStyle.None
            H5.BorderStyle = BorderStyle.None
            H6.BorderStyle = BorderStyle.None
            H7.BorderStyle = BorderStyle.None
            H8.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'H3'")

            If MyReader.Read = True Then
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
    ''' Same flow for H4 and CH4. This handler and the ones below are Public, so other code can call
    ''' them directly to select a headline.
    ''' </summary>
    Public Sub P20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles H4.Click
        Try

            If CH4.Checked = False Then
                CH4.Checked = True
                CH4.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CH4'")
            End If
            H4.BorderStyle = BorderStyle.Fixed3D
            H2.BorderStyle = BorderStyle.None
            H3.BorderStyle = BorderStyle.None
            H1.BorderStyle = BorderStyle.None
            H5.BorderStyle = BorderStyle.None
            H6.BorderStyle = BorderStyle.None
            H7.BorderStyle = BorderStyle.None
            H8.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'H4'")

            If MyReader.Read = True Then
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
    ''' Same flow for H5 and CH5.
    ''' </summary>
    Public Sub P21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles H5.Click
        Try

            If CH5.Checked = False Then
                CH5.Checked = True
                CH5.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CH5'")
            End If
            H5.BorderStyle = BorderStyle.Fixed3D
            H2.BorderStyle = BorderStyle.None
            H3.BorderStyle = BorderStyle.None
            H4.BorderStyle = BorderStyle.None
            H1.BorderStyle = BorderStyle.None
            H6.BorderStyle = BorderStyle.None
            H7.BorderStyle = BorderStyle.None
            H8.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'H5'")

            If MyReader.Read = True Then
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
    ''' Same flow for H6 and CH6.
    ''' </summary>
    Public Sub P22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles H6.Click
        Try

            If CH6.Checked = False Then
                CH6.Checked = True
                CH6.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CH6'")
            End If
            H6.BorderStyle = BorderStyle.Fixed3D
            H2.BorderStyle = BorderStyle.None
            H3.BorderStyle = BorderStyle.None
            H4.BorderStyle = BorderStyle.None
            H5.BorderStyle = BorderStyle.None
            H1.BorderStyle = BorderStyle.None
            H7.BorderStyle = BorderStyle.None
            H8.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'H6'")

            If MyReader.Read = True Then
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
    ''' Same flow for H7 and CH7.
    ''' </summary>
    Public Sub P23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles H7.Click
        Try
            If CH7.Checked = False Then
                CH7.Checked = True
                CH7.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CH7'")
            End If
            H7.BorderStyle = BorderStyle.Fixed3D
            H2.BorderStyle = BorderStyle.None
            H3.BorderStyle = BorderStyle.None
            H4.BorderStyle = BorderStyle.None
            H5.BorderStyle = BorderStyle.None
            H6.BorderStyle = BorderStyle.None
            H1.BorderStyle = BorderStyle.None
            H8.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'H7'")

            If MyReader.Read = True Then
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
    ''' Same flow for H8 and CH8, the last of the eight selection handlers.
    ''' </summary>
    Public Sub P24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles H8.Click
        Try

            If CH8.Checked = False Then
                CH8.Checked = True
                CH8.Visible = True
                Module1.executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CH8'")
            End If
            H8.BorderStyle = BorderStyle.Fixed3D
            H2.BorderStyle = BorderStyle.None
            H3.BorderStyle = BorderStyle.None
            H4.BorderStyle = BorderStyle.None
            H5.BorderStyle = BorderStyle.None
            H6.BorderStyle = BorderStyle.None
            H7.BorderStyle = BorderStyle.None
            H1.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""

            Module1.executereader("Select * From PalmMaster Where ImageName = 'H8'")

            If MyReader.Read = True Then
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
    ''' Asks for confirmation first, because closing clears every selection from this page in the
    ''' table, not just the current one.
    ''' </summary>
    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        Try
            Dim answer As String

            'If Close button Clicked the Selection marked by the Palm Master will be Reset
            answer = MsgBox("If You Close This Page, All Selected Head Lines Will Be Cancelled. Do You Wish To Exit This Page ?", MsgBoxStyle.YesNo)
            ' Only Yes writes anything; No returns without changes and the form stays open.
            If answer = vbYes Then
                ' Resets Stts for every row whose ImageName starts with H and whose id is 84
                ' through 130 inclusive, since both bounds are strict. The filter uses the id
                ' range and the prefix, not the eight names used above, so any H-named row in that
                ' range is reset.
                Module1.executereader("update PalmMaster Set Stts=No Where ImageName like 'H%'and id>83 and id<131")
                ' The form closes only after the update succeeds; if the update throws, the catch
                ' shows the error and the page stays open.
                Me.Close()
            ElseIf answer = vbNo Then
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Clicking CH1 cancels H1: the checkbox hides itself, the shown text and H1's outline are
    ''' cleared, and the row is marked Stts = No.
    ''' </summary>
    Private Sub CH1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CH1.Click
        Try
            ' Once hidden, the checkbox can return only when H1 is clicked again, which ticks and
            ' shows it.
            CH1.Visible = False
            CH1.Checked = False
            ' The text is cleared even if a different headline's text is on screen, because
            ' nothing here checks which picture is currently outlined.
            lblHdng.Text = ""
            H1.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            ' Like the select update, this finds the row by ChkBoxName rather than ImageName.
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CH1'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same as CH1_Click, for CH2 and H2. The handlers down to CH8_Click differ only in names and
    ''' literals, so any change must be repeated in each.
    ''' </summary>
    Private Sub CH2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CH2.Click
        Try
            CH2.Visible = False
            CH2.Checked = False
            lblHdng.Text = ""
            H2.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CH2'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub CH3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CH3.Click
        Try
            CH3.Visible = False
            CH3.Checked = False
            lblHdng.Text = ""
            H3.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CH3'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub CH4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CH4.Click
        Try
            CH4.Visible = False
            CH4.Checked = False
            lblHdng.Text = ""
            H4.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CH4'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub CH5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CH5.Click
        Try
            CH5.Visible = False
            CH5.Checked = False
            lblHdng.Text = ""
            H5.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CH5'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub CH6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CH6.Click
        Try
            CH6.Visible = False
            CH6.Checked = False
            lblHdng.Text = ""
            H6.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CH6'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub CH7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CH7.Click
        Try
            CH7.Visible = False
            CH7.Checked = False
            lblHdng.Text = ""
            H7.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CH7'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The last deselect handler, for CH8 and H8. It also clears the shown text unconditionally.
    ''' </summary>
    Private Sub CH8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CH8.Click
        Try
            CH8.Visible = False
            CH8.Checked = False
            lblHdng.Text = ""
            H8.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CH8'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
