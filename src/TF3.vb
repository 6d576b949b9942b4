''' <summary>
''' Lets the user pick among eight image boxes, N17 to N24, recording each pick as a Stts flag in
''' the PalmMaster table and showing that row's heading and description. On load it reads the flags
''' back, so each box's companion checkbox (CN17 to CN24) is shown, and checked, only when its row
''' is already marked. Clicking an image marks it, highlights it alone and fills lblHdng and
''' RichTextBox1 in English or Hindi, depending on the main form's rbEnglish option. Clicking a
''' visible checkbox unmarks that row and clears the display. Previous and Next move to TF2 or TF4
''' and keep the marks, while BtnClose clears every N-prefixed mark after confirmation.
''' </summary>
Public Class TF3

    ''' <summary>
    ''' Goes back to TF2 inside the PalmMaster MDI window, then closes this form. The Stts flags are
    ''' left as they are, so the marks made here survive the move. Close runs last, so an exception
    ''' while showing TF2 leaves this form open and reports the message.
    ''' </summary>
    Private Sub BtnPrv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrv.Click
        Try
            TF2.MdiParent = PalmMaster
            TF2.Show()
            TF2.Focus()
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same sequence as the previous button but forward to TF4; the selections stay stored in the
    ''' table, whereas BtnClose clears them.
    ''' </summary>
    Private Sub btnNxt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNxt.Click
        Try
            TF4.MdiParent = PalmMaster
            TF4.Show()
            TF4.Focus()
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Restores the checkbox state from the table each time the form opens. For each number from 17
    ''' to 24 it asks whether a row with ImageName 'Nnn' has Stts = Yes. A row found makes the
    ''' checkbox checked and visible; none makes it hidden and unchecked. Example: if only N19's row
    ''' is marked, CN19 alone appears ticked and the other seven checkboxes are hidden.
    ''' </summary>
    Private Sub TF3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            ' Only the existence of a matching row matters; Read is True when at least one row
            ' came back, and the selected ID is never read.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='N17'")
            If MyReader.Read Then
                CN17.Checked = True
                CN17.Visible = True
            Else
                CN17.Visible = False
                CN17.Checked = False
            End If
            ' The same test repeats unchanged for N18 to N24; a new box needs its own query and
            ' checkbox branch here as well as its own click handlers below.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='N18'")
            If MyReader.Read Then
                CN18.Checked = True
                CN18.Visible = True
            Else
                CN18.Visible = False
                CN18.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='N19'")
            If MyReader.Read Then
                CN19.Checked = True
                CN19.Visible = True
            Else
                CN19.Visible = False
                CN19.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='N20'")
            If MyReader.Read Then
                CN20.Checked = True
                CN20.Visible = True
            Else
                CN20.Visible = False
                CN20.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='N21'")
            If MyReader.Read Then
                CN21.Checked = True
                CN21.Visible = True
            Else
                CN21.Visible = False
                CN21.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='N22'")
            If MyReader.Read Then
                CN22.Checked = True
                CN22.Visible = True
            Else
                CN22.Visible = False
                CN22.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='N23'")
            If MyReader.Read Then
                CN23.Checked = True
                CN23.Visible = True
            Else
                CN23.Visible = False
                CN23.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='N24'")
            If MyReader.Read Then
                CN24.Checked = True
                CN24.Visible = True
            Else
                CN24.Visible = False
                CN24.Checked = False
            End If
            ' Pinning MaximumSize and MinimumSize to the current Size stops the user resizing the
            ' form. This happens after all eight queries, so if one of them throws, the catch
            ' shows the message, the form stays resizable and the later checkboxes are left
            ' untouched.
            Me.MaximumSize = Me.Size
            Me.MinimumSize = Me.Size
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' The hover and leave handlers swap the cursor to a hand over an image box and back to default
    ''' when the pointer leaves. The handler names do not follow the box numbers (PictureBox7 serves
    ''' N20, PictureBox4 serves N21); only the Handles clause decides which box each one serves.
    ''' </summary>
    Private Sub PictureBox1_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles N17.MouseHover
        Me.N17.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles N17.MouseLeave
        Me.N17.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox2_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles N18.MouseHover
        Me.N18.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles N18.MouseLeave
        Me.N18.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox3_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles N19.MouseHover
        Me.N19.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles N19.MouseLeave
        Me.N19.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Despite its name, this pair handles N20.
    ''' </summary>
    Private Sub PictureBox7_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles N20.MouseHover
        Me.N20.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox7_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles N20.MouseLeave
        Me.N20.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox4_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles N21.MouseHover
        Me.N21.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles N21.MouseLeave
        Me.N21.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox8_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles N22.MouseHover
        Me.N22.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox8_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles N22.MouseLeave
        Me.N22.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox5_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles N23.MouseHover
        Me.N23.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox5_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles N23.MouseLeave
        Me.N23.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox6_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles N24.MouseHover
        Me.N24.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox6_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles N24.MouseLeave
        Me.N24.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Selects image N17. If CN17 is not yet checked, the checkbox is ticked and shown, and the row
    ''' whose ChkBoxName is 'CN17' gets Stts = yes; an already checked box causes no write. TF3_Load
    ''' finds the mark by ImageName 'N17' instead, so the row with ChkBoxName 'CN17' must also carry
    ''' ImageName 'N17' for a mark to survive reopening the form.
    ''' </summary>
    Public Sub P17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles N17.Click
        Try
            If CN17.Checked = False Then
                CN17.Checked = True
                CN17.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CN17'")
            End If
            ' Only the clicked box gets the sunken Fixed3D border and the other seven are reset to
            ' None, so at most one image looks selected at a time, whichever was highlighted
            ' before.
            N17.BorderStyle = BorderStyle.Fixed3D
            N18.BorderStyle = BorderStyle.None
            N19.BorderStyle = BorderStyle.None
            N20.BorderStyle = BorderStyle.None
            N21.BorderStyle = BorderStyle.None
            N22.BorderStyle = BorderStyle.None
            N23.BorderStyle = BorderStyle.None
            N24.BorderStyle = BorderStyle.None
            ' The texts are cleared before the lookup, so when no row has ImageName 'N17' the
            ' heading and description stay empty rather than showing the previous image's text.
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'N17'")
            If MyReader.Read Then
                ' The language comes from rbEnglish on the PalmMaster main form. English uses
                ' fntEnglish with the Heading and Desc columns; otherwise fntHindi is used with
                ' HeadingH and DescH. Only the English heading gets the " :-" suffix, so a heading
                ' "Life" shows as "Life :-" in English while the Hindi heading is shown bare.
                If PalmMaster.rbEnglish.Checked Then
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
    ''' Same as P17_Click for image N18: it marks the row with ChkBoxName 'CN18' if CN18 is
    ''' unchecked, highlights N18 alone and loads the text for ImageName 'N18'.
    ''' </summary>
    Public Sub P18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles N18.Click
        Try
            If CN18.Checked = False Then
                CN18.Checked = True
                CN18.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CN18'")
            End If
            N18.BorderStyle = BorderStyle.Fixed3D
            N17.BorderStyle = BorderStyle.None
            N19.BorderStyle = BorderStyle.None
            N20.BorderStyle = BorderStyle.None
            N21.BorderStyle = BorderStyle.None
            N22.BorderStyle = BorderStyle.None
            N23.BorderStyle = BorderStyle.None
            N24.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'N18'")
            If MyReader.Read Then
                If PalmMaster.rbEnglish.Checked Then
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
    ''' Same pattern for N19 and CN19; the border list differs only in order, with N19 set to
    ''' Fixed3D and every other box to None.
    ''' </summary>
    Public Sub P19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles N19.Click
        Try
            If CN19.Checked = False Then
                CN19.Checked = True
                CN19.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CN19'")
            End If
            N19.BorderStyle = BorderStyle.Fixed3D
            N18.BorderStyle = BorderStyle.None
            N17.BorderStyle = BorderStyle.None
            N20.BorderStyle = BorderStyle.None
            N21.BorderStyle = BorderStyle.None
            N22.BorderStyle = BorderStyle.None
            N23.BorderStyle = BorderStyle.None
            N24.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'N19'")
            If MyReader.Read Then
                If PalmMaster.rbEnglish.Checked Then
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
    ''' Same pattern for N20 and CN20, reading the row whose ImageName is 'N20' for the display.
    ''' </summary>
    Public Sub P20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles N20.Click
        Try
            If CN20.Checked = False Then
                CN20.Checked = True
                CN20.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CN20'")
            End If
            N20.BorderStyle = BorderStyle.Fixed3D
            N18.BorderStyle = BorderStyle.None
            N19.BorderStyle = BorderStyle.None
            N17.BorderStyle = BorderStyle.None
            N21.BorderStyle = BorderStyle.None
            N22.BorderStyle = BorderStyle.None
            N23.BorderStyle = BorderStyle.None
            N24.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'N20'")
            If MyReader.Read Then
                If PalmMaster.rbEnglish.Checked Then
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
    ''' Same pattern for N21 and CN21; the mark is written by ChkBoxName 'CN21' and the text is read
    ''' by ImageName 'N21'.
    ''' </summary>
    Public Sub P21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles N21.Click
        Try
            If CN21.Checked = False Then
                CN21.Checked = True
                CN21.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CN21'")
            End If
            N21.BorderStyle = BorderStyle.Fixed3D
            N18.BorderStyle = BorderStyle.None
            N19.BorderStyle = BorderStyle.None
            N20.BorderStyle = BorderStyle.None
            N17.BorderStyle = BorderStyle.None
            N22.BorderStyle = BorderStyle.None
            N23.BorderStyle = BorderStyle.None
            N24.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'N21'")
            If MyReader.Read Then
                If PalmMaster.rbEnglish.Checked Then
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
    ''' Same pattern for N22 and CN22, highlighting N22 and clearing the border of the other seven
    ''' boxes.
    ''' </summary>
    Public Sub P22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles N22.Click
        Try
            If CN22.Checked = False Then
                CN22.Checked = True
                CN22.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CN22'")
            End If
            N22.BorderStyle = BorderStyle.Fixed3D
            N18.BorderStyle = BorderStyle.None
            N19.BorderStyle = BorderStyle.None
            N20.BorderStyle = BorderStyle.None
            N21.BorderStyle = BorderStyle.None
            N17.BorderStyle = BorderStyle.None
            N23.BorderStyle = BorderStyle.None
            N24.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'N22'")
            If MyReader.Read Then
                If PalmMaster.rbEnglish.Checked Then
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
    ''' Same pattern for N23 and CN23, loading the English or Hindi text of the 'N23' row.
    ''' </summary>
    Public Sub P23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles N23.Click
        Try
            If CN23.Checked = False Then
                CN23.Checked = True
                CN23.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CN23'")
            End If
            N23.BorderStyle = BorderStyle.Fixed3D
            N18.BorderStyle = BorderStyle.None
            N19.BorderStyle = BorderStyle.None
            N20.BorderStyle = BorderStyle.None
            N21.BorderStyle = BorderStyle.None
            N22.BorderStyle = BorderStyle.None
            N17.BorderStyle = BorderStyle.None
            N24.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'N23'")
            If MyReader.Read Then
                If PalmMaster.rbEnglish.Checked Then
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
    ''' Same pattern for N24 and CN24. Each of the eight click handlers lists every box explicitly,
    ''' so adding a box means adding its border reset to all of them.
    ''' </summary>
    Public Sub P24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles N24.Click
        Try
            If CN24.Checked = False Then
                CN24.Checked = True
                CN24.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CN24'")
            End If
            N24.BorderStyle = BorderStyle.Fixed3D
            N18.BorderStyle = BorderStyle.None
            N19.BorderStyle = BorderStyle.None
            N20.BorderStyle = BorderStyle.None
            N21.BorderStyle = BorderStyle.None
            N22.BorderStyle = BorderStyle.None
            N23.BorderStyle = BorderStyle.None
            N17.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'N24'")
            If MyReader.Read Then
                If PalmMaster.rbEnglish.Checked Then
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
    ''' Confirms before leaving, since closing wipes the selections made on this page. On Yes, every
    ''' row whose ImageName matches the LIKE pattern 'N%', meaning it starts with N, is set to Stts
    ''' = No; that covers N17 to N24 and any other N-named rows in the table. The form then closes.
    ''' On No the handler returns with nothing changed. The update runs before Close, so the reset
    ''' is stored although the form goes away.
    ''' </summary>
    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        Try
            Dim answer As String
            ' The prompt offers only the Yes and No buttons, so answer holds the result of one of
            ' those two choices.
            answer = MsgBox("If You Close This Page, All Selected Thumb/Finger Lines Will Be Cancelled. Do You Wish To Exit This Page ?", MsgBoxStyle.YesNo)
            If answer = vbYes Then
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
    ''' Clicking CN17 undoes the selection of N17. A checkbox is visible only while checked, so this
    ''' click always means deselect. The box is hidden and forced unchecked, whatever state the
    ''' click toggled it to; N17 loses its border, and the row with ChkBoxName 'CN17' gets Stts =
    ''' No.
    ''' </summary>
    Private Sub CS17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CN17.Click
        Try
            CN17.Visible = False
            CN17.Checked = False
            ' The heading and description are cleared even if they show another image's text.
            ' Deselecting N17 while N20 is displayed blanks both panels, although N20 keeps its
            ' border.
            lblHdng.Text = ""
            N17.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CN17'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same as CS17_Click for CN18 and image N18; only N18's own border is removed.
    ''' </summary>
    Private Sub CS18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CN18.Click
        Try
            CN18.Visible = False
            CN18.Checked = False
            lblHdng.Text = ""
            N18.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CN18'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same deselection for CN19, writing Stts = No to the row with ChkBoxName 'CN19'.
    ''' </summary>
    Private Sub CS19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CN19.Click
        Try
            CN19.Visible = False
            CN19.Checked = False
            lblHdng.Text = ""
            N19.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CN19'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same deselection for CN20 and image N20.
    ''' </summary>
    Private Sub CS20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CN20.Click
        Try
            CN20.Visible = False
            CN20.Checked = False
            lblHdng.Text = ""
            N20.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CN20'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same deselection for CN21 and image N21.
    ''' </summary>
    Private Sub CS21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CN21.Click
        Try
            CN21.Visible = False
            CN21.Checked = False
            lblHdng.Text = ""
            N21.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CN21'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same deselection for CN22 and image N22.
    ''' </summary>
    Private Sub CS22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CN22.Click
        Try
            CN22.Visible = False
            CN22.Checked = False
            lblHdng.Text = ""
            N22.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CN22'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same deselection for CN23 and image N23.
    ''' </summary>
    Private Sub CS23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CN23.Click
        Try
            CN23.Visible = False
            CN23.Checked = False
            lblHdng.Text = ""
            N23.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CN23'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same deselection for CN24. Once hidden, the checkbox cannot be clicked again until P24_Click
    ''' shows it.
    ''' </summary>
    Private Sub CS24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CN24.Click
        Try
            CN24.Visible = False
            CN24.Checked = False
            lblHdng.Text = ""
            N24.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CN24'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
