''' <summary>
''' Lets the user pick up to eight pictures, R1 to R8, each paired with a checkbox CR1 to CR8, and
''' keeps each pick in the PalmMaster table's Stts column so it survives closing and reopening the
''' form. On load, each picture's checkbox is shown only if its row is already marked. Clicking a
''' picture marks it, gives it a 3D border and shows its heading and description in English or
''' Hindi. Clicking a checkbox unmarks that picture. Every query goes through executereader, and the
''' code reads its rows from the shared MyReader right after each call.
''' </summary>
Public Class MarsLine1

    ''' <summary>
    ''' Opens SunLine6 as an MDI child of the PalmMaster form and brings it to the front. This form
    ''' stays open, so its selections and border states are kept. Any error, such as a disposed
    ''' child form, is shown in a message box instead of being thrown.
    ''' </summary>
    Private Sub BtnPrv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrv.Click
        Try
            SunLine6.MdiParent = PalmMaster
            SunLine6.Show()
            SunLine6.Focus()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub



    ''' <summary>
    ''' Same as the previous-button handler, but opens MercuryLine1 as the next MDI child. Stored
    ''' selections are not changed.
    ''' </summary>
    Private Sub btnNxt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNxt.Click
        Try
            MercuryLine1.MdiParent = PalmMaster
            MercuryLine1.Show()
            MercuryLine1.Focus()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the checkbox state from the database, so selections made earlier come back when the
    ''' form is opened again. Each of the eight blocks asks whether a row for that picture has Stts
    ''' = Yes. For example, if only the rows for R3 and R7 are marked, only CR3 and CR7 end up
    ''' checked and visible, and the other six are hidden.
    ''' </summary>
    Private Sub MarsLine1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            ' The lookup uses ImageName, while the click handlers write using ChkBoxName. A
            ' picture's state only round-trips if the row with ImageName 'R1' is also the row with
            ' ChkBoxName 'CR1', and so on for each pair.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='R1'")
            ' Read is true when at least one matching row exists. Only the fact that a row exists
            ' is used, not the ID value itself.
            If MyReader.Read Then
                CR1.Checked = True
                CR1.Visible = True
            Else
                CR1.Visible = False
                CR1.Checked = False
            End If
            ' Same check for R2. A hidden checkbox is also unchecked, so Checked and Visible
            ' always agree after loading.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='R2'")
            If MyReader.Read Then
                CR2.Checked = True
                CR2.Visible = True
            Else
                CR2.Visible = False
                CR2.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='R3'")
            If MyReader.Read Then
                CR3.Checked = True
                CR3.Visible = True
            Else
                CR3.Visible = False
                CR3.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='R4'")
            If MyReader.Read Then
                CR4.Checked = True
                CR4.Visible = True
            Else
                CR4.Visible = False
                CR4.Checked = False
            End If
            ' Each block replaces the result of the previous executereader call before MyReader is
            ' read again, so the blocks must stay one after the other.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='R5'")
            If MyReader.Read Then
                CR5.Checked = True
                CR5.Visible = True
            Else
                CR5.Visible = False
                CR5.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='R6'")
            If MyReader.Read Then
                CR6.Checked = True
                CR6.Visible = True
            Else
                CR6.Visible = False
                CR6.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='R7'")
            If MyReader.Read Then
                CR7.Checked = True
                CR7.Visible = True
            Else
                CR7.Visible = False
                CR7.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='R8'")
            If MyReader.Read Then
                CR8.Checked = True
                CR8.Visible = True
            Else
                CR8.Visible = False
                CR8.Checked = False
            End If
            ' Sets both size limits to the current size, so the form cannot be resized. These
            ' lines come after the eight queries, so if any query throws, the size lock is skipped
            ' along with the rest of the block.
            Me.MaximumSize = Me.Size
            Me.MinimumSize = Me.Size
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The hover handlers switch to the hand cursor to show that a picture can be clicked. The
    ''' leave handlers restore the default cursor. The Handles clause decides which picture each
    ''' method serves; the PictureBox number in the method name does not.
    ''' </summary>
    Private Sub PictureBox1_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles R1.MouseHover
        R1.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles R1.MouseLeave
        R1.Cursor = Cursors.Default
    End Sub


    ''' <summary>
    ''' Hand cursor for R2.
    ''' </summary>
    Private Sub PictureBox2_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles R2.MouseHover
        R2.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles R2.MouseLeave
        R2.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox3_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles R3.MouseHover
        R3.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles R3.MouseLeave
        R3.Cursor = Cursors.Default
    End Sub
    ''' <summary>
    ''' Although it is named PictureBox7, this pair serves R4.
    ''' </summary>
    Private Sub PictureBox7_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles R4.MouseHover
        R4.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox7_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles R4.MouseLeave
        R4.Cursor = Cursors.Default
    End Sub
    ''' <summary>
    ''' Named PictureBox4, but serves R5.
    ''' </summary>
    Private Sub PictureBox4_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles R5.MouseHover
        R5.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles R5.MouseLeave
        R5.Cursor = Cursors.Default
    End Sub
    ''' <summary>
    ''' Named PictureBox8, but serves R6.
    ''' </summary>
    Private Sub PictureBox8_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles R6.MouseHover
        R6.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox8_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles R6.MouseLeave
        R6.Cursor = Cursors.Default
    End Sub
    ''' <summary>
    ''' Named PictureBox5, but serves R7.
    ''' </summary>
    Private Sub PictureBox5_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles R7.MouseHover
        R7.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox5_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles R7.MouseLeave
        R7.Cursor = Cursors.Default
    End Sub
    ''' <summary>
    ''' Named PictureBox6, but serves R8.
    ''' </summary>
    Private Sub PictureBox6_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles R8.MouseHover
        R8.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox6_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles R8.MouseLeave
        R8.Cursor = Cursors.Default
    End Sub
    ''' <summary>
    ''' Selecting R1 does three things in order: it stores the selection, it highlights R1 alone,
    ''' and it loads R1's text. R2 to R8 each have a handler of the same shape that differs only in
    ''' the index.
    ''' </summary>
    Public Sub P17_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles R1.Click
        Try
            ' The update runs only on the first click, while CR1 is unchecked. Later clicks on an
            ' already selected picture just redisplay its text without writing again.
            If CR1.Checked <> True Then
                CR1.Checked = True
                CR1.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CR1'")
            End If
            ' The clicked picture gets Fixed3D and all seven others get None. So at most one
            ' picture shows a border, and it marks which text is on display.
            R1.BorderStyle = BorderStyle.Fixed3D
            R2.BorderStyle = BorderStyle.None
            R3.BorderStyle = BorderStyle.None
            R4.BorderStyle = BorderStyle.None
            R5.BorderStyle = BorderStyle.None
            R6.BorderStyle = BorderStyle.None
            R7.BorderStyle = BorderStyle.None
            R8.BorderStyle = BorderStyle.None
            ' The fields are cleared before the lookup. If no row has ImageName 'R1', they stay
            ' empty instead of keeping the previous picture's text.
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'R1'")
            If MyReader.Read Then
                ' The language comes from the rbEnglish radio button on the PalmMaster form, read
                ' at click time. After a language switch, the shown text only changes when a
                ' picture is clicked again.
                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish
                    RichTextBox1.Font = fntEnglish
                    ' The English heading gets " :-" appended, and the Hindi heading is shown as
                    ' stored. For example, a Heading of "Luck" is displayed as "Luck :-".
                    lblHdng.Text = MyReader.Item("Heading") & " :-"
                    RichTextBox1.Text = MyReader.Item("Desc")
                Else
                    lblHdng.Font = fntHindi
                    RichTextBox1.Font = fntHindi
                    lblHdng.Text = MyReader.Item("HeadingH")
                    RichTextBox1.Text = MyReader.Item("DescH")
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub



    ''' <summary>
    ''' Selection handler for R2, with the same order of steps as R1's: store, highlight, display.
    ''' </summary>
    Public Sub P18_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles R2.Click
        Try
            If CR2.Checked <> True Then
                CR2.Checked = True
                CR2.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CR2'")
            End If
            ' R2 becomes the only bordered picture. The same eight assignments appear in every
            ' handler, just in a different order.
            R2.BorderStyle = BorderStyle.Fixed3D
            R1.BorderStyle = BorderStyle.None
            R3.BorderStyle = BorderStyle.None
            R4.BorderStyle = BorderStyle.None
            R5.BorderStyle = BorderStyle.None
            R6.BorderStyle = BorderStyle.None
            R7.BorderStyle = BorderStyle.None
            R8.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'R2'")
            If MyReader.Read Then
                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish
                    RichTextBox1.Font = fntEnglish
                    lblHdng.Text = MyReader.Item("Heading") & " :-"
                    RichTextBox1.Text = MyReader.Item("Desc")
                Else
                    lblHdng.Font = fntHindi
                    RichTextBox1.Font = fntHindi
                    lblHdng.Text = MyReader.Item("HeadingH")
                    RichTextBox1.Text = MyReader.Item("DescH")
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Selection handler for R3. The update is keyed by ChkBoxName 'CR3', and the read is keyed by
    ''' ImageName 'R3'.
    ''' </summary>
    Public Sub P19_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles R3.Click
        Try
            If CR3.Checked <> True Then
                CR3.Checked = True
                CR3.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CR3'")
            End If
            R3.BorderStyle = BorderStyle.Fixed3D
            R2.BorderStyle = BorderStyle.None
            R1.BorderStyle = BorderStyle.None
            R4.BorderStyle = BorderStyle.None
            R5.BorderStyle = BorderStyle.None
            R6.BorderStyle = BorderStyle.None
            R7.BorderStyle = BorderStyle.None
            R8.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'R3'")
            If MyReader.Read Then
                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish
                    RichTextBox1.Font = fntEnglish
                    lblHdng.Text = MyReader.Item("Heading") & " :-"
                    RichTextBox1.Text = MyReader.Item("Desc")
                Else
                    lblHdng.Font = fntHindi
                    RichTextBox1.Font = fntHindi
                    lblHdng.Text = MyReader.Item("HeadingH")
                    RichTextBox1.Text = MyReader.Item("DescH")
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Selection handler for R4. The checkbox is made visible here, which is the only way to bring
    ''' it back after CR4 hid it, apart from reloading the form.
    ''' </summary>
    Public Sub P20_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles R4.Click
        Try
            If CR4.Checked <> True Then
                CR4.Checked = True
                CR4.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CR4'")
            End If
            R4.BorderStyle = BorderStyle.Fixed3D
            R2.BorderStyle = BorderStyle.None
            R3.BorderStyle = BorderStyle.None
            R1.BorderStyle = BorderStyle.None
            R5.BorderStyle = BorderStyle.None
            R6.BorderStyle = BorderStyle.None
            R7.BorderStyle = BorderStyle.None
            R8.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'R4'")
            If MyReader.Read Then
                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish
                    RichTextBox1.Font = fntEnglish
                    lblHdng.Text = MyReader.Item("Heading") & " :-"
                    RichTextBox1.Text = MyReader.Item("Desc")
                Else
                    lblHdng.Font = fntHindi
                    RichTextBox1.Font = fntHindi
                    lblHdng.Text = MyReader.Item("HeadingH")
                    RichTextBox1.Text = MyReader.Item("DescH")
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Selection handler for R5. The Hindi branch reads HeadingH and DescH, and the English branch
    ''' reads Heading and Desc.
    ''' </summary>
    Public Sub P21_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles R5.Click
        Try
            If CR5.Checked <> True Then
                CR5.Checked = True
                CR5.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CR5'")
            End If
            R5.BorderStyle = BorderStyle.Fixed3D
            R2.BorderStyle = BorderStyle.None
            R3.BorderStyle = BorderStyle.None
            R4.BorderStyle = BorderStyle.None
            R1.BorderStyle = BorderStyle.None
            R6.BorderStyle = BorderStyle.None
            R7.BorderStyle = BorderStyle.None
            R8.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'R5'")
            If MyReader.Read Then
                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish
                    RichTextBox1.Font = fntEnglish
                    lblHdng.Text = MyReader.Item("Heading") & " :-"
                    RichTextBox1.Text = MyReader.Item("Desc")
                Else
                    lblHdng.Font = fntHindi
                    RichTextBox1.Font = fntHindi
                    lblHdng.Text = MyReader.Item("HeadingH")
                    RichTextBox1.Text = MyReader.Item("DescH")
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Selection handler for R6. If no row matches, the update has still run and the border has
    ''' still moved, but the text fields stay blank.
    ''' </summary>
    Public Sub P22_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles R6.Click
        Try
            If CR6.Checked <> True Then
                CR6.Checked = True
                CR6.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CR6'")
            End If
            R6.BorderStyle = BorderStyle.Fixed3D
            R2.BorderStyle = BorderStyle.None
            R3.BorderStyle = BorderStyle.None
            R4.BorderStyle = BorderStyle.None
            R5.BorderStyle = BorderStyle.None
            R1.BorderStyle = BorderStyle.None
            R7.BorderStyle = BorderStyle.None
            R8.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'R6'")
            If MyReader.Read Then
                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish
                    RichTextBox1.Font = fntEnglish
                    lblHdng.Text = MyReader.Item("Heading") & " :-"
                    RichTextBox1.Text = MyReader.Item("Desc")
                Else
                    lblHdng.Font = fntHindi
                    RichTextBox1.Font = fntHindi
                    lblHdng.Text = MyReader.Item("HeadingH")
                    RichTextBox1.Text = MyReader.Item("DescH")
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Selection handler for R7. Any exception is shown as a message box after the steps that
    ''' already ran, so a failed lookup can leave CR7 checked with no text shown.
    ''' </summary>
    Public Sub P23_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles R7.Click
        Try
            If CR7.Checked <> True Then
                CR7.Checked = True
                CR7.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CR7'")
            End If
            R7.BorderStyle = BorderStyle.Fixed3D
            R2.BorderStyle = BorderStyle.None
            R3.BorderStyle = BorderStyle.None
            R4.BorderStyle = BorderStyle.None
            R5.BorderStyle = BorderStyle.None
            R6.BorderStyle = BorderStyle.None
            R1.BorderStyle = BorderStyle.None
            R8.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'R7'")
            If MyReader.Read Then
                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish
                    RichTextBox1.Font = fntEnglish
                    lblHdng.Text = MyReader.Item("Heading") & " :-"
                    RichTextBox1.Text = MyReader.Item("Desc")
                Else
                    lblHdng.Font = fntHindi
                    RichTextBox1.Font = fntHindi
                    lblHdng.Text = MyReader.Item("HeadingH")
                    RichTextBox1.Text = MyReader.Item("DescH")
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Selection handler for R8, the last of the eight. It follows the same pattern as the others.
    ''' </summary>
    Public Sub P24_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles R8.Click
        Try
            If CR8.Checked <> True Then
                CR8.Checked = True
                CR8.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CR8'")
            End If
            R8.BorderStyle = BorderStyle.Fixed3D
            R2.BorderStyle = BorderStyle.None
            R3.BorderStyle = BorderStyle.None
            R4.BorderStyle = BorderStyle.None
            R5.BorderStyle = BorderStyle.None
            R6.BorderStyle = BorderStyle.None
            R7.BorderStyle = BorderStyle.None
            R1.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'R8'")
            If MyReader.Read Then
                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish
                    RichTextBox1.Font = fntEnglish
                    lblHdng.Text = MyReader.Item("Heading") & " :-"
                    RichTextBox1.Text = MyReader.Item("Desc")
                Else
                    lblHdng.Font = fntHindi
                    RichTextBox1.Font = fntHindi
                    lblHdng.Text = MyReader.Item("HeadingH")
                    RichTextBox1.Text = MyReader.Item("DescH")
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Closing through this button cancels every stored selection, after the user confirms.
    ''' </summary>
    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        Try
            Dim answer As String = MsgBox("If You Close This Page, All Selected Mars Lines Will Be Cancelled. Do You Wish To Exit This Page ?", MsgBoxStyle.YesNo)
            If answer = vbYes Then
                ' LIKE 'R%' clears Stts on every row whose ImageName starts with R, not just R1 to
                ' R8. The next load therefore shows no checkboxes. The update runs before Close,
                ' so the reset has happened by the time the form goes away.
                executereader("update PalmMaster Set Stts=No Where ImageName like 'R%'")
                Me.Close()
            ElseIf answer = vbNo Then
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Clicking CR1 unmarks R1: it hides and unchecks the box, removes R1's border and stores Stts
    ''' = No. The shared heading and description are cleared even when another picture's text is on
    ''' display. For example, viewing R2 and clicking CR1 blanks the text while R2 keeps its border.
    ''' </summary>
    Private Sub CR1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CR1.Click
        Try
            CR1.Visible = False
            CR1.Checked = False
            lblHdng.Text = ""
            R1.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            ' This update uses ChkBoxName, which matches how the R1 click handler set the flag.
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CR1'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Unmarks R2 the same way. Only R2's border is cleared; any other bordered picture keeps its
    ''' border.
    ''' </summary>
    Private Sub CR2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CR2.Click
        Try
            CR2.Visible = False
            CR2.Checked = False
            lblHdng.Text = ""
            R2.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CR2'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Unmarks R3. After this, CR3 is hidden until R3 is clicked again or the form reloads with R3
    ''' marked.
    ''' </summary>
    Private Sub CR3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CR3.Click
        Try
            CR3.Visible = False
            CR3.Checked = False
            lblHdng.Text = ""
            R3.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CR3'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Unmarks R4 and stores Stts = No for the row whose ChkBoxName is 'CR4'.
    ''' </summary>
    Private Sub CR4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CR4.Click
        Try
            CR4.Visible = False
            CR4.Checked = False
            lblHdng.Text = ""
            R4.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CR4'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Unmarks R5. The screen is updated before the database write, so a failed update leaves CR5
    ''' hidden while the row is still marked.
    ''' </summary>
    Private Sub CR5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CR5.Click
        Try
            CR5.Visible = False
            CR5.Checked = False
            lblHdng.Text = ""
            R5.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CR5'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Unmarks R6. The text fields are cleared here, but their fonts stay as last set.
    ''' </summary>
    Private Sub CR6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CR6.Click
        Try
            CR6.Visible = False
            CR6.Checked = False
            lblHdng.Text = ""
            R6.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CR6'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Unmarks R7 and clears R7's border and the shared text.
    ''' </summary>
    Private Sub CR7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CR7.Click
        Try
            CR7.Visible = False
            CR7.Checked = False
            lblHdng.Text = ""
            R7.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CR7'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Unmarks R8, the last of the eight checkbox handlers.
    ''' </summary>
    Private Sub CR8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CR8.Click
        Try
            CR8.Visible = False
            CR8.Checked = False
            lblHdng.Text = ""
            R8.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CR8'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
