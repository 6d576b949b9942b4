''' <summary>
''' Lets the user pick among eight hand images, C121 to C128, and marks each picked image with a
''' matching check box, CC121 to CC128. The selection is kept in the Stts column of the PalmMaster
''' table rather than in the form. Load rebuilds the check boxes from that column, clicking an image
''' sets its row to yes and shows its heading and description, and clicking a visible check box sets
''' the row back to No. All database work goes through executereader, and results are read from the
''' shared MyReader. The Previous and Next buttons swap this form for Yog15 or Yog17 without
''' touching Stts, while Close resets the C rows after the user confirms.
''' </summary>
Public Class Yog16
    ''' <summary>
    ''' Opens Yog15 as a child of the PalmMaster container and then closes this form. The Stts rows
    ''' are left as they are, so selections made here are checked again when this page is next
    ''' loaded.
    ''' </summary>
    Private Sub BtnPrv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrv.Click
        Try
            ' MdiParent is assigned before Show so the page opens inside the container rather than
            ' as a separate top-level window.
            Yog15.MdiParent = PalmMaster
            Yog15.Show()
            Yog15.Focus()
            Me.Close()
        Catch ex As Exception
            ' Close is the last step in the Try, so any failure while switching forms leaves this
            ' form open and only reports the message.
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same hand-off as the Previous button, but forward to Yog17; selections stored in Stts are
    ''' kept.
    ''' </summary>
    Private Sub btnNxt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNxt.Click
        Try
            Yog17.MdiParent = PalmMaster
            Yog17.Show()
            Yog17.Focus()
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Restores the selection from the database. For each of the eight image names it asks for a
    ''' row whose Stts is Yes: a returned row makes the matching check box checked and visible, and
    ''' no row hides and unchecks it. The shown handlers always set Visible and Checked together, so
    ''' a check box appears on screen only while its image is selected.
    ''' </summary>
    Private Sub Yog16_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' The code relies on executereader leaving its result in MyReader. A single Read
            ' returning True is the only test, so one matching row or several give the same
            ' outcome, and the ID value is never used. Matching here is by ImageName, while the
            ' click handlers update by ChkBoxName, so a row needs both names for a selection to
            ' survive a reload.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C121'")
            If MyReader.Read Then
                CC121.Checked = True
                CC121.Visible = True
            Else
                CC121.Visible = False
                CC121.Checked = False
            End If
            ' The same query and Read pattern repeats for C122 through C128, each with its own
            ' check box.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C122'")
            If MyReader.Read Then
                CC122.Checked = True
                CC122.Visible = True
            Else
                CC122.Visible = False
                CC122.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C123'")
            If MyReader.Read Then
                CC123.Checked = True
                CC123.Visible = True
            Else
                CC123.Visible = False
                CC123.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C124'")
            If MyReader.Read Then
                CC124.Checked = True
                CC124.Visible = True
            Else
                CC124.Visible = False
                CC124.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C125'")
            If MyReader.Read Then
                CC125.Checked = True
                CC125.Visible = True
            Else
                CC125.Visible = False
                CC125.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C126'")
            If MyReader.Read Then
                CC126.Checked = True
                CC126.Visible = True
            Else
                CC126.Visible = False
                CC126.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C127'")
            If MyReader.Read Then
                CC127.Checked = True
                CC127.Visible = True
            Else
                CC127.Visible = False
                CC127.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C128'")
            If MyReader.Read Then
                CC128.Checked = True
                CC128.Visible = True
            Else
                CC128.Visible = False
                CC128.Checked = False
            End If
            ' Setting both limits to the current size once the boxes are set locks the form at
            ' that size so it cannot be resized.
            Me.MaximumSize = Me.Size
            Me.MinimumSize = Me.Size
        Catch ex As Exception
            ' If a query fails, the boxes handled before it keep their new state, the rest keep
            ' their designer state, and the size lock is skipped.
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The hover and leave pairs below switch each image to a hand cursor while the pointer is over
    ''' it and back to the default on leave. The handler names do not follow the image numbers, so
    ''' the Handles clause shows which image each one serves.
    ''' </summary>
    Private Sub PictureBox1_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C121.MouseHover
        C121.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C121.MouseLeave
        C121.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Serves image C122.
    ''' </summary>
    Private Sub PictureBox2_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C122.MouseHover
        C122.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C122.MouseLeave
        C122.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Serves image C123.
    ''' </summary>
    Private Sub PictureBox3_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C123.MouseHover
        C123.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C123.MouseLeave
        C123.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Despite its name, this pair serves C124, and the PictureBox4 pair below serves C125.
    ''' </summary>
    Private Sub PictureBox7_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C124.MouseHover
        C124.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox7_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C124.MouseLeave
        C124.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox4_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C125.MouseHover
        C125.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C125.MouseLeave
        C125.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' The PictureBox8 pair serves C126, and the PictureBox5 and PictureBox6 pairs serve C127 and
    ''' C128.
    ''' </summary>
    Private Sub PictureBox8_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C126.MouseHover
        C126.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox8_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C126.MouseLeave
        C126.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox5_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C127.MouseHover
        C127.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox5_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C127.MouseLeave
        C127.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox6_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C128.MouseHover
        C128.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox6_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C128.MouseLeave
        C128.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Selects image C121. It marks the image as chosen in the table and on the form, highlights it
    ''' alone, and shows its text in the current language. P18_Click to P24_Click repeat these steps
    ''' for C122 to C128 and differ only in the names used.
    ''' </summary>
    Public Sub P17_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles C121.Click
        Try
            ' The update runs only when the box is not yet checked, so clicking an already
            ' selected image redisplays its text without writing again.
            If CC121.Checked = False Then
                CC121.Checked = True
                CC121.Visible = True
                ' The write goes through executereader and is keyed on ChkBoxName. The yes stored
                ' here is the value Load looks for in Stts.
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC121'")
            End If
            ' Giving C121 the 3D border and clearing the border from the other seven images keeps
            ' at most one image highlighted, which marks the image the text below belongs to.
            C121.BorderStyle = BorderStyle.Fixed3D
            C122.BorderStyle = BorderStyle.None
            C123.BorderStyle = BorderStyle.None
            C124.BorderStyle = BorderStyle.None
            C125.BorderStyle = BorderStyle.None
            C126.BorderStyle = BorderStyle.None
            C127.BorderStyle = BorderStyle.None
            C128.BorderStyle = BorderStyle.None
            ' Both text fields are cleared before the lookup, so if no row matches the ImageName
            ' they stay empty instead of showing the previous image's text.
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'C121'")
            If MyReader.Read Then
                ' The language is read from the rbEnglish radio button on the PalmMaster form at
                ' click time, so a change there takes effect on the next image click. English uses
                ' the Heading and Desc columns and appends " :-" to the heading. Otherwise
                ' HeadingH and DescH are shown unchanged, and each language has its own shared
                ' font.
                If PalmMaster.rbEnglish.Checked Then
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
            ' An error after the update leaves the image selected in the table even though its
            ' text may not be shown.
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same steps as P17_Click, for image C122 and check box CC122.
    ''' </summary>
    Public Sub P18_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles C122.Click
        Try
            If CC122.Checked = False Then
                CC122.Checked = True
                CC122.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC122'")
            End If
            ' C122 takes the raised border, and C121 joins the seven images that lose theirs.
            C122.BorderStyle = BorderStyle.Fixed3D
            C121.BorderStyle = BorderStyle.None
            C123.BorderStyle = BorderStyle.None
            C124.BorderStyle = BorderStyle.None
            C125.BorderStyle = BorderStyle.None
            C126.BorderStyle = BorderStyle.None
            C127.BorderStyle = BorderStyle.None
            C128.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'C122'")
            If MyReader.Read Then
                If PalmMaster.rbEnglish.Checked Then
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
    ''' Same steps for image C123 and check box CC123.
    ''' </summary>
    Public Sub P19_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles C123.Click
        Try
            If CC123.Checked = False Then
                CC123.Checked = True
                CC123.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC123'")
            End If
            C123.BorderStyle = BorderStyle.Fixed3D
            C122.BorderStyle = BorderStyle.None
            C121.BorderStyle = BorderStyle.None
            C124.BorderStyle = BorderStyle.None
            C125.BorderStyle = BorderStyle.None
            C126.BorderStyle = BorderStyle.None
            C127.BorderStyle = BorderStyle.None
            C128.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'C123'")
            If MyReader.Read Then
                If PalmMaster.rbEnglish.Checked Then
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
    ''' Same steps for image C124 and check box CC124.
    ''' </summary>
    Public Sub P20_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles C124.Click
        Try
            If CC124.Checked = False Then
                CC124.Checked = True
                CC124.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC124'")
            End If
            C124.BorderStyle = BorderStyle.Fixed3D
            C122.BorderStyle = BorderStyle.None
            C123.BorderStyle = BorderStyle.None
            C121.BorderStyle = BorderStyle.None
            C125.BorderStyle = BorderStyle.None
            C126.BorderStyle = BorderStyle.None
            C127.BorderStyle = BorderStyle.None
            C128.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'C124'")
            If MyReader.Read Then
                If PalmMaster.rbEnglish.Checked Then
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
    ''' Same steps for image C125 and check box CC125.
    ''' </summary>
    Public Sub P21_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles C125.Click
        Try
            If CC125.Checked = False Then
                CC125.Checked = True
                CC125.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC125'")
            End If
            C125.BorderStyle = BorderStyle.Fixed3D
            C122.BorderStyle = BorderStyle.None
            C123.BorderStyle = BorderStyle.None
            C124.BorderStyle = BorderStyle.None
            C121.BorderStyle = BorderStyle.None
            C126.BorderStyle = BorderStyle.None
            C127.BorderStyle = BorderStyle.None
            C128.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'C125'")
            If MyReader.Read Then
                If PalmMaster.rbEnglish.Checked Then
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
    ''' Same steps for image C126 and check box CC126.
    ''' </summary>
    Public Sub P22_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles C126.Click
        Try
            If CC126.Checked = False Then
                CC126.Checked = True
                CC126.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC126'")
            End If
            C126.BorderStyle = BorderStyle.Fixed3D
            C122.BorderStyle = BorderStyle.None
            C123.BorderStyle = BorderStyle.None
            C124.BorderStyle = BorderStyle.None
            C125.BorderStyle = BorderStyle.None
            C121.BorderStyle = BorderStyle.None
            C127.BorderStyle = BorderStyle.None
            C128.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'C126'")
            If MyReader.Read Then
                If PalmMaster.rbEnglish.Checked Then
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
    ''' Same steps for image C127 and check box CC127.
    ''' </summary>
    Public Sub P23_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles C127.Click
        Try
            If CC127.Checked = False Then
                CC127.Checked = True
                CC127.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC127'")
            End If
            C127.BorderStyle = BorderStyle.Fixed3D
            C122.BorderStyle = BorderStyle.None
            C123.BorderStyle = BorderStyle.None
            C124.BorderStyle = BorderStyle.None
            C125.BorderStyle = BorderStyle.None
            C126.BorderStyle = BorderStyle.None
            C121.BorderStyle = BorderStyle.None
            C128.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'C127'")
            If MyReader.Read Then
                If PalmMaster.rbEnglish.Checked Then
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
    ''' Same steps for image C128 and check box CC128; the lookup reads the C128 row.
    ''' </summary>
    Public Sub P24_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles C128.Click
        Try
            If CC128.Checked = False Then
                CC128.Checked = True
                CC128.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC128'")
            End If
            C128.BorderStyle = BorderStyle.Fixed3D
            C122.BorderStyle = BorderStyle.None
            C123.BorderStyle = BorderStyle.None
            C124.BorderStyle = BorderStyle.None
            C125.BorderStyle = BorderStyle.None
            C126.BorderStyle = BorderStyle.None
            C127.BorderStyle = BorderStyle.None
            C121.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'C128'")
            If MyReader.Read Then
                If PalmMaster.rbEnglish.Checked Then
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
    ''' Leaving through Close cancels the selections. After a Yes answer it sets Stts to No on the
    ''' matching rows and then closes the form.
    ''' </summary>
    Private Sub BtnClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        Try
            Dim answer As String
            answer = MsgBox("If You Close This Page, All Selected Yog Lines Will Be Cancelled. Do You Wish To Exit This Page ?", MsgBoxStyle.YesNo)
            ' MsgBox returns a MsgBoxResult. answer holds it as text, for example "6", and is
            ' compared back as a number.
            If answer = vbYes Then
                ' The LIKE pattern uses % as a wildcard, so the reset reaches every row whose
                ' ImageName begins with C, not only the eight images on this form.
                executereader("update PalmMaster Set Stts=No Where ImageName like 'C%'")
                Me.Close()
            ElseIf answer = vbNo Then
                ' A No answer leaves both the table and the form untouched, and the page stays
                ' open.
                Exit Sub
            End If
        Catch ex As Exception
            ' If the reset fails, the message is shown and the form stays open because Close comes
            ' after the update.
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Clicking a visible check box deselects its image. The box is hidden and unchecked, C121
    ''' loses its border, and Stts is set to No by ChkBoxName. CS26_Click to CS32_Click repeat this
    ''' for CC122 to CC128.
    ''' </summary>
    Private Sub CS25_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CC121.Click
        Try
            CC121.Visible = False
            CC121.Checked = False
            ' The heading and description are cleared no matter which image they belong to.
            ' Deselecting C121 therefore also blanks text shown for another image, while that
            ' image keeps its border.
            lblHdng.Text = ""
            C121.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            ' The database write comes last. If it fails, the form already shows the box as
            ' cleared while the table still holds yes, and the next Load checks the box again.
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC121'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same deselection for CC122 and image C122.
    ''' </summary>
    Private Sub CS26_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CC122.Click
        Try
            CC122.Visible = False
            CC122.Checked = False
            lblHdng.Text = ""
            C122.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC122'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same deselection for CC123 and image C123.
    ''' </summary>
    Private Sub CS27_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CC123.Click
        Try
            CC123.Visible = False
            CC123.Checked = False
            lblHdng.Text = ""
            C123.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC123'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same deselection for CC124 and image C124.
    ''' </summary>
    Private Sub CS28_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CC124.Click
        Try
            CC124.Visible = False
            CC124.Checked = False
            lblHdng.Text = ""
            C124.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC124'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same deselection for CC125 and image C125.
    ''' </summary>
    Private Sub CS29_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CC125.Click
        Try
            CC125.Visible = False
            CC125.Checked = False
            lblHdng.Text = ""
            C125.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC125'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same deselection for CC126 and image C126.
    ''' </summary>
    Private Sub CS30_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CC126.Click
        Try
            CC126.Visible = False
            CC126.Checked = False
            lblHdng.Text = ""
            C126.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC126'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same deselection for CC127 and image C127.
    ''' </summary>
    Private Sub CS31_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CC127.Click
        Try
            CC127.Visible = False
            CC127.Checked = False
            lblHdng.Text = ""
            C127.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC127'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same deselection for CC128 and image C128; the row is matched by ChkBoxName 'CC128'.
    ''' </summary>
    Private Sub CS32_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CC128.Click
        Try
            CC128.Visible = False
            CC128.Checked = False
            lblHdng.Text = ""
            C128.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC128'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
