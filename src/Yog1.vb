''' <summary>
''' Manages a set of eight selectable Yog lines, each with a clickable picture C1–C8 and a matching
''' checkbox CC1–CC8 that is shown only while the line is selected, and keeps that selection in the
''' Stts column of the PalmMaster table. On load, each checkbox is checked and shown if its row is
''' already marked Yes, so earlier selections reappear. Clicking a picture marks its row Yes,
''' highlights that picture alone and shows its heading and description in English or Hindi,
''' depending on the main form's language option. Clicking a visible checkbox clears that one
''' selection, and Close clears them all after a prompt. Every query goes through executereader, and
''' each handler reads MyReader right after its own query, before the next call replaces it.
''' </summary>
Public Class Yog1

    Private Sub BtnPrv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrv.Click

    End Sub

    ''' <summary>
    ''' Moves on to the next form, Yog2, inside the same MDI container. The Stts values in the table
    ''' are left exactly as the user set them, unlike BtnClose, which resets them.
    ''' </summary>
    Private Sub btnNxt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNxt.Click
        Try
            ' PalmMaster here is the MDI parent form. Setting it as parent before Show makes Yog2
            ' open inside the same container window.
            Yog2.MdiParent = PalmMaster
            Yog2.Show()
            Yog2.Focus()
            ' This form is closed only after Yog2 is shown and focused. If any earlier step
            ' throws, the Catch below shows the message and the current form stays open.
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Restores each checkbox from the table. Eight identical blocks each query one ImageName, C1
    ''' to C8, where Stts is Yes. If the query returns a row, the checkbox is checked and shown. If
    ''' it returns nothing, the checkbox is unchecked and hidden.
    ''' </summary>
    Private Sub Yog1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' The check looks up rows by ImageName, while the click handlers below write Stts by
            ' ChkBoxName. A selection only survives a reload when the row for picture 'C1' also
            ' carries the checkbox name 'CC1'.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C1'")
            ' Read returning True means at least one matching row exists. For example, if the C1
            ' row has Stts Yes, CC1 appears ticked; if not, CC1 is hidden, so the user cannot
            ' untick a line that was never chosen.
            If MyReader.Read() = True Then
                Me.CC1.Checked = True
                Me.CC1.Visible = True
            Else
                Me.CC1.Visible = False
                Me.CC1.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C2'")
            If MyReader.Read() = True Then
                Me.CC2.Checked = True
                Me.CC2.Visible = True
            Else
                Me.CC2.Visible = False
                Me.CC2.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C3'")
            If MyReader.Read() = True Then
                Me.CC3.Checked = True
                Me.CC3.Visible = True
            Else
                Me.CC3.Visible = False
                Me.CC3.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C4'")
            If MyReader.Read() = True Then
                Me.CC4.Checked = True
                Me.CC4.Visible = True
            Else
                Me.CC4.Visible = False
                Me.CC4.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C5'")
            If MyReader.Read() = True Then
                Me.CC5.Checked = True
                Me.CC5.Visible = True
            Else
                Me.CC5.Visible = False
                Me.CC5.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C6'")
            If MyReader.Read() = True Then
                Me.CC6.Checked = True
                Me.CC6.Visible = True
            Else
                Me.CC6.Visible = False
                Me.CC6.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C7'")
            If MyReader.Read() = True Then
                Me.CC7.Checked = True
                Me.CC7.Visible = True
            Else
                Me.CC7.Visible = False
                Me.CC7.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C8'")
            If MyReader.Read() = True Then
                Me.CC8.Checked = True
                Me.CC8.Visible = True
            Else
                Me.CC8.Visible = False
                Me.CC8.Checked = False
            End If
            ' Setting both the maximum and minimum size to the current size stops the user from
            ' resizing the form. If an earlier query throws, the Catch skips these two lines and
            ' the form stays resizable.
            Me.MaximumSize = Me.Size
            Me.MinimumSize = Me.Size
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Each picture C1–C8 has a hover and leave pair that shows a hand cursor while the pointer is
    ''' over it, which marks it as clickable. The handler names do not follow picture order
    ''' (PictureBox7 handles C4), so the Handles clause is what ties a handler to its picture.
    ''' </summary>
    Private Sub PictureBox1_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C1.MouseHover
        C1.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' Puts back the default cursor when the pointer leaves, so the hand only shows over the
    ''' picture itself.
    ''' </summary>
    Private Sub PictureBox1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C1.MouseLeave
        C1.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox2_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C2.MouseHover
        C2.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C2.MouseLeave
        C2.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox3_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C3.MouseHover
        C3.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C3.MouseLeave
        C3.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox7_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C4.MouseHover
        C4.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox7_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C4.MouseLeave
        C4.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox4_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C5.MouseHover
        C5.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C5.MouseLeave
        C5.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox8_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C6.MouseHover
        C6.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox8_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C6.MouseLeave
        C6.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox5_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C7.MouseHover
        C7.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox5_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C7.MouseLeave
        C7.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox6_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C8.MouseHover
        C8.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox6_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C8.MouseLeave
        C8.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Selects line C1 and shows its text. The seven handlers after this one repeat the same steps
    ''' for C2–C8, changing only the picture, the checkbox and the name in the SQL.
    ''' </summary>
    Public Sub P17_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles C1.Click
        Try
            ' The row is written only when the checkbox is not already checked. Clicking a picture
            ' that is already selected just re-displays its text and runs no update.
            If CC1.Checked = False Then
                CC1.Checked = True
                CC1.Visible = True
                ' The update matches on ChkBoxName 'CC1', not on ImageName. This is the value the
                ' Load handler later reads back through the row's ImageName 'C1'.
                Call executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC1'")
            End If
            ' Only the clicked picture gets the sunken 3D border, and the other seven are reset to
            ' no border. This way exactly one picture looks active, whichever picture was
            ' highlighted before.
            C1.BorderStyle = BorderStyle.Fixed3D

            C2.BorderStyle = BorderStyle.None
            C3.BorderStyle = BorderStyle.None
            C4.BorderStyle = BorderStyle.None
            C5.BorderStyle = BorderStyle.None
            C6.BorderStyle = BorderStyle.None
            C7.BorderStyle = BorderStyle.None
            C8.BorderStyle = BorderStyle.None
            ' The heading and text are cleared before the lookup. If no row has ImageName 'C1',
            ' both stay blank instead of keeping the previous picture's text.
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            ' The same row that was just marked selected is re-read with all columns. This gives
            ' both the English columns (Heading, Desc) and the Hindi columns (HeadingH, DescH).
            Call executereader("Select * From PalmMaster Where ImageName = 'C1'")
            If MyReader.Read = True Then
                ' The language comes from the rbEnglish radio button on the PalmMaster form at the
                ' moment of the click. Switching language does not refresh text already on screen;
                ' the picture has to be clicked again.
                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish
                    RichTextBox1.Font = fntEnglish
                    ' Only the English heading gets the " :-" suffix. For example, a Heading value
                    ' "Life" is shown as "Life :-", while HeadingH is shown exactly as stored.
                    lblHdng.Text = MyReader("Heading") & " :-"
                    RichTextBox1.Text = MyReader("Desc")
                Else
                    ' The font is set before the text, so the Hindi heading and description are
                    ' drawn with the fntHindi font from the start.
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
    ''' Same steps as the C1 handler, for picture C2 and checkbox CC2. It marks the row selected if
    ''' needed, highlights C2 only, and shows row C2's text in the current language.
    ''' </summary>
    Public Sub P18_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles C2.Click
        Try
            If CC2.Checked = False Then
                CC2.Checked = True
                CC2.Visible = True
                Call executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC2'")
            End If
            C2.BorderStyle = BorderStyle.Fixed3D
            C1.BorderStyle = BorderStyle.None
            C3.BorderStyle = BorderStyle.None
            C4.BorderStyle = BorderStyle.None
            C5.BorderStyle = BorderStyle.None
            C6.BorderStyle = BorderStyle.None
            C7.BorderStyle = BorderStyle.None
            C8.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            Call executereader("Select * From PalmMaster Where ImageName = 'C2'")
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
    ''' Same steps as the C1 handler, for picture C3 and checkbox CC3. The update uses ChkBoxName
    ''' 'CC3', and the lookup uses ImageName 'C3'.
    ''' </summary>
    Public Sub P19_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles C3.Click
        Try
            If CC3.Checked = False Then
                CC3.Checked = True
                CC3.Visible = True
                Call executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC3'")
            End If
            C3.BorderStyle = BorderStyle.Fixed3D
            C2.BorderStyle = BorderStyle.None
            C1.BorderStyle = BorderStyle.None
            C4.BorderStyle = BorderStyle.None
            C5.BorderStyle = BorderStyle.None
            C6.BorderStyle = BorderStyle.None
            C7.BorderStyle = BorderStyle.None
            C8.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            Call executereader("Select * From PalmMaster Where ImageName = 'C3'")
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
    ''' Same steps as the C1 handler, for picture C4 and checkbox CC4. Note that C4's hover pair is
    ''' the one named PictureBox7.
    ''' </summary>
    Public Sub P20_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles C4.Click
        Try
            If CC4.Checked = False Then
                CC4.Checked = True
                CC4.Visible = True
                Call executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC4'")

            End If
            C4.BorderStyle = BorderStyle.Fixed3D
            C2.BorderStyle = BorderStyle.None
            C3.BorderStyle = BorderStyle.None
            C1.BorderStyle = BorderStyle.None
            C5.BorderStyle = BorderStyle.None
            C6.BorderStyle = BorderStyle.None
            C7.BorderStyle = BorderStyle.None
            C8.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            Call executereader("Select * From PalmMaster Where ImageName = 'C4'")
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
    ''' Same steps as the C1 handler, for picture C5 and checkbox CC5. Here C5 gets the 3D border,
    ''' and C1 to C4 and C6 to C8 are reset.
    ''' </summary>
    Public Sub P21_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles C5.Click
        Try
            If CC5.Checked = False Then
                CC5.Checked = True
                CC5.Visible = True
                Call executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC5'")

            End If
            C5.BorderStyle = BorderStyle.Fixed3D
            C2.BorderStyle = BorderStyle.None
            C3.BorderStyle = BorderStyle.None
            C4.BorderStyle = BorderStyle.None
            C1.BorderStyle = BorderStyle.None
            C6.BorderStyle = BorderStyle.None
            C7.BorderStyle = BorderStyle.None
            C8.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            Call executereader("Select * From PalmMaster Where ImageName = 'C5'")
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
    ''' Same steps as the C1 handler, for picture C6 and checkbox CC6. The text comes from the row
    ''' with ImageName 'C6'.
    ''' </summary>
    Public Sub P22_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles C6.Click
        Try
            If CC6.Checked = False Then
                CC6.Checked = True
                CC6.Visible = True
                Call executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC6'")
            End If
            C6.BorderStyle = BorderStyle.Fixed3D
            C2.BorderStyle = BorderStyle.None
            C3.BorderStyle = BorderStyle.None
            C4.BorderStyle = BorderStyle.None
            C5.BorderStyle = BorderStyle.None
            C1.BorderStyle = BorderStyle.None
            C7.BorderStyle = BorderStyle.None
            C8.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            Call executereader("Select * From PalmMaster Where ImageName = 'C6'")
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
    ''' Same steps as the C1 handler, for picture C7 and checkbox CC7. The update uses ChkBoxName
    ''' 'CC7', and the lookup uses ImageName 'C7'.
    ''' </summary>
    Public Sub P23_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles C7.Click
        Try
            If CC7.Checked = False Then
                CC7.Checked = True
                CC7.Visible = True
                Call executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC7'")

            End If
            C7.BorderStyle = BorderStyle.Fixed3D
            C2.BorderStyle = BorderStyle.None
            C3.BorderStyle = BorderStyle.None
            C4.BorderStyle = BorderStyle.None
            C5.BorderStyle = BorderStyle.None
            C6.BorderStyle = BorderStyle.None
            C1.BorderStyle = BorderStyle.None
            C8.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            Call executereader("Select * From PalmMaster Where ImageName = 'C7'")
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
    ''' Same steps as the C1 handler, for the last picture C8 and checkbox CC8.
    ''' </summary>
    Public Sub P24_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles C8.Click
        Try
            If CC8.Checked = False Then
                CC8.Checked = True
                CC8.Visible = True
                Call executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC8'")

            End If
            C8.BorderStyle = BorderStyle.Fixed3D
            C2.BorderStyle = BorderStyle.None
            C3.BorderStyle = BorderStyle.None
            C4.BorderStyle = BorderStyle.None
            C5.BorderStyle = BorderStyle.None
            C6.BorderStyle = BorderStyle.None
            C7.BorderStyle = BorderStyle.None
            C1.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            Call executereader("Select * From PalmMaster Where ImageName = 'C8'")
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
    ''' Closing through this button discards every selection, but only after the user confirms.
    ''' Answering No leaves both the table and the form untouched.
    ''' </summary>
    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        Try
            ' The MsgBox result is stored in a String and compared with vbYes and vbNo below. Any
            ' other result falls through both branches and does nothing.
            Dim answer As String = MsgBox("If You Close This Page, All Selected Yog Lines Will Be Cancelled. Do You Wish To Exit This Page ?", MsgBoxStyle.YesNo)
            If answer = vbYes Then
                ' The LIKE pattern 'C%' matches every ImageName that starts with C, so all eight
                ' rows C1 to C8 are set back to No in one statement. The form closes only after
                ' this update returns without throwing.
                executereader("update PalmMaster Set Stts=No Where ImageName like 'C%'")
                Me.Close()
            ElseIf answer = vbNo Then
                ' On No, the handler returns at once and the form stays open with its current
                ' selections.
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Deselects line C1 when its checkbox is clicked. The checkbox is visible only while it is
    ''' checked, so a click on it can only mean removing that selection. The seven handlers after
    ''' this one do the same for CC2–CC8.
    ''' </summary>
    Private Sub CS1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC1.Click
        Try
            ' The checkbox is hidden and unchecked, whatever the click itself did to Checked.
            ' Selecting the line again is only possible by clicking picture C1.
            CC1.Visible = False
            CC1.Checked = False
            lblHdng.Text = ""
            C1.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            ' The row is set back to No by ChkBoxName, so the next load leaves CC1 hidden. The
            ' screen is cleared first, so a failed update still leaves the text blank, with the
            ' error shown by the Catch.
            Call executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC1'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same as the CC1 handler, for checkbox CC2 and picture C2. It hides CC2, removes C2's border,
    ''' clears the text and sets that row back to No.
    ''' </summary>
    Private Sub CS2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC2.Click
        Try
            CC2.Visible = False
            CC2.Checked = False
            lblHdng.Text = ""
            C2.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            Call executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC2'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same as the CC1 handler, for checkbox CC3 and picture C3. The update uses ChkBoxName 'CC3'.
    ''' </summary>
    Private Sub CS3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC3.Click
        Try
            CC3.Visible = False
            CC3.Checked = False
            lblHdng.Text = ""
            C3.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            Call executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC3'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same as the CC1 handler, for checkbox CC4 and picture C4.
    ''' </summary>
    Private Sub CS4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC4.Click
        Try
            CC4.Visible = False
            CC4.Checked = False
            lblHdng.Text = ""
            C4.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            Call executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC4'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same as the CC1 handler, for checkbox CC5 and picture C5.
    ''' </summary>
    Private Sub CS5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC5.Click
        Try
            CC5.Visible = False
            CC5.Checked = False
            lblHdng.Text = ""
            C5.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            Call executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC5'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same as the CC1 handler, for checkbox CC6 and picture C6.
    ''' </summary>
    Private Sub CS6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC6.Click
        Try
            CC6.Visible = False
            CC6.Checked = False
            lblHdng.Text = ""
            C6.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            Call executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC6'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same as the CC1 handler, for checkbox CC7 and picture C7.
    ''' </summary>
    Private Sub CS7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC7.Click
        Try
            CC7.Visible = False
            CC7.Checked = False
            lblHdng.Text = ""
            C7.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            Call executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC7'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same as the CC1 handler, for the last checkbox CC8 and picture C8. The heading and text are
    ''' cleared even if another picture's text was on screen.
    ''' </summary>
    Private Sub CS8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC8.Click
        Try
            CC8.Visible = False
            CC8.Checked = False
            lblHdng.Text = ""
            C8.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            Call executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC8'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub


End Class
