''' <summary>
''' Lets the user mark three palm images (P81, P82, P83) as selected life lines. Each selection is
''' stored in the PalmMaster table's Stts column and mirrored by a matching checkbox. On load, a
''' checkbox is shown and checked only when its row already has Stts = Yes. Clicking an image
''' selects it, highlights it and shows that row's heading and description. Clicking a checkbox
''' deselects that line, and the Close button clears every selection after confirmation. All
''' database access goes through the shared executereader helper, and each handler reads MyReader
''' straight after its own call.
''' </summary>
Public Class LifeLine11

    ''' <summary>
    ''' Shows LifeLine10 as a child of PalmMaster and then closes this form. Unlike BtnClose, this
    ''' leaves the stored selections untouched.
    ''' </summary>
    Private Sub BtnPrv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrv.Click
        Try
            LifeLine10.MdiParent = PalmMaster
            LifeLine10.Show()
            LifeLine10.Focus()
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Opens HeadLine1 under the same MDI parent but does not close this form, so both stay open.
    ''' </summary>
    Private Sub btnNxt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNxt.Click
        Try
            HeadLine1.MdiParent = PalmMaster
            HeadLine1.Show()
            HeadLine1.Focus()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub LifeLine11_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Only whether a row comes back matters here; the ID value itself is never read.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='P81'")
            If MyReader.Read Then
                C81.Checked = True
                C81.Visible = True
            Else
                ' An unselected line's checkbox is hidden as well as cleared, so a visible
                ' checkbox always means a stored selection.
                C81.Visible = False
                C81.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='P82'")
            If MyReader.Read Then
                C82.Checked = True
                C82.Visible = True
            Else
                C82.Visible = False
                C82.Checked = False
            End If
            ' Same check for the third image.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='P83'")
            If MyReader.Read Then
                C83.Checked = True
                C83.Visible = True
            Else
                C83.Visible = False
                C83.Checked = False
            End If
            ' Setting both limits to the current size stops the user from resizing the form.
            Me.MaximumSize = Me.Size
            Me.MinimumSize = Me.Size
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Each hover/leave pair swaps to a hand cursor so the image reads as clickable, then restores
    ''' the default.
    ''' </summary>
    Private Sub PictureBox1_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P81.MouseHover
        P81.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox1_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P81.MouseLeave
        P81.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox2_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P82.MouseHover
        P82.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox2_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P82.MouseLeave
        P82.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox3_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P83.MouseHover
        P83.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox3_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P83.MouseLeave
        P83.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Handles P81 despite the P17 name.
    ''' </summary>
    Public Sub P17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P81.Click
        Try
            ' The update runs only when the line isn't already selected, so clicking a selected
            ' image again just refreshes the text. The write matches on ChkBoxName while the read
            ' below matches on ImageName, so both must identify the same row.
            If C81.Checked = False Then
                C81.Checked = True
                C81.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'C81'")
            End If
            ' Only the clicked image gets the raised border; the other two are reset so one
            ' highlight shows at a time.
            P81.BorderStyle = BorderStyle.Fixed3D
            P82.BorderStyle = BorderStyle.None
            P83.BorderStyle = BorderStyle.None
            ' Clearing first means that if no row is found, the panel stays blank instead of
            ' showing the previous image's text.
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'P81'")
            If MyReader.Read = True Then

                ' The language is read from PalmMaster's radio button at click time, so a language
                ' change takes effect on the next image click. The English heading gets a " :-"
                ' suffix and the Hindi heading does not.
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
    ''' Same steps as P17_Click, applied to P82 and C82.
    ''' </summary>
    Public Sub P18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P82.Click
        Try
            If C82.Checked = False Then
                C82.Checked = True
                C82.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'C82'")
            End If
            P82.BorderStyle = BorderStyle.Fixed3D
            P81.BorderStyle = BorderStyle.None
            P83.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'P82'")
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
    ''' Same steps as P17_Click, applied to P83 and C83.
    ''' </summary>
    Public Sub P19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P83.Click
        Try
            If C83.Checked = False Then
                C83.Checked = True
                C83.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'C83'")
            End If
            P83.BorderStyle = BorderStyle.Fixed3D
            P82.BorderStyle = BorderStyle.None
            P81.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'P83'")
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
    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        Try
            ' Yes clears Stts for every row whose ImageName matches the LIKE pattern 'P%', not
            ' only the three shown here, and then closes the form. No leaves everything as it was.
            Dim answer As String = MsgBox("If You Close This Page, All Selected Life Lines Will Be Cancelled. Do You Wish To Exit This Page ?", MsgBoxStyle.YesNo)
            If answer = vbYes Then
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
    ''' Undoes the selection for P81. Hidden checkboxes can't be clicked, so this only runs for a
    ''' selected line. The heading and text are cleared even if they belong to another image.
    ''' </summary>
    Private Sub C81_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles C81.Click
        Try
            C81.Visible = False
            C81.Checked = False
            lblHdng.Text = ""
            P81.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'C81'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same deselection for P82.
    ''' </summary>
    Private Sub C82_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles C82.Click
        Try
            C82.Visible = False
            C82.Checked = False
            lblHdng.Text = ""
            P82.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'C82'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same deselection for P83.
    ''' </summary>
    Private Sub C83_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles C83.Click
        Try
            C83.Visible = False
            C83.Checked = False
            lblHdng.Text = ""
            P83.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'C83'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
