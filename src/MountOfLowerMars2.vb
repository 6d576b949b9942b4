''' <summary>
''' Drives one page of a palm-reading walkthrough where three images (E9, E10, E11) can each be
''' selected. Each selection is stored as the Stts flag on its PalmMaster row and shown as a ticked,
''' visible checkbox. On load the page rebuilds the checkboxes from the database. Clicking an image
''' selects it, highlights it and shows its stored heading and description in English or Hindi.
''' Clicking a checkbox deselects it, and closing the page clears every E selection. Prev and Next
''' move to neighbouring pages inside the PalmMaster MDI parent.
''' </summary>
Public Class MountOfLowerMars2

    ''' <summary>
    ''' Opens the previous page inside PalmMaster and then closes this one, so the previous page is
    ''' shown before this form goes away.
    ''' </summary>
    Private Sub BtnPrv_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnPrv.Click
        Try
            MountOfLowerMars1.MdiParent = PalmMaster
            MountOfLowerMars1.Show()
            MountOfLowerMars1.Focus()
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Unlike Prev, this opens the next page without closing this form, so its selections stay on
    ''' screen.
    ''' </summary>
    Private Sub btnNxt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNxt.Click
        Try
            MountOfVenus1.MdiParent = PalmMaster
            MountOfVenus1.Show()
            MountOfVenus1.Focus()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Restores the selection state saved in the database, so returning to this page shows earlier
    ''' picks.
    ''' </summary>
    Private Sub MountOfLowerMars2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Each query finds a row only if that image was selected earlier (Stts = Yes), and its
            ' checkbox is then ticked and shown. Otherwise the checkbox is hidden and unticked, so
            ' a visible checkbox always means a selected image.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='E9'")
            If MyReader.Read Then
                CE9.Checked = True
                CE9.Visible = True
            Else
                CE9.Visible = False
                CE9.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='E10'")
            If MyReader.Read Then
                CE10.Checked = True
                CE10.Visible = True
            Else
                CE10.Visible = False
                CE10.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='E11'")
            If MyReader.Read Then
                CE11.Checked = True
                CE11.Visible = True
            Else
                CE11.Visible = False
                CE11.Checked = False
            End If

            ' Setting the maximum and minimum size to the current size stops the user from
            ' resizing the form.
            Me.MaximumSize = Me.Size
            Me.MinimumSize = Me.Size
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The hover and leave handlers for the three images switch to a hand cursor and back, to show
    ''' that the images can be clicked.
    ''' </summary>
    Private Sub PictureBox1_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles E9.MouseHover

        E9.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles E9.MouseLeave

        E9.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox2_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles E10.MouseHover

        E10.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles E10.MouseLeave

        E10.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox3_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles E11.MouseHover

        E11.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles E11.MouseLeave

        E11.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' The first click on E9 marks it selected and writes Stts = yes. Later clicks skip the update
    ''' because the checkbox is already ticked.
    ''' </summary>
    Public Sub P17_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles E9.Click
        Try
            If CE9.Checked = False Then
                CE9.Checked = True
                CE9.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CE9'")
            End If
            ' Exactly one of the three images gets the 3D border, which marks the one whose text
            ' is shown.
            E9.BorderStyle = BorderStyle.Fixed3D
            E10.BorderStyle = BorderStyle.None
            E11.BorderStyle = BorderStyle.None
            ' The text is cleared before the lookup, so if no row matches, the panel stays empty
            ' rather than keeping the previous image's text.
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'E9'")
            If MyReader.Read Then
                ' The language is read from PalmMaster's English radio button at click time. In
                ' English, the Heading column gets " :-" appended, so "X" shows as "X :-".
                ' Otherwise the Hindi columns HeadingH and DescH are shown with the Hindi font and
                ' no suffix.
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
    ''' Does the same as the E9 handler for E10 and CE10, including the border swap that leaves only
    ''' E10 highlighted.
    ''' </summary>
    Public Sub P18_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles E10.Click
        Try
            If CE10.Checked = False Then
                CE10.Checked = True
                CE10.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CE10'")
            End If
            E10.BorderStyle = BorderStyle.Fixed3D
            E9.BorderStyle = BorderStyle.None
            E11.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'E10'")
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
    ''' Does the same as the E9 handler for E11 and CE11.
    ''' </summary>
    Public Sub P19_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles E11.Click
        Try
            If CE11.Checked = False Then
                CE11.Checked = True
                CE11.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CE11'")
            End If
            E11.BorderStyle = BorderStyle.Fixed3D
            E10.BorderStyle = BorderStyle.None
            E9.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'E11'")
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
    ''' Asks for confirmation before discarding the selections. Choosing No leaves the form and the
    ''' database unchanged.
    ''' </summary>
    Private Sub BtnClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        Try
            Dim answer As String = MsgBox("If You Close This Page, All Selected Mount Of Lower Mars Will Be Cancelled. Do You Wish To Exit This Page ?", MsgBoxStyle.YesNo)
            If answer = vbYes Then
                ' The LIKE 'E%' pattern resets Stts on every row whose ImageName starts with E,
                ' which covers E9, E10 and E11 at once.
                executereader("update PalmMaster Set Stts=No Where ImageName like 'E%'")
                Me.Close()
            ElseIf answer = vbNo Then
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Deselects E9. The checkbox is hidden, so E9 can be selected again only by clicking the
    ''' image. The shown text and border are cleared, even if they belonged to E9, and the database
    ''' is updated.
    ''' </summary>
    Private Sub CJ9_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CE9.Click
        Try
            CE9.Visible = False
            CE9.Checked = False
            lblHdng.Text = ""
            E9.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CE9'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Deselects E10 the same way as CE9 does for E9.
    ''' </summary>
    Private Sub CJ10_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CE10.Click
        Try
            CE10.Visible = False
            CE10.Checked = False
            lblHdng.Text = ""
            E10.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CE10'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Deselects E11 the same way as CE9 does for E9.
    ''' </summary>
    Private Sub CJ11_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CE11.Click
        Try
            CE11.Visible = False
            CE11.Checked = False
            lblHdng.Text = ""
            E11.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CE11'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub


End Class
