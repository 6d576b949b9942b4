''' <summary>
''' Tracks which of six quadrangle pictures (Q1 to Q6) the user has selected, keeping each selection
''' in the PalmMaster table's Stts column and mirroring it in the matching CQ check box. On load,
''' each picture's Stts row is read so selections made earlier come back checked and visible.
''' Clicking a picture marks it selected, gives it the only sunken border and shows its heading and
''' description in English or Hindi according to PalmMaster.rbEnglish. Clicking a visible check box
''' clears that selection, and closing the page after a Yes answer clears every Q selection before
''' the form closes. Every database step calls executereader and then reads MyReader, so each
''' handler relies on MyReader holding the result of the query it just ran.
''' </summary>
Public Class Quadrangles1

    ''' <summary>
    ''' Opens MountOfMoon3 as a child window inside the PalmMaster MDI container and brings it to
    ''' the front. This form stays open and keeps its selections. Any failure, such as PalmMaster
    ''' not being an MDI container, is shown in a message box rather than thrown.
    ''' </summary>
    Private Sub BtnPrv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrv.Click
        Try
            MountOfMoon3.MdiParent = PalmMaster
            MountOfMoon3.Show()
            MountOfMoon3.Focus()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same as the previous-page button but moves forward to Triangles1. The current selections
    ''' stay as they are in the database.
    ''' </summary>
    Private Sub btnNxt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNxt.Click
        Try
            Triangles1.MdiParent = PalmMaster
            Triangles1.Show()
            Triangles1.Focus()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the six check boxes from the database so selections saved earlier show again. Each
    ''' picture gets its own query, and a check box is shown and checked only if at least one row
    ''' for that image has Stts = Yes. For example, if only the Q3 row is Yes, CQ3 is visible and
    ''' checked while CQ1, CQ2, CQ4, CQ5 and CQ6 are hidden and unchecked.
    ''' </summary>
    Private Sub Quadrangles1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try
            ' Read must follow each executereader call at once. The next call replaces MyReader,
            ' so the six query-then-read pairs cannot be reordered or combined.
            Call executereader("select ID from PalmMaster Where Stts = Yes and ImageName='Q1'")

            ' Read returns False when no row matches, and also when the image has no row at all.
            ' Either way the check box is hidden, so a hidden box always means "not selected".
            If MyReader.Read() = True Then
                CQ1.Checked = True
                CQ1.Visible = True
            Else
                CQ1.Visible = False
                CQ1.Checked = False
            End If

            Call executereader("select ID from PalmMaster Where Stts = Yes and ImageName='Q2'")

            If MyReader.Read() = True Then
                CQ2.Checked = True
                CQ2.Visible = True
            Else
                CQ2.Visible = False
                CQ2.Checked = False
            End If

            Call executereader("select ID from PalmMaster Where Stts = Yes and ImageName='Q3'")

            If MyReader.Read() = True Then
                CQ3.Checked = True
                CQ3.Visible = True
            Else
                CQ3.Visible = False
                CQ3.Checked = False
            End If

            Call executereader("select ID from PalmMaster Where Stts = Yes and ImageName='Q4'")

            If MyReader.Read() = True Then
                CQ4.Checked = True
                CQ4.Visible = True
            Else
                CQ4.Visible = False
                CQ4.Checked = False
            End If

            Call executereader("select ID from PalmMaster Where Stts = Yes and ImageName='Q5'")

            If MyReader.Read() = True Then
                CQ5.Checked = True
                CQ5.Visible = True
            Else
                CQ5.Visible = False
                CQ5.Checked = False
            End If

            Call executereader("select ID from PalmMaster Where Stts = Yes and ImageName='Q6'")

            If MyReader.Read() = True Then
                CQ6.Checked = True
                CQ6.Visible = True
            Else
                CQ6.Visible = False
                CQ6.Checked = False
            End If

            ' Setting both limits to the current size locks the form at its designed dimensions,
            ' so the user cannot resize it and the fixed layout of pictures and check boxes is
            ' kept.
            MaximumSize = Size
            MinimumSize = Size
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' The handler is wired by its Handles clause to Q1, not by its PictureBox1 name. MouseHover
    ''' fires only after the pointer rests on the control briefly, so the hand cursor appears after
    ''' a short pause.
    ''' </summary>
    Private Sub PictureBox1_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Q1.MouseHover
        Q1.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' Restores the normal cursor when the pointer leaves Q1. Each of the other five pictures has
    ''' the same hover and leave pair below, each tied through Handles to a differently numbered
    ''' picture box name.
    ''' </summary>
    Private Sub PictureBox1_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Q1.MouseLeave
        Q1.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox2_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Q2.MouseHover
        Q2.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox2_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Q2.MouseLeave
        Q2.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox3_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Q3.MouseHover
        Q3.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox3_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Q3.MouseLeave
        Q3.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox7_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Q4.MouseHover
        Q4.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox7_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Q4.MouseLeave
        Q4.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox4_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Q5.MouseHover
        Q5.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox4_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Q5.MouseLeave
        Q5.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox8_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Q6.MouseHover
        Q6.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox8_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Q6.MouseLeave
        Q6.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Handles a click on picture Q1 in three stages: record the selection, highlight the picture,
    ''' then show its text. The Q2 to Q6 handlers below follow the same steps with their own
    ''' picture, check box and ImageName.
    ''' </summary>
    Public Sub P17_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Q1.Click

        Try
            ' The Checked test means a second click on an already selected picture does not repeat
            ' the database update. It only refreshes the highlight and the text.
            If CQ1.Checked = False Then
                CQ1.Checked = True
                CQ1.Visible = True
                ' This update matches on ChkBoxName, while the load query and the text query match
                ' on ImageName. The same row must carry 'CQ1' and 'Q1' for the selection to
                ' survive a reload.
                Call executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CQ1'")
            End If

            ' Exactly one picture ends up with the sunken Fixed3D border and the other five are
            ' set to None. This keeps a single visible "current" picture however many are
            ' selected.
            Q1.BorderStyle = BorderStyle.Fixed3D
            Q2.BorderStyle = BorderStyle.None
            Q3.BorderStyle = BorderStyle.None
            Q4.BorderStyle = BorderStyle.None
            Q5.BorderStyle = BorderStyle.None
            Q6.BorderStyle = BorderStyle.None

            ' Clearing first means that if the lookup below finds no row, both the heading and the
            ' description stay empty instead of showing the previously clicked picture's text.
            lblHdng.Text = ""
            RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'Q1'")

            ' Only the first matching row is used. Any further rows with ImageName 'Q1' are
            ' ignored.
            If MyReader.Read = True Then
                ' The language comes from the radio button on the PalmMaster form at click time.
                ' Switching language later does not redraw text already shown until a picture is
                ' clicked again.
                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish
                    RichTextBox1.Font = fntEnglish
                    ' The English heading gets a " :-" suffix. For example, a Heading of "Square"
                    ' appears as "Square :-". The Hindi branch below shows HeadingH unchanged with
                    ' no suffix.
                    lblHdng.Text = MyReader("Heading") & " :-"
                    RichTextBox1.Text = MyReader("Desc")
                Else
                    ' The Hindi columns HeadingH and DescH are shown in fntHindi, so the label and
                    ' the text box switch font together with the language.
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
    ''' Same selection, highlight and text steps as the Q1 handler, applied to picture Q2, check box
    ''' CQ2 and ImageName 'Q2'.
    ''' </summary>
    Public Sub P18_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Q2.Click

        Try
            If CQ2.Checked = False Then
                CQ2.Checked = True
                CQ2.Visible = True
                Call executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CQ2'")
            End If

            Q2.BorderStyle = BorderStyle.Fixed3D
            Q1.BorderStyle = BorderStyle.None
            Q3.BorderStyle = BorderStyle.None
            Q4.BorderStyle = BorderStyle.None
            Q5.BorderStyle = BorderStyle.None
            Q6.BorderStyle = BorderStyle.None

            lblHdng.Text = ""
            RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'Q2'")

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
    ''' Same three steps for picture Q3, check box CQ3 and ImageName 'Q3'.
    ''' </summary>
    Public Sub P19_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Q3.Click

        Try
            If CQ3.Checked = False Then
                CQ3.Checked = True
                CQ3.Visible = True
                Call executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CQ3'")
            End If

            Q3.BorderStyle = BorderStyle.Fixed3D
            Q2.BorderStyle = BorderStyle.None
            Q1.BorderStyle = BorderStyle.None
            Q4.BorderStyle = BorderStyle.None
            Q5.BorderStyle = BorderStyle.None
            Q6.BorderStyle = BorderStyle.None

            lblHdng.Text = ""
            RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'Q3'")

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
    ''' Same three steps for picture Q4, check box CQ4 and ImageName 'Q4'.
    ''' </summary>
    Public Sub P20_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Q4.Click

        Try
            If CQ4.Checked = False Then
                CQ4.Checked = True
                CQ4.Visible = True
                Call executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CQ4'")
            End If

            Q4.BorderStyle = BorderStyle.Fixed3D
            Q2.BorderStyle = BorderStyle.None
            Q3.BorderStyle = BorderStyle.None
            Q1.BorderStyle = BorderStyle.None
            Q5.BorderStyle = BorderStyle.None
            Q6.BorderStyle = BorderStyle.None

            lblHdng.Text = ""
            RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'Q4'")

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
    ''' Same three steps for picture Q5, check box CQ5 and ImageName 'Q5'.
    ''' </summary>
    Public Sub P21_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Q5.Click

        Try
            If CQ5.Checked = False Then
                CQ5.Checked = True
                CQ5.Visible = True
                Call executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CQ5'")
            End If

            Q5.BorderStyle = BorderStyle.Fixed3D
            Q2.BorderStyle = BorderStyle.None
            Q3.BorderStyle = BorderStyle.None
            Q4.BorderStyle = BorderStyle.None
            Q1.BorderStyle = BorderStyle.None
            Q6.BorderStyle = BorderStyle.None

            lblHdng.Text = ""
            RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'Q5'")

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
    ''' Same three steps for picture Q6, check box CQ6 and ImageName 'Q6'.
    ''' </summary>
    Public Sub P22_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Q6.Click

        Try
            If CQ6.Checked = False Then
                CQ6.Checked = True
                CQ6.Visible = True
                Call executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CQ6'")
            End If

            Q6.BorderStyle = BorderStyle.Fixed3D
            Q2.BorderStyle = BorderStyle.None
            Q3.BorderStyle = BorderStyle.None
            Q4.BorderStyle = BorderStyle.None
            Q5.BorderStyle = BorderStyle.None
            Q1.BorderStyle = BorderStyle.None

            lblHdng.Text = ""
            RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'Q6'")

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
    ''' Asks for confirmation before leaving. Closing through this button wipes every quadrangle
    ''' selection, while the previous and next buttons keep them.
    ''' </summary>
    Private Sub BtnClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        Dim answer As String
        Try
            ' With the YesNo style, MsgBox can only return Yes or No, so one of the two branches
            ' below always runs.
            answer = MsgBox("If You Close This Page, All Selected Quadrangles Will Be Cancelled. Do You Wish To Exit This Page ?", MsgBoxStyle.YesNo)


            If answer = vbYes Then
                ' The LIKE pattern 'Q%' resets every row whose ImageName starts with Q, including
                ' any beyond Q1 to Q6. The reset runs before Close, so the form is gone only after
                ' the database has been cleared.
                Call executereader("update PalmMaster Set Stts=No Where ImageName like 'Q%'")
                Me.Close()
            ElseIf answer = vbNo Then
                ' Choosing No leaves the form open and all selections unchanged.
                Return
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' A check box is visible only while its picture is selected, so clicking it always means
    ''' deselect. The handler forces Checked to False and hides the box whatever the click's own
    ''' toggle did.
    ''' </summary>
    Private Sub CV1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CQ1.Click
        Try
            CQ1.Visible = False
            CQ1.Checked = False
            ' The heading and description are cleared even if they belong to a different picture
            ' that was clicked more recently, and only Q1's border is reset.
            lblHdng.Text = ""
            Q1.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            ' The database is updated after the screen changes. If the update fails, the box is
            ' already hidden although Stts may still be Yes, and the next load will show it again.
            Call executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CQ1'")

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same deselection for CQ2 and picture Q2, clearing the shared heading and text and setting
    ''' Stts to No for 'CQ2'.
    ''' </summary>
    Private Sub CV2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CQ2.Click
        Try
            CQ2.Visible = False
            CQ2.Checked = False
            lblHdng.Text = ""
            Q2.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            Call executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CQ2'")

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same deselection for CQ3 and picture Q3.
    ''' </summary>
    Private Sub CV3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CQ3.Click
        Try
            CQ3.Visible = False
            CQ3.Checked = False
            lblHdng.Text = ""
            Q3.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            Call executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CQ3'")

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same deselection for CQ4 and picture Q4.
    ''' </summary>
    Private Sub CV4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CQ4.Click
        Try
            CQ4.Visible = False
            CQ4.Checked = False
            lblHdng.Text = ""
            Q4.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            Call executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CQ4'")

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same deselection for CQ5 and picture Q5.
    ''' </summary>
    Private Sub CV5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CQ5.Click
        Try
            CQ5.Visible = False
            CQ5.Checked = False
            lblHdng.Text = ""
            Q5.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            Call executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CQ5'")

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same deselection for CQ6 and picture Q6. Like the others, it matches the row by ChkBoxName
    ''' rather than ImageName.
    ''' </summary>
    Private Sub CV6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CQ6.Click
        Try
            CQ6.Visible = False
            CQ6.Checked = False
            lblHdng.Text = ""
            Q6.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            Call executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CQ6'")

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
