''' <summary>
''' Lets the user mark or unmark eight picture boxes, C81 to C88, each paired with a checkbox CC81
''' to CC88, and keeps the mark in the Stts flag of matching PalmMaster table rows. On load each
''' picture's row is queried and its checkbox is shown checked only if the row is already marked.
''' Clicking a picture marks its row, highlights that picture alone and shows its heading and
''' description in English or Hindi, chosen by the PalmMaster form's rbEnglish. Clicking a checkbox
''' unmarks its row again. Every query goes through executereader, and each handler reads the shared
''' MyReader right after its own call. The navigation buttons open Yog10 or Yog12 in the same MDI
''' parent, while BtnClose clears every C-prefixed mark before closing.
''' </summary>
Public Class Yog11

    ''' <summary>
    ''' Moves back to Yog10. Setting MdiParent before Show makes Yog10 open inside the PalmMaster
    ''' container instead of as a free window. No Stts flag is reset here, so the marks made on this
    ''' page stay in the table, unlike with BtnClose.
    ''' </summary>
    Private Sub BtnPrv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrv.Click
        Try
            Yog10.MdiParent = PalmMaster
            Yog10.Show()
            Yog10.Focus()
            ' The form closes only after the target form is shown and focused. If Show throws, the
            ' catch runs instead and this page stays open.
            Me.Close()
        Catch ex As Exception
            ' Any failure is reported in a message box and then swallowed, so the user remains on
            ' this page.
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Moves forward to Yog12, in the same way BtnPrv_Click moves back. Yog12 is hosted in
    ''' PalmMaster, and the marks are left untouched.
    ''' </summary>
    Private Sub btnNxt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNxt.Click
        Try
            Yog12.MdiParent = PalmMaster
            Yog12.Show()
            Yog12.Focus()
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Rebuilds the checkbox state from the database each time the form loads, so marks made
    ''' earlier and saved in the table reappear.
    ''' </summary>
    Private Sub Yog11_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' A row comes back only when the C81 row has Stts set to Yes. Read returning True
            ' therefore means "selected", and the query's ID value itself is never used.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C81'")
            If MyReader.Read = True Then
                ' A marked row gets a visible, checked box. An unmarked row has its box hidden, so
                ' a box the user can see always stands for a saved mark.
                CC81.Checked = True
                CC81.Visible = True
            Else
                CC81.Visible = False
                CC81.Checked = False
            End If
            ' Each of C82 to C88 repeats this same query-then-show pattern. Each one relies on
            ' MyReader holding the result of the executereader call just before it.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C82'")
            If MyReader.Read = True Then
                CC82.Checked = True
                CC82.Visible = True
            Else
                CC82.Visible = False
                CC82.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C83'")
            If MyReader.Read = True Then
                CC83.Checked = True
                CC83.Visible = True
            Else
                CC83.Visible = False
                CC83.Checked = False
            End If
            ' Each check reads by ImageName, while the click handlers write by ChkBoxName. A row
            ' needs both names to match, for example ImageName 'C84' with ChkBoxName 'CC84', for a
            ' saved mark to show up here.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C84'")
            If MyReader.Read = True Then
                CC84.Checked = True
                CC84.Visible = True
            Else
                CC84.Visible = False
                CC84.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C85'")
            If MyReader.Read = True Then
                CC85.Checked = True
                CC85.Visible = True
            Else
                CC85.Visible = False
                CC85.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C86'")
            If MyReader.Read = True Then
                CC86.Checked = True
                CC86.Visible = True
            Else
                CC86.Visible = False
                CC86.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C87'")
            If MyReader.Read = True Then
                CC87.Checked = True
                CC87.Visible = True
            Else
                CC87.Visible = False
                CC87.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C88'")
            If MyReader.Read = True Then
                CC88.Checked = True
                CC88.Visible = True
            Else
                CC88.Visible = False
                CC88.Checked = False
            End If
            ' Setting both MaximumSize and MinimumSize to the current Size stops the user from
            ' resizing the form. If any query above throws, control jumps to the catch, these two
            ' lines are skipped, and the form stays resizable.
            MaximumSize = Size
            MinimumSize = Size
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The Handles clause, not the method name, links each hover/leave pair to its picture. For
    ''' example, the PictureBox7 handlers serve C84 and the PictureBox4 handlers serve C85. The hand
    ''' cursor shows the picture can be clicked.
    ''' </summary>
    Private Sub PictureBox1_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C81.MouseHover
        C81.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C81.MouseLeave
        ' MouseLeave puts the default cursor back, so the hand only shows while the pointer is
        ' over C81.
        C81.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox2_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C82.MouseHover
        C82.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C82.MouseLeave
        C82.Cursor = Cursors.Default
    End Sub
    ''' <summary>
    ''' The C83 pair follows the same hand/default cursor pattern.
    ''' </summary>
    Private Sub PictureBox3_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C83.MouseHover
        C83.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C83.MouseLeave
        C83.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox7_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C84.MouseHover
        C84.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox7_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C84.MouseLeave
        C84.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' The C85 pair follows the same pattern, even though its method names say PictureBox4.
    ''' </summary>
    Private Sub PictureBox4_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C85.MouseHover
        C85.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C85.MouseLeave
        C85.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox8_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C86.MouseHover
        C86.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox8_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C86.MouseLeave
        C86.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' The C87 pair is wired through the PictureBox5 handlers.
    ''' </summary>
    Private Sub PictureBox5_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C87.MouseHover
        C87.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox5_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C87.MouseLeave
        C87.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' The C88 pair is wired through the PictureBox6 handlers, the last of the eight pairs.
    ''' </summary>
    Private Sub PictureBox6_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C88.MouseHover
        C88.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox6_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C88.MouseLeave
        C88.Cursor = Cursors.Default
    End Sub


    ''' <summary>
    ''' Selects C81. It marks the row if needed, moves the highlight to C81 and loads that row's
    ''' text into lblHdng and RichTextBox1.
    ''' </summary>
    Public Sub P17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C81.Click
        Try
            ' The update runs only on the first click. A second click on a picture already marked
            ' skips the database write and only redisplays the text.
            If CC81.Checked = False Then
                CC81.Checked = True
                CC81.Visible = True
                ' The mark is written by ChkBoxName, while the Load handler reads it back by
                ' ImageName.
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC81'")
            End If
            ' Only the clicked picture gets a Fixed3D border and the other seven are set to None.
            ' This keeps a single highlight no matter which picture was highlighted before.
            C81.BorderStyle = BorderStyle.Fixed3D
            C82.BorderStyle = BorderStyle.None
            C83.BorderStyle = BorderStyle.None
            C84.BorderStyle = BorderStyle.None
            C85.BorderStyle = BorderStyle.None
            C86.BorderStyle = BorderStyle.None
            C87.BorderStyle = BorderStyle.None
            C88.BorderStyle = BorderStyle.None
            ' The text is cleared before the lookup, so if no row has ImageName 'C81', both
            ' controls stay empty instead of showing the previous picture's text.
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            ' Select * pulls every column. The code below needs Heading, Desc, HeadingH and DescH
            ' to be present on the row.
            executereader("Select * From PalmMaster Where ImageName = 'C81'")
            If MyReader.Read = True Then
                ' The language is read from the PalmMaster form at click time. Changing the radio
                ' button later does not redraw this text until a picture is clicked again.
                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish
                    RichTextBox1.Font = fntEnglish
                    ' Only the English heading gets the " :-" suffix. For example, a Heading of
                    ' "Sun Line" shows as "Sun Line :-", while the Hindi HeadingH is shown as
                    ' stored.
                    lblHdng.Text = MyReader("Heading") & " :-"
                    RichTextBox1.Text = MyReader("Desc")
                Else
                    ' Hindi text uses fntHindi on both controls, so the heading and the body
                    ' always share one font.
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
    ''' Selects C82 in the same way P17_Click selects C81: it marks CC82 once, highlights C82 alone
    ''' and loads the C82 row's text.
    ''' </summary>
    Public Sub P18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C82.Click
        Try
            If CC82.Checked = False Then
                CC82.Checked = True
                CC82.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC82'")
            End If
            ' C82 is raised and C81 and C83 to C88 are flattened. Each handler lists all seven
            ' other pictures so that only one stays highlighted.
            C82.BorderStyle = BorderStyle.Fixed3D
            C81.BorderStyle = BorderStyle.None
            C83.BorderStyle = BorderStyle.None
            C84.BorderStyle = BorderStyle.None
            C85.BorderStyle = BorderStyle.None
            C86.BorderStyle = BorderStyle.None
            C87.BorderStyle = BorderStyle.None
            C88.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'C82'")
            If MyReader.Read = True Then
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
    ''' Selects C83. It uses the same mark, highlight and text-loading steps, keyed on CC83 and
    ''' ImageName 'C83'.
    ''' </summary>
    Public Sub P19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C83.Click
        Try
            If CC83.Checked = False Then
                CC83.Checked = True
                CC83.Visible = True
                ' Setting Stts to Yes here is what makes CC83 reappear checked the next time the
                ' form loads.
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC83'")
            End If
            C83.BorderStyle = BorderStyle.Fixed3D
            C82.BorderStyle = BorderStyle.None
            C81.BorderStyle = BorderStyle.None
            C84.BorderStyle = BorderStyle.None
            C85.BorderStyle = BorderStyle.None
            C86.BorderStyle = BorderStyle.None
            C87.BorderStyle = BorderStyle.None
            C88.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'C83'")
            If MyReader.Read = True Then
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
    ''' Selects C84. It marks CC84 if unchecked, highlights C84 and fills the text from the C84 row.
    ''' </summary>
    Public Sub P20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C84.Click
        Try
            If CC84.Checked = False Then
                CC84.Checked = True
                CC84.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC84'")
            End If
            C84.BorderStyle = BorderStyle.Fixed3D
            C82.BorderStyle = BorderStyle.None
            C83.BorderStyle = BorderStyle.None
            C81.BorderStyle = BorderStyle.None
            C85.BorderStyle = BorderStyle.None
            C86.BorderStyle = BorderStyle.None
            C87.BorderStyle = BorderStyle.None
            C88.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'C84'")
            If MyReader.Read = True Then
                ' As with every picture, the choice of English or Hindi depends only on
                ' PalmMaster.rbEnglish at the moment of the click.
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
    ''' Selects C85, following the same sequence for CC85 and ImageName 'C85'.
    ''' </summary>
    Public Sub P21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C85.Click
        Try
            If CC85.Checked = False Then
                CC85.Checked = True
                CC85.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC85'")
            End If
            C85.BorderStyle = BorderStyle.Fixed3D
            C82.BorderStyle = BorderStyle.None
            C83.BorderStyle = BorderStyle.None
            C84.BorderStyle = BorderStyle.None
            C81.BorderStyle = BorderStyle.None
            C86.BorderStyle = BorderStyle.None
            C87.BorderStyle = BorderStyle.None
            C88.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            ' If the query returns no row, Read is False and the two controls keep the empty text
            ' set just above.
            executereader("Select * From PalmMaster Where ImageName = 'C85'")
            If MyReader.Read = True Then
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
    ''' Selects C86. It marks CC86, flattens the other seven borders and shows the C86 row's heading
    ''' and description.
    ''' </summary>
    Public Sub P22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C86.Click
        Try
            If CC86.Checked = False Then
                CC86.Checked = True
                CC86.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC86'")
            End If
            C86.BorderStyle = BorderStyle.Fixed3D
            C82.BorderStyle = BorderStyle.None
            C83.BorderStyle = BorderStyle.None
            C84.BorderStyle = BorderStyle.None
            C85.BorderStyle = BorderStyle.None
            C81.BorderStyle = BorderStyle.None
            C87.BorderStyle = BorderStyle.None
            C88.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'C86'")
            If MyReader.Read = True Then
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
    ''' Selects C87. It uses the same steps keyed on CC87 and the row whose ImageName is 'C87'.
    ''' </summary>
    Public Sub P23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C87.Click
        Try
            If CC87.Checked = False Then
                CC87.Checked = True
                CC87.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC87'")
            End If
            C87.BorderStyle = BorderStyle.Fixed3D
            C82.BorderStyle = BorderStyle.None
            C83.BorderStyle = BorderStyle.None
            C84.BorderStyle = BorderStyle.None
            C85.BorderStyle = BorderStyle.None
            C86.BorderStyle = BorderStyle.None
            C81.BorderStyle = BorderStyle.None
            C88.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'C87'")
            If MyReader.Read = True Then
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
    ''' Selects C88, the last of the eight pictures, in the same way as the others.
    ''' </summary>
    Public Sub P24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C88.Click
        Try
            If CC88.Checked = False Then
                CC88.Checked = True
                CC88.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC88'")
            End If
            ' C88 is raised and C81 to C87 are cleared, keeping exactly one highlighted picture.
            C88.BorderStyle = BorderStyle.Fixed3D
            C82.BorderStyle = BorderStyle.None
            C83.BorderStyle = BorderStyle.None
            C84.BorderStyle = BorderStyle.None
            C85.BorderStyle = BorderStyle.None
            C86.BorderStyle = BorderStyle.None
            C87.BorderStyle = BorderStyle.None
            C81.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'C88'")
            If MyReader.Read = True Then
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
    ''' Closes the page only after confirmation, and wipes the selections in the table when it does.
    ''' </summary>
    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        Dim answer As String
        Try
            ' The MsgBox result is stored in the String variable answer and then compared with
            ' vbYes and vbNo.
            answer = MsgBox("If You Close This Page, All Selected Yog Lines Will Be Cancelled. Do You Wish To Exit This Page ?", MsgBoxStyle.YesNo)
            If answer = vbYes Then
                ' The LIKE 'C%' pattern resets Stts on every row whose ImageName starts with C.
                ' That covers C81 to C88 and any other row named that way.
                executereader("update PalmMaster Set Stts=No Where ImageName like 'C%'")
                ' The close happens only after the reset has been issued, so on the next load all
                ' eight checkboxes start hidden.
                Me.Close()


            ElseIf answer = vbNo Then

                ' Choosing No leaves the form open and keeps all marks as they are.
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message)

        End Try

    End Sub


    ''' <summary>
    ''' Unmarks C81 when its checkbox is clicked. The box hides itself, so C81 can only be marked
    ''' again by clicking its picture.
    ''' </summary>
    Private Sub CS33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC81.Click
        Try
            CC81.Visible = False
            ' Checked is forced to False whatever state the click toggled it to, so the box is
            ' left hidden and unchecked.
            CC81.Checked = False
            ' The heading, description and C81 border are cleared even if the displayed text
            ' belonged to another picture.
            lblHdng.Text = ""
            C81.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            ' The write uses ChkBoxName, the same key P17_Click uses when it marks the row.
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC81'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Unmarks C82 in the same way: it hides CC82, clears the text and the C82 border, and sets the
    ''' row's Stts to No.
    ''' </summary>
    Private Sub CS34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC82.Click
        Try
            CC82.Visible = False
            CC82.Checked = False
            lblHdng.Text = ""
            C82.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC82'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Unmarks C83. Hiding CC83 matches the rule that a visible box always stands for a saved mark.
    ''' </summary>
    Private Sub CS35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC83.Click
        Try
            CC83.Visible = False
            CC83.Checked = False
            lblHdng.Text = ""
            C83.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC83'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Unmarks C84. It clears its checkbox, the shared text and the C84 border, and writes Stts=No
    ''' for CC84.
    ''' </summary>
    Private Sub CS36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC84.Click
        Try
            CC84.Visible = False
            CC84.Checked = False
            lblHdng.Text = ""
            C84.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC84'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Unmarks C85. After this, the Load handler leaves CC85 hidden until C85 is clicked again.
    ''' </summary>
    Private Sub CS37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC85.Click
        Try
            CC85.Visible = False
            CC85.Checked = False
            lblHdng.Text = ""
            C85.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC85'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Unmarks C86, with the same effects for CC86 and C86.
    ''' </summary>
    Private Sub CS38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC86.Click
        Try
            CC86.Visible = False
            CC86.Checked = False
            lblHdng.Text = ""
            C86.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC86'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Unmarks C87, with the same effects for CC87 and C87.
    ''' </summary>
    Private Sub CS39_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC87.Click
        Try
            CC87.Visible = False
            CC87.Checked = False
            lblHdng.Text = ""
            C87.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC87'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Unmarks C88, the last of the eight checkbox handlers, with the same effects for CC88 and
    ''' C88.
    ''' </summary>
    Private Sub CS40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC88.Click
        Try
            CC88.Visible = False
            CC88.Checked = False
            lblHdng.Text = ""
            C88.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC88'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
