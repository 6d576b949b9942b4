''' <summary>
''' Shows eight clickable images, J1 to J8, each paired with a checkbox, CJ1 to CJ8, and stores
''' which images are selected in the Stts column of the PalmMaster table, so the choice outlasts the
''' form. On load, each checkbox is rebuilt from that column with one query per image. Clicking an
''' image marks it selected in the table, gives it a 3D border and fills lblHdng and RichTextBox1
''' with its heading and description in English or Hindi. Clicking a checkbox cancels that one
''' selection, and closing after confirmation cancels all of them. The next button hands over to
''' MountOfJupiter2 and leaves the table as it is.
''' </summary>
Public Class MountOfJupiter1

    Private Sub BtnPrv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrv.Click


    End Sub

    ''' <summary>
    ''' Opens MountOfJupiter2 inside the PalmMaster MDI window and then closes this form. No
    ''' selection data is passed along; it stays in the Stts column, which is why this form can show
    ''' it again on its next load. If showing the next form throws, the message box appears and
    ''' Me.Close is skipped, so this form stays open.
    ''' </summary>
    Private Sub btnNxt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNxt.Click
        Try
            MountOfJupiter2.MdiParent = PalmMaster
            MountOfJupiter2.Show()
            MountOfJupiter2.Focus()
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Rebuilds checkbox state from the table on every load. For each image n from 1 to 8 it looks
    ''' for a row with ImageName 'Jn' and Stts = Yes. Any match makes CJn checked and visible, and
    ''' no match makes it hidden and unchecked, so in every branch Checked and Visible move
    ''' together. For example, if only the J3 row has Stts = Yes, CJ3 is the only box the user sees.
    ''' </summary>
    Private Sub MountOfJupiter1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            ' The code relies on MyReader holding the rows of the query just passed to
            ' executereader, and it calls Read straight after each query. Read returning True only
            ' means at least one row matched; the ID value itself is never read.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='J1'")
            If MyReader.Read Then
                CJ1.Checked = True
                CJ1.Visible = True
            Else
                CJ1.Visible = False
                CJ1.Checked = False
            End If
            ' Same test for J2. The eight blocks differ only in the image name and checkbox, so
            ' any change to the rule has to be made in all eight to keep them alike.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='J2'")
            If MyReader.Read Then
                CJ2.Checked = True
                CJ2.Visible = True
            Else
                CJ2.Visible = False
                CJ2.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='J3'")
            If MyReader.Read Then
                CJ3.Checked = True
                CJ3.Visible = True
            Else
                CJ3.Visible = False
                CJ3.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='J4'")
            If MyReader.Read Then
                CJ4.Checked = True
                CJ4.Visible = True
            Else
                CJ4.Visible = False
                CJ4.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='J5'")
            If MyReader.Read Then
                CJ5.Checked = True
                CJ5.Visible = True
            Else
                CJ5.Visible = False
                CJ5.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='J6'")
            If MyReader.Read Then
                CJ6.Checked = True
                CJ6.Visible = True
            Else
                CJ6.Visible = False
                CJ6.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='J7'")
            If MyReader.Read Then
                CJ7.Checked = True
                CJ7.Visible = True
            Else
                CJ7.Visible = False
                CJ7.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='J8'")
            If MyReader.Read Then
                CJ8.Checked = True
                CJ8.Visible = True
            Else
                CJ8.Visible = False
                CJ8.Checked = False
            End If

            ' Setting the maximum and minimum size to the current size stops the user from
            ' resizing the form. These lines come after the queries, so a failed query jumps to
            ' the Catch, leaves the later boxes in their designer state and leaves the form
            ' resizable.
            Me.MaximumSize = Me.Size
            Me.MinimumSize = Me.Size

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Each image shows a hand cursor while the pointer is over it and the default cursor once it
    ''' leaves, as a hint that it can be clicked. The handler names do not follow the image numbers,
    ''' so rely on the Handles clause to see which image each one serves.
    ''' </summary>
    Private Sub PictureBox1_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles J1.MouseHover
        J1.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles J1.MouseLeave
        J1.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox2_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles J2.MouseHover
        J2.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles J2.MouseLeave
        J2.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox3_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles J3.MouseHover
        J3.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles J3.MouseLeave
        J3.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox7_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles J4.MouseHover
        J4.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox7_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles J4.MouseLeave
        J4.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox4_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles J5.MouseHover
        J5.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles J5.MouseLeave
        J5.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox8_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles J6.MouseHover
        J6.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox8_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles J6.MouseLeave
        J6.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox5_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles J7.MouseHover
        J7.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox5_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles J7.MouseLeave
        J7.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox6_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles J8.MouseHover
        J8.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox6_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles J8.MouseLeave
        J8.Cursor = Cursors.Default

    End Sub

    ''' <summary>
    ''' Handles a click on image J1; the seven handlers below do the same for J2 to J8. It first
    ''' makes sure the image counts as selected, then highlights it, then shows its text. Clicking
    ''' an image that is already selected skips the update and only redraws the highlight and the
    ''' text.
    ''' </summary>
    Public Sub P17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles J1.Click
        Try
            If CJ1.Checked = False Then
                CJ1.Checked = True
                CJ1.Visible = True
                ' The update matches on ChkBoxName 'CJ1', while the load and the detail query
                ' below match on ImageName 'J1'. The selection therefore only comes back on reload
                ' if one row carries both names. Nothing is read back after this statement.
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CJ1'")
            End If
            ' This image gets the Fixed3D border and the seven others are reset to None, whatever
            ' was highlighted before, so after any image click exactly one image is highlighted.
            J1.BorderStyle = BorderStyle.Fixed3D
            J2.BorderStyle = BorderStyle.None
            J3.BorderStyle = BorderStyle.None
            J4.BorderStyle = BorderStyle.None
            J5.BorderStyle = BorderStyle.None
            J6.BorderStyle = BorderStyle.None
            J7.BorderStyle = BorderStyle.None
            J8.BorderStyle = BorderStyle.None
            ' Both fields are cleared before the query. If no row has ImageName 'J1', the panel
            ' ends up empty instead of keeping the text of the image clicked earlier.
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'J1'")
            If MyReader.Read Then
                ' The language comes from the rbEnglish radio button on the PalmMaster form and is
                ' read at click time, so each click uses whatever language is chosen at that
                ' moment.
                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish
                    RichTextBox1.Font = fntEnglish
                    ' The English heading gets ' :-' appended, so a Heading value of 'Abc' shows
                    ' as 'Abc :-'. The Hindi branch below uses fntHindi and the HeadingH and DescH
                    ' columns of the same row, and shows the heading as stored, with no suffix.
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
            ' A failure in either the update or the query shows its message and ends the handler,
            ' so the box may already be checked while the text stays blank.
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same steps as the J1 handler, applied to J2 and CJ2.
    ''' </summary>
    Public Sub P18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles J2.Click
        Try
            If CJ2.Checked = False Then
                CJ2.Checked = True
                CJ2.Visible = True
                ' The Stts update runs before the highlight and the text, so the selection is
                ' saved even if the detail query fails afterwards.
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CJ2'")
            End If
            J2.BorderStyle = BorderStyle.Fixed3D
            J1.BorderStyle = BorderStyle.None
            J3.BorderStyle = BorderStyle.None
            J4.BorderStyle = BorderStyle.None
            J5.BorderStyle = BorderStyle.None
            J6.BorderStyle = BorderStyle.None
            J7.BorderStyle = BorderStyle.None
            J8.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'J2'")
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
    ''' Handler for J3. Its parameter is typed Object rather than System.Object, which is the same
    ''' type.
    ''' </summary>
    Public Sub P19_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles J3.Click
        Try
            If CJ3.Checked = False Then
                CJ3.Checked = True
                CJ3.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CJ3'")
            End If
            J3.BorderStyle = BorderStyle.Fixed3D
            J2.BorderStyle = BorderStyle.None
            J1.BorderStyle = BorderStyle.None
            J4.BorderStyle = BorderStyle.None
            J5.BorderStyle = BorderStyle.None
            J6.BorderStyle = BorderStyle.None
            J7.BorderStyle = BorderStyle.None
            J8.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            ' Select * returns every column, but only Heading and Desc, or HeadingH and DescH, are
            ' used. If several rows share the image name, only the first one read is shown.
            executereader("Select * From PalmMaster Where ImageName = 'J3'")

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
    ''' Handler for J4. The handler names run from P17 to P24 for images J1 to J8.
    ''' </summary>
    Public Sub P20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles J4.Click
        Try
            If CJ4.Checked = False Then
                CJ4.Checked = True
                CJ4.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CJ4'")
            End If
            ' Only the line that sets Fixed3D differs from handler to handler; the order of the
            ' None lines has no effect.
            J4.BorderStyle = BorderStyle.Fixed3D
            J2.BorderStyle = BorderStyle.None
            J3.BorderStyle = BorderStyle.None
            J1.BorderStyle = BorderStyle.None
            J5.BorderStyle = BorderStyle.None
            J6.BorderStyle = BorderStyle.None
            J7.BorderStyle = BorderStyle.None
            J8.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'J4'")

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
    ''' Handler for J5 and its box CJ5, following the same three steps.
    ''' </summary>
    Public Sub P21_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles J5.Click
        Try
            If CJ5.Checked = False Then
                CJ5.Checked = True
                CJ5.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CJ5'")
            End If
            J5.BorderStyle = BorderStyle.Fixed3D
            J2.BorderStyle = BorderStyle.None
            J3.BorderStyle = BorderStyle.None
            J4.BorderStyle = BorderStyle.None
            J1.BorderStyle = BorderStyle.None
            J6.BorderStyle = BorderStyle.None
            J7.BorderStyle = BorderStyle.None
            J8.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'J5'")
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
    ''' Handler for J6 and its box CJ6, following the same three steps.
    ''' </summary>
    Public Sub P22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles J6.Click
        Try
            If CJ6.Checked = False Then
                CJ6.Checked = True
                CJ6.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CJ6'")
            End If
            J6.BorderStyle = BorderStyle.Fixed3D
            J2.BorderStyle = BorderStyle.None
            J3.BorderStyle = BorderStyle.None
            J4.BorderStyle = BorderStyle.None
            J5.BorderStyle = BorderStyle.None
            J1.BorderStyle = BorderStyle.None
            J7.BorderStyle = BorderStyle.None
            J8.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'J6'")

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
    Public Sub P23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles J7.Click
        Try
            ' The Checked test guards the update, so repeated clicks on J7 write Stts only once
            ' per selection.
            If CJ7.Checked = False Then
                CJ7.Checked = True
                CJ7.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CJ7'")
            End If
            J7.BorderStyle = BorderStyle.Fixed3D
            J2.BorderStyle = BorderStyle.None
            J3.BorderStyle = BorderStyle.None
            J4.BorderStyle = BorderStyle.None
            J5.BorderStyle = BorderStyle.None
            J6.BorderStyle = BorderStyle.None
            J1.BorderStyle = BorderStyle.None
            J8.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'J7'")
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
    ''' Handler for J8, the last image. As in the others, the detail query runs on every click,
    ''' whether or not the image was already selected.
    ''' </summary>
    Public Sub P24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles J8.Click
        Try
            If CJ8.Checked = False Then
                CJ8.Checked = True
                CJ8.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CJ8'")
            End If
            J8.BorderStyle = BorderStyle.Fixed3D
            J2.BorderStyle = BorderStyle.None
            J3.BorderStyle = BorderStyle.None
            J4.BorderStyle = BorderStyle.None
            J5.BorderStyle = BorderStyle.None
            J6.BorderStyle = BorderStyle.None
            J7.BorderStyle = BorderStyle.None
            J1.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'J8'")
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
    ''' Asks before closing, because closing here cancels this step's selections. On Yes it sets
    ''' Stts to No for every row whose ImageName starts with J, which covers J1 to J8 and any other
    ''' such row, and then closes the form. On No it returns with nothing changed.
    ''' </summary>
    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        Try
            Dim answer As String
            ' answer holds the reply as text, and the comparisons with vbYes and vbNo convert it
            ' back to a number. Any other answer falls through and leaves the page open.
            answer = MsgBox("If You Close This Page, All Selected Mount Of Jupiter Will Be Cancelled. Do You Wish To Exit This Page ?", MsgBoxStyle.YesNo)
            If answer = vbYes Then
                ' The reset matches ImageName with a LIKE pattern rather than the eight checkbox
                ' names. It runs before Close, so a failed update shows its message and keeps the
                ' form open.
                executereader("update PalmMaster Set Stts=No Where ImageName like 'J%'")
                Close()
            ElseIf answer = vbNo Then
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Clicking a visible checkbox cancels that image's selection. The box is hidden and unchecked,
    ''' the shared heading and description are cleared, J1 loses its border, and then Stts is set to
    ''' No for CJ1. The box stays hidden until J1 is clicked again, which brings it back.
    ''' </summary>
    Private Sub CJ1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CJ1.Click
        Try

            CJ1.Visible = False
            ' Checked is set to False outright, so the result does not depend on whether the click
            ' has already toggled the box.
            CJ1.Checked = False
            ' The text panel is cleared even if it was showing a different image, because lblHdng
            ' and RichTextBox1 are shared by all eight images.
            lblHdng.Text = ""
            J1.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            ' The table is updated last. If the update fails, the form already shows the box as
            ' cleared while Stts may still say Yes, and the next load would show the box again.
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CJ1'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same cancelling steps for CJ2 and J2.
    ''' </summary>
    Private Sub CJ2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CJ2.Click
        Try

            CJ2.Visible = False
            CJ2.Checked = False
            lblHdng.Text = ""
            J2.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            ' Sets Stts to No on the row matched by ChkBoxName 'CJ2', the same match the J2 image
            ' handler uses to set it to Yes.
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CJ2'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same cancelling steps for CJ3 and J3.
    ''' </summary>
    Private Sub CJ3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CJ3.Click
        Try

            CJ3.Visible = False
            CJ3.Checked = False
            lblHdng.Text = ""
            J3.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CJ3'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same cancelling steps for CJ4 and J4.
    ''' </summary>
    Private Sub CJ4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CJ4.Click
        Try

            CJ4.Visible = False
            CJ4.Checked = False
            lblHdng.Text = ""
            J4.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CJ4'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same cancelling steps for CJ5 and J5.
    ''' </summary>
    Private Sub CJ5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CJ5.Click
        Try

            CJ5.Visible = False
            CJ5.Checked = False
            lblHdng.Text = ""
            J5.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CJ5'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same cancelling steps for CJ6 and J6.
    ''' </summary>
    Private Sub CJ6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CJ6.Click
        Try

            CJ6.Visible = False
            CJ6.Checked = False
            lblHdng.Text = ""
            J6.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CJ6'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same cancelling steps for CJ7 and J7.
    ''' </summary>
    Private Sub CJ7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CJ7.Click
        Try

            CJ7.Visible = False
            CJ7.Checked = False
            lblHdng.Text = ""
            J7.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CJ7'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Clears CJ8 and J8, the last of the eight pairs. Like the others, it leaves the borders of
    ''' the other images untouched.
    ''' </summary>
    Private Sub CJ8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CJ8.Click
        Try

            CJ8.Visible = False
            CJ8.Checked = False
            lblHdng.Text = ""
            J8.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CJ8'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
