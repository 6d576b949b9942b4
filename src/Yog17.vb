''' <summary>
''' Lets the user mark or unmark eight clickable images, C129 to C136, each paired with a check box
''' CC129 to CC136, and keeps each mark in the Stts column of the PalmMaster table so it outlasts
''' the form. On load each check box is shown and ticked only when its row is already marked.
''' Clicking an image marks it, outlines it and shows its heading and description in English or
''' Hindi; clicking a visible check box unmarks it. Every database step goes through the shared
''' executereader helper, and each handler reads the shared MyReader straight after its own call.
''' Previous and Next swap this page for Yog16 or Yog18 inside the PalmMaster MDI window, while
''' Close can clear all C-prefixed marks.
''' </summary>
Public Class Yog17
    ''' <summary>
    ''' Goes back to Yog16. Marks are not reset here, because they live in the table and this form's
    ''' Load rebuilds its check boxes from it whenever it is opened again.
    ''' </summary>
    Private Sub BtnPrv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrv.Click
        Try
            ' MdiParent is set before Show so that Yog16 opens as a child inside the PalmMaster
            ' window rather than as a separate top-level window.
            Yog16.MdiParent = PalmMaster
            Yog16.Show()
            Yog16.Focus()
            ' This form closes only after the next page is shown and focused, so the MDI parent
            ' keeps a visible child throughout the switch.
            Me.Close()
        Catch ex As Exception
            ' A failure anywhere in the switch is only reported; if it comes before Close, this
            ' page stays open.
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Moves forward to Yog18 in the same way as the Previous button, again leaving every stored
    ''' mark untouched.
    ''' </summary>
    Private Sub btnNxt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNxt.Click
        Try
            Yog18.MdiParent = PalmMaster
            Yog18.Show()
            Yog18.Focus()
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Rebuilds the check boxes from the table: each image is tested on its own, and the form's
    ''' size is then locked.
    ''' </summary>
    Private Sub Yog17_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Any row with ImageName C129 and Stts Yes counts as a mark. The click handlers write
            ' Stts through ChkBoxName CC129, so the mark only comes back here if one row carries
            ' both names.
            Call executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C129'")
            ' Read returns True when at least one matching row exists; a second matching row
            ' changes nothing.
            If MyReader.Read = True Then
                CC129.Checked = True
                CC129.Visible = True
            Else
                CC129.Visible = False
                CC129.Checked = False
            End If
            ' The same test for C130. The blocks that follow repeat it for C131 to C136, each
            ' replacing MyReader before reading it.
            Call executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C130'")
            If MyReader.Read = True Then
                CC130.Checked = True
                CC130.Visible = True
            Else
                CC130.Visible = False
                CC130.Checked = False
            End If
            Call executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C131'")
            If MyReader.Read = True Then
                CC131.Checked = True
                CC131.Visible = True
            Else
                CC131.Visible = False
                CC131.Checked = False
            End If
            Call executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C132'")
            If MyReader.Read = True Then
                CC132.Checked = True
                CC132.Visible = True
            Else
                CC132.Visible = False
                CC132.Checked = False
            End If
            Call executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C133'")
            If MyReader.Read = True Then
                CC133.Checked = True
                CC133.Visible = True
            Else
                CC133.Visible = False
                CC133.Checked = False
            End If
            Call executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C134'")
            If MyReader.Read = True Then
                CC134.Checked = True
                CC134.Visible = True
            Else
                CC134.Visible = False
                CC134.Checked = False
            End If
            Call executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C135'")
            If MyReader.Read = True Then
                CC135.Checked = True
                CC135.Visible = True
            Else
                CC135.Visible = False
                CC135.Checked = False
            End If
            Call executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C136'")
            If MyReader.Read = True Then
                CC136.Checked = True
                CC136.Visible = True
            Else
                CC136.Visible = False
                CC136.Checked = False
            End If
            ' Setting both limits to the current size stops the user from resizing the form.
            Me.MaximumSize = Me.Size
            Me.MinimumSize = Me.Size
        Catch ex As Exception
            ' An error stops the remaining blocks, so the check boxes after the failing one keep
            ' their designer state.
            MsgBox(ex.Message)
        End Try
    End Sub
#Region "MouseHover/MouseLeave"
    ''' <summary>
    ''' The Handles clause decides which control this serves; the PictureBox numbers in these
    ''' handler names do not match the C controls they handle.
    ''' </summary>
    Private Sub PictureBox1_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C129.MouseHover
        Me.C129.Cursor = Cursors.Hand
    End Sub
    ''' <summary>
    ''' Leaving the image puts the default cursor back. Each pair below does the same for its own
    ''' image, C130 to C136.
    ''' </summary>
    Private Sub PictureBox1_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C129.MouseLeave
        Me.C129.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox2_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C130.MouseHover
        Me.C130.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox2_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C130.MouseLeave
        Me.C130.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox3_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C131.MouseHover
        Me.C131.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox3_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C131.MouseLeave
        Me.C131.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox7_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C132.MouseHover
        Me.C132.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox7_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C132.MouseLeave
        Me.C132.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox4_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C133.MouseHover
        Me.C133.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox4_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C133.MouseLeave
        Me.C133.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox8_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C134.MouseHover
        Me.C134.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox8_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C134.MouseLeave
        Me.C134.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox5_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C135.MouseHover
        Me.C135.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox5_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C135.MouseLeave
        Me.C135.Cursor = Cursors.Default
    End Sub
    ''' <summary>
    ''' The hand cursor signals that C136, like the others, can be clicked to mark it and show its
    ''' text.
    ''' </summary>
    Private Sub PictureBox6_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C136.MouseHover
        Me.C136.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox6_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C136.MouseLeave
        Me.C136.Cursor = Cursors.Default
    End Sub
#End Region
#Region "Click For Description and Heading"
    ''' <summary>
    ''' Marks C129 if needed, gives it the only raised border, then loads its heading and
    ''' description.
    ''' </summary>
    Public Sub P17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C129.Click
        Try
            ' The guard skips the update when the box is already ticked, so clicking a marked
            ' image again only refreshes its text.
            If Me.CC129.Checked = False Then
                Me.CC129.Checked = True
                Me.CC129.Visible = True
                ' The row is found by ChkBoxName, not ImageName. Clicking C129 sets Stts to Yes on
                ' the row named CC129.
                Call executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC129'")
            End If
            ' After this block exactly one of the eight images has the Fixed3D border, which shows
            ' the user which image's text is on screen.
            Me.C129.BorderStyle = BorderStyle.Fixed3D
            Me.C130.BorderStyle = BorderStyle.None
            Me.C131.BorderStyle = BorderStyle.None
            Me.C132.BorderStyle = BorderStyle.None
            Me.C133.BorderStyle = BorderStyle.None
            Me.C134.BorderStyle = BorderStyle.None
            Me.C135.BorderStyle = BorderStyle.None
            Me.C136.BorderStyle = BorderStyle.None

            ' Both fields are cleared before the lookup. If the row is missing, or the query
            ' throws, the text of the previously clicked image does not stay on screen.
            Me.lblHdng.Text = ""

            Me.RichTextBox1.Text = ""
            ' Only the first matching row is used. If no row matches, both fields stay empty.
            Call executereader("Select * From PalmMaster Where ImageName = 'C129'")
            If MyReader.Read = True Then
                ' The language is read from the main form's rbEnglish option each time an image is
                ' clicked. Changing the option later does not refresh text already on screen until
                ' an image is clicked again.
                If PalmMaster.rbEnglish.Checked = True Then
                    Me.lblHdng.Font = fntEnglish
                    Me.RichTextBox1.Font = fntEnglish
                    ' Only the English heading gets the " :-" suffix. For example, a heading of
                    ' Fate is shown as "Fate :-", while HeadingH is shown unchanged.
                    Me.lblHdng.Text = MyReader.Item("Heading") & " :-"
                    Me.RichTextBox1.Text = MyReader.Item("Desc")
                Else
                    ' The Hindi columns use fntHindi for both controls, so the font must be set
                    ' before the text for the text to show in it.
                    Me.lblHdng.Font = fntHindi
                    Me.RichTextBox1.Font = fntHindi
                    Me.lblHdng.Text = MyReader.Item("HeadingH")
                    Me.RichTextBox1.Text = MyReader.Item("DescH")
                End If
            End If
        Catch ex As Exception
            ' The message is shown, and any steps already done stay done: the tick, the update and
            ' the border change.
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same steps as the C129 handler, applied to C130 and the row with ChkBoxName CC130.
    ''' </summary>
    Public Sub P18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C130.Click
        Try
            If Me.CC130.Checked = False Then
                Me.CC130.Checked = True
                Me.CC130.Visible = True
                Call executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC130'")
            End If
            ' C130 gets the raised border and the other seven are reset, so the single-highlight
            ' rule holds.
            Me.C130.BorderStyle = BorderStyle.Fixed3D
            Me.C129.BorderStyle = BorderStyle.None
            Me.C131.BorderStyle = BorderStyle.None
            Me.C132.BorderStyle = BorderStyle.None
            Me.C133.BorderStyle = BorderStyle.None
            Me.C134.BorderStyle = BorderStyle.None
            Me.C135.BorderStyle = BorderStyle.None
            Me.C136.BorderStyle = BorderStyle.None

            Me.lblHdng.Text = ""

            Me.RichTextBox1.Text = ""
            Call executereader("Select * From PalmMaster Where ImageName = 'C130'")
            If MyReader.Read = True Then
                If PalmMaster.rbEnglish.Checked = True Then
                    Me.lblHdng.Font = fntEnglish
                    Me.RichTextBox1.Font = fntEnglish
                    Me.lblHdng.Text = MyReader.Item("Heading") & " :-"
                    Me.RichTextBox1.Text = MyReader.Item("Desc")
                Else
                    Me.lblHdng.Font = fntHindi
                    Me.RichTextBox1.Font = fntHindi
                    Me.lblHdng.Text = MyReader.Item("HeadingH")
                    Me.RichTextBox1.Text = MyReader.Item("DescH")
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same steps for C131 and CC131. This handler has no blank lines, but its order is the same:
    ''' mark, highlight, clear, look up.
    ''' </summary>
    Public Sub P19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C131.Click
        Try
            If Me.CC131.Checked = False Then
                Me.CC131.Checked = True
                Me.CC131.Visible = True
                Call executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC131'")
            End If
            Me.C131.BorderStyle = BorderStyle.Fixed3D
            Me.C130.BorderStyle = BorderStyle.None
            Me.C129.BorderStyle = BorderStyle.None
            Me.C132.BorderStyle = BorderStyle.None
            Me.C133.BorderStyle = BorderStyle.None
            Me.C134.BorderStyle = BorderStyle.None
            Me.C135.BorderStyle = BorderStyle.None
            Me.C136.BorderStyle = BorderStyle.None
            Me.lblHdng.Text = ""
            Me.RichTextBox1.Text = ""
            Call executereader("Select * From PalmMaster Where ImageName = 'C131'")
            If MyReader.Read = True Then
                If PalmMaster.rbEnglish.Checked = True Then
                    Me.lblHdng.Font = fntEnglish
                    Me.RichTextBox1.Font = fntEnglish
                    Me.lblHdng.Text = MyReader.Item("Heading") & " :-"
                    Me.RichTextBox1.Text = MyReader.Item("Desc")
                Else
                    Me.lblHdng.Font = fntHindi
                    Me.RichTextBox1.Font = fntHindi
                    Me.lblHdng.Text = MyReader.Item("HeadingH")
                    Me.RichTextBox1.Text = MyReader.Item("DescH")
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same steps for C132 and CC132, with its text read from the row whose ImageName is C132.
    ''' </summary>
    Public Sub P20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C132.Click
        Try
            If Me.CC132.Checked = False Then
                Me.CC132.Checked = True
                Me.CC132.Visible = True
                Call executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC132'")
            End If
            Me.C132.BorderStyle = BorderStyle.Fixed3D
            Me.C130.BorderStyle = BorderStyle.None
            Me.C131.BorderStyle = BorderStyle.None
            Me.C129.BorderStyle = BorderStyle.None
            Me.C133.BorderStyle = BorderStyle.None
            Me.C134.BorderStyle = BorderStyle.None
            Me.C135.BorderStyle = BorderStyle.None
            Me.C136.BorderStyle = BorderStyle.None

            Me.lblHdng.Text = ""

            Me.RichTextBox1.Text = ""
            Call executereader("Select * From PalmMaster Where ImageName = 'C132'")
            If MyReader.Read = True Then
                If PalmMaster.rbEnglish.Checked = True Then
                    Me.lblHdng.Font = fntEnglish
                    Me.RichTextBox1.Font = fntEnglish
                    Me.lblHdng.Text = MyReader.Item("Heading") & " :-"
                    Me.RichTextBox1.Text = MyReader.Item("Desc")
                Else
                    Me.lblHdng.Font = fntHindi
                    Me.RichTextBox1.Font = fntHindi
                    Me.lblHdng.Text = MyReader.Item("HeadingH")
                    Me.RichTextBox1.Text = MyReader.Item("DescH")
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same steps for C133 and CC133.
    ''' </summary>
    Public Sub P21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C133.Click
        Try
            If Me.CC133.Checked = False Then
                Me.CC133.Checked = True
                Me.CC133.Visible = True
                Call executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC133'")
            End If
            Me.C133.BorderStyle = BorderStyle.Fixed3D
            Me.C130.BorderStyle = BorderStyle.None
            Me.C131.BorderStyle = BorderStyle.None
            Me.C132.BorderStyle = BorderStyle.None
            Me.C129.BorderStyle = BorderStyle.None
            Me.C134.BorderStyle = BorderStyle.None
            Me.C135.BorderStyle = BorderStyle.None
            Me.C136.BorderStyle = BorderStyle.None

            Me.lblHdng.Text = ""

            Me.RichTextBox1.Text = ""
            Call executereader("Select * From PalmMaster Where ImageName = 'C133'")
            If MyReader.Read = True Then
                If PalmMaster.rbEnglish.Checked = True Then
                    Me.lblHdng.Font = fntEnglish
                    Me.RichTextBox1.Font = fntEnglish
                    Me.lblHdng.Text = MyReader.Item("Heading") & " :-"
                    Me.RichTextBox1.Text = MyReader.Item("Desc")
                Else
                    Me.lblHdng.Font = fntHindi
                    Me.RichTextBox1.Font = fntHindi
                    Me.lblHdng.Text = MyReader.Item("HeadingH")
                    Me.RichTextBox1.Text = MyReader.Item("DescH")
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same steps for C134 and CC134.
    ''' </summary>
    Public Sub P22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C134.Click
        Try
            If Me.CC134.Checked = False Then
                Me.CC134.Checked = True
                Me.CC134.Visible = True
                Call executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC134'")
            End If
            Me.C134.BorderStyle = BorderStyle.Fixed3D
            Me.C130.BorderStyle = BorderStyle.None
            Me.C131.BorderStyle = BorderStyle.None
            Me.C132.BorderStyle = BorderStyle.None
            Me.C133.BorderStyle = BorderStyle.None
            Me.C129.BorderStyle = BorderStyle.None
            Me.C135.BorderStyle = BorderStyle.None
            Me.C136.BorderStyle = BorderStyle.None


            Me.lblHdng.Text = ""

            Me.RichTextBox1.Text = ""
            Call executereader("Select * From PalmMaster Where ImageName = 'C134'")
            If MyReader.Read = True Then
                If PalmMaster.rbEnglish.Checked = True Then
                    Me.lblHdng.Font = fntEnglish
                    Me.RichTextBox1.Font = fntEnglish
                    Me.lblHdng.Text = MyReader.Item("Heading") & " :-"
                    Me.RichTextBox1.Text = MyReader.Item("Desc")
                Else
                    Me.lblHdng.Font = fntHindi
                    Me.RichTextBox1.Font = fntHindi
                    Me.lblHdng.Text = MyReader.Item("HeadingH")
                    Me.RichTextBox1.Text = MyReader.Item("DescH")
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same steps for C135 and CC135.
    ''' </summary>
    Public Sub P23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C135.Click
        Try
            If Me.CC135.Checked = False Then
                Me.CC135.Checked = True
                Me.CC135.Visible = True
                Call executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC135'")
            End If
            Me.C135.BorderStyle = BorderStyle.Fixed3D
            Me.C130.BorderStyle = BorderStyle.None
            Me.C131.BorderStyle = BorderStyle.None
            Me.C132.BorderStyle = BorderStyle.None
            Me.C133.BorderStyle = BorderStyle.None
            Me.C134.BorderStyle = BorderStyle.None
            Me.C129.BorderStyle = BorderStyle.None
            Me.C136.BorderStyle = BorderStyle.None

            Me.lblHdng.Text = ""

            Me.RichTextBox1.Text = ""
            Call executereader("Select * From PalmMaster Where ImageName = 'C135'")
            If MyReader.Read = True Then
                If PalmMaster.rbEnglish.Checked = True Then
                    Me.lblHdng.Font = fntEnglish
                    Me.RichTextBox1.Font = fntEnglish
                    Me.lblHdng.Text = MyReader.Item("Heading") & " :-"
                    Me.RichTextBox1.Text = MyReader.Item("Desc")
                Else
                    Me.lblHdng.Font = fntHindi
                    Me.RichTextBox1.Font = fntHindi
                    Me.lblHdng.Text = MyReader.Item("HeadingH")
                    Me.RichTextBox1.Text = MyReader.Item("DescH")
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same steps for C136 and CC136, the last of the eight images on this page.
    ''' </summary>
    Public Sub P24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C136.Click
        Try
            If Me.CC136.Checked = False Then
                Me.CC136.Checked = True
                Me.CC136.Visible = True
                Call executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC136'")
            End If
            Me.C136.BorderStyle = BorderStyle.Fixed3D
            Me.C130.BorderStyle = BorderStyle.None
            Me.C131.BorderStyle = BorderStyle.None
            Me.C132.BorderStyle = BorderStyle.None
            Me.C133.BorderStyle = BorderStyle.None
            Me.C134.BorderStyle = BorderStyle.None
            Me.C135.BorderStyle = BorderStyle.None
            Me.C129.BorderStyle = BorderStyle.None

            Me.lblHdng.Text = ""

            Me.RichTextBox1.Text = ""
            Call executereader("Select * From PalmMaster Where ImageName = 'C136'")
            If MyReader.Read = True Then
                If PalmMaster.rbEnglish.Checked = True Then
                    Me.lblHdng.Font = fntEnglish
                    Me.RichTextBox1.Font = fntEnglish
                    Me.lblHdng.Text = MyReader.Item("Heading") & " :-"
                    Me.RichTextBox1.Text = MyReader.Item("Desc")
                Else
                    Me.lblHdng.Font = fntHindi
                    Me.RichTextBox1.Font = fntHindi
                    Me.lblHdng.Text = MyReader.Item("HeadingH")
                    Me.RichTextBox1.Text = MyReader.Item("DescH")
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
#End Region
#Region "Window Close Window"
    ''' <summary>
    ''' Closes the page only after the user confirms, and clears stored marks as part of that.
    ''' </summary>
    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        Try
            Dim answer As String
            ' The prompt warns that confirming cancels every selected line; the reset below is
            ' what carries out that cancel.
            answer = MsgBox("If You Close This Page, All Selected Yog Lines Will Be Cancelled. Do You Wish To Exit This Page ?", MsgBoxStyle.YesNo)
            If answer = vbYes Then
                ' The LIKE 'C%' pattern resets every row whose ImageName starts with C, not only
                ' C129 to C136, so marks made on other pages using such rows are cleared too.
                Call executereader("update PalmMaster Set Stts=No Where ImageName like 'C%'")
                ' The form closes only after the reset has been sent; if the update throws, the
                ' form stays open and the error is shown.
                Me.Close()
            ElseIf answer = vbNo Then
                ' Choosing No leaves both the form and every mark as they are.
                Exit Sub
            End If
        Catch ex As Exception
            ' An error from the update is reported, and the page remains open.
            MsgBox(ex.Message)
        End Try
    End Sub
#End Region
#Region "CheckBoxes Click"
    ''' <summary>
    ''' Unmarks C129: hides and unticks its box, removes its border and clears the text area, then
    ''' stores Stts as No.
    ''' </summary>
    Private Sub CS33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC129.Click
        Try
            ' Once the box is hidden it cannot be clicked again. Clicking image C129 is the only
            ' way to mark it again.
            Me.CC129.Visible = False
            Me.CC129.Checked = False
            ' The text area is cleared even when another image's text was on screen, so after any
            ' unmark no description is shown.
            Me.lblHdng.Text = ""
            Me.C129.BorderStyle = BorderStyle.None
            Me.RichTextBox1.Text = ""
            ' As in the mark handler, the row is found by ChkBoxName; clicking CC129 sets Stts to
            ' No on the CC129 row.
            Call executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC129'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same unmark steps for CC130 and image C130.
    ''' </summary>
    Private Sub CS34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC130.Click
        Try
            Me.CC130.Visible = False
            Me.CC130.Checked = False
            Me.lblHdng.Text = ""
            Me.C130.BorderStyle = BorderStyle.None
            Me.RichTextBox1.Text = ""
            Call executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC130'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same unmark steps for CC131 and image C131.
    ''' </summary>
    Private Sub CS35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC131.Click
        Try
            Me.CC131.Visible = False
            Me.CC131.Checked = False
            Me.lblHdng.Text = ""
            Me.C131.BorderStyle = BorderStyle.None
            Me.RichTextBox1.Text = ""
            Call executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC131'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same unmark steps for CC132 and image C132.
    ''' </summary>
    Private Sub CS36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC132.Click
        Try
            Me.CC132.Visible = False
            Me.CC132.Checked = False
            Me.lblHdng.Text = ""
            Me.C132.BorderStyle = BorderStyle.None
            Me.RichTextBox1.Text = ""
            Call executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC132'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same unmark steps for CC133 and image C133.
    ''' </summary>
    Private Sub CS37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC133.Click
        Try
            Me.CC133.Visible = False
            Me.CC133.Checked = False
            Me.lblHdng.Text = ""
            Me.C133.BorderStyle = BorderStyle.None
            Me.RichTextBox1.Text = ""
            Call executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC133'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same unmark steps for CC134 and image C134.
    ''' </summary>
    Private Sub CS38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC134.Click
        Try
            Me.CC134.Visible = False
            Me.CC134.Checked = False
            Me.lblHdng.Text = ""
            Me.C134.BorderStyle = BorderStyle.None
            Me.RichTextBox1.Text = ""
            Call executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC134'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same unmark steps for CC135 and image C135.
    ''' </summary>
    Private Sub CS39_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC135.Click
        Try
            Me.CC135.Visible = False
            Me.CC135.Checked = False
            Me.lblHdng.Text = ""
            Me.C135.BorderStyle = BorderStyle.None
            Me.RichTextBox1.Text = ""
            Call executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC135'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same unmark steps for CC136 and image C136. Its stored No is what Load reads the next time
    ''' this page opens.
    ''' </summary>
    Private Sub CS40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC136.Click
        Try
            Me.CC136.Visible = False
            Me.CC136.Checked = False
            Me.lblHdng.Text = ""
            Me.C136.BorderStyle = BorderStyle.None
            Me.RichTextBox1.Text = ""
            Call executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC136'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
#End Region

End Class
