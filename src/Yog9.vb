''' <summary>
''' Lets the user mark any of eight clickable image controls, C65 to C72, storing each mark in the
''' Stts column of the PalmMaster table and mirroring it in a paired control, CC65 to CC72, that is
''' shown and checked only while the mark is set. Load rebuilds the marks from the table. Clicking
''' an image sets its mark, gives it the only 3D border and shows its heading and description in
''' English or Hindi. Clicking a paired control clears that one mark, and the close button clears
''' all of them after confirmation. Every query goes through executereader and is read from the
''' shared MyReader, so each handler reads MyReader right after its own query.
''' </summary>
Public Class Yog9

    ''' <summary>
    ''' Moves back to the yog8 page inside the same MDI parent, the PalmMaster form. Stts is not
    ''' touched, so marks made here are still in the table when this page is opened again.
    ''' </summary>
    Private Sub BtnPrv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrv.Click
        Try
            yog8.MdiParent = PalmMaster
            yog8.Show()
            yog8.Focus()
            ' This form closes only after the target has been shown and focused. If any earlier
            ' step throws, the catch reports the message and this page stays open.
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Moves forward to Yog10 in the same way as the previous button, also keeping every mark in
    ''' the table.
    ''' </summary>
    Private Sub btnNxt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNxt.Click
        Try
            Yog10.MdiParent = PalmMaster
            Yog10.Show()
            Yog10.Focus()
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Restores the page from the table. Each of the eight blocks asks whether the row with that
    ''' ImageName has Stts set, then sets the paired control's Checked and Visible together, so the
    ''' two always agree after loading.
    ''' </summary>
    Private Sub Yog9_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' The code only checks whether Read returns a row; the ID value is never used. For
            ' example, a C65 row with Stts = Yes makes CC65 checked and visible. If no such row
            ' exists, or its Stts is No, CC65 is hidden and unchecked.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C65'")
            If MyReader.Read = True Then
                CC65.Checked = True
                CC65.Visible = True
            Else
                ' Both properties are reset here, not just left alone, so the form's designer
                ' defaults cannot leave a paired control visible or checked without a matching
                ' mark in the table.
                CC65.Visible = False
                CC65.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C66'")
            If MyReader.Read = True Then
                CC66.Checked = True
                CC66.Visible = True
            Else
                CC66.Visible = False
                CC66.Checked = False
            End If


            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C67'")
            If MyReader.Read = True Then
                CC67.Checked = True
                CC67.Visible = True
            Else
                CC67.Visible = False
                CC67.Checked = False
            End If


            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C68'")
            If MyReader.Read = True Then
                CC68.Checked = True
                CC68.Visible = True
            Else
                CC68.Visible = False
                CC68.Checked = False
            End If


            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C69'")
            If MyReader.Read = True Then
                CC69.Checked = True
                CC69.Visible = True
            Else
                CC69.Visible = False
                CC69.Checked = False
            End If


            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C70'")
            If MyReader.Read = True Then
                CC70.Checked = True
                CC70.Visible = True
            Else
                CC70.Visible = False
                CC70.Checked = False
            End If


            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C71'")
            If MyReader.Read = True Then
                CC71.Checked = True
                CC71.Visible = True
            Else
                CC71.Visible = False
                CC71.Checked = False
            End If


            ' Last of the eight checks. A new image added to this page needs its own block here,
            ' as well as its own click, hover and uncheck handlers below.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C72'")
            If MyReader.Read = True Then
                CC72.Checked = True
                CC72.Visible = True
            Else
                CC72.Visible = False
                CC72.Checked = False
            End If

            ' Setting the maximum and minimum sizes to the loaded size locks the form at that
            ' size, so the image and text layout cannot be stretched.
            Me.MaximumSize = Me.Size
            Me.MinimumSize = Me.Size

        Catch ex As Exception
            ' An error in any query stops the rest of Load, so the blocks after the failing one
            ' keep their designer settings.
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Shows a hand cursor over C65 to signal that it can be clicked. MouseHover fires only once
    ''' the pointer has rested on the control, so the cursor changes after a short pause, not on
    ''' entry.
    ''' </summary>
    Private Sub PictureBox1_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C65.MouseHover
        C65.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' Returns the normal cursor when the pointer leaves C65. The later pairs of hover and leave
    ''' handlers do the same for C66 to C72.
    ''' </summary>
    Private Sub PictureBox1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C65.MouseLeave
        C65.Cursor = Cursors.Default
    End Sub


    Private Sub PictureBox2_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C66.MouseHover
        C66.Cursor = Cursors.Hand
    End Sub


    Private Sub PictureBox2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C66.MouseLeave
        C66.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox3_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C67.MouseHover
        C67.Cursor = Cursors.Hand
    End Sub


    Private Sub PictureBox3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C67.MouseLeave
        C67.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox7_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C68.MouseHover
        C68.Cursor = Cursors.Hand
    End Sub


    Private Sub PictureBox7_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C68.MouseLeave
        C68.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox4_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C69.MouseHover
        C69.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C69.MouseLeave
        C69.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox8_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C70.MouseHover
        C70.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox8_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C70.MouseLeave
        C70.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox5_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C71.MouseHover
        C71.Cursor = Cursors.Hand
    End Sub


    Private Sub PictureBox5_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C71.MouseLeave
        C71.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox6_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C72.MouseHover
        C72.Cursor = Cursors.Hand
    End Sub


    Private Sub PictureBox6_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C72.MouseLeave
        C72.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Selects image C65. It sets the stored mark if needed, makes C65 the only image with a 3D
    ''' border, and fills lblHdng and RichTextBox1 from the C65 row. P18 to P24 repeat these steps
    ''' for C66 to C72.
    ''' </summary>
    Public Sub P17_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles C65.Click
        Try
            ' The table is written only when the paired control is unchecked. Clicking an image
            ' that is already marked just shows its text again and issues no update.
            If CC65.Checked = False Then
                CC65.Checked = True
                CC65.Visible = True
                ' The update finds the row by ChkBoxName, while Load and the text lookup below
                ' find it by ImageName. This relies on the same row holding both 'CC65' and 'C65';
                ' otherwise the mark would not be restored on the next Load.
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC65'")

            End If
            ' All eight borders are set explicitly, so whichever image was highlighted before
            ' loses its border. At most one image carries the 3D border at a time.
            C65.BorderStyle = BorderStyle.Fixed3D
            C66.BorderStyle = BorderStyle.None
            C67.BorderStyle = BorderStyle.None
            C68.BorderStyle = BorderStyle.None
            C69.BorderStyle = BorderStyle.None
            C70.BorderStyle = BorderStyle.None
            C71.BorderStyle = BorderStyle.None
            C72.BorderStyle = BorderStyle.None
            ' The texts are cleared before the lookup. If no row matches, or the read throws, the
            ' panel stays empty and does not show the previous image's text.
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            ' Select * is used because the English and Hindi columns are both read from the same
            ' row, depending on the branch below.
            executereader("Select * From PalmMaster Where ImageName = 'C65'")
            If MyReader.Read Then
                ' The language comes from the rbEnglish control on the PalmMaster form, read at
                ' click time. Changing that choice affects the next click, not text that is
                ' already shown.
                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish
                    RichTextBox1.Font = fntEnglish
                    ' Only the English heading gets the " :-" suffix. A heading of "X" becomes "X
                    ' :-", while the Hindi branch shows HeadingH unchanged.
                    lblHdng.Text = MyReader("Heading") & " :-"
                    RichTextBox1.Text = MyReader("Desc")
                Else
                    ' The Hindi branch swaps in fntHindi for both controls before setting text, so
                    ' the label and the box always use the same font as the chosen language.
                    lblHdng.Font = fntHindi
                    RichTextBox1.Font = fntHindi
                    lblHdng.Text = MyReader("HeadingH")
                    RichTextBox1.Text = MyReader("DescH")
                End If
            End If
        Catch ex As Exception
            ' Any failure in the update, the lookup or a column read is shown as a message box,
            ' and the border changes made before it stay in place.
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same steps as P17_Click, for C66 and its paired control CC66.
    ''' </summary>
    Public Sub P18_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles C66.Click
        Try
            If CC66.Checked = False Then
                CC66.Checked = True
                CC66.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC66'")

            End If
            ' The order in which the other borders are reset differs from handler to handler, but
            ' each handler resets all seven others, so the result is the same.
            C66.BorderStyle = BorderStyle.Fixed3D
            C65.BorderStyle = BorderStyle.None
            C67.BorderStyle = BorderStyle.None
            C68.BorderStyle = BorderStyle.None
            C69.BorderStyle = BorderStyle.None
            C70.BorderStyle = BorderStyle.None
            C71.BorderStyle = BorderStyle.None
            C72.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'C66'")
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
    ''' Same steps as P17_Click, for C67 and CC67.
    ''' </summary>
    Public Sub P19_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles C67.Click
        Try
            If CC67.Checked = False Then
                CC67.Checked = True
                CC67.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC67'")

            End If
            C67.BorderStyle = BorderStyle.Fixed3D
            C66.BorderStyle = BorderStyle.None
            C65.BorderStyle = BorderStyle.None
            C68.BorderStyle = BorderStyle.None
            C69.BorderStyle = BorderStyle.None
            C70.BorderStyle = BorderStyle.None
            C71.BorderStyle = BorderStyle.None
            C72.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'C67'")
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
    ''' Same steps as P17_Click, for C68 and CC68.
    ''' </summary>
    Public Sub P20_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles C68.Click
        Try
            If CC68.Checked = False Then
                CC68.Checked = True
                CC68.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC68'")

            End If
            C68.BorderStyle = BorderStyle.Fixed3D
            C66.BorderStyle = BorderStyle.None
            C67.BorderStyle = BorderStyle.None
            C65.BorderStyle = BorderStyle.None
            C69.BorderStyle = BorderStyle.None
            C70.BorderStyle = BorderStyle.None
            C71.BorderStyle = BorderStyle.None
            C72.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'C68'")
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
    ''' Same steps as P17_Click, for C69 and CC69.
    ''' </summary>
    Public Sub P21_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles C69.Click
        Try
            If CC69.Checked = False Then
                CC69.Checked = True
                CC69.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC69'")

            End If
            C69.BorderStyle = BorderStyle.Fixed3D
            C66.BorderStyle = BorderStyle.None
            C67.BorderStyle = BorderStyle.None
            C68.BorderStyle = BorderStyle.None
            C65.BorderStyle = BorderStyle.None
            C70.BorderStyle = BorderStyle.None
            C71.BorderStyle = BorderStyle.None
            C72.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'C69'")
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
    ''' Same steps as P17_Click, for C70 and CC70.
    ''' </summary>
    Public Sub P22_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles C70.Click
        Try
            If CC70.Checked = False Then
                CC70.Checked = True
                CC70.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC70'")

            End If

            C70.BorderStyle = BorderStyle.Fixed3D
            C66.BorderStyle = BorderStyle.None
            C67.BorderStyle = BorderStyle.None
            C68.BorderStyle = BorderStyle.None
            C69.BorderStyle = BorderStyle.None
            C65.BorderStyle = BorderStyle.None
            C71.BorderStyle = BorderStyle.None
            C72.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'C70'")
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
    ''' Same steps as P17_Click, for C71 and CC71.
    ''' </summary>
    Public Sub P23_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles C71.Click
        Try
            If CC71.Checked = False Then
                CC71.Checked = True
                CC71.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC71'")

            End If
            C71.BorderStyle = BorderStyle.Fixed3D
            C66.BorderStyle = BorderStyle.None
            C67.BorderStyle = BorderStyle.None
            C68.BorderStyle = BorderStyle.None
            C69.BorderStyle = BorderStyle.None
            C70.BorderStyle = BorderStyle.None
            C65.BorderStyle = BorderStyle.None
            C72.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'C71'")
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
    ''' Same steps as P17_Click, for C72 and CC72.
    ''' </summary>
    Public Sub P24_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles C72.Click
        Try
            If CC72.Checked = False Then
                CC72.Checked = True
                CC72.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC72'")

            End If
            C72.BorderStyle = BorderStyle.Fixed3D
            C66.BorderStyle = BorderStyle.None
            C67.BorderStyle = BorderStyle.None
            C68.BorderStyle = BorderStyle.None
            C69.BorderStyle = BorderStyle.None
            C70.BorderStyle = BorderStyle.None
            C71.BorderStyle = BorderStyle.None
            C65.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'C72'")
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
    ''' Leaves the page for good. Unlike the previous and next buttons, it wipes the stored marks,
    ''' but only after the user confirms.
    ''' </summary>
    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        Try
            Dim answer As String
            ' MsgBox with vbYesNo returns the button pressed, and that result is compared with
            ' vbYes and vbNo below.
            answer = MsgBox("If You Close This Page, All Selected Yog Lines Will Be Cancelled. Do You Wish To Exit This Page ?", vbYesNo)
            If answer = vbYes Then
                ' The LIKE pattern matches every ImageName that starts with C, not just C65 to
                ' C72. Marks on other pages whose images use that prefix are cleared as well.
                executereader("update PalmMaster Set Stts=No Where ImageName like 'C%'")
                Me.Close()
            ElseIf answer = vbNo Then
                ' Answering No leaves both the marks and the form unchanged.
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Unmarks C65 when its paired control is clicked. Since that control is visible only while
    ''' marked, this is the only way to drop a single mark. CS18 to CS24 do the same for CC66 to
    ''' CC72.
    ''' </summary>
    Private Sub CS17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC65.Click
        Try
            ' Hiding and unchecking are set explicitly, so the control ends up hidden and
            ' unchecked whatever its own click toggling did.
            CC65.Visible = False
            CC65.Checked = False
            ' The shared heading, description and C65 border are cleared together, so nothing on
            ' the page still looks selected for the dropped image.
            lblHdng.Text = ""
            C65.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            ' The update matches by ChkBoxName, the same key P17_Click uses to set the mark.
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC65'")

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Unmarks C66 in the same way, clearing the panel and C66's border.
    ''' </summary>
    Private Sub CS18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC66.Click
        Try
            CC66.Visible = False
            CC66.Checked = False
            lblHdng.Text = ""
            C66.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC66'")

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Unmarks C67 in the same way.
    ''' </summary>
    Private Sub CS19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC67.Click
        Try
            CC67.Visible = False
            CC67.Checked = False
            lblHdng.Text = ""
            C67.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC67'")

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Unmarks C68 in the same way.
    ''' </summary>
    Private Sub CS20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC68.Click
        Try
            CC68.Visible = False
            CC68.Checked = False
            lblHdng.Text = ""
            C68.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC68'")

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Unmarks C69 in the same way.
    ''' </summary>
    Private Sub CS21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC69.Click
        Try
            CC69.Visible = False
            CC69.Checked = False
            lblHdng.Text = ""
            C69.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC69'")

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Unmarks C70 in the same way.
    ''' </summary>
    Private Sub CS22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC70.Click
        Try
            CC70.Visible = False
            CC70.Checked = False
            lblHdng.Text = ""
            C70.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC70'")

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Unmarks C71 in the same way.
    ''' </summary>
    Private Sub CS23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC71.Click
        Try
            CC71.Visible = False
            CC71.Checked = False
            lblHdng.Text = ""
            C71.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC71'")

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Unmarks C72 in the same way, the last of the eight paired handlers.
    ''' </summary>
    Private Sub CS24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC72.Click
        Try
            CC72.Visible = False
            CC72.Checked = False
            lblHdng.Text = ""
            C72.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC72'")

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
