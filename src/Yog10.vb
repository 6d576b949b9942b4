''' <summary>
''' Lets the user pick among eight pictures, C73 to C80, and keeps each pick in the Stts column of
''' the PalmMaster table, so the picks outlast the form. Each picture has a checkbox, CC73 to CC80,
''' that is shown only while its picture is picked. Load reads which rows have Stts = Yes and sets
''' the checkboxes from that. Clicking a picture marks it picked, highlights it, and shows its
''' heading and description in English or Hindi, depending on the radio button on the PalmMaster
''' window. Clicking a checkbox undoes the pick. Every query goes through executereader, which
''' refills the shared MyReader, so each Read must follow its own call. Prev and Next switch to Yog9
''' and Yog11 and keep the picks, while Close clears them.
''' </summary>
Public Class Yog10

    ''' <summary>
    ''' Goes back to the previous page. MdiParent is set before Show so that Yog9 opens inside the
    ''' PalmMaster window. Nothing here resets Stts, so the picks stay in the table and are read
    ''' again by Load the next time this form opens.
    ''' </summary>
    Private Sub BtnPrv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrv.Click
        Try
            Yog9.MdiParent = PalmMaster
            Yog9.Show()
            Yog9.Focus()
            Me.Close()
        Catch ex As Exception
            ' Me.Close is the last step in the Try, so if Yog9 cannot be parented or shown, the
            ' message appears and this form stays open.
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Moves on to Yog11 in the same way as the Prev button, and the saved picks are kept here as
    ''' well.
    ''' </summary>
    Private Sub btnNxt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNxt.Click
        Try
            Yog11.MdiParent = PalmMaster
            Yog11.Show()
            Yog11.Focus()
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Sets up the checkboxes from the table. Each of the eight blocks asks for a row with a
    ''' matching ImageName and Stts = Yes, and a single Read tells whether such a row exists. A row
    ''' found makes the checkbox visible and checked, and no row makes it hidden and unchecked, so
    ''' Visible and Checked always change together.
    ''' </summary>
    Private Sub Yog10_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Only whether a row comes back matters, and the ID value is never read. The Read
            ' below has to run before the next executereader call replaces MyReader.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C73'")
            If MyReader.Read = True Then
                CC73.Checked = True
                CC73.Visible = True
            Else
                CC73.Visible = False
                CC73.Checked = False
            End If
            ' The same test for C74. The blocks that follow repeat it for each picture up to C80,
            ' and each block works on its own.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C74'")
            If MyReader.Read = True Then
                CC74.Checked = True
                CC74.Visible = True
            Else
                CC74.Visible = False
                CC74.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C75'")
            If MyReader.Read = True Then
                CC75.Checked = True
                CC75.Visible = True
            Else
                CC75.Visible = False
                CC75.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C76'")
            If MyReader.Read = True Then
                CC76.Checked = True
                CC76.Visible = True
            Else
                CC76.Visible = False
                CC76.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C77'")
            If MyReader.Read = True Then
                CC77.Checked = True
                CC77.Visible = True
            Else
                CC77.Visible = False
                CC77.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C78'")
            If MyReader.Read = True Then
                CC78.Checked = True
                CC78.Visible = True
            Else
                CC78.Visible = False
                CC78.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C79'")
            If MyReader.Read = True Then
                CC79.Checked = True
                CC79.Visible = True
            Else
                CC79.Visible = False
                CC79.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C80'")
            If MyReader.Read = True Then
                CC80.Checked = True
                CC80.Visible = True
            Else
                CC80.Visible = False
                CC80.Checked = False
            End If
            ' Setting the largest and smallest allowed size to the current size stops the user
            ' from resizing the form. This runs only if every query above succeeded, because an
            ' exception jumps straight to the Catch.
            Me.MaximumSize = Me.Size
            Me.MinimumSize = Me.Size
        Catch ex As Exception
            ' If a query fails, the checkboxes after it keep their designer state and the size
            ' lock is skipped.
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The sixteen hover and leave handlers only change the cursor: a hand over a picture and the
    ''' default cursor when the mouse leaves, which shows that the picture can be clicked. Their
    ''' PictureBox numbers do not follow the picture order (PictureBox7 serves C76 and PictureBox4
    ''' serves C77). The Handles clause decides which picture each handler serves.
    ''' </summary>
    Private Sub PictureBox1_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C73.MouseHover
        C73.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C73.MouseLeave
        C73.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox2_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C74.MouseHover
        C74.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C74.MouseLeave
        C74.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox3_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C75.MouseHover
        C75.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C75.MouseLeave
        C75.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox7_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C76.MouseHover
        C76.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox7_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C76.MouseLeave
        C76.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox4_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C77.MouseHover
        C77.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C77.MouseLeave
        C77.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox8_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C78.MouseHover
        C78.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox8_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C78.MouseLeave
        C78.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox5_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C79.MouseHover
        C79.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox5_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C79.MouseLeave
        C79.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox6_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C80.MouseHover
        C80.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox6_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C80.MouseLeave
        C80.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Picks picture C73. The checkbox and the update are touched only when the box was unchecked,
    ''' so clicking a picture that is already picked just shows its text again. The update matches
    ''' on ChkBoxName while Load reads by ImageName, so the row with ImageName 'C73' must have
    ''' ChkBoxName 'CC73' for the pick to appear after the form reopens.
    ''' </summary>
    Public Sub P17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C73.Click
        Try
            If CC73.Checked = False Then
                CC73.Checked = True
                CC73.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC73'")
            End If
            ' Only one picture has the 3D border at a time: the clicked picture gets it and the
            ' other seven are set to None. Each picture handler repeats this with its own picture
            ' first.
            C73.BorderStyle = BorderStyle.Fixed3D
            C74.BorderStyle = BorderStyle.None
            C75.BorderStyle = BorderStyle.None
            C76.BorderStyle = BorderStyle.None
            C77.BorderStyle = BorderStyle.None
            C78.BorderStyle = BorderStyle.None
            C79.BorderStyle = BorderStyle.None
            C80.BorderStyle = BorderStyle.None
            ' The panel is cleared first, so if no row matches the ImageName below, it stays empty
            ' rather than showing the text of the picture chosen before.
            lblHdng.Text = ""
            RichTextBox1.Text = ""

            ' This reads the row by ImageName whatever its Stts, so the text still appears even if
            ' the update above matched no ChkBoxName.
            executereader("Select * From PalmMaster Where ImageName = 'C73'")
            If MyReader.Read = True Then
                ' The language is read from the PalmMaster radio button at each click, so a change
                ' of language shows on the next picture click and not in text already on screen.
                ' The font is set before the text so that the heading and description use the
                ' matching script.
                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish
                    RichTextBox1.Font = fntEnglish
                    ' Only the English heading gets the " :-" suffix, so a Heading of "X" shows as
                    ' "X :-", while the Hindi heading is shown as stored.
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
            ' Any query failure ends the handler here with a message, and the steps after the
            ' failing one do not run.
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The same steps as the C73 handler, for picture C74 and checkbox CC74. Only the names in the
    ''' two queries and the picture that gets Fixed3D are different.
    ''' </summary>
    Public Sub P18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C74.Click
        Try
            If CC74.Checked = False Then
                CC74.Checked = True
                CC74.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC74'")
            End If
            C74.BorderStyle = BorderStyle.Fixed3D
            C73.BorderStyle = BorderStyle.None
            C75.BorderStyle = BorderStyle.None
            C76.BorderStyle = BorderStyle.None
            C77.BorderStyle = BorderStyle.None
            C78.BorderStyle = BorderStyle.None
            C79.BorderStyle = BorderStyle.None
            C80.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'C74'")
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
    ''' The handler for C75 and CC75. The border lines name the other pictures in a different order
    ''' than in the C73 handler, which makes no difference because each one is simply set to None.
    ''' </summary>
    Public Sub P19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C75.Click
        Try
            If CC75.Checked = False Then
                CC75.Checked = True
                CC75.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC75'")
            End If
            C75.BorderStyle = BorderStyle.Fixed3D
            C74.BorderStyle = BorderStyle.None
            C73.BorderStyle = BorderStyle.None
            C76.BorderStyle = BorderStyle.None
            C77.BorderStyle = BorderStyle.None
            C78.BorderStyle = BorderStyle.None
            C79.BorderStyle = BorderStyle.None
            C80.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'C75'")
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
    ''' The handler for C76 and CC76, following the same check, save, highlight and load steps.
    ''' </summary>
    Public Sub P20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C76.Click
        Try
            If CC76.Checked = False Then
                CC76.Checked = True
                CC76.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC76'")
            End If
            C76.BorderStyle = BorderStyle.Fixed3D
            C74.BorderStyle = BorderStyle.None
            C75.BorderStyle = BorderStyle.None
            C73.BorderStyle = BorderStyle.None
            C77.BorderStyle = BorderStyle.None
            C78.BorderStyle = BorderStyle.None
            C79.BorderStyle = BorderStyle.None
            C80.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'C76'")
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
    ''' The handler for C77 and CC77. The picture gets its Fixed3D border after the optional update
    ''' and before its text is loaded, as in the other handlers.
    ''' </summary>
    Public Sub P21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C77.Click
        Try
            If CC77.Checked = False Then
                CC77.Checked = True
                CC77.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC77'")
            End If
            C77.BorderStyle = BorderStyle.Fixed3D
            C74.BorderStyle = BorderStyle.None
            C75.BorderStyle = BorderStyle.None
            C76.BorderStyle = BorderStyle.None
            C73.BorderStyle = BorderStyle.None
            C78.BorderStyle = BorderStyle.None
            C79.BorderStyle = BorderStyle.None
            C80.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'C77'")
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
    ''' The handler for C78 and CC78. A second click on an already picked C78 skips the update and
    ''' only reloads the text in the current language.
    ''' </summary>
    Public Sub P22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C78.Click
        Try
            If CC78.Checked = False Then
                CC78.Checked = True
                CC78.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC78'")
            End If
            C78.BorderStyle = BorderStyle.Fixed3D
            C74.BorderStyle = BorderStyle.None
            C75.BorderStyle = BorderStyle.None
            C76.BorderStyle = BorderStyle.None
            C77.BorderStyle = BorderStyle.None
            C73.BorderStyle = BorderStyle.None
            C79.BorderStyle = BorderStyle.None
            C80.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'C78'")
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
    ''' The handler for C79 and CC79, writing by ChkBoxName 'CC79' and reading by ImageName 'C79'.
    ''' </summary>
    Public Sub P23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C79.Click
        Try
            If CC79.Checked = False Then
                CC79.Checked = True
                CC79.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC79'")
            End If
            C79.BorderStyle = BorderStyle.Fixed3D
            C74.BorderStyle = BorderStyle.None
            C75.BorderStyle = BorderStyle.None
            C76.BorderStyle = BorderStyle.None
            C77.BorderStyle = BorderStyle.None
            C78.BorderStyle = BorderStyle.None
            C73.BorderStyle = BorderStyle.None
            C80.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'C79'")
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
    ''' The handler for C80 and CC80, the last of the eight picture handlers.
    ''' </summary>
    Public Sub P24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C80.Click
        Try
            If CC80.Checked = False Then
                CC80.Checked = True
                CC80.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC80'")
            End If
            C80.BorderStyle = BorderStyle.Fixed3D
            C74.BorderStyle = BorderStyle.None
            C75.BorderStyle = BorderStyle.None
            C76.BorderStyle = BorderStyle.None
            C77.BorderStyle = BorderStyle.None
            C78.BorderStyle = BorderStyle.None
            C79.BorderStyle = BorderStyle.None
            C73.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'C80'")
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
    ''' Closing drops every pick. After the user confirms, Stts is set to No for all rows whose
    ''' ImageName starts with C. That covers C73 to C80 and would also clear any other such row, for
    ''' example one named 'C12'. Answering No leaves both the table and the form as they are.
    ''' </summary>
    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        Try
            Dim answer As String
            ' MsgBox returns the button that was pressed. The result is kept as text and compared
            ' with vbYes and vbNo, and the two branches cover the two buttons of the vbYesNo
            ' dialog.
            answer = MsgBox("If You Close This Page, All Selected Yog Lines Will Be Cancelled. Do You Wish To Exit This Page ?", vbYesNo)
            If answer = vbYes Then
                executereader("update PalmMaster Set Stts=No Where ImageName like 'C%'")
                ' The form closes only after the reset query returns. If that query throws, the
                ' message appears and the form stays open.
                Me.Close()
            ElseIf answer = vbNo Then
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Undoes the pick of C73. It hides and unchecks CC73, removes C73's border, clears the text
    ''' panel and writes Stts = No for CC73's row. Because an unchecked box is hidden, in normal use
    ''' this box is clicked only while its picture is picked.
    ''' </summary>
    Private Sub CS25_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CC73.Click
        Try
            CC73.Visible = False
            CC73.Checked = False
            lblHdng.Text = ""
            ' Only this picture's border is cleared. If another picture is highlighted, it keeps
            ' its border, but the panel text is emptied either way.
            C73.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            ' The update runs after the screen is changed, so if it throws, the checkbox is
            ' already hidden and Load brings back the table's state the next time the form opens.
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC73'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Undoes the pick of C74 with the same steps, writing Stts = No for ChkBoxName 'CC74'.
    ''' </summary>
    Private Sub CS26_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CC74.Click
        Try
            CC74.Visible = False
            CC74.Checked = False
            lblHdng.Text = ""
            C74.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC74'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Undoes the pick of C75. The checkbox stays hidden until a click on picture C75 shows it
    ''' again.
    ''' </summary>
    Private Sub CS27_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CC75.Click
        Try
            CC75.Visible = False
            CC75.Checked = False
            lblHdng.Text = ""
            C75.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC75'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Undoes the pick of C76. This only clears C76's own border and leaves any other highlight in
    ''' place.
    ''' </summary>
    Private Sub CS28_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CC76.Click
        Try
            CC76.Visible = False
            CC76.Checked = False
            lblHdng.Text = ""
            C76.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC76'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Undoes the pick of C77. It clears the shared heading and description even when they belong
    ''' to another picture.
    ''' </summary>
    Private Sub CS29_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CC77.Click
        Try
            CC77.Visible = False
            CC77.Checked = False
            lblHdng.Text = ""
            C77.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC77'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Undoes the pick of C78 and writes Stts = No for the row whose ChkBoxName is 'CC78'.
    ''' </summary>
    Private Sub CS30_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CC78.Click
        Try
            CC78.Visible = False
            CC78.Checked = False
            lblHdng.Text = ""
            C78.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC78'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Undoes the pick of C79. The checkbox is hidden and unchecked before the table is written.
    ''' </summary>
    Private Sub CS31_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CC79.Click
        Try
            CC79.Visible = False
            CC79.Checked = False
            lblHdng.Text = ""
            C79.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC79'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Undoes the pick of C80, the last of the eight checkbox handlers.
    ''' </summary>
    Private Sub CS32_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CC80.Click
        Try
            CC80.Visible = False
            CC80.Checked = False
            lblHdng.Text = ""
            C80.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC80'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
