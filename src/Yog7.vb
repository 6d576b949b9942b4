''' <summary>
''' Eight clickable image controls, C49 through C56, each have a paired check box, CC49 through
''' CC56, and the form keeps the pair's state in the PalmMaster table's Stts column. On load, each
''' check box is checked and shown only if its row is marked Yes. Clicking an image marks its row
''' Yes. It then highlights that image and fills lblHdng and RichTextBox1 with the row's heading and
''' description, in English or Hindi depending on PalmMaster.rbEnglish. Clicking a visible check box
''' marks its row No and hides the box. BtnClose resets every row whose ImageName starts with C,
''' while the Previous and Next buttons keep the marks and switch to Yog6 or yog8 inside the
''' PalmMaster MDI parent.
''' </summary>
Public Class Yog7

    ''' <summary>
    ''' Shows Yog6 as a child of PalmMaster and then closes this form. Stts values are left as they
    ''' are, so selections made here are still marked when the user returns.
    ''' </summary>
    Private Sub BtnPrv_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnPrv.Click
        Try
            Yog6.MdiParent = PalmMaster
            Yog6.Show()
            Yog6.Focus()
            ' Close runs last, so Yog6 is already shown and focused when this form goes away. If
            ' Show throws, the catch reports the error and this form stays open.
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Mirrors the Previous button but moves forward to yog8, again without touching any Stts
    ''' values.
    ''' </summary>
    Private Sub btnNxt_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnNxt.Click
        Try
            yog8.MdiParent = PalmMaster
            yog8.Show()
            yog8.Focus()
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Sets each check box from the database. The code reads MyReader right after each
    ''' executereader call, so it relies on that call leaving the query's result there. A row that
    ''' matches both Stts = Yes and the ImageName gives a checked, visible box. No match gives a
    ''' hidden, unchecked box, so the designer's initial state never survives a successful load.
    ''' </summary>
    Private Sub Yog7_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            ' The lookup here uses ImageName, but the click handlers write by ChkBoxName. A mark
            ' therefore shows up on reload only when the row with ChkBoxName 'CC49' is also the
            ' row with ImageName 'C49'.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C49'")
            If MyReader.Read Then
                CC49.Checked = True
                CC49.Visible = True
            Else
                CC49.Visible = False
                CC49.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C50'")
            If MyReader.Read Then
                CC50.Checked = True
                CC50.Visible = True
            Else
                CC50.Visible = False
                CC50.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C51'")
            If MyReader.Read Then
                CC51.Checked = True
                CC51.Visible = True
            Else
                CC51.Visible = False
                CC51.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C52'")
            If MyReader.Read Then
                CC52.Checked = True
                CC52.Visible = True
            Else
                CC52.Visible = False
                CC52.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C53'")
            If MyReader.Read Then
                CC53.Checked = True
                CC53.Visible = True
            Else
                CC53.Visible = False
                CC53.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C54'")
            If MyReader.Read Then
                CC54.Checked = True
                CC54.Visible = True
            Else
                CC54.Visible = False
                CC54.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C55'")
            If MyReader.Read Then
                CC55.Checked = True
                CC55.Visible = True
            Else
                CC55.Visible = False
                CC55.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C56'")
            If MyReader.Read Then
                CC56.Checked = True
                CC56.Visible = True
            Else
                CC56.Visible = False
                CC56.Checked = False
            End If

            ' Setting the maximum and minimum size to the current size stops the user from
            ' resizing the form. If an earlier query throws, the catch skips this step, and any
            ' check boxes after the failing one keep their designer state.
            Me.MaximumSize = Me.Size
            Me.MinimumSize = Me.Size
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The hover and leave handlers for all eight images do one thing: show a hand cursor while the
    ''' pointer is over the image, and restore the default cursor when it leaves.
    ''' </summary>
    Private Sub PictureBox1_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C49.MouseHover
        C49.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C49.MouseLeave
        C49.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox2_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C50.MouseHover
        C50.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C50.MouseLeave
        C50.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox3_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C51.MouseHover
        C51.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C51.MouseLeave
        C51.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox7_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C52.MouseHover
        C52.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox7_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C52.MouseLeave
        C52.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox4_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C53.MouseHover
        C53.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C53.MouseLeave
        C53.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox8_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C54.MouseHover
        C54.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox8_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C54.MouseLeave
        C54.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox5_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C55.MouseHover
        C55.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox5_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C55.MouseLeave
        C55.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox6_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C56.MouseHover
        C56.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox6_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C56.MouseLeave
        C56.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Selects item C49. It marks the item in the database once, makes C49 the only image with a 3D
    ''' border, and then loads its text. The other seven image handlers below follow the same steps
    ''' with their own control names.
    ''' </summary>
    Sub P17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C49.Click
        Try

            ' The update runs only when the box is unchecked. A repeated click on an image that is
            ' already selected writes nothing and just reloads the text.
            If CC49.Checked = False Then
                CC49.Checked = True
                CC49.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC49'")
            End If
            ' Every image is set here, the clicked one to Fixed3D and the other seven to None.
            ' Afterwards exactly one image looks pressed, whichever was highlighted before.
            C49.BorderStyle = BorderStyle.Fixed3D
            C50.BorderStyle = BorderStyle.None
            C51.BorderStyle = BorderStyle.None
            C52.BorderStyle = BorderStyle.None
            C53.BorderStyle = BorderStyle.None
            C54.BorderStyle = BorderStyle.None
            C55.BorderStyle = BorderStyle.None
            C56.BorderStyle = BorderStyle.None
            ' Both fields are cleared before the query. If no row matches 'C49', they stay empty
            ' instead of showing the text of the item picked before.
            lblHdng.Text = ""
            RichTextBox1.Text = ""

            ' Only the first matching row is used. If several rows share ImageName 'C49', the rest
            ' are ignored.
            executereader("Select * From PalmMaster Where ImageName = 'C49'")

            If MyReader.Read Then
                ' The language is taken from the radio button on the PalmMaster form each time an
                ' image is clicked. Switching languages therefore changes what the next click
                ' shows, not the text already on screen.
                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish
                    RichTextBox1.Font = fntEnglish
                    ' The English heading gets " :-" appended and the Hindi heading does not.
                    ' Either font is applied before the text is set.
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
    ''' Same steps as C49, for C50. Example: clicking C50 while CC50 is unchecked shows and checks
    ''' CC50 and runs one update. C50 then has the 3D border, the other seven are flat, and the text
    ''' comes from the 'C50' row.
    ''' </summary>
    Public Sub P18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C50.Click
        Try

            If CC50.Checked = False Then
                CC50.Checked = True
                CC50.Visible = True

                ' Skipped if CC50 was already checked, for example after Yog7_Load found the row
                ' marked Yes.
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC50'")
            End If
            C50.BorderStyle = BorderStyle.Fixed3D
            C49.BorderStyle = BorderStyle.None
            C51.BorderStyle = BorderStyle.None
            C52.BorderStyle = BorderStyle.None
            C53.BorderStyle = BorderStyle.None
            C54.BorderStyle = BorderStyle.None
            C55.BorderStyle = BorderStyle.None
            C56.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'C50'")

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
    ''' Same steps as C49, for C51. The border resets name the other seven images in a different
    ''' order, which makes no difference to the result.
    ''' </summary>
    Public Sub P19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C51.Click
        Try

            If CC51.Checked = False Then
                CC51.Checked = True
                CC51.Visible = True

                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC51'")
            End If
            C51.BorderStyle = BorderStyle.Fixed3D
            C50.BorderStyle = BorderStyle.None
            C49.BorderStyle = BorderStyle.None
            C52.BorderStyle = BorderStyle.None
            C53.BorderStyle = BorderStyle.None
            C54.BorderStyle = BorderStyle.None
            C55.BorderStyle = BorderStyle.None
            C56.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'C51'")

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
    ''' Same steps as C49, for C52. Its update and select use 'CC52' and 'C52'.
    ''' </summary>
    Public Sub P20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C52.Click
        Try

            If CC52.Checked = False Then
                CC52.Checked = True
                CC52.Visible = True

                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC52'")
            End If
            C52.BorderStyle = BorderStyle.Fixed3D
            C50.BorderStyle = BorderStyle.None
            C51.BorderStyle = BorderStyle.None
            C49.BorderStyle = BorderStyle.None
            C53.BorderStyle = BorderStyle.None
            C54.BorderStyle = BorderStyle.None
            C55.BorderStyle = BorderStyle.None
            C56.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'C52'")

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
    ''' Same steps as C49, for C53. Any failing query or missing column goes to the catch, which
    ''' shows the message box and leaves the controls in whatever state they reached.
    ''' </summary>
    Public Sub P21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C53.Click
        Try

            If CC53.Checked = False Then
                CC53.Checked = True
                CC53.Visible = True

                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC53'")
            End If
            C53.BorderStyle = BorderStyle.Fixed3D
            C50.BorderStyle = BorderStyle.None
            C51.BorderStyle = BorderStyle.None
            C52.BorderStyle = BorderStyle.None
            C49.BorderStyle = BorderStyle.None
            C54.BorderStyle = BorderStyle.None
            C55.BorderStyle = BorderStyle.None
            C56.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'C53'")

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
    ''' Same steps as C49, for C54. The 3D border marks only which image's text is on screen; the
    ''' Stts marks for other items are left unchanged.
    ''' </summary>
    Public Sub P22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C54.Click
        Try

            If CC54.Checked = False Then
                CC54.Checked = True
                CC54.Visible = True

                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC54'")
            End If
            C54.BorderStyle = BorderStyle.Fixed3D
            C50.BorderStyle = BorderStyle.None
            C51.BorderStyle = BorderStyle.None
            C52.BorderStyle = BorderStyle.None
            C53.BorderStyle = BorderStyle.None
            C49.BorderStyle = BorderStyle.None
            C55.BorderStyle = BorderStyle.None
            C56.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'C54'")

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
    ''' Same steps as C49, for C55. Selecting it never unmarks items picked earlier, so several rows
    ''' can be Yes at once.
    ''' </summary>
    Public Sub P23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C55.Click
        Try

            If CC55.Checked = False Then
                CC55.Checked = True
                CC55.Visible = True

                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC55'")
            End If
            C55.BorderStyle = BorderStyle.Fixed3D

            C50.BorderStyle = BorderStyle.None
            C51.BorderStyle = BorderStyle.None
            C52.BorderStyle = BorderStyle.None
            C53.BorderStyle = BorderStyle.None
            C54.BorderStyle = BorderStyle.None
            C49.BorderStyle = BorderStyle.None
            C56.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'C55'")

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
    ''' Same steps as C49, for C56, the last of the eight image handlers.
    ''' </summary>
    Public Sub P24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C56.Click
        Try

            If CC56.Checked = False Then
                CC56.Checked = True
                CC56.Visible = True

                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC56'")
            End If
            C56.BorderStyle = BorderStyle.Fixed3D


            C50.BorderStyle = BorderStyle.None
            C51.BorderStyle = BorderStyle.None
            C52.BorderStyle = BorderStyle.None
            C53.BorderStyle = BorderStyle.None
            C54.BorderStyle = BorderStyle.None
            C55.BorderStyle = BorderStyle.None
            C49.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'C56'")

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
    ''' Asks for confirmation before leaving. On Yes, one update sets Stts to No for every row whose
    ''' ImageName starts with C, and then the form closes. On No, nothing is written and the form
    ''' stays open.
    ''' </summary>
    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        Try

            Dim answer As String
            answer = MsgBox("If You Close This Page, All Selected Yog Lines Will Be Cancelled. Do You Wish To Exit This Page ?", MsgBoxStyle.YesNo)
            If answer = vbYes Then
                ' The LIKE pattern 'C%' covers more than the eight items shown here: it matches
                ' every row whose ImageName begins with C. Marks left by other pages that use C
                ' names are cleared too.
                executereader("update PalmMaster Set Stts=No Where ImageName like 'C%'")
                Me.Close()
            ElseIf answer = vbNo Then
                Exit Sub
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Clicking a check box undoes its selection. The box is hidden, its image loses the 3D border,
    ''' the heading and description are cleared, and its row is written back to No.
    ''' </summary>
    Private Sub CS1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC49.Click
        Try
            CC49.Visible = False
            ' A check box toggles Checked by itself before Click fires. Setting False explicitly
            ' keeps the result the same whatever the toggled value was.
            CC49.Checked = False
            ' The text fields are cleared even when they show a different item's text. Unchecking
            ' CC49 while C52's description is on screen leaves both fields empty.
            lblHdng.Text = ""
            C49.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            ' After this the box is hidden, so the only way to mark C49 again is to click the
            ' image, which runs P17_Click.
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC49'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same undo steps as CC49, for CC50 and image C50.
    ''' </summary>
    Private Sub CS2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC50.Click
        Try
            CC50.Visible = False
            CC50.Checked = False
            lblHdng.Text = ""
            C50.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC50'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same undo steps as CC49, for CC51 and image C51.
    ''' </summary>
    Private Sub CS3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC51.Click
        Try
            CC51.Visible = False
            CC51.Checked = False
            lblHdng.Text = ""
            C51.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC51'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same undo steps as CC49, for CC52 and image C52.
    ''' </summary>
    Private Sub CS4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC52.Click
        Try
            CC52.Visible = False
            CC52.Checked = False
            lblHdng.Text = ""
            C52.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC52'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same undo steps as CC49, for CC53 and image C53.
    ''' </summary>
    Private Sub CS5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC53.Click
        Try
            CC53.Visible = False
            CC53.Checked = False
            lblHdng.Text = ""
            C53.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC53'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same undo steps as CC49, for CC54 and image C54.
    ''' </summary>
    Private Sub CS6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC54.Click
        Try
            CC54.Visible = False
            CC54.Checked = False
            lblHdng.Text = ""
            C54.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC54'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same undo steps as CC49, for CC55 and image C55.
    ''' </summary>
    Private Sub CS7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC55.Click
        Try
            CC55.Visible = False
            CC55.Checked = False
            lblHdng.Text = ""
            C55.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC55'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same undo steps as CC49, for CC56 and image C56. The update is the last step, so if the
    ''' database call fails the box is already hidden while its row may still be marked Yes.
    ''' </summary>
    Private Sub CS8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC56.Click
        Try
            CC56.Visible = False
            CC56.Checked = False
            lblHdng.Text = ""
            C56.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC56'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
