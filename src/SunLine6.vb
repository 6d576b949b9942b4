''' <summary>
''' Lets the user pick from eight sun-line images (S41 to S48). Each pick is stored as a Yes/No Stts
''' flag in the PalmMaster table, and the text for the picked image is shown in English or Hindi. On
''' load, each CSxx box is checked and shown only when its row already has Stts = Yes. Clicking an
''' image sets its flag, highlights that image alone and fills lblHdng and RichTextBox1 from the
''' row. Clicking a visible box clears that flag, and BtnClose clears every S-prefixed flag. Each
''' query goes through executereader, and the code reads the shared MyReader right after every call,
''' so the handlers rely on that call order.
''' </summary>
Public Class SunLine6

    ''' <summary>
    ''' Goes back to SunLine5, shown as an MDI child of the PalmMaster form, then closes this form.
    ''' Stts flags are left alone, so picks made here survive the move back.
    ''' </summary>
    Private Sub BtnPrv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrv.Click
        Try
            SunLine5.MdiParent = PalmMaster
            SunLine5.Show()
            SunLine5.Focus()
            ' Close runs last so that SunLine5 is already shown and focused when this form goes
            ' away; an exception in Show or Focus skips the close and leaves this form open.
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Opens MarsLine1 under the same MDI parent but does not close this form, so both stay open
    ''' and this form's checkbox state stays as it is.
    ''' </summary>
    Private Sub btnNxt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNxt.Click
        Try
            MarsLine1.MdiParent = PalmMaster
            MarsLine1.Show()
            MarsLine1.Focus()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the checkbox state from the database, so picks saved before the form was opened
    ''' reappear. The same query-then-Read block repeats for S41 through S48, one image at a time.
    ''' </summary>
    Private Sub SunLine6_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Only the presence of a row matters, not its ID: Read returning True means S41 is
            ' currently flagged Yes. The next executereader call replaces MyReader, so each result
            ' must be used before the next query.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='S41'")
            ' A box is either checked and visible, or unchecked and hidden, never a mix. For
            ' example, with Stts = Yes on S41 only, CS41 shows ticked and CS42 to CS48 are hidden.
            If MyReader.Read = True Then
                CS41.Checked = True
                CS41.Visible = True
            Else
                CS41.Visible = False
                CS41.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='S42'")
            If MyReader.Read = True Then
                CS42.Checked = True
                CS42.Visible = True
            Else
                CS42.Visible = False
                CS42.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='S43'")
            If MyReader.Read = True Then
                CS43.Checked = True
                CS43.Visible = True
            Else
                CS43.Visible = False
                CS43.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='S44'")
            If MyReader.Read = True Then
                CS44.Checked = True
                CS44.Visible = True
            Else
                CS44.Visible = False
                CS44.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='S45'")
            If MyReader.Read = True Then
                CS45.Checked = True
                CS45.Visible = True
            Else
                CS45.Visible = False
                CS45.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='S46'")
            If MyReader.Read = True Then
                CS46.Checked = True
                CS46.Visible = True
            Else
                CS46.Visible = False
                CS46.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='S47'")
            If MyReader.Read = True Then
                CS47.Checked = True
                CS47.Visible = True
            Else
                CS47.Visible = False
                CS47.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='S48'")
            If MyReader.Read = True Then
                CS48.Checked = True
                CS48.Visible = True
            Else
                CS48.Visible = False
                CS48.Checked = False
            End If
            ' Setting both limits to the current size stops the user from resizing the form. This
            ' runs only if all eight queries succeed; an exception jumps to the Catch and leaves
            ' the form resizable.
            Me.MaximumSize = Me.Size
            Me.MinimumSize = Me.Size
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

#Region "MouseHover & MouseLeave"

    ''' <summary>
    ''' MouseHover fires once the pointer rests on the image, and only then does it switch to a hand
    ''' to show that the image can be clicked. The matching MouseLeave puts it back; the same pair
    ''' repeats for S42 to S48.
    ''' </summary>
    Private Sub PictureBox1_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles S41.MouseHover
        S41.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox1_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles S41.MouseLeave
        S41.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox2_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles S42.MouseHover
        S42.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox2_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles S42.MouseLeave
        S42.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox3_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles S43.MouseHover
        S43.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox3_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles S43.MouseLeave
        S43.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox7_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles S44.MouseHover
        S44.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox7_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles S44.MouseLeave
        S44.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox4_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles S45.MouseHover
        S45.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox4_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles S45.MouseLeave
        S45.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox8_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles S46.MouseHover
        S46.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox8_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles S46.MouseLeave
        S46.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox5_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles S47.MouseHover
        S47.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox5_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles S47.MouseLeave
        S47.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox6_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles S48.MouseHover
        S48.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox6_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles S48.MouseLeave
        S48.Cursor = Cursors.Default
    End Sub

#End Region

#Region "Click Event"

    ''' <summary>
    ''' Click handler for the S41 image. It marks the image as picked, makes it the only highlighted
    ''' image and shows its stored heading and description. The handlers down to P24_Click follow
    ''' the same pattern for S42 to S48.
    ''' </summary>
    Sub P17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles S41.Click
        Try
            ' The database is updated only on the first pick, while the box is unchecked. Clicking
            ' an image that is already picked just redisplays its text without writing again.
            If Not CS41.Checked = True Then
                CS41.Checked = True
                CS41.Visible = True
                ' This update matches on ChkBoxName while the load query and the text query match
                ' on ImageName. The S41 row therefore has to carry both 'CS41' and 'S41' for the
                ' pick to round-trip through a reload.
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CS41'")
            End If
            ' Applies a Fixed3D border to the clicked image and None to the other seven, so that
            ' exactly one image looks selected. A new image added to this form has to be added to
            ' all eight of these lines.
            S41.BorderStyle = BorderStyle.Fixed3D : S42.BorderStyle = BorderStyle.None : S43.BorderStyle = BorderStyle.None : S44.BorderStyle = BorderStyle.None : S45.BorderStyle = BorderStyle.None : S46.BorderStyle = BorderStyle.None : S47.BorderStyle = BorderStyle.None : S48.BorderStyle = BorderStyle.None
            ' Blanking both fields first means that, if no row is found for the image, the old
            ' image's text does not stay on screen.
            lblHdng.Text = "" : RichTextBox1.Text = ""
            ' Unlike the load query, this one does not filter on Stts, so the text is found
            ' whether or not the flag update above has run.
            executereader("Select * From PalmMaster Where ImageName = 'S41'")
            If MyReader.Read = True Then
                ' The language comes from a radio button on the PalmMaster form and is read at
                ' click time. Switching language does not refresh text already shown until an
                ' image is clicked again.
                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish
                    RichTextBox1.Font = fntEnglish
                    ' Only the English heading gets the " :-" suffix: a Heading of "Long Line" is
                    ' shown as "Long Line :-". The Hindi branch shows HeadingH unchanged.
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
    ''' Same steps as P17_Click, applied to the S42 image, the CS42 box and the S42 row.
    ''' </summary>
    Sub P18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles S42.Click
        Try
            If Not CS42.Checked = True Then
                CS42.Checked = True
                CS42.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CS42'")
            End If
            S42.BorderStyle = BorderStyle.Fixed3D : S41.BorderStyle = BorderStyle.None : S43.BorderStyle = BorderStyle.None : S44.BorderStyle = BorderStyle.None : S45.BorderStyle = BorderStyle.None : S46.BorderStyle = BorderStyle.None : S47.BorderStyle = BorderStyle.None : S48.BorderStyle = BorderStyle.None
            lblHdng.Text = "" : RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'S42'")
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
    ''' Same steps as P17_Click, applied to the S43 image and the CS43 box.
    ''' </summary>
    Sub P19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles S43.Click
        Try
            If Not CS43.Checked = True Then
                CS43.Checked = True
                CS43.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CS43'")
            End If
            S43.BorderStyle = BorderStyle.Fixed3D : S42.BorderStyle = BorderStyle.None : S41.BorderStyle = BorderStyle.None : S44.BorderStyle = BorderStyle.None : S45.BorderStyle = BorderStyle.None : S46.BorderStyle = BorderStyle.None : S47.BorderStyle = BorderStyle.None : S48.BorderStyle = BorderStyle.None
            lblHdng.Text = "" : RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'S43'")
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
    ''' Same steps as P17_Click, applied to the S44 image and the CS44 box.
    ''' </summary>
    Sub P20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles S44.Click
        Try
            If Not CS44.Checked = True Then
                CS44.Checked = True
                CS44.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CS44'")
            End If
            S44.BorderStyle = BorderStyle.Fixed3D : S42.BorderStyle = BorderStyle.None : S43.BorderStyle = BorderStyle.None : S41.BorderStyle = BorderStyle.None : S45.BorderStyle = BorderStyle.None : S46.BorderStyle = BorderStyle.None : S47.BorderStyle = BorderStyle.None : S48.BorderStyle = BorderStyle.None
            lblHdng.Text = "" : RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'S44'")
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
    ''' Same steps as P17_Click, applied to the S45 image and the CS45 box.
    ''' </summary>
    Sub P21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles S45.Click
        Try
            If Not CS45.Checked = True Then
                CS45.Checked = True
                CS45.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CS45'")
            End If
            S45.BorderStyle = BorderStyle.Fixed3D : S42.BorderStyle = BorderStyle.None : S43.BorderStyle = BorderStyle.None : S44.BorderStyle = BorderStyle.None : S41.BorderStyle = BorderStyle.None : S46.BorderStyle = BorderStyle.None : S47.BorderStyle = BorderStyle.None : S48.BorderStyle = BorderStyle.None
            lblHdng.Text = "" : RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'S45'")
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
    ''' Same steps as P17_Click, applied to the S46 image and the CS46 box.
    ''' </summary>
    Sub P22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles S46.Click
        Try
            If Not CS46.Checked = True Then
                CS46.Checked = True
                CS46.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CS46'")
            End If
            S46.BorderStyle = BorderStyle.Fixed3D : S42.BorderStyle = BorderStyle.None : S43.BorderStyle = BorderStyle.None : S44.BorderStyle = BorderStyle.None : S45.BorderStyle = BorderStyle.None : S41.BorderStyle = BorderStyle.None : S47.BorderStyle = BorderStyle.None : S48.BorderStyle = BorderStyle.None
            lblHdng.Text = "" : RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'S46'")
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
    ''' Same steps as P17_Click, applied to the S47 image and the CS47 box.
    ''' </summary>
    Sub P23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles S47.Click
        Try
            If Not CS47.Checked = True Then
                CS47.Checked = True
                CS47.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CS47'")
            End If
            S47.BorderStyle = BorderStyle.Fixed3D : S42.BorderStyle = BorderStyle.None : S43.BorderStyle = BorderStyle.None : S44.BorderStyle = BorderStyle.None : S45.BorderStyle = BorderStyle.None : S46.BorderStyle = BorderStyle.None : S41.BorderStyle = BorderStyle.None : S48.BorderStyle = BorderStyle.None
            lblHdng.Text = "" : RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'S47'")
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
    ''' Same steps as P17_Click, applied to the S48 image and the CS48 box.
    ''' </summary>
    Sub P24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles S48.Click
        Try
            If Not CS48.Checked = True Then
                CS48.Checked = True
                CS48.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CS48'")
            End If
            S48.BorderStyle = BorderStyle.Fixed3D : S42.BorderStyle = BorderStyle.None : S43.BorderStyle = BorderStyle.None : S44.BorderStyle = BorderStyle.None : S45.BorderStyle = BorderStyle.None : S46.BorderStyle = BorderStyle.None : S47.BorderStyle = BorderStyle.None : S41.BorderStyle = BorderStyle.None
            lblHdng.Text = "" : RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'S48'")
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


#End Region

    ''' <summary>
    ''' Asks before closing, because closing from this button discards picks, unlike BtnPrv, which
    ''' keeps them.
    ''' </summary>
    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        Try
            Dim ans As String
            ans = MsgBox("If You Close This Page, All Selected Sun Lines Will Be Cancelled. Do You Wish To Exit This Page ?", MsgBoxStyle.YesNo)
            If ans = vbYes Then
                ' The LIKE pattern matches any ImageName starting with S, not just S41 to S48, so
                ' every row with that prefix is reset to No. Only then does the form close.
                executereader("update PalmMaster Set Stts=No Where ImageName like 'S%'")
                Me.Close()
            ElseIf ans = vbNo Then
                ' Answering No leaves both the form and the database flags as they were.
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

#Region "CheckBox41 To CheckBox48"

    ''' <summary>
    ''' Un-picks S41: the box disappears, its image loses its highlight and its row is set back to
    ''' No. The handlers for CS42 to CS48 below do the same for their own pair.
    ''' </summary>
    Private Sub CS41_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CS41.Click
        Try
            ' lblHdng and RichTextBox1 are cleared even when they are showing text for a different
            ' image, so un-picking any box blanks the text area.
            CS41.Visible = False : CS41.Checked = False : lblHdng.Text = "" : S41.BorderStyle = BorderStyle.None : RichTextBox1.Text = ""
            ' The screen is cleared before the update runs, so if the update throws, the box is
            ' already hidden while the row still says Yes until the next load.
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CS41'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Same as CS41_Click, for the CS42 box, the S42 image and the CS42 row.
    ''' </summary>
    Private Sub CS42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CS42.Click
        Try
            CS42.Visible = False : CS42.Checked = False : lblHdng.Text = "" : S42.BorderStyle = BorderStyle.None : RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CS42'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same as CS41_Click, for the CS43 box, the S43 image and the CS43 row.
    ''' </summary>
    Private Sub CS43_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CS43.Click
        Try
            CS43.Visible = False : CS43.Checked = False : lblHdng.Text = "" : S43.BorderStyle = BorderStyle.None : RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CS43'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same as CS41_Click, for the CS44 box, the S44 image and the CS44 row.
    ''' </summary>
    Private Sub CS44_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CS44.Click
        Try
            CS44.Visible = False : CS44.Checked = False : lblHdng.Text = "" : S44.BorderStyle = BorderStyle.None : RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CS44'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same as CS41_Click, for the CS45 box, the S45 image and the CS45 row.
    ''' </summary>
    Private Sub CS45_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CS45.Click
        Try
            CS45.Visible = False : CS45.Checked = False : lblHdng.Text = "" : S45.BorderStyle = BorderStyle.None : RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CS45'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same as CS41_Click, for the CS46 box, the S46 image and the CS46 row.
    ''' </summary>
    Private Sub CS46_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CS46.Click
        Try
            CS46.Visible = False : CS46.Checked = False : lblHdng.Text = "" : S46.BorderStyle = BorderStyle.None : RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CS46'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same as CS41_Click, for the CS47 box, the S47 image and the CS47 row.
    ''' </summary>
    Private Sub CS47_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CS47.Click
        Try
            CS47.Visible = False : CS47.Checked = False : lblHdng.Text = "" : S47.BorderStyle = BorderStyle.None : RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CS47'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same as CS41_Click, for the CS48 box, the S48 image and the CS48 row. A hidden box cannot be
    ''' clicked, so this runs only for an image that is currently picked.
    ''' </summary>
    Private Sub CS48_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CS48.Click
        Try
            CS48.Visible = False : CS48.Checked = False : lblHdng.Text = "" : S48.BorderStyle = BorderStyle.None : RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CS48'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

#End Region

End Class
