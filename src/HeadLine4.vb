''' <summary>
''' Lets the user pick head lines H25 to H32 from eight pictures, saving each pick in the Stts
''' column of the PalmMaster table and showing it as a ticked checkbox, CH25 to CH32, beside each
''' picture. On load, each checkbox is shown and ticked only when the row with its ImageName already
''' has Stts = Yes, so picks made earlier are restored when the user comes back to this page.
''' Clicking a picture marks it picked, frames it, and shows that row's heading and description in
''' the language chosen on the PalmMaster form; clicking its checkbox removes the pick. Every query
''' goes through executereader, and the rows are read through MyReader right after each call, so
''' each query must be read before the next one runs. The Previous and Next buttons move to
''' HeadLine3 and HeadLine5 inside the PalmMaster MDI parent, while Close clears the picks of a
''' wider id range.
''' </summary>
Public Class HeadLine4

    Private Sub BtnPrv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrv.Click
        Try
            ' The default instance of the previous page is made an MDI child of the PalmMaster
            ' form before it is shown, so it opens inside the same parent window as this page.
            HeadLine3.MdiParent = PalmMaster
            HeadLine3.Show()
            HeadLine3.Focus()
            ' This page closes only after the other page has been shown. If Show throws, the Catch
            ' runs, this page stays open and the user sees the message. Picks are not cleared
            ' here, because they are already saved in the table.
            Me.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub btnNxt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNxt.Click
        Try
            ' Same order as the Previous button: attach to PalmMaster, show, focus, then close
            ' this page. Going forward keeps every Stts value that is already saved.
            HeadLine5.MdiParent = PalmMaster
            HeadLine5.Show()
            HeadLine5.Focus()
            Me.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
    Private Sub HeadLine4_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Each of the eight blocks asks whether a row with this ImageName has Stts = Yes, and
            ' only tests whether any row comes back. Any returned row counts as picked, and the ID
            ' value itself is never read.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='H25'")
            ' When a row exists, the checkbox is ticked and made visible. Otherwise it is hidden
            ' and unticked, so a checkbox is never visible while unticked after load.
            If MyReader.Read = True Then
                CH25.Checked = True
                CH25.Visible = True
            Else
                CH25.Visible = False
                CH25.Checked = False
            End If
            ' From here the same test repeats for H26 through H32. Each executereader call
            ' replaces the result the previous block read through MyReader.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='H26'")
            If MyReader.Read = True Then
                CH26.Checked = True
                CH26.Visible = True
            Else
                CH26.Visible = False
                CH26.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='H27'")
            If MyReader.Read = True Then
                CH27.Checked = True
                CH27.Visible = True
            Else
                CH27.Visible = False
                CH27.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='H28'")
            If MyReader.Read = True Then
                CH28.Checked = True
                CH28.Visible = True
            Else
                CH28.Visible = False
                CH28.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='H29'")
            If MyReader.Read = True Then
                CH29.Checked = True
                CH29.Visible = True
            Else
                CH29.Visible = False
                CH29.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='H30'")
            If MyReader.Read = True Then
                CH30.Checked = True
                CH30.Visible = True
            Else
                CH30.Visible = False
                CH30.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='H31'")
            If MyReader.Read = True Then
                CH31.Checked = True
                CH31.Visible = True
            Else
                CH31.Visible = False
                CH31.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='H32'")
            If MyReader.Read = True Then
                CH32.Checked = True
                CH32.Visible = True
            Else
                CH32.Visible = False
                CH32.Checked = False
            End If
            ' Setting both the maximum and minimum size to the current size stops the user from
            ' resizing the form. Because this runs after all eight queries, a failed query skips
            ' it and the form stays resizable.
            Me.MaximumSize = Me.Size
            Me.MinimumSize = Me.Size
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' MouseHover fires only after the pointer has rested on the picture for a moment, so the hand
    ''' cursor shows up after a short delay, not on entry. MouseLeave puts the default cursor back.
    ''' </summary>
    Private Sub PictureBox1_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles H25.MouseHover
        H25.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles H25.MouseLeave
        H25.Cursor = Cursors.Default
    End Sub
    ''' <summary>
    ''' Each pair of hover and leave handlers below does the same for one picture. The PictureBox
    ''' numbers in the handler names do not follow the H numbers, so the Handles clause tells which
    ''' picture each pair serves.
    ''' </summary>
    Private Sub PictureBox2_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles H26.MouseHover
        H26.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles H26.MouseLeave
        H26.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox3_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles H27.MouseHover
        H27.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles H27.MouseLeave
        H27.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox7_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles H28.MouseHover
        H28.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox7_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles H28.MouseLeave
        H28.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox4_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles H29.MouseHover
        H29.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles H29.MouseLeave
        H29.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox8_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles H30.MouseHover
        H30.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox8_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles H30.MouseLeave
        H30.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox5_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles H31.MouseHover
        H31.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox5_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles H31.MouseLeave
        H31.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox6_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles H32.MouseHover
        H32.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox6_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles H32.MouseLeave
        H32.Cursor = Cursors.Default
    End Sub
    ''' <summary>
    ''' Clicking picture H25 adds it to the picks if it is not already picked, and then shows its
    ''' text. Clicking a picture that is already picked skips the update and only refreshes the
    ''' text.
    ''' </summary>
    Public Sub P17_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles H25.Click
        Try
            If CH25.Checked = False Then
                ' Setting Checked in code does not raise the checkbox's Click event, so this does
                ' not run CH25_Click and undo the pick it just made.
                CH25.Checked = True
                CH25.Visible = True
                ' The update finds the row by ChkBoxName, while Load and the select below find it
                ' by ImageName. A pick made here is restored on the next load only if the same row
                ' holds both 'CH25' and 'H25'.
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CH25'")
            End If

            ' Only the clicked picture gets the 3D border and the other seven are reset to none,
            ' so at most one picture looks selected at a time.
            H25.BorderStyle = BorderStyle.Fixed3D
            H26.BorderStyle = BorderStyle.None
            H27.BorderStyle = BorderStyle.None
            H28.BorderStyle = BorderStyle.None
            H29.BorderStyle = BorderStyle.None
            H30.BorderStyle = BorderStyle.None
            H31.BorderStyle = BorderStyle.None
            H32.BorderStyle = BorderStyle.None
            ' The heading and text are cleared first, so if no row with this ImageName exists both
            ' stay empty and do not show the previous picture's text.
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'H25'")
            If MyReader.Read = True Then
                ' The language comes from the rbEnglish radio button on the PalmMaster form, read
                ' each time a picture is clicked. Changing it there takes effect on the next
                ' click, not on text already shown.
                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish
                    RichTextBox1.Font = fntEnglish
                    ' Only the English heading gets " :-" added; for example a Heading of "Line"
                    ' is shown as "Line :-". The HeadingH value in the other branch is shown as
                    ' stored.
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
    ''' The click handlers for H26 through H32 below follow the same steps as P17_Click, each with
    ''' its own checkbox, ChkBoxName and ImageName, and each framing only its own picture.
    ''' </summary>
    Public Sub P18_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles H26.Click
        Try
            If CH26.Checked = False Then
                CH26.Checked = True
                CH26.Visible = True
                ' Saves the pick by ChkBoxName, as P17_Click does for CH25.
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CH26'")
            End If

            H26.BorderStyle = BorderStyle.Fixed3D
            H25.BorderStyle = BorderStyle.None
            H27.BorderStyle = BorderStyle.None
            H28.BorderStyle = BorderStyle.None
            H29.BorderStyle = BorderStyle.None
            H30.BorderStyle = BorderStyle.None
            H31.BorderStyle = BorderStyle.None
            H32.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'H26'")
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
    Public Sub P19_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles H27.Click
        Try
            If CH27.Checked = False Then
                CH27.Checked = True
                CH27.Visible = True
                ' Only runs when CH27 was unticked, so clicking an already picked picture again
                ' sends no update.
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CH27'")
            End If

            H27.BorderStyle = BorderStyle.Fixed3D
            H26.BorderStyle = BorderStyle.None
            H25.BorderStyle = BorderStyle.None
            H28.BorderStyle = BorderStyle.None
            H29.BorderStyle = BorderStyle.None
            H30.BorderStyle = BorderStyle.None
            H31.BorderStyle = BorderStyle.None
            H32.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'H27'")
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
    Public Sub P20_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles H28.Click
        Try
            If CH28.Checked = False Then
                CH28.Checked = True
                CH28.Visible = True
                ' Same step for CH28: tick it, show it, and save Stts=yes.
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CH28'")
            End If

            H28.BorderStyle = BorderStyle.Fixed3D
            H26.BorderStyle = BorderStyle.None
            H27.BorderStyle = BorderStyle.None
            H25.BorderStyle = BorderStyle.None
            H29.BorderStyle = BorderStyle.None
            H30.BorderStyle = BorderStyle.None
            H31.BorderStyle = BorderStyle.None
            H32.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            ' Loads H28's row. The language branch below matches the other click handlers.
            executereader("Select * From PalmMaster Where ImageName = 'H28'")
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
    Public Sub P21_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles H29.Click
        Try
            If CH29.Checked = False Then
                CH29.Checked = True
                CH29.Visible = True
                ' Same step for CH29. The checkbox and the table stay in step because both are set
                ' together here.
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CH29'")
            End If

            H29.BorderStyle = BorderStyle.Fixed3D
            H26.BorderStyle = BorderStyle.None
            H27.BorderStyle = BorderStyle.None
            H28.BorderStyle = BorderStyle.None
            H25.BorderStyle = BorderStyle.None
            H30.BorderStyle = BorderStyle.None
            H31.BorderStyle = BorderStyle.None
            H32.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'H29'")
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
    Public Sub P22_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles H30.Click
        Try
            If CH30.Checked = False Then
                CH30.Checked = True
                CH30.Visible = True
                ' Same step for CH30.
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CH30'")
            End If

            H30.BorderStyle = BorderStyle.Fixed3D
            H26.BorderStyle = BorderStyle.None
            H27.BorderStyle = BorderStyle.None
            H28.BorderStyle = BorderStyle.None
            H29.BorderStyle = BorderStyle.None
            H25.BorderStyle = BorderStyle.None
            H31.BorderStyle = BorderStyle.None
            H32.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'H30'")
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
    Public Sub P23_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles H31.Click
        Try
            If CH31.Checked = False Then
                CH31.Checked = True
                CH31.Visible = True
                ' Same step for CH31.
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CH31'")
            End If

            H31.BorderStyle = BorderStyle.Fixed3D
            H26.BorderStyle = BorderStyle.None
            H27.BorderStyle = BorderStyle.None
            H28.BorderStyle = BorderStyle.None
            H29.BorderStyle = BorderStyle.None
            H30.BorderStyle = BorderStyle.None
            H25.BorderStyle = BorderStyle.None
            H32.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'H31'")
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
    Public Sub P24_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles H32.Click
        Try
            If CH32.Checked = False Then
                CH32.Checked = True
                CH32.Visible = True
                ' Same step for CH32, the last picture on this page.
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CH32'")
            End If

            H32.BorderStyle = BorderStyle.Fixed3D
            H26.BorderStyle = BorderStyle.None
            H27.BorderStyle = BorderStyle.None
            H28.BorderStyle = BorderStyle.None
            H29.BorderStyle = BorderStyle.None
            H30.BorderStyle = BorderStyle.None
            H31.BorderStyle = BorderStyle.None
            H25.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            ' Loads H32's row and fills the heading and text like the other click handlers.
            executereader("Select * From PalmMaster Where ImageName = 'H32'")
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
        Dim answer As String
        Try
            ' MsgBox returns the button the user clicked, and that is compared with vbYes and vbNo
            ' below.
            answer = MsgBox("If You Close This Page, All Selected Head Lines Will Be Cancelled. Do You Wish To Exit This Page ?", MsgBoxStyle.YesNo)
            If answer = vbYes Then
                ' Clears Stts for every row whose ImageName starts with H and whose id is from 84
                ' to 130 inclusive. This range can include head lines picked on other pages, not
                ' just H25 to H32, and Load on each page reads this Stts value.
                executereader("update PalmMaster Set Stts=No Where ImageName like 'H%'and id>83 and id<131")
                Me.Close()
            ElseIf answer = vbNo Then
                ' Choosing No leaves the page open with all picks unchanged.
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Clicking a visible checkbox removes that pick. It hides and unticks the box, removes the
    ''' border from its picture, and sets Stts=No by ChkBoxName, so the next load hides the box
    ''' again.
    ''' </summary>
    Private Sub CH25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CH25.Click
        Try
            CH25.Visible = False
            CH25.Checked = False
            ' The heading and text are cleared whichever picture they were showing, while only
            ' this checkbox's own picture loses its border.
            lblHdng.Text = ""
            H25.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            ' The table is updated last, so if the update throws, the form already looks unpicked
            ' while the saved Stts value stays Yes until the next load shows it again.
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CH25'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The checkbox handlers for CH26 through CH32 below repeat CH25_Click, each clearing its own
    ''' picture's border and its own ChkBoxName row.
    ''' </summary>
    Private Sub CH26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CH26.Click
        Try
            CH26.Visible = False
            CH26.Checked = False
            lblHdng.Text = ""
            H26.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            ' Sets Stts to No for the CH26 row, so HeadLine4_Load will hide this box next time.
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CH26'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub CH27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CH27.Click
        Try
            CH27.Visible = False
            CH27.Checked = False
            lblHdng.Text = ""
            H27.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            ' Same clearing update for CH27.
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CH27'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub CH28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CH28.Click
        Try
            CH28.Visible = False
            CH28.Checked = False
            lblHdng.Text = ""
            H28.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            ' Same clearing update for CH28.
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CH28'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub CH29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CH29.Click
        Try
            CH29.Visible = False
            CH29.Checked = False
            lblHdng.Text = ""
            H29.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            ' Same clearing update for CH29.
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CH29'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub CH30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CH30.Click
        Try
            CH30.Visible = False
            CH30.Checked = False
            lblHdng.Text = ""
            H30.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            ' Same clearing update for CH30.
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CH30'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Removes the CH31 pick, with the same steps and order as the other checkbox handlers.
    ''' </summary>
    Private Sub CH31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CH31.Click
        Try
            CH31.Visible = False
            CH31.Checked = False
            lblHdng.Text = ""
            H31.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            ' Same clearing update for CH31.
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CH31'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Removes the CH32 pick, the last of the eight checkbox handlers.
    ''' </summary>
    Private Sub CH32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CH32.Click
        Try
            CH32.Visible = False
            CH32.Checked = False
            lblHdng.Text = ""
            H32.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            ' Same clearing update for CH32. The picture can be clicked again later to pick it
            ' once more.
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CH32'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
