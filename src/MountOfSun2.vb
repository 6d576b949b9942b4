''' <summary>
''' A form that lets the user mark any of six pictures (A9 to A14) and read the stored text for
''' each. Each picture has a matching checkbox (CA9 to CA14), and the mark is kept in the Stts
''' column of the PalmMaster table. On load, each checkbox is checked and shown only if its row is
''' already marked. Clicking a picture marks its row, gives it a sunken border and fills the heading
''' and description in the language picked on the PalmMaster form. Clicking a checkbox unmarks its
''' row, and closing with Yes unmarks every row whose ImageName begins with A. Every query runs
''' through executereader and is read back through the shared MyReader, so each Read must follow the
''' executereader call it belongs to.
''' </summary>
Public Class MountOfSun2
    ''' <summary>
    ''' Goes back to MountOfSun1 as a child window of PalmMaster and then closes this form. The
    ''' marks stay in the table, so reopening this form restores them in its Load handler.
    ''' </summary>
    Private Sub BtnPrv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrv.Click
        Try
            MountOfSun1.MdiParent = PalmMaster
            MountOfSun1.Show()
            MountOfSun1.Focus()
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Opens MountOfMercury1 under the same parent. This form is not closed, so it stays open
    ''' behind the next page.
    ''' </summary>
    Private Sub btnNxt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNxt.Click
        Try
            MountOfMercury1.MdiParent = PalmMaster
            MountOfMercury1.Show()
            MountOfMercury1.Focus()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Runs six queries of the same shape, one per picture, and then fixes the window size. Each
    ''' checkbox's state is rebuilt from the table rather than kept in memory, so marks made earlier
    ''' survive closing and reopening the form.
    ''' </summary>
    Private Sub MountOfSun2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            ' Only whether a row exists matters here; the ID value itself is never read. These
            ' queries filter on ImageName, but the click handlers update by ChkBoxName. The two
            ' stay in step only while the row named CA9 is the same row whose ImageName is A9.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='A9'")
            ' Checked and Visible are always set together. A checkbox is on screen only when its
            ' picture is marked, so a visible box means a marked picture.
            If MyReader.Read = True Then
                CA9.Checked = True
                CA9.Visible = True
            Else
                CA9.Visible = False
                CA9.Checked = False
            End If
            
            ' Same check for A10 and CA10. Each query replaces what MyReader held before, which is
            ' why every If reads straight after its own executereader.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='A10'")
            If MyReader.Read = True Then
                CA10.Checked = True
                CA10.Visible = True
            Else
                CA10.Visible = False
                CA10.Checked = False
            End If


            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='A11'")
            If MyReader.Read = True Then
                CA11.Checked = True
                CA11.Visible = True
            Else
                CA11.Visible = False
                CA11.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='A12'")
            If MyReader.Read = True Then
                CA12.Checked = True
                CA12.Visible = True
            Else
                CA12.Visible = False
                CA12.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='A13'")
            If MyReader.Read = True Then
                CA13.Checked = True
                CA13.Visible = True
            Else
                CA13.Visible = False
                CA13.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='A14'")
            If MyReader.Read = True Then
                CA14.Checked = True
                CA14.Visible = True
            Else
                CA14.Visible = False
                CA14.Checked = False
            End If

            ' Setting both limits to the current size stops the user from resizing the form.
            ' Because these lines come last inside the Try, a failed query skips them and the form
            ' stays resizable.
            Me.MaximumSize = Me.Size
            Me.MinimumSize = Me.Size
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Each picture gets a pair of handlers: a hand cursor on hover and the default cursor on
    ''' leave. This shows the pictures can be clicked. The handler names do not match the pictures
    ''' they serve, so go by the Handles clause.
    ''' </summary>
    Private Sub PictureBox1_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A9.MouseHover
        A9.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox1_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A9.MouseLeave
        A9.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox2_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A10.MouseHover
        A10.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox2_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A10.MouseLeave
        A10.Cursor = Cursors.Default
    End Sub


    Private Sub PictureBox3_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A11.MouseHover
        A11.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox3_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A11.MouseLeave
        A11.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox7_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A12.MouseHover
        A12.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox7_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A12.MouseLeave
        A12.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox4_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A13.MouseHover
        A13.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox4_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A13.MouseLeave
        A13.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox8_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A14.MouseHover
        A14.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox8_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A14.MouseLeave
        A14.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Marks A9 if needed, highlights it alone and shows its text. The same steps repeat in the
    ''' five handlers below with only the picture and checkbox names changed.
    ''' </summary>
    Sub P17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A9.Click
        Try
            ' The update is written only when the box was unchecked. Clicking a picture that is
            ' already marked changes nothing in the table.
            If CA9.Checked = False Then
                CA9.Checked = True
                CA9.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CA9'")
            End If

            ' Exactly one picture ends up with the Fixed3D border and the other five are set to
            ' None. This gives a single highlighted picture whichever one was highlighted before.
            A9.BorderStyle = BorderStyle.Fixed3D
            A10.BorderStyle = BorderStyle.None
            A11.BorderStyle = BorderStyle.None
            A12.BorderStyle = BorderStyle.None
            A13.BorderStyle = BorderStyle.None
            A14.BorderStyle = BorderStyle.None
            ' Both fields are emptied before the lookup. If no row has ImageName A9, they stay
            ' blank instead of showing the previous picture's text.
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'A9'")
            If MyReader.Read = True Then
                ' The language is read from the rbEnglish option on the PalmMaster form at the
                ' moment of the click. Text already on screen is not refreshed if that option
                ' changes later.
                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish
                    RichTextBox1.Font = fntEnglish
                    ' The English heading gets " :-" added, so a stored heading "X" shows as "X
                    ' :-". The Hindi heading below is shown as stored, with no suffix.
                    lblHdng.Text = MyReader.Item("Heading") & " " & ":-"
                    RichTextBox1.Text = MyReader.Item("Desc")
                    Exit Sub
                Else
                    ' The Hindi branch uses fntHindi and reads the HeadingH and DescH columns
                    ' instead of Heading and Desc.
                    lblHdng.Font = fntHindi
                    RichTextBox1.Font = fntHindi
                    lblHdng.Text = MyReader.Item("HeadingH")
                    RichTextBox1.Text = MyReader.Item("DescH")
                    Exit Sub
                End If
            End If


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same steps as the A9 handler, for A10 and CA10. The highlight list, the update and the
    ''' lookup must all be changed together if a picture is added or renamed.
    ''' </summary>
    Sub P18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A10.Click
        Try
            If CA10.Checked = False Then
                CA10.Checked = True
                CA10.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CA10'")
            End If

            A10.BorderStyle = BorderStyle.Fixed3D
            A9.BorderStyle = BorderStyle.None
            A11.BorderStyle = BorderStyle.None
            A12.BorderStyle = BorderStyle.None
            A13.BorderStyle = BorderStyle.None
            A14.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'A10'")
            If MyReader.Read = True Then
                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish
                    RichTextBox1.Font = fntEnglish
                    lblHdng.Text = MyReader.Item("Heading") & " " & ":-"
                    RichTextBox1.Text = MyReader.Item("Desc")
                    Exit Sub
                Else
                    lblHdng.Font = fntHindi
                    RichTextBox1.Font = fntHindi
                    lblHdng.Text = MyReader.Item("HeadingH")
                    RichTextBox1.Text = MyReader.Item("DescH")
                    Exit Sub
                End If
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same steps for A11 and CA11. Only A11 keeps the sunken border afterwards.
    ''' </summary>
    Sub P19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A11.Click
        Try
            If CA11.Checked = False Then
                CA11.Checked = True
                CA11.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CA11'")
            End If
            A11.BorderStyle = BorderStyle.Fixed3D
            A10.BorderStyle = BorderStyle.None
            A9.BorderStyle = BorderStyle.None
            A12.BorderStyle = BorderStyle.None
            A13.BorderStyle = BorderStyle.None
            A14.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'A11'")
            If MyReader.Read = True Then
                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish
                    RichTextBox1.Font = fntEnglish
                    lblHdng.Text = MyReader.Item("Heading") & " " & ":-"
                    RichTextBox1.Text = MyReader.Item("Desc")
                    Exit Sub
                Else
                    lblHdng.Font = fntHindi
                    RichTextBox1.Font = fntHindi
                    lblHdng.Text = MyReader.Item("HeadingH")
                    RichTextBox1.Text = MyReader.Item("DescH")
                    Exit Sub
                End If
            End If


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same steps for A12 and CA12.
    ''' </summary>
    Sub P20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A12.Click
        Try
            If CA12.Checked = False Then
                CA12.Checked = True
                CA12.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CA12'")
            End If
            A12.BorderStyle = BorderStyle.Fixed3D
            A10.BorderStyle = BorderStyle.None
            A11.BorderStyle = BorderStyle.None
            A9.BorderStyle = BorderStyle.None
            A13.BorderStyle = BorderStyle.None
            A14.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'A12'")
            If MyReader.Read = True Then
                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish
                    RichTextBox1.Font = fntEnglish
                    lblHdng.Text = MyReader.Item("Heading") & " " & ":-"
                    RichTextBox1.Text = MyReader.Item("Desc")
                    Exit Sub
                Else
                    lblHdng.Font = fntHindi
                    RichTextBox1.Font = fntHindi
                    lblHdng.Text = MyReader.Item("HeadingH")
                    RichTextBox1.Text = MyReader.Item("DescH")
                    Exit Sub
                End If
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same steps for A13 and CA13.
    ''' </summary>
    Sub P21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A13.Click
        Try
            If CA13.Checked = False Then
                CA13.Checked = True
                CA13.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CA13'")
            End If
            A13.BorderStyle = BorderStyle.Fixed3D
            A10.BorderStyle = BorderStyle.None
            A11.BorderStyle = BorderStyle.None
            A12.BorderStyle = BorderStyle.None
            A9.BorderStyle = BorderStyle.None
            A14.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'A13'")
            If MyReader.Read = True Then
                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish
                    RichTextBox1.Font = fntEnglish
                    lblHdng.Text = MyReader.Item("Heading") & " " & ":-"
                    RichTextBox1.Text = MyReader.Item("Desc")
                    Exit Sub
                Else
                    lblHdng.Font = fntHindi
                    RichTextBox1.Font = fntHindi
                    lblHdng.Text = MyReader.Item("HeadingH")
                    RichTextBox1.Text = MyReader.Item("DescH")
                    Exit Sub
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same steps for A14 and CA14. This is the last of the six picture handlers.
    ''' </summary>
    Sub P22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A14.Click
        Try
            If CA14.Checked = False Then
                CA14.Checked = True
                CA14.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CA14'")
            End If
            A14.BorderStyle = BorderStyle.Fixed3D
            A10.BorderStyle = BorderStyle.None
            A11.BorderStyle = BorderStyle.None
            A12.BorderStyle = BorderStyle.None
            A13.BorderStyle = BorderStyle.None
            A9.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'A14'")
            If MyReader.Read = True Then
                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish
                    RichTextBox1.Font = fntEnglish
                    lblHdng.Text = MyReader.Item("Heading") & " " & ":-"
                    RichTextBox1.Text = MyReader.Item("Desc")
                    Exit Sub
                Else
                    lblHdng.Font = fntHindi
                    RichTextBox1.Font = fntHindi
                    lblHdng.Text = MyReader.Item("HeadingH")
                    RichTextBox1.Text = MyReader.Item("DescH")
                    Exit Sub
                End If
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Asks before leaving, because closing this way clears every mark made here.
    ''' </summary>
    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        Try
            Dim answer As String
            ' answer holds the dialog result as text and is compared with vbYes and vbNo. The box
            ' must keep MsgBoxStyle.YesNo, or neither branch runs and nothing happens. Choosing No
            ' leaves every mark in place and the page open.
            answer = MsgBox("If You Close This Page, All Selected Mount Of Sun Will Be Cancelled. Do You Wish To Exit This Page ?", MsgBoxStyle.YesNo)
            If answer = vbYes Then
                ' The LIKE 'A%' pattern matches any ImageName beginning with A. This takes in A9
                ' to A14 and any other row whose name starts with A. The form closes only after
                ' the update returns, so a failed update leaves the page open and shows the error.
                executereader("update PalmMaster Set Stts=No Where ImageName like 'A%'")
                Me.Close()
            ElseIf answer = vbNo Then
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' A visible checkbox is always a checked one, so clicking it is treated as unmarking. The box
    ''' is forced to unchecked and hidden whatever the click toggled it to.
    ''' </summary>
    Private Sub CS41_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CA9.Click
        Try
            CA9.Visible = False
            CA9.Checked = False
            ' The heading and description are cleared even if they belong to a different picture
            ' than the one being unmarked.
            lblHdng.Text = ""
            A9.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            ' Clears the mark by ChkBoxName. On the next load, CA9 then fails the Stts = Yes check
            ' and stays hidden.
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CA9'")


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Unmarks A10 with the same steps: hide CA10, clear the text and border, and write Stts=No.
    ''' </summary>
    Private Sub CS42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CA10.Click
        Try
            CA10.Visible = False
            CA10.Checked = False
            lblHdng.Text = ""
            A10.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CA10'")


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Unmarks A11 with the same steps.
    ''' </summary>
    Private Sub CS43_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CA11.Click
        Try
            CA11.Visible = False
            CA11.Checked = False
            lblHdng.Text = ""
            A11.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CA11'")


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Unmarks A12 with the same steps.
    ''' </summary>
    Private Sub CS44_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CA12.Click
        Try
            CA12.Visible = False
            CA12.Checked = False
            lblHdng.Text = ""
            A12.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CA12'")


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Unmarks A13 with the same steps.
    ''' </summary>
    Private Sub CS45_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CA13.Click
        Try
            CA13.Visible = False
            CA13.Checked = False
            lblHdng.Text = ""
            A13.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CA13'")


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Unmarks A14 with the same steps. After this the picture can be marked again only by clicking
    ''' it.
    ''' </summary>
    Private Sub CS46_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CA14.Click
        Try
            CA14.Visible = False
            CA14.Checked = False
            lblHdng.Text = ""
            A14.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CA14'")


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
