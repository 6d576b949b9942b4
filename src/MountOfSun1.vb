''' <summary>
''' Shows eight clickable items, A1 to A8, each with a companion checkbox, CA1 to CA8, and stores
''' each item's selected state in the Stts column of the PalmMaster table. On load, each checkbox is
''' shown and ticked only when its row already has Stts = Yes, so selections survive leaving and
''' reopening the form. Clicking an item marks it selected, writes Stts=yes, gives it the only 3D
''' border and loads its heading and description in the language chosen on the PalmMaster form.
''' Clicking a checkbox undoes one selection, and Close undoes all of them after confirmation. Every
''' query goes through the shared executereader helper, and each handler then reads its result from
''' MyReader.
''' </summary>
Public Class MountOfSun1

    ''' <summary>
    ''' Opens MountOfSaturn2 as a child of the PalmMaster MDI window. Unlike the Next button, it
    ''' leaves this form open, so both forms stay in the parent window.
    ''' </summary>
    Private Sub BtnPrv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrv.Click
        Try
            MountOfSaturn2.MdiParent = PalmMaster
            MountOfSaturn2.Show()
            MountOfSaturn2.Focus()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Moves forward to MountOfSun2 in the same MDI parent, then closes this form. Selections are
    ''' already stored in the table, so closing here keeps them; only the Close button resets them.
    ''' </summary>
    Private Sub btnNxt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNxt.Click
        Try
            MountOfSun2.MdiParent = PalmMaster
            MountOfSun2.Show()
            MountOfSun2.Focus()
            ' Closing comes after Show and Focus so the next form is already displayed when this
            ' one goes away. If Show throws, the Catch skips this line and this form stays open.
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Restores the on-screen state from the database: for each of the eight items, a matching row
    ''' with Stts = Yes makes its checkbox visible and ticked, and otherwise hides and clears it.
    ''' </summary>
    Private Sub MountOfSun1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            'CA1 = Checkbox
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='A1'")
            ' A row exists only if this item was selected earlier and not cancelled. For example,
            ' if A1 was clicked in an earlier session and Close was never confirmed, this Read
            ' succeeds and CA1 appears ticked.
            If MyReader.Read Then
                CA1.Checked = True
                CA1.Visible = True
            Else
                CA1.Visible = False
                CA1.Checked = False
            End If
            'CA2 = Checkbox
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='A2'")
            ' Same check for A2. Each block relies on the executereader call just above it to
            ' leave that query's result in MyReader.
            If MyReader.Read Then
                CA2.Checked = True
                CA2.Visible = True
            Else
                CA2.Visible = False
                CA2.Checked = False
            End If
            'CA3 = Checkbox
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='A3'")
            ' Same check for A3. The load query matches by ImageName, while the click handlers
            ' update by ChkBoxName, so the two stay in step only when the A3 row also carries
            ' ChkBoxName CA3.
            If MyReader.Read Then
                CA3.Checked = True
                CA3.Visible = True
            Else
                CA3.Visible = False
                CA3.Checked = False
            End If
            'CA4 = Checkbox
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='A4'")
            ' Same check for A4.
            If MyReader.Read Then
                CA4.Checked = True
                CA4.Visible = True
            Else
                CA4.Visible = False
                CA4.Checked = False
            End If
            'CA5 = Checkbox
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='A5'")
            ' Same check for A5.
            If MyReader.Read Then
                CA5.Checked = True
                CA5.Visible = True
            Else
                CA5.Visible = False
                CA5.Checked = False
            End If
            'CA6 = Checkbox
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='A6'")
            ' Same check for A6.
            If MyReader.Read Then
                CA6.Checked = True
                CA6.Visible = True
            Else
                CA6.Visible = False
                CA6.Checked = False
            End If
            'CA7 = Checkbox
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='A7'")
            ' Same check for A7.
            If MyReader.Read Then
                CA7.Checked = True
                CA7.Visible = True
            Else
                CA7.Visible = False
                CA7.Checked = False
            End If
            'CA8 = Checkbox
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='A8'")
            ' Same check for A8.
            If MyReader.Read Then
                CA8.Checked = True
                CA8.Visible = True
            Else
                CA8.Visible = False
                CA8.Checked = False
            End If

            ' Setting the maximum and minimum size to the current size stops the user from
            ' resizing the form. If any earlier query throws, the Catch skips this, and the later
            ' checkboxes keep their designer state as well.
            Me.MaximumSize = Me.Size
            Me.MinimumSize = Me.Size
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' MouseHover fires only after the pointer rests briefly on A1, so the hand cursor shows after
    ''' a short pause, not at once on entry.
    ''' </summary>
    Private Sub PictureBox1_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles A1.MouseHover
        A1.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' Returns the cursor to normal when the pointer leaves A1. The seven handler pairs below do
    ''' the same for A2 to A8.
    ''' </summary>
    Private Sub PictureBox1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles A1.MouseLeave
        A1.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Hand cursor for A2 after a pause.
    ''' </summary>
    Private Sub PictureBox2_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles A2.MouseHover
        A2.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles A2.MouseLeave
        A2.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Hand cursor for A3 after a pause.
    ''' </summary>
    Private Sub PictureBox3_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles A3.MouseHover
        A3.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles A3.MouseLeave
        A3.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Hand cursor for A4, whatever the handler's own name suggests.
    ''' </summary>
    Private Sub PictureBox7_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles A4.MouseHover
        A4.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox7_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles A4.MouseLeave
        A4.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Hand cursor for A5.
    ''' </summary>
    Private Sub PictureBox4_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles A5.MouseHover
        A5.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles A5.MouseLeave
        A5.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Hand cursor for A6.
    ''' </summary>
    Private Sub PictureBox8_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles A6.MouseHover
        A6.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox8_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles A6.MouseLeave
        A6.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Hand cursor for A7.
    ''' </summary>
    Private Sub PictureBox5_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles A7.MouseHover
        A7.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox5_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles A7.MouseLeave
        A7.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Hand cursor for A8.
    ''' </summary>
    Private Sub PictureBox6_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles A8.MouseHover
        A8.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox6_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles A8.MouseLeave
        A8.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Selects A1 and shows its text. The steps run in a fixed order: mark it selected, highlight
    ''' it, clear the old text, then load the new text. The handlers for A2 to A8 follow the same
    ''' pattern.
    ''' </summary>
    Public Sub P17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A1.Click
        Try
            ' The update runs only on the first click. Clicking an item that is already ticked
            ' skips the write and only refreshes the display.
            If CA1.Checked = False Then
                CA1.Checked = True
                CA1.Visible = True
                ' Stores the selection so the load handler shows CA1 ticked the next time this
                ' form opens.
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CA1'")
            End If
            ' Exactly one item carries the 3D border at a time. Every other item is set to None
            ' here, whichever one had the border before.
            A1.BorderStyle = BorderStyle.Fixed3D
            A2.BorderStyle = BorderStyle.None
            A3.BorderStyle = BorderStyle.None
            A4.BorderStyle = BorderStyle.None
            A5.BorderStyle = BorderStyle.None
            A6.BorderStyle = BorderStyle.None
            A7.BorderStyle = BorderStyle.None
            A8.BorderStyle = BorderStyle.None
            ' The heading and description are cleared first, so if no row matches A1 below, both
            ' stay empty and the previous item's text is gone.
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            ' Only the first matching row is used. Further rows with ImageName A1 are ignored.
            executereader("Select * From PalmMaster Where ImageName = 'A1'")
            If MyReader.Read = True Then
                ' The language radio button on the PalmMaster form is read at click time.
                ' Switching the language changes nothing until the next item click.
                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish
                    RichTextBox1.Font = fntEnglish
                    ' The English heading gets a " :-" suffix. For example, a Heading of "Sun"
                    ' shows as "Sun :-". The other-language heading is shown without it.
                    lblHdng.Text = MyReader.Item("Heading") & " :-"
                    RichTextBox1.Text = MyReader.Item("Desc")
                Else
                    ' The other-language branch switches both controls to fntHindi and reads the
                    ' HeadingH and DescH columns instead.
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
    ''' Same flow as the A1 handler, for A2 and checkbox CA2.
    ''' </summary>
    Public Sub P18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A2.Click
        Try
            If CA2.Checked = False Then
                CA2.Checked = True
                CA2.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CA2'")
            End If
            ' A2 gets the only 3D border.
            A2.BorderStyle = BorderStyle.Fixed3D
            A1.BorderStyle = BorderStyle.None
            A3.BorderStyle = BorderStyle.None
            A4.BorderStyle = BorderStyle.None
            A5.BorderStyle = BorderStyle.None
            A6.BorderStyle = BorderStyle.None
            A7.BorderStyle = BorderStyle.None
            A8.BorderStyle = BorderStyle.None

            lblHdng.Text = ""
            RichTextBox1.Text = ""
            ' Loads A2's text. If no row matches, the cleared text stays empty.
            executereader("Select * From PalmMaster Where ImageName = 'A2'")
            If MyReader.Read = True Then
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
    ''' Same flow, for A3 and CA3.
    ''' </summary>
    Public Sub P19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A3.Click
        Try
            If CA3.Checked = False Then
                CA3.Checked = True
                CA3.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CA3'")
            End If
            A3.BorderStyle = BorderStyle.Fixed3D
            A2.BorderStyle = BorderStyle.None
            A1.BorderStyle = BorderStyle.None
            A4.BorderStyle = BorderStyle.None
            A5.BorderStyle = BorderStyle.None
            A6.BorderStyle = BorderStyle.None
            A7.BorderStyle = BorderStyle.None
            A8.BorderStyle = BorderStyle.None

            lblHdng.Text = ""
            RichTextBox1.Text = ""
            ' Loads A3's row.
            executereader("Select * From PalmMaster Where ImageName = 'A3'")
            If MyReader.Read = True Then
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
    ''' Same flow, for A4 and CA4.
    ''' </summary>
    Public Sub P20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A4.Click
        Try
            If CA4.Checked = False Then
                CA4.Checked = True
                CA4.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CA4'")
            End If
            A4.BorderStyle = BorderStyle.Fixed3D
            A2.BorderStyle = BorderStyle.None
            A3.BorderStyle = BorderStyle.None
            A1.BorderStyle = BorderStyle.None
            A5.BorderStyle = BorderStyle.None
            A6.BorderStyle = BorderStyle.None
            A7.BorderStyle = BorderStyle.None
            A8.BorderStyle = BorderStyle.None

            lblHdng.Text = ""
            RichTextBox1.Text = ""
            ' Loads A4's row.
            executereader("Select * From PalmMaster Where ImageName = 'A4'")
            If MyReader.Read = True Then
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
    ''' Same flow, for A5 and CA5.
    ''' </summary>
    Public Sub P21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A5.Click
        Try
            If CA5.Checked = False Then
                CA5.Checked = True
                CA5.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CA5'")
            End If
            A5.BorderStyle = BorderStyle.Fixed3D
            A2.BorderStyle = BorderStyle.None
            A3.BorderStyle = BorderStyle.None
            A4.BorderStyle = BorderStyle.None
            A1.BorderStyle = BorderStyle.None
            A6.BorderStyle = BorderStyle.None
            A7.BorderStyle = BorderStyle.None
            A8.BorderStyle = BorderStyle.None

            lblHdng.Text = ""
            RichTextBox1.Text = ""
            ' Loads A5's row.
            executereader("Select * From PalmMaster Where ImageName = 'A5'")
            If MyReader.Read = True Then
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
    ''' Same flow, for A6 and CA6.
    ''' </summary>
    Public Sub P22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A6.Click
        Try
            If CA6.Checked = False Then
                CA6.Checked = True
                CA6.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CA6'")
            End If
            A6.BorderStyle = BorderStyle.Fixed3D
            A2.BorderStyle = BorderStyle.None
            A3.BorderStyle = BorderStyle.None
            A4.BorderStyle = BorderStyle.None
            A5.BorderStyle = BorderStyle.None
            A1.BorderStyle = BorderStyle.None
            A7.BorderStyle = BorderStyle.None
            A8.BorderStyle = BorderStyle.None

            lblHdng.Text = ""
            RichTextBox1.Text = ""
            ' Loads A6's row.
            executereader("Select * From PalmMaster Where ImageName = 'A6'")
            If MyReader.Read = True Then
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
    ''' Same flow, for A7 and CA7.
    ''' </summary>
    Public Sub P23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A7.Click
        Try
            If CA7.Checked = False Then
                CA7.Checked = True
                CA7.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CA7'")
            End If
            A7.BorderStyle = BorderStyle.Fixed3D
            A2.BorderStyle = BorderStyle.None
            A3.BorderStyle = BorderStyle.None
            A4.BorderStyle = BorderStyle.None
            A5.BorderStyle = BorderStyle.None
            A6.BorderStyle = BorderStyle.None
            A1.BorderStyle = BorderStyle.None
            A8.BorderStyle = BorderStyle.None

            lblHdng.Text = ""
            RichTextBox1.Text = ""
            ' Loads A7's row.
            executereader("Select * From PalmMaster Where ImageName = 'A7'")
            If MyReader.Read = True Then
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
    ''' Same flow, for A8 and CA8.
    ''' </summary>
    Public Sub P24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A8.Click
        Try
            If CA8.Checked = False Then
                CA8.Checked = True
                CA8.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CA8'")
            End If
            A8.BorderStyle = BorderStyle.Fixed3D
            A2.BorderStyle = BorderStyle.None
            A3.BorderStyle = BorderStyle.None
            A4.BorderStyle = BorderStyle.None
            A5.BorderStyle = BorderStyle.None
            A6.BorderStyle = BorderStyle.None
            A7.BorderStyle = BorderStyle.None
            A1.BorderStyle = BorderStyle.None

            lblHdng.Text = ""
            RichTextBox1.Text = ""
            ' Loads A8's row.
            executereader("Select * From PalmMaster Where ImageName = 'A8'")
            If MyReader.Read = True Then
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
    ''' Asks for confirmation, then cancels every selection on this form and closes it. If the user
    ''' declines, nothing changes.
    ''' </summary>
    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        Try
            ' A YesNo box can only return Yes or No, so one of the two branches below always runs.
            Dim answer As String = MsgBox("If You Close This Page, All Selected Mount Of Sun Will Be Cancelled. Do You Wish To Exit This Page ?", MsgBoxStyle.YesNo)
            If answer = vbYes Then
                ' The LIKE pattern 'A%' matches every ImageName starting with A, so rows A1 to A8
                ' are all reset in a single statement, along with any other row whose name starts
                ' with A.
                executereader("update PalmMaster Set Stts=No Where ImageName like 'A%'")
                Me.Close()
            ElseIf answer = vbNo Then
                ' Answering No leaves the stored selections and the form open.
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Cancels the A1 selection. This clears the shown heading and description even when they
    ''' belong to a different item, but only A1 loses its border.
    ''' </summary>
    Private Sub CJ1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CA1.Click
        Try
            CA1.Visible = False
            CA1.Checked = False
            lblHdng.Text = ""
            A1.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            ' Writing Stts=No means CA1 will be hidden on the next load. A later click on A1
            ' selects it again.
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CA1'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Cancels the A2 selection and clears the shown text.
    ''' </summary>
    Private Sub CJ2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CA2.Click
        Try
            CA2.Visible = False
            CA2.Checked = False
            lblHdng.Text = ""
            A2.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            ' Persists the cancellation of CA2.
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CA2'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Cancels the A3 selection and clears the shown text.
    ''' </summary>
    Private Sub CJ3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CA3.Click
        Try
            CA3.Visible = False
            CA3.Checked = False
            lblHdng.Text = ""
            A3.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            ' Persists the cancellation of CA3.
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CA3'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Cancels the A4 selection and clears the shown text.
    ''' </summary>
    Private Sub CJ4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CA4.Click
        Try
            CA4.Visible = False
            CA4.Checked = False
            lblHdng.Text = ""
            A4.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            ' Persists the cancellation of CA4.
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CA4'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Cancels the A5 selection and clears the shown text.
    ''' </summary>
    Private Sub CJ5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CA5.Click
        Try
            CA5.Visible = False
            CA5.Checked = False
            lblHdng.Text = ""
            A5.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            ' Persists the cancellation of CA5.
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CA5'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Cancels the A6 selection and clears the shown text.
    ''' </summary>
    Private Sub CJ6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CA6.Click
        Try
            CA6.Visible = False
            CA6.Checked = False
            lblHdng.Text = ""
            A6.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            ' Persists the cancellation of CA6.
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CA6'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Cancels the A7 selection and clears the shown text.
    ''' </summary>
    Private Sub CJ7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CA7.Click
        Try
            CA7.Visible = False
            CA7.Checked = False
            lblHdng.Text = ""
            A7.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            ' Persists the cancellation of CA7.
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CA7'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Cancels the A8 selection and clears the shown text.
    ''' </summary>
    Private Sub CJ8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CA8.Click
        Try
            CA8.Visible = False
            CA8.Checked = False
            lblHdng.Text = ""
            A8.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            ' Persists the cancellation of CA8. Like the other checkbox handlers, it runs even
            ' when Checked was already false.
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CA8'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
