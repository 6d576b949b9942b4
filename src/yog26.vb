''' <summary>
''' Shows eight pictures, C201 to C208, each paired with a checkbox, CC201 to CC208, whose ticked
''' and shown state follows the Stts flag of a row in the PalmMaster table. On load, each checkbox
''' is shown and ticked only when a row with the matching ImageName has Stts = Yes. Clicking a
''' picture selects it: its checkbox is ticked and saved if it was not already, it alone gets a
''' sunken border, and the heading label and rich text box are filled from its row in English or
''' Hindi, following the rbEnglish option on the PalmMaster form. Clicking a visible checkbox undoes
''' that selection and writes Stts = No. The close button clears the flag on all rows whose
''' ImageName starts with C, while the previous and next buttons move to Yog25 and Yog27 inside the
''' same MDI parent and leave the flags as they are.
''' </summary>
Public Class yog26

    ''' <summary>
    ''' Moves back to Yog25 by placing its default instance in the PalmMaster MDI container, showing
    ''' it and focusing it before this form closes; nothing is written to the table, so selections
    ''' made here are kept.
    ''' </summary>
    Private Sub BtnPrv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrv.Click
        Try
            Yog25.MdiParent = PalmMaster
            Yog25.Show()
            Yog25.Focus()
            ' Close runs last, so if showing Yog25 throws, the catch reports the message and this
            ' form stays open rather than leaving no page on screen.
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Forward counterpart of the previous button, opening Yog27 in the same MDI parent; like it,
    ''' no Stts values change, so selections made on this page carry into later pages.
    ''' </summary>
    Private Sub btnNxt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNxt.Click
        Try
            Yog27.MdiParent = PalmMaster
            Yog27.Show()
            Yog27.Focus()
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Rebuilds the checkbox state from the stored flags. Each block runs its own query and calls
    ''' Read at most once, so a block only tests whether any matching row exists. Each Read must
    ''' come right after its own query, because MyReader is reused by the next call to
    ''' executereader.
    ''' </summary>
    Private Sub yog26_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            'Show-Hide ChkLst Boxes
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C201'")
            ' Example: if the C201 row has Stts = Yes, Read returns True and CC201 appears ticked;
            ' if the flag is No or there is no such row, Read returns False and the box is hidden.
            ' Throughout this class Visible and Checked are always set together, so a hidden box
            ' means the picture is not selected.
            If MyReader.Read = True Then
                CC201.Checked = True
                CC201.Visible = True
            Else
                CC201.Visible = False
                CC201.Checked = False
            End If

            ' Same test for C202. The lookup here goes by ImageName, while the click handlers
            ' write by ChkBoxName, so what is shown comes from the row whose ImageName matches the
            ' picture.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C202'")
            If MyReader.Read = True Then
                CC202.Checked = True
                CC202.Visible = True
            Else
                CC202.Visible = False
                CC202.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C203'")
            If MyReader.Read = True Then
                CC203.Checked = True
                CC203.Visible = True
            Else
                CC203.Visible = False
                CC203.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C204'")
            If MyReader.Read = True Then
                CC204.Checked = True
                CC204.Visible = True
            Else
                CC204.Visible = False
                CC204.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C205'")
            If MyReader.Read = True Then
                CC205.Checked = True
                CC205.Visible = True
            Else
                CC205.Visible = False
                CC205.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C206'")
            If MyReader.Read = True Then
                CC206.Checked = True
                CC206.Visible = True
            Else
                CC206.Visible = False
                CC206.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C207'")
            If MyReader.Read = True Then
                CC207.Checked = True
                CC207.Visible = True
            Else
                CC207.Visible = False
                CC207.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C208'")
            If MyReader.Read = True Then
                CC208.Checked = True
                CC208.Visible = True
            Else
                CC208.Visible = False
                CC208.Checked = False
            End If

            ' Setting both the minimum and maximum size to the current size stops the user from
            ' resizing the form. These lines sit inside the Try after all eight queries, so if any
            ' query throws, the size stays unlocked and the remaining checkboxes keep their
            ' designer state.
            Me.MaximumSize = Me.Size
            Me.MinimumSize = Me.Size
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Each picture's hover and leave handlers switch between the hand cursor and the default
    ''' cursor to show that the picture can be clicked. The Handles clause, not the handler name,
    ''' decides which picture a handler belongs to.
    ''' </summary>
    Private Sub PictureBox1_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C201.MouseHover
        Me.C201.Cursor = Cursors.Hand
    End Sub
    ''' <summary>
    ''' Puts back the default cursor once the pointer leaves C201, so the hand cursor does not stay
    ''' after the hover ends.
    ''' </summary>
    Private Sub PictureBox1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C201.MouseLeave
        Me.C201.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox2_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C202.MouseHover
        Me.C202.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C202.MouseLeave
        Me.C202.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox3_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C203.MouseHover
        Me.C203.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C203.MouseLeave
        Me.C203.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Named PictureBox7 but bound to C204; the numbers in these cursor handler names do not follow
    ''' the picture order, as PictureBox8 is also bound to C206.
    ''' </summary>
    Private Sub PictureBox7_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C204.MouseHover
        Me.C204.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox7_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C204.MouseLeave
        Me.C204.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox4_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C205.MouseHover
        Me.C205.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C205.MouseLeave
        Me.C205.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox8_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C206.MouseHover
        Me.C206.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox8_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C206.MouseLeave
        Me.C206.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox5_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C207.MouseHover
        Me.C207.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox5_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C207.MouseLeave
        Me.C207.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox6_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C208.MouseHover
        Me.C208.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox6_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C208.MouseLeave
        Me.C208.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Selects picture C201 in four steps: save the selection if it is new, highlight this picture
    ''' alone, clear the text, then load its description. P18 to P24 repeat this for C202 to C208,
    ''' with only control names and literals changed, so a change to one handler must be copied to
    ''' all eight.
    ''' </summary>
    Public Sub P17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C201.Click
        Try
            ' The update runs only when the box was unticked, so clicking an already selected
            ' picture again just shows its text again without another write. Setting Checked from
            ' code does not raise the checkbox Click event, so CS9_Click is not triggered here.
            If CC201.Checked = False Then
                CC201.Checked = True
                CC201.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC201'")
            End If

            ' After this block exactly one picture has the Fixed3D border, which is how the form
            ' marks the current picture. The other seven are reset one by one instead of tracking
            ' which picture was marked before.
            Me.C201.BorderStyle = BorderStyle.Fixed3D
            Me.C202.BorderStyle = BorderStyle.None
            Me.C203.BorderStyle = BorderStyle.None
            Me.C204.BorderStyle = BorderStyle.None
            Me.C205.BorderStyle = BorderStyle.None
            Me.C206.BorderStyle = BorderStyle.None
            Me.C207.BorderStyle = BorderStyle.None
            Me.C208.BorderStyle = BorderStyle.None

            ' Clearing first means that if no row has ImageName C201, Read returns False and the
            ' heading and text stay blank instead of still showing the previous picture's
            ' description.
            Me.lblHdng.Text = ""
            Me.RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'C201'")
            If MyReader.Read = True Then
                ' The language is read from the rbEnglish radio button on the PalmMaster form at
                ' the moment of the click, so switching language there only affects the next
                ' picture click, not text already shown.
                If PalmMaster.rbEnglish.Checked = True Then
                    Me.lblHdng.Font = fntEnglish
                    Me.RichTextBox1.Font = fntEnglish

                    ' The English heading gets " :-" appended, so a Heading value of Line is shown
                    ' as "Line :-". The Hindi branch uses HeadingH without that suffix, and it
                    ' sets fntHindi on both controls before assigning text.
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
    ''' Same selection flow as P17_Click, applied to picture C202 and checkbox CC202, with the other
    ''' seven pictures losing their border.
    ''' </summary>
    Public Sub P18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C202.Click
        Try
            If CC202.Checked = False Then
                CC202.Checked = True
                CC202.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC202'")
            End If

            Me.C202.BorderStyle = BorderStyle.Fixed3D
            Me.C201.BorderStyle = BorderStyle.None
            Me.C203.BorderStyle = BorderStyle.None
            Me.C204.BorderStyle = BorderStyle.None
            Me.C205.BorderStyle = BorderStyle.None
            Me.C206.BorderStyle = BorderStyle.None
            Me.C207.BorderStyle = BorderStyle.None
            Me.C208.BorderStyle = BorderStyle.None

            Me.lblHdng.Text = ""
            Me.RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'C202'")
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
    ''' Same selection flow for picture C203 and checkbox CC203.
    ''' </summary>
    Public Sub P19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C203.Click
        Try
            If CC203.Checked = False Then
                CC203.Checked = True
                CC203.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC203'")
            End If

            Me.C203.BorderStyle = BorderStyle.Fixed3D
            Me.C202.BorderStyle = BorderStyle.None
            Me.C201.BorderStyle = BorderStyle.None
            Me.C204.BorderStyle = BorderStyle.None
            Me.C205.BorderStyle = BorderStyle.None
            Me.C206.BorderStyle = BorderStyle.None
            Me.C207.BorderStyle = BorderStyle.None
            Me.C208.BorderStyle = BorderStyle.None

            Me.lblHdng.Text = ""
            Me.RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'C203'")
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
    ''' Handles C204 despite its P20 name; it saves CC204 if new and loads the C204 row.
    ''' </summary>
    Public Sub P20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C204.Click
        Try
            If CC204.Checked = False Then
                CC204.Checked = True
                CC204.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC204'")
            End If

            Me.C204.BorderStyle = BorderStyle.Fixed3D
            Me.C202.BorderStyle = BorderStyle.None
            Me.C203.BorderStyle = BorderStyle.None
            Me.C201.BorderStyle = BorderStyle.None
            Me.C205.BorderStyle = BorderStyle.None
            Me.C206.BorderStyle = BorderStyle.None
            Me.C207.BorderStyle = BorderStyle.None
            Me.C208.BorderStyle = BorderStyle.None

            Me.lblHdng.Text = ""
            Me.RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'C204'")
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
    ''' Same selection flow for picture C205 and checkbox CC205.
    ''' </summary>
    Public Sub P21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C205.Click
        Try
            If CC205.Checked = False Then
                CC205.Checked = True
                CC205.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC205'")
            End If

            Me.C205.BorderStyle = BorderStyle.Fixed3D
            Me.C202.BorderStyle = BorderStyle.None
            Me.C203.BorderStyle = BorderStyle.None
            Me.C204.BorderStyle = BorderStyle.None
            Me.C201.BorderStyle = BorderStyle.None
            Me.C206.BorderStyle = BorderStyle.None
            Me.C207.BorderStyle = BorderStyle.None
            Me.C208.BorderStyle = BorderStyle.None

            Me.lblHdng.Text = ""
            Me.RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'C205'")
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
    ''' Same selection flow for picture C206 and checkbox CC206.
    ''' </summary>
    Public Sub P22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C206.Click
        Try
            If CC206.Checked = False Then
                CC206.Checked = True
                CC206.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC206'")
            End If

            Me.C206.BorderStyle = BorderStyle.Fixed3D
            Me.C202.BorderStyle = BorderStyle.None
            Me.C203.BorderStyle = BorderStyle.None
            Me.C204.BorderStyle = BorderStyle.None
            Me.C205.BorderStyle = BorderStyle.None
            Me.C201.BorderStyle = BorderStyle.None
            Me.C207.BorderStyle = BorderStyle.None
            Me.C208.BorderStyle = BorderStyle.None


            Me.lblHdng.Text = ""
            Me.RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'C206'")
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
    ''' Same selection flow for picture C207 and checkbox CC207.
    ''' </summary>
    Public Sub P23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C207.Click
        Try
            If CC207.Checked = False Then
                CC207.Checked = True
                CC207.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC207'")
            End If

            Me.C207.BorderStyle = BorderStyle.Fixed3D
            Me.C202.BorderStyle = BorderStyle.None
            Me.C203.BorderStyle = BorderStyle.None
            Me.C204.BorderStyle = BorderStyle.None
            Me.C205.BorderStyle = BorderStyle.None
            Me.C206.BorderStyle = BorderStyle.None
            Me.C201.BorderStyle = BorderStyle.None
            Me.C208.BorderStyle = BorderStyle.None


            Me.lblHdng.Text = ""
            Me.RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'C207'")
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
    ''' Same selection flow for the last picture, C208, and checkbox CC208.
    ''' </summary>
    Public Sub P24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C208.Click
        Try
            If CC208.Checked = False Then
                CC208.Checked = True
                CC208.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC208'")
            End If

            Me.C208.BorderStyle = BorderStyle.Fixed3D
            Me.C202.BorderStyle = BorderStyle.None
            Me.C203.BorderStyle = BorderStyle.None
            Me.C204.BorderStyle = BorderStyle.None
            Me.C205.BorderStyle = BorderStyle.None
            Me.C206.BorderStyle = BorderStyle.None
            Me.C207.BorderStyle = BorderStyle.None
            Me.C201.BorderStyle = BorderStyle.None


            Me.lblHdng.Text = ""
            Me.RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'C208'")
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
    ''' Leaves the page after asking the user. Yes clears the stored flags and closes the form; No
    ''' returns with the flags and the form unchanged.
    ''' </summary>
    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        Try
            Dim answer As String
            answer = MsgBox("If You Close This Page, All Selected Yog Lines Will Be Cancelled. Do You Wish To Exit This Page ?", MsgBoxStyle.YesNo)
            If answer = vbYes Then
                ' The pattern 'C%' matches any ImageName beginning with C, so this reset reaches
                ' every such row, not only the eight pictures on this form. Unlike the previous
                ' and next buttons, leaving through this button discards the selections.
                executereader("update PalmMaster Set Stts=No Where ImageName like 'C%'")
                Me.Close()
            ElseIf answer = vbNo Then
                ' Returns on No before anything is written, so the table and the form stay as they
                ' were.
                Exit Sub
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Deselects C201 when its visible checkbox is clicked: the box is hidden and unticked, the
    ''' picture loses its border, and Stts is set to No for the row whose ChkBoxName is CC201. The
    ''' heading and text are cleared whichever picture is being shown at the time. A hidden checkbox
    ''' cannot be clicked, so this only runs while C201 is selected.
    ''' </summary>
    Private Sub CS9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC201.Click
        Try
            Me.CC201.Visible = False
            Me.CC201.Checked = False

            Me.lblHdng.Text = ""
            Me.C201.BorderStyle = BorderStyle.None
            Me.RichTextBox1.Text = ""
            ' The write comes after the changes on screen, so if it throws, the message is shown
            ' while the box is already hidden and the stored flag is still Yes, until the next
            ' load reads it back.
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC201'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same deselection as CS9_Click, for checkbox CC202 and picture C202.
    ''' </summary>
    Private Sub CS10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC202.Click
        Try
            Me.CC202.Visible = False
            Me.CC202.Checked = False

            Me.lblHdng.Text = ""
            Me.C202.BorderStyle = BorderStyle.None
            Me.RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC202'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same deselection for checkbox CC203 and picture C203.
    ''' </summary>
    Private Sub CS11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC203.Click
        Try
            Me.CC203.Visible = False
            Me.CC203.Checked = False

            Me.lblHdng.Text = ""
            Me.C203.BorderStyle = BorderStyle.None
            Me.RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC203'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same deselection for checkbox CC204 and picture C204.
    ''' </summary>
    Private Sub CS12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC204.Click
        Try
            Me.CC204.Visible = False
            Me.CC204.Checked = False

            Me.lblHdng.Text = ""
            Me.C204.BorderStyle = BorderStyle.None
            Me.RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC204'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same deselection for checkbox CC205 and picture C205.
    ''' </summary>
    Private Sub CS13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC205.Click
        Try
            Me.CC205.Visible = False
            Me.CC205.Checked = False

            Me.lblHdng.Text = ""
            Me.C205.BorderStyle = BorderStyle.None
            Me.RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC205'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same deselection for checkbox CC206 and picture C206.
    ''' </summary>
    Private Sub CS14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC206.Click
        Try
            Me.CC206.Visible = False
            Me.CC206.Checked = False

            Me.lblHdng.Text = ""
            Me.C206.BorderStyle = BorderStyle.None
            Me.RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC206'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same deselection for checkbox CC207 and picture C207.
    ''' </summary>
    Private Sub CS15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC207.Click
        Try
            Me.CC207.Visible = False
            Me.CC207.Checked = False

            Me.lblHdng.Text = ""
            Me.C207.BorderStyle = BorderStyle.None
            Me.RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC207'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same deselection for the last pair, checkbox CC208 and picture C208, writing Stts = No by
    ''' ChkBoxName.
    ''' </summary>
    Private Sub CS16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC208.Click
        Try
            Me.CC208.Visible = False
            Me.CC208.Checked = False

            Me.lblHdng.Text = ""
            Me.C208.BorderStyle = BorderStyle.None
            Me.RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC208'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub


End Class
