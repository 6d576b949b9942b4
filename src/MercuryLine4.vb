''' <summary>
''' Lets the user pick any of eight pictures, M25 to M32, each paired with a checkbox, CM25 to CM32,
''' and stores each pick in the Stts column of the PalmMaster table so that a later load of this
''' form restores it. On load, each checkbox is shown and checked only when its row already has Stts
''' = Yes. Clicking a picture marks its row Yes, highlights that picture alone and shows its heading
''' and description in English or Hindi, depending on PalmMaster.rbEnglish. Clicking a visible
''' checkbox marks its row No and hides the box. Every database step goes through executereader, and
''' each handler reads MyReader straight after its own call, so each query must come before the
''' reads that use it. Previous and Next open MercuryLine3 or MercuryLine5 inside PalmMaster and
''' close this form, while Close first resets Stts on every M row.
''' </summary>
Public Class MercuryLine4

    ''' <summary>
    ''' Opens MercuryLine3 as an MDI child of PalmMaster and leaves the stored Stts values as they
    ''' are, so ticks made here come back the next time this form loads.
    ''' </summary>
    Private Sub BtnPrv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrv.Click
        Try
            MercuryLine3.MdiParent = PalmMaster
            MercuryLine3.Show()
            MercuryLine3.Focus()
            ' Closing comes last, so the earlier page is already shown and focused. If any step
            ' before it throws, the catch shows the message and this form stays open.
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Moves forward to MercuryLine5 in the same way that the Previous button moves back, again
    ''' without touching the stored selections.
    ''' </summary>
    Private Sub btnNxt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNxt.Click
        Try
            MercuryLine5.MdiParent = PalmMaster
            MercuryLine5.Show()
            MercuryLine5.Focus()
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Restores the selection for M25 through M32, one block per picture. A row with that ImageName
    ''' and Stts = Yes means the checkbox is checked and shown; no such row means it is hidden and
    ''' unchecked. For example, if only the M27 row has Stts = Yes, CM27 is the only box that
    ''' appears.
    ''' </summary>
    Private Sub MercuryLine4_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Only whether a row exists matters here; the ID value is never read. Each block reads
            ' MyReader right after its own query, so the query-then-read order inside every block
            ' has to stay.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='M25'")
            If MyReader.Read = True Then
                CM25.Checked = True
                CM25.Visible = True
            Else
                CM25.Visible = False
                CM25.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='M26'")
            If MyReader.Read = True Then
                CM26.Checked = True
                CM26.Visible = True
            Else
                CM26.Visible = False
                CM26.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='M27'")
            If MyReader.Read = True Then
                CM27.Checked = True
                CM27.Visible = True
            Else
                CM27.Visible = False
                CM27.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='M28'")
            If MyReader.Read = True Then
                CM28.Checked = True
                CM28.Visible = True
            Else
                CM28.Visible = False
                CM28.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='M29'")
            If MyReader.Read = True Then
                CM29.Checked = True
                CM29.Visible = True
            Else
                CM29.Visible = False
                CM29.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='M30'")
            If MyReader.Read = True Then
                CM30.Checked = True
                CM30.Visible = True
            Else
                CM30.Visible = False
                CM30.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='M31'")
            If MyReader.Read = True Then
                CM31.Checked = True
                CM31.Visible = True
            Else
                CM31.Visible = False
                CM31.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='M32'")
            If MyReader.Read = True Then
                CM32.Checked = True
                CM32.Visible = True
            Else
                CM32.Visible = False
                CM32.Checked = False
            End If
            ' Setting both size limits to the current size stops the user from resizing the form.
            ' These lines run only when every query above succeeded; an exception skips them and
            ' leaves the form resizable.
            Me.MaximumSize = Me.Size
            Me.MinimumSize = Me.Size
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Each hover and leave pair switches the pointer to a hand over a picture and back to the
    ''' default when it leaves. The handler names do not follow the M numbers, so go by the Handles
    ''' clause.
    ''' </summary>
    Private Sub PictureBox1_MouseHover(ByVal sender As Object, ByVal e As EventArgs) Handles M25.MouseHover
        M25.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox1_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles M25.MouseLeave
        M25.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox2_MouseHover(ByVal sender As Object, ByVal e As EventArgs) Handles M26.MouseHover
        M26.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox2_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles M26.MouseLeave
        M26.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox3_MouseHover(ByVal sender As Object, ByVal e As EventArgs) Handles M27.MouseHover
        M27.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox3_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles M27.MouseLeave
        M27.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Here PictureBox7 serves M28, and PictureBox4 and PictureBox8 below serve M29 and M30; the
    ''' numbers in the names skip around.
    ''' </summary>
    Private Sub PictureBox7_MouseHover(ByVal sender As Object, ByVal e As EventArgs) Handles M28.MouseHover
        M28.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox7_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles M28.MouseLeave
        M28.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox4_MouseHover(ByVal sender As Object, ByVal e As EventArgs) Handles M29.MouseHover
        M29.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox4_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles M29.MouseLeave
        M29.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox8_MouseHover(ByVal sender As Object, ByVal e As EventArgs) Handles M30.MouseHover
        M30.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox8_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles M30.MouseLeave
        M30.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox5_MouseHover(ByVal sender As Object, ByVal e As EventArgs) Handles M31.MouseHover
        M31.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox5_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles M31.MouseLeave
        M31.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Last pair, for M32. The leave handler always sets Cursors.Default rather than restoring
    ''' whatever cursor the picture had before.
    ''' </summary>
    Private Sub PictureBox6_MouseHover(ByVal sender As Object, ByVal e As EventArgs) Handles M32.MouseHover
        M32.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox6_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles M32.MouseLeave
        M32.Cursor = Cursors.Default
    End Sub
    
    ''' <summary>
    ''' Selects M25 and shows its text. An unchecked CM25 is checked, shown and has its row set to
    ''' Yes; an already checked box skips the update, so repeated clicks write only once. The update
    ''' finds the row by ChkBoxName, while the load handler and the query below find it by
    ''' ImageName, so the row whose ChkBoxName is CM25 must carry ImageName M25 for the tick to
    ''' return on the next load.
    ''' </summary>
    Sub P17_Click(ByVal sender As Object, ByVal e As EventArgs) Handles M25.Click
        Try
            If CM25.Checked = False Then
                CM25.Checked = True
                CM25.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CM25'")
            End If
            ' Only one picture has the sunken Fixed3D border at a time: this one is set and the
            ' other seven are cleared, so the border marks the picture whose text is on display.
            M25.BorderStyle = BorderStyle.Fixed3D
            M26.BorderStyle = BorderStyle.None
            M27.BorderStyle = BorderStyle.None
            M28.BorderStyle = BorderStyle.None
            M29.BorderStyle = BorderStyle.None
            M30.BorderStyle = BorderStyle.None
            M31.BorderStyle = BorderStyle.None
            M32.BorderStyle = BorderStyle.None
            ' Both fields are emptied before the query. When no M25 row exists, the previous
            ' picture's text therefore does not remain under the new highlight.
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            ' Select * is used because the branch below needs either Heading and Desc or HeadingH
            ' and DescH. Only the first matching row is read.
            executereader("Select * From PalmMaster Where ImageName = 'M25'")
            If MyReader.Read = True Then
                ' The language is read from the rbEnglish radio button on the PalmMaster form at
                ' every click. Switching language there affects the next picture click, not text
                ' that is already shown.
                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish
                    RichTextBox1.Font = fntEnglish
                    ' Only the English heading gets the " :-" suffix: a Heading of Abc is shown as
                    ' "Abc :-".
                    lblHdng.Text = MyReader("Heading") & " :-"
                    RichTextBox1.Text = MyReader("Desc")
                Else
                    ' Hindi headings are shown exactly as stored, with no suffix, and both
                    ' controls switch to fntHindi before the Hindi text is assigned.
                    lblHdng.Font = fntHindi
                    RichTextBox1.Font = fntHindi
                    lblHdng.Text = (MyReader("HeadingH"))
                    RichTextBox1.Text = (MyReader("DescH"))
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' M26 counterpart of the M25 handler. Which picture is listed first among the border resets
    ''' makes no difference, because all seven are set to None.
    ''' </summary>
    Sub P18_Click(ByVal sender As Object, ByVal e As EventArgs) Handles M26.Click
        Try
            If CM26.Checked = False Then
                CM26.Checked = True
                CM26.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CM26'")
            End If
            M26.BorderStyle = BorderStyle.Fixed3D
            M25.BorderStyle = BorderStyle.None
            M27.BorderStyle = BorderStyle.None
            M28.BorderStyle = BorderStyle.None
            M29.BorderStyle = BorderStyle.None
            M30.BorderStyle = BorderStyle.None
            M31.BorderStyle = BorderStyle.None
            M32.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'M26'")
            If MyReader.Read = True Then
                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish
                    RichTextBox1.Font = fntEnglish
                    lblHdng.Text = MyReader("Heading") & " :-"
                    RichTextBox1.Text = MyReader("Desc")
                Else
                    lblHdng.Font = fntHindi
                    RichTextBox1.Font = fntHindi
                    lblHdng.Text = (MyReader("HeadingH"))
                    RichTextBox1.Text = (MyReader("DescH"))
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' M27 counterpart: it ticks CM27 and its row, highlights M27 alone and loads the M27 text. Any
    ''' change to these shared steps has to be made in all eight copies.
    ''' </summary>
    Sub P19_Click(ByVal sender As Object, ByVal e As EventArgs) Handles M27.Click
        Try
            If CM27.Checked = False Then
                CM27.Checked = True
                CM27.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CM27'")
            End If
            M27.BorderStyle = BorderStyle.Fixed3D
            M26.BorderStyle = BorderStyle.None
            M25.BorderStyle = BorderStyle.None
            M28.BorderStyle = BorderStyle.None
            M29.BorderStyle = BorderStyle.None
            M30.BorderStyle = BorderStyle.None
            M31.BorderStyle = BorderStyle.None
            M32.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'M27'")
            If MyReader.Read = True Then
                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish
                    RichTextBox1.Font = fntEnglish
                    lblHdng.Text = MyReader("Heading") & " :-"
                    RichTextBox1.Text = MyReader("Desc")
                Else
                    lblHdng.Font = fntHindi
                    RichTextBox1.Font = fntHindi
                    lblHdng.Text = (MyReader("HeadingH"))
                    RichTextBox1.Text = (MyReader("DescH"))
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' M28 counterpart. The P number in each handler's name is eight below the picture it serves;
    ''' for example, P20 handles M28.
    ''' </summary>
    Sub P20_Click(ByVal sender As Object, ByVal e As EventArgs) Handles M28.Click
        Try
            If CM28.Checked = False Then
                CM28.Checked = True
                CM28.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CM28'")
            End If
            M28.BorderStyle = BorderStyle.Fixed3D
            M26.BorderStyle = BorderStyle.None
            M27.BorderStyle = BorderStyle.None
            M25.BorderStyle = BorderStyle.None
            M29.BorderStyle = BorderStyle.None
            M30.BorderStyle = BorderStyle.None
            M31.BorderStyle = BorderStyle.None
            M32.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'M28'")
            If MyReader.Read = True Then
                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish
                    RichTextBox1.Font = fntEnglish
                    lblHdng.Text = MyReader("Heading") & " :-"
                    RichTextBox1.Text = MyReader("Desc")
                Else
                    lblHdng.Font = fntHindi
                    RichTextBox1.Font = fntHindi
                    lblHdng.Text = (MyReader("HeadingH"))
                    RichTextBox1.Text = (MyReader("DescH"))
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Handles M29. If the update throws, the message box appears and the border and text steps
    ''' after it are skipped, although CM29 has already been ticked on screen.
    ''' </summary>
    Sub P21_Click(ByVal sender As Object, ByVal e As EventArgs) Handles M29.Click
        Try
            If CM29.Checked = False Then
                CM29.Checked = True
                CM29.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CM29'")
            End If
            M29.BorderStyle = BorderStyle.Fixed3D
            M26.BorderStyle = BorderStyle.None
            M27.BorderStyle = BorderStyle.None
            M28.BorderStyle = BorderStyle.None
            M25.BorderStyle = BorderStyle.None
            M30.BorderStyle = BorderStyle.None
            M31.BorderStyle = BorderStyle.None
            M32.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'M29'")
            If MyReader.Read = True Then
                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish
                    RichTextBox1.Font = fntEnglish
                    lblHdng.Text = MyReader("Heading") & " :-"
                    RichTextBox1.Text = MyReader("Desc")
                Else
                    lblHdng.Font = fntHindi
                    RichTextBox1.Font = fntHindi
                    lblHdng.Text = (MyReader("HeadingH"))
                    RichTextBox1.Text = (MyReader("DescH"))
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Handles M30. When no row has ImageName M30, the picture is still highlighted, and the
    ''' heading and description stay blank.
    ''' </summary>
    Sub P22_Click(ByVal sender As Object, ByVal e As EventArgs) Handles M30.Click
        Try
            If CM30.Checked = False Then
                CM30.Checked = True
                CM30.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CM30'")
            End If
            M30.BorderStyle = BorderStyle.Fixed3D
            M26.BorderStyle = BorderStyle.None
            M27.BorderStyle = BorderStyle.None
            M28.BorderStyle = BorderStyle.None
            M29.BorderStyle = BorderStyle.None
            M25.BorderStyle = BorderStyle.None
            M31.BorderStyle = BorderStyle.None
            M32.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'M30'")
            If MyReader.Read = True Then
                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish
                    RichTextBox1.Font = fntEnglish
                    lblHdng.Text = MyReader("Heading") & " :-"
                    RichTextBox1.Text = MyReader("Desc")
                Else
                    lblHdng.Font = fntHindi
                    RichTextBox1.Font = fntHindi
                    lblHdng.Text = (MyReader("HeadingH"))
                    RichTextBox1.Text = (MyReader("DescH"))
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Handles M31 in the same order: check and store, highlight, clear, then load the text.
    ''' </summary>
    Sub P23_Click(ByVal sender As Object, ByVal e As EventArgs) Handles M31.Click
        Try
            If CM31.Checked = False Then
                CM31.Checked = True
                CM31.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CM31'")
            End If
            M31.BorderStyle = BorderStyle.Fixed3D
            M26.BorderStyle = BorderStyle.None
            M27.BorderStyle = BorderStyle.None
            M28.BorderStyle = BorderStyle.None
            M29.BorderStyle = BorderStyle.None
            M30.BorderStyle = BorderStyle.None
            M25.BorderStyle = BorderStyle.None
            M32.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'M31'")
            If MyReader.Read = True Then
                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish
                    RichTextBox1.Font = fntEnglish
                    lblHdng.Text = MyReader("Heading") & " :-"
                    RichTextBox1.Text = MyReader("Desc")
                Else
                    lblHdng.Font = fntHindi
                    RichTextBox1.Font = fntHindi
                    lblHdng.Text = (MyReader("HeadingH"))
                    RichTextBox1.Text = (MyReader("DescH"))
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Handles M32, the last of the eight. Its reset list clears M25 in the final slot in place of
    ''' M32.
    ''' </summary>
    Sub P24_Click(ByVal sender As Object, ByVal e As EventArgs) Handles M32.Click
        Try
            If CM32.Checked = False Then
                CM32.Checked = True
                CM32.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CM32'")
            End If
            M32.BorderStyle = BorderStyle.Fixed3D
            M26.BorderStyle = BorderStyle.None
            M27.BorderStyle = BorderStyle.None
            M28.BorderStyle = BorderStyle.None
            M29.BorderStyle = BorderStyle.None
            M30.BorderStyle = BorderStyle.None
            M31.BorderStyle = BorderStyle.None
            M25.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'M32'")
            If MyReader.Read = True Then
                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish
                    RichTextBox1.Font = fntEnglish
                    lblHdng.Text = MyReader("Heading") & " :-"
                    RichTextBox1.Text = MyReader("Desc")
                Else
                    lblHdng.Font = fntHindi
                    RichTextBox1.Font = fntHindi
                    lblHdng.Text = (MyReader("HeadingH"))
                    RichTextBox1.Text = (MyReader("DescH"))
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Asks for confirmation before leaving. Yes sets Stts to No for every row whose ImageName
    ''' matches the pattern 'M%', which covers any name beginning with M, not just M25 to M32, and
    ''' then closes the form. No returns with the form open and every stored selection unchanged.
    ''' </summary>
    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        Try
            Dim answer As String
            answer = MsgBox("If You Close This Page, All Selected Mercury Lines Will Be Cancelled. Do You Wish To Exit This Page ?", MsgBoxStyle.YesNo)
            ' The reset runs before Me.Close, so if the update throws, the message is shown and
            ' the form stays open.
            If answer = vbYes Then
                executereader("update PalmMaster Set Stts=No Where ImageName like 'M%'")
                Me.Close()
            ElseIf answer = vbNo Then
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Clicking a visible checkbox deselects its picture. The box ends hidden and unchecked,
    ''' whatever state the click toggled it to, and the heading and description are cleared even
    ''' when they belong to another picture. M25 loses its border, and the row whose ChkBoxName is
    ''' CM25 is set to No. A hidden box cannot be clicked, so the only way to select again is to
    ''' click M25.
    ''' </summary>
    Private Sub CM25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CM25.Click
        Try
            CM25.Visible = False
            CM25.Checked = False
            lblHdng.Text = ""
            M25.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CM25'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same deselection for CM26 and M26. The screen changes before the database call, so if the
    ''' update fails, the box is hidden while the row stays Yes, and the next load shows it again.
    ''' </summary>
    Private Sub CM26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CM26.Click
        Try
            CM26.Visible = False
            CM26.Checked = False
            lblHdng.Text = ""
            M26.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CM26'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Deselects M27 and writes No to the row whose ChkBoxName is CM27.
    ''' </summary>
    Private Sub CM27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CM27.Click
        Try
            CM27.Visible = False
            CM27.Checked = False
            lblHdng.Text = ""
            M27.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CM27'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Deselects M28. Other pictures keep their borders, so if one of them was highlighted, it
    ''' stays highlighted while the text area is cleared.
    ''' </summary>
    Private Sub CM28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CM28.Click
        Try
            CM28.Visible = False
            CM28.Checked = False
            lblHdng.Text = ""
            M28.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CM28'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Deselects M29 and stores No for CM29, following the same order as the boxes above.
    ''' </summary>
    Private Sub CM29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CM29.Click
        Try
            CM29.Visible = False
            CM29.Checked = False
            lblHdng.Text = ""
            M29.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CM29'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Deselects M30. Clicking M30 afterwards ticks CM30 again and sets the row back to Yes.
    ''' </summary>
    Private Sub CM30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CM30.Click
        Try
            CM30.Visible = False
            CM30.Checked = False
            lblHdng.Text = ""
            M30.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CM30'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Deselects M31. The update is keyed on ChkBoxName CM31, in the same way that the matching
    ''' picture handler sets it to Yes.
    ''' </summary>
    Private Sub CM31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CM31.Click
        Try
            CM31.Visible = False
            CM31.Checked = False
            lblHdng.Text = ""
            M31.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CM31'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Deselects M32, the last of the eight checkbox handlers, and stores No for CM32.
    ''' </summary>
    Private Sub CM32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CM32.Click
        Try
            CM32.Visible = False
            CM32.Checked = False
            lblHdng.Text = ""
            M32.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CM32'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub


End Class
