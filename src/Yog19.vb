''' <summary>
''' Runs one page of eight clickable pictures, C145 to C152, each paired with a checkbox, CC145 to
''' CC152, whose selected state is kept in a Stts column of the PalmMaster table. Every query goes
''' through the shared executereader helper, and the result is read back from MyReader. On load,
''' each checkbox is shown and checked only when its row is already marked Yes. Clicking a picture
''' marks that row Yes, highlights the picture, and shows its heading and description in English or
''' Hindi, chosen by rbEnglish on the PalmMaster form. Clicking a checkbox clears that one
''' selection, Close clears all of them after confirmation, and Prev/Next hand over to the Yog18 and
''' yog20 forms inside the same MDI parent.
''' </summary>
Public Class Yog19

    ''' <summary>
    ''' Opens the previous page as an MDI child of the PalmMaster form, then closes this one.
    ''' MdiParent is set before Show so Yog18 appears inside the parent window rather than as a
    ''' separate top-level window. Selections are not touched here because they already live in the
    ''' table, and Yog19_Load rebuilds them from there the next time this page opens.
    ''' </summary>
    Private Sub BtnPrv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrv.Click
        Try
            Yog18.MdiParent = PalmMaster
            Yog18.Show()
            Yog18.Focus()
            ' Closing comes last, after the other page is visible. If any earlier step throws, the
            ' Catch shows the message and this form stays open, so the user is never left with no
            ' page.
            Me.Close()

        Catch ex As Exception
            ' Any failure in the navigation steps is only reported; nothing is retried or rolled
            ' back.
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Mirror of BtnPrv_Click for the next page. Selections made here persist through the table
    ''' rather than through this form, so closing it loses nothing that the table holds.
    ''' </summary>
    Private Sub btnNxt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNxt.Click
        Try
            yog20.MdiParent = PalmMaster
            yog20.Show()
            yog20.Focus()
            Me.Close()
        Catch ex As Exception
            ' Same handling as the previous-page button: report the error and leave this form in
            ' place.
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the checkbox state from the table each time the form loads, so the page reflects
    ''' selections saved earlier or made before navigating away. Each of the eight blocks runs the
    ''' same query for a different ImageName.
    ''' </summary>
    Private Sub Yog19_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' executereader leaves its result in MyReader, and Read is True only when at least one
            ' matching row exists. For example, if the row with ImageName 'C145' has Stts Yes,
            ' CC145 ends up visible and checked; if that row is No or absent, CC145 is hidden and
            ' unchecked. The click handlers write Stts by ChkBoxName, so a row must carry matching
            ' ImageName and ChkBoxName values ('C145' with 'CC145') for a saved selection to show
            ' here again.
            Call executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C145'")
            If MyReader.Read Then
                CC145.Checked = True : CC145.Visible = True
            Else
                CC145.Visible = False
                CC145.Checked = False
            End If

            ' Same test for C146/CC146. Every block reuses MyReader for a fresh query, so the
            ' blocks only work in sequence and must not be interleaved.
            Call executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C146'")
            If MyReader.Read Then
                CC146.Checked = True : CC146.Visible = True
            Else
                CC146.Visible = False
                CC146.Checked = False
            End If

            ' Same test for C147/CC147.
            Call executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C147'")
            If MyReader.Read Then
                CC147.Checked = True : CC147.Visible = True
            Else
                CC147.Visible = False
                CC147.Checked = False
            End If

            ' Same test for C148/CC148.
            Call executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C148'")
            If MyReader.Read Then
                CC148.Checked = True : CC148.Visible = True
            Else
                CC148.Visible = False
                CC148.Checked = False
            End If

            ' Same test for C149/CC149.
            Call executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C149'")
            If MyReader.Read Then
                CC149.Checked = True : CC149.Visible = True
            Else
                CC149.Visible = False
                CC149.Checked = False
            End If

            ' Same test for C150/CC150.
            Call executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C150'")
            If MyReader.Read Then
                CC150.Checked = True : CC150.Visible = True
            Else
                CC150.Visible = False
                CC150.Checked = False
            End If

            ' Same test for C151/CC151.
            Call executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C151'")
            If MyReader.Read Then
                CC151.Checked = True : CC151.Visible = True
            Else
                CC151.Visible = False
                CC151.Checked = False
            End If

            ' Same test for C152/CC152, the last picture on this page.
            Call executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C152'")
            If MyReader.Read Then
                CC152.Checked = True : CC152.Visible = True
            Else
                CC152.Visible = False
                CC152.Checked = False
            End If

            ' Setting the maximum and minimum to the current size locks the form at its designed
            ' size. Because this comes after all eight queries, an exception in any query skips it
            ' and the form stays resizable.
            Me.MaximumSize = Me.Size
            Me.MinimumSize = Me.Size
        Catch ex As Exception
            ' One failing query stops the remaining blocks, so later checkboxes keep their
            ' designer state.
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The handler names do not follow the picture order (PictureBox7 handles C148, PictureBox4
    ''' handles C149, and so on). The Handles clause decides which picture each one serves. The hand
    ''' cursor on hover and the default cursor on leave mark the pictures as clickable.
    ''' </summary>
    Private Sub PictureBox1_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C145.MouseHover
        C145.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox1_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C145.MouseLeave
        C145.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox2_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C146.MouseHover
        C146.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox2_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C146.MouseLeave
        C146.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox3_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C147.MouseHover
        C147.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox3_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C147.MouseLeave
        C147.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Serves C148 despite its name; the numbering in these handler names is not meaningful.
    ''' </summary>
    Private Sub PictureBox7_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C148.MouseHover
        C148.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox7_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C148.MouseLeave
        C148.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox4_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C149.MouseHover
        C149.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox4_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C149.MouseLeave
        C149.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox8_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C150.MouseHover
        C150.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox8_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C150.MouseLeave
        C150.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox5_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C151.MouseHover
        C151.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox5_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C151.MouseLeave
        C151.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox6_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C152.MouseHover
        C152.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox6_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C152.MouseLeave
        C152.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Selects picture C145 and shows its text. P18 through P24 repeat this exactly for C146 to
    ''' C152, each with its own ImageName and ChkBoxName literals, so any change to this flow must
    ''' be made in all eight handlers.
    ''' </summary>
    Sub P17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C145.Click
        Try
            ' The update runs only when the checkbox is not already checked, so repeat clicks on
            ' an already selected picture just redisplay its text without writing again. The
            ' checkbox becomes visible here, and that is the only way to make a hidden checkbox
            ' reappear.
            If CC145.Checked = False Then
                CC145.Checked = True : CC145.Visible = True
                Call executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC145'")
            End If

            ' Exactly one picture gets the 3D border and the other seven are reset by name. Adding
            ' or removing a picture therefore means editing this list in every click handler.
            C145.BorderStyle = BorderStyle.Fixed3D : C146.BorderStyle = BorderStyle.None
            C147.BorderStyle = BorderStyle.None : C148.BorderStyle = BorderStyle.None
            C149.BorderStyle = BorderStyle.None : C150.BorderStyle = BorderStyle.None
            C151.BorderStyle = BorderStyle.None : C152.BorderStyle = BorderStyle.None

            ' The panel is cleared first so that, if no row matches below, it stays empty instead
            ' of still showing the previously clicked picture's text.
            lblHdng.Text = "" : RichTextBox1.Text = ""

            ' Selected by ImageName, whereas the update above targets ChkBoxName; both must
            ' identify the same row. Select * brings back both language pairs, Heading/Desc and
            ' HeadingH/DescH.
            Call executereader("Select * From PalmMaster Where ImageName = 'C145'")
            If MyReader.Read Then
                ' The language is read from the PalmMaster form at click time. Switching it does
                ' not change text already shown; the new language appears on the next picture
                ' click.
                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish
                    RichTextBox1.Font = fntEnglish
                    ' Only the English heading gets the " :-" suffix, so a heading of "Line" is
                    ' shown as "Line :-". The Hindi heading below is shown exactly as stored.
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
    ''' Same flow as P17_Click, for picture C146 and checkbox CC146.
    ''' </summary>
    Sub P18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C146.Click
        Try
            If CC146.Checked = False Then
                CC146.Checked = True : CC146.Visible = True
                Call executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC146'")
            End If
            ' C146 is highlighted here and the border list names C145 instead, so the other seven
            ' pictures are still all reset.
            C146.BorderStyle = BorderStyle.Fixed3D : C145.BorderStyle = BorderStyle.None
            C147.BorderStyle = BorderStyle.None : C148.BorderStyle = BorderStyle.None
            C149.BorderStyle = BorderStyle.None : C150.BorderStyle = BorderStyle.None
            C151.BorderStyle = BorderStyle.None : C152.BorderStyle = BorderStyle.None

            lblHdng.Text = "" : RichTextBox1.Text = ""

            Call executereader("Select * From PalmMaster Where ImageName = 'C146'")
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
    ''' Same flow as P17_Click, for picture C147 and checkbox CC147.
    ''' </summary>
    Sub P19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C147.Click
        Try
            If CC147.Checked = False Then
                CC147.Checked = True : CC147.Visible = True
                Call executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC147'")
            End If
            C147.BorderStyle = BorderStyle.Fixed3D : C146.BorderStyle = BorderStyle.None
            C145.BorderStyle = BorderStyle.None : C148.BorderStyle = BorderStyle.None
            C149.BorderStyle = BorderStyle.None : C150.BorderStyle = BorderStyle.None
            C151.BorderStyle = BorderStyle.None : C152.BorderStyle = BorderStyle.None

            lblHdng.Text = "" : RichTextBox1.Text = ""

            Call executereader("Select * From PalmMaster Where ImageName = 'C147'")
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
    ''' Same flow as P17_Click, for picture C148 and checkbox CC148.
    ''' </summary>
    Sub P20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C148.Click
        Try
            If CC148.Checked = False Then
                CC148.Checked = True : CC148.Visible = True
                Call executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC148'")
            End If
            C148.BorderStyle = BorderStyle.Fixed3D : C146.BorderStyle = BorderStyle.None
            C147.BorderStyle = BorderStyle.None : C145.BorderStyle = BorderStyle.None
            C149.BorderStyle = BorderStyle.None : C150.BorderStyle = BorderStyle.None
            C151.BorderStyle = BorderStyle.None : C152.BorderStyle = BorderStyle.None

            lblHdng.Text = "" : RichTextBox1.Text = ""

            Call executereader("Select * From PalmMaster Where ImageName = 'C148'")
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
    ''' Same flow as P17_Click, for picture C149 and checkbox CC149.
    ''' </summary>
    Sub P21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C149.Click
        Try
            If CC149.Checked = False Then
                CC149.Checked = True : CC149.Visible = True
                Call executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC149'")
            End If
            C149.BorderStyle = BorderStyle.Fixed3D : C146.BorderStyle = BorderStyle.None
            C147.BorderStyle = BorderStyle.None : C148.BorderStyle = BorderStyle.None
            C145.BorderStyle = BorderStyle.None : C150.BorderStyle = BorderStyle.None
            C151.BorderStyle = BorderStyle.None : C152.BorderStyle = BorderStyle.None

            lblHdng.Text = "" : RichTextBox1.Text = ""

            Call executereader("Select * From PalmMaster Where ImageName = 'C149'")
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
    ''' Same flow as P17_Click, for picture C150 and checkbox CC150.
    ''' </summary>
    Sub P22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C150.Click
        Try
            If CC150.Checked = False Then
                CC150.Checked = True : CC150.Visible = True
                Call executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC150'")
            End If
            C150.BorderStyle = BorderStyle.Fixed3D : C146.BorderStyle = BorderStyle.None
            C147.BorderStyle = BorderStyle.None : C148.BorderStyle = BorderStyle.None
            C149.BorderStyle = BorderStyle.None : C145.BorderStyle = BorderStyle.None
            C151.BorderStyle = BorderStyle.None : C152.BorderStyle = BorderStyle.None

            lblHdng.Text = "" : RichTextBox1.Text = ""

            Call executereader("Select * From PalmMaster Where ImageName = 'C150'")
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
    ''' Same flow as P17_Click, for picture C151 and checkbox CC151.
    ''' </summary>
    Sub P23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C151.Click
        Try
            If CC151.Checked = False Then
                CC151.Checked = True : CC151.Visible = True
                Call executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC151'")
            End If
            C151.BorderStyle = BorderStyle.Fixed3D : C146.BorderStyle = BorderStyle.None
            C147.BorderStyle = BorderStyle.None : C148.BorderStyle = BorderStyle.None
            C149.BorderStyle = BorderStyle.None : C150.BorderStyle = BorderStyle.None
            C145.BorderStyle = BorderStyle.None : C152.BorderStyle = BorderStyle.None

            lblHdng.Text = "" : RichTextBox1.Text = ""

            Call executereader("Select * From PalmMaster Where ImageName = 'C151'")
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
    ''' Same flow as P17_Click, for picture C152 and checkbox CC152, the last picture on the page.
    ''' </summary>
    Sub P24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C152.Click
        Try
            If CC152.Checked = False Then
                CC152.Checked = True : CC152.Visible = True
                Call executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC152'")
            End If
            C152.BorderStyle = BorderStyle.Fixed3D : C146.BorderStyle = BorderStyle.None
            C147.BorderStyle = BorderStyle.None : C148.BorderStyle = BorderStyle.None
            C149.BorderStyle = BorderStyle.None : C150.BorderStyle = BorderStyle.None
            C151.BorderStyle = BorderStyle.None : C145.BorderStyle = BorderStyle.None

            lblHdng.Text = "" : RichTextBox1.Text = ""

            Call executereader("Select * From PalmMaster Where ImageName = 'C152'")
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
    ''' Closing this way discards selections, unlike Prev/Next, which keep them in the table. The
    ''' user is asked first because the reset cannot be undone from this form.
    ''' </summary>
    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        Try
            Dim answer As String = MsgBox("If You Close This Page, All Selected Yog Lines Will Be Cancelled. Do You Wish To Exit This Page ?", MsgBoxStyle.YesNo)
            If answer = vbYes Then
                ' The pattern 'C%' resets every row whose ImageName matches, not only the eight
                ' pictures on this page. Any other page whose rows use the same prefix loses its
                ' selections too. The form closes only after the update has run without throwing.
                Call executereader("update PalmMaster Set Stts=No Where ImageName like 'C%'")
                Me.Close()
            ElseIf answer = vbNo Then
                ' Answering No leaves both the form and the table unchanged.
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Deselects C145 through its checkbox. Clicking the checkbox always ends unchecked and hidden,
    ''' regardless of the state the click would normally toggle to. Because the checkbox is then
    ''' hidden, it can only come back through P17_Click on the picture. CS2 through CS8 do the same
    ''' for the other seven pairs.
    ''' </summary>
    Private Sub CS1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC145.Click
        Try
            CC145.Visible = False : CC145.Checked = False
            ' The heading and description are cleared whichever picture they were showing, while
            ' only this picture's border is reset.
            lblHdng.Text = "" : C145.BorderStyle = BorderStyle.None : RichTextBox1.Text = ""
            ' Writes by ChkBoxName, matching the key P17_Click uses when it sets Stts to yes, so
            ' the next Yog19_Load hides this checkbox.
            Call executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC145'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same as CS1_Click, for CC146 and picture C146.
    ''' </summary>
    Private Sub CS2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC146.Click
        Try
            CC146.Visible = False : CC146.Checked = False
            lblHdng.Text = "" : C146.BorderStyle = BorderStyle.None : RichTextBox1.Text = ""
            Call executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC146'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same as CS1_Click, for CC147 and picture C147.
    ''' </summary>
    Private Sub CS3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC147.Click
        Try
            CC147.Visible = False : CC147.Checked = False
            lblHdng.Text = "" : C147.BorderStyle = BorderStyle.None : RichTextBox1.Text = ""
            Call executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC147'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same as CS1_Click, for CC148 and picture C148.
    ''' </summary>
    Private Sub CS4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC148.Click
        Try
            CC148.Visible = False : CC148.Checked = False
            lblHdng.Text = "" : C148.BorderStyle = BorderStyle.None : RichTextBox1.Text = ""
            Call executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC148'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same as CS1_Click, for CC149 and picture C149.
    ''' </summary>
    Private Sub CS5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC149.Click
        Try
            CC149.Visible = False : CC149.Checked = False
            lblHdng.Text = "" : C149.BorderStyle = BorderStyle.None : RichTextBox1.Text = ""
            Call executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC149'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same as CS1_Click, for CC150 and picture C150.
    ''' </summary>
    Private Sub CS6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC150.Click
        Try
            CC150.Visible = False : CC150.Checked = False
            lblHdng.Text = "" : C150.BorderStyle = BorderStyle.None : RichTextBox1.Text = ""
            Call executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC150'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same as CS1_Click, for CC151 and picture C151.
    ''' </summary>
    Private Sub CS7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC151.Click
        Try
            CC151.Visible = False : CC151.Checked = False
            lblHdng.Text = "" : C151.BorderStyle = BorderStyle.None : RichTextBox1.Text = ""
            Call executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC151'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same as CS1_Click, for CC152 and picture C152.
    ''' </summary>
    Private Sub CS8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC152.Click
        Try
            ' The screen is updated before the table, so if the update throws, this checkbox stays
            ' hidden until the next load restores it from the still-Yes row.
            CC152.Visible = False : CC152.Checked = False
            lblHdng.Text = "" : C152.BorderStyle = BorderStyle.None : RichTextBox1.Text = ""
            Call executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC152'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
