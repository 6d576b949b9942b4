''' <summary>
''' Lets the user pick among eight items, N1 to N8, and shows the heading and description stored for
''' the picked one in the PalmMaster table. The table's Stts column records which items are picked.
''' On load, each checkbox CN1 to CN8 is ticked and shown only when its row already has Stts set, so
''' earlier picks are shown again when the form reopens. Clicking an item sets its row's flag,
''' raises its border and loads its text in the language chosen on the PalmMaster form, while
''' clicking a checkbox undoes that pick. Every query goes through executereader and its result is
''' read from the shared MyReader, so each read must directly follow its own query.
''' </summary>
Public Class TF1
    ''' <summary>
    ''' FateLine
    ''' </summary>
    Private Sub BtnPrv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrv.Click
        ' FateLine6 opens as an MDI child of PalmMaster while this form stays open, so both sit in
        ' the parent at once; any failure is only reported in a message box.
        Try
            With FateLine6
                .MdiParent = PalmMaster
                .Show()
                .Focus()
            End With
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub btnNxt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNxt.Click
        ' TF2 opens in the same MDI parent and this form then closes. Picks are not cleared on
        ' this path, so the Stts flags set here stay in the table.
        Try
            With TF2
                .MdiParent = PalmMaster
                .Show()
                .Focus()
                ' Closing comes last, so TF2 is already shown and focused first; if showing TF2
                ' throws, the Catch runs and this form stays open.
                Me.Close()
            End With
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Rebuilds the checkbox state from the table before the user sees the form, one query per
    ''' item, in the order N1 to N8.
    ''' </summary>
    Private Sub TF1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' A row with Stts = Yes means the item was picked before, so its checkbox is shown
            ' ticked; no such row leaves it hidden and unticked. For example, if only the N3 row
            ' has Stts = Yes, then CN3 is the only visible checkbox after load.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='N1'")
            ' Only whether a first row exists matters here; the ID value itself is never read.
            If MyReader.Read Then
                CN1.Checked = True
                CN1.Visible = True
            Else
                CN1.Visible = False
                CN1.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='N2'")
            If MyReader.Read Then
                CN2.Checked = True
                CN2.Visible = True
            Else
                CN2.Visible = False
                CN2.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='N3'")
            If MyReader.Read Then
                CN3.Checked = True
                CN3.Visible = True
            Else
                CN3.Visible = False
                CN3.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='N4'")
            If MyReader.Read Then
                CN4.Checked = True
                CN4.Visible = True
            Else
                CN4.Visible = False
                CN4.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='N5'")
            If MyReader.Read Then
                CN5.Checked = True
                CN5.Visible = True
            Else
                CN5.Visible = False
                CN5.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='N6'")
            If MyReader.Read Then
                CN6.Checked = True
                CN6.Visible = True
            Else
                CN6.Visible = False
                CN6.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='N7'")
            If MyReader.Read Then
                CN7.Checked = True
                CN7.Visible = True
            Else
                CN7.Visible = False
                CN7.Checked = False
            End If
            ' A failure in any earlier query jumps straight to the Catch, which leaves this and
            ' the other remaining checkboxes at their designer settings.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='N8'")
            If MyReader.Read Then
                CN8.Checked = True
                CN8.Visible = True
            Else
                CN8.Visible = False
                CN8.Checked = False
            End If
            ' Setting both limits to the current size stops the user from resizing the form. This
            ' runs only when all eight queries succeed.
            Me.MaximumSize = Me.Size
            Me.MinimumSize = Me.Size
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Each item N1 to N8 shows a hand cursor while hovered and the default cursor on leave. The
    ''' handler names do not follow the item numbers, so go by the Handles clause.
    ''' </summary>
    Private Sub PictureBox1_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles N1.MouseHover
        N1.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles N1.MouseLeave
        N1.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox2_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles N2.MouseHover
        N2.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles N2.MouseLeave
        N2.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox3_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles N3.MouseHover
        N3.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles N3.MouseLeave
        N3.Cursor = Cursors.Default
    End Sub
    ''' <summary>
    ''' Despite the PictureBox7 name, these two handlers serve N4, as their Handles clauses show.
    ''' </summary>
    Private Sub PictureBox7_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles N4.MouseHover
        N4.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox7_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles N4.MouseLeave
        N4.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox4_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles N5.MouseHover
        N5.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles N5.MouseLeave
        N5.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox8_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles N6.MouseHover
        N6.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox8_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles N6.MouseLeave
        N6.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox5_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles N7.MouseHover
        N7.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox5_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles N7.MouseLeave
        N7.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox6_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles N8.MouseHover
        N8.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox6_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles N8.MouseLeave
        N8.Cursor = Cursors.Default
    End Sub
    ''' <summary>
    ''' Picks N1 and shows its content. It sets CN1 and its row's flag, raises N1's border alone,
    ''' and fills lblHdng and RichTextBox1 from the N1 row.
    ''' </summary>
    Public Sub P17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles N1.Click
        Try
            ' The write runs only when CN1 is unticked, so a repeat click skips it but still
            ' redisplays the text. It matches rows by ChkBoxName, while Load and the select below
            ' match by ImageName, so the row named CN1 must also be the N1 row for the pick to
            ' show after reloading.
            If Not CN1.Checked = True Then
                CN1.Checked = True
                CN1.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CN1'")
            End If

            ' One item at a time carries the raised Fixed3D border, and the other seven are reset
            ' to None. This is how the last clicked item is marked on screen.
            N1.BorderStyle = BorderStyle.Fixed3D
            N2.BorderStyle = BorderStyle.None
            N3.BorderStyle = BorderStyle.None
            N4.BorderStyle = BorderStyle.None
            N5.BorderStyle = BorderStyle.None
            N6.BorderStyle = BorderStyle.None
            N7.BorderStyle = BorderStyle.None
            N8.BorderStyle = BorderStyle.None
            ' Clearing first means a missing N1 row leaves the heading and text empty, instead of
            ' still showing the previous item's content.
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            ' The columns Heading, Desc, HeadingH and DescH are read from this result; only the
            ' first matching row is used.
            executereader("Select * From PalmMaster Where ImageName = 'N1'")
            If MyReader.Read Then
                ' The language is read from rbEnglish on the PalmMaster form at click time, so
                ' changing it there affects only the next click. The English branch appends " :-",
                ' so a Heading of "Line" shows as "Line :-". The H columns are shown unchanged in
                ' fntHindi.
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
            ' If the update above succeeded but the select fails, the item stays picked in the
            ' table while the heading and text stay blank.
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same steps as the N1 handler, applied to N2, its checkbox CN2 and the rows named CN2 and N2.
    ''' </summary>
    Public Sub P18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles N2.Click
        Try
            If Not CN2.Checked = True Then
                CN2.Checked = True
                CN2.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CN2'")
            End If

            ' N2 now gets the raised border and the other seven lose theirs, including N1 if it
            ' was the previous pick.
            N2.BorderStyle = BorderStyle.Fixed3D
            N1.BorderStyle = BorderStyle.None
            N3.BorderStyle = BorderStyle.None
            N4.BorderStyle = BorderStyle.None
            N5.BorderStyle = BorderStyle.None
            N6.BorderStyle = BorderStyle.None
            N7.BorderStyle = BorderStyle.None
            N8.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'N2'")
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
    ''' Handles N3 with CN3, following the same check, write, border and display steps as the N1
    ''' handler.
    ''' </summary>
    Public Sub P19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles N3.Click
        Try
            If Not CN3.Checked = True Then
                CN3.Checked = True
                CN3.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CN3'")
            End If
            N3.BorderStyle = BorderStyle.Fixed3D
            N2.BorderStyle = BorderStyle.None
            N1.BorderStyle = BorderStyle.None
            N4.BorderStyle = BorderStyle.None
            N5.BorderStyle = BorderStyle.None
            N6.BorderStyle = BorderStyle.None
            N7.BorderStyle = BorderStyle.None
            N8.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            ' The text comes from the N3 row, even though the flag above was written through the
            ' CN3 row.
            executereader("Select * From PalmMaster Where ImageName = 'N3'")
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
    ''' Handles N4. Traced: if CN4 is unticked, it becomes ticked and visible, the CN4 row gets
    ''' Stts=yes, only N4 is raised, and the N4 row's text fills the heading and text box.
    ''' </summary>
    Public Sub P20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles N4.Click
        Try
            If Not CN4.Checked = True Then
                CN4.Checked = True
                CN4.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CN4'")
            End If
            N4.BorderStyle = BorderStyle.Fixed3D
            N2.BorderStyle = BorderStyle.None
            N3.BorderStyle = BorderStyle.None
            N1.BorderStyle = BorderStyle.None
            N5.BorderStyle = BorderStyle.None
            N6.BorderStyle = BorderStyle.None
            N7.BorderStyle = BorderStyle.None
            N8.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'N4'")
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
    ''' Handles N5 with CN5 in the same way; an already ticked CN5 means only the display steps run.
    ''' </summary>
    Public Sub P21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles N5.Click
        Try
            If Not CN5.Checked = True Then
                CN5.Checked = True
                CN5.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CN5'")
            End If

            N5.BorderStyle = BorderStyle.Fixed3D
            N2.BorderStyle = BorderStyle.None
            N3.BorderStyle = BorderStyle.None
            N4.BorderStyle = BorderStyle.None
            N1.BorderStyle = BorderStyle.None
            N6.BorderStyle = BorderStyle.None
            N7.BorderStyle = BorderStyle.None
            N8.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            ' An empty result here leaves both the heading and the text blank, since they were
            ' cleared just above.
            executereader("Select * From PalmMaster Where ImageName = 'N5'")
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
    ''' Handles N6 with CN6, repeating the check, write, border and display steps of the N1 handler.
    ''' </summary>
    Public Sub P22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles N6.Click
        Try
            If Not CN6.Checked = True Then
                CN6.Checked = True
                CN6.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CN6'")
            End If

            N6.BorderStyle = BorderStyle.Fixed3D
            N2.BorderStyle = BorderStyle.None
            N3.BorderStyle = BorderStyle.None
            N4.BorderStyle = BorderStyle.None
            N5.BorderStyle = BorderStyle.None
            N1.BorderStyle = BorderStyle.None
            N7.BorderStyle = BorderStyle.None
            N8.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'N6'")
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
    ''' Handles N7 with CN7 in the same pattern; the border resets list N1 in N7's usual slot, but
    ''' the outcome is still that only N7 is raised.
    ''' </summary>
    Public Sub P23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles N7.Click
        Try
            If Not CN7.Checked = True Then
                CN7.Checked = True
                CN7.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CN7'")
            End If

            N7.BorderStyle = BorderStyle.Fixed3D
            N2.BorderStyle = BorderStyle.None
            N3.BorderStyle = BorderStyle.None
            N4.BorderStyle = BorderStyle.None
            N5.BorderStyle = BorderStyle.None
            N6.BorderStyle = BorderStyle.None
            N1.BorderStyle = BorderStyle.None
            N8.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'N7'")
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
    ''' Last of the eight item handlers, for N8 and CN8. As in the others, any exception is shown as
    ''' its message, and the steps done before it remain in effect.
    ''' </summary>
    Public Sub P24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles N8.Click
        Try
            If Not CN8.Checked = True Then
                CN8.Checked = True
                CN8.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CN8'")
            End If
            N8.BorderStyle = BorderStyle.Fixed3D
            N2.BorderStyle = BorderStyle.None
            N3.BorderStyle = BorderStyle.None
            N4.BorderStyle = BorderStyle.None
            N5.BorderStyle = BorderStyle.None
            N6.BorderStyle = BorderStyle.None
            N7.BorderStyle = BorderStyle.None
            N1.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'N8'")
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
    ''' Lets the user leave after confirming that every pick will be cleared.
    ''' </summary>
    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        Try
            Dim answer As String
            ' Yes clears all picks and closes the form. No leaves the table untouched and the form
            ' open.
            answer = MsgBox("If You Close This Page, All Selected Thumb/Finger Lines Will Be Cancelled. Do You Wish To Exit This Page ?", MsgBoxStyle.YesNo)
            If answer = MsgBoxResult.Yes Then
                ' The LIKE 'N%' pattern matches every row whose ImageName starts with N, so N1 to
                ' N8 are all reset in one statement, along with any other row named that way.
                executereader("update PalmMaster Set Stts=No Where ImageName like 'N%'")
                ' The form closes only after the update returns; if it throws, the Catch reports
                ' it and the form stays open.
                Me.Close()
            ElseIf answer = MsgBoxResult.No Then
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Undoes the N1 pick. The checkbox is hidden and unticked, N1 loses its raised border, the
    ''' shared heading and text are blanked, and the CN1 row's flag is cleared. Because the box is
    ''' then hidden, clicking N1 again is the only way to re-pick it. The text is blanked even while
    ''' another item's content is on display, and that item keeps its raised border.
    ''' </summary>
    Private Sub CS1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CN1.Click
        Try
            CN1.Visible = False
            CN1.Checked = False
            lblHdng.Text = ""
            N1.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            ' The screen changes run first, so if this update fails, CN1 is already hidden while
            ' the table still marks N1 as picked until the next load.
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CN1'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Undoes the N2 pick through CN2 in the same way as the CN1 handler.
    ''' </summary>
    Private Sub CS2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CN2.Click
        Try
            CN2.Visible = False
            CN2.Checked = False
            lblHdng.Text = ""
            N2.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CN2'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Undoes the N3 pick through the CN3 row. N3 gets its border reset even if another item was
    ''' the one raised.
    ''' </summary>
    Private Sub CS3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CN3.Click
        Try
            CN3.Visible = False
            CN3.Checked = False
            lblHdng.Text = ""
            N3.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CN3'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Undoes the N4 pick through CN4, with the same order of screen changes before the table
    ''' write.
    ''' </summary>
    Private Sub CS4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CN4.Click
        Try
            CN4.Visible = False
            CN4.Checked = False
            lblHdng.Text = ""
            N4.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CN4'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Undoes the N5 pick through CN5 in the same way.
    ''' </summary>
    Private Sub CS5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CN5.Click
        Try
            CN5.Visible = False
            CN5.Checked = False
            lblHdng.Text = ""
            N5.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CN5'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Undoes the N6 pick through CN6 in the same way.
    ''' </summary>
    Private Sub CS6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CN6.Click
        Try
            CN6.Visible = False
            CN6.Checked = False
            lblHdng.Text = ""
            N6.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CN6'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Undoes the N7 pick through CN7 in the same way.
    ''' </summary>
    Private Sub CS7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CN7.Click
        Try
            CN7.Visible = False
            CN7.Checked = False
            lblHdng.Text = ""
            N7.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CN7'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Last checkbox handler; it undoes the N8 pick by clearing the CN8 row's flag after hiding CN8
    ''' and blanking the shared text.
    ''' </summary>
    Private Sub CS8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CN8.Click
        Try
            CN8.Visible = False
            CN8.Checked = False
            lblHdng.Text = ""
            N8.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CN8'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
