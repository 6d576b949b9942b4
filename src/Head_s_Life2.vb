''' <summary>
''' Lets the user pick among eight palm images, HsL9 to HsL16, and shows a heading and description
''' for the one clicked, storing each pick as a Stts flag in the PalmMaster table. On load, an
''' image's checkbox is shown ticked when its row has Stts Yes, so picks survive leaving the page
''' and coming back. Clicking an image sets its flag, highlights it alone and fills the text panel
''' in English or Hindi; clicking its checkbox clears the flag. Every query goes through
''' executereader and its result is read from the shared MyReader, so each Read must follow its own
''' call. BtnClose clears all HsL flags.
''' </summary>
Public Class Head_s_Life2

    ''' <summary>
    ''' Bound to Button1 through its Handles clause, whatever the method name says. MdiParent is set
    ''' before Show so Head_s_Life1 opens as a child window inside PalmMaster. This page closes only
    ''' after the other one is shown, and its picks stay in the table because no update runs here.
    ''' </summary>
    Private Sub BtnPrv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            Head_s_Life1.MdiParent = PalmMaster
            Head_s_Life1.Show()
            Head_s_Life1.Focus()
            Me.Close()
        Catch ex As Exception
            ' A failure, for example in Show, is only reported; Me.Close is then skipped and this
            ' page stays open.
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same hand-off as the Button1 handler, but moving on to Head_s_Life3; the Stts flags are left
    ''' as they are, so a later visit to this page sees the same picks.
    ''' </summary>
    Private Sub btnNxt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNxt.Click
        Try
            Head_s_Life3.MdiParent = PalmMaster
            Head_s_Life3.Show()
            Head_s_Life3.Focus()
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Rebuilds the ticks from the table so the page shows picks made on an earlier visit. A
    ''' checkbox is visible exactly when it is checked, the same pairing the click handlers keep.
    ''' </summary>
    Private Sub Head_s_Life2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Each block runs one query and tests MyReader.Read: a row with Stts Yes for that
            ' image name means it was picked. Because MyReader is reused, each Read must directly
            ' follow its own executereader call, or it would test the wrong query.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='HsL9'")
            If MyReader.Read Then
                CHsL9.Checked = True
                CHsL9.Visible = True
            Else
                CHsL9.Visible = False
                CHsL9.Checked = False
            End If
            ' The same check for HsL10. The eight blocks differ only in the image and checkbox
            ' names, so adding an image means adding a block here and matching handlers below.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='HsL10'")
            If MyReader.Read Then
                CHsL10.Checked = True
                CHsL10.Visible = True
            Else
                CHsL10.Visible = False
                CHsL10.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='HsL11'")
            If MyReader.Read Then
                CHsL11.Checked = True
                CHsL11.Visible = True
            Else
                CHsL11.Visible = False
                CHsL11.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='HsL12'")
            If MyReader.Read Then
                CHsL12.Checked = True
                CHsL12.Visible = True
            Else
                CHsL12.Visible = False
                CHsL12.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='HsL13'")
            If MyReader.Read Then
                CHsL13.Checked = True
                CHsL13.Visible = True
            Else
                CHsL13.Visible = False
                CHsL13.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='HsL14'")
            If MyReader.Read Then
                CHsL14.Checked = True
                CHsL14.Visible = True
            Else
                CHsL14.Visible = False
                CHsL14.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='HsL15'")
            If MyReader.Read Then
                CHsL15.Checked = True
                CHsL15.Visible = True
            Else
                CHsL15.Visible = False
                CHsL15.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='HsL16'")
            If MyReader.Read Then
                CHsL16.Checked = True
                CHsL16.Visible = True
            Else
                CHsL16.Visible = False
                CHsL16.Checked = False
            End If
            ' Setting both limits to the current size stops the user from resizing the form. If a
            ' query above throws, the catch skips these two lines and every later block; for
            ' example, a failure on HsL12 leaves HsL12 through HsL16 in their designer state and
            ' the size unlocked.
            Me.MaximumSize = Me.Size
            Me.MinimumSize = Me.Size
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Each of the eight images has a hover and leave pair: hover shows a hand cursor to signal
    ''' that the image can be clicked, and leave restores the default. Names like PictureBox1 do not
    ''' match the controls they serve, so the Handles clause decides which image each one handles.
    ''' </summary>
    Private Sub PictureBox1_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles HsL9.MouseHover
        HsL9.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles HsL9.MouseLeave
        HsL9.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox2_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles HsL10.MouseHover
        HsL10.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles HsL10.MouseLeave
        HsL10.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox3_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles HsL11.MouseHover
        HsL11.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles HsL11.MouseLeave
        HsL11.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox7_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles HsL12.MouseHover
        HsL12.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox7_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles HsL12.MouseLeave
        HsL12.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox4_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles HsL13.MouseHover
        HsL13.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles HsL13.MouseLeave
        HsL13.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox8_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles HsL14.MouseHover
        HsL14.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox8_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles HsL14.MouseLeave
        HsL14.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox5_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles HsL15.MouseHover
        HsL15.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox5_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles HsL15.MouseLeave
        HsL15.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Last pair, for HsL16; the numbers in the method names do not follow image order, so edit by
    ''' the Handles clause.
    ''' </summary>
    Private Sub PictureBox6_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles HsL16.MouseHover
        HsL16.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox6_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles HsL16.MouseLeave
        HsL16.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Selects HsL9: records the pick, makes it the only highlighted image and shows its text. It
    ''' is bound by the Handles clause on HsL9, not by the P17 name.
    ''' </summary>
    Public Sub P17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HsL9.Click
        Try
            ' The update runs only on the first click; clicking an image that is already ticked
            ' skips the write and just shows its text again.
            If CHsL9.Checked = False Then
                CHsL9.Checked = True
                CHsL9.Visible = True
                ' The row is matched by ChkBoxName here, while Load and the text query match by
                ' ImageName, so the tick comes back on the next load only when the row named CHsL9
                ' is also the row with ImageName HsL9.
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CHsL9'")
            End If

            ' Exactly one image carries the Fixed3D border: the clicked one gets it and the other
            ' seven are reset, which replaces whatever was highlighted before.
            HsL9.BorderStyle = BorderStyle.Fixed3D
            HsL10.BorderStyle = BorderStyle.None
            HsL11.BorderStyle = BorderStyle.None
            HsL12.BorderStyle = BorderStyle.None
            HsL13.BorderStyle = BorderStyle.None
            HsL14.BorderStyle = BorderStyle.None
            HsL15.BorderStyle = BorderStyle.None
            HsL16.BorderStyle = BorderStyle.None
            ' Clearing first means that if no row matches below, the panel is left empty instead
            ' of showing the previous image's text.
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            ' Only the Heading, Desc, HeadingH and DescH columns are used, and only from the first
            ' row if several rows share the image name.
            executereader("Select * From PalmMaster Where ImageName = 'HsL9'")
            If MyReader.Read Then
                ' The language is read from PalmMaster's rbEnglish at click time, so switching
                ' language changes what later clicks show, not the text already on screen.
                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish
                    RichTextBox1.Font = fntEnglish
                    ' The English heading gets a ' :-' suffix, e.g. a Heading of X shows as 'X
                    ' :-'; the Hindi heading below is shown without it.
                    lblHdng.Text = MyReader("Heading") & " :-"
                    RichTextBox1.Text = MyReader("Desc")
                Else
                    ' Both controls change font along with the language, and the next English
                    ' click sets fntEnglish back, so neither font stays stuck.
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
    ''' Same steps as the HsL9 handler, for HsL10 and CHsL10. The seven BorderStyle resets list the
    ''' other images in a different order but give the same result.
    ''' </summary>
    Public Sub P18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HsL10.Click
        Try
            If CHsL10.Checked = False Then
                CHsL10.Checked = True
                CHsL10.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CHsL10'")
            End If

            HsL10.BorderStyle = BorderStyle.Fixed3D
            HsL9.BorderStyle = BorderStyle.None
            HsL11.BorderStyle = BorderStyle.None
            HsL12.BorderStyle = BorderStyle.None
            HsL13.BorderStyle = BorderStyle.None
            HsL14.BorderStyle = BorderStyle.None
            HsL15.BorderStyle = BorderStyle.None
            HsL16.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'HsL10'")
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
    ''' HsL11 version. Nothing is shared between these eight handlers, so a change to one must be
    ''' copied into the other seven.
    ''' </summary>
    Public Sub P19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HsL11.Click
        Try
            If CHsL11.Checked = False Then
                CHsL11.Checked = True
                CHsL11.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CHsL11'")
            End If

            HsL11.BorderStyle = BorderStyle.Fixed3D
            HsL10.BorderStyle = BorderStyle.None
            HsL9.BorderStyle = BorderStyle.None
            HsL12.BorderStyle = BorderStyle.None
            HsL13.BorderStyle = BorderStyle.None
            HsL14.BorderStyle = BorderStyle.None
            HsL15.BorderStyle = BorderStyle.None
            HsL16.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'HsL11'")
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
    ''' HsL12 version, bound through its Handles clause; a new image needs its own handler, checkbox
    ''' and load block.
    ''' </summary>
    Public Sub P20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HsL12.Click
        Try
            If CHsL12.Checked = False Then
                CHsL12.Checked = True
                CHsL12.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CHsL12'")
            End If

            HsL12.BorderStyle = BorderStyle.Fixed3D
            HsL10.BorderStyle = BorderStyle.None
            HsL11.BorderStyle = BorderStyle.None
            HsL9.BorderStyle = BorderStyle.None
            HsL13.BorderStyle = BorderStyle.None
            HsL14.BorderStyle = BorderStyle.None
            HsL15.BorderStyle = BorderStyle.None
            HsL16.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'HsL12'")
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
    ''' HsL13 version: the row it flags is found by ChkBoxName 'CHsL13' and its text by ImageName
    ''' 'HsL13'.
    ''' </summary>
    Public Sub P21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HsL13.Click
        Try
            If CHsL13.Checked = False Then
                CHsL13.Checked = True
                CHsL13.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CHsL13'")
            End If

            HsL13.BorderStyle = BorderStyle.Fixed3D
            HsL10.BorderStyle = BorderStyle.None
            HsL11.BorderStyle = BorderStyle.None
            HsL12.BorderStyle = BorderStyle.None
            HsL9.BorderStyle = BorderStyle.None
            HsL14.BorderStyle = BorderStyle.None
            HsL15.BorderStyle = BorderStyle.None
            HsL16.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'HsL13'")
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
    ''' HsL14 version. The update string is fixed in each handler, so renaming a checkbox in the
    ''' designer also means editing the ChkBoxName literal here.
    ''' </summary>
    Public Sub P22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HsL14.Click
        Try
            If CHsL14.Checked = False Then
                CHsL14.Checked = True
                CHsL14.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CHsL14'")
            End If

            HsL14.BorderStyle = BorderStyle.Fixed3D
            HsL10.BorderStyle = BorderStyle.None
            HsL11.BorderStyle = BorderStyle.None
            HsL12.BorderStyle = BorderStyle.None
            HsL13.BorderStyle = BorderStyle.None
            HsL9.BorderStyle = BorderStyle.None
            HsL15.BorderStyle = BorderStyle.None
            HsL16.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'HsL14'")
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
    ''' HsL15 version. Like the others it catches every exception and only shows the message, so a
    ''' failed update still leaves the tick on screen.
    ''' </summary>
    Public Sub P23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HsL15.Click
        Try
            If CHsL15.Checked = False Then
                CHsL15.Checked = True
                CHsL15.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CHsL15'")
            End If

            HsL15.BorderStyle = BorderStyle.Fixed3D
            HsL10.BorderStyle = BorderStyle.None
            HsL11.BorderStyle = BorderStyle.None
            HsL12.BorderStyle = BorderStyle.None
            HsL13.BorderStyle = BorderStyle.None
            HsL14.BorderStyle = BorderStyle.None
            HsL9.BorderStyle = BorderStyle.None
            HsL16.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'HsL15'")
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
    ''' HsL16 version, the last of the eight; its reset list ends with HsL9.
    ''' </summary>
    Public Sub P24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HsL16.Click
        Try
            If CHsL16.Checked = False Then
                CHsL16.Checked = True
                CHsL16.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CHsL16'")
            End If

            HsL16.BorderStyle = BorderStyle.Fixed3D
            HsL10.BorderStyle = BorderStyle.None
            HsL11.BorderStyle = BorderStyle.None
            HsL12.BorderStyle = BorderStyle.None
            HsL13.BorderStyle = BorderStyle.None
            HsL14.BorderStyle = BorderStyle.None
            HsL15.BorderStyle = BorderStyle.None
            HsL9.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'HsL16'")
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
    ''' Asks before leaving, because closing clears every pick on this page and on any other page
    ''' whose image names begin with HsL.
    ''' </summary>
    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        Try
            Dim answer As String
            ' With the YesNo style the dialog offers only Yes and No, so the two branches below
            ' cover its answers.
            answer = MsgBox("If You Close This Page, All Selected Head Line Saparated From Life Lines Will Be Cancelled. Do You Wish To Exit This Page ?", MsgBoxStyle.YesNo)
            If answer = vbYes Then
                ' The LIKE pattern matches any ImageName that starts with HsL, e.g. HsL9 and
                ' HsL16, but it would also match a name such as HsL1, so it clears picks beyond
                ' the eight shown here.
                executereader("update PalmMaster Set Stts=No Where ImageName like 'HsL%'")
                ' Close runs only after the update; if the update throws, the catch shows the
                ' message and the form stays open.
                Close()
            ElseIf answer = vbNo Then
                ' No leaves both the flags and the form as they were.
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The checkbox is visible only while its image is picked, so clicking it serves as unpick: it
    ''' hides and clears the box, removes HsL9's highlight and sets the row's Stts to No.
    ''' </summary>
    Private Sub CHsL9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CHsL9.Click
        Try
            CHsL9.Visible = False
            CHsL9.Checked = False
            ' The heading and description are cleared whichever image they currently describe, so
            ' unpicking HsL9 while HsL12's text is shown empties the panel as well.
            lblHdng.Text = ""
            HsL9.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            ' The write comes last, after the screen is updated. If it fails, the catch reports it
            ' while the box stays hidden and the table still says Yes, so the tick returns on the
            ' next load.
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CHsL9'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' CHsL10 version of the unpick, clearing only HsL10's border.
    ''' </summary>
    Private Sub CHsL10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CHsL10.Click
        Try
            CHsL10.Visible = False
            CHsL10.Checked = False
            lblHdng.Text = ""
            HsL10.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CHsL10'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' CHsL11 version; it writes by ChkBoxName, as the select handlers do.
    ''' </summary>
    Private Sub CHsL11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CHsL11.Click
        Try
            CHsL11.Visible = False
            CHsL11.Checked = False
            lblHdng.Text = ""
            HsL11.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CHsL11'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' CHsL12 version of the unpick.
    ''' </summary>
    Private Sub CHsL12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CHsL12.Click
        Try
            CHsL12.Visible = False
            CHsL12.Checked = False
            lblHdng.Text = ""
            HsL12.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CHsL12'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' CHsL13 version of the unpick.
    ''' </summary>
    Private Sub CHsL13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CHsL13.Click
        Try
            CHsL13.Visible = False
            CHsL13.Checked = False
            lblHdng.Text = ""
            HsL13.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CHsL13'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' CHsL14 version of the unpick.
    ''' </summary>
    Private Sub CHsL14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CHsL14.Click
        Try
            CHsL14.Visible = False
            CHsL14.Checked = False
            lblHdng.Text = ""
            HsL14.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CHsL14'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' CHsL15 version of the unpick.
    ''' </summary>
    Private Sub CHsL15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CHsL15.Click
        Try
            CHsL15.Visible = False
            CHsL15.Checked = False
            lblHdng.Text = ""
            HsL15.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CHsL15'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' CHsL16 version, the last of the eight unpick handlers.
    ''' </summary>
    Private Sub CHsL16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CHsL16.Click
        Try
            CHsL16.Visible = False
            CHsL16.Checked = False
            lblHdng.Text = ""
            HsL16.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CHsL16'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
