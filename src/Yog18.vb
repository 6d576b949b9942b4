' Shows eight clickable pictures, C137 to C144, each paired with a check box, CC137 to CC144, and
' records which pictures the user has selected in the Stts column of the PalmMaster table. On load
' each check box is shown and ticked only when its row is already marked Yes, so choices made
' earlier reappear when the page loads again. Clicking a picture marks its row Yes, highlights
' that picture alone, and fills the heading label and rich text box from the row's English or
' Hindi columns, depending on the rbEnglish option on the PalmMaster form. Clicking a visible
' check box reverses that selection, and the close button clears Stts for every row whose
' ImageName starts with C. Every database step calls executereader and then reads the shared
' MyReader, so each Read must directly follow the query it belongs to.
Imports System.Data.OleDb
Public Class Yog18
    ''' <summary>
    ''' Goes back to Yog17, shown as a child of the PalmMaster MDI window, then closes this form.
    ''' Stts is not touched here, so the selections made on this page stay stored in the table and
    ''' are still ticked when Load next reads them.
    ''' </summary>
    Private Sub BtnPrv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrv.Click
        Try
            Yog17.MdiParent = PalmMaster
            Yog17.Show()
            Yog17.Focus()
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same steps as the previous button but forward to Yog19; the stored selections are left as
    ''' they are.
    ''' </summary>
    Private Sub btnNxt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNxt.Click
        Try
            Yog19.MdiParent = PalmMaster
            Yog19.Show()
            Yog19.Focus()
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the check box state from the table. For each of the eight image names it asks for a
    ''' row with Stts = Yes; if one comes back, the matching box is made visible and ticked,
    ''' otherwise it is hidden and unticked. For example, if only the row with ImageName C139 has
    ''' Stts Yes, CC139 is the only box that shows after load.
    ''' </summary>
    Private Sub Yog18_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Only whether a row comes back matters; the ID value is never used, and one Read is
            ' enough because any match counts. Visible and Checked are always set together here
            ' and in the click handlers, so a hidden box is never ticked and a shown box is always
            ' ticked.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C137'")
            If MyReader.Read = True Then
                CC137.Checked = True
                CC137.Visible = True
            Else
                CC137.Visible = False
                CC137.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C138'")
            If MyReader.Read = True Then
                CC138.Checked = True
                CC138.Visible = True
            Else
                CC138.Visible = False
                CC138.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C139'")
            If MyReader.Read = True Then
                CC139.Checked = True
                CC139.Visible = True
            Else
                CC139.Visible = False
                CC139.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C140'")
            If MyReader.Read = True Then
                CC140.Checked = True
                CC140.Visible = True
            Else
                CC140.Visible = False
                CC140.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C141'")
            If MyReader.Read = True Then
                CC141.Checked = True
                CC141.Visible = True
            Else
                CC141.Visible = False
                CC141.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C142'")
            If MyReader.Read = True Then
                CC142.Checked = True
                CC142.Visible = True
            Else
                CC142.Visible = False
                CC142.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C143'")
            If MyReader.Read = True Then
                CC143.Checked = True
                CC143.Visible = True
            Else
                CC143.Visible = False
                CC143.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C144'")
            If MyReader.Read = True Then
                CC144.Checked = True
                CC144.Visible = True
            Else
                CC144.Visible = False
                CC144.Checked = False
            End If
            ' Setting both limits to the current size keeps the form from being resized. This line
            ' runs only if all eight queries succeed, because an exception jumps straight to the
            ' message box.
            MaximumSize = Size
            MinimumSize = Size
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Each of the eight pictures has a hover and leave pair that switches the cursor to a hand
    ''' over the picture and back to the default when the mouse leaves, marking it as clickable.
    ''' Names such as PictureBox7 do not follow the picture order; the Handles clause decides which
    ''' control each handler serves.
    ''' </summary>
    Private Sub PictureBox1_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C137.MouseHover
        C137.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C137.MouseLeave
        C137.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox2_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C138.MouseHover
        C138.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C138.MouseLeave
        C138.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox3_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C139.MouseHover
        C139.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C139.MouseLeave
        C139.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox7_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C140.MouseHover
        C140.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox7_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C140.MouseLeave
        C140.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox4_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C141.MouseHover
        C141.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C141.MouseLeave
        C141.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox8_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C142.MouseHover
        C142.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox8_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C142.MouseLeave
        C142.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox5_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C143.MouseHover
        C143.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox5_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C143.MouseLeave
        C143.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox6_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C144.MouseHover
        C144.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox6_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C144.MouseLeave
        C144.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Selects picture C137 and shows its text. If the check box is not yet ticked, it is ticked,
    ''' shown and stored as Stts=yes. Clicking an already selected picture skips the update and only
    ''' shows the text again. The update matches on ChkBoxName 'CC137', while Load and the query
    ''' below match on ImageName 'C137', so both columns must point to the same row for a selection
    ''' to survive a reload.
    ''' </summary>
    Public Sub P17_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles C137.Click
        Try
            If CC137.Checked = False Then
                CC137.Checked = True
                CC137.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC137'")
            End If
            ' Exactly one picture carries the Fixed3D border at a time. Each click handler sets
            ' its own picture and resets the other seven by name, so adding a picture means adding
            ' a reset line to every handler.
            C137.BorderStyle = BorderStyle.Fixed3D
            C138.BorderStyle = BorderStyle.None
            C139.BorderStyle = BorderStyle.None
            C140.BorderStyle = BorderStyle.None
            C141.BorderStyle = BorderStyle.None
            C142.BorderStyle = BorderStyle.None
            C143.BorderStyle = BorderStyle.None
            C144.BorderStyle = BorderStyle.None
            ' Clearing first means that when no row matches, both controls stay empty instead of
            ' keeping the previous picture's text.
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            ' Select * fetches both language versions of the row. Which pair is shown is decided
            ' at click time from the rbEnglish option on the PalmMaster form.
            executereader("Select * From PalmMaster Where ImageName = 'C137'")
            If MyReader.Read = True Then
                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish
                    RichTextBox1.Font = fntEnglish
                    ' The English heading gets " :-" appended; the Hindi heading in the other
                    ' branch is shown exactly as stored.
                    lblHdng.Text = MyReader("Heading") & " :-"
                    RichTextBox1.Text = MyReader("Desc")
                Else
                    ' Any state other than rbEnglish being checked ends up here, so the Hindi
                    ' columns and font are used whenever the English option is off.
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
    ''' Same steps as the C137 handler, for picture C138: it ticks and stores CC138 if needed,
    ''' highlights C138 only, and shows the C138 row's text in the chosen language.
    ''' </summary>
    Public Sub P18_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles C138.Click
        Try
            If CC138.Checked = False Then
                CC138.Checked = True
                CC138.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC138'")
            End If
            C138.BorderStyle = BorderStyle.Fixed3D
            C137.BorderStyle = BorderStyle.None
            C139.BorderStyle = BorderStyle.None
            C140.BorderStyle = BorderStyle.None
            C141.BorderStyle = BorderStyle.None
            C142.BorderStyle = BorderStyle.None
            C143.BorderStyle = BorderStyle.None
            C144.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'C138'")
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
    ''' Same steps as the C137 handler, applied to picture C139 and check box CC139.
    ''' </summary>
    Public Sub P19_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles C139.Click
        Try
            If CC139.Checked = False Then
                CC139.Checked = True
                CC139.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC139'")
            End If
            C139.BorderStyle = BorderStyle.Fixed3D
            C138.BorderStyle = BorderStyle.None
            C137.BorderStyle = BorderStyle.None
            C140.BorderStyle = BorderStyle.None
            C141.BorderStyle = BorderStyle.None
            C142.BorderStyle = BorderStyle.None
            C143.BorderStyle = BorderStyle.None
            C144.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'C139'")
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
    ''' Same steps as the C137 handler, applied to picture C140 and check box CC140.
    ''' </summary>
    Public Sub P20_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles C140.Click
        Try
            If CC140.Checked = False Then
                CC140.Checked = True
                CC140.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC140'")
            End If
            C140.BorderStyle = BorderStyle.Fixed3D
            C138.BorderStyle = BorderStyle.None
            C139.BorderStyle = BorderStyle.None
            C137.BorderStyle = BorderStyle.None
            C141.BorderStyle = BorderStyle.None
            C142.BorderStyle = BorderStyle.None
            C143.BorderStyle = BorderStyle.None
            C144.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'C140'")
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
    ''' Same steps as the C137 handler, applied to picture C141 and check box CC141.
    ''' </summary>
    Public Sub P21_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles C141.Click
        Try
            If CC141.Checked = False Then
                CC141.Checked = True
                CC141.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC141'")
            End If
            C141.BorderStyle = BorderStyle.Fixed3D
            C138.BorderStyle = BorderStyle.None
            C139.BorderStyle = BorderStyle.None
            C140.BorderStyle = BorderStyle.None
            C137.BorderStyle = BorderStyle.None
            C142.BorderStyle = BorderStyle.None
            C143.BorderStyle = BorderStyle.None
            C144.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'C141'")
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
    ''' Same steps as the C137 handler, applied to picture C142 and check box CC142.
    ''' </summary>
    Public Sub P22_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles C142.Click
        Try
            If CC142.Checked = False Then
                CC142.Checked = True
                CC142.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC142'")
            End If
            C142.BorderStyle = BorderStyle.Fixed3D
            C138.BorderStyle = BorderStyle.None
            C139.BorderStyle = BorderStyle.None
            C140.BorderStyle = BorderStyle.None
            C141.BorderStyle = BorderStyle.None
            C137.BorderStyle = BorderStyle.None
            C143.BorderStyle = BorderStyle.None
            C144.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'C142'")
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
    ''' Same steps as the C137 handler, applied to picture C143 and check box CC143.
    ''' </summary>
    Public Sub P23_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles C143.Click
        Try
            If CC143.Checked = False Then
                CC143.Checked = True
                CC143.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC143'")
            End If
            C143.BorderStyle = BorderStyle.Fixed3D
            C138.BorderStyle = BorderStyle.None
            C139.BorderStyle = BorderStyle.None
            C140.BorderStyle = BorderStyle.None
            C141.BorderStyle = BorderStyle.None
            C142.BorderStyle = BorderStyle.None
            C137.BorderStyle = BorderStyle.None
            C144.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'C143'")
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
    ''' Same steps as the C137 handler, applied to picture C144 and check box CC144; it is the last
    ''' of the eight and resets C137 at the end of its border block.
    ''' </summary>
    Public Sub P24_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles C144.Click
        Try
            If CC144.Checked = False Then
                CC144.Checked = True
                CC144.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC144'")
            End If
            C144.BorderStyle = BorderStyle.Fixed3D
            C138.BorderStyle = BorderStyle.None
            C139.BorderStyle = BorderStyle.None
            C140.BorderStyle = BorderStyle.None
            C141.BorderStyle = BorderStyle.None
            C142.BorderStyle = BorderStyle.None
            C143.BorderStyle = BorderStyle.None
            C137.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'C144'")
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
    ''' Asks before leaving. On Yes it sets Stts to No for every row whose ImageName begins with C,
    ''' which covers more than C137 to C144, and then closes. On No it returns with nothing changed.
    ''' The check boxes are not reset here, because the form closes straight after the update.
    ''' </summary>
    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        Try
            Dim answer As String
            ' The YesNo style offers only two buttons, so the two branches below cover every
            ' answer the box can return.
            answer = MsgBox("If You Close This Page, All Selected Yog Lines Will Be Cancelled. Do You Wish To Exit This Page ?", MsgBoxStyle.YesNo)
            If answer = vbYes Then
                ' In the LIKE pattern 'C%' the percent sign matches any run of characters, so this
                ' is a prefix test on ImageName rather than a match on the eight names shown on
                ' this form.
                executereader("update PalmMaster Set Stts=No Where ImageName like 'C%'")
                Me.Close()
            ElseIf answer = vbNo Then
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Removes the C137 selection. It hides and unticks the check box, drops the picture's
    ''' highlight, clears the heading and description, and stores Stts=No so the box stays hidden on
    ''' the next load. The box is only visible while ticked, so this click always starts from a
    ''' selected state. The text is cleared even when it belongs to another picture.
    ''' </summary>
    Private Sub CS41_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CC137.Click
        Try
            CC137.Visible = False
            CC137.Checked = False
            lblHdng.Text = ""
            C137.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC137'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same steps as the CC137 handler for CC138: it hides and unticks the box, unhighlights C138,
    ''' clears the text and stores Stts=No.
    ''' </summary>
    Private Sub CS42_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CC138.Click
        Try
            CC138.Visible = False
            CC138.Checked = False
            lblHdng.Text = ""
            C138.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC138'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same steps as the CC137 handler for CC139 and picture C139.
    ''' </summary>
    Private Sub CS43_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CC139.Click
        Try
            CC139.Visible = False
            CC139.Checked = False
            lblHdng.Text = ""
            C139.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC139'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same steps as the CC137 handler for CC140 and picture C140.
    ''' </summary>
    Private Sub CS44_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CC140.Click
        Try
            CC140.Visible = False
            CC140.Checked = False
            lblHdng.Text = ""
            C140.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC140'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same steps as the CC137 handler for CC141 and picture C141.
    ''' </summary>
    Private Sub CS45_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CC141.Click
        Try
            CC141.Visible = False
            CC141.Checked = False
            lblHdng.Text = ""
            C141.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC141'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same steps as the CC137 handler for CC142 and picture C142.
    ''' </summary>
    Private Sub CS46_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CC142.Click
        Try
            CC142.Visible = False
            CC142.Checked = False
            lblHdng.Text = ""
            C142.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC142'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same steps as the CC137 handler for CC143 and picture C143.
    ''' </summary>
    Private Sub CS47_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CC143.Click
        Try
            CC143.Visible = False
            CC143.Checked = False
            lblHdng.Text = ""
            C143.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC143'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same steps as the CC137 handler for CC144 and picture C144; like the others, it writes to
    ''' the table last, after the controls have already been reset.
    ''' </summary>
    Private Sub CS48_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CC144.Click
        Try
            CC144.Visible = False
            CC144.Checked = False
            lblHdng.Text = ""
            C144.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC144'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
