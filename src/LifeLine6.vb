''' <summary>
''' Runs one page of a multi-page selection screen with eight pictures, P41 to P48, each paired with
''' a check box, C41 to C48. The chosen state of each picture is stored in the Stts column of the
''' PalmMaster table. On load, a check box is shown and ticked only if its picture's row is already
''' marked, so earlier picks come back when the page reopens. Clicking a picture marks its row,
''' highlights that picture alone and shows its heading and description in English or Hindi.
''' Clicking a visible check box unmarks the row. The close button unmarks every row matching 'P%'.
''' Database work goes through the shared executereader helper, and MyReader is read right after
''' each call.
''' </summary>
Public Class LifeLine6

    ''' <summary>
    ''' Opens LifeLine5 as a child of the PalmMaster MDI form, then closes this page. Because Close
    ''' comes last, an exception while showing the other form skips it, so the user stays here and
    ''' sees the message. Selections are left in the table, so returning here restores them through
    ''' the load handler.
    ''' </summary>
    Private Sub BtnPrv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrv.Click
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
    ''' Same hand-off as the previous button, but forward to LifeLine7. Nothing is unmarked here, so
    ''' any Stts value set on this page remains for the next time the page loads.
    ''' </summary>
    Private Sub btnNxt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNxt.Click
        Try
            LifeLine7.MdiParent = PalmMaster
            LifeLine7.Show()
            LifeLine7.Focus()
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub LifeLine6_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Each of the eight blocks asks whether the row for one picture is marked. If a row
            ' comes back, its box is ticked and shown; if not, the box is hidden and unticked. For
            ' example, if only P43 and P47 are marked, just C43 and C47 are visible after load.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='P41'")
            ' Only whether a first row exists matters here; the returned ID value is never used.
            If MyReader.Read Then
                C41.Checked = True
                C41.Visible = True
            Else
                C41.Visible = False
                C41.Checked = False
            End If

            ' Same test for P42, and so on for each picture in turn; every block depends on
            ' MyReader having just been refilled by the call above it.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='P42'")
            If MyReader.Read Then
                C42.Checked = True
                C42.Visible = True
            Else
                C42.Visible = False
                C42.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='P43'")
            If MyReader.Read Then
                C43.Checked = True
                C43.Visible = True
            Else
                C43.Visible = False
                C43.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='P44'")
            If MyReader.Read Then
                C44.Checked = True
                C44.Visible = True
            Else
                C44.Visible = False
                C44.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='P45'")
            If MyReader.Read Then
                C45.Checked = True
                C45.Visible = True
            Else
                C45.Visible = False
                C45.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='P46'")
            If MyReader.Read Then
                C46.Checked = True
                C46.Visible = True
            Else
                C46.Visible = False
                C46.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='P47'")
            If MyReader.Read Then
                C47.Checked = True
                C47.Visible = True
            Else
                C47.Visible = False
                C47.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='P48'")
            If MyReader.Read Then
                C48.Checked = True
                C48.Visible = True
            Else
                C48.Visible = False
                C48.Checked = False
            End If

            ' Setting both size limits to the current size stops the user resizing the page. If
            ' any query above throws, control jumps to the Catch, so the later boxes keep their
            ' designer state and the size is not locked.
            Me.MaximumSize = Me.Size
            Me.MinimumSize = Me.Size
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' A hand cursor over each picture signals that it can be clicked, and the matching MouseLeave
    ''' handler restores the default. The method names do not follow the picture names; the Handles
    ''' clause decides which control each method serves.
    ''' </summary>
    Private Sub PictureBox1_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles P41.MouseHover
        P41.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles P41.MouseLeave
        P41.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox2_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles P42.MouseHover
        P42.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles P42.MouseLeave
        P42.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox3_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles P43.MouseHover
        P43.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles P43.MouseLeave
        P43.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox7_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles P44.MouseHover
        P44.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox7_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles P44.MouseLeave
        P44.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox4_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles P45.MouseHover
        P45.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles P45.MouseLeave
        P45.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' The P46 pair follows the same pattern as the others, even though its methods are named out
    ''' of sequence.
    ''' </summary>
    Private Sub PictureBox8_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles P46.MouseHover
        P46.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox8_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles P46.MouseLeave
        P46.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox5_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles P47.MouseHover
        P47.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox5_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles P47.MouseLeave
        P47.Cursor = Cursors.Default
    End Sub
    ''' <summary>
    ''' Last hover pair, for P48. Any picture added to the page needs its own pair, or it keeps the
    ''' default cursor.
    ''' </summary>
    Private Sub PictureBox6_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles P48.MouseHover
        P48.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox6_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles P48.MouseLeave
        P48.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Selects picture P41: it marks the row if not yet marked, makes P41 the only highlighted
    ''' picture and fills the heading and description from that row. The Handles clause binds this
    ''' method to P41.Click whatever its name, and because it is Public, other code can also call
    ''' it.
    ''' </summary>
    Public Sub P17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P41.Click
        Try
            ' The update runs only on the first selection. When the box is already ticked, no
            ' write is made, so clicking a marked picture again only refreshes the text.
            If C41.Checked = False Then
                C41.Checked = True
                C41.Visible = True
                ' This finds the row by ChkBoxName, but the load handler finds it by ImageName.
                ' The row with ImageName P41 must therefore also carry ChkBoxName C41, or the mark
                ' will not show again on reload.
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = '" + "C41" + "'")
            End If
            ' All eight borders are set, so exactly one picture looks pressed, whatever was
            ' highlighted before.
            P41.BorderStyle = BorderStyle.Fixed3D
            P42.BorderStyle = BorderStyle.None
            P43.BorderStyle = BorderStyle.None
            P44.BorderStyle = BorderStyle.None
            P45.BorderStyle = BorderStyle.None
            P46.BorderStyle = BorderStyle.None
            P47.BorderStyle = BorderStyle.None
            P48.BorderStyle = BorderStyle.None
            ' Clearing first means that a missing row leaves the panel blank instead of showing
            ' the previously selected picture's text.
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'P41'")
            ' Only the first matching row is used; if none comes back, the panel stays cleared.
            If MyReader.Read Then
                ' The language comes from the rbEnglish option on the PalmMaster form. The font
                ' changes along with the text, so each language is drawn in its own font. Only the
                ' English heading gets the " :-" suffix.
                If PalmMaster.rbEnglish.Checked Then
                    Me.lblHdng.Font = fntEnglish
                    Me.RichTextBox1.Font = fntEnglish
                    Me.lblHdng.Text = MyReader("Heading") & " :-"
                    RichTextBox1.Text = MyReader("Desc")
                Else
                    Me.lblHdng.Font = fntHindi
                    Me.RichTextBox1.Font = fntHindi
                    Me.lblHdng.Text = MyReader("HeadingH")
                    RichTextBox1.Text = MyReader("DescH")
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same steps as the P41 handler, applied to P42 and C42. The other seven borders are reset in
    ''' a different order, which does not change the result.
    ''' </summary>
    Public Sub P18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P42.Click
        Try
            If C42.Checked = False Then
                C42.Checked = True
                C42.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = '" + "C42" + "'")
            End If
            P42.BorderStyle = BorderStyle.Fixed3D
            P41.BorderStyle = BorderStyle.None
            P43.BorderStyle = BorderStyle.None
            P44.BorderStyle = BorderStyle.None
            P45.BorderStyle = BorderStyle.None
            P46.BorderStyle = BorderStyle.None
            P47.BorderStyle = BorderStyle.None
            P48.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'P42'")
            If MyReader.Read Then
                If PalmMaster.rbEnglish.Checked Then
                    Me.lblHdng.Font = fntEnglish
                    Me.RichTextBox1.Font = fntEnglish
                    Me.lblHdng.Text = MyReader("Heading") & " :-"
                    RichTextBox1.Text = MyReader("Desc")
                Else
                    Me.lblHdng.Font = fntHindi
                    Me.RichTextBox1.Font = fntHindi
                    Me.lblHdng.Text = MyReader("HeadingH")
                    RichTextBox1.Text = MyReader("DescH")
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Selection handler for P43 and C43, with the same mark, highlight and lookup steps.
    ''' </summary>
    Public Sub P19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P43.Click
        Try
            If C43.Checked = False Then
                C43.Checked = True
                C43.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = '" + "C43" + "'")
            End If
            P43.BorderStyle = BorderStyle.Fixed3D
            P42.BorderStyle = BorderStyle.None
            P41.BorderStyle = BorderStyle.None
            P44.BorderStyle = BorderStyle.None
            P45.BorderStyle = BorderStyle.None
            P46.BorderStyle = BorderStyle.None
            P47.BorderStyle = BorderStyle.None
            P48.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'P43'")
            If MyReader.Read Then
                If PalmMaster.rbEnglish.Checked Then
                    Me.lblHdng.Font = fntEnglish
                    Me.RichTextBox1.Font = fntEnglish
                    Me.lblHdng.Text = MyReader("Heading") & " :-"
                    RichTextBox1.Text = MyReader("Desc")
                Else
                    Me.lblHdng.Font = fntHindi
                    Me.RichTextBox1.Font = fntHindi
                    Me.lblHdng.Text = MyReader("HeadingH")
                    RichTextBox1.Text = MyReader("DescH")
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Selection handler for P44 and C44; only the literal names in the update and the lookup
    ''' differ from the others.
    ''' </summary>
    Public Sub P20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P44.Click
        Try
            If C44.Checked = False Then
                C44.Checked = True
                C44.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = '" + "C44" + "'")
            End If
            P44.BorderStyle = BorderStyle.Fixed3D
            P42.BorderStyle = BorderStyle.None
            P43.BorderStyle = BorderStyle.None
            P41.BorderStyle = BorderStyle.None
            P45.BorderStyle = BorderStyle.None
            P46.BorderStyle = BorderStyle.None
            P47.BorderStyle = BorderStyle.None
            P48.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'P44'")
            If MyReader.Read Then
                If PalmMaster.rbEnglish.Checked Then
                    Me.lblHdng.Font = fntEnglish
                    Me.RichTextBox1.Font = fntEnglish
                    Me.lblHdng.Text = MyReader("Heading") & " :-"
                    RichTextBox1.Text = MyReader("Desc")
                Else
                    Me.lblHdng.Font = fntHindi
                    Me.RichTextBox1.Font = fntHindi
                    Me.lblHdng.Text = MyReader("HeadingH")
                    RichTextBox1.Text = MyReader("DescH")
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Selection handler for P45 and C45, following the same order: mark first, then highlight,
    ''' clear and look up.
    ''' </summary>
    Public Sub P21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P45.Click
        Try
            If C45.Checked = False Then
                C45.Checked = True
                C45.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = '" + "C45" + "'")
            End If
            P45.BorderStyle = BorderStyle.Fixed3D
            P42.BorderStyle = BorderStyle.None
            P43.BorderStyle = BorderStyle.None
            P44.BorderStyle = BorderStyle.None
            P41.BorderStyle = BorderStyle.None
            P46.BorderStyle = BorderStyle.None
            P47.BorderStyle = BorderStyle.None
            P48.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'P45'")
            If MyReader.Read Then
                If PalmMaster.rbEnglish.Checked Then
                    Me.lblHdng.Font = fntEnglish
                    Me.RichTextBox1.Font = fntEnglish
                    Me.lblHdng.Text = MyReader("Heading") & " :-"
                    RichTextBox1.Text = MyReader("Desc")
                Else
                    Me.lblHdng.Font = fntHindi
                    Me.RichTextBox1.Font = fntHindi
                    Me.lblHdng.Text = MyReader("HeadingH")
                    RichTextBox1.Text = MyReader("DescH")
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Selection handler for P46 and C46; the border list must still name all eight pictures for
    ''' the single-highlight rule to hold.
    ''' </summary>
    Public Sub P22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P46.Click
        Try
            If C46.Checked = False Then
                C46.Checked = True
                C46.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = '" + "C46" + "'")
            End If
            P46.BorderStyle = BorderStyle.Fixed3D
            P42.BorderStyle = BorderStyle.None
            P43.BorderStyle = BorderStyle.None
            P44.BorderStyle = BorderStyle.None
            P45.BorderStyle = BorderStyle.None
            P41.BorderStyle = BorderStyle.None
            P47.BorderStyle = BorderStyle.None
            P48.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'P46'")
            If MyReader.Read Then
                If PalmMaster.rbEnglish.Checked Then
                    Me.lblHdng.Font = fntEnglish
                    Me.RichTextBox1.Font = fntEnglish
                    Me.lblHdng.Text = MyReader("Heading") & " :-"
                    RichTextBox1.Text = MyReader("Desc")
                Else
                    Me.lblHdng.Font = fntHindi
                    Me.RichTextBox1.Font = fntHindi
                    Me.lblHdng.Text = MyReader("HeadingH")
                    RichTextBox1.Text = MyReader("DescH")
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Selection handler for P47 and C47, identical in logic to the handlers above.
    ''' </summary>
    Public Sub P23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P47.Click
        Try
            If C47.Checked = False Then
                C47.Checked = True
                C47.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = '" + "C47" + "'")
            End If
            P47.BorderStyle = BorderStyle.Fixed3D
            P42.BorderStyle = BorderStyle.None
            P43.BorderStyle = BorderStyle.None
            P44.BorderStyle = BorderStyle.None
            P45.BorderStyle = BorderStyle.None
            P46.BorderStyle = BorderStyle.None
            P41.BorderStyle = BorderStyle.None
            P48.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'P47'")
            If MyReader.Read Then
                If PalmMaster.rbEnglish.Checked Then
                    Me.lblHdng.Font = fntEnglish
                    Me.RichTextBox1.Font = fntEnglish
                    Me.lblHdng.Text = MyReader("Heading") & " :-"
                    RichTextBox1.Text = MyReader("Desc")
                Else
                    Me.lblHdng.Font = fntHindi
                    Me.RichTextBox1.Font = fntHindi
                    Me.lblHdng.Text = MyReader("HeadingH")
                    RichTextBox1.Text = MyReader("DescH")
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Last of the eight selection handlers. A change to the selection logic has to be copied into
    ''' all eight, or the pictures will behave differently.
    ''' </summary>
    Public Sub P24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P48.Click
        Try
            If C48.Checked = False Then
                C48.Checked = True
                C48.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = '" + "C48" + "'")
            End If
            P48.BorderStyle = BorderStyle.Fixed3D
            P42.BorderStyle = BorderStyle.None
            P43.BorderStyle = BorderStyle.None
            P44.BorderStyle = BorderStyle.None
            P45.BorderStyle = BorderStyle.None
            P46.BorderStyle = BorderStyle.None
            P47.BorderStyle = BorderStyle.None
            P41.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'P48'")
            If MyReader.Read Then
                If PalmMaster.rbEnglish.Checked Then
                    Me.lblHdng.Font = fntEnglish
                    Me.RichTextBox1.Font = fntEnglish
                    Me.lblHdng.Text = MyReader("Heading") & " :-"
                    RichTextBox1.Text = MyReader("Desc")
                Else
                    Me.lblHdng.Font = fntHindi
                    Me.RichTextBox1.Font = fntHindi
                    Me.lblHdng.Text = MyReader("HeadingH")
                    RichTextBox1.Text = MyReader("DescH")
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Asks before leaving, because closing here unmarks selections in the table, unlike the
    ''' Previous and Next buttons.
    ''' </summary>
    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        Try
            Dim answer As String
            ' MsgBox returns a MsgBoxResult. It is stored in a String and compared with vbYes and
            ' vbNo through Visual Basic's implicit conversions.
            answer = MsgBox("If You Close This Page, All Selected Life Lines Will Be Cancelled. Do You Wish To Exit This Page ?", MsgBoxStyle.YesNo)
            If answer = vbYes Then
                ' The pattern 'P%' matches every row whose ImageName starts with P, not only P41
                ' to P48, so selections kept for other pages are cleared too.
                executereader("update PalmMaster Set Stts=No Where ImageName like 'P%'")
                ' The form closes only after the update succeeds. If the update throws, the Catch
                ' shows the message and the page stays open.
                Me.Close()
            ElseIf answer = vbNo Then
                ' Answering No leaves both the page and the table unchanged.
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' A check box is visible only while its picture is selected, so a click on it always means
    ''' deselect. The box is hidden and unticked, the highlight is removed and the text panel is
    ''' cleared before the row is unmarked.
    ''' </summary>
    Private Sub C41_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C41.Click
        Try
            C41.Visible = False
            ' Checked is set explicitly instead of relying on any toggle the click itself made, so
            ' the box always ends up unticked.
            C41.Checked = False
            lblHdng.Text = ""
            ' Only this picture's border is reset. If a different picture is highlighted, it keeps
            ' its border, even though the panel text it filled is cleared.
            P41.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            ' This unmarks the row by ChkBoxName, the same key the picture handler uses to mark
            ' it, so the next load hides this box.
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = '" + "C41" + "'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Deselect handler for C42 and P42, with the same steps as C41.
    ''' </summary>
    Private Sub C42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C42.Click
        Try
            C42.Visible = False
            C42.Checked = False
            lblHdng.Text = ""
            P42.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = '" + "C42" + "'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Deselect handler for C43 and P43; the UI is cleared before the update, so a failed write
    ''' leaves the box hidden while the row stays marked until the next load.
    ''' </summary>
    Private Sub C43_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C43.Click
        Try
            C43.Visible = False
            C43.Checked = False
            lblHdng.Text = ""
            P43.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = '" + "C43" + "'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Deselect handler for C44 and P44.
    ''' </summary>
    Private Sub C44_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C44.Click
        Try
            C44.Visible = False
            C44.Checked = False
            lblHdng.Text = ""
            P44.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = '" + "C44" + "'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Deselect handler for C45 and P45, identical in order to the others.
    ''' </summary>
    Private Sub C45_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C45.Click
        Try
            C45.Visible = False
            C45.Checked = False
            lblHdng.Text = ""
            P45.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = '" + "C45" + "'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Deselect handler for C46 and P46.
    ''' </summary>
    Private Sub C46_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C46.Click
        Try
            C46.Visible = False
            C46.Checked = False
            lblHdng.Text = ""
            P46.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = '" + "C46" + "'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Deselect handler for C47 and P47.
    ''' </summary>
    Private Sub C47_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C47.Click
        Try
            C47.Visible = False
            C47.Checked = False
            lblHdng.Text = ""
            P47.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = '" + "C47" + "'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Last deselect handler, for C48 and P48. Like the selection handlers, all eight must be kept
    ''' in step when the behaviour changes.
    ''' </summary>
    Private Sub C48_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C48.Click
        Try
            C48.Visible = False
            C48.Checked = False
            lblHdng.Text = ""
            P48.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = '" + "C48" + "'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
