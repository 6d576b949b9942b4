''' <summary>
''' Keeps eight clickable image controls, N57 through N64, in step with rows of the PalmMaster
''' table, each paired with a checkbox CN57 through CN64 whose ticked and visible state mirrors that
''' row's Stts flag. On load the form asks the table which of the eight rows have Stts set and shows
''' only their checkboxes. Clicking an image ticks its checkbox, writes Stts=Yes, gives that image
''' the only 3D border and fills the heading label and rich text box from its row in English or
''' Hindi, as PalmMaster.rbEnglish decides. Clicking a checkbox undoes the selection and writes
''' Stts=No. Every query goes through executereader, and each MyReader.Read directly follows the
''' call it belongs to. Previous and Next swap this form for TF7 or TF9 inside the PalmMaster MDI
''' parent and leave the stored flags alone, whereas the Close button clears them.
''' </summary>
Public Class TF8
    ''' <summary>
    ''' Replaces this page with TF7 as a child of PalmMaster. The Stts flags this page wrote stay in
    ''' the table, so a later load of this form shows the same ticked checkboxes again through
    ''' TF8_Load.
    ''' </summary>
    Private Sub BtnPrv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrv.Click
        Try

            ' MdiParent is set before Show so the form opens inside PalmMaster rather than as a
            ' separate top-level window.
            TF7.MdiParent = PalmMaster
            TF7.Show()
            TF7.Focus()
            ' Closing comes last, so if any step above throws, the catch shows the message and
            ' this form stays open.
            Me.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Moves forward to TF9 in the same way BtnPrv_Click moves back; selections are likewise kept
    ''' in the table, unlike BtnClose_Click.
    ''' </summary>
    Private Sub btnNxt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNxt.Click
        Try

            TF9.MdiParent = PalmMaster
            TF9.Show()
            TF9.Focus()
            Me.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the checkbox state from the table. For each of N57 to N64 it asks whether a row
    ''' with that ImageName has Stts set: a returned row makes the matching checkbox ticked and
    ''' visible, no row hides and unticks it. The lookup is by ImageName, but the click handlers
    ''' write by ChkBoxName, so a selection only survives a reload when each row pairs N57 with
    ''' CN57, N58 with CN58 and so on.
    ''' </summary>
    Private Sub TF8_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            ' Only whether Read finds a row matters; the ID value itself is never used. If N57's
            ' row has Stts set, CN57 comes out ticked and visible; otherwise it is hidden.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='N57'")
            If MyReader.Read = True Then
                CN57.Checked = True
                CN57.Visible = True
            Else
                CN57.Visible = False
                CN57.Checked = False

            End If
            ' The blocks share one Try, so a failing query here skips N58 through N64 and the size
            ' lock below, leaving those checkboxes as the designer set them.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='N58'")
            If MyReader.Read = True Then
                CN58.Checked = True
                CN58.Visible = True
            Else
                CN58.Visible = False
                CN58.Checked = False

            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='N59'")
            If MyReader.Read = True Then
                CN59.Checked = True
                CN59.Visible = True
            Else
                CN59.Visible = False
                CN59.Checked = False

            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='N60'")
            If MyReader.Read = True Then
                CN60.Checked = True
                CN60.Visible = True
            Else
                CN60.Visible = False
                CN60.Checked = False

            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='N61'")
            If MyReader.Read = True Then
                CN61.Checked = True
                CN61.Visible = True
            Else
                CN61.Visible = False
                CN61.Checked = False

            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='N62'")
            If MyReader.Read = True Then
                CN62.Checked = True
                CN62.Visible = True
            Else
                CN62.Visible = False
                CN62.Checked = False

            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='N63'")
            If MyReader.Read = True Then
                CN63.Checked = True
                CN63.Visible = True
            Else
                CN63.Visible = False
                CN63.Checked = False

            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='N64'")
            If MyReader.Read = True Then
                CN64.Checked = True
                CN64.Visible = True
            Else
                CN64.Visible = False
                CN64.Checked = False

            End If
            ' Pinning both limits to the current size stops the user resizing the form. It runs
            ' after the checks, so the lock only applies when every query succeeded.
            Me.MaximumSize = Me.Size
            Me.MinimumSize = Me.Size

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The hand cursor appears only when MouseHover fires, which WinForms raises after the pointer
    ''' has rested on the image for a moment, not on entry; MouseLeave then restores the default.
    ''' Each image has the same pair.
    ''' </summary>
    Private Sub PictureBox1_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles N57.MouseHover
        N57.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles N57.MouseLeave
        N57.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox2_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles N58.MouseHover
        N58.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles N58.MouseLeave
        N58.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox3_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles N59.MouseHover
        N59.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles N59.MouseLeave
        N59.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox7_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles N60.MouseHover
        N60.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox7_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles N60.MouseLeave
        N60.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox4_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles N61.MouseHover
        N61.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles N61.MouseLeave
        N61.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox8_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles N62.MouseHover
        N62.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox8_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles N62.MouseLeave
        N62.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox5_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles N63.MouseHover
        N63.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox5_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles N63.MouseLeave
        N63.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' The PictureBox numbers in these handler names don't follow the image order (PictureBox7
    ''' handles N60, PictureBox4 handles N61), so find a handler by its Handles clause.
    ''' </summary>
    Private Sub PictureBox6_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles N64.MouseHover
        N64.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox6_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles N64.MouseLeave
        N64.Cursor = Cursors.Default
    End Sub


    ''' <summary>
    ''' Selects image N57. If CN57 is not yet ticked, it is ticked, shown and stored as Stts=Yes, so
    ''' clicking an already selected image writes nothing to the table. The image then gets the only
    ''' raised border, and the text areas are cleared and refilled from N57's row. The method is
    ''' Public, so code outside this form can call it directly.
    ''' </summary>
    Public Sub P17_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles N57.Click
        Try
            If CN57.Checked = False Then
                CN57.Checked = True
                CN57.Visible = True
                ' The update matches on ChkBoxName while TF8_Load reads by ImageName. The row
                ' whose ChkBoxName is 'CN57' must also have ImageName 'N57' for the tick to
                ' reappear on the next load.
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CN57'")
            End If
            ' All eight borders are set explicitly so exactly one image looks selected. Adding an
            ' image to the page means adding a line here in every click handler.
            N57.BorderStyle = BorderStyle.Fixed3D
            N58.BorderStyle = BorderStyle.None
            N59.BorderStyle = BorderStyle.None
            N60.BorderStyle = BorderStyle.None
            N61.BorderStyle = BorderStyle.None
            N62.BorderStyle = BorderStyle.None
            N63.BorderStyle = BorderStyle.None
            N64.BorderStyle = BorderStyle.None
            ' Clearing first means that if no row has ImageName 'N57', the heading and description
            ' stay blank instead of keeping the previously clicked image's text.
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            ' The select comes after the update, so the Read below directly follows it; every
            ' handler keeps this order.
            executereader("Select * From PalmMaster Where ImageName = 'N57'")
            If MyReader.Read Then
                ' The language is read from the radio button on PalmMaster at each click, so
                ' switching it there changes the text only on the next click. English takes
                ' Heading and Desc with fntEnglish; otherwise HeadingH and DescH are shown with
                ' fntHindi.
                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish
                    RichTextBox1.Font = fntEnglish

                    ' Only the English heading gets the " :-" suffix. A Heading of "Line" shows as
                    ' "Line :-", while the Hindi heading is shown as stored.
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
            ' Any failure ends the handler here with the message shown, whether it comes from the
            ' update, the select or reading a column. If the update is what failed, CN57 may
            ' already be ticked on screen.
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Selection handler for N58: ticks and stores CN58, raises N58's border and loads N58's row.
    ''' </summary>
    Public Sub P18_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles N58.Click
        Try
            If CN58.Checked = False Then
                CN58.Checked = True
                CN58.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CN58'")
            End If
            N58.BorderStyle = BorderStyle.Fixed3D
            N57.BorderStyle = BorderStyle.None
            N59.BorderStyle = BorderStyle.None
            N60.BorderStyle = BorderStyle.None
            N61.BorderStyle = BorderStyle.None
            N62.BorderStyle = BorderStyle.None
            N63.BorderStyle = BorderStyle.None
            N64.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'N58'")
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
    ''' Selection handler for N59. The border lines list the other images in a different order in
    ''' each handler; the order has no effect, because all eight are set before any text loads.
    ''' </summary>
    Public Sub P19_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles N59.Click
        Try
            If CN59.Checked = False Then
                CN59.Checked = True
                CN59.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CN59'")
            End If
            N59.BorderStyle = BorderStyle.Fixed3D
            N58.BorderStyle = BorderStyle.None
            N57.BorderStyle = BorderStyle.None
            N60.BorderStyle = BorderStyle.None
            N61.BorderStyle = BorderStyle.None
            N62.BorderStyle = BorderStyle.None
            N63.BorderStyle = BorderStyle.None
            N64.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'N59'")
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
    ''' Selection handler for N60 and CN60, in the same sequence as P17_Click.
    ''' </summary>
    Public Sub P20_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles N60.Click
        Try
            If CN60.Checked = False Then
                CN60.Checked = True
                CN60.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CN60'")
            End If
            N60.BorderStyle = BorderStyle.Fixed3D
            N58.BorderStyle = BorderStyle.None
            N59.BorderStyle = BorderStyle.None
            N57.BorderStyle = BorderStyle.None
            N61.BorderStyle = BorderStyle.None
            N62.BorderStyle = BorderStyle.None
            N63.BorderStyle = BorderStyle.None
            N64.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'N60'")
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
    ''' Selection handler for N61 and CN61.
    ''' </summary>
    Public Sub P21_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles N61.Click
        Try
            If CN61.Checked = False Then
                CN61.Checked = True
                CN61.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CN61'")
            End If
            N61.BorderStyle = BorderStyle.Fixed3D
            N58.BorderStyle = BorderStyle.None
            N59.BorderStyle = BorderStyle.None
            N60.BorderStyle = BorderStyle.None
            N57.BorderStyle = BorderStyle.None
            N62.BorderStyle = BorderStyle.None
            N63.BorderStyle = BorderStyle.None
            N64.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'N61'")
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
    ''' Selection handler for N62 and CN62.
    ''' </summary>
    Public Sub P22_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles N62.Click
        Try
            If CN62.Checked = False Then
                CN62.Checked = True
                CN62.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CN62'")
            End If
            N62.BorderStyle = BorderStyle.Fixed3D
            N58.BorderStyle = BorderStyle.None
            N59.BorderStyle = BorderStyle.None
            N60.BorderStyle = BorderStyle.None
            N61.BorderStyle = BorderStyle.None
            N57.BorderStyle = BorderStyle.None
            N63.BorderStyle = BorderStyle.None
            N64.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'N62'")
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
    ''' Selection handler for N63 and CN63.
    ''' </summary>
    Public Sub P23_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles N63.Click
        Try
            If CN63.Checked = False Then
                CN63.Checked = True
                CN63.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CN63'")
            End If
            N63.BorderStyle = BorderStyle.Fixed3D
            N58.BorderStyle = BorderStyle.None
            N59.BorderStyle = BorderStyle.None
            N60.BorderStyle = BorderStyle.None
            N61.BorderStyle = BorderStyle.None
            N62.BorderStyle = BorderStyle.None
            N57.BorderStyle = BorderStyle.None
            N64.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'N63'")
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
    ''' Last of the eight selection handlers, for N64 and CN64. A ninth image would need its own
    ''' handler plus a border line in each existing one.
    ''' </summary>
    Public Sub P24_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles N64.Click
        Try
            If CN64.Checked = False Then
                CN64.Checked = True
                CN64.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CN64'")
            End If
            N64.BorderStyle = BorderStyle.Fixed3D
            N58.BorderStyle = BorderStyle.None
            N59.BorderStyle = BorderStyle.None
            N60.BorderStyle = BorderStyle.None
            N61.BorderStyle = BorderStyle.None
            N62.BorderStyle = BorderStyle.None
            N63.BorderStyle = BorderStyle.None
            N57.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'N64'")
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
    ''' Asks before leaving. On Yes, every row whose ImageName begins with N gets Stts=No under the
    ''' % wildcard, not just N57 to N64, so a row named "N1" would be reset too; then the form
    ''' closes. On No, nothing changes. Closing the window any other way skips this reset, since
    ''' only BtnClose.Click is handled here.
    ''' </summary>
    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        Dim answer As String
        Try

            answer = MsgBox("If You Close This Page, All Selected Thumb/Finger Lines Will Be Cancelled. Do You Wish To Exit This Page ?", MsgBoxStyle.YesNo)
            If answer = vbYes Then
                ' The reset runs before Me.Close, so if the update throws, the catch reports it
                ' and the form stays open with its checkboxes unchanged.
                executereader("update PalmMaster Set Stts=No Where ImageName like 'N%'")
                Me.Close()
            ElseIf answer = vbNo Then
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Deselects N57 through its checkbox. CN57 is unticked and hidden, so it can only come back by
    ''' clicking N57 again, and Stts=No is stored by ChkBoxName. The heading and description are
    ''' cleared whichever image they show: unticking CN57 while N60's text is displayed blanks that
    ''' text, though N60 keeps its raised border.
    ''' </summary>
    Private Sub CS9_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CN57.Click
        Try


            CN57.Visible = False
            CN57.Checked = False
            lblHdng.Text = ""
            N57.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            ' The table is written after the screen changes. If this update throws, CN57 stays
            ' hidden here while the row keeps Stts=Yes, and the next TF8_Load shows it ticked
            ' again.
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CN57'")

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Same deselection for CN58, lowering N58's border.
    ''' </summary>
    Private Sub CS10_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CN58.Click
        Try


            CN58.Visible = False
            CN58.Checked = False
            lblHdng.Text = ""
            N58.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CN58'")

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Same deselection for CN59 and N59.
    ''' </summary>
    Private Sub CS11_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CN59.Click
        Try


            CN59.Visible = False
            CN59.Checked = False
            lblHdng.Text = ""
            N59.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CN59'")

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Same deselection for CN60 and N60.
    ''' </summary>
    Private Sub CS12_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CN60.Click
        Try


            CN60.Visible = False
            CN60.Checked = False
            lblHdng.Text = ""
            N60.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CN60'")

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Same deselection for CN61 and N61.
    ''' </summary>
    Private Sub CS13_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CN61.Click
        Try


            CN61.Visible = False
            CN61.Checked = False
            lblHdng.Text = ""
            N61.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CN61'")

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Same deselection for CN62 and N62.
    ''' </summary>
    Private Sub CS14_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CN62.Click
        Try


            CN62.Visible = False
            CN62.Checked = False
            lblHdng.Text = ""
            N62.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CN62'")

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Same deselection for CN63 and N63.
    ''' </summary>
    Private Sub CS15_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CN63.Click
        Try


            CN63.Visible = False
            CN63.Checked = False
            lblHdng.Text = ""
            N63.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CN63'")

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Last deselection handler, for CN64 and N64. Like the others, it lowers only its own image's
    ''' border, not whichever image is currently raised.
    ''' </summary>
    Private Sub CS16_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CN64.Click
        Try


            CN64.Visible = False
            CN64.Checked = False
            lblHdng.Text = ""
            N64.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CN64'")

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
End Class
