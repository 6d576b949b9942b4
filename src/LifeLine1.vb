''' <summary>
''' Lets the user pick up to eight items, each shown as a picture P1 to P8 with a matching check box
''' C1 to C8, and keeps each item's Stts flag in the PalmMaster table in step with those check
''' boxes. On load, only the check boxes whose item is already flagged Yes are shown and ticked.
''' Clicking a picture flags it, raises its border and fills the heading label and text box from its
''' row in the language chosen on the PalmMaster form. Clicking a ticked check box clears its item,
''' and Close resets every flag after asking. Each query runs through executereader and is read back
''' from the shared MyReader, so every read must come before the next query replaces it.
''' </summary>
Public Class LifeLine1

    ''' <summary>
    ''' Opens the LifeLine2 form as a child of the PalmMaster MDI window and then closes this one.
    ''' Stts flags are not changed here, so items picked on this page stay flagged Yes in the table
    ''' when the user moves on, unlike the Close button below.
    ''' </summary>
    Private Sub btnNxt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNxt.Click
        Try
            LifeLine2.MdiParent = PalmMaster
            LifeLine2.Show()
            LifeLine2.Focus()
            ' Closing comes after Show and Focus, so if opening LifeLine2 throws, the Catch is
            ' reached with this page still open and nothing is lost.
            Me.Close()
            Exit Sub
        Catch ex As Exception
            ' Errors are only reported in a message box, and the handler returns without retrying;
            ' every handler in this form uses the same pattern.
            MsgBox(ex.Message)
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds check box state from the table. For each image name from P1 to P8 it looks for a
    ''' row with Stts = Yes, and the matching check box is shown and ticked only when such a row
    ''' exists. An image name with no row at all is treated the same as a No flag: its box stays
    ''' hidden and unticked.
    ''' </summary>
    Private Sub LifeLine1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Stts is compared with the bare literal Yes, not a quoted string, so the query
            ' expects a yes/no style column. The reader is then inspected through MyReader rather
            ' than a return value.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='P1'")
            ' Only whether a first row comes back matters here; the ID that is selected is never
            ' read.
            If MyReader.Read = True Then
                C1.Checked = True
                C1.Visible = True
            Else
                C1.Visible = False
                C1.Checked = False
            End If

            ' The same existence test is repeated for P2 and C2, and in turn for each later pair.
            ' Each executereader call replaces MyReader, which is why each Read follows its own
            ' query directly.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='P2'")
            If MyReader.Read = True Then
                C2.Checked = True
                C2.Visible = True
            Else
                C2.Visible = False
                C2.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='P3'")
            If MyReader.Read = True Then
                C3.Checked = True
                C3.Visible = True
            Else
                C3.Visible = False
                C3.Checked = False
            End If

            ' P4 drives C4. The picture, the check box and the image name share the same digit
            ' throughout the form.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='P4'")
            If MyReader.Read = True Then
                C4.Checked = True
                C4.Visible = True
            Else
                C4.Visible = False
                C4.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='P5'")
            If MyReader.Read = True Then
                C5.Checked = True
                C5.Visible = True
            Else
                C5.Visible = False
                C5.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='P6'")
            If MyReader.Read = True Then
                C6.Checked = True
                C6.Visible = True
            Else
                C6.Visible = False
                C6.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='P7'")
            If MyReader.Read = True Then
                C7.Checked = True
                C7.Visible = True
            Else
                C7.Visible = False
                C7.Checked = False
            End If

            ' This is the last of the eight checks. An exception in any earlier check skips the
            ' rest, so check boxes after the failing one keep their designer state.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='P8'")
            If MyReader.Read = True Then
                C8.Checked = True
                C8.Visible = True
            Else
                C8.Visible = False
                C8.Checked = False
            End If
            ' Pinning the maximum and minimum size to the size at load makes the form fixed-size.
            ' This only runs when all eight queries succeed, because an exception jumps straight
            ' to the Catch.
            Me.MaximumSize = Me.Size
            Me.MinimumSize = Me.Size

        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' Selects picture P1. It flags the item on first selection, gives P1 the only raised border,
    ''' and shows the item's heading and description. The flag update matches on ChkBoxName 'C1'
    ''' while the text lookup matches on ImageName 'P1', so the table is expected to hold both names
    ''' on the same row for the tick and the text to refer to one item.
    ''' </summary>
    Public Sub PictureBox1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles P1.Click
        Try
            ' The update only runs when the box is not yet ticked. A second click on an already
            ' selected picture just shows its text again without writing to the table.
            If C1.Checked = False Then
                C1.Checked = True
                C1.Visible = True
                ' The update also goes through executereader. The MyReader.Read below belongs to
                ' the select that follows, not to this statement.
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'C1'")
            End If
            ' Each picture handler raises its own border to Fixed3D and sets all seven others to
            ' None, so at most one picture looks selected at a time.
            P1.BorderStyle = BorderStyle.Fixed3D
            P2.BorderStyle = BorderStyle.None
            P2.BorderStyle = BorderStyle.None
            P3.BorderStyle = BorderStyle.None
            P4.BorderStyle = BorderStyle.None
            P5.BorderStyle = BorderStyle.None
            P6.BorderStyle = BorderStyle.None
            P7.BorderStyle = BorderStyle.None
            P8.BorderStyle = BorderStyle.None
            ' Heading and text are cleared before the lookup. If no row has ImageName 'P1', the
            ' panel is left blank instead of still showing the previously chosen item.
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            ' Every column is selected, but only Heading, Desc, HeadingH and DescH are used. If
            ' several rows share the image name, only the first one returned is shown.
            executereader("Select * From PalmMaster Where ImageName = 'P1'")
            If MyReader.Read = True Then
                ' The language is read from the rbEnglish radio button on the PalmMaster form at
                ' the moment of the click. Switching the language therefore only changes what is
                ' shown on the next picture click.
                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish
                    RichTextBox1.Font = fntEnglish
                    ' Only the English heading gets the ' :-' suffix. For example, a Heading of
                    ' 'Head' is shown as 'Head :-', while HeadingH is shown exactly as stored.
                    lblHdng.Text = MyReader.Item("Heading") & " :-"
                    ' The field is assigned straight to Text, so a null Desc fails the conversion
                    ' to String. That error lands in the Catch, leaving the heading already set
                    ' and the text empty.
                    RichTextBox1.Text = MyReader.Item("Desc")
                Else
                    ' Both controls switch to the other language's font before its HeadingH and
                    ' DescH columns are loaded. The font is set on every click, so a language
                    ' change is honoured even for text shown earlier.
                    lblHdng.Font = fntHindi
                    RichTextBox1.Font = fntHindi
                    lblHdng.Text = MyReader.Item("HeadingH")
                    RichTextBox1.Text = MyReader.Item("DescH")
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' Each picture's hover and leave handlers switch between the hand cursor and the default
    ''' cursor to show that the picture can be clicked. The PictureBoxN handler names do not match
    ''' the P numbers, so go by each Handles clause.
    ''' </summary>
    Private Sub PictureBox1_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P1.MouseHover
        P1.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox1_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P1.MouseLeave
        P1.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox2_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P2.MouseHover
        P2.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox2_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P2.MouseLeave
        P2.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox3_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P3.MouseHover
        P3.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox3_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P3.MouseLeave
        P3.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Despite the PictureBox7 name, this handler is wired to P4. Likewise PictureBox4 serves P5,
    ''' PictureBox8 serves P6, PictureBox5 serves P7 and PictureBox6 serves P8.
    ''' </summary>
    Private Sub PictureBox7_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P4.MouseHover
        P4.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox7_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P4.MouseLeave
        P4.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox4_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P5.MouseHover
        P5.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox4_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P5.MouseLeave
        P5.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox8_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P6.MouseHover
        P6.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox8_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P6.MouseLeave
        P6.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox5_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P7.MouseHover
        P7.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox5_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P7.MouseLeave
        P7.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox6_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P8.MouseHover
        P8.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox6_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P8.MouseLeave
        P8.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Repeats the P1 selection steps for P2 and its C2 box: it flags the item once, raises P2's
    ''' border and loads the P2 row in the current language.
    ''' </summary>
    Public Sub P2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles P2.Click
        Try
            If C2.Checked = False Then
                C2.Checked = True
                C2.Visible = True
                ' After this update, the flag set in the table matches the one the load handler
                ' checks, so the tick survives reopening the form.
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'C2'")
            End If
            P2.BorderStyle = BorderStyle.Fixed3D
            P1.BorderStyle = BorderStyle.None
            P3.BorderStyle = BorderStyle.None
            P4.BorderStyle = BorderStyle.None
            P5.BorderStyle = BorderStyle.None
            P6.BorderStyle = BorderStyle.None
            P7.BorderStyle = BorderStyle.None
            P8.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            ' If this select finds no row, the heading and text stay blank after the clearing
            ' above, but the raised border and the tick remain.
            executereader("Select * From PalmMaster Where ImageName = 'P2'")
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
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' Handles selection of P3 and C3 exactly as for the other pictures. Any edit to the selection
    ''' logic has to be made in all eight handlers, since they share no common routine.
    ''' </summary>
    Public Sub P3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles P3.Click
        Try
            If C3.Checked = False Then
                C3.Checked = True
                C3.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'C3'")
            End If
            P3.BorderStyle = BorderStyle.Fixed3D
            P2.BorderStyle = BorderStyle.None
            P1.BorderStyle = BorderStyle.None
            P4.BorderStyle = BorderStyle.None
            P5.BorderStyle = BorderStyle.None
            P6.BorderStyle = BorderStyle.None
            P7.BorderStyle = BorderStyle.None
            P8.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            ' The query reads the P3 row fresh on every click, so edits to the table show up the
            ' next time the picture is clicked.
            executereader("Select * From PalmMaster Where ImageName = 'P3'")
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
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' Selection of P4 flags it through ChkBoxName 'C4' and shows the row with ImageName 'P4'.
    ''' </summary>
    Public Sub P4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles P4.Click
        Try
            If C4.Checked = False Then
                C4.Checked = True
                C4.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'C4'")
            End If
            P4.BorderStyle = BorderStyle.Fixed3D
            P2.BorderStyle = BorderStyle.None
            P3.BorderStyle = BorderStyle.None
            P1.BorderStyle = BorderStyle.None
            P5.BorderStyle = BorderStyle.None
            P6.BorderStyle = BorderStyle.None
            P7.BorderStyle = BorderStyle.None
            P8.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'P4'")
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
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' Selection of P5 follows the same order: update the flag, reset the borders, clear the panel,
    ''' then query and fill it.
    ''' </summary>
    Public Sub P5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles P5.Click
        Try
            If C5.Checked = False Then
                C5.Checked = True
                C5.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'C5'")
            End If
            P5.BorderStyle = BorderStyle.Fixed3D
            P2.BorderStyle = BorderStyle.None
            P3.BorderStyle = BorderStyle.None
            P4.BorderStyle = BorderStyle.None
            P1.BorderStyle = BorderStyle.None
            P6.BorderStyle = BorderStyle.None
            P7.BorderStyle = BorderStyle.None
            P8.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'P5'")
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
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' Selection of P6 flags and displays that item. No other item's flag is changed, so several
    ''' items can be flagged Yes at once.
    ''' </summary>
    Public Sub P6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles P6.Click
        Try
            If C6.Checked = False Then
                C6.Checked = True
                C6.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'C6'")
            End If
            P6.BorderStyle = BorderStyle.Fixed3D
            P2.BorderStyle = BorderStyle.None
            P3.BorderStyle = BorderStyle.None
            P4.BorderStyle = BorderStyle.None
            P5.BorderStyle = BorderStyle.None
            P1.BorderStyle = BorderStyle.None
            P7.BorderStyle = BorderStyle.None
            P8.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'P6'")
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
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' Selection of P7 behaves like the others. Because the flag is only set while the box is
    ''' unticked, one click writes to the table at most once until the check box is used to clear it
    ''' again.
    ''' </summary>
    Public Sub P7_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles P7.Click
        Try
            If C7.Checked = False Then
                C7.Checked = True
                C7.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'C7'")
            End If
            P7.BorderStyle = BorderStyle.Fixed3D
            P2.BorderStyle = BorderStyle.None
            P3.BorderStyle = BorderStyle.None
            P4.BorderStyle = BorderStyle.None
            P5.BorderStyle = BorderStyle.None
            P6.BorderStyle = BorderStyle.None
            P1.BorderStyle = BorderStyle.None
            P8.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'P7'")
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
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' This handler covers the last picture, P8, and its C8 box.
    ''' </summary>
    Public Sub P8_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles P8.Click
        Try
            If C8.Checked = False Then
                C8.Checked = True
                C8.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'C8'")
            End If
            P8.BorderStyle = BorderStyle.Fixed3D
            P2.BorderStyle = BorderStyle.None
            P3.BorderStyle = BorderStyle.None
            P4.BorderStyle = BorderStyle.None
            P5.BorderStyle = BorderStyle.None
            P6.BorderStyle = BorderStyle.None
            P7.BorderStyle = BorderStyle.None
            ' P1's border is reset last here. Only the set of pictures reset matters, not the
            ' order in which it is done.
            P1.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'P8'")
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
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' Closing through this button throws the selection away. After a Yes answer, the flag is set
    ''' to No on every row whose ImageName starts with P, and then the form closes. After No, the
    ''' handler returns and nothing changes.
    ''' </summary>
    Private Sub BtnClose_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        Try
            Dim answer As String
            answer = MsgBox("If You Close This Page, All Selected Life Lines Will Be Cancelled. Do You Wish To Exit This Page ?", _
                         MsgBoxStyle.YesNo)
            If answer = vbYes Then
                ' A single update with the 'P%' pattern clears P1 to P8, along with any other row
                ' whose image name starts with P. It matches on ImageName, whereas the per-item
                ' updates match on ChkBoxName.
                executereader("update PalmMaster Set Stts=No Where ImageName like 'P%'")
                ' The reset runs before Close, so the flags are cleared even though this form's
                ' check boxes are never redrawn.
                Me.Close()
            ElseIf answer = vbNo Then
                Exit Sub
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try
    End Sub

    Private Sub MenuStrip1_ItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs)

    End Sub

    ''' <summary>
    ''' Unticking C1 deselects its item. The box is hidden and unticked, P1 loses its raised border,
    ''' and the heading and text are cleared before Stts for 'C1' is set back to No. A check box is
    ''' only visible while ticked, so this is the user's one way to clear an item on this page; only
    ''' the picture click can select it again.
    ''' </summary>
    Private Sub C1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C1.Click
        Try
            C1.Visible = False
            C1.Checked = False
            ' The panel is cleared even if it was showing a different item's text at the time.
            lblHdng.Text = ""
            P1.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'C1'")
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try

    End Sub

    ''' <summary>
    ''' Clears item 2 the same way: it hides and unticks C2, removes P2's border, empties the panel
    ''' and writes No for 'C2'.
    ''' </summary>
    Private Sub C2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C2.Click
        Try
            C2.Visible = False
            C2.Checked = False
            lblHdng.Text = ""
            P2.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            ' The table is updated last, so if an earlier step throws, the table keeps its flag
            ' even though the box may already be hidden.
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'C2'")
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' Clears item 3. After this, the load handler will also start with C3 hidden, since its flag
    ''' is No.
    ''' </summary>
    Private Sub C3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C3.Click
        Try
            C3.Visible = False
            C3.Checked = False
            lblHdng.Text = ""
            P3.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'C3'")
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' Clears item 4 and sets its flag to No by matching ChkBoxName 'C4'.
    ''' </summary>
    Private Sub C4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C4.Click
        Try
            C4.Visible = False
            C4.Checked = False
            lblHdng.Text = ""
            P4.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'C4'")
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' Clears item 5. P5's border is dropped even if another picture was the one highlighted.
    ''' </summary>
    Private Sub C5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C5.Click
        Try
            C5.Visible = False
            C5.Checked = False
            lblHdng.Text = ""
            P5.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'C5'")
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' Clears item 6, following the same four steps as the other check boxes.
    ''' </summary>
    Private Sub C6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C6.Click
        Try
            C6.Visible = False
            C6.Checked = False
            lblHdng.Text = ""
            P6.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'C6'")
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' Clears item 7 and writes No for 'C7'.
    ''' </summary>
    Private Sub C7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C7.Click
        Try
            C7.Visible = False
            C7.Checked = False
            lblHdng.Text = ""
            P7.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'C7'")
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' Clears item 8, the last of the check boxes.
    ''' </summary>
    Private Sub C8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C8.Click
        Try
            C8.Visible = False
            C8.Checked = False
            lblHdng.Text = ""
            P8.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'C8'")
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try
    End Sub
End Class
