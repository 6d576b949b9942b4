' Runs a fixed-size MDI child form with four clickable images, J9 to J12, each paired with a check
' box that mirrors a Stts flag in the PalmMaster table. On load, each box is shown and checked
' only if its image's row is already flagged. Clicking an image flags it, highlights it alone and
' shows its heading and description. Clicking a visible box unflags it. Prev and Next swap this
' form for MountOfJupiter1 or MountOfSaturn1 under the PalmMaster form without touching the flags,
' while Close can clear them. All queries go through executereader and are read back from the
' shared MyReader, so each Read must directly follow its own query.
Option Explicit On
Public Class MountOfJupiter2

    ''' <summary>
    ''' Opens the previous page as a child of the PalmMaster form, then closes this one. No update
    ''' is issued, so any selections made here stay flagged in the table.
    ''' </summary>
    Private Sub BtnPrv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrv.Click
        Try
            MountOfJupiter1.MdiParent = PalmMaster
            MountOfJupiter1.Show()
            MountOfJupiter1.Focus()
            Me.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same hand-off as BtnPrv_Click, but forward to MountOfSaturn1; flags are likewise left as
    ''' they are.
    ''' </summary>
    Private Sub btnNxt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNxt.Click
        Try
            MountOfSaturn1.MdiParent = PalmMaster
            MountOfSaturn1.Show()
            MountOfSaturn1.Focus()
            Me.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub MountOfJupiter2_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            ' Each query only tests whether a flagged row exists; the returned ID is never read. A
            ' hit means the image was chosen earlier, so its box is shown checked. A miss hides
            ' and unchecks it, which keeps Visible and Checked in step: a box is visible exactly
            ' when it is checked.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='J9'")
            If MyReader.Read Then
                CJ9.Checked = True
                CJ9.Visible = True
            Else
                CJ9.Visible = False
                CJ9.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='J10'")
            If MyReader.Read Then
                CJ10.Checked = True
                CJ10.Visible = True
            Else
                CJ10.Visible = False
                CJ10.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='J11'")
            If MyReader.Read Then
                CJ11.Checked = True
                CJ11.Visible = True
            Else
                CJ11.Visible = False
                CJ11.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='J12'")
            If MyReader.Read Then
                CJ12.Checked = True
                CJ12.Visible = True
            Else
                CJ12.Visible = False
                CJ12.Checked = False
            End If

            ' Setting both limits to the current size stops the user from resizing the form.
            Me.MaximumSize = Me.Size
            Me.MinimumSize = Me.Size

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Each image gets a hand cursor on hover and the default cursor on leave, to show it can be
    ''' clicked; the handlers below repeat this for J10, J11 and J12.
    ''' </summary>
    Private Sub PictureBox1_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles J9.MouseHover
        J9.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles J9.MouseLeave
        J9.Cursor = Cursors.Default
    End Sub


    Private Sub PictureBox2_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles J10.MouseHover
        J10.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles J10.MouseLeave
        J10.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox3_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles J11.MouseHover
        J11.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles J11.MouseLeave
        J11.Cursor = Cursors.Default
    End Sub


    Private Sub PictureBox7_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles J12.MouseHover
        J12.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox7_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles J12.MouseLeave
        J12.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Handles clicks on J9; P18, P19 and P20 follow the same steps for J10, J11 and J12. The
    ''' update runs only when the box is unchecked, so clicking an already selected image just
    ''' redisplays its text. The flag is written by ChkBoxName ('CJ9') but read on load by ImageName
    ''' ('J9'), so the table must keep both names on the same row.
    ''' </summary>
    Public Sub P17_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles J9.Click
        Try
            If CJ9.Checked = False Then
                CJ9.Checked = True
                CJ9.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CJ9'")
            End If
            ' Only the clicked image gets the 3D border and the other three are reset, so at most
            ' one image is highlighted at a time.
            J9.BorderStyle = BorderStyle.Fixed3D
            J10.BorderStyle = BorderStyle.None
            J11.BorderStyle = BorderStyle.None
            J12.BorderStyle = BorderStyle.None
            ' Clearing before the lookup means that if no row matches, the heading and text stay
            ' empty rather than showing the previously clicked image's text.
            lblHdng.Text = ""
            RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'J9'")
            If MyReader.Read Then
                ' The language is read from the PalmMaster form's radio button on every click, so
                ' a language change shows up on the next image click. Only the English heading
                ' gets " :-" appended; for example, a Heading of "Leadership" is shown as
                ' "Leadership :-", while HeadingH is shown unchanged.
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
    ''' Same steps as P17_Click, using CJ10 and the J10 row, and highlighting J10.
    ''' </summary>
    Public Sub P18_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles J10.Click
        Try
            If CJ10.Checked = False Then
                CJ10.Checked = True
                CJ10.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CJ10'")
            End If
            J10.BorderStyle = BorderStyle.Fixed3D
            J9.BorderStyle = BorderStyle.None
            J11.BorderStyle = BorderStyle.None
            J12.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'J10'")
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
    ''' Same steps as P17_Click, using CJ11 and the J11 row, and highlighting J11.
    ''' </summary>
    Public Sub P19_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles J11.Click
        Try
            If CJ11.Checked = False Then
                CJ11.Checked = True
                CJ11.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CJ11'")
            End If
            J11.BorderStyle = BorderStyle.Fixed3D
            J10.BorderStyle = BorderStyle.None
            J9.BorderStyle = BorderStyle.None
            J12.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'J11'")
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
    ''' Same steps as P17_Click, using CJ12 and the J12 row, and highlighting J12.
    ''' </summary>
    Public Sub P20_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles J12.Click
        Try
            If CJ12.Checked = False Then
                CJ12.Checked = True
                CJ12.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CJ12'")
            End If
            J12.BorderStyle = BorderStyle.Fixed3D
            J10.BorderStyle = BorderStyle.None
            J11.BorderStyle = BorderStyle.None
            J9.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'J12'")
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

    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        Dim answer As String
        Try
            ' Yes clears Stts on every row whose ImageName begins with J, not only the four on
            ' this page, and then closes the form. No returns and leaves both the flags and the
            ' form as they are.
            answer = MsgBox("If You Close This Page, All Selected Mount Of Jupiter Will Be Cancelled. Do You Wish To Exit This Page ?", MsgBoxStyle.YesNo)
            If answer = vbYes Then
                executereader("update PalmMaster Set Stts=No Where ImageName like 'J%'")
                Me.Close()
            ElseIf answer = vbNo Then
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' A box is visible only while its image is selected, so clicking it acts as a deselect. It
    ''' hides and unchecks the box, removes J9's highlight and unflags the row by ChkBoxName. The
    ''' heading and text are cleared even if they belong to a different image clicked later.
    ''' </summary>
    Private Sub CJ9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CJ9.Click
        Try
            CJ9.Visible = False
            CJ9.Checked = False
            lblHdng.Text = ""
            J9.BorderStyle = Windows.Forms.BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CJ9'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Deselects J10 in the same way as CJ9_Click.
    ''' </summary>
    Private Sub CJ10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CJ10.Click
        Try
            CJ10.Visible = False
            CJ10.Checked = False
            lblHdng.Text = ""
            J10.BorderStyle = Windows.Forms.BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CJ10'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Deselects J11 in the same way as CJ9_Click.
    ''' </summary>
    Private Sub CJ11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CJ11.Click
        Try
            CJ11.Visible = False
            CJ11.Checked = False
            lblHdng.Text = ""
            J11.BorderStyle = Windows.Forms.BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CJ11'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Deselects J12 in the same way as CJ9_Click.
    ''' </summary>
    Private Sub CJ12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CJ12.Click
        Try
            CJ12.Visible = False
            CJ12.Checked = False
            lblHdng.Text = ""
            J12.BorderStyle = Windows.Forms.BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CJ12'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
