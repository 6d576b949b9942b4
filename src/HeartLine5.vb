''' <summary>
''' Shows eight clickable images, HR33 to HR40, each paired with a check box, CHR33 to CHR40. Which
''' images are selected is kept in the Stts column of the PalmMaster table, not on the form. Load
''' reads that column to restore the check boxes. Clicking an image marks it selected and shows its
''' heading and description, and clicking a check box clears that selection. Prev and Next swap this
''' form for HeartLine4 or HeartLine6 inside the PalmMaster MDI parent, and Close resets every HR
''' row after asking; handlers that need rows read MyReader right after calling executereader.
''' </summary>
Public Class HeartLine5
    ''' <summary>
    ''' Goes back a page. HeartLine4 is made an MDI child of PalmMaster, then shown and focused, and
    ''' only then does this form close. Selections made here are not lost, because they are stored
    ''' in the database and Load reads them back when this page opens again.
    ''' </summary>
    Private Sub BtnPrv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrv.Click
        Try
            My.Forms.HeartLine4.MdiParent = My.Forms.PalmMaster
            My.Forms.HeartLine4.Show()
            My.Forms.HeartLine4.Focus()
            Me.Close()
        Catch ex As Exception
            ' If showing the other form fails, the message is shown and Me.Close is skipped, so
            ' this page stays open.
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Forward counterpart of BtnPrv_Click with HeartLine6 as the target, using the same order: set
    ''' the MDI parent, show, focus, then close this form.
    ''' </summary>
    Private Sub btnNxt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNxt.Click
        Try
            My.Forms.HeartLine6.MdiParent = My.Forms.PalmMaster
            My.Forms.HeartLine6.Show()
            My.Forms.HeartLine6.Focus()
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Restores the check boxes from the database. For each of HR33 to HR40 it asks for a row with
    ''' that ImageName and Stts equal to Yes. A returned row makes the matching check box checked
    ''' and visible, while no row hides and unchecks it.
    ''' </summary>
    Private Sub HeartLine5_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Example: if the HR33 row has Stts Yes, Read returns True and CHR33 appears ticked;
            ' if Stts is No or there is no HR33 row, Read returns False and CHR33 is hidden. Only
            ' whether a row exists matters, because the ID value is never read.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='HR33'")
            If MyReader.Read Then
                CHR33.Checked = True
                CHR33.Visible = True
            Else
                CHR33.Visible = False
                CHR33.Checked = False
            End If
            ' Each block repeats the same pattern. The click handlers write Stts by ChkBoxName
            ' while this query reads by ImageName, so one row must carry both HR34 and CHR34 for a
            ' saved tick to come back here.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='HR34'")
            If MyReader.Read Then
                CHR34.Checked = True
                CHR34.Visible = True
            Else
                CHR34.Visible = False
                CHR34.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='HR35'")
            If MyReader.Read Then
                CHR35.Checked = True
                CHR35.Visible = True
            Else
                CHR35.Visible = False
                CHR35.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='HR36'")
            If MyReader.Read Then
                CHR36.Checked = True
                CHR36.Visible = True
            Else
                CHR36.Visible = False
                CHR36.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='HR37'")
            If MyReader.Read Then
                CHR37.Checked = True
                CHR37.Visible = True
            Else
                CHR37.Visible = False
                CHR37.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='HR38'")
            If MyReader.Read Then
                CHR38.Checked = True
                CHR38.Visible = True
            Else
                CHR38.Visible = False
                CHR38.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='HR39'")
            If MyReader.Read Then
                CHR39.Checked = True
                CHR39.Visible = True
            Else
                CHR39.Visible = False
                CHR39.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='HR40'")
            If MyReader.Read Then
                CHR40.Checked = True
                CHR40.Visible = True
            Else
                CHR40.Visible = False
                CHR40.Checked = False
            End If
            ' Setting both limits to the current size stops the user from resizing the form.
            ' Because this sits inside the Try after the queries, a failing query skips it and the
            ' form stays resizable.
            MaximumSize = Size
            MinimumSize = Size
        Catch ex As Exception
            ' On failure the message is shown; check boxes handled before the failing query keep
            ' their new state and later ones are left as they were.
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Each image shows a hand cursor on hover to signal it can be clicked, and its MouseLeave
    ''' handler restores the default cursor. Go by the Handles clause, not the method name, because
    ''' PictureBox numbers do not follow the HR numbers, for example PictureBox7 serves HR36.
    ''' </summary>
    Private Sub PictureBox1_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HR33.MouseHover
        HR33.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox1_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HR33.MouseLeave
        HR33.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox2_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HR34.MouseHover
        HR34.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox2_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HR34.MouseLeave
        HR34.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox3_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HR35.MouseHover
        HR35.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox3_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HR35.MouseLeave
        HR35.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox7_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HR36.MouseHover
        HR36.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox7_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HR36.MouseLeave
        HR36.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox4_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HR37.MouseHover
        HR37.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox4_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HR37.MouseLeave
        HR37.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox8_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HR38.MouseHover
        HR38.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox8_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HR38.MouseLeave
        HR38.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox5_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HR39.MouseHover
        HR39.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox5_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HR39.MouseLeave
        HR39.Cursor = Cursors.Default
    End Sub
    ''' <summary>
    ''' The HR40 pair; as with the other pairs, only the control named in Handles decides which
    ''' image these cursor changes apply to.
    ''' </summary>
    Private Sub PictureBox6_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HR40.MouseHover
        HR40.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox6_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HR40.MouseLeave
        HR40.Cursor = Cursors.Default
    End Sub
    ''' <summary>
    ''' Selects HR33. If CHR33 is not yet checked, it is ticked, shown and stored with Stts yes. If
    ''' it is already ticked, the update is skipped, so repeated clicks write nothing. Then HR33
    ''' alone gets a raised border, and its heading and description are loaded in the language
    ''' chosen on the PalmMaster form.
    ''' </summary>
    Sub P17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HR33.Click
        Try
            If CHR33.Checked = False Then
                CHR33.Checked = True
                CHR33.Visible = True
                ' This update only changes the stored state; the row is read again just below for
                ' its text, independent of this write.
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CHR33'")
            End If
            ' All eight borders are set on every click so exactly one image looks selected. The
            ' other seven image handlers set the same eight controls, with their own image first.
            HR33.BorderStyle = BorderStyle.Fixed3D
            HR34.BorderStyle = BorderStyle.None
            HR35.BorderStyle = BorderStyle.None
            HR36.BorderStyle = BorderStyle.None
            HR37.BorderStyle = BorderStyle.None
            HR38.BorderStyle = BorderStyle.None
            HR39.BorderStyle = BorderStyle.None
            HR40.BorderStyle = BorderStyle.None
            ' Both fields are blanked before the query, so if no row is found the previous image's
            ' text does not stay on screen.
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            ' Unlike Load, this select does not filter on Stts; the text is shown whatever the
            ' row's stored selection state.
            executereader("Select * From PalmMaster Where ImageName = 'HR33'")
            If MyReader.Read = True Then
                ' rbEnglish belongs to the PalmMaster form, so the language follows whatever is
                ' picked there when the click happens. Only the English heading gets the suffix,
                ' so a Heading of Palm is shown as "Palm :-", while the Hindi heading from
                ' HeadingH is shown as stored.
                If My.Forms.PalmMaster.rbEnglish.Checked Then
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
            ' A failure after the tick has been written leaves both the ticked box and the stored
            ' Stts value in place; nothing done before the error is undone.
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same flow as P17_Click for HR34 and CHR34; the number in the method name does not match the
    ''' image it handles.
    ''' </summary>
    Sub P18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HR34.Click
        Try
            If CHR34.Checked = False Then
                CHR34.Checked = True
                CHR34.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CHR34'")
            End If
            HR34.BorderStyle = BorderStyle.Fixed3D
            HR33.BorderStyle = BorderStyle.None
            HR35.BorderStyle = BorderStyle.None
            HR36.BorderStyle = BorderStyle.None
            HR37.BorderStyle = BorderStyle.None
            HR38.BorderStyle = BorderStyle.None
            HR39.BorderStyle = BorderStyle.None
            HR40.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'HR34'")
            If MyReader.Read = True Then
                If My.Forms.PalmMaster.rbEnglish.Checked Then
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
    ''' Same flow as P17_Click for HR35 and CHR35, with HR35 given the raised border.
    ''' </summary>
    Sub P19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HR35.Click
        Try
            If CHR35.Checked = False Then
                CHR35.Checked = True
                CHR35.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CHR35'")
            End If
            HR35.BorderStyle = BorderStyle.Fixed3D
            HR34.BorderStyle = BorderStyle.None
            HR33.BorderStyle = BorderStyle.None
            HR36.BorderStyle = BorderStyle.None
            HR37.BorderStyle = BorderStyle.None
            HR38.BorderStyle = BorderStyle.None
            HR39.BorderStyle = BorderStyle.None
            HR40.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'HR35'")
            If MyReader.Read = True Then
                If My.Forms.PalmMaster.rbEnglish.Checked Then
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
    ''' Same flow as P17_Click for HR36 and CHR36.
    ''' </summary>
    Sub P20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HR36.Click
        Try
            If CHR36.Checked = False Then
                CHR36.Checked = True
                CHR36.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CHR36'")
            End If
            HR36.BorderStyle = BorderStyle.Fixed3D
            HR34.BorderStyle = BorderStyle.None
            HR35.BorderStyle = BorderStyle.None
            HR33.BorderStyle = BorderStyle.None
            HR37.BorderStyle = BorderStyle.None
            HR38.BorderStyle = BorderStyle.None
            HR39.BorderStyle = BorderStyle.None
            HR40.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'HR36'")
            If MyReader.Read = True Then
                If My.Forms.PalmMaster.rbEnglish.Checked Then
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
    ''' Same flow as P17_Click for HR37 and CHR37.
    ''' </summary>
    Sub P21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HR37.Click
        Try
            If CHR37.Checked = False Then
                CHR37.Checked = True
                CHR37.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CHR37'")
            End If
            HR37.BorderStyle = BorderStyle.Fixed3D
            HR34.BorderStyle = BorderStyle.None
            HR35.BorderStyle = BorderStyle.None
            HR36.BorderStyle = BorderStyle.None
            HR33.BorderStyle = BorderStyle.None
            HR38.BorderStyle = BorderStyle.None
            HR39.BorderStyle = BorderStyle.None
            HR40.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'HR37'")
            If MyReader.Read = True Then
                If My.Forms.PalmMaster.rbEnglish.Checked Then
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
    ''' Same flow as P17_Click for HR38 and CHR38.
    ''' </summary>
    Sub P22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HR38.Click
        Try
            If CHR38.Checked = False Then
                CHR38.Checked = True
                CHR38.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CHR38'")
            End If
            HR38.BorderStyle = BorderStyle.Fixed3D
            HR34.BorderStyle = BorderStyle.None
            HR35.BorderStyle = BorderStyle.None
            HR36.BorderStyle = BorderStyle.None
            HR37.BorderStyle = BorderStyle.None
            HR33.BorderStyle = BorderStyle.None
            HR39.BorderStyle = BorderStyle.None
            HR40.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'HR38'")
            If MyReader.Read = True Then
                If My.Forms.PalmMaster.rbEnglish.Checked Then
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
    ''' Same flow as P17_Click for HR39 and CHR39.
    ''' </summary>
    Sub P23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HR39.Click
        Try
            If CHR39.Checked = False Then
                CHR39.Checked = True
                CHR39.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CHR39'")
            End If
            HR39.BorderStyle = BorderStyle.Fixed3D
            HR34.BorderStyle = BorderStyle.None
            HR35.BorderStyle = BorderStyle.None
            HR36.BorderStyle = BorderStyle.None
            HR37.BorderStyle = BorderStyle.None
            HR38.BorderStyle = BorderStyle.None
            HR33.BorderStyle = BorderStyle.None
            HR40.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'HR39'")
            If MyReader.Read = True Then
                If My.Forms.PalmMaster.rbEnglish.Checked Then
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
    ''' Same flow as P17_Click for HR40 and CHR40, the last of the eight images.
    ''' </summary>
    Sub P24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HR40.Click
        Try
            If CHR40.Checked = False Then
                CHR40.Checked = True
                CHR40.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CHR40'")
            End If
            HR40.BorderStyle = BorderStyle.Fixed3D
            HR34.BorderStyle = BorderStyle.None
            HR35.BorderStyle = BorderStyle.None
            HR36.BorderStyle = BorderStyle.None
            HR37.BorderStyle = BorderStyle.None
            HR38.BorderStyle = BorderStyle.None
            HR39.BorderStyle = BorderStyle.None
            HR33.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'HR40'")
            If MyReader.Read = True Then
                If My.Forms.PalmMaster.rbEnglish.Checked Then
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
    ''' Asks for confirmation before closing. On Yes, every stored selection with an HR image name
    ''' is reset and the form closes. On No, the database and the form are left untouched.
    ''' </summary>
    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        Try
            Dim answer As String
            answer = MsgBox("If You Close This Page, All Selected Heart Lines Will Be Cancelled. Do You Wish To Exit This Page ?", vbYesNo)
            If answer = vbYes Then
                ' The LIKE pattern matches any ImageName starting with HR, not just HR33 to HR40,
                ' so selections stored for other images with HR names are reset by this one
                ' statement as well.
                executereader("update PalmMaster Set Stts=No Where ImageName like 'HR%'")
                Me.Close()
            ElseIf answer = vbNo Then
                ' Leaving here keeps every stored selection and leaves this page open.
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Deselects HR33 through its check box. The box is hidden and unchecked, the heading and
    ''' description are blanked whichever image they came from, and HR33 loses its border. The row
    ''' is stored with Stts No, so Load keeps the box hidden next time.
    ''' </summary>
    Private Sub CHR33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CHR33.Click
        Try
            CHR33.Visible = False
            CHR33.Checked = False
            lblHdng.Text = ""
            HR33.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            ' The update matches by ChkBoxName, the same key P17_Click uses to set the tick, so
            ' the pair writes to the same row.
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CHR33'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same as CHR33_Click for CHR34 and HR34; other images keep their borders.
    ''' </summary>
    Private Sub CHR34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CHR34.Click
        Try
            CHR34.Visible = False
            CHR34.Checked = False
            lblHdng.Text = ""
            HR34.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CHR34'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same as CHR33_Click for CHR35 and HR35.
    ''' </summary>
    Private Sub CHR35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CHR35.Click
        Try
            CHR35.Visible = False
            CHR35.Checked = False
            lblHdng.Text = ""
            HR35.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CHR35'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same as CHR33_Click for CHR36 and HR36.
    ''' </summary>
    Private Sub CHR36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CHR36.Click
        Try
            CHR36.Visible = False
            CHR36.Checked = False
            lblHdng.Text = ""
            HR36.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CHR36'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same as CHR33_Click for CHR37 and HR37.
    ''' </summary>
    Private Sub CHR37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CHR37.Click
        Try
            CHR37.Visible = False
            CHR37.Checked = False
            lblHdng.Text = ""
            HR37.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CHR37'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same as CHR33_Click for CHR38 and HR38.
    ''' </summary>
    Private Sub CHR38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CHR38.Click
        Try
            CHR38.Visible = False
            CHR38.Checked = False
            lblHdng.Text = ""
            HR38.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CHR38'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same as CHR33_Click for CHR39 and HR39.
    ''' </summary>
    Private Sub CHR39_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CHR39.Click
        Try
            CHR39.Visible = False
            CHR39.Checked = False
            lblHdng.Text = ""
            HR39.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CHR39'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same as CHR33_Click for CHR40 and HR40. Clicking HR40 again afterwards re-ticks the box and
    ''' writes Stts yes, because the box is then unchecked.
    ''' </summary>
    Private Sub CHR40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CHR40.Click
        Try
            CHR40.Visible = False
            CHR40.Checked = False
            lblHdng.Text = ""
            HR40.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CHR40'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
