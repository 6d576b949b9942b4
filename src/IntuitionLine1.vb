Public Class IntuitionLine1

    ''' <summary>
    ''' Shows the MarriageLine1 form as a child of the PalmMaster MDI parent and brings it to the
    ''' front. Unlike the Next handler, this form is left open, so both pages stay inside the parent
    ''' window.
    ''' </summary>
    Private Sub BtnPrv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrv.Click
        Try
            MarriageLine1.MdiParent = PalmMaster
            MarriageLine1.Show()
            MarriageLine1.Focus()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Moves forward to IntuitionLine2 under the same MDI parent, then closes this page. Closing
    ''' here does not touch the Stts flags, so the marks chosen on this page stay stored and Load
    ''' restores them if the page is opened again; only BtnClose clears them.
    ''' </summary>
    Private Sub btnNxt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNxt.Click
        Try
            IntuitionLine2.MdiParent = PalmMaster
            IntuitionLine2.Show()
            IntuitionLine2.Focus()
            ' Close runs only after the next form has been shown. If showing IntuitionLine2
            ' throws, the Catch reports it and this page stays open, so the user is not left with
            ' neither page.
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the eight marks from the table. Each block asks for a row with the given ImageName
    ''' whose Stts is Yes. The mark is shown checked when a row comes back, and hidden and unchecked
    ''' when none does. For example, if only the I3 row has Stts = Yes, CI3 is the only visible
    ''' mark, and CI1, CI2 and CI4–CI8 are hidden.
    ''' </summary>
    Private Sub IntuitionLine1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Marks are read back here by ImageName but written by ChkBoxName in the click
            ' handlers. The round trip therefore holds only while the row with ChkBoxName 'CIn' is
            ' the same row that has ImageName 'In'.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='I1'")
            ' Read returns True only when the query produced at least one row; the ID value itself
            ' is never used, only whether a row exists.
            If MyReader.Read = True Then
                CI1.Checked = True
                CI1.Visible = True
            Else
                CI1.Visible = False
                CI1.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='I2'")
            If MyReader.Read = True Then
                CI2.Checked = True
                CI2.Visible = True
            Else
                CI2.Visible = False
                CI2.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='I3'")
            If MyReader.Read = True Then
                CI3.Checked = True
                CI3.Visible = True
            Else
                CI3.Visible = False
                CI3.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='I4'")
            If MyReader.Read = True Then
                CI4.Checked = True
                CI4.Visible = True
            Else
                CI4.Visible = False
                CI4.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='I5'")
            If MyReader.Read = True Then
                CI5.Checked = True
                CI5.Visible = True
            Else
                CI5.Visible = False
                CI5.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='I6'")
            If MyReader.Read = True Then
                CI6.Checked = True
                CI6.Visible = True
            Else
                CI6.Visible = False
                CI6.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='I7'")
            If MyReader.Read = True Then
                CI7.Checked = True
                CI7.Visible = True
            Else
                CI7.Visible = False
                CI7.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='I8'")
            If MyReader.Read = True Then
                CI8.Checked = True
                CI8.Visible = True
            Else
                CI8.Visible = False
                CI8.Checked = False
            End If
            ' Pinning MaximumSize and MinimumSize to the size the form has at load stops the user
            ' from resizing it, so the layout of the eight controls and the text panes stays
            ' unchanged.
            Me.MaximumSize = Me.Size
            Me.MinimumSize = Me.Size
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Each hover and leave pair switches the cursor to a hand over a clickable control and back to
    ''' the default when the pointer leaves. MouseHover fires only after the pointer rests briefly,
    ''' so the hand appears with a short delay.
    ''' </summary>
    Private Sub PictureBox1_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles I1.MouseHover
        I1.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox1_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles I1.MouseLeave
        I1.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox2_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles I2.MouseHover
        I2.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox2_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles I2.MouseLeave
        I2.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox3_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles I3.MouseHover
        I3.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox3_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles I3.MouseLeave
        I3.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' The handler names do not follow the control numbers: PictureBox7 serves I4, PictureBox4
    ''' serves I5, and so on. The Handles clause alone decides which control each one belongs to.
    ''' </summary>
    Private Sub PictureBox7_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles I4.MouseHover
        I4.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox7_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles I4.MouseLeave
        I4.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox4_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles I5.MouseHover
        I5.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox4_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles I5.MouseLeave
        I5.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox8_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles I6.MouseHover
        I6.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox8_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles I6.MouseLeave
        I6.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox5_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles I7.MouseHover
        I7.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox5_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles I7.MouseLeave
        I7.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox6_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles I8.MouseHover
        I8.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox6_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles I8.MouseLeave
        I8.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Handles a click on I1, and is the pattern for P18 through P24, which differ only in the
    ''' control number. It first records the selection, then highlights I1 alone, then loads its
    ''' heading and description in the language chosen on the PalmMaster form.
    ''' </summary>
    Public Sub P17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles I1.Click
        Try
            ' The mark and the stored flag are set only when the mark is not already checked.
            ' Repeat clicks on a selected control skip the update and just show the text again.
            If CI1.Checked = False Then
                CI1.Checked = True
                CI1.Visible = True
                ' The update goes through executereader like the queries. It stores Stts = yes on
                ' the row whose ChkBoxName is CI1, so Load shows the mark the next time the page
                ' opens.
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CI1'")
            End If
            ' Setting Fixed3D on the clicked control and None on the other seven keeps exactly one
            ' of the eight highlighted, whichever was highlighted before.
            I1.BorderStyle = BorderStyle.Fixed3D
            I2.BorderStyle = BorderStyle.None
            I3.BorderStyle = BorderStyle.None
            I4.BorderStyle = BorderStyle.None
            I5.BorderStyle = BorderStyle.None
            I6.BorderStyle = BorderStyle.None
            I7.BorderStyle = BorderStyle.None
            I8.BorderStyle = BorderStyle.None
            ' Blanking both panes before the query means that if no row has ImageName 'I1', the
            ' page shows nothing instead of the text of the control clicked earlier.
            Me.lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'I1'")
            If MyReader.Read Then
                ' Here PalmMaster is the form whose rbEnglish choice sets the language, not the
                ' table. English uses Heading and Desc with fntEnglish and appends " :-" to the
                ' heading, so a Heading of "Fate" is shown as "Fate :-". Otherwise HeadingH and
                ' DescH are shown in fntHindi with no suffix.
                If PalmMaster.rbEnglish.Checked = True Then
                    Me.lblHdng.Font = fntEnglish
                    RichTextBox1.Font = fntEnglish
                    Me.lblHdng.Text = MyReader.Item("Heading") & " :-"
                    RichTextBox1.Text = MyReader.Item("Desc")
                Else
                    Me.lblHdng.Font = fntHindi
                    RichTextBox1.Font = fntHindi
                    Me.lblHdng.Text = MyReader.Item("HeadingH")
                    RichTextBox1.Text = MyReader.Item("DescH")
                End If
            End If
        Catch ex As Exception
            ' Any exception from the update, the select or reading a column ends up here as a
            ' message box, and the steps that already ran stay in effect.
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Same steps as P17_Click, applied to I2 and its mark CI2.
    ''' </summary>
    Public Sub P18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles I2.Click
        Try
            If CI2.Checked = False Then
                CI2.Checked = True
                CI2.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CI2'")
            End If
            I2.BorderStyle = BorderStyle.Fixed3D
            I1.BorderStyle = BorderStyle.None
            I3.BorderStyle = BorderStyle.None
            I4.BorderStyle = BorderStyle.None
            I5.BorderStyle = BorderStyle.None
            I6.BorderStyle = BorderStyle.None
            I7.BorderStyle = BorderStyle.None
            I8.BorderStyle = BorderStyle.None
            Me.lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'I2'")
            If MyReader.Read Then
                If PalmMaster.rbEnglish.Checked = True Then
                    Me.lblHdng.Font = fntEnglish
                    RichTextBox1.Font = fntEnglish
                    Me.lblHdng.Text = MyReader.Item("Heading") & " :-"
                    RichTextBox1.Text = MyReader.Item("Desc")
                Else
                    Me.lblHdng.Font = fntHindi
                    RichTextBox1.Font = fntHindi
                    Me.lblHdng.Text = MyReader.Item("HeadingH")
                    RichTextBox1.Text = MyReader.Item("DescH")
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same steps as P17_Click, applied to I3 and CI3; only the highlighted control and the
    ''' ImageName in the select change.
    ''' </summary>
    Public Sub P19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles I3.Click
        Try
            If CI3.Checked = False Then
                CI3.Checked = True
                CI3.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CI3'")
            End If
            I3.BorderStyle = BorderStyle.Fixed3D
            I2.BorderStyle = BorderStyle.None
            I1.BorderStyle = BorderStyle.None
            I4.BorderStyle = BorderStyle.None
            I5.BorderStyle = BorderStyle.None
            I6.BorderStyle = BorderStyle.None
            I7.BorderStyle = BorderStyle.None
            I8.BorderStyle = BorderStyle.None
            Me.lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'I3'")
            If MyReader.Read Then
                If PalmMaster.rbEnglish.Checked = True Then
                    Me.lblHdng.Font = fntEnglish
                    RichTextBox1.Font = fntEnglish
                    Me.lblHdng.Text = MyReader.Item("Heading") & " :-"
                    RichTextBox1.Text = MyReader.Item("Desc")
                Else
                    Me.lblHdng.Font = fntHindi
                    RichTextBox1.Font = fntHindi
                    Me.lblHdng.Text = MyReader.Item("HeadingH")
                    RichTextBox1.Text = MyReader.Item("DescH")
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same steps as P17_Click, applied to I4 and CI4.
    ''' </summary>
    Public Sub P20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles I4.Click
        Try
            If CI4.Checked = False Then
                CI4.Checked = True
                CI4.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CI4'")
            End If
            I4.BorderStyle = BorderStyle.Fixed3D
            I2.BorderStyle = BorderStyle.None
            I3.BorderStyle = BorderStyle.None
            I1.BorderStyle = BorderStyle.None
            I5.BorderStyle = BorderStyle.None
            I6.BorderStyle = BorderStyle.None
            I7.BorderStyle = BorderStyle.None
            I8.BorderStyle = BorderStyle.None
            Me.lblHdng.Text = ""
            RichTextBox1.Text = ""
            ' MyReader is read once, so only the first matching row is shown; if several rows
            ' share ImageName 'I4', the rest are ignored.
            executereader("Select * From PalmMaster Where ImageName = 'I4'")
            If MyReader.Read Then
                If PalmMaster.rbEnglish.Checked = True Then
                    Me.lblHdng.Font = fntEnglish
                    RichTextBox1.Font = fntEnglish
                    Me.lblHdng.Text = MyReader.Item("Heading") & " :-"
                    RichTextBox1.Text = MyReader.Item("Desc")
                Else
                    Me.lblHdng.Font = fntHindi
                    RichTextBox1.Font = fntHindi
                    Me.lblHdng.Text = MyReader.Item("HeadingH")
                    RichTextBox1.Text = MyReader.Item("DescH")
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same steps as P17_Click, applied to I5 and CI5.
    ''' </summary>
    Public Sub P21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles I5.Click
        Try
            If CI5.Checked = False Then
                CI5.Checked = True
                CI5.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CI5'")
            End If
            I5.BorderStyle = BorderStyle.Fixed3D
            I2.BorderStyle = BorderStyle.None
            I3.BorderStyle = BorderStyle.None
            I4.BorderStyle = BorderStyle.None
            I1.BorderStyle = BorderStyle.None
            I6.BorderStyle = BorderStyle.None
            I7.BorderStyle = BorderStyle.None
            I8.BorderStyle = BorderStyle.None
            Me.lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'I5'")
            If MyReader.Read Then
                If PalmMaster.rbEnglish.Checked = True Then
                    Me.lblHdng.Font = fntEnglish
                    RichTextBox1.Font = fntEnglish
                    Me.lblHdng.Text = MyReader.Item("Heading") & " :-"
                    RichTextBox1.Text = MyReader.Item("Desc")
                Else
                    Me.lblHdng.Font = fntHindi
                    RichTextBox1.Font = fntHindi
                    Me.lblHdng.Text = MyReader.Item("HeadingH")
                    RichTextBox1.Text = MyReader.Item("DescH")
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same steps as P17_Click, applied to I6 and CI6.
    ''' </summary>
    Public Sub P22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles I6.Click
        Try
            If CI6.Checked = False Then
                CI6.Checked = True
                CI6.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CI6'")
            End If
            I6.BorderStyle = BorderStyle.Fixed3D
            I2.BorderStyle = BorderStyle.None
            I3.BorderStyle = BorderStyle.None
            I4.BorderStyle = BorderStyle.None
            I5.BorderStyle = BorderStyle.None
            I1.BorderStyle = BorderStyle.None
            I7.BorderStyle = BorderStyle.None
            I8.BorderStyle = BorderStyle.None
            Me.lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'I6'")
            If MyReader.Read Then
                If PalmMaster.rbEnglish.Checked = True Then
                    Me.lblHdng.Font = fntEnglish
                    RichTextBox1.Font = fntEnglish
                    Me.lblHdng.Text = MyReader.Item("Heading") & " :-"
                    RichTextBox1.Text = MyReader.Item("Desc")
                Else
                    Me.lblHdng.Font = fntHindi
                    RichTextBox1.Font = fntHindi
                    Me.lblHdng.Text = MyReader.Item("HeadingH")
                    RichTextBox1.Text = MyReader.Item("DescH")
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same steps as P17_Click, applied to I7 and CI7.
    ''' </summary>
    Public Sub P23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles I7.Click
        Try
            If CI7.Checked = False Then
                CI7.Checked = True
                CI7.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CI7'")
            End If
            I7.BorderStyle = BorderStyle.Fixed3D
            I2.BorderStyle = BorderStyle.None
            I3.BorderStyle = BorderStyle.None
            I4.BorderStyle = BorderStyle.None
            I5.BorderStyle = BorderStyle.None
            I6.BorderStyle = BorderStyle.None
            I1.BorderStyle = BorderStyle.None
            I8.BorderStyle = BorderStyle.None
            Me.lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'I7'")
            If MyReader.Read Then
                If PalmMaster.rbEnglish.Checked = True Then
                    Me.lblHdng.Font = fntEnglish
                    RichTextBox1.Font = fntEnglish
                    Me.lblHdng.Text = MyReader.Item("Heading") & " :-"
                    RichTextBox1.Text = MyReader.Item("Desc")
                Else
                    Me.lblHdng.Font = fntHindi
                    RichTextBox1.Font = fntHindi
                    Me.lblHdng.Text = MyReader.Item("HeadingH")
                    RichTextBox1.Text = MyReader.Item("DescH")
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same steps as P17_Click, applied to I8 and CI8. Clicking I8 and then I1 moves the highlight
    ''' from I8 to I1 and leaves both marks checked.
    ''' </summary>
    Public Sub P24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles I8.Click
        Try
            If CI8.Checked = False Then
                CI8.Checked = True
                CI8.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CI8'")
            End If
            I8.BorderStyle = BorderStyle.Fixed3D
            I2.BorderStyle = BorderStyle.None
            I3.BorderStyle = BorderStyle.None
            I4.BorderStyle = BorderStyle.None
            I5.BorderStyle = BorderStyle.None
            I6.BorderStyle = BorderStyle.None
            I7.BorderStyle = BorderStyle.None
            I1.BorderStyle = BorderStyle.None
            Me.lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'I8'")
            If MyReader.Read Then
                If PalmMaster.rbEnglish.Checked = True Then
                    Me.lblHdng.Font = fntEnglish
                    RichTextBox1.Font = fntEnglish
                    Me.lblHdng.Text = MyReader.Item("Heading") & " :-"
                    RichTextBox1.Text = MyReader.Item("Desc")
                Else
                    Me.lblHdng.Font = fntHindi
                    RichTextBox1.Font = fntHindi
                    Me.lblHdng.Text = MyReader.Item("HeadingH")
                    RichTextBox1.Text = MyReader.Item("DescH")
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Asks for confirmation and, on Yes, clears the stored selection before closing, so reopening
    ''' the page starts with every mark hidden.
    ''' </summary>
    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        Try
            Dim answer As String
            answer = MsgBox("If You Close This Page, All Selected Intuition Lines Will Be Cancelled. Do You Wish To Exit This Page ?", vbYesNo)
            ' MsgBox returns MsgBoxResult, and answer holds that result as text. Any other result
            ' falls through and leaves the page open.
            If answer = vbYes Then
                ' LIKE 'I%' matches every ImageName that starts with I. That covers I1 through I8
                ' and also any other row whose name begins with that letter. Close comes after the
                ' update, so if the update throws, the Catch shows the error and the page stays
                ' open.
                executereader("update PalmMaster Set Stts=No Where ImageName like 'I%'")
                Me.Close()
            ElseIf answer = vbNo Then
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Unselects I1. It hides and unchecks the mark, removes I1's border and stores Stts = No on
    ''' the CI1 row, which matches the state Load gives a control with no selected row. Both text
    ''' panes are cleared whichever control's text they were showing, while only I1 loses its
    ''' border.
    ''' </summary>
    Private Sub CI1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CI1.Click
        Try
            CI1.Visible = False
            CI1.Checked = False
            Me.lblHdng.Text = ""
            I1.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            ' Matches on ChkBoxName, the same column P17_Click sets. A select followed by an
            ' unselect therefore leaves the row with Stts = No.
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CI1'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same as CI1_Click, for CI2 and I2.
    ''' </summary>
    Private Sub CI2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CI2.Click
        Try
            CI2.Visible = False
            CI2.Checked = False
            Me.lblHdng.Text = ""
            I2.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CI2'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same as CI1_Click, for CI3 and I3.
    ''' </summary>
    Private Sub CI3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CI3.Click
        Try
            CI3.Visible = False
            CI3.Checked = False
            Me.lblHdng.Text = ""
            I3.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CI3'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same as CI1_Click, for CI4 and I4.
    ''' </summary>
    Private Sub CI4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CI4.Click
        Try
            CI4.Visible = False
            CI4.Checked = False
            Me.lblHdng.Text = ""
            I4.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CI4'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Same as CI1_Click, for CI5 and I5.
    ''' </summary>
    Private Sub CI5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CI5.Click
        Try
            CI5.Visible = False
            CI5.Checked = False
            Me.lblHdng.Text = ""
            I5.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CI5'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same as CI1_Click, for CI6 and I6.
    ''' </summary>
    Private Sub CI6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CI6.Click
        Try
            CI6.Visible = False
            CI6.Checked = False
            Me.lblHdng.Text = ""
            I6.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CI6'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same as CI1_Click, for CI7 and I7.
    ''' </summary>
    Private Sub CI7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CI7.Click
        Try
            CI7.Visible = False
            CI7.Checked = False
            Me.lblHdng.Text = ""
            I7.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CI7'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same as CI1_Click, for CI8 and I8. If a different control was highlighted, for example I2,
    ''' it keeps its border while both panes go blank.
    ''' </summary>
    Private Sub CI8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CI8.Click
        Try
            CI8.Visible = False
            CI8.Checked = False
            Me.lblHdng.Text = ""
            I8.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CI8'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
