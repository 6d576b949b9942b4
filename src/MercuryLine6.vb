''' <summary>
''' Shows eight palm images (M41 to M48), each with a checkbox (CM41 to CM48) that marks it as
''' selected, and keeps that selection in the Stts column of the PalmMaster table. On load, each
''' image's row is queried and its checkbox is shown and checked only where Stts is Yes. Clicking an
''' image selects it, writes Stts=yes if it was not yet selected, gives it the only 3D border and
''' fills the heading and description in the language chosen on the PalmMaster form. Clicking a
''' visible checkbox deselects that image in the table. The close button resets every M image after
''' confirmation, and the navigation buttons open neighbouring forms inside the PalmMaster MDI
''' container.
''' </summary>
Public Class MercuryLine6

    ''' <summary>
    ''' Goes back to MercuryLine5 as an MDI child of PalmMaster, then closes this form. Selections
    ''' already written to the table are kept, so they are restored the next time this form loads.
    ''' </summary>
    Private Sub BtnPrv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrv.Click
        Try
            ' MdiParent must be set before Show so the form opens inside the PalmMaster container
            ' and not as a separate top-level window.
            MercuryLine5.MdiParent = PalmMaster
            MercuryLine5.Show()
            MercuryLine5.Focus()
            ' Close runs last, after the previous form has been shown and focused, so the MDI
            ' container always has an active child during the switch.
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Moves forward to TravelLine1. This form is not closed here, so it stays open behind the next
    ''' one with its current selection and text.
    ''' </summary>
    Private Sub btnNxt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNxt.Click
        Try
            ' Same order as the back button: set the parent, show, then focus, so the new child
            ' comes to the front of the MDI container.
            TravelLine1.MdiParent = PalmMaster
            TravelLine1.Show()
            TravelLine1.Focus()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the checkbox state from the table, so selections made on earlier visits survive
    ''' closing and reopening the form. Each image gets its own query, run in sequence, and each
    ''' result is read from MyReader straight after its executereader call.
    ''' </summary>
    Private Sub MercuryLine6_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' A row is only needed to exist; its ID is never read. Any row with Stts = Yes and
            ' ImageName 'M41' counts as selected.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='M41'")
            ' Read returns True only when at least one matching row came back. For example, if M41
            ' is stored with Stts = No, Read is False and the else branch hides CM41.
            If MyReader.Read Then
                CM41.Checked = True
                CM41.Visible = True
            Else
                ' Unselected images keep their checkbox hidden. This form shows a checkbox only as
                ' a marker of a saved selection, and the user clicks it only to cancel that
                ' selection.
                CM41.Visible = False
                CM41.Checked = False
            End If

            ' Repeats the same check for M42. The remaining blocks down to M48 follow the same
            ' pattern, one query per image.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='M42'")
            If MyReader.Read Then
                CM42.Checked = True
                CM42.Visible = True
            Else
                CM42.Visible = False
                CM42.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='M43'")
            If MyReader.Read Then
                CM43.Checked = True
                CM43.Visible = True
            Else
                CM43.Visible = False
                CM43.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='M44'")
            If MyReader.Read Then
                CM44.Checked = True
                CM44.Visible = True
            Else
                CM44.Visible = False
                CM44.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='M45'")
            If MyReader.Read Then
                CM45.Checked = True
                CM45.Visible = True
            Else
                CM45.Visible = False
                CM45.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='M46'")
            If MyReader.Read Then
                CM46.Checked = True
                CM46.Visible = True
            Else
                CM46.Visible = False
                CM46.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='M47'")
            If MyReader.Read Then
                CM47.Checked = True
                CM47.Visible = True
            Else
                CM47.Visible = False
                CM47.Checked = False
            End If
            ' This is the last of the eight checks. If any query throws, the catch below skips the
            ' remaining images and the size lock.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='M48'")
            If MyReader.Read Then
                CM48.Checked = True
                CM48.Visible = True
            Else
                CM48.Visible = False
                CM48.Checked = False
            End If


            ' Setting the maximum and minimum size to the current size stops the user from
            ' resizing the form. The fixed layout of the images and text stays intact.
            Me.MaximumSize = Me.Size
            Me.MinimumSize = Me.Size

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The hand cursor over an image shows that it can be clicked to open its description. Each
    ''' image has its own hover and leave pair below.
    ''' </summary>
    Private Sub PictureBox1_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M41.MouseHover
        M41.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' Restores the normal cursor once the pointer leaves the image. Without this the hand cursor
    ''' would stay set on the control.
    ''' </summary>
    Private Sub PictureBox1_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M41.MouseLeave
        M41.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Same hover behaviour for M42.
    ''' </summary>
    Private Sub PictureBox2_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M42.MouseHover
        M42.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox2_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M42.MouseLeave
        M42.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox3_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M43.MouseHover
        M43.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox3_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M43.MouseLeave
        M43.Cursor = Cursors.Default
    End Sub


    ''' <summary>
    ''' Handles M44, like the other hover handlers, whatever its own name says.
    ''' </summary>
    Private Sub PictureBox7_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M44.MouseHover
        M44.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox7_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M44.MouseLeave
        M44.Cursor = Cursors.Default
    End Sub


    Private Sub PictureBox4_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M45.MouseHover
        M45.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox4_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M45.MouseLeave
        M45.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox8_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M46.MouseHover
        M46.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox8_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M46.MouseLeave
        M46.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox5_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M47.MouseHover
        M47.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox5_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M47.MouseLeave
        M47.Cursor = Cursors.Default
    End Sub


    ''' <summary>
    ''' Handles M48, the last image on the form.
    ''' </summary>
    Private Sub PictureBox6_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M48.MouseHover
        M48.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox6_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M48.MouseLeave
        M48.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Selects M41 and shows its description. The same steps appear in each image's click handler,
    ''' P18 to P24, with only the image and checkbox names changed.
    ''' </summary>
    Public Sub P17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M41.Click
        Try
            ' The update runs only when the image is not yet selected. Clicking an already
            ' selected image again changes the display but writes nothing to the table.
            If CM41.Checked = False Then
                CM41.Checked = True
                CM41.Visible = True
                ' The update finds the row by ChkBoxName, while the load query finds it by
                ' ImageName. The saved state is read back only if the row with ChkBoxName 'CM41'
                ' also has ImageName 'M41'.
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CM41'")
            End If
            ' The clicked image gets the only 3D border and all seven others are reset. The border
            ' therefore marks the image whose text is currently shown.
            M41.BorderStyle = BorderStyle.Fixed3D
            M42.BorderStyle = BorderStyle.None
            M43.BorderStyle = BorderStyle.None
            M44.BorderStyle = BorderStyle.None
            M45.BorderStyle = BorderStyle.None
            M46.BorderStyle = BorderStyle.None
            M47.BorderStyle = BorderStyle.None
            M48.BorderStyle = BorderStyle.None
            ' Both fields are cleared before the lookup. If no row matches, the panel stays empty
            ' instead of showing the previously clicked image's text.
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            ' Fetches the full row so that both the English and the Hindi columns are available.
            ' The choice between them is made next.
            executereader("Select * From PalmMaster Where ImageName = 'M41'")
            If MyReader.Read Then
                ' The language comes from the rbEnglish radio button on the PalmMaster form and is
                ' read at each click. Switching the language there only takes effect on the next
                ' image click.
                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish
                    RichTextBox1.Font = fntEnglish
                    ' Only the English heading gets the " :-" suffix. For example, a Heading of
                    ' "Mercury Line" is shown as "Mercury Line :-".
                    lblHdng.Text = MyReader("Heading") & " :-"
                    RichTextBox1.Text = MyReader("Desc")
                Else
                    ' In the Hindi branch the font is switched before the text is assigned. The
                    ' HeadingH and DescH columns are shown without any suffix.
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
    ''' Same selection and display steps as the M41 handler, for M42 and CM42.
    ''' </summary>
    Public Sub P18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M42.Click
        Try
            If CM42.Checked = False Then
                CM42.Checked = True
                CM42.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CM42'")
            End If
            ' Only M42 gets the 3D border; M41 and M43 to M48 are reset to no border.
            M42.BorderStyle = BorderStyle.Fixed3D
            M41.BorderStyle = BorderStyle.None
            M43.BorderStyle = BorderStyle.None
            M44.BorderStyle = BorderStyle.None
            M45.BorderStyle = BorderStyle.None
            M46.BorderStyle = BorderStyle.None
            M47.BorderStyle = BorderStyle.None
            M48.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'M42'")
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
    ''' Same steps for M43 and CM43.
    ''' </summary>
    Public Sub P19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M43.Click
        Try
            If CM43.Checked = False Then
                CM43.Checked = True
                CM43.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CM43'")
            End If
            M43.BorderStyle = BorderStyle.Fixed3D
            M42.BorderStyle = BorderStyle.None
            M41.BorderStyle = BorderStyle.None
            M44.BorderStyle = BorderStyle.None
            M45.BorderStyle = BorderStyle.None
            M46.BorderStyle = BorderStyle.None
            M47.BorderStyle = BorderStyle.None
            M48.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'M43'")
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
    ''' Same steps for M44 and CM44.
    ''' </summary>
    Public Sub P20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M44.Click
        Try
            If CM44.Checked = False Then
                CM44.Checked = True
                CM44.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CM44'")
            End If
            M44.BorderStyle = BorderStyle.Fixed3D
            M42.BorderStyle = BorderStyle.None
            M43.BorderStyle = BorderStyle.None
            M41.BorderStyle = BorderStyle.None
            M45.BorderStyle = BorderStyle.None
            M46.BorderStyle = BorderStyle.None
            M47.BorderStyle = BorderStyle.None
            M48.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'M44'")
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
    ''' Same steps for M45 and CM45.
    ''' </summary>
    Public Sub P21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M45.Click
        Try
            If CM45.Checked = False Then
                CM45.Checked = True
                CM45.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CM45'")
            End If
            M45.BorderStyle = BorderStyle.Fixed3D
            M42.BorderStyle = BorderStyle.None
            M43.BorderStyle = BorderStyle.None
            M44.BorderStyle = BorderStyle.None
            M41.BorderStyle = BorderStyle.None
            M46.BorderStyle = BorderStyle.None
            M47.BorderStyle = BorderStyle.None
            M48.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'M45'")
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
    ''' Same steps for M46 and CM46.
    ''' </summary>
    Public Sub P22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M46.Click
        Try
            If CM46.Checked = False Then
                CM46.Checked = True
                CM46.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CM46'")
            End If
            M46.BorderStyle = BorderStyle.Fixed3D
            M42.BorderStyle = BorderStyle.None
            M43.BorderStyle = BorderStyle.None
            M44.BorderStyle = BorderStyle.None
            M45.BorderStyle = BorderStyle.None
            M41.BorderStyle = BorderStyle.None
            M47.BorderStyle = BorderStyle.None
            M48.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'M46'")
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
    ''' Same steps for M47 and CM47.
    ''' </summary>
    Public Sub P23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M47.Click
        Try
            If CM47.Checked = False Then
                CM47.Checked = True
                CM47.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CM47'")
            End If
            M47.BorderStyle = BorderStyle.Fixed3D
            M42.BorderStyle = BorderStyle.None
            M43.BorderStyle = BorderStyle.None
            M44.BorderStyle = BorderStyle.None
            M45.BorderStyle = BorderStyle.None
            M46.BorderStyle = BorderStyle.None
            M41.BorderStyle = BorderStyle.None
            M48.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'M47'")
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
    ''' Same steps for M48 and CM48, the last image on this form.
    ''' </summary>
    Public Sub P24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M48.Click
        Try
            If CM48.Checked = False Then
                CM48.Checked = True
                CM48.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CM48'")
            End If
            M48.BorderStyle = BorderStyle.Fixed3D
            M42.BorderStyle = BorderStyle.None
            M43.BorderStyle = BorderStyle.None
            M44.BorderStyle = BorderStyle.None
            M45.BorderStyle = BorderStyle.None
            M46.BorderStyle = BorderStyle.None
            M47.BorderStyle = BorderStyle.None
            M41.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'M48'")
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
    ''' Leaves the form only after the user confirms. On confirmation it cancels every selection
    ''' made here before closing.
    ''' </summary>
    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        Try
            Dim answer As String
            ' The prompt states the consequence first because choosing Yes resets the stored
            ' selections and cannot be undone from this form.
            answer = MsgBox("If You Close This Page, All Selected Mercury Lines Will Be Cancelled. Do You Wish To Exit This Page ?", MsgBoxStyle.YesNo)
            If answer = vbYes Then
                ' LIKE 'M%' matches every row whose ImageName starts with M, not only M41 to M48.
                ' Selections held by any such row on other forms are cleared too.
                executereader("update PalmMaster Set Stts=No Where ImageName like 'M%'")
                ' The form closes only after the reset has run. If the update throws, the catch
                ' shows the message and the form stays open.
                Me.Close()
            ElseIf answer = vbNo Then
                ' Choosing No leaves both the table and the on-screen state unchanged.
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Cancels the M41 selection when its visible checkbox is clicked. The checkbox is hidden
    ''' again, the image's border and text are cleared, and Stts=No is written so the next load also
    ''' leaves it hidden.
    ''' </summary>
    Private Sub CM41_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CM41.Click
        Try
            CM41.Visible = False
            ' Checked is set explicitly rather than left to the control's own toggle. This makes
            ' the hidden checkbox always unchecked, which the image click handler tests before
            ' writing Stts=yes again.
            CM41.Checked = False
            ' The heading and description are cleared even if they currently show a different
            ' image's text, because the panel is reset on every cancel.
            lblHdng.Text = ""
            M41.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            ' The table is updated last, after the screen state is reset. If the update fails, the
            ' message is shown and the checkbox stays hidden until the next load re-reads the
            ' table.
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CM41'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Cancels the M42 selection with the same steps as the CM41 handler.
    ''' </summary>
    Private Sub CM42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CM42.Click
        Try
            CM42.Visible = False
            CM42.Checked = False
            lblHdng.Text = ""
            M42.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CM42'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Cancels the M43 selection in the same way.
    ''' </summary>
    Private Sub CM43_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CM43.Click
        Try
            CM43.Visible = False
            CM43.Checked = False
            lblHdng.Text = ""
            M43.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CM43'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Cancels the M44 selection in the same way.
    ''' </summary>
    Private Sub CM44_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CM44.Click
        Try
            CM44.Visible = False
            CM44.Checked = False
            lblHdng.Text = ""
            M44.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CM44'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Cancels the M45 selection in the same way.
    ''' </summary>
    Private Sub CM45_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CM45.Click
        Try
            CM45.Visible = False
            CM45.Checked = False
            lblHdng.Text = ""
            M45.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CM45'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Cancels the M46 selection in the same way.
    ''' </summary>
    Private Sub CM46_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CM46.Click
        Try
            CM46.Visible = False
            CM46.Checked = False
            lblHdng.Text = ""
            M46.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CM46'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Cancels the M47 selection in the same way.
    ''' </summary>
    Private Sub CM47_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CM47.Click
        Try
            CM47.Visible = False
            CM47.Checked = False
            lblHdng.Text = ""
            M47.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CM47'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Cancels the M48 selection, the last of the eight checkbox handlers.
    ''' </summary>
    Private Sub CM48_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CM48.Click
        Try
            CM48.Visible = False
            CM48.Checked = False
            lblHdng.Text = ""
            M48.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            ' After this runs, reopening the form finds no row for M48 with Stts = Yes, so CM48
            ' loads hidden and unchecked.
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CM48'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
