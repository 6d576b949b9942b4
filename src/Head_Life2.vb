''' <summary>
''' Lets the user pick among seven pictures, H_L9 through H_L15, and stores each pick as the Stts
''' flag on the matching row of the PalmMaster table, using the shared executereader helper and
''' reading results from MyReader. On load, a picture's checkbox is shown and ticked only when its
''' row already has Stts = Yes, so picks carry over when the user moves between forms and back.
''' Clicking a picture marks it picked, gives it alone a 3D border, and shows its heading and
''' description from the same table in English or Hindi, depending on the rbEnglish option on the
''' PalmMaster form. Clicking a checkbox unpicks that picture, and the Close button clears the flag
''' on a block of rows once the user confirms. Prev and Next open neighbouring forms inside the same
''' PalmMaster MDI parent.
''' </summary>
Public Class Head_Life2
    ''' <summary>
    ''' Goes back to Head_Life1 without touching any Stts values, so picks made here remain stored
    ''' and reappear when this form is loaded again.
    ''' </summary>
    Private Sub BtnPrv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrv.Click
        Try
            ' MdiParent is set before Show so the earlier form opens as a child inside PalmMaster
            ' and not as a separate top-level window.
            Head_Life1.MdiParent = PalmMaster
            Head_Life1.Show()
            Head_Life1.Focus()
            ' This form is closed only after the other form is shown and focused, so the MDI
            ' parent always has a visible child.
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Unlike Prev, this handler leaves the current form open, so Head_Life2 stays loaded behind
    ''' Head_s_Life1 and keeps its current highlight and text.
    ''' </summary>
    Private Sub btnNxt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNxt.Click
        Try
            ' Head_s_Life1 is attached to the same PalmMaster parent, matching the Prev handler.
            Head_s_Life1.MdiParent = PalmMaster
            Head_s_Life1.Show()
            Head_s_Life1.Focus()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Rebuilds the checkbox state from the database with one query per picture, in order H_L9 to
    ''' H_L15, and then locks the window size.
    ''' </summary>
    Private Sub Head_Life2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' The query only checks whether at least one row exists with this ImageName and Stts =
            ' Yes; the ID column is never read.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='H_L9'")
            ' A row found means the picture was picked earlier, so its checkbox is shown ticked.
            ' With no row, the checkbox is both hidden and unticked, so it never stays visible
            ' while unticked.
            If MyReader.Read Then
                CH_L9.Checked = True
                CH_L9.Visible = True
            Else
                CH_L9.Visible = False
                CH_L9.Checked = False
            End If
            ' The same existence check repeats for H_L10 through H_L15. Each call to executereader
            ' replaces MyReader, so each check has to read its result before the next query runs.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='H_L10'")
            If MyReader.Read Then
                CH_L10.Checked = True
                CH_L10.Visible = True
            Else
                CH_L10.Visible = False
                CH_L10.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='H_L11'")
            If MyReader.Read Then
                CH_L11.Checked = True
                CH_L11.Visible = True
            Else
                CH_L11.Visible = False
                CH_L11.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='H_L12'")
            If MyReader.Read Then
                CH_L12.Checked = True
                CH_L12.Visible = True
            Else
                CH_L12.Visible = False
                CH_L12.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='H_L13'")
            If MyReader.Read Then
                CH_L13.Checked = True
                CH_L13.Visible = True
            Else
                CH_L13.Visible = False
                CH_L13.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='H_L14'")
            If MyReader.Read Then
                CH_L14.Checked = True
                CH_L14.Visible = True
            Else
                CH_L14.Visible = False
                CH_L14.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='H_L15'")
            If MyReader.Read Then
                CH_L15.Checked = True
                CH_L15.Visible = True
            Else
                CH_L15.Visible = False
                CH_L15.Checked = False
            End If
            ' Making the maximum and minimum size equal to the current size stops the user from
            ' resizing the window, which keeps the fixed picture layout in place.
            Me.MaximumSize = Me.Size
            Me.MinimumSize = Me.Size
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The hover and leave handler pairs for all seven pictures switch to a hand cursor over a
    ''' picture and back to the default cursor when the pointer leaves, which shows the pictures can
    ''' be clicked.
    ''' </summary>
    Private Sub PictureBox1_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles H_L9.MouseHover
        H_L9.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox1_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles H_L9.MouseLeave
        H_L9.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox2_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles H_L10.MouseHover
        H_L10.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox2_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles H_L10.MouseLeave
        H_L10.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox3_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles H_L11.MouseHover
        H_L11.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox3_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles H_L11.MouseLeave
        H_L11.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox7_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles H_L12.MouseHover
        H_L12.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox7_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles H_L12.MouseLeave
        H_L12.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox4_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles H_L13.MouseHover
        H_L13.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox4_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles H_L13.MouseLeave
        H_L13.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox8_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles H_L14.MouseHover
        H_L14.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox8_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles H_L14.MouseLeave
        H_L14.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox5_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles H_L15.MouseHover
        H_L15.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox5_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles H_L15.MouseLeave
        H_L15.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Picks H_L9 and shows its text. Each picture handler P17 to P23 follows this same sequence:
    ''' store the pick, move the highlight, clear the text, then load and display that picture's
    ''' row.
    ''' </summary>
    Public Sub P17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles H_L9.Click
        Try
            ' The update runs only on the first pick, so clicking a picture that is already picked
            ' just moves the highlight and reloads the text without writing again.
            If CH_L9.Checked = False Then
                CH_L9.Checked = True
                CH_L9.Visible = True
                ' This update finds the row by ChkBoxName, but Load finds it by ImageName, so a
                ' row must have both CH_L9 and H_L9 for the tick to come back the next time the
                ' form opens.
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CH_L9'")
            End If
            ' Exactly one picture has the Fixed3D border at a time: the clicked one gets it and
            ' the other six are set to None.
            H_L9.BorderStyle = BorderStyle.Fixed3D
            H_L10.BorderStyle = BorderStyle.None
            H_L11.BorderStyle = BorderStyle.None
            H_L12.BorderStyle = BorderStyle.None
            H_L13.BorderStyle = BorderStyle.None
            H_L14.BorderStyle = BorderStyle.None
            H_L15.BorderStyle = BorderStyle.None
            ' Both text areas are cleared first, so if no row matches H_L9 they stay blank instead
            ' of showing the previous picture's text.
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            ' Select * brings back all the text columns at once, so either language can be shown
            ' from this single read.
            executereader("Select * From PalmMaster Where ImageName = 'H_L9'")
            If MyReader.Read Then
                ' The language comes from the radio button on the PalmMaster parent form each time
                ' a picture is clicked, so changing it there takes effect on the next click.
                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish
                    RichTextBox1.Font = fntEnglish
                    ' Only the English heading gets the " :-" suffix. The Hindi heading is shown
                    ' exactly as stored.
                    lblHdng.Text = MyReader!Heading & " :-"
                    RichTextBox1.Text = MyReader!Desc
                Else
                    ' The Hindi branch reads the HeadingH and DescH columns and uses the shared
                    ' fntHindi font, so text written in that script displays in a suitable font.
                    lblHdng.Font = fntHindi
                    RichTextBox1.Font = fntHindi
                    lblHdng.Text = MyReader!HeadingH
                    RichTextBox1.Text = MyReader!DescH
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Does the same for H_L10: stores the CH_L10 pick and gives H_L10 the 3D border.
    ''' </summary>
    Public Sub P18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles H_L10.Click
        Try
            If CH_L10.Checked = False Then
                CH_L10.Checked = True
                CH_L10.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CH_L10'")
            End If
            H_L10.BorderStyle = BorderStyle.Fixed3D
            H_L9.BorderStyle = BorderStyle.None
            H_L11.BorderStyle = BorderStyle.None
            H_L12.BorderStyle = BorderStyle.None
            H_L13.BorderStyle = BorderStyle.None
            H_L14.BorderStyle = BorderStyle.None
            H_L15.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'H_L10'")
            If MyReader.Read Then
                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish
                    RichTextBox1.Font = fntEnglish
                    lblHdng.Text = MyReader!Heading & " :-"
                    RichTextBox1.Text = MyReader!Desc
                Else
                    lblHdng.Font = fntHindi
                    RichTextBox1.Font = fntHindi
                    lblHdng.Text = MyReader!HeadingH
                    RichTextBox1.Text = MyReader!DescH
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Does the same for H_L11, with the write keyed on CH_L11 and the text read by ImageName
    ''' H_L11.
    ''' </summary>
    Public Sub P19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles H_L11.Click
        Try
            If CH_L11.Checked = False Then
                CH_L11.Checked = True
                CH_L11.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CH_L11'")
            End If
            H_L11.BorderStyle = BorderStyle.Fixed3D
            H_L10.BorderStyle = BorderStyle.None
            H_L9.BorderStyle = BorderStyle.None
            H_L12.BorderStyle = BorderStyle.None
            H_L13.BorderStyle = BorderStyle.None
            H_L14.BorderStyle = BorderStyle.None
            H_L15.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'H_L11'")
            If MyReader.Read Then
                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish
                    RichTextBox1.Font = fntEnglish
                    lblHdng.Text = MyReader!Heading & " :-"
                    RichTextBox1.Text = MyReader!Desc
                Else
                    lblHdng.Font = fntHindi
                    RichTextBox1.Font = fntHindi
                    lblHdng.Text = MyReader!HeadingH
                    RichTextBox1.Text = MyReader!DescH
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Does the same for H_L12: stores the CH_L12 pick and highlights H_L12 alone.
    ''' </summary>
    Public Sub P20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles H_L12.Click
        Try
            If CH_L12.Checked = False Then
                CH_L12.Checked = True
                CH_L12.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CH_L12'")
            End If
            H_L12.BorderStyle = BorderStyle.Fixed3D
            H_L10.BorderStyle = BorderStyle.None
            H_L11.BorderStyle = BorderStyle.None
            H_L9.BorderStyle = BorderStyle.None
            H_L13.BorderStyle = BorderStyle.None
            H_L14.BorderStyle = BorderStyle.None
            H_L15.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'H_L12'")
            If MyReader.Read Then
                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish
                    RichTextBox1.Font = fntEnglish
                    lblHdng.Text = MyReader!Heading & " :-"
                    RichTextBox1.Text = MyReader!Desc
                Else
                    lblHdng.Font = fntHindi
                    RichTextBox1.Font = fntHindi
                    lblHdng.Text = MyReader!HeadingH
                    RichTextBox1.Text = MyReader!DescH
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Does the same for H_L13, with the write keyed on CH_L13.
    ''' </summary>
    Public Sub P21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles H_L13.Click
        Try
            If CH_L13.Checked = False Then
                CH_L13.Checked = True
                CH_L13.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CH_L13'")
            End If
            H_L13.BorderStyle = BorderStyle.Fixed3D
            H_L10.BorderStyle = BorderStyle.None
            H_L11.BorderStyle = BorderStyle.None
            H_L12.BorderStyle = BorderStyle.None
            H_L9.BorderStyle = BorderStyle.None
            H_L14.BorderStyle = BorderStyle.None
            H_L15.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'H_L13'")
            If MyReader.Read Then
                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish
                    RichTextBox1.Font = fntEnglish
                    lblHdng.Text = MyReader!Heading & " :-"
                    RichTextBox1.Text = MyReader!Desc
                Else
                    lblHdng.Font = fntHindi
                    RichTextBox1.Font = fntHindi
                    lblHdng.Text = MyReader!HeadingH
                    RichTextBox1.Text = MyReader!DescH
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Does the same for H_L14, with the write keyed on CH_L14.
    ''' </summary>
    Public Sub P22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles H_L14.Click
        Try
            If CH_L14.Checked = False Then
                CH_L14.Checked = True
                CH_L14.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CH_L14'")
            End If
            H_L14.BorderStyle = BorderStyle.Fixed3D
            H_L10.BorderStyle = BorderStyle.None
            H_L11.BorderStyle = BorderStyle.None
            H_L12.BorderStyle = BorderStyle.None
            H_L13.BorderStyle = BorderStyle.None
            H_L9.BorderStyle = BorderStyle.None
            H_L15.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'H_L14'")
            If MyReader.Read Then
                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish
                    RichTextBox1.Font = fntEnglish
                    lblHdng.Text = MyReader!Heading & " :-"
                    RichTextBox1.Text = MyReader!Desc
                Else
                    lblHdng.Font = fntHindi
                    RichTextBox1.Font = fntHindi
                    lblHdng.Text = MyReader!HeadingH
                    RichTextBox1.Text = MyReader!DescH
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Does the same for H_L15, the last picture, with the write keyed on CH_L15.
    ''' </summary>
    Public Sub P23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles H_L15.Click
        Try
            If CH_L15.Checked = False Then
                CH_L15.Checked = True
                CH_L15.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CH_L15'")
            End If
            H_L15.BorderStyle = BorderStyle.Fixed3D
            H_L10.BorderStyle = BorderStyle.None
            H_L11.BorderStyle = BorderStyle.None
            H_L12.BorderStyle = BorderStyle.None
            H_L13.BorderStyle = BorderStyle.None
            H_L14.BorderStyle = BorderStyle.None
            H_L9.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'H_L15'")
            If MyReader.Read Then
                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish
                    RichTextBox1.Font = fntEnglish
                    lblHdng.Text = MyReader!Heading & " :-"
                    RichTextBox1.Text = MyReader!Desc
                Else
                    lblHdng.Font = fntHindi
                    RichTextBox1.Font = fntHindi
                    lblHdng.Text = MyReader!HeadingH
                    RichTextBox1.Text = MyReader!DescH
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Closing is the only action on this form that clears all stored picks at once. Prev and Next
    ''' keep them.
    ''' </summary>
    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        Try
            Dim answer As String
            ' The warning tells the user that confirming will clear every pick, so the close can
            ' be cancelled.
            answer = MsgBox("If You Close This Page, All Selected Head Line joined to Life Lines Will Be Cancelled. Do You Wish To Exit This Page ?", MsgBoxStyle.YesNo)
            If answer = vbYes Then
                ' Resets Stts to No for rows whose ImageName starts with H_L and whose id is from
                ' 131 to 146 inclusive, because both bounds are strict, which covers 16 id values.
                ' Since the reset is based on id and not on these seven checkbox names, it can
                ' also reach rows that are not shown on this form.
                executereader("update PalmMaster Set Stts=No Where ImageName like 'H_L%' and id>130 and id<147")
                Me.Close()
            ElseIf answer = vbNo Then
                ' Choosing No returns without any database change, and the form stays open with
                ' its current picks.
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Unpicks H_L9. The checkbox is hidden as well as unticked, so it can only be ticked again by
    ''' clicking the picture.
    ''' </summary>
    Private Sub CH_L9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CH_L9.Click
        Try
            CH_L9.Visible = False
            ' Checked is set to False directly, whatever the click itself did to it, so the box
            ' always ends up unticked.
            CH_L9.Checked = False
            ' The text is cleared and the highlight removed even when another picture is the one
            ' currently shown, so the screen is left with no selection.
            lblHdng.Text = ""
            H_L9.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            ' The write uses the same ChkBoxName key as the picture handler's update, so picking
            ' and unpicking change the same row.
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CH_L9'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Unpicks H_L10 in the same way: hides and unticks the box, clears the text and highlight, and
    ''' stores Stts = No.
    ''' </summary>
    Private Sub CH_L10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CH_L10.Click
        Try
            CH_L10.Visible = False
            CH_L10.Checked = False
            lblHdng.Text = ""
            H_L10.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CH_L10'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Unpicks H_L11 in the same way as the H_L9 handler.
    ''' </summary>
    Private Sub CH_L11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CH_L11.Click
        Try
            CH_L11.Visible = False
            CH_L11.Checked = False
            lblHdng.Text = ""
            H_L11.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CH_L11'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Unpicks H_L12 in the same way, with the write keyed on CH_L12.
    ''' </summary>
    Private Sub CH_L12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CH_L12.Click
        Try
            CH_L12.Visible = False
            CH_L12.Checked = False
            lblHdng.Text = ""
            H_L12.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CH_L12'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Unpicks H_L13 in the same way, with the write keyed on CH_L13.
    ''' </summary>
    Private Sub CH_L13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CH_L13.Click
        Try
            CH_L13.Visible = False
            CH_L13.Checked = False
            lblHdng.Text = ""
            H_L13.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CH_L13'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Unpicks H_L14 in the same way, with the write keyed on CH_L14.
    ''' </summary>
    Private Sub CH_L14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CH_L14.Click
        Try
            CH_L14.Visible = False
            CH_L14.Checked = False
            lblHdng.Text = ""
            H_L14.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CH_L14'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Unpicks H_L15, the last of the seven, in the same way, with the write keyed on CH_L15.
    ''' </summary>
    Private Sub CH_L15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CH_L15.Click
        Try
            CH_L15.Visible = False
            CH_L15.Checked = False
            lblHdng.Text = ""
            H_L15.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CH_L15'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
