''' <summary>
''' Lets the user select head-line images H9 to H16 on an MDI child page, with a checkbox beside
''' each image recording whether it is selected, and keeps that selection in the Stts column of the
''' PalmMaster table. Load reads the stored Stts for each image and shows only the checkboxes of
''' selected images. Clicking an image selects it, highlights it and shows its heading and
''' description in the language chosen on the parent form, while clicking a visible checkbox
''' unselects its image. Every query goes through executereader, and the result is read from
''' MyReader straight afterwards, so each handler relies on that shared reader holding the latest
''' result. Previous and Next move to HeadLine1 and HeadLine3 and leave the stored selections alone,
''' while Close, after a Yes, clears Stts for a whole id range of head-line rows before closing.
''' </summary>
Public Class HeadLine2
    
    ''' <summary>
    ''' Moves back to HeadLine1 inside the PalmMaster MDI parent. The stored Stts selections are not
    ''' touched, so this page's Load restores the same ticks when the page is opened again.
    ''' </summary>
    Private Sub BtnPrv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrv.Click
        Try
            HeadLine1.MdiParent = PalmMaster
            HeadLine1.Show()
            HeadLine1.Focus()
            ' Close runs only after the next form is shown and focused. If Show or Focus throws,
            ' the catch shows the message and this form stays open.
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same hand-over as the Previous button, but to HeadLine3. Selections made on this page stay
    ''' stored in the database.
    ''' </summary>
    Private Sub btnNxt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNxt.Click
        Try
            HeadLine3.MdiParent = PalmMaster
            HeadLine3.Show()
            HeadLine3.Focus()
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Restores the checkbox state of the eight images from the database. For each image, a row
    ''' with Stts = Yes makes its checkbox visible and ticked, and no such row hides and unticks it.
    ''' Each executereader call replaces the result in MyReader, so each check reads it before the
    ''' next query runs.
    ''' </summary>
    Private Sub HeadLine2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            'Making check box visible/invisible

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='H9'")
            ' Read returns True only when at least one matching row exists, and the ID value
            ' itself is never used. Example: if no row with ImageName 'H9' has Stts = Yes, CH9
            ' ends up hidden and unticked.
            If MyReader.Read() Then
                CH9.Checked = True
                CH9.Visible = True
            Else
                CH9.Visible = False
                CH9.Checked = False
            End If
            ' The same pattern repeats for H10 through H16, and each image is paired with the
            ' checkbox of the same number.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='H10'")
            If MyReader.Read() Then
                CH10.Checked = True
                CH10.Visible = True
            Else
                CH10.Visible = False
                CH10.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='H11'")
            If MyReader.Read() Then
                CH11.Checked = True
                CH11.Visible = True
            Else
                CH11.Visible = False
                CH11.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='H12'")
            If MyReader.Read() Then
                CH12.Checked = True
                CH12.Visible = True
            Else
                CH12.Visible = False
                CH12.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='H13'")
            If MyReader.Read() Then
                CH13.Checked = True
                CH13.Visible = True
            Else
                CH13.Visible = False
                CH13.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='H14'")
            If MyReader.Read() Then
                CH14.Checked = True
                CH14.Visible = True
            Else
                CH14.Visible = False
                CH14.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='H15'")
            If MyReader.Read() Then
                CH15.Checked = True
                CH15.Visible = True
            Else
                CH15.Visible = False
                CH15.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='H16'")
            If MyReader.Read() Then
                CH16.Checked = True
                CH16.Visible = True
            Else
                CH16.Visible = False
                CH16.Checked = False
            End If
            ' Making MaximumSize and MinimumSize equal to the current Size stops the user from
            ' resizing the form. This runs last, so an exception in any earlier query skips it and
            ' leaves the form resizable.
            Me.MaximumSize = Me.Size
            Me.MinimumSize = Me.Size
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The hover and leave handlers give each of the eight images a hand cursor while the mouse is
    ''' over it and restore the default cursor on leave. The Handles clause, not the handler name,
    ''' decides which image is served; for example, PictureBox7 handlers serve H12.
    ''' </summary>
    Private Sub PictureBox1_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles H9.MouseHover
        H9.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles H9.MouseLeave
        H9.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox2_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles H10.MouseHover
        H10.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles H10.MouseLeave
        H10.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox3_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles H11.MouseHover
        H11.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles H11.MouseLeave
        H11.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox7_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles H12.MouseHover
        H12.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox7_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles H12.MouseLeave
        H12.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox4_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles H13.MouseHover
        H13.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles H13.MouseLeave
        H13.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox8_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles H14.MouseHover
        H14.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox8_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles H14.MouseLeave
        H14.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox5_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles H15.MouseHover
        H15.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox5_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles H15.MouseLeave
        H15.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox6_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles H16.MouseHover
        H16.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox6_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles H16.MouseLeave
        H16.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Selects image H9. If CH9 is not ticked yet, it is ticked, shown and stored as selected; then
    ''' H9 alone gets a sunken border and its heading and description are loaded. P18 through P24
    ''' repeat this for H10 through H16, changing only the numbers.
    ''' </summary>
    Public Sub P17_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles H9.Click
        Try

            'Making checkbox visible
            If CH9.Checked = False Then
                ' The Checked test guards the database write, so a second click on an already
                ' selected image only redisplays its details. The write matches ChkBoxName 'CH9',
                ' while Load reads by ImageName 'H9', so both must name the same row for the tick
                ' to survive a reload.
                CH9.Checked = True
                CH9.Visible = True
                'updating records in DB
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CH9'")
            End If

            'Making picture click able and Showing details about it
            H9.BorderStyle = BorderStyle.Fixed3D
            ' Clearing the other seven borders means that, after this handler, H9 is the only one
            ' of the eight images with a raised border, marking whose details are on screen.
            H10.BorderStyle = BorderStyle.None
            H11.BorderStyle = BorderStyle.None
            H12.BorderStyle = BorderStyle.None
            H13.BorderStyle = BorderStyle.None
            H14.BorderStyle = BorderStyle.None
            H15.BorderStyle = BorderStyle.None
            H16.BorderStyle = BorderStyle.None

            ' The heading and text are cleared first, so that if no row matches 'H9' the boxes
            ' stay empty instead of showing the previously clicked image's details.
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'H9'")
            If MyReader.Read() Then
                ' The language is read from the rbEnglish radio button on the PalmMaster parent
                ' form at click time. Switching it therefore affects the next image click, not the
                ' text already shown.
                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish
                    RichTextBox1.Font = fntEnglish
                    ' Only the English heading gets the " :-" suffix, while the HeadingH column is
                    ' shown as stored. The fonts are set on every click because the language may
                    ' have changed since the last one.
                    lblHdng.Text = MyReader.Item("Heading") & " :-"
                    RichTextBox1.Text = MyReader.Item("Desc")
                Else
                    ' The non-English branch reads the H-suffixed columns and switches both
                    ' controls to fntHindi before filling them.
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
    ''' Selects H10 the same way. It ticks and stores CH10 only if it was unticked, leaves only H10
    ''' raised and loads the 'H10' row's heading and description.
    ''' </summary>
    Public Sub P18_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles H10.Click
        Try

            'Making checkbox visible
            If CH10.Checked = False Then
                CH10.Checked = True
                CH10.Visible = True
                'updating records in DB
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CH10'")
            End If

            'Making picture click able and Showing details about it
            H10.BorderStyle = BorderStyle.Fixed3D
            ' H9 is listed among the borders to clear because this handler's own image is H10.
            H9.BorderStyle = BorderStyle.None
            H11.BorderStyle = BorderStyle.None
            H12.BorderStyle = BorderStyle.None
            H13.BorderStyle = BorderStyle.None
            H14.BorderStyle = BorderStyle.None
            H15.BorderStyle = BorderStyle.None
            H16.BorderStyle = BorderStyle.None

            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'H10'")
            ' When no row exists for 'H10', the cleared heading and description stay blank, and no
            ' error is raised.
            If MyReader.Read() Then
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
    ''' Selects H11: it conditionally stores the CH11 tick, raises H11's border alone and shows the
    ''' 'H11' row in the chosen language.
    ''' </summary>
    Public Sub P19_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles H11.Click
        Try
            'Making checkbox visible
            If CH11.Checked = False Then
                CH11.Checked = True
                CH11.Visible = True
                'updating records in DB
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CH11'")
            End If

            'Making picture click able and Showing details about it
            H11.BorderStyle = BorderStyle.Fixed3D
            H10.BorderStyle = BorderStyle.None
            H9.BorderStyle = BorderStyle.None
            H12.BorderStyle = BorderStyle.None
            H13.BorderStyle = BorderStyle.None
            H14.BorderStyle = BorderStyle.None
            H15.BorderStyle = BorderStyle.None
            H16.BorderStyle = BorderStyle.None

            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'H11'")
            ' As in the other image handlers, Read is called once, so only the first row matching
            ' the ImageName is displayed.
            If MyReader.Read() Then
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
    ''' Selects H12: it conditionally stores the CH12 tick, raises H12's border alone and shows the
    ''' 'H12' row in the chosen language.
    ''' </summary>
    Public Sub P20_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles H12.Click
        Try
            'Making checkbox visible
            If CH12.Checked = False Then
                CH12.Checked = True
                CH12.Visible = True
                'updating records in DB
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CH12'")
            End If

            'Making picture click able and Showing details about it
            H12.BorderStyle = BorderStyle.Fixed3D
            H10.BorderStyle = BorderStyle.None
            H11.BorderStyle = BorderStyle.None
            H9.BorderStyle = BorderStyle.None
            H13.BorderStyle = BorderStyle.None
            H14.BorderStyle = BorderStyle.None
            H15.BorderStyle = BorderStyle.None
            H16.BorderStyle = BorderStyle.None

            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'H12'")
            If MyReader.Read() Then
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
    ''' Selects H13: it conditionally stores the CH13 tick, raises H13's border alone and shows the
    ''' 'H13' row in the chosen language.
    ''' </summary>
    Public Sub P21_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles H13.Click
        Try
            'Making checkbox visible
            If CH13.Checked = False Then
                CH13.Checked = True
                CH13.Visible = True
                'updating records in DB
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CH13'")
            End If

            'Making picture click able and Showing details about it
            H13.BorderStyle = BorderStyle.Fixed3D
            H10.BorderStyle = BorderStyle.None
            H11.BorderStyle = BorderStyle.None
            H12.BorderStyle = BorderStyle.None
            H9.BorderStyle = BorderStyle.None
            H14.BorderStyle = BorderStyle.None
            H15.BorderStyle = BorderStyle.None
            H16.BorderStyle = BorderStyle.None

            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'H13'")
            If MyReader.Read() Then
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
    ''' Selects H14: it conditionally stores the CH14 tick, raises H14's border alone and shows the
    ''' 'H14' row in the chosen language.
    ''' </summary>
    Public Sub P22_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles H14.Click
        Try
            'Making checkbox visible
            If CH14.Checked = False Then
                CH14.Checked = True
                CH14.Visible = True
                'updating records in DB
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CH14'")
            End If

            'Making picture click able and Showing details about it
            H14.BorderStyle = BorderStyle.Fixed3D
            H10.BorderStyle = BorderStyle.None
            H11.BorderStyle = BorderStyle.None
            H12.BorderStyle = BorderStyle.None
            H13.BorderStyle = BorderStyle.None
            H9.BorderStyle = BorderStyle.None
            H15.BorderStyle = BorderStyle.None
            H16.BorderStyle = BorderStyle.None

            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'H14'")
            If MyReader.Read() Then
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
    ''' Selects H15: it conditionally stores the CH15 tick, raises H15's border alone and shows the
    ''' 'H15' row in the chosen language.
    ''' </summary>
    Public Sub P23_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles H15.Click
        Try
            'Making checkbox visible
            If CH15.Checked = False Then
                CH15.Checked = True
                CH15.Visible = True
                'updating records in DB
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CH15'")
            End If

            'Making picture click able and Showing details about it
            H15.BorderStyle = BorderStyle.Fixed3D
            H10.BorderStyle = BorderStyle.None
            H11.BorderStyle = BorderStyle.None
            H12.BorderStyle = BorderStyle.None
            H13.BorderStyle = BorderStyle.None
            H14.BorderStyle = BorderStyle.None
            H9.BorderStyle = BorderStyle.None
            H16.BorderStyle = BorderStyle.None

            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'H15'")
            If MyReader.Read() Then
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
    ''' Selects H16: it conditionally stores the CH16 tick, raises H16's border alone and shows the
    ''' 'H16' row in the chosen language.
    ''' </summary>
    Public Sub P24_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles H16.Click
        Try
            'Making checkbox visible
            If CH16.Checked = False Then
                CH16.Checked = True
                CH16.Visible = True
                'updating records in DB
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CH16'")
            End If

            'Making picture click able and Showing details about it
            H16.BorderStyle = BorderStyle.Fixed3D
            H10.BorderStyle = BorderStyle.None
            H11.BorderStyle = BorderStyle.None
            H12.BorderStyle = BorderStyle.None
            H13.BorderStyle = BorderStyle.None
            H14.BorderStyle = BorderStyle.None
            H15.BorderStyle = BorderStyle.None
            H9.BorderStyle = BorderStyle.None

            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'H16'")
            If MyReader.Read() Then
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
    ''' Asks for confirmation before leaving. On Yes, it clears Stts for the head-line rows and
    ''' closes; on No, it leaves both the form and the database unchanged.
    ''' </summary>
    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        Try

            Dim answer As String
            ' The box offers only Yes and No, so answer holds one of those two answers.
            answer = MsgBox("If You Close This Page, All Selected Head Lines Will Be Cancelled. Do You Wish To Exit This Page ?", MsgBoxStyle.YesNo)

            ' The reset selects rows only by the pattern ImageName LIKE 'H%' and an id strictly
            ' between 83 and 131. It is not limited by name to H9 through H16, so the rows it
            ' affects depend on which ids fall in that range.
            If answer = vbYes Then
                'updating records in DB
                executereader("update PalmMaster Set Stts=No Where ImageName like 'H%'and id>83 and id<131")
                ' The form closes only after the update. If the update throws, the catch shows the
                ' message and the form stays open with its ticks still stored.
                Me.Close()
            ElseIf answer = vbNo Then
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Unselects H9 when its visible checkbox is clicked. It hides and unticks CH9, removes H9's
    ''' highlight, clears the details and stores Stts=No for CH9. Because the box is hidden once
    ''' unticked, it can reappear only through a click on H9 or a reload that finds Stts = Yes.
    ''' </summary>
    Private Sub CH9_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CH9.Click
        Try
            CH9.Visible = False
            CH9.Checked = False
            ' The heading and description are cleared whatever image they currently belong to, so
            ' unticking one box also blanks details shown for a different image.
            lblHdng.Text = ""
            H9.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            'updating records in DB
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CH9'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Unselects H10 in the same way: it hides and unticks CH10, drops H10's border, blanks the
    ''' details and stores Stts=No for CH10.
    ''' </summary>
    Private Sub CH10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CH10.Click
        Try
            CH10.Visible = False
            CH10.Checked = False
            lblHdng.Text = ""
            H10.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            'updating records in DB
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CH10'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Unselects H11 in the same way: it hides and unticks CH11, drops H11's border, blanks the
    ''' details and stores Stts=No for CH11.
    ''' </summary>
    Private Sub CH11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CH11.Click
        Try
            CH11.Visible = False
            CH11.Checked = False
            lblHdng.Text = ""
            H11.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            'updating records in DB
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CH11'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Unselects H12 in the same way: it hides and unticks CH12, drops H12's border, blanks the
    ''' details and stores Stts=No for CH12.
    ''' </summary>
    Private Sub CH12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CH12.Click
        Try
            CH12.Visible = False
            CH12.Checked = False
            lblHdng.Text = ""
            H12.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            'updating records in DB
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CH12'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Unselects H13 in the same way: it hides and unticks CH13, drops H13's border, blanks the
    ''' details and stores Stts=No for CH13.
    ''' </summary>
    Private Sub CH13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CH13.Click
        Try
            CH13.Visible = False
            CH13.Checked = False
            lblHdng.Text = ""
            H13.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            'updating records in DB
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CH13'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Unselects H14 in the same way: it hides and unticks CH14, drops H14's border, blanks the
    ''' details and stores Stts=No for CH14.
    ''' </summary>
    Private Sub CH14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CH14.Click
        Try
            CH14.Visible = False
            CH14.Checked = False
            lblHdng.Text = ""
            H14.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            'updating records in DB
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CH14'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Unselects H15 in the same way: it hides and unticks CH15, drops H15's border, blanks the
    ''' details and stores Stts=No for CH15.
    ''' </summary>
    Private Sub CH15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CH15.Click
        Try
            CH15.Visible = False
            CH15.Checked = False
            lblHdng.Text = ""
            H15.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            'updating records in DB
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CH15'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Unselects H16 in the same way. The on-screen state changes before the database write, so if
    ''' the write throws, the box is already hidden even though the stored Stts still says Yes until
    ''' the next Load.
    ''' </summary>
    Private Sub CH16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CH16.Click
        Try
            CH16.Visible = False
            CH16.Checked = False
            lblHdng.Text = ""
            H16.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            'updating records in DB
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CH16'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
