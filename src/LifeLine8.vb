''' <summary>
''' Tracks which of eight pictures (P57 to P64) are selected, using a Yes/No Stts column in the
''' PalmMaster table, and mirrors that state in the matching checkboxes C57 to C64. On load, each
''' checkbox is checked and shown only if its row has Stts = Yes. Clicking a picture selects it,
''' gives it a 3D border and shows its heading and description from the table; clicking its checkbox
''' deselects it. Prev and Next open LifeLine7 or LifeLine9 inside the PalmMaster form and close
''' this one, leaving Stts untouched, while Close clears it after confirmation. Every query goes
''' through executereader, and results are read from the shared MyReader straight after each call,
''' so a read always belongs to the most recent query.
''' </summary>
Public Class LifeLine8

    ''' <summary>
    ''' Opens the previous form as a child of the PalmMaster window, then closes this one;
    ''' selections stay in the table, so this form's Load restores them on return.
    ''' </summary>
    Private Sub BtnPrv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrv.Click
        Try
            ' The parent is assigned before Show, so the form first appears inside the PalmMaster
            ' window rather than as a separate top-level window.
            LifeLine7.MdiParent = PalmMaster
            LifeLine7.Show()
            LifeLine7.Focus()
            ' Close runs last, after the other form has been shown and focused, so there is always
            ' a visible child form; any exception before this point keeps this form open.
            Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Mirror of BtnPrv_Click, moving forward to LifeLine9 under the same parent, with the same
    ''' ordering of Show, Focus and Close.
    ''' </summary>
    Private Sub btnNxt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNxt.Click
        Try
            LifeLine9.MdiParent = PalmMaster
            LifeLine9.Show()
            LifeLine9.Focus()
            Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds checkbox state from the database with eight identical query blocks, one per
    ''' picture, so the form reflects selections made earlier or on a previous visit.
    ''' </summary>
    Private Sub LifeLine8_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Only the existence of a matching row matters; the ID column is fetched but never
            ' read, and whether a row is found sets both Checked and Visible.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='P57'")
            ' Read returns True when at least one row matches. For example, if the P57 row has
            ' Stts = Yes, C57 ends up checked and visible; if Stts = No or there is no P57 row, it
            ' ends up unchecked and hidden.
            If MyReader.Read() Then
                C57.Checked = True
                C57.Visible = True
            Else
                ' A hidden, unchecked checkbox stands for an unselected picture; the Pxx click
                ' handlers show it again and the Cxx click handlers hide it, so Visible and
                ' Checked always move together.
                C57.Visible = False
                C57.Checked = False
            End If
            ' Same test for P58; each block issues a fresh query before reading, so MyReader never
            ' carries rows over from the previous picture.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='P58'")
            If MyReader.Read() Then
                C58.Checked = True
                C58.Visible = True
            Else
                C58.Visible = False
                C58.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='P59'")
            If MyReader.Read() Then
                C59.Checked = True
                C59.Visible = True
            Else
                C59.Visible = False
                C59.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='P60'")
            If MyReader.Read() Then
                C60.Checked = True
                C60.Visible = True
            Else
                C60.Visible = False
                C60.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='P61'")
            If MyReader.Read() Then
                C61.Checked = True
                C61.Visible = True
            Else
                C61.Visible = False
                C61.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='P62'")
            If MyReader.Read() Then
                C62.Checked = True
                C62.Visible = True
            Else
                C62.Visible = False
                C62.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='P63'")
            If MyReader.Read() Then
                C63.Checked = True
                C63.Visible = True
            Else
                C63.Visible = False
                C63.Checked = False
            End If
            ' Last of the eight checks; a ninth picture would need its own block here as well as
            ' its own click, hover and checkbox handlers.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='P64'")
            If MyReader.Read() Then
                C64.Checked = True
                C64.Visible = True
            Else
                C64.Visible = False
                C64.Checked = False
            End If

            ' Pinning both limits to the current size stops the user from resizing the form;
            ' because this sits at the end of the Try, it is skipped if any query above throws.
            MaximumSize = Size
            MinimumSize = Size

        Catch ex As Exception
            ' A failure in any query ends the whole Load at that point, so later checkboxes keep
            ' whatever state they had from the designer.
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Hover and leave handlers come in pairs for each picture: the hand cursor marks the picture
    ''' as clickable, and the leave handler puts the default back.
    ''' </summary>
    Private Sub PictureBox1_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles P57.MouseHover
        P57.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' Restores the default cursor; without it the hand would stay on P57 after the pointer moves
    ''' away.
    ''' </summary>
    Private Sub PictureBox1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles P57.MouseLeave
        P57.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Same hover pair for P58; the PictureBox numbers in the handler names do not follow the P
    ''' numbers, so the Handles clause is what binds each one.
    ''' </summary>
    Private Sub PictureBox2_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles P58.MouseHover
        P58.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles P58.MouseLeave
        P58.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox3_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles P59.MouseHover
        P59.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles P59.MouseLeave
        P59.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox7_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles P60.MouseHover
        P60.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox7_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles P60.MouseLeave
        P60.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox4_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles P61.MouseHover
        P61.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles P61.MouseLeave
        P61.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox8_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles P62.MouseHover
        P62.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox8_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles P62.MouseLeave
        P62.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox5_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles P63.MouseHover
        P63.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox5_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles P63.MouseLeave
        P63.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Hover pair for P64, the last of the eight pictures.
    ''' </summary>
    Private Sub PictureBox6_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles P64.MouseHover
        P64.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox6_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles P64.MouseLeave
        P64.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Handles P57.Click despite its name. It marks P57 as selected if needed, highlights it alone,
    ''' then loads its text in the language chosen on the PalmMaster form.
    ''' </summary>
    Public Sub P17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P57.Click
        Try
            ' The update runs only on the first click of an unselected picture; later clicks just
            ' redisplay the text without touching the database.
            If C57.Checked = False Then
                C57.Checked = True
                C57.Visible = True
                ' The update matches on ChkBoxName = 'C57' while Load and the display query match
                ' on ImageName = 'P57', so both values must sit in the same row for a selection to
                ' survive a reload.
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'C57'")
            End If

            ' Exactly one picture gets the 3D border and the other seven are reset by hand, so
            ' every click handler must list every picture.
            P57.BorderStyle = BorderStyle.Fixed3D
            P58.BorderStyle = BorderStyle.None
            P59.BorderStyle = BorderStyle.None
            P60.BorderStyle = BorderStyle.None
            P61.BorderStyle = BorderStyle.None
            P62.BorderStyle = BorderStyle.None
            P63.BorderStyle = BorderStyle.None
            P64.BorderStyle = BorderStyle.None
            ' Cleared before the query so that, if no P57 row exists, the panel is left blank
            ' instead of still showing the previous picture's text.
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'P57'")
            If MyReader.Read() Then
                ' The language is read from the PalmMaster form at click time, so changing it
                ' there only affects text shown by later clicks.
                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish
                    RichTextBox1.Font = fntEnglish
                    ' Only the English heading gets " :-" appended; for a Heading of "Long" the
                    ' label shows "Long :-", while HeadingH is shown as stored.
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
            ' Any database or conversion error is reported here, and the border changes already
            ' made stay in place.
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same flow as P17_Click for picture P58 and checkbox C58, with P58 as the only picture left
    ''' with a 3D border.
    ''' </summary>
    Public Sub P18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P58.Click
        Try
            If C58.Checked = False Then
                C58.Checked = True
                C58.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'C58'")
            End If
            P58.BorderStyle = BorderStyle.Fixed3D
            P57.BorderStyle = BorderStyle.None
            P59.BorderStyle = BorderStyle.None
            P60.BorderStyle = BorderStyle.None
            P61.BorderStyle = BorderStyle.None
            P62.BorderStyle = BorderStyle.None
            P63.BorderStyle = BorderStyle.None
            P64.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            ' Queries by ImageName 'P58', whereas the update above matches ChkBoxName 'C58'.
            executereader("Select * From PalmMaster Where ImageName = 'P58'")
            If MyReader.Read() Then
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
    ''' Same flow for picture P59 and checkbox C59.
    ''' </summary>
    Public Sub P19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P59.Click
        Try
            If C59.Checked = False Then
                C59.Checked = True
                C59.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'C59'")
            End If
            P59.BorderStyle = BorderStyle.Fixed3D
            P58.BorderStyle = BorderStyle.None
            P57.BorderStyle = BorderStyle.None
            P60.BorderStyle = BorderStyle.None
            P61.BorderStyle = BorderStyle.None
            P62.BorderStyle = BorderStyle.None
            P63.BorderStyle = BorderStyle.None
            P64.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'P59'")
            If MyReader.Read() Then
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
    ''' Same flow for picture P60 and checkbox C60.
    ''' </summary>
    Public Sub P20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P60.Click
        Try
            If C60.Checked = False Then
                C60.Checked = True
                C60.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'C60'")
            End If
            P60.BorderStyle = BorderStyle.Fixed3D
            P58.BorderStyle = BorderStyle.None
            P59.BorderStyle = BorderStyle.None
            P57.BorderStyle = BorderStyle.None
            P61.BorderStyle = BorderStyle.None
            P62.BorderStyle = BorderStyle.None
            P63.BorderStyle = BorderStyle.None
            P64.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'P60'")
            If MyReader.Read() Then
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
    ''' Same flow for picture P61 and checkbox C61.
    ''' </summary>
    Public Sub P21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P61.Click
        Try
            If C61.Checked = False Then
                C61.Checked = True
                C61.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'C61'")
            End If
            P61.BorderStyle = BorderStyle.Fixed3D
            P58.BorderStyle = BorderStyle.None
            P59.BorderStyle = BorderStyle.None
            P60.BorderStyle = BorderStyle.None
            P57.BorderStyle = BorderStyle.None
            P62.BorderStyle = BorderStyle.None
            P63.BorderStyle = BorderStyle.None
            P64.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'P61'")
            If MyReader.Read() Then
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
    ''' Same flow for picture P62 and checkbox C62.
    ''' </summary>
    Public Sub P22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P62.Click
        Try
            If C62.Checked = False Then
                C62.Checked = True
                C62.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'C62'")
            End If
            P62.BorderStyle = BorderStyle.Fixed3D
            P58.BorderStyle = BorderStyle.None
            P59.BorderStyle = BorderStyle.None
            P60.BorderStyle = BorderStyle.None
            P61.BorderStyle = BorderStyle.None
            P57.BorderStyle = BorderStyle.None
            P63.BorderStyle = BorderStyle.None
            P64.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'P62'")
            If MyReader.Read() Then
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
    ''' Same flow for picture P63 and checkbox C63.
    ''' </summary>
    Public Sub P23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P63.Click
        Try
            If C63.Checked = False Then
                C63.Checked = True
                C63.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'C63'")
            End If
            P63.BorderStyle = BorderStyle.Fixed3D
            P58.BorderStyle = BorderStyle.None
            P59.BorderStyle = BorderStyle.None
            P60.BorderStyle = BorderStyle.None
            P61.BorderStyle = BorderStyle.None
            P62.BorderStyle = BorderStyle.None
            P57.BorderStyle = BorderStyle.None
            P64.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'P63'")
            If MyReader.Read() Then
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
    ''' Same flow for picture P64 and checkbox C64, the last picture on this form.
    ''' </summary>
    Public Sub P24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P64.Click
        Try
            If C64.Checked = False Then
                C64.Checked = True
                C64.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'C64'")
            End If
            P64.BorderStyle = BorderStyle.Fixed3D
            P58.BorderStyle = BorderStyle.None
            P59.BorderStyle = BorderStyle.None
            P60.BorderStyle = BorderStyle.None
            P61.BorderStyle = BorderStyle.None
            P62.BorderStyle = BorderStyle.None
            P63.BorderStyle = BorderStyle.None
            P57.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'P64'")
            If MyReader.Read() Then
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
    ''' Closes the form after confirmation and, unlike Prev and Next, clears the stored selections
    ''' first.
    ''' </summary>
    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        Try
            Dim answer As String
            ' A Yes/No box returns only one of two results, so the ElseIf branch covers every
            ' other outcome.
            answer = MsgBox("If You Close This Page, All Selected Life Lines Will Be Cancelled. Do You Wish To Exit This Page ?", MsgBoxStyle.YesNo)
            If answer = vbYes Then
                ' The reset uses the pattern 'P%' on ImageName rather than the eight names on this
                ' form, so it clears Stts on every row that pattern matches, including rows shown
                ' by other forms.
                executereader("update PalmMaster Set Stts=No Where ImageName like 'P%'")
                ' No other form is opened here, unlike the Prev and Next handlers.
                Me.Close()
            ElseIf answer = vbNo Then
                ' Choosing No leaves both the form and the database unchanged.
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Deselects P57. It hides and unchecks the checkbox, clears the shared text panel and removes
    ''' P57's border, then sets Stts = No so that Load will keep C57 hidden.
    ''' </summary>
    Private Sub C57_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C57.Click
        Try
            C57.Visible = False
            C57.Checked = False
            ' The heading and text box are shared by all eight pictures, so deselecting C57 also
            ' clears text that another picture put there, and that picture keeps its border.
            lblHdng.Text = ""
            P57.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            ' Matches on ChkBoxName, as the select update in P17_Click does, so the two handlers
            ' toggle the same row.
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'C57'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same deselection as C57_Click, for C58 and P58.
    ''' </summary>
    Private Sub C58_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C58.Click
        Try
            C58.Visible = False
            C58.Checked = False
            lblHdng.Text = ""
            P58.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'C58'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same deselection for C59 and P59.
    ''' </summary>
    Private Sub C59_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C59.Click
        Try
            C59.Visible = False
            C59.Checked = False
            lblHdng.Text = ""
            P59.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'C59'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same deselection for C60 and P60.
    ''' </summary>
    Private Sub C60_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C60.Click
        Try
            C60.Visible = False
            C60.Checked = False
            lblHdng.Text = ""
            P60.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'C60'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same deselection for C61 and P61.
    ''' </summary>
    Private Sub C61_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C61.Click
        Try
            C61.Visible = False
            C61.Checked = False
            lblHdng.Text = ""
            P61.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'C61'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same deselection for C62 and P62.
    ''' </summary>
    Private Sub C62_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C62.Click
        Try
            C62.Visible = False
            C62.Checked = False
            lblHdng.Text = ""
            P62.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'C62'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same deselection for C63 and P63.
    ''' </summary>
    Private Sub C63_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C63.Click
        Try
            C63.Visible = False
            C63.Checked = False
            lblHdng.Text = ""
            P63.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'C63'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same deselection for C64 and P64; after it, Load will find no Stts = Yes row for P64 and
    ''' keep C64 hidden.
    ''' </summary>
    Private Sub C64_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C64.Click
        Try
            C64.Visible = False
            C64.Checked = False
            lblHdng.Text = ""
            P64.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'C64'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
