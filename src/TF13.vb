''' <summary>
''' Shows a form where clicking the images N97, N98 and N99 marks the matching PalmMaster row as
''' selected through its Stts column and displays that row's heading and description. Each image is
''' paired with a check control (CN97, CN98, CN99) that is visible and checked only while its row is
''' selected. On load, each check control is set from the Stts value already stored, so selections
''' carry over between visits. Clicking a visible check control clears that selection, and closing
''' through BtnClose clears Stts on every row whose ImageName starts with N. Handlers that reach the
''' database run inside Try and show any exception message in a box.
''' </summary>
Public Class TF13

    Private Sub BtnPrv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrv.Click
        Try
            ' TF12 is parented to the PalmMaster container and shown before this form closes, so
            ' one of the two is always on screen.
            TF12.MdiParent = PalmMaster
            TF12.Show()
            TF12.Focus()
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnNxt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNxt.Click

    End Sub


    Private Sub TF13_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            ' A returned row means this image is already selected, so its check control is shown
            ' ticked; no row, including no row for that image at all, hides and unticks it.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='N97'")
            If MyReader.Read Then
                CN97.Checked = True
                CN97.Visible = True
            Else
                CN97.Visible = False
                CN97.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='N98'")
            If MyReader.Read Then
                CN98.Checked = True
                CN98.Visible = True
            Else
                CN98.Visible = False
                CN98.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='N99'")
            If MyReader.Read Then
                CN99.Checked = True
                CN99.Visible = True
            Else
                CN99.Visible = False
                CN99.Checked = False
            End If


            ' Pinning the maximum and minimum size to the current size stops the user from
            ' resizing the form.
            Me.MaximumSize = Me.Size
            Me.MinimumSize = Me.Size
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The hover and leave handlers only switch the cursor to a hand over each clickable image and
    ''' back to the default.
    ''' </summary>
    Private Sub PictureBox1_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles N97.MouseHover
        N97.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles N97.MouseLeave
        N97.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox2_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles N98.MouseHover
        N98.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles N98.MouseLeave
        N98.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox3_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles N99.MouseHover
        N99.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles N99.MouseLeave
        N99.Cursor = Cursors.Default
    End Sub

    Public Sub P17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles N97.Click
        Try
            ' Only an unselected row is written, so clicking an already selected image just
            ' redisplays its text. The update matches on ChkBoxName 'CN97', while the lookup below
            ' matches ImageName 'N97', so the row must hold both values.
            If CN97.Checked = False Then
                CN97.Checked = True
                CN97.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CN97'")
            End If

            ' Only the clicked image keeps the raised border, which marks whose text is shown.
            N97.BorderStyle = BorderStyle.Fixed3D
            N98.BorderStyle = BorderStyle.None
            N99.BorderStyle = BorderStyle.None

            ' Clearing first means that if no row matches, the heading and text stay empty instead
            ' of keeping the previous image's text.
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'N97'")
            If MyReader.Read Then
                ' The language comes from rbEnglish on the PalmMaster form at click time. English
                ' uses Heading and Desc and appends " :-", so a heading "Line" shows as "Line :-";
                ' otherwise HeadingH and DescH are shown with no suffix.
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
    ''' This handler repeats the N97 steps for N98, CN98 and the row named 'N98'.
    ''' </summary>
    Public Sub P18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles N98.Click
        Try
            If CN98.Checked = False Then
                CN98.Checked = True
                CN98.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CN98'")
            End If
            N98.BorderStyle = BorderStyle.Fixed3D
            N97.BorderStyle = BorderStyle.None
            N99.BorderStyle = BorderStyle.None

            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'N98'")
            If MyReader.Read Then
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
    ''' This handler repeats the N97 steps for N99, CN99 and the row named 'N99'.
    ''' </summary>
    Public Sub P19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles N99.Click
        Try
            If CN99.Checked = False Then
                CN99.Checked = True
                CN99.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CN99'")
            End If
            N99.BorderStyle = BorderStyle.Fixed3D
            N98.BorderStyle = BorderStyle.None
            N97.BorderStyle = BorderStyle.None

            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'N99'")
            If MyReader.Read Then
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


    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        Try
            Dim answer As String

            ' Only Yes clears the selections and closes the form; No leaves both the form and the
            ' stored Stts values unchanged.
            answer = MsgBox("If You Close This Page, All Selected Thumb/Finger Lines Will Be Cancelled. Do You Wish To Exit This Page ?", MsgBoxStyle.YesNo)
            If answer = vbYes Then
                ' The pattern 'N%' resets every ImageName starting with N, not only the three rows
                ' this form shows.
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
    ''' Clicking the visible check control hides and unticks it, removes the image's border and sets
    ''' the row's Stts back to No, so the next load also hides it. The heading and text are cleared
    ''' even when another image's text is on screen.
    ''' </summary>
    Private Sub CJ9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CN97.Click
        Try
            CN97.Visible = False
            CN97.Checked = False

            lblHdng.Text = ""
            N97.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CN97'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' This handler repeats the CN97 steps for CN98 and image N98.
    ''' </summary>
    Private Sub CJ10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CN98.Click
        Try
            CN98.Visible = False
            CN98.Checked = False

            lblHdng.Text = ""
            N98.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CN98'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' This handler repeats the CN97 steps for CN99 and image N99.
    ''' </summary>
    Private Sub CJ11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CN99.Click
        Try
            CN99.Visible = False
            CN99.Checked = False

            lblHdng.Text = ""
            N99.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CN99'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
