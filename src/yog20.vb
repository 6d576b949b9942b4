''' <summary>
''' Shows eight clickable images, C153 to C160, each paired with a checkbox, CC153 to CC160, and
''' keeps each pair in step with the Stts column of its row in the PalmMaster table. On load, a
''' checkbox is ticked and shown only when its image's row has Stts = Yes. Clicking an image marks
''' its row Yes, makes it the only highlighted image and fills lblHdng and RichTextBox1 with the
''' row's text in the language chosen on the PalmMaster form. Clicking a checkbox reverses the mark
''' and clears the display. Every database step calls executereader and then reads MyReader, so the
''' code depends on each call leaving its new result there. The previous and next buttons keep the
''' stored marks, while the close button clears every row whose ImageName begins with C.
''' </summary>
Public Class yog20

    ''' <summary>
    ''' Moves back to Yog19 inside the PalmMaster window. Unlike BtnClose, this resets no Stts
    ''' value, so marks made here are still in the table when this form loads again.
    ''' </summary>
    Private Sub BtnPrv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrv.Click
        Try
            ' Setting MdiParent makes Yog19 open as a child window of PalmMaster.
            Yog19.MdiParent = PalmMaster
            Yog19.Show()
            Yog19.Focus()
            ' This form closes only after the target has been shown. If Show or Focus throws, the
            ' catch reports it and this form stays open.
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            
        End Try
    End Sub

    ''' <summary>
    ''' Same hand-off as BtnPrv_Click, moving forward to Yog21. The marks in PalmMaster are kept.
    ''' </summary>
    Private Sub btnNxt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNxt.Click
        Try
            Yog21.MdiParent = PalmMaster
            Yog21.Show()
            Yog21.Focus()
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the checkbox state from the database each time the form loads, so selections made
    ''' before navigating away reappear. Each of the eight blocks runs one query and only tests
    ''' whether any row came back; the ID value is never read.
    ''' </summary>
    Private Sub yog20_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Example: if the C153 row has Stts set to Yes, Read returns True and CC153 is shown
            ' ticked. If no row matches, CC153 is hidden and unchecked.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C153'")

            ' A single Read is enough, so duplicate matching rows change nothing.
            If MyReader.Read Then
                CC153.Checked = True
                CC153.Visible = True
            Else
                ' Hidden means not selected. In every handler here, a checkbox is visible only
                ' while it is checked, because Visible and Checked are always set together.
                CC153.Visible = False
                CC153.Checked = False
            End If
            ' Same test for C154. The blocks from here to C160 differ only in the image and
            ' checkbox names, so a new image needs its own block here and its own handlers below.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C154'")

            If MyReader.Read Then
                CC154.Checked = True
                CC154.Visible = True
            Else
                CC154.Visible = False
                CC154.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C155'")

            If MyReader.Read Then
                CC155.Checked = True
                CC155.Visible = True
            Else
                CC155.Visible = False
                CC155.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C156'")

            If MyReader.Read Then
                CC156.Checked = True
                CC156.Visible = True
            Else
                CC156.Visible = False
                CC156.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C157'")

            If MyReader.Read Then
                CC157.Checked = True
                CC157.Visible = True
            Else
                CC157.Visible = False
                CC157.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C158'")

            If MyReader.Read Then
                CC158.Checked = True
                CC158.Visible = True
            Else
                CC158.Visible = False
                CC158.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C159'")

            If MyReader.Read Then
                CC159.Checked = True
                CC159.Visible = True
            Else
                CC159.Visible = False
                CC159.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C160'")

            If MyReader.Read Then
                CC160.Checked = True
                CC160.Visible = True
            Else
                CC160.Visible = False
                CC160.Checked = False
            End If
            ' Setting MaximumSize and MinimumSize to the current Size stops the user from resizing
            ' the form. This runs last, so if any query above throws, the catch skips it and the
            ' form stays resizable.
            Me.MaximumSize = Me.Size
            Me.MinimumSize = Me.Size
        Catch ex As Exception
            ' A failure on any of the eight queries shows a message box, and the checkboxes after
            ' the failing query are left unchanged.
            MsgBox(ex.Message)
            
        End Try

    End Sub

    ''' <summary>
    ''' The hover and leave pairs below only switch the cursor to a hand over an image and back to
    ''' the default when it leaves. Their PictureBox names do not follow the C153 to C160 order; the
    ''' Handles clause decides which image each one serves.
    ''' </summary>
    Private Sub PictureBox1_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C153.MouseHover
        C153.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C153.MouseLeave
        C153.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox2_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C154.MouseHover
        C154.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C154.MouseLeave
        C154.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox3_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C155.MouseHover
        C155.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C155.MouseLeave
        C155.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox7_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C156.MouseHover
        C156.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox7_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C156.MouseLeave
        C156.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox4_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C157.MouseHover
        C157.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C157.MouseLeave
        C157.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox8_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C158.MouseHover
        C158.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox8_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C158.MouseLeave
        C158.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox5_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C159.MouseHover
        C159.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox5_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C159.MouseLeave
        C159.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox6_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C160.MouseHover
        C160.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox6_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C160.MouseLeave
        C160.Cursor = Cursors.Default
    End Sub
    ''' <summary>
    ''' Selects image C153: it marks the row in the table, makes this the only bordered image and
    ''' shows the row's heading and description. The seven handlers that follow repeat this for C154
    ''' to C160 with only the names changed.
    ''' </summary>
    Public Sub P17_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles C153.Click
        Try
            ' The update runs only when the box is not already ticked. Clicking a selected image
            ' again just redisplays its text without another write.
            If CC153.Checked = False Then
                CC153.Checked = True
                CC153.Visible = True
                ' The update finds the row by ChkBoxName 'CC153', while yog20_Load finds it by
                ' ImageName 'C153'. Both must point to the same row for the mark to show after
                ' reopening. The box is ticked before this runs, so if the update throws, the box
                ' stays ticked although the row is not marked.
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC153'")
            End If

            ' Only one image has the Fixed3D border at a time. This one gets it and the other
            ' seven are reset to None, whichever was highlighted before.
            C153.BorderStyle = BorderStyle.Fixed3D
            C154.BorderStyle = BorderStyle.None
            C155.BorderStyle = BorderStyle.None
            C156.BorderStyle = BorderStyle.None
            C157.BorderStyle = BorderStyle.None
            C158.BorderStyle = BorderStyle.None
            C159.BorderStyle = BorderStyle.None
            C160.BorderStyle = BorderStyle.None

            ' Clearing first means that, if no row matches, both fields end up empty instead of
            ' showing the previous image's text.
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            ' This query replaces the update's result, which is why MyReader is read only after
            ' it. The row is fetched whatever its Stts value.
            executereader("Select * From PalmMaster Where ImageName = 'C153'")

            If MyReader.Read Then
                ' The language comes from the rbEnglish option on the PalmMaster form at the
                ' moment of the click; any other state falls to the Hindi columns. Changing the
                ' option does not refresh the text already shown until an image is clicked again.
                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish
                    RichTextBox1.Font = fntEnglish
                    ' Only the English heading gets the " :-" suffix. For example, a Heading of
                    ' "Life Line" shows as "Life Line :-", while HeadingH is shown as stored.
                    lblHdng.Text = MyReader("Heading") & " :-"
                    RichTextBox1.Text = MyReader("Desc")
                Else
                    ' Both controls switch to fntHindi, so the font matches the language of the
                    ' text set just below.
                    lblHdng.Font = fntHindi
                    RichTextBox1.Font = fntHindi
                    lblHdng.Text = MyReader("HeadingH")
                    RichTextBox1.Text = MyReader("DescH")
                End If
            End If
            
        Catch ex As Exception
            ' An error here can leave partial state. For example, the border may already have
            ' moved while the heading and text stay blank.
            MsgBox(ex.Message)
            
        End Try

    End Sub
    ''' <summary>
    ''' Same steps as P17_Click, for image C154 and checkbox CC154.
    ''' </summary>
    Public Sub P18_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles C154.Click
        Try
            If CC154.Checked = False Then
                CC154.Checked = True
                CC154.Visible = True
                ' As with C153, the name 'CC154' here and the 'C154' used in yog20_Load must refer
                ' to the same row.
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC154'")
            End If

            ' C154 becomes the only bordered image. The resets below name all seven other images,
            ' so adding an image means editing every click handler.
            C154.BorderStyle = BorderStyle.Fixed3D
            C153.BorderStyle = BorderStyle.None
            C155.BorderStyle = BorderStyle.None
            C156.BorderStyle = BorderStyle.None
            C157.BorderStyle = BorderStyle.None
            C158.BorderStyle = BorderStyle.None
            C159.BorderStyle = BorderStyle.None
            C160.BorderStyle = BorderStyle.None

            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'C154'")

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
    ''' Same steps as P17_Click, for image C155 and checkbox CC155.
    ''' </summary>
    Public Sub P19_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles C155.Click
        Try
            If CC155.Checked = False Then
                CC155.Checked = True
                CC155.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC155'")
            End If

            ' The highlight moves to C155 and every other image loses its border.
            C155.BorderStyle = BorderStyle.Fixed3D
            C154.BorderStyle = BorderStyle.None
            C153.BorderStyle = BorderStyle.None
            C156.BorderStyle = BorderStyle.None
            C157.BorderStyle = BorderStyle.None
            C158.BorderStyle = BorderStyle.None
            C159.BorderStyle = BorderStyle.None
            C160.BorderStyle = BorderStyle.None

            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'C155'")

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
    ''' Same steps as P17_Click, for image C156 and checkbox CC156.
    ''' </summary>
    Public Sub P20_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles C156.Click
        Try
            If CC156.Checked = False Then
                CC156.Checked = True
                CC156.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC156'")
            End If

            C156.BorderStyle = BorderStyle.Fixed3D
            C154.BorderStyle = BorderStyle.None
            C155.BorderStyle = BorderStyle.None
            C153.BorderStyle = BorderStyle.None
            C157.BorderStyle = BorderStyle.None
            C158.BorderStyle = BorderStyle.None
            C159.BorderStyle = BorderStyle.None
            C160.BorderStyle = BorderStyle.None

            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'C156'")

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
    ''' Same steps as P17_Click, for image C157 and checkbox CC157.
    ''' </summary>
    Public Sub P21_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles C157.Click
        Try
            If CC157.Checked = False Then
                CC157.Checked = True
                CC157.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC157'")
            End If

            C157.BorderStyle = BorderStyle.Fixed3D
            C154.BorderStyle = BorderStyle.None
            C155.BorderStyle = BorderStyle.None
            C156.BorderStyle = BorderStyle.None
            C153.BorderStyle = BorderStyle.None
            C158.BorderStyle = BorderStyle.None
            C159.BorderStyle = BorderStyle.None
            C160.BorderStyle = BorderStyle.None

            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'C157'")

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
    ''' Same steps as P17_Click, for image C158 and checkbox CC158.
    ''' </summary>
    Public Sub P22_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles C158.Click
        Try
            If CC158.Checked = False Then
                CC158.Checked = True
                CC158.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC158'")
            End If

            C158.BorderStyle = BorderStyle.Fixed3D
            C154.BorderStyle = BorderStyle.None
            C155.BorderStyle = BorderStyle.None
            C156.BorderStyle = BorderStyle.None
            C157.BorderStyle = BorderStyle.None
            C153.BorderStyle = BorderStyle.None
            C159.BorderStyle = BorderStyle.None
            C160.BorderStyle = BorderStyle.None

            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'C158'")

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
    ''' Same steps as P17_Click, for image C159 and checkbox CC159.
    ''' </summary>
    Public Sub P23_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles C159.Click
        Try
            If CC159.Checked = False Then
                CC159.Checked = True
                CC159.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC159'")
            End If

            C159.BorderStyle = BorderStyle.Fixed3D
            C154.BorderStyle = BorderStyle.None
            C155.BorderStyle = BorderStyle.None
            C156.BorderStyle = BorderStyle.None
            C157.BorderStyle = BorderStyle.None
            C158.BorderStyle = BorderStyle.None
            C153.BorderStyle = BorderStyle.None
            C160.BorderStyle = BorderStyle.None

            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'C159'")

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
    ''' Same steps as P17_Click, for image C160 and checkbox CC160.
    ''' </summary>
    Public Sub P24_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles C160.Click
        Try
            If CC160.Checked = False Then
                CC160.Checked = True
                CC160.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC160'")
            End If

            C160.BorderStyle = BorderStyle.Fixed3D
            C154.BorderStyle = BorderStyle.None
            C155.BorderStyle = BorderStyle.None
            C156.BorderStyle = BorderStyle.None
            C157.BorderStyle = BorderStyle.None
            C158.BorderStyle = BorderStyle.None
            C159.BorderStyle = BorderStyle.None
            C153.BorderStyle = BorderStyle.None

            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'C160'")

            If MyReader.Read Then
                ' As in the other click handlers, the language is checked at click time and
                ' decides both the font and the columns read.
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
    ''' Leaving through this button cancels every selection, but only after a Yes/No prompt.
    ''' </summary>
    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        Try
            Dim answer As String = MsgBox("If You Close This Page, All Selected Yog Lines Will Be Cancelled. Do You Wish To Exit This Page ?", MsgBoxStyle.YesNo)
            If answer = vbYes Then
                ' The reset covers every row whose ImageName starts with C, not only C153 to C160.
                ' Rows outside this form's eight images are cleared too.
                executereader("update PalmMaster Set Stts=No Where ImageName like 'C%'")
                ' The form closes only after the update succeeds. If the update throws, the
                ' message is shown and the form stays open.
                Me.Close()
            ElseIf answer = vbNo Then
                ' Choosing No leaves both the form and the stored marks untouched.
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
    End Sub

    ''' <summary>
    ''' Unticking CC153 cancels that selection. The box is hidden again, the heading, text and
    ''' border are cleared, and the row is set back to No. The seven handlers below do the same for
    ''' CC154 to CC160.
    ''' </summary>
    Private Sub CS9_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CC153.Click
        Try
            ' Because the box is hidden as well as unchecked, it can be ticked again only by
            ' clicking image C153.
            CC153.Visible = False
            CC153.Checked = False
            ' The heading and text are cleared even when they currently show another image's
            ' details.
            lblHdng.Text = ""
            C153.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            ' As in P17_Click, the row is found by ChkBoxName. The screen is cleared before the
            ' write, so if the update fails, the row stays Yes and the box reappears ticked the
            ' next time the form loads.
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC153'")

        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
    End Sub

    ''' <summary>
    ''' Same cancellation for CC154 and image C154.
    ''' </summary>
    Private Sub CS10_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CC154.Click
        Try
            CC154.Visible = False
            CC154.Checked = False
            lblHdng.Text = ""
            C154.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC154'")

        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
    End Sub

    ''' <summary>
    ''' Same cancellation for CC155 and image C155.
    ''' </summary>
    Private Sub CS11_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CC155.Click
        Try
            CC155.Visible = False
            CC155.Checked = False
            lblHdng.Text = ""
            C155.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC155'")

        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
    End Sub

    ''' <summary>
    ''' Same cancellation for CC156 and image C156.
    ''' </summary>
    Private Sub CS12_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CC156.Click
        Try
            CC156.Visible = False
            CC156.Checked = False
            lblHdng.Text = ""
            C156.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC156'")

        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
    End Sub

    ''' <summary>
    ''' Same cancellation for CC157 and image C157.
    ''' </summary>
    Private Sub CS13_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CC157.Click
        Try
            CC157.Visible = False
            CC157.Checked = False
            lblHdng.Text = ""
            C157.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC157'")

        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
    End Sub

    ''' <summary>
    ''' Same cancellation for CC158 and image C158.
    ''' </summary>
    Private Sub CS14_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CC158.Click
        Try
            CC158.Visible = False
            CC158.Checked = False
            lblHdng.Text = ""
            C158.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC158'")

        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
    End Sub

    ''' <summary>
    ''' Same cancellation for CC159 and image C159.
    ''' </summary>
    Private Sub CS15_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CC159.Click
        Try
            CC159.Visible = False
            CC159.Checked = False
            lblHdng.Text = ""
            C159.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC159'")

        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
    End Sub

    ''' <summary>
    ''' Same cancellation for CC160 and image C160. Only this image's border is removed; if another
    ''' image is highlighted, it keeps its border.
    ''' </summary>
    Private Sub CS16_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CC160.Click
        Try
            CC160.Visible = False
            CC160.Checked = False
            lblHdng.Text = ""
            C160.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC160'")

        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
    End Sub

End Class
