''' <summary>
''' Lets the user pick among eight triangle images, T9 to T16, storing each pick as the Stts flag on
''' its PalmMaster row and showing it by a paired checkbox, CT9 to CT16. On load every checkbox is
''' set from the table, so picks survive moving to another page and coming back. Clicking an image
''' sets its flag, outlines it and shows its heading and description in English or Hindi, as the
''' rbEnglish option on PalmMaster chooses. Clicking a visible checkbox withdraws that pick. All
''' database work goes through executereader, and each read uses the shared MyReader straight after
''' the call that filled it. The close button clears picks in the table after a Yes, while the
''' previous and next buttons keep them and hand over to Triangles1 or Triangles3 inside the same
''' MDI parent.
''' </summary>
Public Class Triangles2

    ''' <summary>
    ''' Bound to Button1 by its Handles clause. Nothing is cleared here, so Stts flags set on this
    ''' page stay in the table for the next visit.
    ''' </summary>
    Private Sub BtnPrv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            ' The other page is attached to PalmMaster, shown and focused before Me.Close runs, so
            ' this form goes away only after its replacement is up.
            Triangles1.MdiParent = PalmMaster
            Triangles1.Show()
            Triangles1.Focus()
            Me.Close()
        Catch ex As Exception
            ' Any failure, including one raised inside executereader, is shown as a message and
            ' leaves this form open.
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same hand-over as the previous button, but to Triangles3. The picks made here are kept.
    ''' </summary>
    Private Sub btnNxt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNxt.Click
        Try
            Triangles3.MdiParent = PalmMaster
            Triangles3.Show()
            Triangles3.Focus()
            ' After Close the default instance of this form is disposed, so the next reference to
            ' Triangles2 builds a fresh one and its Load rereads the table.
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the page from stored state. Each image's checkbox is shown and ticked only if a row
    ''' with that ImageName has Stts = Yes, so a hidden checkbox means not picked. If one query
    ''' throws, the later checkboxes keep their designer state and the size lock at the end is
    ''' skipped.
    ''' </summary>
    Private Sub Triangles2_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Only whether Read returns True matters, not the ID. For example, T9 flagged Yes
            ' gives CT9 ticked and visible, while T9 flagged No, or no T9 row, gives CT9 hidden
            ' and unticked.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='T9'")
            If MyReader.Read Then
                CT9.Checked = True
                CT9.Visible = True
            Else
                CT9.Visible = False
                CT9.Checked = False
            End If

            ' MyReader is replaced by each executereader call, so every test must follow its own
            ' query directly and the blocks cannot be reordered around the reads.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='T10'")
            If MyReader.Read Then
                CT10.Checked = True
                CT10.Visible = True
            Else
                CT10.Visible = False
                CT10.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='T11'")
            If MyReader.Read Then
                CT11.Checked = True
                CT11.Visible = True
            Else
                CT11.Visible = False
                CT11.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='T12'")
            If MyReader.Read Then
                CT12.Checked = True
                CT12.Visible = True
            Else
                CT12.Visible = False
                CT12.Checked = False
            End If

            ' The remaining blocks repeat the pattern for T13 to T16. Adding an image means adding
            ' a block here, a click handler, a checkbox handler and entries in every border reset.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='T13'")
            If MyReader.Read Then
                CT13.Checked = True
                CT13.Visible = True
            Else
                CT13.Visible = False
                CT13.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='T14'")
            If MyReader.Read Then
                CT14.Checked = True
                CT14.Visible = True
            Else
                CT14.Visible = False
                CT14.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='T15'")
            If MyReader.Read Then
                CT15.Checked = True
                CT15.Visible = True
            Else
                CT15.Visible = False
                CT15.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='T16'")
            If MyReader.Read Then
                CT16.Checked = True
                CT16.Visible = True
            Else
                CT16.Visible = False
                CT16.Checked = False
            End If
            ' Setting both bounds to the current size stops the user from resizing the form once
            ' it has loaded.
            Me.MaximumSize = Me.Size
            Me.MinimumSize = Me.Size
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Each image has a hover and a leave handler that switch to the hand cursor and back, marking
    ''' the image as clickable. The Handles clause, not the method name, decides which image each
    ''' one serves.
    ''' </summary>
    Private Sub PictureBox1_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles T9.MouseHover
        T9.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' Restores the normal cursor so the hand does not linger after the pointer leaves T9.
    ''' </summary>
    Private Sub PictureBox1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles T9.MouseLeave
        T9.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox2_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles T10.MouseHover
        T10.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles T10.MouseLeave
        T10.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox3_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles T11.MouseHover
        T11.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles T11.MouseLeave
        T11.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox7_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles T12.MouseHover
        T12.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox7_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles T12.MouseLeave
        T12.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox4_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles T13.MouseHover
        T13.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles T13.MouseLeave
        T13.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox8_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles T14.MouseHover
        T14.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox8_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles T14.MouseLeave
        T14.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox5_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles T15.MouseHover
        T15.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox5_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles T15.MouseLeave
        T15.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox6_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles T16.MouseHover
        T16.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox6_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles T16.MouseLeave
        T16.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Selecting T9 records the pick if it is new, outlines T9 alone, then fills the heading and
    ''' description from T9's row. The seven image handlers below repeat these steps with their own
    ''' names, so a change here must be made in all eight.
    ''' </summary>
    Public Sub P17_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles T9.Click
        Try

            ' The update runs only when the checkbox was clear. Clicking an already picked image
            ' just redisplays its text without writing to the table.
            If CT9.Checked = False Then
                CT9.Checked = True
                CT9.Visible = True
                ' Writes by ChkBoxName while Load reads by ImageName. The table's row for this
                ' image must therefore carry both 'T9' and 'CT9' for the pick to show on the next
                ' load.
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CT9'")
            End If
            ' Exactly one image keeps the 3D border. Resetting the other seven removes the outline
            ' left by the previous selection.
            T9.BorderStyle = BorderStyle.Fixed3D
            T10.BorderStyle = BorderStyle.None
            T11.BorderStyle = BorderStyle.None
            T12.BorderStyle = BorderStyle.None
            T13.BorderStyle = BorderStyle.None
            T14.BorderStyle = BorderStyle.None
            T15.BorderStyle = BorderStyle.None
            T16.BorderStyle = BorderStyle.None

            ' Cleared before the lookup so that, if no row matches T9, the previous image's text
            ' is not left on screen.
            lblHdng.Text = ""
            RichTextBox1.Text = ""

            ' Selects every column, including the Heading, Desc, HeadingH and DescH columns read
            ' below.
            executereader("Select * From PalmMaster Where ImageName = 'T9'")
            If MyReader.Read = True Then
                ' The language is read from the radio button on the PalmMaster parent at click
                ' time. Switching it affects the next image click, not text already shown.
                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish
                    RichTextBox1.Font = fntEnglish
                    ' Only the English heading gets a suffix. A Heading value of X is shown as "X
                    ' :-".
                    lblHdng.Text = MyReader("Heading") & " :-"
                    RichTextBox1.Text = MyReader("Desc")
                Else
                    ' Hindi text uses fntHindi for both controls and shows the H columns as
                    ' stored, with no suffix.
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
    ''' Same steps as the T9 handler, applied to T10 and CT10.
    ''' </summary>
    Public Sub P18_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles T10.Click
        Try
            If CT10.Checked = False Then
                CT10.Checked = True
                CT10.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CT10'")
            End If

            ' The reset order differs from the T9 handler, but the result is the same: only T10 is
            ' outlined.
            T10.BorderStyle = BorderStyle.Fixed3D

            T9.BorderStyle = BorderStyle.None
            T11.BorderStyle = BorderStyle.None
            T12.BorderStyle = BorderStyle.None
            T13.BorderStyle = BorderStyle.None
            T14.BorderStyle = BorderStyle.None
            T15.BorderStyle = BorderStyle.None
            T16.BorderStyle = BorderStyle.None

            lblHdng.Text = ""
            RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'T10'")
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
    ''' Same steps for T11 and CT11, with the row looked up by 'T11'.
    ''' </summary>
    Public Sub P19_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles T11.Click
        Try
            If CT11.Checked = False Then
                CT11.Checked = True
                CT11.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CT11'")
            End If

            T11.BorderStyle = BorderStyle.Fixed3D

            T10.BorderStyle = BorderStyle.None
            T9.BorderStyle = BorderStyle.None
            T12.BorderStyle = BorderStyle.None
            T13.BorderStyle = BorderStyle.None
            T14.BorderStyle = BorderStyle.None
            T15.BorderStyle = BorderStyle.None
            T16.BorderStyle = BorderStyle.None

            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'T11'")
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
    ''' Same steps for T12 and CT12. Its checkbox is ticked before the update is sent, so the screen
    ''' changes even if the update throws.
    ''' </summary>
    Public Sub P20_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles T12.Click
        Try
            If CT12.Checked = False Then
                CT12.Checked = True
                CT12.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CT12'")
            End If

            T12.BorderStyle = BorderStyle.Fixed3D

            T10.BorderStyle = BorderStyle.None
            T11.BorderStyle = BorderStyle.None
            T9.BorderStyle = BorderStyle.None
            T13.BorderStyle = BorderStyle.None
            T14.BorderStyle = BorderStyle.None
            T15.BorderStyle = BorderStyle.None
            T16.BorderStyle = BorderStyle.None

            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'T12'")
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
    ''' Same steps for T13 and CT13.
    ''' </summary>
    Public Sub P21_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles T13.Click
        Try
            If CT13.Checked = False Then
                CT13.Checked = True
                CT13.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CT13'")
            End If

            T13.BorderStyle = BorderStyle.Fixed3D

            T10.BorderStyle = BorderStyle.None
            T11.BorderStyle = BorderStyle.None
            T12.BorderStyle = BorderStyle.None
            T9.BorderStyle = BorderStyle.None
            T14.BorderStyle = BorderStyle.None
            T15.BorderStyle = BorderStyle.None
            T16.BorderStyle = BorderStyle.None

            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'T13'")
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
    ''' Same steps for T14 and CT14.
    ''' </summary>
    Public Sub P22_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles T14.Click
        Try
            If CT14.Checked = False Then
                CT14.Checked = True
                CT14.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CT14'")
            End If

            T14.BorderStyle = BorderStyle.Fixed3D

            T10.BorderStyle = BorderStyle.None
            T11.BorderStyle = BorderStyle.None
            T12.BorderStyle = BorderStyle.None
            T13.BorderStyle = BorderStyle.None
            T9.BorderStyle = BorderStyle.None
            T15.BorderStyle = BorderStyle.None
            T16.BorderStyle = BorderStyle.None

            lblHdng.Text = ""
            RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'T14'")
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
    ''' Same steps for T15 and CT15.
    ''' </summary>
    Public Sub P23_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles T15.Click
        Try
            If CT15.Checked = False Then
                CT15.Checked = True
                CT15.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CT15'")
            End If

            T15.BorderStyle = BorderStyle.Fixed3D

            T10.BorderStyle = BorderStyle.None
            T11.BorderStyle = BorderStyle.None
            T12.BorderStyle = BorderStyle.None
            T13.BorderStyle = BorderStyle.None
            T14.BorderStyle = BorderStyle.None
            T9.BorderStyle = BorderStyle.None
            T16.BorderStyle = BorderStyle.None

            lblHdng.Text = ""
            RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'T15'")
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
    ''' Same steps for T16 and CT16, the last image on this page.
    ''' </summary>
    Public Sub P24_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles T16.Click
        Try
            If CT16.Checked = False Then
                CT16.Checked = True
                CT16.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CT16'")
            End If

            T16.BorderStyle = BorderStyle.Fixed3D

            T10.BorderStyle = BorderStyle.None
            T11.BorderStyle = BorderStyle.None
            T12.BorderStyle = BorderStyle.None
            T13.BorderStyle = BorderStyle.None
            T14.BorderStyle = BorderStyle.None
            T15.BorderStyle = BorderStyle.None
            T9.BorderStyle = BorderStyle.None

            lblHdng.Text = ""
            RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'T16'")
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
    ''' Asks before abandoning the page. On Yes the stored picks are cleared and the form closes. On
    ''' No the handler returns with table and screen unchanged.
    ''' </summary>
    Private Sub BtnClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        Try
            Dim answer As String
            answer = MsgBox("If You Close This Page, All Selected Triangles Will Be Cancelled. Do You Wish To Exit This Page ?", MsgBoxStyle.YesNo)
            ' Any reply other than Yes or No leaves the form open with choices kept, the same as
            ' No.
            If answer = vbYes Then                '---Checking Yes/No Response
                ' The filter is an ImageName pattern rather than this page's eight ChkBoxName
                ' values, so any row the pattern matches is cleared, whether or not it belongs to
                ' T9 to T16. The checkboxes are not reset because the form is closing.
                executereader("update PalmMaster Set Stts=No Where ImageName like 'T%'")
                ' Unlike the previous and next buttons, no other page is opened here.
                Me.Close()
            ElseIf answer = vbNo Then
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Unpicking T9. The checkbox is visible only while ticked, so a click on it always means
    ''' deselect. The code forces Checked to False rather than relying on the control's own toggle,
    ''' then clears the stored flag.
    ''' </summary>
    Private Sub CHsL9_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CT9.Click
        Try
            CT9.Visible = False
            CT9.Checked = False
            ' Heading and description are cleared even when another image's text is showing, while
            ' only T9's border is removed. For example, with T12 outlined, clicking CT9 leaves T12
            ' outlined but with blank text.
            lblHdng.Text = ""
            T9.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            ' Mirrors the write in the T9 image handler by ChkBoxName. After this, reopening the
            ' page leaves CT9 hidden until T9 is clicked again.
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CT9'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same deselect steps for CT10 and T10.
    ''' </summary>
    Private Sub CHsL10_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CT10.Click
        Try
            CT10.Visible = False
            CT10.Checked = False
            lblHdng.Text = ""
            T10.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CT10'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same deselect steps for CT11 and T11.
    ''' </summary>
    Private Sub CHsL11_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CT11.Click
        Try
            CT11.Visible = False
            CT11.Checked = False
            lblHdng.Text = ""
            T11.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CT11'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same deselect steps for CT12 and T12. The screen is cleared before the update, so a failed
    ''' update leaves the checkbox hidden while the table still says Yes until the next load.
    ''' </summary>
    Private Sub CHsL12_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CT12.Click
        Try
            CT12.Visible = False
            CT12.Checked = False
            lblHdng.Text = ""
            T12.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CT12'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same deselect steps for CT13 and T13.
    ''' </summary>
    Private Sub CHsL13_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CT13.Click
        Try
            CT13.Visible = False
            CT13.Checked = False
            lblHdng.Text = ""
            T13.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CT13'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same deselect steps for CT14 and T14.
    ''' </summary>
    Private Sub CHsL14_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CT14.Click
        Try
            CT14.Visible = False
            CT14.Checked = False
            lblHdng.Text = ""
            T14.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CT14'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same deselect steps for CT15 and T15.
    ''' </summary>
    Private Sub CHsL15_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CT15.Click
        Try
            CT15.Visible = False
            CT15.Checked = False
            lblHdng.Text = ""
            T15.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CT15'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same deselect steps for CT16 and T16, the last checkbox on this page.
    ''' </summary>
    Private Sub CHsL16_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CT16.Click
        Try
            CT16.Visible = False
            CT16.Checked = False
            lblHdng.Text = ""
            T16.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CT16'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
