' Shows eight clickable images, C169 through C176, each paired with a checkbox, CC169 through
' CC176, and stores which images are selected in the Stts column of the PalmMaster table. On load
' the form asks the database which images already have Stts set to Yes and shows a checked box
' beside each one. Clicking an image marks it Yes, gives it a 3D border and fills lblHdng and
' RichTextBox1 with its stored heading and description, in English or Hindi depending on the
' rbEnglish radio button on the PalmMaster form. Clicking a visible checkbox sets that row back to
' No and clears the display. Every database step goes through executereader, and the code reads
' the shared MyReader straight after each call, so MyReader must hold that call's result.
Imports System.Data.OleDb
Public Class Yog22
    ''' <summary>
    ''' Opens the previous form as a child of the PalmMaster MDI window and closes this one. Stts
    ''' values written so far stay in the database, so the load handler restores the same checkboxes
    ''' when this form is opened again.
    ''' </summary>
    Private Sub BtnPrv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrv.Click
        Try
            ' MdiParent is set before Show so the default instance opens inside the parent window
            ' rather than as a separate window.
            Yog21.MdiParent = PalmMaster
            Yog21.Show()
            Yog21.Focus()
            ' Closing comes last, so if any step above fails this form stays open and the error
            ' appears in the message box.
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same navigation as the Prev button, but forward to Yog23. It also leaves the stored
    ''' selection untouched.
    ''' </summary>
    Private Sub btnNxt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNxt.Click
        Try

            Yog23.MdiParent = PalmMaster
            Yog23.Show()
            Yog23.Focus()
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Restores the check state of the eight boxes from the database, then fixes the window size.
    ''' </summary>
    Private Sub Yog22_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Each line uses the single-line If form. Everything between Then and Else runs when
            ' at least one row with this ImageName has Stts set to Yes, and everything after Else
            ' runs otherwise, so an unselected image's box is both hidden and unchecked. The
            ' lookup is by ImageName, but the click handlers write by ChkBoxName, so a box only
            ' comes back checked if the C169 row also carries ChkBoxName 'CC169'.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C169'") : If MyReader.Read Then CC169.Checked = True : CC169.Visible = True Else CC169.Visible = False : CC169.Checked = False
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C170'") : If MyReader.Read Then CC170.Checked = True : CC170.Visible = True Else CC170.Visible = False : CC170.Checked = False
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C171'") : If MyReader.Read Then CC171.Checked = True : CC171.Visible = True Else CC171.Visible = False : CC171.Checked = False
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C172'") : If MyReader.Read Then CC172.Checked = True : CC172.Visible = True Else CC172.Visible = False : CC172.Checked = False
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C173'") : If MyReader.Read Then CC173.Checked = True : CC173.Visible = True Else CC173.Visible = False : CC173.Checked = False
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C174'") : If MyReader.Read Then CC174.Checked = True : CC174.Visible = True Else CC174.Visible = False : CC174.Checked = False
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C175'") : If MyReader.Read Then CC175.Checked = True : CC175.Visible = True Else CC175.Visible = False : CC175.Checked = False
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C176'") : If MyReader.Read Then CC176.Checked = True : CC176.Visible = True Else CC176.Visible = False : CC176.Checked = False
            ' Setting both limits to the current size stops the user from resizing the window. If
            ' any query above throws, this line is skipped and the form stays resizable.
            Me.MaximumSize = Me.Size : Me.MinimumSize = Me.Size
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The Handles clause wires this to image C169, whatever the PictureBox1 name suggests.
    ''' MouseHover fires only after the pointer rests on the image, so the hand cursor appears after
    ''' a short pause. The MouseLeave handler below restores the default cursor.
    ''' </summary>
    Private Sub PictureBox1_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C169.MouseHover
        C169.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C169.MouseLeave
        C169.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' The same hover and leave pair repeats for C170 through C176. The PictureBox numbers in the
    ''' method names do not follow the image order, so check the Handles clause before changing one.
    ''' </summary>
    Private Sub PictureBox2_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C170.MouseHover
        C170.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C170.MouseLeave
        C170.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox3_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C171.MouseHover
        C171.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C171.MouseLeave
        C171.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' PictureBox7 handles C172, and PictureBox8 further down handles C174, out of step with the
    ''' neighbouring names.
    ''' </summary>
    Private Sub PictureBox7_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C172.MouseHover
        C172.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox7_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C172.MouseLeave
        C172.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox4_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C173.MouseHover
        C173.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C173.MouseLeave
        C173.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox8_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C174.MouseHover
        C174.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox8_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C174.MouseLeave
        C174.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox5_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C175.MouseHover
        C175.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox5_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C175.MouseLeave
        C175.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' This is the last hover pair, for C176. The cursor changes only the pointer and has no effect
    ''' on selection.
    ''' </summary>
    Private Sub PictureBox6_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C176.MouseHover
        C176.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox6_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C176.MouseLeave
        C176.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Selects image C169: it records the selection, highlights the image and shows its text. The
    ''' seven handlers that follow repeat the same steps for C170 through C176 and differ only in
    ''' the image and checkbox they name.
    ''' </summary>
    Public Sub P17_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles C169.Click
        Try
            ' Everything after Then runs only when the box is unchecked, so clicking an already
            ' selected image does not write Stts again. Setting Checked from code does not raise
            ' the checkbox's Click event, so CS25_Click is not triggered here.
            If CC169.Checked = False Then CC169.Checked = True : CC169.Visible = True : executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC169'")
            ' Exactly one of the eight images gets the 3D border and all the others are cleared,
            ' so the highlight always follows the most recent click.
            C169.BorderStyle = BorderStyle.Fixed3D : C170.BorderStyle = BorderStyle.None : C171.BorderStyle = BorderStyle.None : C172.BorderStyle = BorderStyle.None : C173.BorderStyle = BorderStyle.None : C174.BorderStyle = BorderStyle.None : C175.BorderStyle = BorderStyle.None : C176.BorderStyle = BorderStyle.None
            ' Both controls are cleared first. If no row matches C169, they stay empty instead of
            ' keeping the previous image's text.
            lblHdng.Text = "" : RichTextBox1.Text = ""
            ' Reads the row by ImageName, although the update above used ChkBoxName to find its
            ' row.
            executereader("Select * From PalmMaster Where ImageName = 'C169'")
            If MyReader.Read Then
                ' The language is read from the parent form on every click, so switching language
                ' changes the displayed text only after the next image click.
                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish : RichTextBox1.Font = fntEnglish
                    ' The English heading gets " :-" appended, while the Hindi heading in the
                    ' other branch is shown as stored. Each branch sets its own shared font
                    ' together with the text.
                    lblHdng.Text = MyReader.Item("Heading") & " :-" : RichTextBox1.Text = MyReader.Item("Desc")
                Else
                    lblHdng.Font = fntHindi : RichTextBox1.Font = fntHindi
                    lblHdng.Text = MyReader.Item("HeadingH") : RichTextBox1.Text = MyReader.Item("DescH")
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Public Sub P18_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles C170.Click
        Try
            ' Same steps as the C169 handler, applied to C170 and checkbox CC170.
            If CC170.Checked = False Then CC170.Checked = True : CC170.Visible = True : executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC170'")
            C170.BorderStyle = BorderStyle.Fixed3D : C169.BorderStyle = BorderStyle.None : C171.BorderStyle = BorderStyle.None : C172.BorderStyle = BorderStyle.None : C173.BorderStyle = BorderStyle.None : C174.BorderStyle = BorderStyle.None : C175.BorderStyle = BorderStyle.None : C176.BorderStyle = BorderStyle.None
            lblHdng.Text = "" : RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'C170'")
            If MyReader.Read Then
                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish : RichTextBox1.Font = fntEnglish
                    lblHdng.Text = MyReader.Item("Heading") & " :-" : RichTextBox1.Text = MyReader.Item("Desc")
                Else
                    lblHdng.Font = fntHindi : RichTextBox1.Font = fntHindi
                    lblHdng.Text = MyReader.Item("HeadingH") : RichTextBox1.Text = MyReader.Item("DescH")
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Public Sub P19_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles C171.Click
        Try
            ' Same steps for C171. The border line lists the other images in a different order,
            ' but the effect is identical: only C171 stays raised.
            If CC171.Checked = False Then CC171.Checked = True : CC171.Visible = True : executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC171'")
            C171.BorderStyle = BorderStyle.Fixed3D : C170.BorderStyle = BorderStyle.None : C169.BorderStyle = BorderStyle.None : C172.BorderStyle = BorderStyle.None : C173.BorderStyle = BorderStyle.None : C174.BorderStyle = BorderStyle.None : C175.BorderStyle = BorderStyle.None : C176.BorderStyle = BorderStyle.None
            lblHdng.Text = "" : RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'C171'")
            If MyReader.Read Then
                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish : RichTextBox1.Font = fntEnglish
                    lblHdng.Text = MyReader.Item("Heading") & " :-" : RichTextBox1.Text = MyReader.Item("Desc")
                Else
                    lblHdng.Font = fntHindi : RichTextBox1.Font = fntHindi
                    lblHdng.Text = MyReader.Item("HeadingH") : RichTextBox1.Text = MyReader.Item("DescH")
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Public Sub P20_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles C172.Click
        Try
            ' Same steps for C172 and CC172.
            If CC172.Checked = False Then CC172.Checked = True : CC172.Visible = True : executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC172'")
            C172.BorderStyle = BorderStyle.Fixed3D : C170.BorderStyle = BorderStyle.None : C171.BorderStyle = BorderStyle.None : C169.BorderStyle = BorderStyle.None : C173.BorderStyle = BorderStyle.None : C174.BorderStyle = BorderStyle.None : C175.BorderStyle = BorderStyle.None : C176.BorderStyle = BorderStyle.None
            lblHdng.Text = "" : RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'C172'")
            If MyReader.Read Then
                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish : RichTextBox1.Font = fntEnglish
                    lblHdng.Text = MyReader.Item("Heading") & " :-" : RichTextBox1.Text = MyReader.Item("Desc")
                Else
                    lblHdng.Font = fntHindi : RichTextBox1.Font = fntHindi
                    lblHdng.Text = MyReader.Item("HeadingH") : RichTextBox1.Text = MyReader.Item("DescH")
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Public Sub P21_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles C173.Click
        Try
            ' Same steps for C173 and CC173.
            If CC173.Checked = False Then CC173.Checked = True : CC173.Visible = True : executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC173'")
            C173.BorderStyle = BorderStyle.Fixed3D : C170.BorderStyle = BorderStyle.None : C171.BorderStyle = BorderStyle.None : C172.BorderStyle = BorderStyle.None : C169.BorderStyle = BorderStyle.None : C174.BorderStyle = BorderStyle.None : C175.BorderStyle = BorderStyle.None : C176.BorderStyle = BorderStyle.None
            lblHdng.Text = "" : RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'C173'")
            If MyReader.Read Then
                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish : RichTextBox1.Font = fntEnglish
                    lblHdng.Text = MyReader.Item("Heading") & " :-" : RichTextBox1.Text = MyReader.Item("Desc")
                Else
                    lblHdng.Font = fntHindi : RichTextBox1.Font = fntHindi
                    lblHdng.Text = MyReader.Item("HeadingH") : RichTextBox1.Text = MyReader.Item("DescH")
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Public Sub P22_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles C174.Click
        Try
            ' Same steps for C174 and CC174.
            If CC174.Checked = False Then CC174.Checked = True : CC174.Visible = True : executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC174'")
            C174.BorderStyle = BorderStyle.Fixed3D : C170.BorderStyle = BorderStyle.None : C171.BorderStyle = BorderStyle.None : C172.BorderStyle = BorderStyle.None : C173.BorderStyle = BorderStyle.None : C169.BorderStyle = BorderStyle.None : C175.BorderStyle = BorderStyle.None : C176.BorderStyle = BorderStyle.None
            lblHdng.Text = "" : RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'C174'")
            If MyReader.Read Then
                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish : RichTextBox1.Font = fntEnglish
                    lblHdng.Text = MyReader.Item("Heading") & " :-" : RichTextBox1.Text = MyReader.Item("Desc")
                Else
                    lblHdng.Font = fntHindi : RichTextBox1.Font = fntHindi
                    lblHdng.Text = MyReader.Item("HeadingH") : RichTextBox1.Text = MyReader.Item("DescH")
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Public Sub P23_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles C175.Click
        Try
            ' Same steps for C175 and CC175.
            If CC175.Checked = False Then CC175.Checked = True : CC175.Visible = True : executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC175'")
            C175.BorderStyle = BorderStyle.Fixed3D : C170.BorderStyle = BorderStyle.None : C171.BorderStyle = BorderStyle.None : C172.BorderStyle = BorderStyle.None : C173.BorderStyle = BorderStyle.None : C174.BorderStyle = BorderStyle.None : C169.BorderStyle = BorderStyle.None : C176.BorderStyle = BorderStyle.None
            lblHdng.Text = "" : RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'C175'")
            If MyReader.Read Then
                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish : RichTextBox1.Font = fntEnglish
                    lblHdng.Text = MyReader.Item("Heading") & " :-" : RichTextBox1.Text = MyReader.Item("Desc")
                Else
                    lblHdng.Font = fntHindi : RichTextBox1.Font = fntHindi
                    lblHdng.Text = MyReader.Item("HeadingH") : RichTextBox1.Text = MyReader.Item("DescH")
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Public Sub P24_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles C176.Click
        Try
            ' Same steps for C176, the last image on this form.
            If CC176.Checked = False Then CC176.Checked = True : CC176.Visible = True : executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC176'")
            C176.BorderStyle = BorderStyle.Fixed3D : C170.BorderStyle = BorderStyle.None : C171.BorderStyle = BorderStyle.None : C172.BorderStyle = BorderStyle.None : C173.BorderStyle = BorderStyle.None : C174.BorderStyle = BorderStyle.None : C175.BorderStyle = BorderStyle.None : C169.BorderStyle = BorderStyle.None
            lblHdng.Text = "" : RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'C176'")
            If MyReader.Read Then
                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish : RichTextBox1.Font = fntEnglish
                    lblHdng.Text = MyReader.Item("Heading") & " :-" : RichTextBox1.Text = MyReader.Item("Desc")
                Else
                    lblHdng.Font = fntHindi : RichTextBox1.Font = fntHindi
                    lblHdng.Text = MyReader.Item("HeadingH") : RichTextBox1.Text = MyReader.Item("DescH")
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Asks before leaving, because closing through this button clears the stored selection, unlike
    ''' the Prev and Next buttons.
    ''' </summary>
    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        Dim answer As String
        Try
            answer = MsgBox("If You Close This Page, All Selected Yog Lines Will Be Cancelled. Do You Wish To Exit This Page ?", MsgBoxStyle.YesNo)
            ' If the user chooses anything other than Yes, the form and the data stay as they are.
            If answer = vbYes Then
                ' Resets Stts to No for every row whose ImageName starts with C, which includes
                ' any such rows beyond C169 through C176. The form closes only after the update,
                ' so a database error keeps it open.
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
    ''' Deselects image C169 when its checkbox is clicked. The box is visible only while the image
    ''' is selected, so in practice this runs only for a selected image. The handler forces Checked
    ''' to False whatever the click itself did to it.
    ''' </summary>
    Private Sub CS25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC169.Click
        Try
            ' Hiding the box leaves nothing to click until the image is selected again.
            CC169.Visible = False
            CC169.Checked = False
            ' The heading and description are cleared even if they show a different image's text,
            ' because the handler does not check which image is on display.
            lblHdng.Text = ""
            C169.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            ' The database write comes after the screen changes. If it fails, the box is already
            ' hidden but Stts stays Yes, so the next load shows the box again.
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC169'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same deselection for C170 and CC170.
    ''' </summary>
    Private Sub CS26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC170.Click
        Try
            CC170.Visible = False
            CC170.Checked = False
            lblHdng.Text = ""
            C170.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC170'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same deselection for C171 and CC171.
    ''' </summary>
    Private Sub CS27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC171.Click
        Try
            CC171.Visible = False
            CC171.Checked = False
            lblHdng.Text = ""
            C171.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC171'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same deselection for C172 and CC172.
    ''' </summary>
    Private Sub CS28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC172.Click
        Try
            CC172.Visible = False
            CC172.Checked = False
            lblHdng.Text = ""
            C172.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC172'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same deselection for C173 and CC173.
    ''' </summary>
    Private Sub CS29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC173.Click
        Try
            CC173.Visible = False
            CC173.Checked = False
            lblHdng.Text = ""
            C173.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC173'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same deselection for C174 and CC174.
    ''' </summary>
    Private Sub CS30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC174.Click
        Try
            CC174.Visible = False
            CC174.Checked = False
            lblHdng.Text = ""
            C174.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC174'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same deselection for C175 and CC175.
    ''' </summary>
    Private Sub CS31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC175.Click
        Try
            CC175.Visible = False
            CC175.Checked = False
            lblHdng.Text = ""
            C175.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC175'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same deselection for C176 and CC176, the last pair on this form.
    ''' </summary>
    Private Sub CS32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC176.Click
        Try
            CC176.Visible = False
            CC176.Checked = False
            lblHdng.Text = ""
            C176.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC176'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
