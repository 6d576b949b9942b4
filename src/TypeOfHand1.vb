''' <summary>
''' Lets the user pick entries from eight clickable controls, Y1 to Y8, each tied to one row of the
''' PalmMaster table, and keeps that row's Stts flag in step with a matching marker, CY1 to CY8.
''' Load reads every flag by ImageName and shows the marker of each selected row. Clicking a Y
''' control sets the flag by ChkBoxName, highlights that control alone, and shows its heading and
''' description in the language chosen on the PalmMaster form; clicking a marker clears the flag
''' again. All SQL goes through executereader and results are read back through MyReader. BtnClose
''' resets every Y flag, while btnNxt moves on to TypeOfHand2 and leaves the flags as stored.
''' </summary>
Public Class TypeOfHand1
    Private Sub BtnPrv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrv.Click
        Try

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Moves on to TypeOfHand2 and closes this form. Unlike BtnClose, it sends no update, so the
    ''' Stts flags set here stay stored in the table.
    ''' </summary>
    Private Sub btnNxt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNxt.Click
        Try
            ' MdiParent is set before Show so TypeOfHand2 opens inside the PalmMaster container
            ' rather than as a separate top-level window.
            TypeOfHand2.MdiParent = PalmMaster
            TypeOfHand2.Show()
            TypeOfHand2.Focus()
            Me.Close()
        Catch ex As Exception
            ' Every handler here reports any exception in a message box and carries on without
            ' rethrowing. A failed query therefore leaves the form open with whatever state was
            ' set before the failure.
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Restores the markers from the table. For each n from 1 to 8, CYn is shown and checked only
    ''' when a row with ImageName 'Yn' has Stts = Yes; otherwise it is hidden and unchecked. A
    ''' visible marker thus always means a selected row, and the click handlers below keep that
    ''' true.
    ''' </summary>
    Private Sub TypeOfHand1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Only existence matters: the ID column is never read, and one Read returning True is
            ' enough. For example, a row Y1 with Stts Yes shows CY1 checked, while the same row
            ' with Stts No matches nothing and hides CY1.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='Y1'")
            If MyReader.Read = True Then
                Me.CY1.Checked = True
                Me.CY1.Visible = True
            Else
                Me.CY1.Visible = False
                Me.CY1.Checked = False
            End If
            ' Same check for Y2, and the block repeats through Y8 with only the number changed.
            ' Each query is followed by its own Read of MyReader.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='Y2'")
            If MyReader.Read = True Then
                Me.CY2.Checked = True
                Me.CY2.Visible = True
            Else
                Me.CY2.Visible = False
                Me.CY2.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='Y3'")
            If MyReader.Read = True Then
                Me.CY3.Checked = True
                Me.CY3.Visible = True
            Else
                Me.CY3.Visible = False
                Me.CY3.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='Y4'")
            If MyReader.Read = True Then
                Me.CY4.Checked = True
                Me.CY4.Visible = True
            Else
                Me.CY4.Visible = False
                Me.CY4.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='Y5'")
            If MyReader.Read = True Then
                Me.CY5.Checked = True
                Me.CY5.Visible = True
            Else
                Me.CY5.Visible = False
                Me.CY5.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='Y6'")
            If MyReader.Read = True Then
                Me.CY6.Checked = True
                Me.CY6.Visible = True
            Else
                Me.CY6.Visible = False
                Me.CY6.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='Y7'")
            If MyReader.Read = True Then
                Me.CY7.Checked = True
                Me.CY7.Visible = True
            Else
                Me.CY7.Visible = False
                Me.CY7.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='Y8'")
            If MyReader.Read = True Then
                Me.CY8.Checked = True
                Me.CY8.Visible = True
            Else
                Me.CY8.Visible = False
                Me.CY8.Checked = False
            End If
            ' Setting both limits to the current size keeps the user from resizing the form. This
            ' runs only after all eight queries succeed; if one throws, control jumps to the Catch
            ' and the size stays unlocked.
            Me.MaximumSize = Me.Size
            Me.MinimumSize = Me.Size
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' The hover and leave handlers for Y1 to Y8 switch to a hand cursor and back, signalling that
    ''' each Y control can be clicked. MouseHover fires only after the pointer rests briefly, so the
    ''' hand appears after a short pause rather than on entry.
    ''' </summary>
    Private Sub PictureBox1_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Y1.MouseHover
        Y1.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Y1.MouseLeave
        Y1.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox2_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Y2.MouseHover
        Y2.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Y2.MouseLeave
        Y2.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox3_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Y3.MouseHover
        Y3.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Y3.MouseLeave
        Y3.Cursor = Cursors.Default
    End Sub
    ''' <summary>
    ''' The Handles clause, not the method name, binds the event: this PictureBox7 handler serves
    ''' Y4, and the other numbers below are shuffled the same way.
    ''' </summary>
    Private Sub PictureBox7_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Y4.MouseHover
        Y4.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox7_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Y4.MouseLeave
        Y4.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox4_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Y5.MouseHover
        Y5.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Y5.MouseLeave
        Y5.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox8_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Y6.MouseHover
        Y6.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox8_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Y6.MouseLeave
        Y6.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox5_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Y7.MouseHover
        Y7.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox5_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Y7.MouseLeave
        Y7.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox6_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Y8.MouseHover
        Y8.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox6_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Y8.MouseLeave
        Y8.Cursor = Cursors.Default
    End Sub
    ''' <summary>
    ''' Selects Y1: it stores the selection if it was not made yet, highlights Y1 alone and shows
    ''' that entry's text. P18 to P24 repeat these steps for Y2 to Y8 with only the number changed,
    ''' so a change here must be copied to all eight.
    ''' </summary>
    Public Sub P17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Y1.Click
        Try
            ' Only an unselected entry is written. Clicking an already selected Y1 again just
            ' shows its text once more, with no further update.
            If CY1.Checked = False Then
                CY1.Checked = True
                CY1.Visible = True
                ' The update matches on ChkBoxName, while Load and the query below match on
                ' ImageName. The flag set here only shows up on the next Load if a single row
                ' holds both ImageName 'Y1' and ChkBoxName 'CY1'.
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CY1'")
            End If
            ' Exactly one Y control has the sunken Fixed3D border at a time, and every other one
            ' is reset to None. The border thus marks the entry whose text is on screen.
            Y1.BorderStyle = BorderStyle.Fixed3D
            Y2.BorderStyle = BorderStyle.None
            Y3.BorderStyle = BorderStyle.None
            Y4.BorderStyle = BorderStyle.None
            Y5.BorderStyle = BorderStyle.None
            Y6.BorderStyle = BorderStyle.None
            Y7.BorderStyle = BorderStyle.None
            Y8.BorderStyle = BorderStyle.None
            ' Cleared first so that, if no row matches the query below, the previous entry's text
            ' does not stay on screen under the new highlight.
            Me.lblHdng.Text = ""
            Me.RichTextBox1.Text = ""
            ' Select * fetches every column, so either the English pair Heading/Desc or the Hindi
            ' pair HeadingH/DescH can be taken from the same row.
            executereader("Select * From PalmMaster Where ImageName = 'Y1'")
            If MyReader.Read = True Then
                ' The language is read from rbEnglish on the PalmMaster form at every click, so
                ' switching it there takes effect at the next click here. The fonts of both
                ' controls switch along with the text, using the shared fntEnglish and fntHindi.
                If PalmMaster.rbEnglish.Checked = True Then
                    Me.lblHdng.Font = fntEnglish
                    Me.RichTextBox1.Font = fntEnglish
                    ' Only the English heading gets the " :-" suffix; the Hindi heading is shown
                    ' exactly as stored. For example, a Heading of "Abc" is displayed as "Abc :-".
                    Me.lblHdng.Text = MyReader("Heading") & " :-"
                    Me.RichTextBox1.Text = MyReader("Desc")
                Else
                    Me.lblHdng.Font = fntHindi
                    Me.RichTextBox1.Font = fntHindi
                    Me.lblHdng.Text = MyReader("HeadingH")
                    Me.RichTextBox1.Text = MyReader("DescH")
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same as P17_Click for Y2: it stores the selection via CY2, highlights Y2 and shows the row
    ''' with ImageName 'Y2'.
    ''' </summary>
    Public Sub P18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Y2.Click
        Try
            If CY2.Checked = False Then
                CY2.Checked = True
                CY2.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CY2'")
            End If
            Y2.BorderStyle = BorderStyle.Fixed3D
            Y1.BorderStyle = BorderStyle.None
            Y3.BorderStyle = BorderStyle.None
            Y4.BorderStyle = BorderStyle.None
            Y5.BorderStyle = BorderStyle.None
            Y6.BorderStyle = BorderStyle.None
            Y7.BorderStyle = BorderStyle.None
            Y8.BorderStyle = BorderStyle.None
            Me.lblHdng.Text = ""
            Me.RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'Y2'")
            If MyReader.Read = True Then
                If PalmMaster.rbEnglish.Checked = True Then
                    Me.lblHdng.Font = fntEnglish
                    Me.RichTextBox1.Font = fntEnglish
                    Me.lblHdng.Text = MyReader("Heading") & " :-"
                    Me.RichTextBox1.Text = MyReader("Desc")
                Else
                    Me.lblHdng.Font = fntHindi
                    Me.RichTextBox1.Font = fntHindi
                    Me.lblHdng.Text = MyReader("HeadingH")
                    Me.RichTextBox1.Text = MyReader("DescH")
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same as P17_Click for Y3, writing via CY3 and reading the 'Y3' row.
    ''' </summary>
    Public Sub P19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Y3.Click
        Try
            If CY3.Checked = False Then
                CY3.Checked = True
                CY3.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CY3'")
            End If
            Y3.BorderStyle = BorderStyle.Fixed3D
            Y2.BorderStyle = BorderStyle.None
            Y1.BorderStyle = BorderStyle.None
            Y4.BorderStyle = BorderStyle.None
            Y5.BorderStyle = BorderStyle.None
            Y6.BorderStyle = BorderStyle.None
            Y7.BorderStyle = BorderStyle.None
            Y8.BorderStyle = BorderStyle.None
            Me.lblHdng.Text = ""
            Me.RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'Y3'")
            If MyReader.Read = True Then
                If PalmMaster.rbEnglish.Checked = True Then
                    Me.lblHdng.Font = fntEnglish
                    Me.RichTextBox1.Font = fntEnglish
                    Me.lblHdng.Text = MyReader("Heading") & " :-"
                    Me.RichTextBox1.Text = MyReader("Desc")
                Else
                    Me.lblHdng.Font = fntHindi
                    Me.RichTextBox1.Font = fntHindi
                    Me.lblHdng.Text = MyReader("HeadingH")
                    Me.RichTextBox1.Text = MyReader("DescH")
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same as P17_Click for Y4, writing via CY4 and reading the 'Y4' row.
    ''' </summary>
    Public Sub P20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Y4.Click
        Try
            If CY4.Checked = False Then
                CY4.Checked = True
                Me.CY4.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CY4'")
            End If
            Y4.BorderStyle = BorderStyle.Fixed3D
            Y2.BorderStyle = BorderStyle.None
            Y3.BorderStyle = BorderStyle.None
            Y1.BorderStyle = BorderStyle.None
            Y5.BorderStyle = BorderStyle.None
            Y6.BorderStyle = BorderStyle.None
            Y7.BorderStyle = BorderStyle.None
            Y8.BorderStyle = BorderStyle.None
            Me.lblHdng.Text = ""
            Me.RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'Y4'")
            If MyReader.Read = True Then
                If PalmMaster.rbEnglish.Checked = True Then
                    Me.lblHdng.Font = fntEnglish
                    Me.RichTextBox1.Font = fntEnglish
                    Me.lblHdng.Text = MyReader("Heading") & " :-"
                    Me.RichTextBox1.Text = MyReader("Desc")
                Else
                    Me.lblHdng.Font = fntHindi
                    Me.RichTextBox1.Font = fntHindi
                    Me.lblHdng.Text = MyReader("HeadingH")
                    Me.RichTextBox1.Text = MyReader("DescH")
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same as P17_Click for Y5, writing via CY5 and reading the 'Y5' row.
    ''' </summary>
    Public Sub P21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Y5.Click
        Try
            If CY5.Checked = False Then
                CY5.Checked = True
                CY5.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CY5'")
            End If
            Y5.BorderStyle = BorderStyle.Fixed3D
            Y2.BorderStyle = BorderStyle.None
            Y3.BorderStyle = BorderStyle.None
            Y4.BorderStyle = BorderStyle.None
            Y1.BorderStyle = BorderStyle.None
            Y6.BorderStyle = BorderStyle.None
            Y7.BorderStyle = BorderStyle.None
            Y8.BorderStyle = BorderStyle.None
            Me.lblHdng.Text = ""
            Me.RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'Y5'")
            If MyReader.Read = True Then
                If PalmMaster.rbEnglish.Checked = True Then
                    Me.lblHdng.Font = fntEnglish
                    Me.RichTextBox1.Font = fntEnglish
                    Me.lblHdng.Text = MyReader("Heading") & " :-"
                    Me.RichTextBox1.Text = MyReader("Desc")
                Else
                    Me.lblHdng.Font = fntHindi
                    Me.RichTextBox1.Font = fntHindi
                    Me.lblHdng.Text = MyReader("HeadingH")
                    Me.RichTextBox1.Text = MyReader("DescH")
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same as P17_Click for Y6, writing via CY6 and reading the 'Y6' row.
    ''' </summary>
    Public Sub P22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Y6.Click
        Try
            If CY6.Checked = False Then
                CY6.Checked = True
                CY6.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CY6'")
            End If
            Y6.BorderStyle = BorderStyle.Fixed3D
            Y2.BorderStyle = BorderStyle.None
            Y3.BorderStyle = BorderStyle.None
            Y4.BorderStyle = BorderStyle.None
            Y5.BorderStyle = BorderStyle.None
            Y1.BorderStyle = BorderStyle.None
            Y7.BorderStyle = BorderStyle.None
            Y8.BorderStyle = BorderStyle.None
            Me.lblHdng.Text = ""
            Me.RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'Y6'")
            If MyReader.Read = True Then
                If PalmMaster.rbEnglish.Checked = True Then
                    Me.lblHdng.Font = fntEnglish
                    Me.RichTextBox1.Font = fntEnglish
                    Me.lblHdng.Text = MyReader("Heading") & " :-"
                    Me.RichTextBox1.Text = MyReader("Desc")
                Else
                    Me.lblHdng.Font = fntHindi
                    Me.RichTextBox1.Font = fntHindi
                    Me.lblHdng.Text = MyReader("HeadingH")
                    Me.RichTextBox1.Text = MyReader("DescH")
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same as P17_Click for Y7, writing via CY7 and reading the 'Y7' row.
    ''' </summary>
    Public Sub P23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Y7.Click
        Try
            If CY7.Checked = False Then
                CY7.Checked = True
                CY7.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CY7'")
            End If
            Y7.BorderStyle = BorderStyle.Fixed3D
            Y2.BorderStyle = BorderStyle.None
            Y3.BorderStyle = BorderStyle.None
            Y4.BorderStyle = BorderStyle.None
            Y5.BorderStyle = BorderStyle.None
            Y6.BorderStyle = BorderStyle.None
            Y1.BorderStyle = BorderStyle.None
            Y8.BorderStyle = BorderStyle.None
            Me.lblHdng.Text = ""
            Me.RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'Y7'")
            If MyReader.Read = True Then
                If PalmMaster.rbEnglish.Checked = True Then
                    Me.lblHdng.Font = fntEnglish
                    Me.RichTextBox1.Font = fntEnglish
                    Me.lblHdng.Text = MyReader("Heading") & " :-"
                    Me.RichTextBox1.Text = MyReader("Desc")
                Else
                    Me.lblHdng.Font = fntHindi
                    Me.RichTextBox1.Font = fntHindi
                    Me.lblHdng.Text = MyReader("HeadingH")
                    Me.RichTextBox1.Text = MyReader("DescH")
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same as P17_Click for Y8, writing via CY8 and reading the 'Y8' row.
    ''' </summary>
    Public Sub P24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Y8.Click
        Try
            If CY8.Checked = False Then
                CY8.Checked = True
                CY8.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CY8'")
            End If
            Y8.BorderStyle = BorderStyle.Fixed3D
            Y2.BorderStyle = BorderStyle.None
            Y3.BorderStyle = BorderStyle.None
            Y4.BorderStyle = BorderStyle.None
            Y5.BorderStyle = BorderStyle.None
            Y6.BorderStyle = BorderStyle.None
            Y7.BorderStyle = BorderStyle.None
            Y1.BorderStyle = BorderStyle.None
            Me.lblHdng.Text = ""
            Me.RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'Y8'")
            If MyReader.Read = True Then
                If PalmMaster.rbEnglish.Checked = True Then
                    Me.lblHdng.Font = fntEnglish
                    Me.RichTextBox1.Font = fntEnglish
                    Me.lblHdng.Text = MyReader("Heading") & " :-"
                    Me.RichTextBox1.Text = MyReader("Desc")
                Else
                    Me.lblHdng.Font = fntHindi
                    Me.RichTextBox1.Font = fntHindi
                    Me.lblHdng.Text = MyReader("HeadingH")
                    Me.RichTextBox1.Text = MyReader("DescH")
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Asks for confirmation first, because leaving through this button deselects every entry in
    ''' the table, unlike btnNxt.
    ''' </summary>
    Private Sub BtnClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        Try
            ' With YesNo buttons only Yes or No can come back. Answering No leaves the form open
            ' and every flag unchanged.
            Dim answer As String = MsgBox("If You Close This Page, All Selected Type Of Hands Will Be Cancelled. Do You Wish To Exit This Page ?", MsgBoxStyle.YesNo)
            If answer = vbYes Then
                ' One update clears the flag of every row whose ImageName matches 'Y%', instead of
                ' one update per marker. The markers on screen are not reset because the form
                ' closes right after.
                executereader("update PalmMaster Set Stts=No Where ImageName like 'Y%'")
                Me.Close()
            ElseIf answer = vbNo Then
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Clicking a visible marker deselects its entry. The marker is hidden, the heading,
    ''' description and Y1 border are cleared, and the CY1 row's Stts goes back to No. Because
    ''' markers are only ever shown while checked, hiding it here keeps "visible means selected"
    ''' true.
    ''' </summary>
    Private Sub CJ1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CY1.Click
        Try
            Me.CY1.Visible = False
            Me.CY1.Checked = False
            ' lblHdng and RichTextBox1 are shared by all eight entries, so they are cleared even
            ' when the text on screen belongs to another entry.
            Me.lblHdng.Text = ""
            Y1.BorderStyle = BorderStyle.None
            Me.RichTextBox1.Text = ""
            ' The write uses ChkBoxName, the same key P17_Click uses, so the next Load finds the
            ' 'Y1' row with Stts No and keeps CY1 hidden.
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CY1'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same as CJ1_Click for CY2, clearing Y2's border and the CY2 row's flag.
    ''' </summary>
    Private Sub CJ2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CY2.Click
        Try
            Me.CY2.Visible = False
            Me.CY2.Checked = False
            Me.lblHdng.Text = ""
            Y2.BorderStyle = BorderStyle.None
            Me.RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CY2'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same as CJ1_Click for CY3, clearing Y3's border and the CY3 row's flag.
    ''' </summary>
    Private Sub CJ3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CY3.Click
        Try
            Me.CY3.Visible = False
            Me.CY3.Checked = False
            Me.lblHdng.Text = ""
            Y3.BorderStyle = BorderStyle.None
            Me.RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CY3'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same as CJ1_Click for CY4, clearing Y4's border and the CY4 row's flag.
    ''' </summary>
    Private Sub CJ4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CY4.Click
        Try
            Me.CY4.Visible = False
            Me.CY4.Checked = False
            Me.lblHdng.Text = ""
            Y4.BorderStyle = BorderStyle.None
            Me.RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CY4'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same as CJ1_Click for CY5, clearing Y5's border and the CY5 row's flag.
    ''' </summary>
    Private Sub CJ5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CY5.Click
        Try
            Me.CY5.Visible = False
            Me.CY5.Checked = False
            Me.lblHdng.Text = ""
            Y5.BorderStyle = BorderStyle.None
            Me.RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CY5'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same as CJ1_Click for CY6, clearing Y6's border and the CY6 row's flag.
    ''' </summary>
    Private Sub CJ6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CY6.Click
        Try
            Me.CY6.Visible = False
            Me.CY6.Checked = False
            Me.lblHdng.Text = ""
            Y6.BorderStyle = BorderStyle.None
            Me.RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CY6'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same as CJ1_Click for CY7, clearing Y7's border and the CY7 row's flag.
    ''' </summary>
    Private Sub CJ7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CY7.Click
        Try
            Me.CY7.Visible = False
            Me.CY7.Checked = False
            Me.lblHdng.Text = ""
            Y7.BorderStyle = BorderStyle.None
            Me.RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CY7'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same as CJ1_Click for CY8, clearing Y8's border and the CY8 row's flag.
    ''' </summary>
    Private Sub CJ8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CY8.Click
        Try
            Me.CY8.Visible = False
            Me.CY8.Checked = False
            Me.lblHdng.Text = ""
            Y8.BorderStyle = BorderStyle.None
            Me.RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CY8'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
