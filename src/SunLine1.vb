''' <summary>
''' Lets the user pick among eight sun-line images, S1 to S8, inside the PalmMaster MDI parent, and
''' keeps each pick as a Stts flag in the PalmMaster table. On load, each flag is read back to show
''' or hide the matching check box, CS1 to CS8. Clicking an image sets its flag, outlines that image
''' alone and fills the heading label and rich text box from its row in English or Hindi; clicking a
''' visible check box clears that flag again. Every query goes through executereader and is read
''' through the shared MyReader, so each read must follow its own executereader call. The close
''' button clears all S flags, while the next and previous buttons leave them in place.
''' </summary>
Public Class SunLine1

    ''' <summary>
    ''' Opens FateLine6 as a child of PalmMaster and brings it forward, but unlike the next button
    ''' it leaves this form open; any failure is shown in a message box and nothing else changes.
    ''' </summary>
    Private Sub BtnPrv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrv.Click
        Try
            FateLine6.MdiParent = PalmMaster
            FateLine6.Show()
            FateLine6.Focus()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Moves on to SunLine2 in the same MDI parent; the Stts flags saved by this form stay in the
    ''' table, so the selections carry forward.
    ''' </summary>
    Private Sub btnNxt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNxt.Click
        Try
            ' Setting MdiParent before Show makes SunLine2 open inside PalmMaster's client area
            ' rather than as a separate top-level window.
            SunLine2.MdiParent = PalmMaster
            SunLine2.Show()
            SunLine2.Focus()
            ' Closing comes last so that SunLine2 is already shown; if showing it throws, the
            ' catch runs before Close and this form stays open.
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Rebuilds the check-box state from the database so that selections made on an earlier visit
    ''' reappear, then freezes the window size.
    ''' </summary>
    Private Sub SunLine1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Each block only asks whether a row with this ImageName has Stts set; any returned
            ' row counts, and its ID is never used. A selected box is both checked and shown, and
            ' an unselected one is hidden and unchecked, so a hidden box never stays checked.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='S1'")
            ' Read returns True only when the query produced at least one row, which is the sole
            ' test for whether S1 counts as selected.
            If MyReader.Read Then
                CS1.Checked = True
                CS1.Visible = True
            Else
                CS1.Visible = False
                CS1.Checked = False
            End If

            ' Same test for S2; each executereader call replaces what MyReader held, so the S1
            ' result must already be consumed before this line.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='S2'")
            If MyReader.Read Then
                CS2.Checked = True
                CS2.Visible = True
            Else
                CS2.Visible = False
                CS2.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='S3'")
            If MyReader.Read Then
                CS3.Checked = True
                CS3.Visible = True
            Else
                CS3.Visible = False
                CS3.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='S4'")
            If MyReader.Read Then
                CS4.Checked = True
                CS4.Visible = True
            Else
                CS4.Visible = False
                CS4.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='S5'")
            If MyReader.Read Then
                CS5.Checked = True
                CS5.Visible = True
            Else
                CS5.Visible = False
                CS5.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='S6'")
            If MyReader.Read Then
                CS6.Checked = True
                CS6.Visible = True
            Else
                CS6.Visible = False
                CS6.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='S7'")
            If MyReader.Read Then
                CS7.Checked = True
                CS7.Visible = True
            Else
                CS7.Visible = False
                CS7.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='S8'")
            If MyReader.Read Then
                CS8.Checked = True
                CS8.Visible = True
            Else
                CS8.Visible = False
                CS8.Checked = False
            End If
            ' Setting both limits to the current size stops resizing; this runs only if all eight
            ' reads succeed, because an exception jumps past it.
            Me.MaximumSize = Me.Size
            Me.MinimumSize = Me.Size
        Catch ex As Exception
            ' An exception in any block skips the remaining blocks, which leaves the later check
            ' boxes in their designer state and the size unlocked.
            MsgBox(ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' The eight hover and leave pairs only swap the cursor to a hand while it is over an image, as
    ''' a hint that the image can be clicked. The handler names do not follow the image numbers, so
    ''' go by the Handles clause: PictureBox7_MouseHover, for example, serves S4.
    ''' </summary>
    Private Sub PictureBox1_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles S1.MouseHover
        S1.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles S1.MouseLeave
        S1.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox2_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles S2.MouseHover
        S2.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles S2.MouseLeave
        S2.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox3_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles S3.MouseHover
        S3.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles S3.MouseLeave
        S3.Cursor = Cursors.Default
    End Sub
    ''' <summary>
    ''' Despite its name, this pair is wired to S4, not to a seventh image.
    ''' </summary>
    Private Sub PictureBox7_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles S4.MouseHover
        S4.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox7_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles S4.MouseLeave
        S4.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox4_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles S5.MouseHover
        S5.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles S5.MouseLeave
        S5.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox8_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles S6.MouseHover
        S6.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox8_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles S6.MouseLeave
        S6.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox5_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles S7.MouseHover
        S7.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox5_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles S7.MouseLeave
        S7.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox6_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles S8.MouseHover
        S8.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox6_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles S8.MouseLeave
        S8.Cursor = Cursors.Default
    End Sub
    ''' <summary>
    ''' Selects image S1. The seven handlers below differ only in the image, check box and name
    ''' values, so a change here must be copied to each of them.
    ''' </summary>
    Public Sub P17_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles S1.Click
        Try
            ' The flag is written only on the first click; when S1 is already checked, the update
            ' is skipped and the handler goes straight to redisplaying its text.
            If CS1.Checked = False Then
                CS1.Checked = True
                CS1.Visible = True
                ' The update matches on ChkBoxName while the load matches on ImageName, so the S1
                ' row must hold ChkBoxName 'CS1' for this selection to reappear after the form is
                ' reopened.
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CS1'")
            End If

            ' Exactly one image carries the Fixed3D border at a time: the clicked one is set and
            ' all seven others are reset, whichever of them was outlined before.
            S1.BorderStyle = BorderStyle.Fixed3D
            S2.BorderStyle = BorderStyle.None
            S3.BorderStyle = borderstyle.None
            S4.BorderStyle = BorderStyle.None
            S5.BorderStyle = BorderStyle.None
            S6.BorderStyle = borderstyle.None
            S7.BorderStyle = borderstyle.None
            S8.BorderStyle = BorderStyle.None
            ' Clearing first means that if no row matches ImageName 'S1', both controls stay empty
            ' instead of showing the previously clicked image's text.
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            ' Only the first matching row is read; any further rows with the same ImageName are
            ' ignored.
            executereader("Select * From PalmMaster Where ImageName = 'S1'")
            If MyReader.Read Then
                ' The language comes from the radio button on the parent form at the moment of the
                ' click. Switching language later does not change the text already shown until an
                ' image is clicked again.
                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish
                    RichTextBox1.Font = fntEnglish
                    ' Only the English heading gets the " :-" suffix: a Heading of "Abc" is shown
                    ' as "Abc :-", while HeadingH is shown unchanged.
                    lblHdng.Text = MyReader("Heading") & " :-"
                    RichTextBox1.Text = MyReader("Desc")
                Else
                    ' The font is set together with the text so that both controls match the
                    ' chosen language.
                    lblHdng.Font = fntHindi
                    RichTextBox1.Font = fntHindi
                    lblHdng.Text = MyReader("HeadingH")
                    RichTextBox1.Text = MyReader("DescH")
                End If
            End If

        Catch ex As Exception
            ' Any error, including a failed update, is reported in a message box. Steps after the
            ' failing one are skipped, so the borders or text may be left half updated.
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Same steps as the S1 handler, using image S2, check box CS2 and the 'S2' row.
    ''' </summary>
    Public Sub P18_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles S2.Click
        Try

            If CS2.Checked = False Then
                CS2.Checked = True
                CS2.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CS2'")
            End If

            S2.BorderStyle = BorderStyle.Fixed3D
            S1.BorderStyle = BorderStyle.None
            S3.BorderStyle = borderstyle.None
            S4.BorderStyle = BorderStyle.None
            S5.BorderStyle = BorderStyle.None
            S6.BorderStyle = borderstyle.None
            S7.BorderStyle = borderstyle.None
            S8.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'S2'")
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
    ''' Same steps as the S1 handler, using image S3, check box CS3 and the 'S3' row.
    ''' </summary>
    Public Sub P19_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles S3.Click
        Try

            If CS3.Checked = False Then
                CS3.Checked = True
                CS3.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CS3'")
            End If

            S3.BorderStyle = BorderStyle.Fixed3D
            S2.BorderStyle = BorderStyle.None
            S1.BorderStyle = borderstyle.None
            S4.BorderStyle = BorderStyle.None
            S5.BorderStyle = BorderStyle.None
            S6.BorderStyle = borderstyle.None
            S7.BorderStyle = borderstyle.None
            S8.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'S3'")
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
    ''' Same steps as the S1 handler, using image S4, check box CS4 and the 'S4' row.
    ''' </summary>
    Public Sub P20_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles S4.Click
        Try

            If CS4.Checked = False Then
                CS4.Checked = True
                CS4.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CS4'")
            End If

            S4.BorderStyle = BorderStyle.Fixed3D
            S2.BorderStyle = BorderStyle.None
            S3.BorderStyle = borderstyle.None
            S1.BorderStyle = BorderStyle.None
            S5.BorderStyle = BorderStyle.None
            S6.BorderStyle = borderstyle.None
            S7.BorderStyle = borderstyle.None
            S8.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'S4'")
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
    ''' Same steps as the S1 handler, using image S5, check box CS5 and the 'S5' row.
    ''' </summary>
    Public Sub P21_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles S5.Click
        Try

            If CS5.Checked = False Then
                CS5.Checked = True
                CS5.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CS5'")
            End If

            S5.BorderStyle = BorderStyle.Fixed3D
            S2.BorderStyle = BorderStyle.None
            S3.BorderStyle = borderstyle.None
            S4.BorderStyle = BorderStyle.None
            S1.BorderStyle = BorderStyle.None
            S6.BorderStyle = borderstyle.None
            S7.BorderStyle = borderstyle.None
            S8.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'S5'")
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
    ''' Same steps as the S1 handler, using image S6, check box CS6 and the 'S6' row.
    ''' </summary>
    Public Sub P22_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles S6.Click
        Try

            If CS6.Checked = False Then
                CS6.Checked = True
                CS6.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CS6'")
            End If

            S6.BorderStyle = BorderStyle.Fixed3D
            S2.BorderStyle = BorderStyle.None
            S3.BorderStyle = borderstyle.None
            S4.BorderStyle = BorderStyle.None
            S5.BorderStyle = BorderStyle.None
            S1.BorderStyle = borderstyle.None
            S7.BorderStyle = borderstyle.None
            S8.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'S6'")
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
    ''' Same steps as the S1 handler, using image S7, check box CS7 and the 'S7' row.
    ''' </summary>
    Public Sub P23_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles S7.Click
        Try

            If CS7.Checked = False Then
                CS7.Checked = True
                CS7.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CS7'")
            End If

            S7.BorderStyle = BorderStyle.Fixed3D
            S2.BorderStyle = BorderStyle.None
            S3.BorderStyle = borderstyle.None
            S4.BorderStyle = BorderStyle.None
            S5.BorderStyle = BorderStyle.None
            S6.BorderStyle = borderstyle.None
            S1.BorderStyle = borderstyle.None
            S8.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'S7'")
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
    ''' Same steps as the S1 handler, using image S8, check box CS8 and the 'S8' row.
    ''' </summary>
    Public Sub P24_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles S8.Click
        Try

            If CS8.Checked = False Then
                CS8.Checked = True
                CS8.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CS8'")
            End If

            S8.BorderStyle = BorderStyle.Fixed3D
            S2.BorderStyle = BorderStyle.None
            S3.BorderStyle = borderstyle.None
            S4.BorderStyle = BorderStyle.None
            S5.BorderStyle = BorderStyle.None
            S6.BorderStyle = borderstyle.None
            S7.BorderStyle = borderstyle.None
            S1.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'S8'")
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
    ''' Leaving through this button discards every stored selection, including those kept from
    ''' earlier visits, not just the ones made now.
    ''' </summary>
    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        Try
            Dim answer As String
            ' MsgBox returns the button the user pressed; the value is stored here and compared
            ' against vbYes and vbNo below.
            answer = MsgBox("If You Close This Page, All Selected Sun Lines Will Be Cancelled. Do You Wish To Exit This Page ?", MsgBoxStyle.YesNo)
            If answer = vbYes Then
                ' LIKE 'S%' matches every row whose ImageName begins with S, which covers S1 to S8
                ' and any other such name in the table. The update runs before Close, so the flags
                ' are cleared even though the form then goes away.
                executereader("update PalmMaster Set Stts=No Where ImageName like 'S%'")
                Me.Close()
            ElseIf answer = vbNo Then
                ' Choosing No leaves both the flags and the form untouched.
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Clicking a visible check box removes that selection: it hides the box, drops S1's outline,
    ''' empties the text area and clears the stored flag.
    ''' </summary>
    Private Sub CS1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CS1.Click
        Try
            CS1.Visible = False
            ' With the default AutoCheck behaviour, the click has already toggled Checked;
            ' assigning False fixes the result whatever that toggle did.
            CS1.Checked = False
            ' The heading and text are cleared even if they show a different image's details,
            ' because the form does not track which image they came from.
            lblHdng.Text = ""
            S1.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            ' Like the select handlers, this matches the row by ChkBoxName, so the load's
            ' ImageName test sees the change only if the row pairs S1 with CS1.
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CS1'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same as CS1_Click, for check box CS2 and image S2.
    ''' </summary>
    Private Sub CS2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CS2.Click
        Try
            CS2.Visible = False
            CS2.Checked = False
            lblHdng.Text = ""
            S2.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CS2'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same as CS1_Click, for check box CS3 and image S3.
    ''' </summary>
    Private Sub CS3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CS3.Click
        Try
            CS3.Visible = False
            CS3.Checked = False
            lblHdng.Text = ""
            S3.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CS3'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same as CS1_Click, for check box CS4 and image S4.
    ''' </summary>
    Private Sub CS4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CS4.Click
        Try
            CS4.Visible = False
            CS4.Checked = False
            lblHdng.Text = ""
            S4.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CS4'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same as CS1_Click, for check box CS5 and image S5.
    ''' </summary>
    Private Sub CS5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CS5.Click
        Try
            CS5.Visible = False
            CS5.Checked = False
            lblHdng.Text = ""
            S5.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CS5'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same as CS1_Click, for check box CS6 and image S6.
    ''' </summary>
    Private Sub CS6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CS6.Click
        Try
            CS6.Visible = False
            CS6.Checked = False
            lblHdng.Text = ""
            S6.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CS6'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same as CS1_Click, for check box CS7 and image S7.
    ''' </summary>
    Private Sub CS7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CS7.Click
        Try
            CS7.Visible = False
            CS7.Checked = False
            lblHdng.Text = ""
            S7.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CS7'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same as CS1_Click, for check box CS8 and image S8.
    ''' </summary>
    Private Sub CS8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CS8.Click
        Try
            CS8.Visible = False
            CS8.Checked = False
            lblHdng.Text = ""
            S8.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CS8'")
        Catch ex As Exception
            ' If the update fails, the box is already hidden and unchecked on screen while the
            ' stored flag stays set, so the box reappears on the next load.
            MsgBox(ex.Message)
        End Try
    End Sub


End Class
