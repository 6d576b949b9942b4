''' <summary>
''' Lets the user select any of eight pictures, C161 to C168, each paired with a checkbox of the
''' same number prefixed CC, and keeps each selection in the Stts column of the PalmMaster table. On
''' load, the code reads each picture's Stts through executereader and MyReader to show or hide its
''' checkbox. Clicking a picture marks it selected, highlights it and shows its heading and
''' description in English or Hindi, following rbEnglish on the PalmMaster form. Clicking a checkbox
''' deselects its picture. Previous and Next switch to forms yog20 and Yog22 without clearing
''' selections, while Close asks first and then clears every C-prefixed selection.
''' </summary>
Public Class Yog21
    ''' <summary>
    ''' Opens yog20 as an MDI child of PalmMaster and closes this form. Stts values are left as they
    ''' are, so selections made here are shown again the next time this form loads.
    ''' </summary>
    Private Sub BtnPrv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrv.Click
        Try
            yog20.MdiParent = PalmMaster
            yog20.Show()
            yog20.Focus()
            ' Close runs only after the other form has been shown and focused. If Show or Focus
            ' throws, the catch reports the message and this form stays open, so the user is not
            ' left with neither form on screen.
            Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Mirrors the Previous handler, moving forward to Yog22 with the same order of steps and the
    ''' same untouched selections.
    ''' </summary>
    Private Sub btnNxt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNxt.Click
        Try
            Yog22.MdiParent = PalmMaster
            Yog22.Show()
            Yog22.Focus()
            Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Each block asks for a row whose ImageName is the picture's name and whose Stts is Yes. If a
    ''' row is found, the matching checkbox becomes checked and visible; if none is found, it
    ''' becomes hidden and unchecked, so a visible box always stands for a saved selection. Example:
    ''' if only the C163 row has Stts = Yes, CC163 alone appears ticked and the other seven boxes
    ''' are hidden.
    ''' </summary>
    Private Sub Yog21_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' MyReader is read straight after each executereader call, so every block depends on
            ' executereader leaving the result of the latest query in MyReader.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C161'")
            If MyReader.Read Then
                ' Setting Checked in code raises CheckedChanged, not Click, so this does not fire
                ' the CC161 click handler that would write Stts=No back to the row.
                CC161.Checked = True
                CC161.Visible = True
            Else
                CC161.Visible = False
                CC161.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C162'")
            If MyReader.Read Then
                CC162.Checked = True
                CC162.Visible = True
            Else
                CC162.Visible = False
                CC162.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C163'")
            If MyReader.Read Then
                CC163.Checked = True
                CC163.Visible = True
            Else
                CC163.Visible = False
                CC163.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C164'")
            If MyReader.Read Then
                CC164.Checked = True
                CC164.Visible = True
            Else
                CC164.Visible = False
                CC164.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C165'")
            If MyReader.Read Then
                CC165.Checked = True
                CC165.Visible = True
            Else
                CC165.Visible = False
                CC165.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C166'")
            If MyReader.Read Then
                CC166.Checked = True
                CC166.Visible = True
            Else
                CC166.Visible = False
                CC166.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C167'")
            If MyReader.Read Then
                CC167.Checked = True
                CC167.Visible = True
            Else
                CC167.Visible = False
                CC167.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C168'")
            If MyReader.Read Then
                CC168.Checked = True
                CC168.Visible = True
            Else
                CC168.Visible = False
                CC168.Checked = False
            End If
            ' Setting both limits to the current size stops the user from resizing the form.
            ' Because this comes at the end of the Try, a failed query above skips it and the form
            ' stays resizable.
            Me.MaximumSize = Me.Size
            Me.MinimumSize = Me.Size
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The Handles clause, not the method name, ties each cursor handler to its picture. Here
    ''' PictureBox1 serves C161, and further down PictureBox7 serves C164 and PictureBox4 serves
    ''' C165.
    ''' </summary>
    Private Sub PictureBox1_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C161.MouseHover
        ' MouseHover fires only after the pointer has rested on the control for a moment, so the
        ' hand cursor appears after a short pause rather than the instant the pointer enters.
        C161.Cursor = Cursors.Hand
    End Sub
    ''' <summary>
    ''' Restoring the default cursor on leave limits the hand shape to the picture itself.
    ''' </summary>
    Private Sub PictureBox1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C161.MouseLeave
        C161.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox2_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C162.MouseHover
        C162.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C162.MouseLeave
        C162.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox3_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C163.MouseHover
        C163.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C163.MouseLeave
        C163.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Despite its name, this pair of handlers is wired to C164, as the Handles clause shows.
    ''' </summary>
    Private Sub PictureBox7_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C164.MouseHover
        C164.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox7_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C164.MouseLeave
        C164.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox4_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C165.MouseHover
        C165.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C165.MouseLeave
        C165.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Despite its name, this pair of handlers is wired to C166.
    ''' </summary>
    Private Sub PictureBox8_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C166.MouseHover
        C166.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox8_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C166.MouseLeave
        C166.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox5_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C167.MouseHover
        C167.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox5_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C167.MouseLeave
        C167.Cursor = Cursors.Default
    End Sub
    ''' <summary>
    ''' PictureBox6 serves C168, the last of the eight pictures.
    ''' </summary>
    Private Sub PictureBox6_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C168.MouseHover
        C168.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox6_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C168.MouseLeave
        C168.Cursor = Cursors.Default
    End Sub
    ''' <summary>
    ''' Selects picture C161. It saves the selection if it is new, highlights this picture alone and
    ''' loads its text. Example: with CC161 unticked, a click ticks and shows CC161 and writes
    ''' Stts=yes, so the next Load finds the C161 row and shows the box again.
    ''' </summary>
    Public Sub P17_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles C161.Click
        Try
            ' The update runs only while the box is unticked. Clicking a picture that is already
            ' selected just shows its text again, with no second write.
            If CC161.Checked = False Then
                CC161.Checked = True
                CC161.Visible = True
                ' This update matches on ChkBoxName, but Load and the select below match on
                ' ImageName. The selection survives a reload only if the row holding ImageName
                ' 'C161' also holds ChkBoxName 'CC161'.
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC161'")
            End If
            ' Only one picture carries the raised 3D border at a time. The seven others are reset
            ' by name, so adding another picture means editing this list in every picture click
            ' handler.
            C161.BorderStyle = BorderStyle.Fixed3D
            C162.BorderStyle = BorderStyle.None
            C163.BorderStyle = BorderStyle.None
            C164.BorderStyle = BorderStyle.None
            C165.BorderStyle = BorderStyle.None
            C166.BorderStyle = BorderStyle.None
            C167.BorderStyle = BorderStyle.None
            C168.BorderStyle = BorderStyle.None
            ' Clearing comes before the select so that, when no row matches, the panel is left
            ' blank instead of still showing the text of the picture clicked before.
            lblHdng.Text = ""
            RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'C161'")
            If MyReader.Read Then
                ' The language is read from the parent form's rbEnglish on every click. Switching
                ' the language there takes effect on the next picture click, not on text already
                ' shown.
                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish
                    RichTextBox1.Font = fntEnglish
                    ' Only the English heading gets the " :-" suffix. The Hindi heading below is
                    ' shown exactly as stored.
                    lblHdng.Text = MyReader("Heading") & " :-"
                    RichTextBox1.Text = MyReader("Desc")
                Else
                    ' Any state other than rbEnglish being checked falls through to the Hindi font
                    ' and the HeadingH and DescH columns.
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
    ''' Same steps as the C161 handler for picture C162: it writes the CC162 row, raises only C162
    ''' and reads the C162 row.
    ''' </summary>
    Public Sub P18_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles C162.Click
        Try
            If CC162.Checked = False Then
                CC162.Checked = True
                CC162.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC162'")
            End If
            C162.BorderStyle = BorderStyle.Fixed3D
            C161.BorderStyle = BorderStyle.None
            C163.BorderStyle = BorderStyle.None
            C164.BorderStyle = BorderStyle.None
            C165.BorderStyle = BorderStyle.None
            C166.BorderStyle = BorderStyle.None
            C167.BorderStyle = BorderStyle.None
            C168.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'C162'")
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
    ''' Same steps for picture C163, tied to the CC163 row for the selection and the C163 row for
    ''' the text.
    ''' </summary>
    Public Sub P19_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles C163.Click
        Try
            If CC163.Checked = False Then
                CC163.Checked = True
                CC163.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC163'")
            End If
            C163.BorderStyle = BorderStyle.Fixed3D
            C162.BorderStyle = BorderStyle.None
            C161.BorderStyle = BorderStyle.None
            C164.BorderStyle = BorderStyle.None
            C165.BorderStyle = BorderStyle.None
            C166.BorderStyle = BorderStyle.None
            C167.BorderStyle = BorderStyle.None
            C168.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'C163'")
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
    ''' Same steps for picture C164. Here the text is cleared after the border reset instead of
    ''' alongside it, which still happens before the select, so a missing row still leaves the panel
    ''' blank.
    ''' </summary>
    Public Sub P20_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles C164.Click
        Try
            If CC164.Checked = False Then
                CC164.Checked = True
                CC164.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC164'")
            End If
            C164.BorderStyle = BorderStyle.Fixed3D
            C162.BorderStyle = BorderStyle.None
            C163.BorderStyle = BorderStyle.None
            C161.BorderStyle = BorderStyle.None
            C165.BorderStyle = BorderStyle.None
            C166.BorderStyle = BorderStyle.None
            C167.BorderStyle = BorderStyle.None
            C168.BorderStyle = BorderStyle.None

            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'C164'")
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
    ''' Same steps for picture C165, with the same order of clearing before the select.
    ''' </summary>
    Public Sub P21_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles C165.Click
        Try
            If CC165.Checked = False Then
                CC165.Checked = True
                CC165.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC165'")
            End If
            C165.BorderStyle = BorderStyle.Fixed3D
            C162.BorderStyle = BorderStyle.None
            C163.BorderStyle = BorderStyle.None
            C164.BorderStyle = BorderStyle.None
            C161.BorderStyle = BorderStyle.None
            C166.BorderStyle = BorderStyle.None
            C167.BorderStyle = BorderStyle.None
            C168.BorderStyle = BorderStyle.None

            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'C165'")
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
    ''' Same steps for picture C166, tied to the CC166 and C166 rows.
    ''' </summary>
    Public Sub P22_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles C166.Click
        Try
            If CC166.Checked = False Then
                CC166.Checked = True
                CC166.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC166'")
            End If
            C166.BorderStyle = BorderStyle.Fixed3D
            C162.BorderStyle = BorderStyle.None
            C163.BorderStyle = BorderStyle.None
            C164.BorderStyle = BorderStyle.None
            C165.BorderStyle = BorderStyle.None
            C161.BorderStyle = BorderStyle.None
            C167.BorderStyle = BorderStyle.None
            C168.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'C166'")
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
    ''' Same steps for picture C167, tied to the CC167 and C167 rows.
    ''' </summary>
    Public Sub P23_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles C167.Click
        Try
            If CC167.Checked = False Then
                CC167.Checked = True
                CC167.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC167'")
            End If
            C167.BorderStyle = BorderStyle.Fixed3D
            C162.BorderStyle = BorderStyle.None
            C163.BorderStyle = BorderStyle.None
            C164.BorderStyle = BorderStyle.None
            C165.BorderStyle = BorderStyle.None
            C166.BorderStyle = BorderStyle.None
            C161.BorderStyle = BorderStyle.None
            C168.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'C167'")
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
    ''' Last of the eight picture handlers. Its border list ends by resetting C161, so C168 is the
    ''' only picture left raised.
    ''' </summary>
    Public Sub P24_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles C168.Click
        Try
            If CC168.Checked = False Then
                CC168.Checked = True
                CC168.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC168'")
            End If
            C168.BorderStyle = BorderStyle.Fixed3D
            C162.BorderStyle = BorderStyle.None
            C163.BorderStyle = BorderStyle.None
            C164.BorderStyle = BorderStyle.None
            C165.BorderStyle = BorderStyle.None
            C166.BorderStyle = BorderStyle.None
            C167.BorderStyle = BorderStyle.None
            C161.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""

            ' Each handler names its own ImageName in the select, so the text shown always belongs
            ' to the picture that was just raised.
            executereader("Select * From PalmMaster Where ImageName = 'C168'")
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
    ''' Asks for confirmation before leaving. Yes clears the selections and closes the form; No
    ''' returns with nothing changed.
    ''' </summary>
    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        Try
            Dim answer As String
            answer = MsgBox("If You Close This Page, All Selected Yog Lines Will Be Cancelled. Do You Wish To Exit This Page ?", MsgBoxStyle.YesNo)
            If answer = vbYes Then
                ' The LIKE pattern resets every row whose ImageName starts with C in one
                ' statement. This covers all eight pictures here, and also any other C-prefixed
                ' rows the table holds.
                executereader("update PalmMaster Set Stts=No Where ImageName like 'C%'")
                ' Close runs only after the update returns. If the update throws, the catch shows
                ' the error and the form stays open with its selections intact.
                Me.Close()
            ElseIf answer = vbNo Then
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Deselects picture C161. It hides and unticks the box, drops the picture's border and writes
    ''' Stts=No, so the next Load keeps the box hidden.
    ''' </summary>
    Private Sub CS17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC161.Click
        Try
            CC161.Visible = False
            CC161.Checked = False
            ' The heading and description are cleared even when they show another picture's text,
            ' because all eight pictures share one panel.
            lblHdng.Text = ""
            C161.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            ' The screen changes before the database write. If the write fails, the box is already
            ' hidden while the row still says Yes, and the next Load shows it again. A box is only
            ' ever made visible together with being ticked, so this handler runs only on a picture
            ' that was selected.
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC161'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same deselection for C162: hides CC162, drops C162's border, clears the shared panel and
    ''' writes Stts=No to the CC162 row.
    ''' </summary>
    Private Sub CS18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC162.Click
        Try
            CC162.Visible = False
            CC162.Checked = False
            lblHdng.Text = ""
            C162.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC162'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same deselection for C163 and its CC163 row.
    ''' </summary>
    Private Sub CS19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC163.Click
        Try
            CC163.Visible = False
            CC163.Checked = False
            lblHdng.Text = ""
            C163.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC163'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same deselection for C164 and its CC164 row.
    ''' </summary>
    Private Sub CS20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC164.Click
        Try
            CC164.Visible = False
            CC164.Checked = False
            lblHdng.Text = ""
            C164.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC164'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same deselection for C165 and its CC165 row.
    ''' </summary>
    Private Sub CS21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC165.Click
        Try
            CC165.Visible = False
            CC165.Checked = False
            lblHdng.Text = ""
            C165.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC165'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same deselection for C166 and its CC166 row.
    ''' </summary>
    Private Sub CS22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC166.Click
        Try
            CC166.Visible = False
            CC166.Checked = False
            lblHdng.Text = ""
            C166.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC166'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same deselection for C167 and its CC167 row.
    ''' </summary>
    Private Sub CS23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC167.Click
        Try
            CC167.Visible = False
            CC167.Checked = False
            lblHdng.Text = ""
            C167.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC167'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Last of the eight deselection handlers, for C168 and its CC168 row. Together with the
    ''' picture handlers above, it keeps each box's visibility, tick and stored Stts in step.
    ''' </summary>
    Private Sub CS24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC168.Click
        Try
            CC168.Visible = False
            CC168.Checked = False
            lblHdng.Text = ""
            C168.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC168'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
