''' <summary>
''' Lets the user select and deselect eight signs, L25 through L32, on one page of a multi-page
''' sequence. Each selection is stored as a Stts flag in the PalmMaster table, so it survives moving
''' between pages. On load, each checkbox CL25–CL32 is shown and ticked only if its row is already
''' flagged. Clicking an image flags it, highlights it and shows its heading and description in the
''' language chosen on the PalmMaster form. Clicking the visible checkbox unflags the sign. Each
''' query's rows are read from MyReader straight after its executereader call.
''' </summary>
Public Class SpecialSign4

    ''' <summary>
    ''' Opens the previous page inside the PalmMaster MDI window, then closes this one. Flags
    ''' already written to the table stay set, so the selections made here reappear when the user
    ''' comes back.
    ''' </summary>
    Private Sub BtnPrv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrv.Click
        Try
            ' MdiParent is set before Show so that the page opens inside the main window rather
            ' than as a separate top-level window.
            SpecialSign3.MdiParent = PalmMaster
            SpecialSign3.Show()
            SpecialSign3.Focus()
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Moves forward to SpecialSign5 in the same way. Nothing is saved here, because each selection
    ''' was written to the table when it was made.
    ''' </summary>
    Private Sub btnNxt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNxt.Click
        Try
            SpecialSign5.MdiParent = PalmMaster
            SpecialSign5.Show()
            SpecialSign5.Focus()
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Rebuilds the checkbox state from the table rather than from anything held in memory. A page
    ''' reopened through Previous or Next therefore shows exactly the signs that are still flagged.
    ''' </summary>
    Private Sub SpecialSign4_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Read returns True when any row for L25 has Stts set; the ID itself is never used.
            ' For example, if a row with ImageName 'L25' and Stts Yes exists, CL25 appears ticked;
            ' with no such row, CL25 stays hidden. The same test repeats for L26 through L32
            ' below.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='L25'")
            If MyReader.Read Then
                CL25.Checked = True
                CL25.Visible = True
            Else
                CL25.Visible = False
                CL25.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='L26'")
            If MyReader.Read Then
                CL26.Checked = True
                CL26.Visible = True
            Else
                CL26.Visible = False
                CL26.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='L27'")
            If MyReader.Read Then
                CL27.Checked = True
                CL27.Visible = True
            Else
                CL27.Visible = False
                CL27.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='L28'")
            If MyReader.Read Then
                CL28.Checked = True
                CL28.Visible = True
            Else
                CL28.Visible = False
                CL28.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='L29'")
            If MyReader.Read Then
                CL29.Checked = True
                CL29.Visible = True
            Else
                CL29.Visible = False
                CL29.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='L30'")
            If MyReader.Read Then
                CL30.Checked = True
                CL30.Visible = True
            Else
                CL30.Visible = False
                CL30.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='L31'")
            If MyReader.Read Then
                CL31.Checked = True
                CL31.Visible = True
            Else
                CL31.Visible = False
                CL31.Checked = False
            End If
            ' This is the last of the eight checks. A hidden checkbox marks an unselected sign,
            ' which matches the checkbox handlers below: they hide a checkbox when they untick it.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='L32'")
            If MyReader.Read Then
                CL32.Checked = True
                CL32.Visible = True
            Else
                CL32.Visible = False
                CL32.Checked = False
            End If

            ' Setting both limits to the current size stops the user from resizing the form. These
            ' lines run only after all eight queries succeed. If any query throws, control jumps
            ' to the Catch and the size limits are never set.
            Me.MaximumSize = Me.Size
            Me.MinimumSize = Me.Size
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The hand cursor marks each sign image as clickable. Handler names do not match the image
    ''' numbers; the Handles clause decides which image each pair serves, so PictureBox7 serves L28.
    ''' </summary>
    Private Sub PictureBox1_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L25.MouseHover
        L25.Cursor = Cursors.Hand
    End Sub
    ''' <summary>
    ''' Restores the normal cursor when the pointer leaves L25, undoing the hover change.
    ''' </summary>
    Private Sub PictureBox1_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L25.MouseLeave
        L25.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox2_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L26.MouseHover
        L26.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox2_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L26.MouseLeave
        L26.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox3_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L27.MouseHover
        L27.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox3_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L27.MouseLeave
        L27.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox7_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L28.MouseHover
        L28.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox7_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L28.MouseLeave
        L28.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox4_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L29.MouseHover
        L29.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox4_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L29.MouseLeave
        L29.Cursor = Cursors.Default
    End Sub
    ''' <summary>
    ''' PictureBox8 serves L30 and PictureBox4 serves L29. To change a sign's hover behaviour,
    ''' search by the Handles clause, not by the handler name.
    ''' </summary>
    Private Sub PictureBox8_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L30.MouseHover
        L30.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox8_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L30.MouseLeave
        L30.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox5_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L31.MouseHover
        L31.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox5_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L31.MouseLeave
        L31.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox6_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L32.MouseHover
        L32.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox6_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L32.MouseLeave
        L32.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Selects a sign: it flags the sign, highlights it, then shows its text. The update runs only
    ''' when CL25 was unticked, so clicking an image that is already selected just redisplays its
    ''' text without writing again. The write matches on ChkBoxName, while the load and display
    ''' queries match on ImageName, so both columns must agree for a row.
    ''' </summary>
    Sub P17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L25.Click
        Try
            If CL25.Checked = False Then
                CL25.Checked = True
                CL25.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CL25'")
            End If
            ' Only one image carries the Fixed3D border at a time. Every other image in the set is
            ' reset to None, so the highlight follows the last click.
            L25.BorderStyle = BorderStyle.Fixed3D
            L26.BorderStyle = BorderStyle.None
            L27.BorderStyle = BorderStyle.None
            L28.BorderStyle = BorderStyle.None
            L29.BorderStyle = BorderStyle.None
            L30.BorderStyle = BorderStyle.None
            L31.BorderStyle = BorderStyle.None
            L32.BorderStyle = BorderStyle.None
            ' The fields are cleared first so that, if no row has ImageName 'L25', the heading and
            ' text stay blank instead of still showing the previously clicked sign.
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'L25'")
            If MyReader.Read Then
                ' The language is read from the rbEnglish radio button on the PalmMaster form at
                ' click time, so a language switch affects only the next click, not text already
                ' shown. For example, with English chosen and Heading holding "Line", the label
                ' shows "Line :-". The other branch shows HeadingH as it is, with no suffix.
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
    ''' Does the same as the L25 handler for L26: it flags the sign through ChkBoxName 'CL26',
    ''' highlights L26 alone, then shows the L26 row's text.
    ''' </summary>
    Sub P18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L26.Click
        Try
            If CL26.Checked = False Then
                CL26.Checked = True
                CL26.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CL26'")
            End If
            L26.BorderStyle = BorderStyle.Fixed3D
            L25.BorderStyle = BorderStyle.None
            L27.BorderStyle = BorderStyle.None
            L28.BorderStyle = BorderStyle.None
            L29.BorderStyle = BorderStyle.None
            L30.BorderStyle = BorderStyle.None
            L31.BorderStyle = BorderStyle.None
            L32.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'L26'")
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
    ''' Handles L27. Selecting never toggles, so a second click on a selected image leaves the flag
    ''' set; only the checkbox handlers clear it.
    ''' </summary>
    Sub P19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L27.Click
        Try
            If CL27.Checked = False Then
                CL27.Checked = True
                CL27.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CL27'")
            End If
            L27.BorderStyle = BorderStyle.Fixed3D
            L26.BorderStyle = BorderStyle.None
            L25.BorderStyle = BorderStyle.None
            L28.BorderStyle = BorderStyle.None
            L29.BorderStyle = BorderStyle.None
            L30.BorderStyle = BorderStyle.None
            L31.BorderStyle = BorderStyle.None
            L32.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'L27'")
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
    ''' Handles L28. The steps run in the order write, border, clear, display. An exception at any
    ''' step shows a message but keeps whatever the earlier steps already changed. For example, if
    ''' the update succeeds and the display query then fails, L28 stays flagged with its border set.
    ''' </summary>
    Sub P20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L28.Click
        Try
            If CL28.Checked = False Then
                CL28.Checked = True
                CL28.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CL28'")
            End If
            L28.BorderStyle = BorderStyle.Fixed3D
            L26.BorderStyle = BorderStyle.None
            L27.BorderStyle = BorderStyle.None
            L25.BorderStyle = BorderStyle.None
            L29.BorderStyle = BorderStyle.None
            L30.BorderStyle = BorderStyle.None
            L31.BorderStyle = BorderStyle.None
            L32.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'L28'")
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
    ''' Handles L29. The border list names all eight images one by one, so adding a sign to this
    ''' page means adding a line to every selection handler.
    ''' </summary>
    Sub P21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L29.Click
        Try
            If CL29.Checked = False Then
                CL29.Checked = True
                CL29.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CL29'")
            End If
            L29.BorderStyle = BorderStyle.Fixed3D
            L26.BorderStyle = BorderStyle.None
            L27.BorderStyle = BorderStyle.None
            L28.BorderStyle = BorderStyle.None
            L25.BorderStyle = BorderStyle.None
            L30.BorderStyle = BorderStyle.None
            L31.BorderStyle = BorderStyle.None
            L32.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'L29'")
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
    ''' Handles L30 and reads the row whose ImageName is 'L30'.
    ''' </summary>
    Sub P22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L30.Click
        Try
            If CL30.Checked = False Then
                CL30.Checked = True
                CL30.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CL30'")
            End If
            L30.BorderStyle = BorderStyle.Fixed3D
            L26.BorderStyle = BorderStyle.None
            L27.BorderStyle = BorderStyle.None
            L28.BorderStyle = BorderStyle.None
            L29.BorderStyle = BorderStyle.None
            L25.BorderStyle = BorderStyle.None
            L31.BorderStyle = BorderStyle.None
            L32.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'L30'")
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
    ''' Handles L31. The text comes from the first matching row only, because Read is called once.
    ''' </summary>
    Sub P23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L31.Click
        Try
            If CL31.Checked = False Then
                CL31.Checked = True
                CL31.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CL31'")
            End If
            L31.BorderStyle = BorderStyle.Fixed3D
            L26.BorderStyle = BorderStyle.None
            L27.BorderStyle = BorderStyle.None
            L28.BorderStyle = BorderStyle.None
            L29.BorderStyle = BorderStyle.None
            L30.BorderStyle = BorderStyle.None
            L25.BorderStyle = BorderStyle.None
            L32.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'L31'")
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
    ''' Handles L32, the last of the eight selection handlers.
    ''' </summary>
    Sub P24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L32.Click
        Try
            If CL32.Checked = False Then
                CL32.Checked = True
                CL32.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CL32'")
            End If
            L32.BorderStyle = BorderStyle.Fixed3D
            L26.BorderStyle = BorderStyle.None
            L27.BorderStyle = BorderStyle.None
            L28.BorderStyle = BorderStyle.None
            L29.BorderStyle = BorderStyle.None
            L30.BorderStyle = BorderStyle.None
            L31.BorderStyle = BorderStyle.None
            L25.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'L32'")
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
    ''' Asks for confirmation because closing here, unlike Previous or Next, clears the selections.
    ''' </summary>
    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        Try
            Dim answer As String
            ' The prompt offers only Yes and No, so the result is always one of the two branches
            ' below.
            answer = MsgBox("If You Close This Page, All Selected Special Sign Will Be Cancelled. Do You Wish To Exit This Page ?", MsgBoxStyle.YesNo)
            If answer = vbYes Then
                ' The pattern 'L%' matches every row whose ImageName starts with L, including rows
                ' not shown on this page. The checkboxes themselves are not reset, because the
                ' form closes straight after.
                executereader("update PalmMaster Set Stts=No Where ImageName like 'L%'")
                Me.Close()
            ElseIf answer = vbNo Then
                ' Choosing No leaves both the form and the table unchanged.
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' A checkbox is visible only for a selected sign, so clicking it acts as deselection. The box
    ''' is hidden, the L25 border is removed, the text panel is emptied and the row's Stts is set to
    ''' No. The heading and text are cleared even if they were showing a different sign.
    ''' </summary>
    Private Sub CS25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CL25.Click
        Try
            CL25.Visible = False
            CL25.Checked = False
            lblHdng.Text = ""
            L25.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CL25'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Deselects L26. Checked is set to False explicitly, so the result does not depend on how the
    ''' click itself toggled the box.
    ''' </summary>
    Private Sub CS26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CL26.Click
        Try
            CL26.Visible = False
            CL26.Checked = False
            lblHdng.Text = ""
            L26.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CL26'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Deselects L27. Once hidden, the box cannot be clicked again until the L27 image is selected
    ''' anew.
    ''' </summary>
    Private Sub CS27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CL27.Click
        Try
            CL27.Visible = False
            CL27.Checked = False
            lblHdng.Text = ""
            L27.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CL27'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Deselects L28, matching the row on ChkBoxName 'CL28', as the selection handler does.
    ''' </summary>
    Private Sub CS28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CL28.Click
        Try
            CL28.Visible = False
            CL28.Checked = False
            lblHdng.Text = ""
            L28.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""

            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CL28'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Deselects L29. The table write comes last, so if an earlier UI step failed, the flag would
    ''' stay set.
    ''' </summary>
    Private Sub CS29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CL29.Click
        Try
            CL29.Visible = False
            CL29.Checked = False
            lblHdng.Text = ""
            L29.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CL29'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Deselects L30. Only L30 loses its border, so if another image was highlighted, it keeps its
    ''' border while the text panel is emptied.
    ''' </summary>
    Private Sub CS30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CL30.Click
        Try
            CL30.Visible = False
            CL30.Checked = False
            lblHdng.Text = ""
            L30.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CL30'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Deselects L31 with the same steps as the other checkbox handlers.
    ''' </summary>
    Private Sub CS31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CL31.Click
        Try
            CL31.Visible = False
            CL31.Checked = False
            lblHdng.Text = ""
            L31.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CL31'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Deselects L32, the last of the eight.
    ''' </summary>
    Private Sub CS32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CL32.Click
        Try
            CL32.Visible = False
            CL32.Checked = False
            lblHdng.Text = ""
            L32.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CL32'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
