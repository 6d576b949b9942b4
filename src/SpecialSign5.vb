''' <summary>
''' Shows one page of eight selectable pictures, L33 through L40, each paired with a check box CL33
''' through CL40 that marks it as chosen, and keeps that choice in the Stts column of the PalmMaster
''' table. On load, each check box is checked and shown only if its picture's row already has Stts =
''' Yes. Clicking a picture selects it, writes Stts=yes, draws a 3D border around that picture
''' alone, and fills the heading and text box from its row in English or Hindi. Clicking a visible
''' check box undoes the selection. The close button clears every selection whose image name starts
''' with L, while the previous and next buttons hand over to the neighbouring pages without clearing
''' anything. Every database step goes through executereader and then reads the shared MyReader, so
''' each handler reads MyReader straight after the call whose rows it wants.
''' </summary>
Public Class SpecialSign5
    ''' <summary>
    ''' Moves back to the SpecialSign4 page inside the PalmMaster MDI window. The selections on this
    ''' page stay in the table, so they reappear when this page is loaded again.
    ''' </summary>
    Private Sub BtnPrv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrv.Click
        Try
            ' MdiParent must be set before Show so the page opens as a child of PalmMaster rather
            ' than as a separate top-level window.
            SpecialSign4.MdiParent = PalmMaster
            SpecialSign4.Show()
            SpecialSign4.Focus()
            ' Closing comes last so the other page is already shown and focused. If an exception
            ' occurs before this point, it is reported and this page stays open.
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same hand-over as the previous button, but forward to SpecialSign6; nothing in the table is
    ''' changed.
    ''' </summary>
    Private Sub btnNxt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNxt.Click
        Try
            SpecialSign6.MdiParent = PalmMaster
            SpecialSign6.Show()
            SpecialSign6.Focus()
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the check boxes from the table with one query per picture, so the page shows what
    ''' was chosen earlier, including choices made before navigating away.
    ''' </summary>
    Private Sub SpecialSign5_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' A row with ImageName L33 and Stts Yes means the picture was selected. Only whether
            ' Read returns a row matters; the ID value itself is not used.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='L33'")
            ' Setting Checked in code does not raise the check box's Click event, so CS33_Click
            ' does not run and no update is sent while loading.
            If MyReader.Read Then
                CL33.Checked = True
                CL33.Visible = True
            Else
                CL33.Visible = False
                CL33.Checked = False
            End If


            ' Same check for L34. The blocks after the first differ only in the image name they
            ' query and the check box they drive.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='L34'")
            If MyReader.Read Then
                CL34.Checked = True
                CL34.Visible = True
            Else
                CL34.Visible = False
                CL34.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='L35'")
            If MyReader.Read Then
                CL35.Checked = True
                CL35.Visible = True
            Else
                CL35.Visible = False
                CL35.Checked = False
            End If


            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='L36'")
            If MyReader.Read Then
                CL36.Checked = True
                CL36.Visible = True
            Else
                CL36.Visible = False
                CL36.Checked = False
            End If


            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='L37'")
            If MyReader.Read Then
                CL37.Checked = True
                CL37.Visible = True
            Else
                CL37.Visible = False
                CL37.Checked = False
            End If


            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='L38'")
            If MyReader.Read Then
                CL38.Checked = True
                CL38.Visible = True
            Else
                CL38.Visible = False
                CL38.Checked = False
            End If


            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='L39'")
            If MyReader.Read Then
                CL39.Checked = True
                CL39.Visible = True
            Else
                CL39.Visible = False
                CL39.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='L40'")
            If MyReader.Read Then
                CL40.Checked = True
                CL40.Visible = True
            Else
                CL40.Visible = False
                CL40.Checked = False
            End If
            ' Pinning MaximumSize and MinimumSize to the size reached after loading stops the user
            ' from resizing the page, so the layout of pictures, boxes and text keeps that size.
            Me.MaximumSize = Me.Size
            Me.MinimumSize = Me.Size
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The hand cursor shows that the picture can be clicked. MouseHover fires only after the
    ''' pointer rests on the picture, so the cursor changes after a short delay rather than on
    ''' entry.
    ''' </summary>
    Private Sub PictureBox1_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles L33.MouseHover
        L33.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' Restores the normal cursor once the pointer leaves the picture.
    ''' </summary>
    Private Sub PictureBox1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles L33.MouseLeave
        L33.Cursor = Cursors.Default
    End Sub
    ''' <summary>
    ''' Handler names such as PictureBox2 do not follow the controls. The Handles clause is what
    ''' binds this pair to L34, and likewise for the pairs below.
    ''' </summary>
    Private Sub PictureBox2_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles L34.MouseHover
        L34.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles L34.MouseLeave
        L34.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox3_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles L35.MouseHover
        L35.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles L35.MouseLeave
        L35.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox7_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles L36.MouseHover
        L36.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox7_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles L36.MouseLeave
        L36.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox4_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles L37.MouseHover
        L37.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles L37.MouseLeave
        L37.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox8_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles L38.MouseHover
        L38.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox8_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles L38.MouseLeave
        L38.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox5_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles L39.MouseHover
        L39.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox5_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles L39.MouseLeave
        L39.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox6_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles L40.MouseHover
        L40.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox6_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles L40.MouseLeave
        L40.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Selects picture L33 and shows its text. A second click on an already selected picture sends
    ''' no update and only refreshes the highlight and text.
    ''' </summary>
    Sub P17_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles L33.Click
        Try
            ' Only an unselected picture is written. Because Checked and Visible move together, a
            ' box that is already checked here is already visible.
            If CL33.Checked = False Then
                ' The box is checked and shown before the update runs. If the update throws, the
                ' screen shows the picture as selected while the table does not, and the highlight
                ' and text steps are skipped.
                CL33.Checked = True
                CL33.Visible = True
                ' The write is keyed by ChkBoxName, while the load and the text lookup below key
                ' by ImageName. The row for L33 must therefore carry CL33 as its ChkBoxName for
                ' the selection to survive a reload.
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CL33'")
            End If
            ' Exactly one picture carries the Fixed3D border at a time, and every other picture on
            ' the page is reset. The border therefore marks the picture whose text is shown, not
            ' the set of selected pictures.
            L33.BorderStyle = BorderStyle.Fixed3D
            L34.BorderStyle = BorderStyle.None
            L35.BorderStyle = BorderStyle.None
            L36.BorderStyle = BorderStyle.None
            L37.BorderStyle = BorderStyle.None
            L38.BorderStyle = BorderStyle.None
            L39.BorderStyle = BorderStyle.None
            L40.BorderStyle = BorderStyle.None
            ' Clearing first means a missing row leaves the heading and text empty instead of
            ' showing the previous picture's text.
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            ' This query replaces the reader left by the update above, so MyReader now holds the
            ' L33 row. Read is false when no row has that image name.
            executereader("Select * From PalmMaster Where ImageName = 'L33'")
            If MyReader.Read Then
                ' The language comes from the radio button on the PalmMaster parent form at click
                ' time, so switching language only affects text shown by later clicks.
                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish
                    RichTextBox1.Font = fntEnglish
                    ' Only the English heading gets the " :-" suffix. With Heading "X" the label
                    ' reads "X :-", whereas the Hindi heading is shown unchanged.
                    lblHdng.Text = MyReader("Heading") & " :-"
                    RichTextBox1.Text = MyReader("Desc")
                Else
                    ' The Hindi branch uses fntHindi for both controls and reads the HeadingH and
                    ' DescH columns, mirroring the English branch.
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
    ''' Same steps as P17_Click for L34 with check box CL34: select if needed, write Stts=yes,
    ''' border only this picture, then show its text in the chosen language.
    ''' </summary>
    Sub P18_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles L34.Click
        Try
            If CL34.Checked = False Then
                CL34.Checked = True
                CL34.Visible = True
                ' As in every picture handler, the update names the paired check box, here CL34,
                ' not the image.
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CL34'")
            End If
            L34.BorderStyle = BorderStyle.Fixed3D
            L33.BorderStyle = BorderStyle.None
            L35.BorderStyle = BorderStyle.None
            L36.BorderStyle = BorderStyle.None
            L37.BorderStyle = BorderStyle.None
            L38.BorderStyle = BorderStyle.None
            L39.BorderStyle = BorderStyle.None
            L40.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'L34'")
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
    ''' Same pattern for L35 and CL35. The sender and e parameters are not used, so the handler
    ''' behaves the same however it is raised.
    ''' </summary>
    Public Sub P19_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles L35.Click
        Try
            If CL35.Checked = False Then
                CL35.Checked = True
                CL35.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CL35'")
            End If
            L35.BorderStyle = BorderStyle.Fixed3D
            L34.BorderStyle = BorderStyle.None
            L33.BorderStyle = BorderStyle.None
            L36.BorderStyle = BorderStyle.None
            L37.BorderStyle = BorderStyle.None
            L38.BorderStyle = BorderStyle.None
            L39.BorderStyle = BorderStyle.None
            L40.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            ' The lookup key must match the picture handled here, L35, or the text of another
            ' picture would appear under this highlight.
            executereader("Select * From PalmMaster Where ImageName = 'L35'")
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
    ''' Same pattern for L36 and CL36.
    ''' </summary>
    Public Sub P20_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles L36.Click
        Try
            If CL36.Checked = False Then
                CL36.Checked = True
                CL36.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CL36'")
            End If
            L36.BorderStyle = BorderStyle.Fixed3D
            ' The order in which the other borders are reset differs between handlers but has no
            ' effect, since all seven end as None.
            L34.BorderStyle = BorderStyle.None
            L35.BorderStyle = BorderStyle.None
            L33.BorderStyle = BorderStyle.None
            L37.BorderStyle = BorderStyle.None
            L38.BorderStyle = BorderStyle.None
            L39.BorderStyle = BorderStyle.None
            L40.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'L36'")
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
    ''' Same pattern for L37 and CL37.
    ''' </summary>
    Public Sub P21_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles L37.Click
        Try
            If CL37.Checked = False Then
                CL37.Checked = True
                CL37.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CL37'")
            End If
            L37.BorderStyle = BorderStyle.Fixed3D
            L34.BorderStyle = BorderStyle.None
            L35.BorderStyle = BorderStyle.None
            L36.BorderStyle = BorderStyle.None
            L33.BorderStyle = BorderStyle.None
            L38.BorderStyle = BorderStyle.None
            L39.BorderStyle = BorderStyle.None
            L40.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'L37'")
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
    ''' Same pattern for L38 and CL38.
    ''' </summary>
    Public Sub P22_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles L38.Click
        Try
            If CL38.Checked = False Then
                CL38.Checked = True
                CL38.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CL38'")
            End If
            L38.BorderStyle = BorderStyle.Fixed3D
            L34.BorderStyle = BorderStyle.None
            L35.BorderStyle = BorderStyle.None
            L36.BorderStyle = BorderStyle.None
            L37.BorderStyle = BorderStyle.None
            L33.BorderStyle = BorderStyle.None
            L39.BorderStyle = BorderStyle.None
            L40.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'L38'")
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
    ''' Same pattern for L39 and CL39.
    ''' </summary>
    Public Sub P23_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles L39.Click
        Try
            If CL39.Checked = False Then
                CL39.Checked = True
                CL39.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CL39'")
            End If
            L39.BorderStyle = BorderStyle.Fixed3D
            L34.BorderStyle = BorderStyle.None
            L35.BorderStyle = BorderStyle.None
            L36.BorderStyle = BorderStyle.None
            L37.BorderStyle = BorderStyle.None
            L38.BorderStyle = BorderStyle.None
            L33.BorderStyle = BorderStyle.None
            L40.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'L39'")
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
    ''' Same pattern for L40 and CL40, the last picture on this page.
    ''' </summary>
    Public Sub P24_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles L40.Click
        Try
            If CL40.Checked = False Then
                CL40.Checked = True
                CL40.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CL40'")
            End If
            L40.BorderStyle = BorderStyle.Fixed3D
            L34.BorderStyle = BorderStyle.None
            L35.BorderStyle = BorderStyle.None
            L36.BorderStyle = BorderStyle.None
            L37.BorderStyle = BorderStyle.None
            L38.BorderStyle = BorderStyle.None
            L39.BorderStyle = BorderStyle.None
            L33.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'L40'")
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
    ''' Leaves the page after confirmation and cancels selections in the table. Unlike the previous
    ''' and next buttons, this is the path that clears Stts.
    ''' </summary>
    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        Try
            Dim answer As String
            ' MsgBox with YesNo returns the button pressed, which is compared with vbYes and vbNo
            ' below.
            answer = MsgBox("If You Close This Page, All Selected Special Sign Will Be Cancelled. Do You Wish To Exit This Page ?", MsgBoxStyle.YesNo)
            If answer = vbYes Then
                ' The LIKE pattern 'L%' matches every ImageName starting with L, not only L33 to
                ' L40. For example, a row named L5 is reset to No as well.
                executereader("update PalmMaster Set Stts=No Where ImageName like 'L%'")
                ' Close runs only after the reset, so if the update throws the page stays open and
                ' the error is shown.
                Me.Close()
            ElseIf answer = vbNo Then
                ' Choosing No leaves the page open with all selections intact.
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' The check box serves only to deselect. It is visible only while checked, so a click here
    ''' means undo, and the handler forces both properties false whatever toggle the click itself
    ''' made.
    ''' </summary>
    Private Sub CS33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CL33.Click
        Try
            CL33.Visible = False
            CL33.Checked = False
            ' The heading and text are cleared even when they belong to a different picture,
            ' because this handler does not check which picture's text is shown.
            lblHdng.Text = ""
            ' Only L33's border is removed. If another picture is highlighted, it keeps its border
            ' while its text is cleared.
            L33.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            ' Stts=No stores the deselection, so the next load hides this box.
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CL33'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same undo for CL34 and L34.
    ''' </summary>
    Private Sub CS34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CL34.Click
        Try
            CL34.Visible = False
            CL34.Checked = False
            lblHdng.Text = ""
            L34.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CL34'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same undo for CL35 and L35.
    ''' </summary>
    Private Sub CS35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CL35.Click
        Try
            CL35.Visible = False
            CL35.Checked = False
            lblHdng.Text = ""
            L35.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CL35'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same undo for CL36 and L36.
    ''' </summary>
    Private Sub CS36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CL36.Click
        Try
            CL36.Visible = False
            CL36.Checked = False
            lblHdng.Text = ""
            L36.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CL36'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same undo for CL37 and L37.
    ''' </summary>
    Private Sub CS37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CL37.Click
        Try
            CL37.Visible = False
            CL37.Checked = False
            lblHdng.Text = ""
            L37.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CL37'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same undo for CL38 and L38.
    ''' </summary>
    Private Sub CS38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CL38.Click
        Try
            CL38.Visible = False
            CL38.Checked = False
            lblHdng.Text = ""
            L38.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CL38'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same undo for CL39 and L39.
    ''' </summary>
    Private Sub CS39_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CL39.Click
        Try
            CL39.Visible = False
            CL39.Checked = False
            lblHdng.Text = ""
            L39.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CL39'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same undo for CL40 and L40.
    ''' </summary>
    Private Sub CS40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CL40.Click
        Try
            CL40.Visible = False
            CL40.Checked = False
            lblHdng.Text = ""
            L40.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            ' As in each undo handler, the table is updated last, after the screen is reset. A
            ' failing update is reported, but the box stays hidden until the next load shows the
            ' stored state again.
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CL40'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
