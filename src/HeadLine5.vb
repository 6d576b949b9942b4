''' <summary>
''' Lets the user pick among eight headline pictures, H33 to H40, each paired with a tick box, CH33
''' to CH40, and stores each pick in the Stts column of the PalmMaster database table. On load, a
''' box is shown and ticked only if its row already has Stts = Yes. Clicking a picture ticks its
''' box, saves the pick, outlines that picture and shows its heading and description in English or
''' Hindi, as chosen on the PalmMaster form. Clicking a tick box undoes one pick. The close button
''' clears picks by ID range, and the previous and next buttons swap this form for HeadLine4 or
''' HeadLine6 inside the same MDI parent.
''' </summary>
Public Class HeadLine5

    Private Sub BtnPrv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrv.Click

        Try
            ' MdiParent is set before Show so HeadLine4 opens inside the PalmMaster window rather
            ' than as a separate top-level window, and Focus then brings it to the front.
            HeadLine4.MdiParent = PalmMaster
            HeadLine4.Show()
            HeadLine4.Focus()
            ' Closing comes last, so if setting MdiParent or Show throws, the catch reports the
            ' message and the user stays on this page.
            Me.Close()

        Catch ex As Exception
            ' A failure is only shown to the user; it is neither logged nor rethrown, so the
            ' caller carries on as if the click finished.
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub btnNxt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNxt.Click

        Try
            ' Same hand-off as BtnPrv_Click but moving forward: HeadLine6 becomes an MDI child of
            ' PalmMaster and is shown and focused before this page closes.
            HeadLine6.MdiParent = PalmMaster
            HeadLine6.Show()
            HeadLine6.Focus()
            Me.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Rebuilds the on-screen selection from the database. A hidden tick box means the picture is
    ''' not picked, so visibility and the checked state are always set together.
    ''' </summary>
    Private Sub HeadLine5_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            ' Only whether a matching row exists matters, and the ID returned is never read. Each
            ' check reads MyReader right after executereader, so it depends on that call leaving
            ' the new result there. Example: if the H33 row has Stts = No, Read returns False and
            ' CH33 is hidden and unchecked.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='H33'")
            If MyReader.Read Then
                CH33.Checked = True
                CH33.Visible = True
            Else
                CH33.Visible = False
                CH33.Checked = False
            End If

            ' Each block stands alone, so a missing or unpicked H34 row affects only CH34 and not
            ' the boxes before or after it.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='H34'")
            If MyReader.Read Then
                CH34.Checked = True
                CH34.Visible = True
            Else
                CH34.Visible = False
                CH34.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='H35'")
            If MyReader.Read Then
                CH35.Checked = True
                CH35.Visible = True
            Else
                CH35.Visible = False
                CH35.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='H36'")
            ' myReader differs from MyReader only in case, and Visual Basic identifiers are
            ' case-insensitive, so this is the same reader.
            If myReader.Read Then
                CH36.Checked = True
                CH36.Visible = True
            Else
                CH36.Visible = False
                CH36.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='H37'")
            If myReader.Read Then
                CH37.Checked = True
                CH37.Visible = True
            Else
                CH37.Visible = False
                CH37.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='H38'")
            If MyReader.Read Then
                CH38.Checked = True
                CH38.Visible = True
            Else
                CH38.Visible = False
                CH38.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='H39'")
            If MyReader.Read Then
                CH39.Checked = True
                CH39.Visible = True
            Else
                CH39.Visible = False
                CH39.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='H40'")
            If MyReader.Read Then
                CH40.Checked = True
                CH40.Visible = True
            Else
                CH40.Visible = False
                CH40.Checked = False
            End If

            ' Pinning both size limits to the current size stops the user from resizing the form.
            ' This is skipped if any query above throws, because the catch jumps past it.
            Me.MaximumSize = Me.Size
            Me.MinimumSize = Me.Size
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The hand cursor marks H33 as clickable. MouseHover fires only after the pointer has rested
    ''' on the control briefly, so the cursor changes after a short pause rather than on entry.
    ''' </summary>
    Private Sub PictureBox1_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles H33.MouseHover
        H33.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' Puts the normal pointer back once it leaves H33, so the hand does not linger over the rest
    ''' of the form.
    ''' </summary>
    Private Sub PictureBox1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles H33.MouseLeave
        H33.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox2_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles H34.MouseHover
        H34.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles H34.MouseLeave
        H34.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox3_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles H35.MouseHover
        H35.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles H35.MouseLeave
        H35.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' The PictureBox numbers in these handler names do not follow the H numbers; the Handles
    ''' clause decides which control each serves, for example PictureBox7 serves H36 and PictureBox4
    ''' serves H37.
    ''' </summary>
    Private Sub PictureBox7_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles H36.MouseHover
        H36.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox7_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles H36.MouseLeave
        H36.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox4_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles H37.MouseHover
        H37.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles H37.MouseLeave
        H37.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox8_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles H38.MouseHover
        H38.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox8_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles H38.MouseLeave
        H38.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox5_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles H39.MouseHover
        H39.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox5_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles H39.MouseLeave
        H39.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' PictureBox6 serves H40, the last picture on this page, with the same hover and leave pair as
    ''' the others.
    ''' </summary>
    Private Sub PictureBox6_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles H40.MouseHover
        H40.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox6_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles H40.MouseLeave
        H40.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' The name P17 does not match H33; the Handles clause ties this handler to the Click of H33.
    ''' It records the pick if new, raises H33 alone, then loads its text.
    ''' </summary>
    Public Sub P17_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles H33.Click
        Try
            ' The update runs only while CH33 is unchecked, so clicking an already picked picture
            ' just redisplays its text without writing to the database again.
            If CH33.Checked = False Then
                CH33.Checked = True
                CH33.Visible = True
                ' This update finds the row by ChkBoxName, while Load and the text query below
                ' find it by ImageName. The H33 row must therefore also carry CH33 for the pick to
                ' show again after a reload.
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CH33'")
            End If

            ' Afterwards exactly one picture has the 3D border. Every other picture is reset to
            ' None, which is why each click handler lists all eight.
            H33.BorderStyle = BorderStyle.Fixed3D
            H34.BorderStyle = BorderStyle.None
            H35.BorderStyle = BorderStyle.None
            H36.BorderStyle = BorderStyle.None
            H37.BorderStyle = BorderStyle.None
            H38.BorderStyle = BorderStyle.None
            H39.BorderStyle = BorderStyle.None
            H40.BorderStyle = BorderStyle.None

            ' Clearing first means that if no H33 row is found, the heading and text stay empty
            ' rather than still showing the previously selected picture's text.
            lblHdng.Text = ""
            RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'H33'")
            If MyReader.Read Then
                ' The language is read from the rbEnglish option on the PalmMaster form at click
                ' time. Switching it there affects the next picture click, not text already on
                ' screen.
                If PalmMaster.rbEnglish.Checked Then
                    lblHdng.Font = fntEnglish
                    RichTextBox1.Font = fntEnglish
                    ' Only the English heading gets the " :-" suffix; the Hindi heading on the
                    ' other branch is shown exactly as stored.
                    lblHdng.Text = MyReader.Item("Heading") & " :-"
                    ' A null Desc cannot convert to text, so this assignment throws and the catch
                    ' shows the message, leaving the heading set but the description empty.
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
    ''' Same flow as P17_Click, for the H34 picture and the CH34 box; only the names in the queries
    ''' and the order of the border lines differ.
    ''' </summary>
    Public Sub P18_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles H34.Click
        Try
            If CH34.Checked = False Then
                CH34.Checked = True
                CH34.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CH34'")
            End If

            ' H34 is listed first here, but the end state matches the other handlers: only the
            ' clicked picture is raised.
            H34.BorderStyle = BorderStyle.Fixed3D
            H33.BorderStyle = BorderStyle.None
            H35.BorderStyle = BorderStyle.None
            H36.BorderStyle = BorderStyle.None
            H37.BorderStyle = BorderStyle.None
            H38.BorderStyle = BorderStyle.None
            H39.BorderStyle = BorderStyle.None
            H40.BorderStyle = BorderStyle.None

            lblHdng.Text = ""
            RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'H34'")
            If MyReader.Read Then
                If PalmMaster.rbEnglish.Checked Then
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
    ''' Handles H35 and CH35. Its SQL strings carry their own literal names, so copying this handler
    ''' for a new picture means changing the name in both queries as well as the controls.
    ''' </summary>
    Public Sub P19_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles H35.Click
        Try
            If CH35.Checked = False Then
                CH35.Checked = True
                CH35.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CH35'")
            End If

            H35.BorderStyle = BorderStyle.Fixed3D
            H34.BorderStyle = BorderStyle.None
            H33.BorderStyle = BorderStyle.None
            H36.BorderStyle = BorderStyle.None
            H37.BorderStyle = BorderStyle.None
            H38.BorderStyle = BorderStyle.None
            H39.BorderStyle = BorderStyle.None
            H40.BorderStyle = BorderStyle.None

            lblHdng.Text = ""
            RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'H35'")
            If MyReader.Read Then
                If PalmMaster.rbEnglish.Checked Then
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

    Public Sub P20_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles H36.Click
        Try
            ' Picks accumulate: ticking CH36 here leaves every other tick box as it was, and only
            ' the borders are reset across all eight pictures.
            If CH36.Checked = False Then
                CH36.Checked = True
                CH36.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CH36'")
            End If

            H36.BorderStyle = BorderStyle.Fixed3D
            H34.BorderStyle = BorderStyle.None
            H35.BorderStyle = BorderStyle.None
            H33.BorderStyle = BorderStyle.None
            H37.BorderStyle = BorderStyle.None
            H38.BorderStyle = BorderStyle.None
            H39.BorderStyle = BorderStyle.None
            H40.BorderStyle = BorderStyle.None

            lblHdng.Text = ""
            RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'H36'")
            If MyReader.Read Then
                If PalmMaster.rbEnglish.Checked Then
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

    Public Sub P21_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles H37.Click

        Try
            ' Example: CH37 is already ticked from Load and the user clicks H37. The If is skipped
            ' and no update is sent, so only the border moves and the H37 heading and description
            ' are reloaded.
            If CH37.Checked = False Then
                CH37.Checked = True
                CH37.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CH37'")
            End If

            H37.BorderStyle = BorderStyle.Fixed3D
            H34.BorderStyle = BorderStyle.None
            H35.BorderStyle = BorderStyle.None
            H36.BorderStyle = BorderStyle.None
            H33.BorderStyle = BorderStyle.None
            H38.BorderStyle = BorderStyle.None
            H39.BorderStyle = BorderStyle.None
            H40.BorderStyle = BorderStyle.None

            lblHdng.Text = ""
            RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'H37'")
            If MyReader.Read Then
                If PalmMaster.rbEnglish.Checked Then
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
    ''' Handles H38 and CH38; the text shown depends only on the H38 row, not on which picture was
    ''' raised before.
    ''' </summary>
    Public Sub P22_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles H38.Click

        Try
            If CH38.Checked = False Then
                CH38.Checked = True
                CH38.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CH38'")
            End If

            H38.BorderStyle = BorderStyle.Fixed3D
            H34.BorderStyle = BorderStyle.None
            H35.BorderStyle = BorderStyle.None
            H36.BorderStyle = BorderStyle.None
            H37.BorderStyle = BorderStyle.None
            H33.BorderStyle = BorderStyle.None
            H39.BorderStyle = BorderStyle.None
            H40.BorderStyle = BorderStyle.None

            lblHdng.Text = ""
            RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'H38'")
            If MyReader.Read Then
                If PalmMaster.rbEnglish.Checked Then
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

    Public Sub P23_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles H39.Click

        Try
            ' A second click on H39 after its box was unticked passes this test again, so the
            ' update is sent once more and the box reappears.
            If CH39.Checked = False Then
                CH39.Checked = True
                CH39.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CH39'")
            End If

            H39.BorderStyle = BorderStyle.Fixed3D
            H34.BorderStyle = BorderStyle.None
            H35.BorderStyle = BorderStyle.None
            H36.BorderStyle = BorderStyle.None
            H37.BorderStyle = BorderStyle.None
            H38.BorderStyle = BorderStyle.None
            H33.BorderStyle = BorderStyle.None
            H40.BorderStyle = BorderStyle.None

            lblHdng.Text = ""
            RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'H39'")
            If MyReader.Read Then
                If PalmMaster.rbEnglish.Checked Then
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

    Public Sub P24_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles H40.Click

        Try
            ' Handles H40, the last picture; apart from its names it matches the other seven click
            ' handlers line for line.
            If CH40.Checked = False Then
                CH40.Checked = True
                CH40.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CH40'")
            End If

            H40.BorderStyle = BorderStyle.Fixed3D
            H34.BorderStyle = BorderStyle.None
            H35.BorderStyle = BorderStyle.None
            H36.BorderStyle = BorderStyle.None
            H37.BorderStyle = BorderStyle.None
            H38.BorderStyle = BorderStyle.None
            H39.BorderStyle = BorderStyle.None
            H33.BorderStyle = BorderStyle.None

            lblHdng.Text = ""
            RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'H40'")
            If MyReader.Read Then
                If PalmMaster.rbEnglish.Checked Then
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
    ''' Asks before discarding every pick. On Yes the status rows are reset and the form closes; on
    ''' No, nothing in the database or on screen changes.
    ''' </summary>
    Private Sub BtnClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        Dim ans As String
        Try
            ans = MsgBox("If You Close This Page, All Selected Head Lines Will Be Cancelled. Do You Wish To Exit This Page ?", vbYesNo)
            If ans = vbYes Then
                ' id>83 and id<131 covers IDs 84 to 130 inclusive. Every row in that range whose
                ' ImageName starts with H is set to No, so the filter works by ID range and name
                ' prefix, not by the eight names on this page.
                executereader("update PalmMaster Set Stts=No Where ImageName like 'H%'and id>83 and id<131")
                Me.Close()
            ElseIf ans = vbNo Then
                ' Returning here keeps both the stored Stts values and this form open as they
                ' were.
                Return
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Clicking a tick box is the only way to undo a single pick. The box hides itself, so it can
    ''' be clicked again only after its picture is clicked and it reappears.
    ''' </summary>
    Private Sub CH33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CH33.Click
        Try
            CH33.Visible = False
            CH33.Checked = False
            ' The heading and text are cleared even if they were showing another picture's text,
            ' because nothing here checks which picture is currently displayed.
            lblHdng.Text = ""
            H33.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            ' The update comes after the screen changes. If it fails, the box is already hidden
            ' while the row keeps Stts = yes, and the next Load shows it again.
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CH33'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub CH34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CH34.Click
        Try
            CH34.Visible = False
            CH34.Checked = False
            lblHdng.Text = ""
            ' Only the border of H34 is dropped; if a different picture is currently raised, it
            ' keeps its border.
            H34.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CH34'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub CH35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CH35.Click
        Try
            CH35.Visible = False
            CH35.Checked = False
            lblHdng.Text = ""
            H35.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CH35'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Undoes the CH36 pick. Like the other undo handlers, it writes by ChkBoxName, the same key
    ''' the matching picture click used to set the pick.
    ''' </summary>
    Private Sub CH36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CH36.Click
        Try
            CH36.Visible = False
            CH36.Checked = False
            lblHdng.Text = ""
            H36.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CH36'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub CH37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CH37.Click
        Try
            CH37.Visible = False
            CH37.Checked = False
            lblHdng.Text = ""
            H37.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            ' Setting Stts to No here makes Load hide CH37 the next time this form opens.
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CH37'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub CH38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CH38.Click
        Try
            CH38.Visible = False
            CH38.Checked = False
            lblHdng.Text = ""
            H38.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CH38'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub CH39_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CH39.Click
        Try
            CH39.Visible = False
            CH39.Checked = False
            lblHdng.Text = ""
            H39.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CH39'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The last of the eight undo handlers; it clears only the CH40 row, while BtnClose resets the
    ''' whole ID range at once.
    ''' </summary>
    Private Sub CH40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CH40.Click
        Try
            CH40.Visible = False
            CH40.Checked = False
            lblHdng.Text = ""
            H40.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CH40'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
