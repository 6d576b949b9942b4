''' <summary>
''' Shows eight clickable pictures (N33 to N40), each paired with a check box (CN33 to CN40). A
''' check box is visible and checked exactly when the matching PalmMaster row has Stts = Yes. On
''' load the form rebuilds that pairing from the table; clicking a picture marks its row selected,
''' gives it the only 3D border and fills lblHdng and RichTextBox1 from that row in the language
''' chosen on the PalmMaster form, while clicking a visible check box undoes the selection on screen
''' and in the table. Prev and Next swap this form for TF4 or TF6 as MDI children of PalmMaster and
''' keep the selections, whereas the close button clears every N-prefixed selection after a Yes/No
''' prompt. Each executereader call is followed at once by a read of MyReader.
''' </summary>
Public Class TF5

    ''' <summary>
    ''' Moves back to TF4 inside the PalmMaster MDI window; selections already saved in Stts are
    ''' left as they are, unlike BtnClose.
    ''' </summary>
    Private Sub BtnPrv_Click(sender As System.Object, e As System.EventArgs) Handles BtnPrv.Click
        Try
            ' MdiParent is set before Show so TF4 opens as a child of PalmMaster rather than as a
            ' separate top-level window.
            TF4.MdiParent = PalmMaster
            TF4.Show()
            TF4.Focus()
            ' This form closes only after TF4 has been shown, so if any earlier step throws, the
            ' catch reports it and the user stays on this page.
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same sequence as BtnPrv_Click, moving forward to TF6 instead; selections are kept.
    ''' </summary>
    Private Sub btnNxt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNxt.Click
        Try
            TF6.MdiParent = PalmMaster
            TF6.Show()
            TF6.Focus()
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Restores each check box from the table, so selections made earlier and not cleared by
    ''' BtnClose reappear when the page is reopened, for example when coming back from TF6.
    ''' </summary>
    Private Sub TF5_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Try
            ' Any matching row with Stts = Yes is enough. Checked and Visible are set together, so
            ' a box is never shown unchecked or hidden while checked. This lookup uses ImageName
            ' while the click handlers update by ChkBoxName, so it only reflects those updates
            ' when the row named 'N33' is also the row named 'CN33'.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='N33'")
            If MyReader.Read Then
                CN33.Checked = True
                CN33.Visible = True
            Else
                CN33.Visible = False
                CN33.Checked = False
            End If

            ' Same test for N34; the blocks below repeat it for N35 through N40.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='N34'")
            If MyReader.Read Then
                CN34.Checked = True
                CN34.Visible = True
            Else
                CN34.Visible = False
                CN34.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='N35'")
            If MyReader.Read Then
                CN35.Checked = True
                CN35.Visible = True
            Else
                CN35.Visible = False
                CN35.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='N36'")
            If MyReader.Read Then
                CN36.Checked = True
                CN36.Visible = True
            Else
                CN36.Visible = False
                CN36.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='N37'")
            If MyReader.Read Then
                CN37.Checked = True
                CN37.Visible = True
            Else
                CN37.Visible = False
                CN37.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='N38'")
            If MyReader.Read Then
                CN38.Checked = True
                CN38.Visible = True
            Else
                CN38.Visible = False
                CN38.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='N39'")
            If MyReader.Read Then
                CN39.Checked = True
                CN39.Visible = True
            Else
                CN39.Visible = False
                CN39.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='N40'")
            If MyReader.Read Then
                CN40.Checked = True
                CN40.Visible = True
            Else
                CN40.Visible = False
                CN40.Checked = False
            End If
            ' Pinning both limits to the current size stops the user from resizing the form. It
            ' sits at the end of the Try, so it is skipped if any query above throws.
            MaximumSize = Size
            MinimumSize = Size
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' MouseHover fires only after the pointer rests on the picture, so the hand cursor appears
    ''' after a short pause rather than on entry.
    ''' </summary>
    Private Sub PictureBox1_MouseHover(sender As System.Object, e As System.EventArgs) Handles N33.MouseHover
        N33.Cursor = Cursors.Hand
    End Sub
    ''' <summary>
    ''' Puts back the normal cursor that the hover handler replaced.
    ''' </summary>
    Private Sub PictureBox1_MouseLeave(sender As System.Object, e As System.EventArgs) Handles N33.MouseLeave
        N33.Cursor = Cursors.Default
    End Sub
    ''' <summary>
    ''' Each remaining hover and leave pair does the same for its own picture; the handler names
    ''' follow a different numbering from the controls they handle.
    ''' </summary>
    Private Sub PictureBox2_MouseHover(sender As System.Object, e As System.EventArgs) Handles N34.MouseHover
        N34.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox2_MouseLeave(sender As System.Object, e As System.EventArgs) Handles N34.MouseLeave
        N34.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox3_MouseHover(sender As System.Object, e As System.EventArgs) Handles N35.MouseHover
        N35.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox3_MouseLeave(sender As System.Object, e As System.EventArgs) Handles N35.MouseLeave
        N35.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox7_MouseHover(sender As System.Object, e As System.EventArgs) Handles N36.MouseHover
        N36.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox7_MouseLeave(sender As System.Object, e As System.EventArgs) Handles N36.MouseLeave
        N36.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox4_MouseHover(sender As System.Object, e As System.EventArgs) Handles N37.MouseHover
        N37.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox4_MouseLeave(sender As System.Object, e As System.EventArgs) Handles N37.MouseLeave
        N37.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox8_MouseHover(sender As System.Object, e As System.EventArgs) Handles N38.MouseHover
        N38.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox8_MouseLeave(sender As System.Object, e As System.EventArgs) Handles N38.MouseLeave
        N38.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox5_MouseHover(sender As System.Object, e As System.EventArgs) Handles N39.MouseHover
        N39.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox5_MouseLeave(sender As System.Object, e As System.EventArgs) Handles N39.MouseLeave
        N39.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox6_MouseHover(sender As System.Object, e As System.EventArgs) Handles N40.MouseHover
        N40.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox6_MouseLeave(sender As System.Object, e As System.EventArgs) Handles N40.MouseLeave
        N40.Cursor = Cursors.Default
    End Sub
    ''' <summary>
    ''' Selects the N33 picture: records the selection, makes it the only highlighted picture and
    ''' loads its text.
    ''' </summary>
    Public Sub P17_Click(sender As System.Object, e As System.EventArgs) Handles N33.Click
        Try
            ' The update runs only on the first click; clicking an already selected picture just
            ' refreshes the highlight and text. Setting Checked in code does not raise the check
            ' box's Click event, so CS33_Click is not triggered here.
            If CN33.Checked = False Then
                CN33.Checked = True
                CN33.Visible = True
                ' Marks the row by ChkBoxName, the same key CS33_Click uses to clear it.
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CN33'")
            End If
            ' The clicked picture gets Fixed3D and the other seven are reset, so at most one
            ' picture on the form shows the raised border.
            N33.BorderStyle = BorderStyle.Fixed3D
            N34.BorderStyle = BorderStyle.None
            N35.BorderStyle = BorderStyle.None
            N36.BorderStyle = BorderStyle.None
            N37.BorderStyle = BorderStyle.None
            N38.BorderStyle = BorderStyle.None
            N39.BorderStyle = BorderStyle.None
            N40.BorderStyle = BorderStyle.None
            ' Cleared first so that if no row matches ImageName 'N33', the panel stays blank
            ' instead of keeping the previously clicked picture's text.
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            ' Only the first matching row is read.
            executereader("Select * From PalmMaster Where ImageName = 'N33'")
            If MyReader.Read Then
                ' The language is read from PalmMaster at click time, so changing it there does
                ' not update text already shown here until a picture is clicked again.
                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish
                    RichTextBox1.Font = fntEnglish
                    ' The English heading gets a trailing " :-", e.g. a Heading of "Abc" shows as
                    ' "Abc :-"; the other branch shows HeadingH with no suffix.
                    lblHdng.Text = MyReader.Item("Heading") & " " & ":-"
                    RichTextBox1.Text = MyReader.Item("Desc")
                Else
                    ' Fonts are reassigned on every click because the same two controls serve both
                    ' languages.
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
    ''' Same steps as P17_Click for N34 and CN34; only the picture, check box and image name differ.
    ''' </summary>
    Public Sub P18_Click(sender As System.Object, e As System.EventArgs) Handles N34.Click
        Try

            If CN34.Checked = False Then
                CN34.Checked = True
                CN34.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CN34'")
            End If
            ' The reset lines come in a different order from P17_Click but still cover all seven
            ' other pictures.
            N34.BorderStyle = BorderStyle.Fixed3D
            N33.BorderStyle = BorderStyle.None
            N35.BorderStyle = BorderStyle.None
            N36.BorderStyle = BorderStyle.None
            N37.BorderStyle = BorderStyle.None
            N38.BorderStyle = BorderStyle.None
            N39.BorderStyle = BorderStyle.None
            N40.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            ' Reads the N34 row; a missing row leaves the panel blank as cleared above.
            executereader("Select * From PalmMaster Where ImageName = 'N34'")
            If MyReader.Read Then
                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish
                    RichTextBox1.Font = fntEnglish
                    lblHdng.Text = MyReader.Item("Heading") & " " & ":-"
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
    ''' Same steps as P17_Click for N35 and CN35.
    ''' </summary>
    Public Sub P19_Click(sender As System.Object, e As System.EventArgs) Handles N35.Click

        Try
            If CN35.Checked = False Then
                CN35.Checked = True
                CN35.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CN35'")
            End If
            ' N35 is highlighted and the other seven are reset.
            N35.BorderStyle = BorderStyle.Fixed3D
            N34.BorderStyle = BorderStyle.None
            N33.BorderStyle = BorderStyle.None
            N36.BorderStyle = BorderStyle.None
            N37.BorderStyle = BorderStyle.None
            N38.BorderStyle = BorderStyle.None
            N39.BorderStyle = BorderStyle.None
            N40.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'N35'")
            If MyReader.Read Then
                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish
                    RichTextBox1.Font = fntEnglish
                    lblHdng.Text = MyReader.Item("Heading") & " " & ":-"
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
    ''' Same steps as P17_Click for N36 and CN36.
    ''' </summary>
    Public Sub P20_Click(sender As System.Object, e As System.EventArgs) Handles N36.Click
        Try

            If CN36.Checked = False Then
                CN36.Checked = True
                CN36.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CN36'")
            End If
            ' N36 is highlighted and the other seven are reset.
            N36.BorderStyle = BorderStyle.Fixed3D
            N34.BorderStyle = BorderStyle.None
            N35.BorderStyle = BorderStyle.None
            N33.BorderStyle = BorderStyle.None
            N37.BorderStyle = BorderStyle.None
            N38.BorderStyle = BorderStyle.None
            N39.BorderStyle = BorderStyle.None
            N40.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'N36'")
            If MyReader.Read Then
                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish
                    RichTextBox1.Font = fntEnglish
                    lblHdng.Text = MyReader.Item("Heading") & " " & ":-"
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
    ''' Same steps as P17_Click for N37 and CN37.
    ''' </summary>
    Public Sub P21_Click(sender As System.Object, e As System.EventArgs) Handles N37.Click
        Try

            If CN37.Checked = False Then
                CN37.Checked = True
                CN37.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CN37'")
            End If
            ' N37 is highlighted and the other seven are reset.
            N37.BorderStyle = BorderStyle.Fixed3D
            N34.BorderStyle = BorderStyle.None
            N35.BorderStyle = BorderStyle.None
            N36.BorderStyle = BorderStyle.None
            N33.BorderStyle = BorderStyle.None
            N38.BorderStyle = BorderStyle.None
            N39.BorderStyle = BorderStyle.None
            N40.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'N37'")
            If MyReader.Read Then
                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish
                    RichTextBox1.Font = fntEnglish
                    lblHdng.Text = MyReader.Item("Heading") & " " & ":-"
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
    ''' Same steps as P17_Click for N38 and CN38.
    ''' </summary>
    Public Sub P22_Click(sender As System.Object, e As System.EventArgs) Handles N38.Click
        Try

            If CN38.Checked = False Then
                CN38.Checked = True
                CN38.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CN38'")
            End If
            ' N38 is highlighted and the other seven are reset.
            N38.BorderStyle = BorderStyle.Fixed3D
            N34.BorderStyle = BorderStyle.None
            N35.BorderStyle = BorderStyle.None
            N36.BorderStyle = BorderStyle.None
            N37.BorderStyle = BorderStyle.None
            N33.BorderStyle = BorderStyle.None
            N39.BorderStyle = BorderStyle.None
            N40.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'N38'")
            If MyReader.Read Then
                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish
                    RichTextBox1.Font = fntEnglish
                    lblHdng.Text = MyReader.Item("Heading") & " " & ":-"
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
    ''' Same steps as P17_Click for N39 and CN39.
    ''' </summary>
    Public Sub P23_Click(sender As System.Object, e As System.EventArgs) Handles N39.Click
        Try


            If CN39.Checked = False Then
                CN39.Checked = True
                CN39.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CN39'")
            End If
            ' N39 is highlighted and the other seven are reset.
            N39.BorderStyle = BorderStyle.Fixed3D
            N34.BorderStyle = BorderStyle.None
            N35.BorderStyle = BorderStyle.None
            N36.BorderStyle = BorderStyle.None
            N37.BorderStyle = BorderStyle.None
            N38.BorderStyle = BorderStyle.None
            N33.BorderStyle = BorderStyle.None
            N40.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'N39'")
            If MyReader.Read Then
                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish
                    RichTextBox1.Font = fntEnglish
                    lblHdng.Text = MyReader.Item("Heading") & " " & ":-"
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
    ''' Same steps as P17_Click for N40 and CN40.
    ''' </summary>
    Public Sub P24_Click(sender As System.Object, e As System.EventArgs) Handles N40.Click
        Try

            If CN40.Checked = False Then
                CN40.Checked = True
                CN40.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CN40'")
            End If
            ' N40 is highlighted and the other seven are reset.
            N40.BorderStyle = BorderStyle.Fixed3D
            N34.BorderStyle = BorderStyle.None
            N35.BorderStyle = BorderStyle.None
            N36.BorderStyle = BorderStyle.None
            N37.BorderStyle = BorderStyle.None
            N38.BorderStyle = BorderStyle.None
            N39.BorderStyle = BorderStyle.None
            N33.BorderStyle = BorderStyle.None
            ' Cleared before the lookup so an absent N40 row leaves the panel empty.
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'N40'")
            If MyReader.Read Then
                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish
                    RichTextBox1.Font = fntEnglish
                    lblHdng.Text = MyReader.Item("Heading") & " " & ":-"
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
    ''' Abandons the whole selection: on Yes it clears Stts and closes the form; on No it keeps the
    ''' form open.
    ''' </summary>
    Private Sub BtnClose_Click(sender As System.Object, e As System.EventArgs) Handles BtnClose.Click
        Try
            Dim answer As String = MsgBox("If You Close This Page, All Selected Thumb/Finger Lines Will Be Cancelled. Do You Wish To Exit This Page ?", MsgBoxStyle.YesNo)
            If answer = vbYes Then
                ' The LIKE pattern clears every row whose ImageName starts with N, not only N33 to
                ' N40, so selections held for other N-named images are reset as well. The check
                ' boxes are not touched because the form closes right after.
                executereader("update PalmMaster Set Stts=No Where ImageName like 'N%'")
                Me.Close()
            ElseIf answer = vbNo Then
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Undoes the N33 selection. The box is hidden afterwards, so the user can select it again only
    ''' by clicking the N33 picture.
    ''' </summary>
    Private Sub CS33_Click(sender As System.Object, e As System.EventArgs) Handles CN33.Click
        Try
            ' The box may already have unchecked itself on the click; setting Checked explicitly
            ' gives the same end state either way.
            CN33.Visible = False
            CN33.Checked = False
            ' The heading and text are cleared even if they were showing another picture's text,
            ' because the handler does not check which picture is displayed.
            lblHdng.Text = ""
            N33.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            ' Clears by ChkBoxName, matching the key P17_Click used to set it.
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CN33'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Same as CS33_Click for CN34 and the N34 picture.
    ''' </summary>
    Private Sub CS34_Click(sender As System.Object, e As System.EventArgs) Handles CN34.Click
        Try
            CN34.Visible = False
            CN34.Checked = False
            lblHdng.Text = ""
            N34.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CN34'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Same as CS33_Click for CN35 and the N35 picture.
    ''' </summary>
    Private Sub CS35_Click(sender As System.Object, e As System.EventArgs) Handles CN35.Click
        Try
            CN35.Visible = False
            CN35.Checked = False
            lblHdng.Text = ""
            N35.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CN35'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Same as CS33_Click for CN36 and the N36 picture.
    ''' </summary>
    Private Sub CS36_Click(sender As System.Object, e As System.EventArgs) Handles CN36.Click
        Try
            CN36.Visible = False
            CN36.Checked = False
            lblHdng.Text = ""
            N36.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CN36'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Same as CS33_Click for CN37 and the N37 picture.
    ''' </summary>
    Private Sub CS37_Click(sender As System.Object, e As System.EventArgs) Handles CN37.Click
        Try
            CN37.Visible = False
            CN37.Checked = False
            lblHdng.Text = ""
            N37.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CN37'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Same as CS33_Click for CN38 and the N38 picture.
    ''' </summary>
    Private Sub CS38_Click(sender As System.Object, e As System.EventArgs) Handles CN38.Click
        Try
            CN38.Visible = False
            CN38.Checked = False
            lblHdng.Text = ""
            N38.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CN38'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Same as CS33_Click for CN39 and the N39 picture.
    ''' </summary>
    Private Sub CS39_Click(sender As System.Object, e As System.EventArgs) Handles CN39.Click
        Try
            CN39.Visible = False
            CN39.Checked = False
            lblHdng.Text = ""
            N39.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CN39'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Same as CS33_Click for CN40 and the N40 picture; the panel is cleared whichever picture it
    ''' was showing.
    ''' </summary>
    Private Sub CS40_Click(sender As System.Object, e As System.EventArgs) Handles CN40.Click
        Try
            CN40.Visible = False
            CN40.Checked = False
            lblHdng.Text = ""
            N40.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CN40'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
End Class
