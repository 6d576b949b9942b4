''' <summary>
''' Manages a page of eight selectable items, pictures P9 to P16, each paired with a checkbox C9 to
''' C16, and keeps each pair in step with the Stts flag of a PalmMaster table row. Loading the form
''' reads each flag to decide whether its checkbox is shown and ticked. Clicking a picture sets its
''' flag, gives that picture alone a 3D border, and fills the heading label and text box from its
''' row in English or Hindi. Clicking a visible checkbox clears that flag and the display, while the
''' close button clears every flag after the user confirms. The Prev and Next buttons swap to
''' LifeLine1 or LifeLine3 inside the PalmMaster MDI parent and leave the flags as they are, so
''' selections survive paging.
''' </summary>
Public Class LifeLine2

    ''' <summary>
    ''' Rebuilds checkbox state from the database on every load, so returning from LifeLine1 or
    ''' LifeLine3 shows the selections saved earlier. Each block runs the same query for one image
    ''' name and reads the result from MyReader straight after its executereader call, so the blocks
    ''' must stay one query, one read.
    ''' </summary>
    Private Sub LifeLine2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            ' The row only comes back when its flag is Yes, so a successful Read means the item
            ' was selected earlier. Rows are found here by ImageName, but clicks update them by
            ' ChkBoxName, so the code relies on one row holding both ImageName 'P9' and ChkBoxName
            ' 'C9'.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='P9'")
            ' A single Read is enough because only the presence of a matching row matters; the ID
            ' value is never used. No row, or a flag of No, hides the checkbox and leaves it
            ' unticked.
            If MyReader.Read Then
                C9.Checked = True : C9.Visible = True
            Else : C9.Visible = False : C9.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='P10'")
            If MyReader.Read Then
                C10.Checked = True : C10.Visible = True
            Else : C10.Visible = False : C10.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='P11'")
            If MyReader.Read Then
                C11.Checked = True : C11.Visible = True
            Else : C11.Visible = False : C11.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='P12'")
            If MyReader.Read Then
                C12.Checked = True : C12.Visible = True
            Else : C12.Visible = False : C12.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='P13'")
            If MyReader.Read Then
                C13.Checked = True : C13.Visible = True
            Else : C13.Visible = False : C13.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='P14'")
            If MyReader.Read Then
                C14.Checked = True : C14.Visible = True
            Else : C14.Visible = False : C14.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='P15'")
            If MyReader.Read Then
                C15.Checked = True : C15.Visible = True
            Else : C15.Visible = False : C15.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='P16'")
            If MyReader.Read Then
                C16.Checked = True : C16.Visible = True
            Else : C16.Visible = False : C16.Checked = False
            End If

            ' Setting both limits to the current size after setup pins the form at its designer
            ' size, so the user cannot resize it.
            MaximumSize = Me.Size
            MinimumSize = Me.Size

        Catch ex As Exception
            ' Any failure skips every remaining check and the size lock, so later checkboxes keep
            ' their designer state; the message is the only signal.
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' MdiParent is assigned before Show so LifeLine1 opens inside the PalmMaster window and not as
    ''' a separate top-level form. Me.Close comes last so the new page already has focus. No flag is
    ''' reset here, so LifeLine1's own load logic sees the same database state.
    ''' </summary>
    Private Sub BtnPrv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrv.Click
        Try
            LifeLine1.MdiParent = PalmMaster : LifeLine1.Show() : LifeLine1.Focus() : Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Mirrors BtnPrv_Click but moves forward to LifeLine3; flags stay as they are in the database.
    ''' </summary>
    Private Sub btnNxt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNxt.Click
        Try
            LifeLine3.MdiParent = PalmMaster : LifeLine3.Show() : LifeLine3.Focus() : Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' The hover and leave handler pairs below only swap the cursor to hint that the picture is
    ''' clickable. Their PictureBoxN method names do not match the pictures they serve; the Handles
    ''' clause decides which picture each one belongs to.
    ''' </summary>
    Private Sub PictureBox1_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles P9.MouseHover
        P9.Cursor = Cursors.Hand
    End Sub
    ''' <summary>
    ''' Puts the default cursor back when the pointer leaves, so the hand cursor appears only over
    ''' the picture.
    ''' </summary>
    Private Sub PictureBox1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles P9.MouseLeave
        P9.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox2_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles P10.MouseHover
        P10.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles P10.MouseLeave
        P10.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox3_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles P11.MouseHover
        P11.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles P11.MouseLeave
        P11.Cursor = Cursors.Default
    End Sub
    ''' <summary>
    ''' PictureBox7 handlers serve P12 and PictureBox4 handlers serve P13, so look at the Handles
    ''' clause and not the name when editing.
    ''' </summary>
    Private Sub PictureBox7_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles P12.MouseHover
        P12.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox7_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles P12.MouseLeave
        P12.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox4_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles P13.MouseHover
        P13.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles P13.MouseLeave
        P13.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox8_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles P14.MouseHover
        P14.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox8_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles P14.MouseLeave
        P14.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox5_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles P15.MouseHover
        P15.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox5_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles P15.MouseLeave
        P15.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox6_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles P16.MouseHover
        P16.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox6_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles P16.MouseLeave
        P16.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Selecting a picture does three things in order: it marks the item selected in the UI and
    ''' database, it makes this picture the only highlighted one, then it loads and shows the row's
    ''' text. The seven handlers that follow repeat these steps for their own picture, checkbox and
    ''' row.
    ''' </summary>
    Sub P9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P9.Click
        Try
            ' In a single-line If, every colon-separated statement after Then runs only when the
            ' condition holds. So an item that is already ticked is not written to the database
            ' again; only the first click on an unticked item sets Stts to Yes.
            If C9.Checked = False Then C9.Checked = True : C9.Visible = True : executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'C9'")
            ' All eight borders are set on every click, so exactly one picture carries the Fixed3D
            ' border afterward, whichever picture was highlighted before.
            P9.BorderStyle = BorderStyle.Fixed3D : P10.BorderStyle = BorderStyle.None : P11.BorderStyle = BorderStyle.None
            P12.BorderStyle = BorderStyle.None : P13.BorderStyle = BorderStyle.None : P14.BorderStyle = BorderStyle.None
            P15.BorderStyle = BorderStyle.None : P16.BorderStyle = BorderStyle.None
            ' Cleared before the query so that, if no row has this image name, the page shows
            ' blank text and not the previous picture's description.
            lblHdng.Text = "" : RichTextBox1.Text = ""
            ' Select * is used because both language versions of heading and description are read
            ' from the same row; which pair is shown is decided below.
            executereader("Select * From PalmMaster Where ImageName = 'P9'")
            If MyReader.Read Then
                ' The language choice comes from the rbEnglish radio button on the PalmMaster
                ' parent form at click time. Switching language there only takes effect on the
                ' next picture click.
                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish : RichTextBox1.Font = fntEnglish
                    ' The English heading gets the " :-" suffix; for example, a Heading of
                    ' "Health" shows as "Health :-". The Hindi heading further down is shown
                    ' without it.
                    lblHdng.Text = MyReader.Item("Heading") & " :-" : RichTextBox1.Text = MyReader.Item("Desc")
                Else
                    ' Any other choice, not just an explicit Hindi option, falls into this branch,
                    ' which sets the Hindi font and reads the HeadingH and DescH columns.
                    lblHdng.Font = fntHindi : RichTextBox1.Font = fntHindi
                    lblHdng.Text = MyReader.Item("HeadingH") : RichTextBox1.Text = MyReader.Item("DescH")
                End If
            End If
        Catch ex As Exception
            ' An exception at any step stops the rest, so the checkbox may already be ticked and
            ' saved while the border or text was not updated.
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same sequence as P9_Click, for picture P10, checkbox C10 and row P10.
    ''' </summary>
    Sub P10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P10.Click
        Try
            ' Ticks and saves only if C10 was not already ticked, the same as for C9.
            If C10.Checked = False Then C10.Checked = True : C10.Visible = True : executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'C10'")
            P10.BorderStyle = BorderStyle.Fixed3D : P9.BorderStyle = BorderStyle.None : P11.BorderStyle = BorderStyle.None
            P12.BorderStyle = BorderStyle.None : P13.BorderStyle = BorderStyle.None : P14.BorderStyle = BorderStyle.None
            P15.BorderStyle = BorderStyle.None : P16.BorderStyle = BorderStyle.None
            lblHdng.Text = "" : RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'P10'")
            If MyReader.Read Then
                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish : RichTextBox1.Font = fntEnglish
                    lblHdng.Text = MyReader.Item("Heading") & " :-" : RichTextBox1.Text = MyReader.Item("Desc")
                Else
                    lblHdng.Font = fntHindi : RichTextBox1.Font = fntHindi
                    lblHdng.Text = MyReader.Item("HeadingH") : RichTextBox1.Text = MyReader.Item("DescH")
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same sequence as P9_Click, for picture P11, checkbox C11 and row P11.
    ''' </summary>
    Sub P11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P11.Click
        Try
            If C11.Checked = False Then C11.Checked = True : C11.Visible = True : executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'C11'")
            P11.BorderStyle = BorderStyle.Fixed3D : P10.BorderStyle = BorderStyle.None : P9.BorderStyle = BorderStyle.None
            P12.BorderStyle = BorderStyle.None : P13.BorderStyle = BorderStyle.None : P14.BorderStyle = BorderStyle.None
            P15.BorderStyle = BorderStyle.None : P16.BorderStyle = BorderStyle.None
            lblHdng.Text = "" : RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'P11'")
            If MyReader.Read Then
                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish : RichTextBox1.Font = fntEnglish
                    lblHdng.Text = MyReader.Item("Heading") & " :-" : RichTextBox1.Text = MyReader.Item("Desc")
                Else
                    lblHdng.Font = fntHindi : RichTextBox1.Font = fntHindi
                    lblHdng.Text = MyReader.Item("HeadingH") : RichTextBox1.Text = MyReader.Item("DescH")
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same sequence as P9_Click, for picture P12, checkbox C12 and row P12.
    ''' </summary>
    Sub P12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P12.Click
        Try
            If C12.Checked = False Then C12.Checked = True : C12.Visible = True : executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'C12'")
            P12.BorderStyle = BorderStyle.Fixed3D : P10.BorderStyle = BorderStyle.None : P11.BorderStyle = BorderStyle.None
            P9.BorderStyle = BorderStyle.None : P13.BorderStyle = BorderStyle.None : P14.BorderStyle = BorderStyle.None
            P15.BorderStyle = BorderStyle.None : P16.BorderStyle = BorderStyle.None
            lblHdng.Text = "" : RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'P12'")
            If MyReader.Read Then
                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish : RichTextBox1.Font = fntEnglish
                    lblHdng.Text = MyReader.Item("Heading") & " :-" : RichTextBox1.Text = MyReader.Item("Desc")
                Else
                    lblHdng.Font = fntHindi : RichTextBox1.Font = fntHindi
                    lblHdng.Text = MyReader.Item("HeadingH") : RichTextBox1.Text = MyReader.Item("DescH")
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same sequence as P9_Click, for picture P13, checkbox C13 and row P13.
    ''' </summary>
    Sub P13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P13.Click
        Try
            If C13.Checked = False Then C13.Checked = True : C13.Visible = True : executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'C13'")
            P13.BorderStyle = BorderStyle.Fixed3D : P10.BorderStyle = BorderStyle.None : P11.BorderStyle = BorderStyle.None
            P12.BorderStyle = BorderStyle.None : P9.BorderStyle = BorderStyle.None : P14.BorderStyle = BorderStyle.None
            P15.BorderStyle = BorderStyle.None : P16.BorderStyle = BorderStyle.None
            lblHdng.Text = "" : RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'P13'")
            If MyReader.Read Then
                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish : RichTextBox1.Font = fntEnglish
                    lblHdng.Text = MyReader.Item("Heading") & " :-" : RichTextBox1.Text = MyReader.Item("Desc")
                Else
                    lblHdng.Font = fntHindi : RichTextBox1.Font = fntHindi
                    lblHdng.Text = MyReader.Item("HeadingH") : RichTextBox1.Text = MyReader.Item("DescH")
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same sequence as P9_Click, for picture P14, checkbox C14 and row P14.
    ''' </summary>
    Sub P14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P14.Click
        Try
            If C14.Checked = False Then C14.Checked = True : C14.Visible = True : executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'C14'")
            P14.BorderStyle = BorderStyle.Fixed3D : P10.BorderStyle = BorderStyle.None : P11.BorderStyle = BorderStyle.None
            P12.BorderStyle = BorderStyle.None : P13.BorderStyle = BorderStyle.None : P9.BorderStyle = BorderStyle.None
            P15.BorderStyle = BorderStyle.None : P16.BorderStyle = BorderStyle.None
            lblHdng.Text = "" : RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'P14'")
            If MyReader.Read Then
                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish : RichTextBox1.Font = fntEnglish
                    lblHdng.Text = MyReader.Item("Heading") & " :-" : RichTextBox1.Text = MyReader.Item("Desc")
                Else
                    lblHdng.Font = fntHindi : RichTextBox1.Font = fntHindi
                    lblHdng.Text = MyReader.Item("HeadingH") : RichTextBox1.Text = MyReader.Item("DescH")
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same sequence as P9_Click, for picture P15, checkbox C15 and row P15.
    ''' </summary>
    Sub P15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P15.Click
        Try
            If C15.Checked = False Then C15.Checked = True : C15.Visible = True : executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'C15'")
            P15.BorderStyle = BorderStyle.Fixed3D : P10.BorderStyle = BorderStyle.None : P11.BorderStyle = BorderStyle.None
            P12.BorderStyle = BorderStyle.None : P13.BorderStyle = BorderStyle.None : P14.BorderStyle = BorderStyle.None
            P9.BorderStyle = BorderStyle.None : P16.BorderStyle = BorderStyle.None
            lblHdng.Text = "" : RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'P15'")
            If MyReader.Read Then
                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish : RichTextBox1.Font = fntEnglish
                    lblHdng.Text = MyReader.Item("Heading") & " :-" : RichTextBox1.Text = MyReader.Item("Desc")
                Else
                    lblHdng.Font = fntHindi : RichTextBox1.Font = fntHindi
                    lblHdng.Text = MyReader.Item("HeadingH") : RichTextBox1.Text = MyReader.Item("DescH")
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same sequence as P9_Click, for picture P16, checkbox C16 and row P16.
    ''' </summary>
    Sub P16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P16.Click
        Try
            If C16.Checked = False Then C16.Checked = True : C16.Visible = True : executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'C16'")
            P16.BorderStyle = BorderStyle.Fixed3D : P10.BorderStyle = BorderStyle.None : P11.BorderStyle = BorderStyle.None
            P12.BorderStyle = BorderStyle.None : P13.BorderStyle = BorderStyle.None : P14.BorderStyle = BorderStyle.None
            P15.BorderStyle = BorderStyle.None : P9.BorderStyle = BorderStyle.None
            lblHdng.Text = "" : RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'P16'")
            If MyReader.Read Then
                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish : RichTextBox1.Font = fntEnglish
                    lblHdng.Text = MyReader.Item("Heading") & " :-" : RichTextBox1.Text = MyReader.Item("Desc")
                Else
                    lblHdng.Font = fntHindi : RichTextBox1.Font = fntHindi
                    lblHdng.Text = MyReader.Item("HeadingH") : RichTextBox1.Text = MyReader.Item("DescH")
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Closing discards selections, unlike the Prev and Next buttons, which keep them. The user is
    ''' warned first because the reset cannot be undone from this page.
    ''' </summary>
    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        Try
            ' MsgBox with YesNo returns Yes or No, and the result is compared against vbYes and
            ' vbNo on the next line.
            Dim answer As String = MsgBox("If You Close This Page, All Selected Life Lines Will Be Cancelled. Do You Wish To Exit This Page ?", MsgBoxStyle.YesNo)
            ' The pattern 'P%' clears the flag on every row whose ImageName starts with P, not
            ' only P9 to P16, so rows used by other pages are reset too. Answering No returns
            ' without any change, so the form and its selections stay as they were.
            If answer = vbYes Then executereader("update PalmMaster Set Stts=No Where ImageName like 'P%'") : Me.Close() Else : If answer = vbNo Then Exit Sub
        Catch ex As Exception
            ' If the update fails, the exception skips Me.Close, so the form stays open and the
            ' flags may be left as they were.
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Clicking a visible checkbox is how a selection is cancelled. A click toggles Checked first,
    ''' but the handler forces it to False and hides the box; only clicking P9 again can bring it
    ''' back.
    ''' </summary>
    Private Sub C9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C9.Click
        Try
            ' The heading and text are cleared even if another picture's description is on screen,
            ' while only P9's border is removed. Another highlighted picture keeps its border with
            ' empty text.
            C9.Visible = False : C9.Checked = False : lblHdng.Text = "" : P9.BorderStyle = BorderStyle.None : RichTextBox1.Text = ""
            ' The row is matched by ChkBoxName, while load and display match by ImageName; both
            ' names must stay on the same row for the flag to round-trip.
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'C9'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Cancels the C10 selection with the same steps as C9_Click.
    ''' </summary>
    Private Sub C10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C10.Click
        Try
            C10.Visible = False : C10.Checked = False : lblHdng.Text = "" : P10.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'C10'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Cancels the C11 selection with the same steps as C9_Click.
    ''' </summary>
    Private Sub C11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C11.Click
        Try
            C11.Visible = False : C11.Checked = False : lblHdng.Text = "" : P11.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'C11'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Cancels the C12 selection with the same steps as C9_Click.
    ''' </summary>
    Private Sub C12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C12.Click
        Try
            C12.Visible = False : C12.Checked = False : lblHdng.Text = "" : P12.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'C12'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Cancels the C13 selection with the same steps as C9_Click.
    ''' </summary>
    Private Sub C13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C13.Click
        Try
            C13.Visible = False : C13.Checked = False : lblHdng.Text = "" : P13.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'C13'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Cancels the C14 selection with the same steps as C9_Click.
    ''' </summary>
    Private Sub C14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C14.Click
        Try
            C14.Visible = False : C14.Checked = False : lblHdng.Text = "" : P14.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'C14'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Cancels the C15 selection with the same steps as C9_Click.
    ''' </summary>
    Private Sub C15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C15.Click
        Try
            C15.Visible = False : C15.Checked = False : lblHdng.Text = "" : P15.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'C15'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Cancels the C16 selection with the same steps as C9_Click.
    ''' </summary>
    Private Sub C16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C16.Click
        Try
            C16.Visible = False : C16.Checked = False : lblHdng.Text = "" : P16.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            ' The UI is updated before the database write, so if the update fails the checkbox
            ' stays hidden while Stts is still Yes. The next load will show it ticked again.
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'C16'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
