''' <summary>
''' Form that lets the user pick among eight images, H_L1 to H_L8, each paired with a checkbox CH_L1
''' to CH_L8, and stores each pick in the Stts column of the PalmMaster table. On load, a checkbox
''' is shown and ticked only if its image's row already has Stts set, so earlier picks survive
''' reopening the form. Clicking an image marks its row, highlights that image and shows its stored
''' heading and description in English or Hindi, depending on the rbEnglish option of the PalmMaster
''' form. Clicking a visible checkbox undoes that mark, and the close button clears marks across an
''' id range after confirmation. All database access goes through executereader and the shared
''' MyReader, which each handler reads right after its own query.
''' </summary>
Public Class Head_Life1

    ''' <summary>
    ''' Opens HeadLine6 inside the PalmMaster MDI container but, unlike btnNxt, leaves this form
    ''' open; the stored picks are left untouched.
    ''' </summary>
    Private Sub BtnPrv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrv.Click
        Try
            HeadLine6.MdiParent = PalmMaster
            HeadLine6.Show()
            HeadLine6.Focus()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Opens Head_Life2 in the same MDI container and then closes this form. Closing here does not
    ''' clear any Stts flags, so picks made on this form stay stored; only BtnClose resets them. If
    ''' Show or Focus throws, the catch runs and this form stays open.
    ''' </summary>
    Private Sub btnNxt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNxt.Click
        Try
            Head_Life2.MdiParent = PalmMaster
            Head_Life2.Show()
            Head_Life2.Focus()
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Restores the checkbox state from the table so the form reflects picks already stored. The
    ''' eight blocks differ only in the image name: each queries rows with that ImageName whose Stts
    ''' is true and checks only whether at least one row came back, ignoring the ID returned.
    ''' </summary>
    Private Sub Head_Life1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            ' Each block tests MyReader right after its own executereader call, relying on
            ' MyReader to hold the result of the most recent query.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='H_L1'")
            ' Visible and Checked are always set together, so a visible checkbox means picked and
            ' a hidden one means not picked; the image click handlers test Checked alone.
            If MyReader.Read Then
                CH_L1.Checked = True
                CH_L1.Visible = True
            Else
                ' Hidden checkboxes are also unchecked, which is the state the image click
                ' handlers look for before writing Yes to the row.
                CH_L1.Visible = False
                CH_L1.Checked = False
            End If


            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='H_L2'")
            If MyReader.Read Then
                CH_L2.Checked = True
                CH_L2.Visible = True
            Else
                CH_L2.Visible = False
                CH_L2.Checked = False
            End If


            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='H_L3'")
            If MyReader.Read Then
                CH_L3.Checked = True
                CH_L3.Visible = True
            Else
                CH_L3.Visible = False
                CH_L3.Checked = False
            End If


            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='H_L4'")
            If MyReader.Read Then
                CH_L4.Checked = True
                CH_L4.Visible = True
            Else
                CH_L4.Visible = False
                CH_L4.Checked = False
            End If


            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='H_L5'")
            If MyReader.Read Then
                CH_L5.Checked = True
                CH_L5.Visible = True
            Else
                CH_L5.Visible = False
                CH_L5.Checked = False
            End If


            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='H_L6'")
            If MyReader.Read Then
                CH_L6.Checked = True
                CH_L6.Visible = True
            Else
                CH_L6.Visible = False
                CH_L6.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='H_L7'")
            If MyReader.Read Then
                CH_L7.Checked = True
                CH_L7.Visible = True
            Else
                CH_L7.Visible = False
                CH_L7.Checked = False
            End If


            ' Last of the eight lookups. An added image would need its own block here, as well as
            ' its own click, hover and checkbox handlers.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='H_L8'")
            If MyReader.Read Then
                CH_L8.Checked = True
                CH_L8.Visible = True
            Else
                CH_L8.Visible = False
                CH_L8.Checked = False
            End If

            ' Pinning both size limits to the current size stops the user from resizing the form.
            ' This runs only if all eight lookups succeed; an exception in any of them jumps to
            ' the catch, leaving the remaining checkboxes in their designer state and the size
            ' unlocked.
            Me.MaximumSize = Me.Size
            Me.MinimumSize = Me.Size
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' The hover and leave handlers below swap the hand cursor in and out for each image. Their
    ''' method names do not line up with the images they serve (PictureBox7 handles H_L4,
    ''' PictureBox4 H_L5, PictureBox8 H_L6, PictureBox5 H_L7, PictureBox6 H_L8); the Handles clause
    ''' is what binds them.
    ''' </summary>
    Private Sub PictureBox1_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles H_L1.MouseHover
        H_L1.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles H_L1.MouseLeave
        H_L1.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox2_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles H_L2.MouseHover
        H_L2.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles H_L2.MouseLeave
        H_L2.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox3_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles H_L3.MouseHover
        H_L3.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles H_L3.MouseLeave
        H_L3.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Bound to H_L4 by its Handles clause, despite the PictureBox7 name.
    ''' </summary>
    Private Sub PictureBox7_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles H_L4.MouseHover
        H_L4.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox7_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles H_L4.MouseLeave
        H_L4.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox4_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles H_L5.MouseHover
        H_L5.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles H_L5.MouseLeave
        H_L5.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox8_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles H_L6.MouseHover
        H_L6.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox8_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles H_L6.MouseLeave
        H_L6.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox5_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles H_L7.MouseHover
        H_L7.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox5_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles H_L7.MouseLeave
        H_L7.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox6_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles H_L8.MouseHover
        H_L8.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox6_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles H_L8.MouseLeave
        H_L8.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Handles a click on image H_L1; the seven handlers after it repeat the same steps for H_L2 to
    ''' H_L8 with their own image, checkbox and row names. The steps run in a fixed order: record
    ''' the pick, highlight the image, clear the text area, then fill it from the table.
    ''' </summary>
    Public Sub P17_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles H_L1.Click
        Try
            ' The update runs only while the image is unpicked, so repeated clicks on a picked
            ' image just redisplay its text without writing again.
            If Not CH_L1.Checked Then
                CH_L1.Checked = True
                CH_L1.Visible = True
                ' Writes by ChkBoxName while Load reads by ImageName, so the row for this image
                ' must carry both CH_L1 and H_L1 for the pick to be restored on the next load. If
                ' this update throws, the highlight and description below are skipped even though
                ' the checkbox already shows as ticked.
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CH_L1'")
            End If

            ' Only one image carries the 3D border at a time: each handler sets its own image to
            ' Fixed3D and the other seven to None.
            H_L1.BorderStyle = BorderStyle.Fixed3D
            H_L2.BorderStyle = BorderStyle.None
            H_L3.BorderStyle = BorderStyle.None
            H_L4.BorderStyle = BorderStyle.None
            H_L5.BorderStyle = BorderStyle.None
            H_L6.BorderStyle = BorderStyle.None
            H_L7.BorderStyle = BorderStyle.None
            H_L8.BorderStyle = BorderStyle.None
            ' Cleared first so that, if no row matches the select below, the area stays blank
            ' instead of showing the previously clicked image's text.
            lblHdng.Text = ""
            RichTextBox1.Text = ""


            ' Unlike Load, this select does not filter on Stts, so the text comes from the first
            ' row with this ImageName whatever its flag.
            executereader("Select * From PalmMaster Where ImageName = 'H_L1'")
            If MyReader.Read Then
                ' rbEnglish is read from the PalmMaster form at click time, so a language switch
                ' there takes effect on the next image click, not on text already displayed.
                If PalmMaster.rbEnglish.Checked Then
                    lblHdng.Font = fntEnglish
                    RichTextBox1.Font = fntEnglish
                    ' English headings get a " :-" suffix: a Heading of "Career" shows as "Career
                    ' :-". The Hindi branch below shows HeadingH as stored, with no suffix.
                    lblHdng.Text = MyReader.Item("Heading") & " :-"
                    RichTextBox1.Text = MyReader.Item("Desc")
                Else
                    ' The label and the text box switch font together, so the Hindi font is in
                    ' place before the Hindi text is assigned.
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
    ''' Same steps as the H_L1 handler, for image H_L2 and checkbox CH_L2.
    ''' </summary>
    Public Sub P18_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles H_L2.Click
        Try
            If Not CH_L2.Checked Then
                CH_L2.Checked = True
                CH_L2.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CH_L2'")
            End If
            H_L2.BorderStyle = BorderStyle.Fixed3D
            H_L1.BorderStyle = BorderStyle.None
            H_L3.BorderStyle = BorderStyle.None
            H_L4.BorderStyle = BorderStyle.None
            H_L5.BorderStyle = BorderStyle.None
            H_L6.BorderStyle = BorderStyle.None
            H_L7.BorderStyle = BorderStyle.None
            H_L8.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'H_L2'")
            If MyReader.Read Then
                If PalmMaster.rbEnglish.Checked Then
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
    ''' Same steps as the H_L1 handler, for image H_L3 and checkbox CH_L3.
    ''' </summary>
    Public Sub P19_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles H_L3.Click
        Try
            If Not CH_L3.Checked Then
                CH_L3.Checked = True
                CH_L3.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CH_L3'")
            End If
            H_L3.BorderStyle = BorderStyle.Fixed3D
            H_L2.BorderStyle = BorderStyle.None
            H_L1.BorderStyle = BorderStyle.None
            H_L4.BorderStyle = BorderStyle.None
            H_L5.BorderStyle = BorderStyle.None
            H_L6.BorderStyle = BorderStyle.None
            H_L7.BorderStyle = BorderStyle.None
            H_L8.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'H_L3'")
            If MyReader.Read Then
                If PalmMaster.rbEnglish.Checked Then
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
    ''' Same steps as the H_L1 handler, for image H_L4 and checkbox CH_L4.
    ''' </summary>
    Public Sub P20_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles H_L4.Click
        Try
            If Not CH_L4.Checked Then
                CH_L4.Checked = True
                CH_L4.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CH_L4'")
            End If
            H_L4.BorderStyle = BorderStyle.Fixed3D
            H_L2.BorderStyle = BorderStyle.None
            H_L3.BorderStyle = BorderStyle.None
            H_L1.BorderStyle = BorderStyle.None
            H_L5.BorderStyle = BorderStyle.None
            H_L6.BorderStyle = BorderStyle.None
            H_L7.BorderStyle = BorderStyle.None
            H_L8.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'H_L4'")
            If MyReader.Read Then
                If PalmMaster.rbEnglish.Checked Then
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
    ''' Same steps as the H_L1 handler, for image H_L5 and checkbox CH_L5.
    ''' </summary>
    Public Sub P21_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles H_L5.Click
        Try
            If Not CH_L5.Checked Then
                CH_L5.Checked = True
                CH_L5.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CH_L5'")
            End If
            H_L5.BorderStyle = BorderStyle.Fixed3D
            H_L2.BorderStyle = BorderStyle.None
            H_L3.BorderStyle = BorderStyle.None
            H_L4.BorderStyle = BorderStyle.None
            H_L1.BorderStyle = BorderStyle.None
            H_L6.BorderStyle = BorderStyle.None
            H_L7.BorderStyle = BorderStyle.None
            H_L8.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'H_L5'")
            If MyReader.Read Then
                If PalmMaster.rbEnglish.Checked Then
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
    ''' Same steps as the H_L1 handler, for image H_L6 and checkbox CH_L6.
    ''' </summary>
    Public Sub P22_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles H_L6.Click
        Try
            If Not CH_L6.Checked Then
                CH_L6.Checked = True
                CH_L6.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CH_L6'")
            End If
            H_L6.BorderStyle = BorderStyle.Fixed3D
            H_L2.BorderStyle = BorderStyle.None
            H_L3.BorderStyle = BorderStyle.None
            H_L4.BorderStyle = BorderStyle.None
            H_L5.BorderStyle = BorderStyle.None
            H_L1.BorderStyle = BorderStyle.None
            H_L7.BorderStyle = BorderStyle.None
            H_L8.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'H_L6'")
            If MyReader.Read Then
                If PalmMaster.rbEnglish.Checked Then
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
    ''' Same steps as the H_L1 handler, for image H_L7 and checkbox CH_L7.
    ''' </summary>
    Public Sub P23_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles H_L7.Click
        Try
            If Not CH_L7.Checked Then
                CH_L7.Checked = True
                CH_L7.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CH_L7'")
            End If
            H_L7.BorderStyle = BorderStyle.Fixed3D
            H_L2.BorderStyle = BorderStyle.None
            H_L3.BorderStyle = BorderStyle.None
            H_L4.BorderStyle = BorderStyle.None
            H_L5.BorderStyle = BorderStyle.None
            H_L6.BorderStyle = BorderStyle.None
            H_L1.BorderStyle = BorderStyle.None
            H_L8.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'H_L7'")
            If MyReader.Read Then
                If PalmMaster.rbEnglish.Checked Then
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
    ''' Same steps as the H_L1 handler, for image H_L8 and checkbox CH_L8.
    ''' </summary>
    Public Sub P24_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles H_L8.Click
        Try
            If Not CH_L8.Checked Then
                CH_L8.Checked = True
                CH_L8.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CH_L8'")
            End If
            H_L8.BorderStyle = BorderStyle.Fixed3D
            H_L2.BorderStyle = BorderStyle.None
            H_L3.BorderStyle = BorderStyle.None
            H_L4.BorderStyle = BorderStyle.None
            H_L5.BorderStyle = BorderStyle.None
            H_L6.BorderStyle = BorderStyle.None
            H_L7.BorderStyle = BorderStyle.None
            H_L1.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'H_L8'")
            If MyReader.Read Then
                If PalmMaster.rbEnglish.Checked Then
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
    ''' Asks for confirmation and, on Yes, withdraws the picks in one statement before closing the
    ''' form.
    ''' </summary>
    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        Try
            ' The result is held as a String and compared with vbYes and vbNo, relying on VB's
            ' implicit conversion between the two.
            Dim answer As String = MsgBox("If You Close This Page, All Selected Head Line joined to Life Lines Will Be Cancelled. Do You Wish To Exit This Page ?", MsgBoxStyle.YesNo)
            If answer = vbYes Then
                ' Resets rows whose ImageName starts with H_L and whose id lies strictly between
                ' 130 and 147, i.e. ids 131 to 146, sixteen ids in all, so it can reach rows
                ' beyond the eight this form marks. It selects by ImageName, whereas the per-image
                ' updates select by ChkBoxName.
                executereader("update PalmMaster Set Stts=No Where ImageName like 'H_L%' and id>130 and id<147")
                ' Only this path clears the flags before closing; closing through btnNxt keeps
                ' them.
                Me.Close()
            ElseIf answer = vbNo Then
                ' No leaves the form open with all picks intact.
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' A checkbox is visible only while its image is picked, so clicking it undoes the pick: it
    ''' hides itself, drops the highlight on its image and sets the row's Stts back to No by
    ''' ChkBoxName. The seven checkbox handlers after it do the same for their own image.
    ''' </summary>
    Private Sub CH_L1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CH_L1.Click
        Try
            CH_L1.Visible = False
            ' Set explicitly instead of relying on the automatic toggle a click performs, so the
            ' result is unchecked either way and the next click on H_L1 records the pick again.
            CH_L1.Checked = False
            ' The heading and description are cleared even when they show another image's text,
            ' because the handler does not check which image is on display.
            lblHdng.Text = ""
            H_L1.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            ' The display is reset before the update, so if the update throws, the checkbox is
            ' already hidden while the row may still hold Yes, and the next load would show it
            ' again.
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CH_L1'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same steps as the CH_L1 handler, for checkbox CH_L2 and image H_L2.
    ''' </summary>
    Private Sub CH_L2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CH_L2.Click
        Try
            CH_L2.Visible = False
            CH_L2.Checked = False
            lblHdng.Text = ""
            H_L2.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CH_L2'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same steps as the CH_L1 handler, for checkbox CH_L3 and image H_L3.
    ''' </summary>
    Private Sub CH_L3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CH_L3.Click
        Try
            CH_L3.Visible = False
            CH_L3.Checked = False
            lblHdng.Text = ""
            H_L3.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CH_L3'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same steps as the CH_L1 handler, for checkbox CH_L4 and image H_L4.
    ''' </summary>
    Private Sub CH_L4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CH_L4.Click
        Try
            CH_L4.Visible = False
            CH_L4.Checked = False
            lblHdng.Text = ""
            H_L4.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CH_L4'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same steps as the CH_L1 handler, for checkbox CH_L5 and image H_L5.
    ''' </summary>
    Private Sub CH_L5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CH_L5.Click
        Try
            CH_L5.Visible = False
            CH_L5.Checked = False
            lblHdng.Text = ""
            H_L5.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CH_L5'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same steps as the CH_L1 handler, for checkbox CH_L6 and image H_L6.
    ''' </summary>
    Private Sub CH_L6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CH_L6.Click
        Try
            CH_L6.Visible = False
            CH_L6.Checked = False
            lblHdng.Text = ""
            H_L6.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CH_L6'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same steps as the CH_L1 handler, for checkbox CH_L7 and image H_L7.
    ''' </summary>
    Private Sub CH_L7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CH_L7.Click
        Try
            CH_L7.Visible = False
            CH_L7.Checked = False
            lblHdng.Text = ""
            H_L7.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CH_L7'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Last checkbox handler, for CH_L8 and image H_L8; like the others, it writes by ChkBoxName,
    ''' which Load does not read back.
    ''' </summary>
    Private Sub CH_L8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CH_L8.Click
        Try
            CH_L8.Visible = False
            CH_L8.Checked = False
            lblHdng.Text = ""
            H_L8.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CH_L8'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
