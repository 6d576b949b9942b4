''' <summary>
''' Runs one page of a multi-page selection flow hosted inside the PalmMaster MDI parent, covering
''' picture boxes N49 to N56 and their paired check boxes CN49 to CN56. Selection state lives in the
''' Stts column of the PalmMaster database table, so on load each check box is shown and ticked only
''' when its row is already marked Yes. Clicking a picture marks its row Yes, outlines that picture
''' alone and fills the heading label and text box from the row, in English or in the other language
''' depending on the parent form's rbEnglish. Clicking a visible check box marks the row No again.
''' The previous and next buttons swap this page for TF6 or TF8 and keep the selections, while the
''' close button clears them after the user confirms.
''' </summary>
Public Class TF7
    ''' <summary>
    ''' Shows TF6 as a child of the same MDI parent and then closes this page. The Stts values in
    ''' the table are left alone, unlike in BtnClose_Click, so every selection made here is still
    ''' read back by TF7_Load when the user returns.
    ''' </summary>
    Private Sub BtnPrv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrv.Click
        Try
            TF6.MdiParent = PalmMaster
            TF6.Show()
            TF6.Focus()
            ' Closing comes last, so an exception from showing TF6 reaches the Catch while this
            ' page is still open, and the user stays on it with only the error text shown.
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    
    ''' <summary>
    ''' Mirror of BtnPrv_Click that moves forward to TF8 with the same ordering, so a failure to
    ''' show TF8 leaves this page open and keeps every selection in the table.
    ''' </summary>
    Private Sub btnNxt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNxt.Click
        Try
            TF8.MdiParent = PalmMaster
            TF8.Show()
            TF8.Focus()
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub TF7_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Restores this page from the table. Each block asks executereader for a row whose
        ' ImageName matches the picture and whose Stts is Yes, then reads the shared MyReader. A
        ' found row ticks and shows the check box; no row hides and unticks it.
        Try
            '--------------------------------------------------------- CN49

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='N49'")
            ' Only whether a first row exists matters, since the selected ID is never read.
            ' Several matching rows give the same result as one.
            If MyReader.Read Then
                CN49.Checked = True
                CN49.Visible = True
            Else
                ' A visible check box means the picture is selected, so hidden boxes are also
                ' unticked and a box is never left ticked while out of sight.
                CN49.Visible = False
                CN49.Checked = False
            End If
            '--------------------------------------------------------- CN50

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='N50'")
            If MyReader.Read Then
                CN50.Checked = True
                CN50.Visible = True
            Else
                CN50.Visible = False
                CN50.Checked = False
            End If

            '--------------------------------------------------------- CN51

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='N51'")
            If MyReader.Read Then
                CN51.Checked = True
                CN51.Visible = True
            Else
                CN51.Visible = False
                CN51.Checked = False
            End If
            '--------------------------------------------------------- CN52

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='N52'")
            If MyReader.Read Then
                CN52.Checked = True
                CN52.Visible = True
            Else
                CN52.Visible = False
                CN52.Checked = False
            End If
            '--------------------------------------------------------- CN53

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='N53'")
            If MyReader.Read Then
                CN53.Checked = True
                CN53.Visible = True
            Else
                CN53.Visible = False
                CN53.Checked = False
            End If
            '--------------------------------------------------------- CN54

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='N54'")
            If MyReader.Read Then
                CN54.Checked = True
                CN54.Visible = True
            Else
                CN54.Visible = False
                CN54.Checked = False
            End If
            '--------------------------------------------------------- CN55

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='N55'")
            If MyReader.Read Then
                CN55.Checked = True
                CN55.Visible = True
            Else
                CN55.Visible = False
                CN55.Checked = False
            End If
            '--------------------------------------------------------- CN56

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='N56'")
            If MyReader.Read Then
                CN56.Checked = True
                CN56.Visible = True
            Else
                CN56.Visible = False
                CN56.Checked = False
            End If

            ' Pinning both limits to the current size stops the user from resizing the page. These
            ' lines run after all eight lookups, so if any query throws, the Catch skips them and
            ' the page stays resizable.
            MaximumSize = Size
            MinimumSize = Size
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' The hover and leave handlers below come in pairs for N49 to N56: hovering switches the
    ''' picture's cursor to a hand to show it can be clicked, and leaving restores the default. The
    ''' handler names do not follow the picture numbers, so go by each Handles clause.
    ''' </summary>
    Private Sub PictureBox1_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles N49.MouseHover
        N49.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles N49.MouseLeave
        N49.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox2_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles N50.MouseHover
        N50.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles N50.MouseLeave
        N50.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox3_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles N51.MouseHover
        N51.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles N51.MouseLeave
        N51.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox7_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles N52.MouseHover
        N52.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox7_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles N52.MouseLeave
        N52.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox4_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles N53.MouseHover
        N53.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles N53.MouseLeave
        N53.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox8_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles N54.MouseHover
        N54.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox8_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles N54.MouseLeave
        N54.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox5_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles N55.MouseHover
        N55.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox5_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles N55.MouseLeave
        N55.Cursor = Cursors.Default
    End Sub
    ''' <summary>
    ''' Last pair, for N56. A new picture needs both a MouseHover and a MouseLeave handler, or it
    ''' would keep showing the hand cursor after the mouse moves away.
    ''' </summary>
    Private Sub PictureBox6_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles N56.MouseHover
        N56.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox6_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles N56.MouseLeave
        N56.Cursor = Cursors.Default
    End Sub

    '------------------------------------------------------------------------ PB CLICKS

    Public Sub P17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles N49.Click

        ' Selects N49. The first click ticks CN49 and writes Stts=yes for its row; later clicks
        ' find the box already ticked and skip the write, so repeated clicks cause only one
        ' update.
        Try
            If CN49.Checked = False Then
                CN49.Checked = True
                CN49.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CN49'")
            End If
            ' Only the clicked picture gets the sunken Fixed3D border and the other seven are
            ' reset. Exactly one picture looks current, even though several may be marked Yes in
            ' the table.
            N49.BorderStyle = BorderStyle.Fixed3D
            N50.BorderStyle = BorderStyle.None
            N51.BorderStyle = BorderStyle.None
            N52.BorderStyle = BorderStyle.None
            N53.BorderStyle = BorderStyle.None
            N54.BorderStyle = BorderStyle.None
            N55.BorderStyle = BorderStyle.None
            N56.BorderStyle = BorderStyle.None
            ' Clearing first means that if no row has ImageName N49, the heading and text stay
            ' blank instead of showing the previous picture's description.
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'N49'")
            If MyReader.Read = True Then

                ' The language is read from the parent form's rbEnglish at click time. Changing it
                ' affects the next picture clicked, not the text already shown.
                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish
                    RichTextBox1.Font = fntEnglish
                    ' English headings get " :-" appended, so a Heading of "Line" shows as "Line
                    ' :-". The HeadingH branch below shows its heading unchanged.
                    lblHdng.Text = MyReader.Item("Heading") & " :-"
                    RichTextBox1.Text = MyReader.Item("Desc")
                Else
                    ' The label and text box fonts are switched together with the text, because a
                    ' font set by an earlier click in the other language otherwise stays on both
                    ' controls.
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
    ''' Same flow as P17_Click for N50 and CN50: tick and persist on the first click, outline N50
    ''' alone, then load its heading and description in the chosen language.
    ''' </summary>
    Public Sub P18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles N50.Click
        Try
            If CN50.Checked = False Then
                CN50.Checked = True
                CN50.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CN50'")
            End If
            N50.BorderStyle = BorderStyle.Fixed3D
            N49.BorderStyle = BorderStyle.None
            N51.BorderStyle = BorderStyle.None
            N52.BorderStyle = BorderStyle.None
            N53.BorderStyle = BorderStyle.None
            N54.BorderStyle = BorderStyle.None
            N55.BorderStyle = BorderStyle.None
            N56.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'N50'")
            If MyReader.Read = True Then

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
    ''' Same flow for N51 and CN51, and only its first click while unticked writes Stts=yes.
    ''' </summary>
    Public Sub P19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles N51.Click
        Try
            If CN51.Checked = False Then
                CN51.Checked = True
                CN51.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CN51'")
            End If
            N51.BorderStyle = BorderStyle.Fixed3D
            N50.BorderStyle = BorderStyle.None
            N49.BorderStyle = BorderStyle.None
            N52.BorderStyle = BorderStyle.None
            N53.BorderStyle = BorderStyle.None
            N54.BorderStyle = BorderStyle.None
            N55.BorderStyle = BorderStyle.None
            N56.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'N51'")
            If MyReader.Read = True Then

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
    ''' Same flow for N52 and CN52.
    ''' </summary>
    Public Sub P20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles N52.Click
        Try
            If CN52.Checked = False Then
                CN52.Checked = True
                CN52.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CN52'")
            End If
            N52.BorderStyle = BorderStyle.Fixed3D
            N50.BorderStyle = BorderStyle.None
            N51.BorderStyle = BorderStyle.None
            N49.BorderStyle = BorderStyle.None
            N53.BorderStyle = BorderStyle.None
            N54.BorderStyle = BorderStyle.None
            N55.BorderStyle = BorderStyle.None
            N56.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            ' The lookup uses the picture's own ImageName. When copying a handler for another
            ' picture, change the check box name, the ChkBoxName in the update, the Fixed3D target
            ' and this ImageName together, or the wrong row is shown or saved.
            executereader("Select * From PalmMaster Where ImageName = 'N52'")
            If MyReader.Read = True Then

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
    ''' Same flow for N53 and CN53. A click on N53 while CN53 is already ticked only re-outlines the
    ''' picture and reloads its text.
    ''' </summary>
    Public Sub P21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles N53.Click
        Try
            If CN53.Checked = False Then
                CN53.Checked = True
                CN53.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CN53'")
            End If
            N53.BorderStyle = BorderStyle.Fixed3D
            N50.BorderStyle = BorderStyle.None
            N51.BorderStyle = BorderStyle.None
            N52.BorderStyle = BorderStyle.None
            N49.BorderStyle = BorderStyle.None
            N54.BorderStyle = BorderStyle.None
            N55.BorderStyle = BorderStyle.None
            N56.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'N53'")
            If MyReader.Read = True Then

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
    ''' Same flow for N54 and CN54.
    ''' </summary>
    Public Sub P22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles N54.Click
        Try
            If CN54.Checked = False Then
                CN54.Checked = True
                CN54.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CN54'")
            End If
            N54.BorderStyle = BorderStyle.Fixed3D
            N50.BorderStyle = BorderStyle.None
            N51.BorderStyle = BorderStyle.None
            N52.BorderStyle = BorderStyle.None
            N53.BorderStyle = BorderStyle.None
            N49.BorderStyle = BorderStyle.None
            N55.BorderStyle = BorderStyle.None
            N56.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'N54'")
            If MyReader.Read = True Then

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
    ''' Same flow for N55 and CN55.
    ''' </summary>
    Public Sub P23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles N55.Click
        Try
            If CN55.Checked = False Then
                CN55.Checked = True
                CN55.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CN55'")
            End If
            N55.BorderStyle = BorderStyle.Fixed3D
            N50.BorderStyle = BorderStyle.None
            N51.BorderStyle = BorderStyle.None
            N52.BorderStyle = BorderStyle.None
            N53.BorderStyle = BorderStyle.None
            N54.BorderStyle = BorderStyle.None
            N49.BorderStyle = BorderStyle.None
            N56.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'N55'")
            If MyReader.Read = True Then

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
    ''' Same flow for N56 and CN56, the last picture on this page.
    ''' </summary>
    Public Sub P24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles N56.Click
        Try
            If CN56.Checked = False Then
                CN56.Checked = True
                CN56.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CN56'")
            End If
            N56.BorderStyle = BorderStyle.Fixed3D
            N50.BorderStyle = BorderStyle.None
            N51.BorderStyle = BorderStyle.None
            N52.BorderStyle = BorderStyle.None
            N53.BorderStyle = BorderStyle.None
            N54.BorderStyle = BorderStyle.None
            N55.BorderStyle = BorderStyle.None
            N49.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'N56'")
            If MyReader.Read = True Then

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
    ''' Asks before leaving. Yes clears the selection, then closes without opening another page;
    ''' unlike the previous and next buttons, nothing chosen survives.
    ''' </summary>
    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        Try
            Dim answer As String = MsgBox("If You Close This Page, All Selected Thumb/Finger Lines Will Be Cancelled. Do You Wish To Exit This Page ?", MsgBoxStyle.YesNo)
            ' With the YesNo style only Yes or No comes back. No returns without touching the
            ' table and leaves the page open with its selections intact.
            If answer = vbYes Then
                ' The LIKE pattern 'N%' matches every ImageName that starts with N. It therefore
                ' resets rows beyond N49 to N56, including any marked on other pages of the flow.
                executereader("update PalmMaster Set Stts=No Where ImageName like 'N%'")

                Me.Close()
            ElseIf answer = vbNo Then

                Return
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    
    ''' <summary>
    ''' Unselects N49. Its check box is visible only while ticked, so clicking it hides and unticks
    ''' the box, removes N49's outline and writes Stts=No, and TF7_Load no longer restores it.
    ''' </summary>
    Private Sub CS1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CN49.Click
        Try
            CN49.Visible = False
            CN49.Checked = False
            ' The heading and text are cleared whichever picture's description is currently shown,
            ' not only when N49's is.
            lblHdng.Text = ""
            N49.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CN49'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same as CS1_Click for CN50 and N50, resetting the row found by ChkBoxName CN50.
    ''' </summary>
    Private Sub CS2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CN50.Click
        Try
            CN50.Visible = False
            CN50.Checked = False
            lblHdng.Text = ""
            N50.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CN50'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same as CS1_Click for CN51 and N51.
    ''' </summary>
    Private Sub CS3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CN51.Click
        Try
            CN51.Visible = False
            CN51.Checked = False
            lblHdng.Text = ""
            N51.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CN51'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same as CS1_Click for CN52 and N52.
    ''' </summary>
    Private Sub CS4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CN52.Click
        Try
            CN52.Visible = False
            CN52.Checked = False
            lblHdng.Text = ""
            N52.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CN52'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same as CS1_Click for CN53 and N53.
    ''' </summary>
    Private Sub CS5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CN53.Click
        Try
            CN53.Visible = False
            CN53.Checked = False
            lblHdng.Text = ""
            N53.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CN53'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same as CS1_Click for CN54 and N54.
    ''' </summary>
    Private Sub CS6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CN54.Click
        Try
            CN54.Visible = False
            CN54.Checked = False
            lblHdng.Text = ""
            N54.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CN54'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same as CS1_Click for CN55 and N55.
    ''' </summary>
    Private Sub CS7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CN55.Click
        Try
            CN55.Visible = False
            CN55.Checked = False
            lblHdng.Text = ""
            N55.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CN55'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same as CS1_Click for CN56 and N56. Clicking N56 again afterwards re-ticks CN56 and writes
    ''' Stts=yes once more through P24_Click.
    ''' </summary>
    Private Sub CS8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CN56.Click
        Try
            CN56.Visible = False
            CN56.Checked = False
            lblHdng.Text = ""
            N56.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CN56'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
