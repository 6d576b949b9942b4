''' <summary>
''' Lets the user pick any of eight palm pictures, K9 to K16, and saves each pick as a Yes/No Stts
''' flag on its PalmMaster row, so picks carry over between visits. On load, each picture's checkbox
''' is shown and checked only when its row is flagged Yes. Clicking a picture flags it, highlights
''' only that picture, and shows its English or Hindi text as chosen on the PalmMaster form.
''' Clicking a shown checkbox unflags its row and clears the text panel. Every query runs through
''' executereader, and its result is read from MyReader before the next query.
''' </summary>
Public Class MountOfSaturn2

    ''' <summary>
    ''' Goes back to MountOfSaturn1 inside the PalmMaster MDI parent. The Stts flags are left as
    ''' they are, so the picks made here come back when this form loads again.
    ''' </summary>
    Private Sub BtnPrv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrv.Click
        Try
            MountOfSaturn1.MdiParent = PalmMaster
            MountOfSaturn1.Show()
            MountOfSaturn1.Focus()
            ' Closing comes last, so the previous form is already shown and focused before this
            ' one goes away. If any step above throws, this form stays open and only the message
            ' box appears.
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Opens MountOfSun1 inside the same MDI parent. Unlike the back button, it leaves this form
    ''' open, so both forms stay inside the parent window and the picks here stay on screen.
    ''' </summary>
    Private Sub btnNxt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNxt.Click
        Try
            MountOfSun1.MdiParent = PalmMaster
            MountOfSun1.Show()
            MountOfSun1.Focus()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the checkbox state from the database. For each picture from K9 to K16, one query
    ''' asks whether its row is flagged Yes, and the matching checkbox is shown and checked only if
    ''' a row comes back. A hidden checkbox is also unchecked, so after a full load a visible
    ''' checkbox always stands for a saved pick.
    ''' </summary>
    Private Sub MountOfSaturn2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Only whether a row exists matters here; the ID value is never read. MyReader is read
            ' straight after this executereader call and before the next one, and each of the
            ' eight checks keeps that order.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='K9'")
            If MyReader.Read = True Then
                CK9.Checked = True
                CK9.Visible = True
            Else
                CK9.Visible = False
                CK9.Checked = False
            End If
            ' K10 to K16 repeat the same existence test with their own ImageName and checkbox.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='K10'")
            If MyReader.Read = True Then
                CK10.Checked = True
                CK10.Visible = True
            Else
                CK10.Visible = False
                CK10.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='K11'")
            If MyReader.Read = True Then
                CK11.Checked = True
                CK11.Visible = True
            Else
                CK11.Visible = False
                CK11.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='K12'")
            If MyReader.Read = True Then
                CK12.Checked = True
                CK12.Visible = True
            Else
                CK12.Visible = False
                CK12.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='K13'")
            If MyReader.Read = True Then
                CK13.Checked = True
                CK13.Visible = True
            Else
                CK13.Visible = False
                CK13.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='K14'")
            If MyReader.Read = True Then
                CK14.Checked = True
                CK14.Visible = True
            Else
                CK14.Visible = False
                CK14.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='K15'")
            If MyReader.Read = True Then
                CK15.Checked = True
                CK15.Visible = True
            Else
                CK15.Visible = False
                CK15.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='K16'")
            If MyReader.Read = True Then
                CK16.Checked = True
                CK16.Visible = True
            Else
                CK16.Visible = False
                CK16.Checked = False
            End If
            ' Setting both limits to the current size fixes the form at its loaded size, so it
            ' cannot be resized. This runs only if all eight queries succeed; an exception in any
            ' of them jumps to the message box and leaves the form resizable.
            Me.MaximumSize = Me.Size
            Me.MinimumSize = Me.Size

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Each hover and leave pair gives its picture a hand cursor while the mouse is over it, and
    ''' the default cursor once it leaves.
    ''' </summary>
    Private Sub PictureBox1_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles K9.MouseHover
        K9.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles K9.MouseLeave
        K9.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox2_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles K10.MouseHover
        K10.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles K10.MouseLeave
        K10.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox3_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles K11.MouseHover
        K11.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles K11.MouseLeave
        K11.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox7_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles K12.MouseHover
        K12.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox7_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles K12.MouseLeave
        K12.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox4_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles K13.MouseHover
        K13.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles K13.MouseLeave
        K13.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox8_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles K14.MouseHover
        K14.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox8_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles K14.MouseLeave
        K14.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox5_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles K15.MouseHover
        K15.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox5_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles K15.MouseLeave
        K15.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox6_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles K16.MouseHover
        K16.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox6_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles K16.MouseLeave
        K16.Cursor = Cursors.Default
    End Sub
    ''' <summary>
    ''' Selects K9: flags it, highlights only it, and shows its text. For example, with CK9
    ''' unchecked, a click checks and shows CK9, writes Stts=yes to the CK9 row, then loads the K9
    ''' row. A second click finds CK9 already checked, skips the update, and only redisplays the
    ''' text.
    ''' </summary>
    Public Sub P17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles K9.Click
        Try
            If CK9.Checked = False Then
                CK9.Checked = True
                CK9.Visible = True
                ' The row is found here by ChkBoxName, while the load check and the text query
                ' below use ImageName. The pick is therefore restored on load only when the same
                ' row holds both CK9 and K9.
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CK9'")
            End If
            ' After any picture click exactly one picture has the Fixed3D border, because the
            ' clicked one is set and the other seven are reset.
            K9.BorderStyle = BorderStyle.Fixed3D
            K10.BorderStyle = BorderStyle.None
            K11.BorderStyle = BorderStyle.None
            K12.BorderStyle = BorderStyle.None
            K13.BorderStyle = BorderStyle.None
            K14.BorderStyle = BorderStyle.None
            K15.BorderStyle = BorderStyle.None
            K16.BorderStyle = BorderStyle.None
            ' Clearing first means the panel stays empty when no row matches K9, or when the query
            ' throws before the text is filled.
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'K9'")
            ' Only the first matching row is used; any further rows with ImageName K9 are not
            ' read.
            If MyReader.Read = True Then
                ' The language comes from the rbEnglish button on the PalmMaster form at click
                ' time. Changing it there affects the next picture click, not the text already
                ' shown.
                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish
                    RichTextBox1.Font = fntEnglish
                    ' Only the English heading gets the " :-" suffix; the Hindi heading is shown
                    ' as stored.
                    lblHdng.Text = MyReader.Item("Heading") & " :-"
                    RichTextBox1.Text = MyReader.Item("Desc")
                Else
                    ' The Hindi path switches both controls to fntHindi and reads the HeadingH and
                    ' DescH columns of the same row.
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
    ''' Same steps as the K9 handler, for K10 and its CK10 row. The border block sets K10 and resets
    ''' the other seven.
    ''' </summary>
    Public Sub P18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles K10.Click
        Try
            If CK10.Checked = False Then
                CK10.Checked = True
                CK10.Visible = True
                ' As with CK9, this update matches on ChkBoxName, while Load and the text query
                ' below match on ImageName K10.
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CK10'")
            End If
            K10.BorderStyle = BorderStyle.Fixed3D
            K9.BorderStyle = BorderStyle.None
            K11.BorderStyle = BorderStyle.None
            K12.BorderStyle = BorderStyle.None
            K13.BorderStyle = BorderStyle.None
            K14.BorderStyle = BorderStyle.None
            K15.BorderStyle = BorderStyle.None
            K16.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'K10'")
            If MyReader.Read = True Then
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
    ''' Same steps for K11: flag CK11 if needed, highlight only K11, and show the K11 row's text in
    ''' the current language.
    ''' </summary>
    Public Sub P19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles K11.Click
        Try
            If CK11.Checked = False Then
                CK11.Checked = True
                CK11.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CK11'")
            End If
            K11.BorderStyle = BorderStyle.Fixed3D
            K10.BorderStyle = BorderStyle.None
            K9.BorderStyle = BorderStyle.None
            K12.BorderStyle = BorderStyle.None
            K13.BorderStyle = BorderStyle.None
            K14.BorderStyle = BorderStyle.None
            K15.BorderStyle = BorderStyle.None
            K16.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'K11'")
            If MyReader.Read = True Then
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
    ''' Same steps for K12 and CK12. A repeat click skips the update and only refreshes the text.
    ''' </summary>
    Public Sub P20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles K12.Click
        Try
            If CK12.Checked = False Then
                CK12.Checked = True
                CK12.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CK12'")
            End If
            K12.BorderStyle = BorderStyle.Fixed3D
            K10.BorderStyle = BorderStyle.None
            K11.BorderStyle = BorderStyle.None
            K9.BorderStyle = BorderStyle.None
            K13.BorderStyle = BorderStyle.None
            K14.BorderStyle = BorderStyle.None
            K15.BorderStyle = BorderStyle.None
            K16.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'K12'")
            If MyReader.Read = True Then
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
    ''' Same steps for K13 and CK13. The heading and text are cleared before the K13 row is read.
    ''' </summary>
    Public Sub P21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles K13.Click
        Try
            If CK13.Checked = False Then
                CK13.Checked = True
                CK13.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CK13'")
            End If
            K13.BorderStyle = BorderStyle.Fixed3D
            K10.BorderStyle = BorderStyle.None
            K11.BorderStyle = BorderStyle.None
            K12.BorderStyle = BorderStyle.None
            K9.BorderStyle = BorderStyle.None
            K14.BorderStyle = BorderStyle.None
            K15.BorderStyle = BorderStyle.None
            K16.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'K13'")
            If MyReader.Read = True Then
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
    ''' Same steps for K14 and CK14, with K14 as the only bordered picture afterwards.
    ''' </summary>
    Public Sub P22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles K14.Click
        Try
            If CK14.Checked = False Then
                CK14.Checked = True
                CK14.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CK14'")
            End If
            K14.BorderStyle = BorderStyle.Fixed3D
            K10.BorderStyle = BorderStyle.None
            K11.BorderStyle = BorderStyle.None
            K12.BorderStyle = BorderStyle.None
            K13.BorderStyle = BorderStyle.None
            K9.BorderStyle = BorderStyle.None
            K15.BorderStyle = BorderStyle.None
            K16.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'K14'")
            If MyReader.Read = True Then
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
    ''' Same steps for K15 and CK15. The language is again taken from PalmMaster.rbEnglish when
    ''' clicked.
    ''' </summary>
    Public Sub P23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles K15.Click
        Try
            If CK15.Checked = False Then
                CK15.Checked = True
                CK15.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CK15'")
            End If
            K15.BorderStyle = BorderStyle.Fixed3D
            K10.BorderStyle = BorderStyle.None
            K11.BorderStyle = BorderStyle.None
            K12.BorderStyle = BorderStyle.None
            K13.BorderStyle = BorderStyle.None
            K14.BorderStyle = BorderStyle.None
            K9.BorderStyle = BorderStyle.None
            K16.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'K15'")
            If MyReader.Read = True Then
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
    ''' Same steps for K16 and CK16, the last of the eight pictures.
    ''' </summary>
    Public Sub P24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles K16.Click
        Try
            If CK16.Checked = False Then
                CK16.Checked = True
                CK16.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CK16'")
            End If
            K16.BorderStyle = BorderStyle.Fixed3D
            K10.BorderStyle = BorderStyle.None
            K11.BorderStyle = BorderStyle.None
            K12.BorderStyle = BorderStyle.None
            K13.BorderStyle = BorderStyle.None
            K14.BorderStyle = BorderStyle.None
            K15.BorderStyle = BorderStyle.None
            K9.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'K16'")
            If MyReader.Read = True Then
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
    ''' Asks before leaving. On Yes, the rows are set back to Stts=No and the form closes, so the
    ''' next load shows no checkboxes for K9 to K16. On No, nothing changes and the form stays open.
    ''' </summary>
    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        Try
            Dim answer As String
            answer = MsgBox("If You Close This Page, All Selected Mount Of Saturn Will Be Cancelled. Do You Wish To Exit This Page ?", MsgBoxStyle.YesNo)
            If answer = vbYes Then
                ' The 'K%' pattern resets rows by ImageName prefix in one statement, covering K9
                ' to K16 together rather than one checkbox at a time.
                executereader("update PalmMaster Set Stts=No Where ImageName like 'K%'")
                Me.Close()
            ElseIf answer = vbNo Then
                ' Leaving early keeps every flag and the current display as they are.
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Undoes the K9 pick. The clicked checkbox is hidden and cleared, K9 loses its border, and its
    ''' row is set back to Stts=No by ChkBoxName. In the code here, a checkbox is made visible only
    ''' when it is also checked, so this runs for a picked picture.
    ''' </summary>
    Private Sub CS41_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CK9.Click
        Try
            CK9.Visible = False
            CK9.Checked = False
            ' The heading and text are cleared even when they show another picture's details,
            ' while only K9's border is removed.
            lblHdng.Text = ""
            K9.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            ' The update runs after the controls are reset. If it fails, CK9 is already hidden
            ' while its row stays Yes, and the next load shows it again.
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CK9'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same undo for CK10 and K10: hide and uncheck, clear the panel, remove the border, then flag
    ''' the row No.
    ''' </summary>
    Private Sub CS42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CK10.Click
        Try
            CK10.Visible = False
            CK10.Checked = False
            lblHdng.Text = ""
            K10.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CK10'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same undo for CK11 and K11. The row update comes last, after the controls change.
    ''' </summary>
    Private Sub CS43_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CK11.Click
        Try
            CK11.Visible = False
            CK11.Checked = False
            lblHdng.Text = ""
            K11.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CK11'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same undo for CK12 and K12, clearing the text panel whichever picture it showed.
    ''' </summary>
    Private Sub CS44_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CK12.Click
        Try
            CK12.Visible = False
            CK12.Checked = False
            lblHdng.Text = ""
            K12.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CK12'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same undo for CK13 and K13, matching the row by ChkBoxName CK13.
    ''' </summary>
    Private Sub CS45_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CK13.Click
        Try
            CK13.Visible = False
            CK13.Checked = False
            lblHdng.Text = ""
            K13.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CK13'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same undo for CK14 and K14. Clicking K14 again afterwards re-flags the row through the
    ''' picture handler.
    ''' </summary>
    Private Sub CS46_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CK14.Click
        Try
            CK14.Visible = False
            CK14.Checked = False
            lblHdng.Text = ""
            K14.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CK14'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same undo for CK15 and K15, leaving the other pictures' borders untouched.
    ''' </summary>
    Private Sub CS47_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CK15.Click
        Try
            CK15.Visible = False
            CK15.Checked = False
            lblHdng.Text = ""
            K15.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CK15'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same undo for CK16 and K16, the last checkbox; on success, its row reads No at the next
    ''' load.
    ''' </summary>
    Private Sub CS48_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CK16.Click
        Try
            CK16.Visible = False
            CK16.Checked = False
            lblHdng.Text = ""
            K16.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CK16'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
