''' <summary>
''' Lets the user pick among eight palm images, P49 to P56, each paired with a checkbox C49 to C56,
''' and stores each pick as a Yes/No Stts flag in the PalmMaster table. On load, each checkbox is
''' shown and ticked only if its image's row is already flagged Yes, so earlier picks come back when
''' the page reopens. Clicking an image flags it Yes, frames it, and shows its heading and
''' description in English or Hindi, as chosen on the PalmMaster form. Clicking a ticked checkbox
''' clears that flag. Previous and Next move to LifeLine6 and LifeLine8 and leave the flags alone,
''' while Close resets them after the user confirms.
''' </summary>
Public Class LifeLine7

    ''' <summary>
    ''' Swaps this page for LifeLine6 inside the PalmMaster MDI parent. The other page is parented
    ''' and shown before this one closes. The Stts flags live in the database, so the picks made
    ''' here are kept when this page closes.
    ''' </summary>
    Private Sub BtnPrv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrv.Click
        Try
            LifeLine6.MdiParent = PalmMaster
            LifeLine6.Show()
            LifeLine6.Focus()
            Me.Close()
        Catch ex As Exception
            ' If parenting or showing the other page throws, Me.Close is never reached, so this
            ' page stays open after the message.
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same hand-off as BtnPrv_Click but forward to LifeLine8, with the same order of steps and the
    ''' same error handling.
    ''' </summary>
    Private Sub btnNxt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNxt.Click
        Try
            LifeLine8.MdiParent = PalmMaster
            LifeLine8.Show()
            LifeLine8.Focus()
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the checkbox state from the database each time the form loads, with one query per
    ''' image, and then locks the window size. Any failing query shows its message and skips every
    ''' later block, including the size lock.
    ''' </summary>
    Private Sub LifeLine7_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            ' A row with ImageName P49 and Stts Yes means the image was picked earlier. Only
            ' whether a row comes back matters; the ID column itself is never read.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='P49'")
            ' MyReader is read right after executereader, relying on it to hold this query's
            ' result. If a row is found, C49 is ticked and shown; if not, it is hidden and
            ' unticked, so an unpicked image never shows a checkbox.
            If MyReader.Read Then
                C49.Checked = True
                C49.Visible = True
            Else
                C49.Visible = False
                C49.Checked = False
            End If

            ' Same check for P50 and C50. Each following block repeats it for the next image and
            ' checkbox pair, up to P56 and C56.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='P50'")
            If MyReader.Read Then
                C50.Checked = True
                C50.Visible = True
            Else
                C50.Visible = False
                C50.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='P51'")
            If MyReader.Read Then
                C51.Checked = True
                C51.Visible = True
            Else
                C51.Visible = False
                C51.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='P52'")
            If MyReader.Read Then
                C52.Checked = True
                C52.Visible = True
            Else
                C52.Visible = False
                C52.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='P53'")
            If MyReader.Read Then
                C53.Checked = True
                C53.Visible = True
            Else
                C53.Visible = False
                C53.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='P54'")
            If MyReader.Read Then
                C54.Checked = True
                C54.Visible = True
            Else
                C54.Visible = False
                C54.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='P55'")
            If MyReader.Read Then
                C55.Checked = True
                C55.Visible = True
            Else
                C55.Visible = False
                C55.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='P56'")
            If MyReader.Read Then
                C56.Checked = True
                C56.Visible = True
            Else
                C56.Visible = False
                C56.Checked = False
            End If

            ' Setting both limits to the size the form has after loading stops the user from
            ' resizing the window.
            Me.MaximumSize = Me.Size
            Me.MinimumSize = Me.Size
        Catch ex As Exception
            ' Reached if any of the eight queries throws. Checkboxes handled before the failure
            ' keep their new state; later ones keep whatever they had before.
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The Handles clause, not the PictureBox1 name, ties this to P49. Each hover and leave pair
    ''' below gives one image a hand cursor only while the pointer is over it.
    ''' </summary>
    Private Sub PictureBox1_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles P49.MouseHover
        P49.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles P49.MouseLeave
        P49.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox2_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles P50.MouseHover
        P50.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles P50.MouseLeave
        P50.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox3_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles P51.MouseHover
        P51.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles P51.MouseLeave
        P51.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox7_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles P52.MouseHover
        P52.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox7_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles P52.MouseLeave
        P52.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox4_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles P53.MouseHover
        P53.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles P53.MouseLeave
        P53.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox8_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles P54.MouseHover
        P54.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox8_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles P54.MouseLeave
        P54.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox5_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles P55.MouseHover
        P55.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox5_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles P55.MouseLeave
        P55.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox6_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles P56.MouseHover
        P56.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox6_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles P56.MouseLeave
        P56.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Selects image P49: it marks the image picked if it is not already, moves the 3D frame to it,
    ''' and shows its text. Each image click handler below runs the same steps with its own P and C
    ''' names. The handler names P17 to P24 differ from the image numbers; Handles decides which
    ''' image each one serves.
    ''' </summary>
    Sub P17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P49.Click
        Try

            ' Only an unticked box leads to the update, so clicking an image that is already
            ' picked does not write to the database again.
            If C49.Checked = False Then
                C49.Checked = True
                C49.Visible = True
                ' This update matches on ChkBoxName while the load queries match on ImageName. The
                ' table row for image P49 must therefore carry ChkBoxName C49, or the tick set
                ' here will not come back on the next load.
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'C49'")
            Else : End If

            ' After this handler, exactly one of the eight images has the Fixed3D frame and every
            ' other one is reset to None.
            P49.BorderStyle = BorderStyle.Fixed3D
            P50.BorderStyle = BorderStyle.None
            P51.BorderStyle = BorderStyle.None
            P52.BorderStyle = BorderStyle.None
            P53.BorderStyle = BorderStyle.None
            P54.BorderStyle = BorderStyle.None
            P55.BorderStyle = BorderStyle.None
            P56.BorderStyle = BorderStyle.None

            ' Clearing first means that if no row is found for P49, the heading and description
            ' stay blank instead of showing the previous image's text.
            lblHdng.Text = ""
            RichTextBox1.Text = ""

            ' Unlike the load query, this one ignores Stts and fetches every column. Only the
            ' first returned row is used.
            executereader("Select * From PalmMaster Where ImageName = 'P49'")
            If MyReader.Read Then
                ' The language radio button sits on the PalmMaster form and is read on every
                ' click. A language switch there therefore shows up on the next image click, not
                ' in the text already displayed.
                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish
                    RichTextBox1.Font = fntEnglish
                    ' English headings get a " :-" suffix, so a stored Heading of "Life Line"
                    ' shows as "Life Line :-". The Hindi heading below is shown exactly as stored.
                    lblHdng.Text = MyReader.Item("Heading") & " :-"
                    RichTextBox1.Text = MyReader.Item("Desc")
                Else
                    ' Both controls switch to fntHindi before being filled from HeadingH and
                    ' DescH, so font and language always change together.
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
    ''' Same flow as P17_Click for image P50 and checkbox C50. The Stts update again relies on the
    ''' row with ImageName P50 having ChkBoxName C50.
    ''' </summary>
    Sub P18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P50.Click
        Try

            If C50.Checked = False Then
                C50.Checked = True
                C50.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'C50'")
            Else : End If

            ' The frame moves to P50, and the other seven images, P49 included, are reset.
            P50.BorderStyle = BorderStyle.Fixed3D
            P49.BorderStyle = BorderStyle.None
            P51.BorderStyle = BorderStyle.None
            P52.BorderStyle = BorderStyle.None
            P53.BorderStyle = BorderStyle.None
            P54.BorderStyle = BorderStyle.None
            P55.BorderStyle = BorderStyle.None
            P56.BorderStyle = BorderStyle.None

            lblHdng.Text = ""
            RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'P50'")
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
    ''' Same flow for image P51 and checkbox C51.
    ''' </summary>
    Sub P19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P51.Click
        Try

            If C51.Checked = False Then
                C51.Checked = True
                C51.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'C51'")
            Else : End If

            P51.BorderStyle = BorderStyle.Fixed3D
            P50.BorderStyle = BorderStyle.None
            P49.BorderStyle = BorderStyle.None
            P52.BorderStyle = BorderStyle.None
            P53.BorderStyle = BorderStyle.None
            P54.BorderStyle = BorderStyle.None
            P55.BorderStyle = BorderStyle.None
            P56.BorderStyle = BorderStyle.None

            lblHdng.Text = ""
            RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'P51'")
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
    ''' Same flow for image P52 and checkbox C52.
    ''' </summary>
    Sub P20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P52.Click
        Try

            If C52.Checked = False Then
                C52.Checked = True
                C52.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'C52'")
            Else : End If

            P52.BorderStyle = BorderStyle.Fixed3D
            P50.BorderStyle = BorderStyle.None
            P51.BorderStyle = BorderStyle.None
            P49.BorderStyle = BorderStyle.None
            P53.BorderStyle = BorderStyle.None
            P54.BorderStyle = BorderStyle.None
            P55.BorderStyle = BorderStyle.None
            P56.BorderStyle = BorderStyle.None

            lblHdng.Text = ""
            RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'P52'")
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
    ''' Same flow for image P53 and checkbox C53.
    ''' </summary>
    Sub P21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P53.Click
        Try

            If C53.Checked = False Then
                C53.Checked = True
                C53.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'C53'")
            Else : End If

            P53.BorderStyle = BorderStyle.Fixed3D
            P50.BorderStyle = BorderStyle.None
            P51.BorderStyle = BorderStyle.None
            P52.BorderStyle = BorderStyle.None
            P49.BorderStyle = BorderStyle.None
            P54.BorderStyle = BorderStyle.None
            P55.BorderStyle = BorderStyle.None
            P56.BorderStyle = BorderStyle.None

            lblHdng.Text = ""
            RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'P53'")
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
    ''' Same flow for image P54 and checkbox C54.
    ''' </summary>
    Sub P22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P54.Click
        Try

            If C54.Checked = False Then
                C54.Checked = True
                C54.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'C54'")
            Else : End If

            P54.BorderStyle = BorderStyle.Fixed3D
            P50.BorderStyle = BorderStyle.None
            P51.BorderStyle = BorderStyle.None
            P52.BorderStyle = BorderStyle.None
            P53.BorderStyle = BorderStyle.None
            P49.BorderStyle = BorderStyle.None
            P55.BorderStyle = BorderStyle.None
            P56.BorderStyle = BorderStyle.None

            lblHdng.Text = ""
            RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'P54'")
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
    ''' Same flow for image P55 and checkbox C55.
    ''' </summary>
    Sub P23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P55.Click
        Try

            If C55.Checked = False Then
                C55.Checked = True
                C55.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'C55'")
            Else : End If

            P55.BorderStyle = BorderStyle.Fixed3D
            P50.BorderStyle = BorderStyle.None
            P51.BorderStyle = BorderStyle.None
            P52.BorderStyle = BorderStyle.None
            P53.BorderStyle = BorderStyle.None
            P54.BorderStyle = BorderStyle.None
            P49.BorderStyle = BorderStyle.None
            P56.BorderStyle = BorderStyle.None

            lblHdng.Text = ""
            RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'P55'")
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
    ''' Same flow for the last image, P56, and checkbox C56.
    ''' </summary>
    Sub P24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P56.Click
        Try

            If C56.Checked = False Then
                C56.Checked = True
                C56.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'C56'")
            Else : End If

            ' P56 gets the frame; the list below resets the other seven, ending with P49.
            P56.BorderStyle = BorderStyle.Fixed3D
            P50.BorderStyle = BorderStyle.None
            P51.BorderStyle = BorderStyle.None
            P52.BorderStyle = BorderStyle.None
            P53.BorderStyle = BorderStyle.None
            P54.BorderStyle = BorderStyle.None
            P55.BorderStyle = BorderStyle.None
            P49.BorderStyle = BorderStyle.None

            lblHdng.Text = ""
            RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'P56'")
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
    ''' Leaving by this button cancels every pick, not only this page's, because the reset covers
    ''' all rows whose ImageName starts with P. Previous and Next, by contrast, leave the flags in
    ''' place.
    ''' </summary>
    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        Try
            Dim answer As String
            ' The user must confirm first. MsgBox returns the button pressed, which is then
            ' compared with vbYes and vbNo.
            answer = MsgBox("If You Close This Page, All Selected Life Lines Will Be Cancelled. Do You Wish To Exit This Page ?", MsgBoxStyle.YesNo)
            If answer = vbYes Then
                ' The LIKE pattern "P%" matches any ImageName beginning with P. It sets P49 to
                ' P56, and any other P-named rows, to No before the form closes.
                executereader("update PalmMaster Set Stts=No Where ImageName like 'P%'")
                Me.Close()
            ElseIf answer = vbNo Then
                ' Choosing No leaves the flags and the form unchanged.
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Unpicks P49 through its checkbox. After load and the image clicks, a C box is visible only
    ''' when it is ticked, so this starts from a picked state. It hides the box, clears the text and
    ''' frame, and writes Stts No, so the next load also leaves C49 hidden.
    ''' </summary>
    Private Sub C49_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C49.Click
        Try
            C49.Visible = False
            C49.Checked = False
            ' The heading and description are cleared even if another image's text is showing,
            ' because all eight images share the one text panel.
            lblHdng.Text = ""
            P49.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            ' As in the image click, the row is found by ChkBoxName, so it must be the same row
            ' the load finds by ImageName P49.
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'C49'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same unpick steps for image P50 and checkbox C50.
    ''' </summary>
    Private Sub C50_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C50.Click
        Try
            C50.Visible = False
            C50.Checked = False
            lblHdng.Text = ""
            P50.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'C50'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same unpick steps for image P51 and checkbox C51.
    ''' </summary>
    Private Sub C51_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C51.Click
        Try
            C51.Visible = False
            C51.Checked = False
            lblHdng.Text = ""
            P51.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'C51'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same unpick steps for image P52 and checkbox C52.
    ''' </summary>
    Private Sub C52_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C52.Click
        Try
            C52.Visible = False
            C52.Checked = False
            lblHdng.Text = ""
            P52.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'C52'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same unpick steps for image P53 and checkbox C53.
    ''' </summary>
    Private Sub C53_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C53.Click
        Try
            C53.Visible = False
            C53.Checked = False
            lblHdng.Text = ""
            P53.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'C53'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same unpick steps for image P54 and checkbox C54.
    ''' </summary>
    Private Sub C54_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C54.Click
        Try
            C54.Visible = False
            C54.Checked = False
            lblHdng.Text = ""
            P54.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'C54'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same unpick steps for image P55 and checkbox C55.
    ''' </summary>
    Private Sub C55_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C55.Click
        Try
            C55.Visible = False
            C55.Checked = False
            lblHdng.Text = ""
            P55.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'C55'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same unpick steps for image P56 and checkbox C56. Like the others, it clears the shared text
    ''' panel and frame before writing Stts No.
    ''' </summary>
    Private Sub C56_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C56.Click
        Try
            C56.Visible = False
            C56.Checked = False
            lblHdng.Text = ""
            P56.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'C56'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
