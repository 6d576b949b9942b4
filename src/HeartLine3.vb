''' <summary>
''' Lets the user pick from eight images, HR17 to HR24, and keeps each image's paired checkbox
''' (CHR17 to CHR24) in step with the Stts column of the PalmMaster table. On load, every image
''' whose row has Stts = Yes gets its checkbox shown and ticked. Clicking an image sets its row to
''' Yes, gives it a 3D border and fills lblHdng and RichTextBox1 with English or Hindi text, as
''' chosen by PalmMaster.rbEnglish. Clicking a visible checkbox reverses this and sets the row back
''' to No. The previous and next buttons move to HeartLine2 and HeartLine4 inside the PalmMaster MDI
''' parent and leave Stts as it is, while the close button can reset every HR row to No. All SQL
''' runs through the shared executereader helper, and results are read from MyReader.
''' </summary>
Public Class HeartLine3
    ''' <summary>
    ''' Goes back to HeartLine2 through its default form instance. Stts rows are not touched, so
    ''' choices made here are still in the table and HeartLine3_Load shows them again the next time
    ''' this form opens.
    ''' </summary>
    Private Sub BtnPrv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrv.Click
        Try
            ' MdiParent is set before Show so that the form opens inside the PalmMaster window and
            ' not as a separate top-level window.
            HeartLine2.MdiParent = PalmMaster
            HeartLine2.Show()
            HeartLine2.Focus()
            ' This form closes only after the next form has been shown and focused, so an
            ' exception in the lines above leaves the user on this page.
            Me.Close()
        Catch ex As Exception
            ' Each handler in this form reports failures the same way: the exception text goes
            ' into a message box, and any steps after the failing line are skipped.
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The forward counterpart of BtnPrv_Click: it opens HeartLine4 in the same MDI parent and
    ''' keeps the selections stored in Stts.
    ''' </summary>
    Private Sub btnNxt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNxt.Click
        Try
            HeartLine4.MdiParent = PalmMaster
            HeartLine4.Show()
            HeartLine4.Focus()
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the checkbox state from the database, one image at a time, so the form shows what
    ''' earlier visits left in Stts. For example, if only the HR19 row has Stts = Yes, then CHR19
    ''' alone is visible and ticked, and the other seven are hidden and unticked.
    ''' </summary>
    Private Sub HeartLine3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' The load checks look rows up by ImageName, but the click handlers update rows by
            ' ChkBoxName. The round trip only works if the row named HR17 also carries ChkBoxName
            ' CHR17, and the same goes for each pair.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='HR17'")
            ' Read returns True as soon as one matching row exists. The ID value itself is never
            ' used, so duplicate rows have the same effect as a single one.
            If MyReader.Read Then
                CHR17.Checked = True
                CHR17.Visible = True
            Else
                ' Both Visible and Checked are set in each branch, so a checkbox left ticked in
                ' the designer cannot show up for an image that is not selected.
                CHR17.Visible = False
                CHR17.Checked = False
            End If

            ' The HR18 to HR24 blocks repeat the same query and branch. Each block touches only
            ' its own checkbox, so their order does not change the result.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='HR18'")
            If MyReader.Read Then
                CHR18.Checked = True
                CHR18.Visible = True
            Else
                CHR18.Visible = False
                CHR18.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='HR19'")
            If MyReader.Read Then
                CHR19.Checked = True
                CHR19.Visible = True
            Else
                CHR19.Visible = False
                CHR19.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='HR20'")
            If MyReader.Read Then
                CHR20.Checked = True
                CHR20.Visible = True
            Else
                CHR20.Visible = False
                CHR20.Checked = False
            End If

            ' HR21 follows the same rule: no Yes row means CHR21 stays hidden and can only
            ' reappear after a click on HR21.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='HR21'")
            If MyReader.Read Then
                CHR21.Checked = True
                CHR21.Visible = True
            Else
                CHR21.Visible = False
                CHR21.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='HR22'")
            If MyReader.Read Then
                CHR22.Checked = True
                CHR22.Visible = True
            Else
                CHR22.Visible = False
                CHR22.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='HR23'")
            If MyReader.Read Then
                CHR23.Checked = True
                CHR23.Visible = True
            Else
                CHR23.Visible = False
                CHR23.Checked = False
            End If

            ' This is the last of the eight checks. A new image on this form would need its own
            ' block here, as well as hover, click and checkbox handlers.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='HR24'")
            If MyReader.Read Then
                CHR24.Checked = True
                CHR24.Visible = True
            Else
                CHR24.Visible = False
                CHR24.Checked = False
            End If

            ' The form's size is fixed by making the minimum and maximum equal to the current
            ' size. This runs only if all eight queries succeed; a failure jumps to Catch and
            ' leaves the form resizable.
            Me.MaximumSize = Me.Size
            Me.MinimumSize = Me.Size
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' The hover handlers switch to a hand cursor to show that an image is clickable, and the
    ''' matching MouseLeave handler restores the default cursor. The PictureBox numbers in the
    ''' handler names do not follow the HR numbers, so the Handles clause is the reliable guide.
    ''' </summary>
    Private Sub PictureBox1_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles HR17.MouseHover
        HR17.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles HR17.MouseLeave
        HR17.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox2_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles HR18.MouseHover
        HR18.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles HR18.MouseLeave
        HR18.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox3_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles HR19.MouseHover
        HR19.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles HR19.MouseLeave
        HR19.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' PictureBox7 serves HR20 and PictureBox4 serves HR21; the handler names and the controls they
    ''' serve are numbered differently.
    ''' </summary>
    Private Sub PictureBox7_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles HR20.MouseHover
        HR20.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox7_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles HR20.MouseLeave
        HR20.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox4_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles HR21.MouseHover
        HR21.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles HR21.MouseLeave
        HR21.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' PictureBox8 serves HR22, and PictureBox5 and PictureBox6 below serve HR23 and HR24.
    ''' </summary>
    Private Sub PictureBox8_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles HR22.MouseHover
        HR22.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox8_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles HR22.MouseLeave
        HR22.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox5_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles HR23.MouseHover
        HR23.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox5_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles HR23.MouseLeave
        HR23.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox6_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles HR24.MouseHover
        HR24.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox6_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles HR24.MouseLeave
        HR24.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Selects HR17. It marks the row as chosen, makes HR17 the only highlighted image, and loads
    ''' its text in the current language. The other seven image handlers follow the same steps for
    ''' their own image.
    ''' </summary>
    Sub P17_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles HR17.Click
        Try
            ' The update runs only on the first selection. Clicking an image that is already
            ' ticked just redisplays its text and writes nothing.
            If CHR17.Checked = False Then
                CHR17.Checked = True
                CHR17.Visible = True
                ' This write is what HeartLine3_Load later reads back, and it is also what
                ' BtnClose_Click and the CHR17 checkbox undo.
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CHR17'")
            End If
            ' Exactly one image keeps the Fixed3D border, because the clicked one is raised and
            ' all seven others are reset to None.
            HR17.BorderStyle = Windows.Forms.BorderStyle.Fixed3D
            HR18.BorderStyle = Windows.Forms.BorderStyle.None
            HR19.BorderStyle = Windows.Forms.BorderStyle.None
            HR20.BorderStyle = Windows.Forms.BorderStyle.None
            HR21.BorderStyle = Windows.Forms.BorderStyle.None
            HR22.BorderStyle = Windows.Forms.BorderStyle.None
            HR23.BorderStyle = Windows.Forms.BorderStyle.None
            HR24.BorderStyle = Windows.Forms.BorderStyle.None
            ' The text is cleared before the lookup, so if no HR17 row is found, the label and box
            ' stay empty instead of still showing the previous image's text.
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            ' Select * returns the whole row, but only Heading, Desc, HeadingH and DescH are used.
            executereader("Select * From PalmMaster Where ImageName = 'HR17'")
            If MyReader.Read Then
                ' The language is read from the parent form's radio button at click time.
                ' Switching language changes the next click's output, not the text already shown.
                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish
                    RichTextBox1.Font = fntEnglish
                    ' Only the English heading gets the " :-" suffix. For example, a Heading value
                    ' of Long is shown as "Long :-", while HeadingH is shown unchanged.
                    lblHdng.Text = MyReader("Heading") & " :-"
                    ' If the column holds a database null, converting it to String throws
                    ' InvalidCastException. The Catch then shows the message, and the label may
                    ' already hold the heading.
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
    ''' Same sequence as P17_Click, applied to HR18 and CHR18. When editing, the border block must
    ''' still list all eight images, with HR18 as the only Fixed3D one.
    ''' </summary>
    Sub P18_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles HR18.Click
        Try
            If CHR18.Checked = False Then
                CHR18.Checked = True
                CHR18.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CHR18'")
            End If
            HR18.BorderStyle = Windows.Forms.BorderStyle.Fixed3D
            HR17.BorderStyle = Windows.Forms.BorderStyle.None
            HR19.BorderStyle = Windows.Forms.BorderStyle.None
            HR20.BorderStyle = Windows.Forms.BorderStyle.None
            HR21.BorderStyle = Windows.Forms.BorderStyle.None
            HR22.BorderStyle = Windows.Forms.BorderStyle.None
            HR23.BorderStyle = Windows.Forms.BorderStyle.None
            HR24.BorderStyle = Windows.Forms.BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            ' The image name in the lookup must match this handler's own image. Otherwise the
            ' highlight and the text would describe different images.
            executereader("Select * From PalmMaster Where ImageName = 'HR18'")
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
    ''' Selects HR19: it ticks CHR19 and writes Stts the first time, then highlights HR19 and shows
    ''' the HR19 text.
    ''' </summary>
    Sub P19_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles HR19.Click
        Try
            If CHR19.Checked = False Then
                CHR19.Checked = True
                CHR19.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CHR19'")
            End If
            ' The border reset names the other seven images in a different order than in
            ' P17_Click, but the result is the same: only HR19 stays raised.
            HR19.BorderStyle = Windows.Forms.BorderStyle.Fixed3D
            HR18.BorderStyle = Windows.Forms.BorderStyle.None
            HR17.BorderStyle = Windows.Forms.BorderStyle.None
            HR20.BorderStyle = Windows.Forms.BorderStyle.None
            HR21.BorderStyle = Windows.Forms.BorderStyle.None
            HR22.BorderStyle = Windows.Forms.BorderStyle.None
            HR23.BorderStyle = Windows.Forms.BorderStyle.None
            HR24.BorderStyle = Windows.Forms.BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'HR19'")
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
    ''' Selects HR20. The only differences from the other image handlers are the checkbox, the
    ''' border target and the ImageName used.
    ''' </summary>
    Sub P20_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles HR20.Click
        Try
            If CHR20.Checked = False Then
                CHR20.Checked = True
                CHR20.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CHR20'")
            End If
            HR20.BorderStyle = Windows.Forms.BorderStyle.Fixed3D
            HR18.BorderStyle = Windows.Forms.BorderStyle.None
            HR19.BorderStyle = Windows.Forms.BorderStyle.None
            HR17.BorderStyle = Windows.Forms.BorderStyle.None
            HR21.BorderStyle = Windows.Forms.BorderStyle.None
            HR22.BorderStyle = Windows.Forms.BorderStyle.None
            HR23.BorderStyle = Windows.Forms.BorderStyle.None
            HR24.BorderStyle = Windows.Forms.BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'HR20'")
            If MyReader.Read Then
                ' The language choice works the same way in every handler: if rbEnglish is
                ' unchecked, the Hindi columns and font are used.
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
    ''' Selects HR21. Once CHR21 is ticked, repeated clicks only refresh the display.
    ''' </summary>
    Sub P21_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles HR21.Click
        Try
            If CHR21.Checked = False Then
                CHR21.Checked = True
                CHR21.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CHR21'")
            End If
            HR21.BorderStyle = Windows.Forms.BorderStyle.Fixed3D
            HR18.BorderStyle = Windows.Forms.BorderStyle.None
            HR19.BorderStyle = Windows.Forms.BorderStyle.None
            HR20.BorderStyle = Windows.Forms.BorderStyle.None
            HR17.BorderStyle = Windows.Forms.BorderStyle.None
            HR22.BorderStyle = Windows.Forms.BorderStyle.None
            HR23.BorderStyle = Windows.Forms.BorderStyle.None
            HR24.BorderStyle = Windows.Forms.BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            ' The HR21 text replaces whatever heading and description were shown for the image
            ' selected before.
            executereader("Select * From PalmMaster Where ImageName = 'HR21'")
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
    ''' Selects HR22, using the same ChkBoxName update and ImageName lookup pattern.
    ''' </summary>
    Sub P22_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles HR22.Click
        Try
            If CHR22.Checked = False Then
                CHR22.Checked = True
                CHR22.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CHR22'")
            End If
            ' HR22 gets the raised border, and HR17 through HR24, apart from HR22, lose theirs.
            HR22.BorderStyle = Windows.Forms.BorderStyle.Fixed3D
            HR18.BorderStyle = Windows.Forms.BorderStyle.None
            HR19.BorderStyle = Windows.Forms.BorderStyle.None
            HR20.BorderStyle = Windows.Forms.BorderStyle.None
            HR21.BorderStyle = Windows.Forms.BorderStyle.None
            HR17.BorderStyle = Windows.Forms.BorderStyle.None
            HR23.BorderStyle = Windows.Forms.BorderStyle.None
            HR24.BorderStyle = Windows.Forms.BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'HR22'")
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
    ''' Selects HR23. Its row is written with Stts = yes, keyed by ChkBoxName CHR23.
    ''' </summary>
    Sub P23_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles HR23.Click
        Try
            If CHR23.Checked = False Then
                CHR23.Checked = True
                CHR23.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CHR23'")
            End If
            HR23.BorderStyle = Windows.Forms.BorderStyle.Fixed3D
            HR18.BorderStyle = Windows.Forms.BorderStyle.None
            HR19.BorderStyle = Windows.Forms.BorderStyle.None
            HR20.BorderStyle = Windows.Forms.BorderStyle.None
            HR21.BorderStyle = Windows.Forms.BorderStyle.None
            HR22.BorderStyle = Windows.Forms.BorderStyle.None
            HR17.BorderStyle = Windows.Forms.BorderStyle.None
            HR24.BorderStyle = Windows.Forms.BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            ' If several rows share ImageName HR23, only the first one returned is displayed.
            executereader("Select * From PalmMaster Where ImageName = 'HR23'")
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
    ''' Selects HR24, the last of the eight images this form handles.
    ''' </summary>
    Sub P24_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles HR24.Click
        Try
            If CHR24.Checked = False Then
                CHR24.Checked = True
                CHR24.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CHR24'")
            End If
            ' Here HR17 comes last in the reset list, but every image other than HR24 still ends
            ' up with no border.
            HR24.BorderStyle = Windows.Forms.BorderStyle.Fixed3D
            HR18.BorderStyle = Windows.Forms.BorderStyle.None
            HR19.BorderStyle = Windows.Forms.BorderStyle.None
            HR20.BorderStyle = Windows.Forms.BorderStyle.None
            HR21.BorderStyle = Windows.Forms.BorderStyle.None
            HR22.BorderStyle = Windows.Forms.BorderStyle.None
            HR23.BorderStyle = Windows.Forms.BorderStyle.None
            HR17.BorderStyle = Windows.Forms.BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'HR24'")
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
    ''' Asks before leaving. A Yes answer clears every selection in the table and closes the form; a
    ''' No answer leaves both the table and the form unchanged.
    ''' </summary>
    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        Try
            Dim answer As String
            ' The MsgBox result is stored in answer and compared with MsgBoxResult values below.
            ' With the YesNo style, only Yes or No can come back.
            answer = MsgBox("If You Close This Page, All Selected Heart Lines Will Be Cancelled. Do You Wish To Exit This Page ?", MsgBoxStyle.YesNo)
            If answer = MsgBoxResult.Yes Then
                ' The LIKE 'HR%' pattern matches every PalmMaster row whose ImageName starts with
                ' HR, so the reset is not limited to HR17 to HR24. It runs before Close, so if the
                ' update fails the form stays open.
                executereader("update PalmMaster Set Stts=No Where ImageName like 'HR%'")
                Me.Close()
            ElseIf answer = MsgBoxResult.No Then
                ' Returns without touching the table, which leaves the user on this page with all
                ' selections intact.
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Unselects HR17 when its checkbox is clicked. Checked is set to False outright instead of
    ''' relying on the click's own toggle, and the box is hidden, so only a click on HR17 or the
    ''' next load can bring it back.
    ''' </summary>
    Private Sub CHR17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CHR17.Click
        Try
            CHR17.Visible = False
            CHR17.Checked = False
            ' The heading and text are cleared no matter which image they belong to. For example,
            ' if HR18 is highlighted and CHR17 is clicked, the HR18 text disappears but HR18 keeps
            ' its border.
            lblHdng.Text = ""
            HR17.BorderStyle = Windows.Forms.BorderStyle.None
            RichTextBox1.Text = ""
            ' Sets this row back to No by ChkBoxName, the same key P17_Click used to set it to
            ' Yes.
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CHR17'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The CHR18 counterpart: it hides and unticks the box, clears the shared text, drops the HR18
    ''' border and writes No.
    ''' </summary>
    Private Sub CHR18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CHR18.Click
        Try
            CHR18.Visible = False
            CHR18.Checked = False
            lblHdng.Text = ""
            HR18.BorderStyle = Windows.Forms.BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CHR18'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Unselects HR19. The border of any other highlighted image is left as it is.
    ''' </summary>
    Private Sub CHR19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CHR19.Click
        Try
            CHR19.Visible = False
            CHR19.Checked = False
            lblHdng.Text = ""
            HR19.BorderStyle = Windows.Forms.BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CHR19'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Unselects HR20. HeartLine3_Load will also keep CHR20 hidden until HR20 is clicked again.
    ''' </summary>
    Private Sub CHR20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CHR20.Click
        Try
            CHR20.Visible = False
            CHR20.Checked = False
            lblHdng.Text = ""
            HR20.BorderStyle = Windows.Forms.BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CHR20'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Unselects HR21 in the same order of steps: interface first, then the database write. If the
    ''' write fails, the interface already shows HR21 as unselected.
    ''' </summary>
    Private Sub CHR21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CHR21.Click
        Try
            CHR21.Visible = False
            CHR21.Checked = False
            lblHdng.Text = ""
            HR21.BorderStyle = Windows.Forms.BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CHR21'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Unselects HR22 and clears the heading and description shared by all eight images.
    ''' </summary>
    Private Sub CHR22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CHR22.Click
        Try
            CHR22.Visible = False
            CHR22.Checked = False
            lblHdng.Text = ""
            HR22.BorderStyle = Windows.Forms.BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CHR22'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Unselects HR23 and writes Stts = No for the row whose ChkBoxName is CHR23.
    ''' </summary>
    Private Sub CHR23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CHR23.Click
        Try
            CHR23.Visible = False
            CHR23.Checked = False
            lblHdng.Text = ""
            HR23.BorderStyle = Windows.Forms.BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CHR23'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Unselects HR24. This is the last of the eight checkbox handlers, each of which only touches
    ''' its own image and row.
    ''' </summary>
    Private Sub CHR24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CHR24.Click
        Try
            CHR24.Visible = False
            CHR24.Checked = False
            lblHdng.Text = ""
            HR24.BorderStyle = Windows.Forms.BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CHR24'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
