''' <summary>
''' Lets the user pick among eight images, G9 to G16, for this step, keeping each pick as a Stts
''' flag in the PalmMaster table and mirroring it in a matching checkbox, CG9 to CG16. On load, each
''' flag is read back so that only picked checkboxes appear, checked. Clicking an image sets its
''' flag, frames it alone, and fills the heading and description in English or Hindi according to
''' the main form's radio button; clicking a visible checkbox cancels that pick. The previous and
''' next buttons swap this window for a neighbouring form inside the same MDI parent, and Close
''' resets the flags after confirmation.
''' </summary>
Public Class MountOfMoon2
    ''' <summary>
    ''' Goes back to the previous step. The handler is wired to Button1 through its Handles clause,
    ''' whatever its name says. MountOfMoon1 here is the form's VB default instance, made a child of
    ''' the PalmMaster MDI window before it is shown.
    ''' </summary>
    Private Sub BtnPrv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            ' Setting MdiParent before Show makes the form open inside the main window rather than
            ' as a separate top-level window.
            MountOfMoon1.MdiParent = PalmMaster
            MountOfMoon1.Show()
            MountOfMoon1.Focus()
            ' Closing comes last, so if showing the other form throws, this form stays open and
            ' the message box reports the error.
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same handover as the previous button, but toward MountOfMoon3. Picks survive the switch
    ''' because they are kept in the table, not in this form's controls.
    ''' </summary>
    Private Sub btnNxt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNxt.Click
        Try
            MountOfMoon3.MdiParent = PalmMaster
            MountOfMoon3.Show()
            MountOfMoon3.Focus()
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the checkbox state from the database. For each image from G9 to G16, it selects
    ''' rows flagged Stts = Yes with that ImageName. If a row comes back, the checkbox is shown
    ''' checked; otherwise it is hidden and unchecked. For example, if only G11's row has Stts =
    ''' Yes, the form opens with CG11 alone visible.
    ''' </summary>
    Private Sub MountOfMoon2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Only whether a first row exists matters; the ID value is never read. These queries
            ' filter by ImageName while the click handlers write by ChkBoxName, so each row must
            ' pair the two names (G9 with CG9 and so on) for a pick to show again on reopening.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='G9'")
            ' MyReader is tested straight after its own query and before the next executereader
            ' call, so each image's query-then-Read pair must stay together in this order.
            If MyReader.Read = True Then
                CG9.Checked = True
                CG9.Visible = True
            Else
                CG9.Visible = False
                CG9.Checked = False
            End If
            ' The same check repeats for G10 through G16. Each block sets both Checked and
            ' Visible, so a box never stays visible but unchecked from an earlier state.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='G10'")
            If MyReader.Read = True Then
                CG10.Checked = True
                CG10.Visible = True
            Else
                CG10.Visible = False
                CG10.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='G11'")
            If MyReader.Read = True Then
                CG11.Checked = True
                CG11.Visible = True
            Else
                CG11.Visible = False
                CG11.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='G12'")
            If MyReader.Read = True Then
                CG12.Checked = True
                CG12.Visible = True
            Else
                CG12.Visible = False
                CG12.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='G13'")
            If MyReader.Read = True Then
                CG13.Checked = True
                CG13.Visible = True
            Else
                CG13.Visible = False
                CG13.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='G14'")
            If MyReader.Read = True Then
                CG14.Checked = True
                CG14.Visible = True
            Else
                CG14.Visible = False
                CG14.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='G15'")
            If MyReader.Read = True Then
                CG15.Checked = True
                CG15.Visible = True
            Else
                CG15.Visible = False
                CG15.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='G16'")
            If MyReader.Read = True Then
                CG16.Checked = True
                CG16.Visible = True
            Else
                CG16.Visible = False
                CG16.Checked = False
            End If
            ' Pinning both limits to the current size stops the user from resizing the form. Doing
            ' it at the end of Load locks in the size the form opened with.
            Me.MaximumSize = Me.Size
            Me.MinimumSize = Me.Size
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Each hover and leave pair only switches that image's cursor to a hand and back, hinting that
    ''' the image can be clicked. The PictureBoxN names do not follow the G numbers, so the Handles
    ''' clause is what binds each pair.
    ''' </summary>
    Private Sub PictureBox1_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles G9.MouseHover
        G9.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles G9.MouseLeave
        G9.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox2_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles G10.MouseHover
        G10.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles G10.MouseLeave
        G10.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox3_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles G11.MouseHover
        G11.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles G11.MouseLeave
        G11.Cursor = Cursors.Default
    End Sub
    ''' <summary>
    ''' This PictureBox7 pair serves G12, just as PictureBox4 below serves G13 and PictureBox8
    ''' serves G14; the number in a handler name does not give its image.
    ''' </summary>
    Private Sub PictureBox7_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles G12.MouseHover
        G12.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox7_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles G12.MouseLeave
        G12.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox4_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles G13.MouseHover
        G13.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles G13.MouseLeave
        G13.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox8_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles G14.MouseHover
        G14.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox8_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles G14.MouseLeave
        G14.Cursor = Cursors.Default
    End Sub
    ''' <summary>
    ''' The PictureBox5 and PictureBox6 pairs cover the last two images, G15 and G16.
    ''' </summary>
    Private Sub PictureBox5_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles G15.MouseHover
        G15.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox5_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles G15.MouseLeave
        G15.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox6_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles G16.MouseHover
        G16.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox6_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles G16.MouseLeave
        G16.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Selects image G9. If its checkbox is not yet checked, the pick is recorded on screen and in
    ''' the table; an already-checked pick skips the update. Then G9 alone gets a 3D border, the
    ''' text areas are cleared, and G9's row is fetched to fill the heading and description.
    ''' </summary>
    Sub P17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles G9.Click
        Try
            If CG9.Checked = False Then
                CG9.Checked = True
                CG9.Visible = True
                ' Writes by ChkBoxName, matching the checkbox just set, so that next time the Load
                ' query on ImageName 'G9' finds the flag again.
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CG9'")
            End If
            ' All eight borders are set on every click so exactly one image looks selected;
            ' leaving one out would let two frames show at once.
            G9.BorderStyle = BorderStyle.Fixed3D
            G10.BorderStyle = BorderStyle.None
            G11.BorderStyle = BorderStyle.None
            G12.BorderStyle = BorderStyle.None
            G13.BorderStyle = BorderStyle.None
            G14.BorderStyle = BorderStyle.None
            G15.BorderStyle = BorderStyle.None
            G16.BorderStyle = BorderStyle.None
            ' Clearing first means that if no row matches, the panel stays empty instead of
            ' keeping the previous image's text.
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'G9'")
            If MyReader.Read = True Then
                ' The language comes from a radio button on the main PalmMaster form, read at
                ' click time. Switching language there affects the next image click, not the text
                ' already on display.
                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish
                    RichTextBox1.Font = fntEnglish
                    ' Only the English heading gets the " :-" suffix; the Hindi heading from
                    ' HeadingH is shown as stored.
                    lblHdng.Text = MyReader("Heading") & " :-"
                    RichTextBox1.Text = MyReader("Desc")
                Else
                    ' The Hindi columns HeadingH and DescH are shown with fntHindi, applied to
                    ' both the heading label and the body box.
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
    ''' Same steps as the G9 handler, for G10 and its checkbox CG10.
    ''' </summary>
    Sub P18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles G10.Click
        Try
            If CG10.Checked = False Then
                CG10.Checked = True
                CG10.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CG10'")
            End If
            ' G10 gets the frame while the other seven, G9 included, are cleared.
            G10.BorderStyle = BorderStyle.Fixed3D
            G9.BorderStyle = BorderStyle.None
            G11.BorderStyle = BorderStyle.None
            G12.BorderStyle = BorderStyle.None
            G13.BorderStyle = BorderStyle.None
            G14.BorderStyle = BorderStyle.None
            G15.BorderStyle = BorderStyle.None
            G16.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'G10'")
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
    ''' Same steps for G11 and CG11. The select after the update reads the same row's text, so the
    ''' flag write and the text fetch refer to one image.
    ''' </summary>
    Sub P19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles G11.Click
        Try
            If CG11.Checked = False Then
                CG11.Checked = True
                CG11.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CG11'")
            End If
            G11.BorderStyle = BorderStyle.Fixed3D
            G10.BorderStyle = BorderStyle.None
            G9.BorderStyle = BorderStyle.None
            G12.BorderStyle = BorderStyle.None
            G13.BorderStyle = BorderStyle.None
            G14.BorderStyle = BorderStyle.None
            G15.BorderStyle = BorderStyle.None
            G16.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'G11'")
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
    ''' Same steps for G12. For example, clicking G12 while CG12 is hidden makes CG12 checked and
    ''' visible, sets Stts=yes where ChkBoxName is CG12, frames G12 only, and shows Heading with "
    ''' :-" plus Desc when English is chosen.
    ''' </summary>
    Sub P20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles G12.Click
        Try
            If CG12.Checked = False Then
                CG12.Checked = True
                CG12.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CG12'")
            End If
            G12.BorderStyle = BorderStyle.Fixed3D
            G10.BorderStyle = BorderStyle.None
            G11.BorderStyle = BorderStyle.None
            G9.BorderStyle = BorderStyle.None
            G13.BorderStyle = BorderStyle.None
            G14.BorderStyle = BorderStyle.None
            G15.BorderStyle = BorderStyle.None
            G16.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'G12'")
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
    ''' Same steps for G13 and CG13. Clicking an already-picked image again only reframes it and
    ''' reloads its text, with no table write.
    ''' </summary>
    Sub P21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles G13.Click
        Try
            If CG13.Checked = False Then
                CG13.Checked = True
                CG13.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CG13'")
            End If
            G13.BorderStyle = BorderStyle.Fixed3D
            G10.BorderStyle = BorderStyle.None
            G11.BorderStyle = BorderStyle.None
            G12.BorderStyle = BorderStyle.None
            G9.BorderStyle = BorderStyle.None
            G14.BorderStyle = BorderStyle.None
            G15.BorderStyle = BorderStyle.None
            G16.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'G13'")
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
    ''' Same steps for G14 and CG14.
    ''' </summary>
    Sub P22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles G14.Click
        Try
            If CG14.Checked = False Then
                CG14.Checked = True
                CG14.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CG14'")
            End If
            G14.BorderStyle = BorderStyle.Fixed3D
            G10.BorderStyle = BorderStyle.None
            G11.BorderStyle = BorderStyle.None
            G12.BorderStyle = BorderStyle.None
            G13.BorderStyle = BorderStyle.None
            G9.BorderStyle = BorderStyle.None
            G15.BorderStyle = BorderStyle.None
            G16.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'G14'")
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
    ''' Same steps for G15 and CG15.
    ''' </summary>
    Sub P23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles G15.Click
        Try
            If CG15.Checked = False Then
                CG15.Checked = True
                CG15.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CG15'")
            End If
            G15.BorderStyle = BorderStyle.Fixed3D
            G10.BorderStyle = BorderStyle.None
            G11.BorderStyle = BorderStyle.None
            G12.BorderStyle = BorderStyle.None
            G13.BorderStyle = BorderStyle.None
            G14.BorderStyle = BorderStyle.None
            G9.BorderStyle = BorderStyle.None
            G16.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'G15'")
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
    ''' Same steps for G16 and CG16, the last image on this form.
    ''' </summary>
    Sub P24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles G16.Click
        Try
            If CG16.Checked = False Then
                CG16.Checked = True
                CG16.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CG16'")
            End If
            G16.BorderStyle = BorderStyle.Fixed3D
            G10.BorderStyle = BorderStyle.None
            G11.BorderStyle = BorderStyle.None
            G12.BorderStyle = BorderStyle.None
            G13.BorderStyle = BorderStyle.None
            G14.BorderStyle = BorderStyle.None
            G15.BorderStyle = BorderStyle.None
            G9.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'G16'")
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
    ''' Asks before leaving. After Yes, the flag is cleared on every row whose ImageName starts with
    ''' G, and then the form closes. After No, the table and the form are left as they were.
    ''' </summary>
    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        Try
            Dim answer As String
            answer = MsgBox("If You Close This Page, All Selected Mount Of Moon Will Be Cancelled. Do You Wish To Exit This Page ?", MsgBoxStyle.YesNo)
            If answer = vbYes Then
                ' The LIKE pattern 'G%' matches by prefix, so it resets any row whose ImageName
                ' begins with G, not only G9 to G16. The next Load therefore finds no picks here
                ' and hides all eight checkboxes.
                executereader("update PalmMaster Set Stts=No Where ImageName like 'G%'")
                Me.Close()
            ElseIf answer = vbNo Then
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Clicking a visible checkbox cancels that pick. It hides and unchecks the box, removes the
    ''' image's frame, clears the text panel, and sets Stts to No for ChkBoxName CG9. A hidden
    ''' checkbox receives no clicks, so this runs only while the pick is active; clicking image G9
    ''' again restores it.
    ''' </summary>
    Private Sub CHsL9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CG9.Click
        Try
            CG9.Visible = False
            CG9.Checked = False
            ' The text panel is cleared whichever image it was showing, since the handler does not
            ' check which one is on display.
            lblHdng.Text = ""
            G9.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CG9'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same cancellation for CG10 and image G10.
    ''' </summary>
    Private Sub CHsL10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CG10.Click
        Try
            CG10.Visible = False
            CG10.Checked = False
            lblHdng.Text = ""
            G10.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CG10'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same cancellation for CG11 and image G11.
    ''' </summary>
    Private Sub CHsL11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CG11.Click
        Try
            CG11.Visible = False
            CG11.Checked = False
            lblHdng.Text = ""
            G11.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CG11'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same cancellation for CG12 and image G12.
    ''' </summary>
    Private Sub CHsL12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CG12.Click
        Try
            CG12.Visible = False
            CG12.Checked = False
            lblHdng.Text = ""
            G12.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CG12'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same cancellation for CG13 and image G13.
    ''' </summary>
    Private Sub CHsL13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CG13.Click
        Try
            CG13.Visible = False
            CG13.Checked = False
            lblHdng.Text = ""
            G13.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CG13'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same cancellation for CG14 and image G14.
    ''' </summary>
    Private Sub CHsL14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CG14.Click
        Try
            CG14.Visible = False
            CG14.Checked = False
            lblHdng.Text = ""
            G14.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CG14'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same cancellation for CG15 and image G15.
    ''' </summary>
    Private Sub CHsL15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CG15.Click
        Try
            CG15.Visible = False
            CG15.Checked = False
            lblHdng.Text = ""
            G15.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CG15'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same cancellation for CG16 and image G16. Like the others, it writes by ChkBoxName, so the
    ''' change is seen by the next Load's ImageName query only if the row pairs G16 with CG16.
    ''' </summary>
    Private Sub CHsL16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CG16.Click
        Try
            CG16.Visible = False
            CG16.Checked = False
            lblHdng.Text = ""
            G16.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CG16'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
