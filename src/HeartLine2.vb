''' <summary>
''' Shows one page of eight heart-line pictures, HR9 to HR16, each paired with a tick box, CHR9 to
''' CHR16, that is visible only while that picture is selected. The selection lives in the Stts
''' column of the PalmMaster table, not in the form. Load reads it to rebuild the ticks, and
''' clicking a picture sets it to yes and shows that row's heading and description. Clicking a tick
''' sets it to No, and Close clears it for all HR images after a prompt. Previous and Next open
''' HeartLine1 and HeartLine3 inside the PalmMaster MDI parent and close this form, so coming back
''' runs Load again. Every database step calls executereader and then reads MyReader, so each
''' handler relies on MyReader holding the results of the query it just sent.
''' </summary>
Public Class HeartLine2

    ''' <summary>
    ''' Opens HeartLine1 as an MDI child of PalmMaster, then closes this page. Selections are not
    ''' lost because they are stored in the table, not in this form. If any step before Me.Close
    ''' throws, the message is shown and this page stays open.
    ''' </summary>
    Private Sub BtnPrv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrv.Click
        Try
            ' MdiParent is set before Show, so the page opens inside the main window rather than
            ' as a separate top-level form.
            HeartLine1.MdiParent = PalmMaster
            HeartLine1.Show()
            HeartLine1.Focus()
            ' Closing comes last, so a failure while opening the target page leaves the user on
            ' this page rather than with no page at all.
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Follows the same sequence as the Previous button, but moves forward to HeartLine3.
    ''' </summary>
    Private Sub btnNxt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNxt.Click
        Try
            HeartLine3.MdiParent = PalmMaster
            HeartLine3.Show()
            HeartLine3.Focus()
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Runs on this form's Load. It rebuilds each tick from the database so the
    ''' page shows selections saved earlier, including those made before moving to another page.
    ''' </summary>
    Private Sub HeartLine2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Each block asks whether any row for one image is flagged Yes. One or more matching
            ' rows give a visible, checked tick, and no match hides and clears it. This lookup
            ' goes by ImageName, while the click handlers write by ChkBoxName, so a tick only
            ' survives a reload for a record that holds both HR9 and CHR9 (and likewise for the
            ' others).
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='HR9'")
            ' Read returns True only if the query produced at least one row. The reader is not
            ' read any further, so duplicate rows make no difference.
            If MyReader.Read = True Then
                CHR9.Checked = True
                CHR9.Visible = True
            Else : CHR9.Visible = False
                ' Hiding and unchecking happen together, which keeps the rule that a tick box is
                ' visible exactly when it is checked.
                CHR9.Checked = False
            End If

            ' Same check for HR10 and its tick, CHR10.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='HR10'")
            If MyReader.Read = True Then
                CHR10.Checked = True
                CHR10.Visible = True
            Else : CHR10.Visible = False
                CHR10.Checked = False
            End If

            ' Same check for HR11 and CHR11.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='HR11'")
            If MyReader.Read = True Then
                CHR11.Checked = True
                CHR11.Visible = True
            Else : CHR11.Visible = False
                CHR11.Checked = False
            End If

            ' Same check for HR12 and CHR12.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='HR12'")
            If MyReader.Read = True Then
                CHR12.Checked = True
                CHR12.Visible = True
            Else : CHR12.Visible = False
                CHR12.Checked = False
            End If
            
            ' Same check for HR13 and CHR13.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='HR13'")
            If MyReader.Read = True Then
                CHR13.Checked = True
                CHR13.Visible = True
            Else : CHR13.Visible = False
                CHR13.Checked = False
            End If

            ' Same check for HR14 and CHR14.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='HR14'")
            If MyReader.Read = True Then
                CHR14.Checked = True
                CHR14.Visible = True
            Else : CHR14.Visible = False
                CHR14.Checked = False
            End If

            ' Same check for HR15 and CHR15.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='HR15'")
            If MyReader.Read = True Then
                CHR15.Checked = True
                CHR15.Visible = True
            Else : CHR15.Visible = False
                CHR15.Checked = False
            End If

            ' Last of the eight checks. The order of the blocks does not matter, because each one
            ' touches only its own tick box.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='HR16'")
            If MyReader.Read = True Then
                CHR16.Checked = True
                CHR16.Visible = True
            Else : CHR16.Visible = False
                CHR16.Checked = False
            End If

            ' Setting both size limits to the size the form has after loading stops the user from
            ' resizing the page.
            Me.MaximumSize = Me.Size
            Me.MinimumSize = Me.Size

        Catch ex As Exception
            ' A database or reader failure shows its message and skips the remaining checks and
            ' the size lock. Tick boxes not yet reached keep their designer state.
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Each picture has a hover and leave handler that shows a hand cursor while the pointer is
    ''' over it. MouseHover fires only after the pointer rests briefly, so the hand appears after a
    ''' short pause, while MouseLeave restores the default cursor at once.
    ''' </summary>
    Private Sub PictureBox1_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HR9.MouseHover
        HR9.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox1_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HR9.MouseLeave
        HR9.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' The same cursor handling, for HR10.
    ''' </summary>
    Private Sub PictureBox2_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HR10.MouseHover
        HR10.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox2_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HR10.MouseLeave
        HR10.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox3_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HR11.MouseHover
        HR11.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox3_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HR11.MouseLeave
        HR11.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Handler names do not match the HR numbers (PictureBox7 serves HR12). Only the Handles clause
    ''' decides which picture a handler serves.
    ''' </summary>
    Private Sub PictureBox7_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HR12.MouseHover
        HR12.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox7_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HR12.MouseLeave
        HR12.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox4_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HR13.MouseHover
        HR13.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox4_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HR13.MouseLeave
        HR13.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox8_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HR14.MouseHover
        HR14.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox8_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HR14.MouseLeave
        HR14.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox5_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HR15.MouseHover
        HR15.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox5_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HR15.MouseLeave
        HR15.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' The last cursor pair, for HR16.
    ''' </summary>
    Private Sub PictureBox6_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HR16.MouseHover
        HR16.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox6_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HR16.MouseLeave
        HR16.Cursor = Cursors.Default
    End Sub


    ''' <summary>
    ''' Selects HR9: marks it as chosen in the table, highlights only this picture, and shows its
    ''' stored text in the current language. The other seven picture handlers repeat this with their
    ''' own names.
    ''' </summary>
    Public Sub P17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HR9.Click
        Try
            ' Only an unticked picture writes to the table. Clicking a picture that is already
            ' selected sends no update and simply shows its text again.
            If CHR9.Checked = False Then
                CHR9.Checked = True
                CHR9.Visible = True
                ' The row is written by ChkBoxName, while Load later finds it by ImageName in the
                ' same row.
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CHR9'")
            End If

            ' All eight borders are set on every click, so exactly one picture shows the sunken
            ' border afterwards, whichever one was highlighted before.
            HR9.BorderStyle = BorderStyle.Fixed3D
            HR10.BorderStyle = BorderStyle.None
            HR11.BorderStyle = BorderStyle.None
            HR12.BorderStyle = BorderStyle.None
            HR13.BorderStyle = BorderStyle.None
            HR14.BorderStyle = BorderStyle.None
            HR15.BorderStyle = BorderStyle.None
            HR16.BorderStyle = BorderStyle.None
            ' Both controls are cleared before the lookup. If no row matches, the page then shows
            ' nothing rather than the previous picture's text.
            lblHdng.Text = ""
            RichTextBox1.Text = ""

            ' This select replaces whatever MyReader held before, including anything left over
            ' from the update above.
            executereader("Select * From PalmMaster Where ImageName = 'HR9'")
            If MyReader.Read = True Then
                ' The language is read from the main form's radio button at click time. A language
                ' switch therefore shows on the next picture click, not on text already displayed.
                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish
                    RichTextBox1.Font = fntEnglish
                    ' English headings get a " :-" suffix, while the Hindi heading below is shown
                    ' as stored.
                    lblHdng.Text = MyReader("Heading") & " :-"
                    ' The field value is assigned straight to Text. A null Desc fails the
                    ' conversion and jumps to the catch, leaving the heading that was already set.
                    RichTextBox1.Text = MyReader("Desc")
                Else
                    ' Hindi mode reads the HeadingH and DescH columns and uses fntHindi for both
                    ' controls.
                    lblHdng.Font = fntHindi
                    RichTextBox1.Font = fntHindi
                    lblHdng.Text = MyReader("HeadingH")
                    RichTextBox1.Text = MyReader("DescH")
                End If
            End If

        Catch ex As Exception
            ' An error after the update leaves the tick and the table flag set, even if the text
            ' lookup failed.
            MsgBox(ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Same flow as the HR9 handler, for HR10 and its tick, CHR10.
    ''' </summary>
    Public Sub P18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HR10.Click
        Try
            If CHR10.Checked = False Then
                CHR10.Checked = True
                CHR10.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CHR10'")
            End If

            ' Highlights HR10 and clears the border on the other seven pictures.
            HR10.BorderStyle = BorderStyle.Fixed3D
            HR9.BorderStyle = BorderStyle.None
            HR11.BorderStyle = BorderStyle.None
            HR12.BorderStyle = BorderStyle.None
            HR13.BorderStyle = BorderStyle.None
            HR14.BorderStyle = BorderStyle.None
            HR15.BorderStyle = BorderStyle.None
            HR16.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'HR10'")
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
    ''' Same flow for HR11 and CHR11.
    ''' </summary>
    Public Sub P19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HR11.Click
        Try
            If CHR11.Checked = False Then
                CHR11.Checked = True
                CHR11.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CHR11'")
            End If

            HR11.BorderStyle = BorderStyle.Fixed3D
            HR10.BorderStyle = BorderStyle.None
            HR9.BorderStyle = BorderStyle.None
            HR12.BorderStyle = BorderStyle.None
            HR13.BorderStyle = BorderStyle.None
            HR14.BorderStyle = BorderStyle.None
            HR15.BorderStyle = BorderStyle.None
            HR16.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'HR11'")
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
    ''' Same flow for HR12 and CHR12.
    ''' </summary>
    Public Sub P20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HR12.Click
        Try
            If CHR12.Checked = False Then
                CHR12.Checked = True
                CHR12.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CHR12'")
            End If

            HR12.BorderStyle = BorderStyle.Fixed3D
            HR10.BorderStyle = BorderStyle.None
            HR11.BorderStyle = BorderStyle.None
            HR9.BorderStyle = BorderStyle.None
            HR13.BorderStyle = BorderStyle.None
            HR14.BorderStyle = BorderStyle.None
            HR15.BorderStyle = BorderStyle.None
            HR16.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'HR12'")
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
    ''' Same flow for HR13 and CHR13.
    ''' </summary>
    Public Sub P21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HR13.Click
        Try
            If CHR13.Checked = False Then
                CHR13.Checked = True
                CHR13.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CHR13'")
            End If

            HR13.BorderStyle = BorderStyle.Fixed3D
            HR10.BorderStyle = BorderStyle.None
            HR11.BorderStyle = BorderStyle.None
            HR12.BorderStyle = BorderStyle.None
            HR9.BorderStyle = BorderStyle.None
            HR14.BorderStyle = BorderStyle.None
            HR15.BorderStyle = BorderStyle.None
            HR16.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'HR13'")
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
    ''' Same flow for HR14 and CHR14.
    ''' </summary>
    Public Sub P22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HR14.Click
        Try
            If CHR14.Checked = False Then
                CHR14.Checked = True
                CHR14.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CHR14'")
            End If

            HR14.BorderStyle = BorderStyle.Fixed3D
            HR10.BorderStyle = BorderStyle.None
            HR11.BorderStyle = BorderStyle.None
            HR12.BorderStyle = BorderStyle.None
            HR13.BorderStyle = BorderStyle.None
            HR9.BorderStyle = BorderStyle.None
            HR15.BorderStyle = BorderStyle.None
            HR16.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'HR14'")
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
    ''' Same flow for HR15 and CHR15.
    ''' </summary>
    Public Sub P23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HR15.Click
        Try
            If CHR15.Checked = False Then
                CHR15.Checked = True
                CHR15.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CHR15'")
            End If

            HR15.BorderStyle = BorderStyle.Fixed3D
            HR10.BorderStyle = BorderStyle.None
            HR11.BorderStyle = BorderStyle.None
            HR12.BorderStyle = BorderStyle.None
            HR13.BorderStyle = BorderStyle.None
            HR14.BorderStyle = BorderStyle.None
            HR9.BorderStyle = BorderStyle.None
            HR16.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'HR15'")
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
    ''' Same flow for HR16 and CHR16, the last picture on this page.
    ''' </summary>
    Public Sub P24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HR16.Click
        Try
            If CHR16.Checked = False Then
                CHR16.Checked = True
                CHR16.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CHR16'")
            End If

            HR16.BorderStyle = BorderStyle.Fixed3D
            HR10.BorderStyle = BorderStyle.None
            HR11.BorderStyle = BorderStyle.None
            HR12.BorderStyle = BorderStyle.None
            HR13.BorderStyle = BorderStyle.None
            HR14.BorderStyle = BorderStyle.None
            HR15.BorderStyle = BorderStyle.None
            HR9.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'HR16'")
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
    ''' Asks before closing. The answer decides whether every heart-line flag is reset before the
    ''' page goes away.
    ''' </summary>
    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        Try
            ' MsgBox returns a MsgBoxResult, stored here as its number as text.
            Dim answer As String = MsgBox("If You Close This Page, All Selected Heart Lines Will Be Cancelled. Do You Wish To Exit This Page ?", MsgBoxStyle.YesNo)

            ' On Yes, selections are cleared before the form closes, so a failing update keeps
            ' the page open.
            If answer = vbYes Then
                ' With % as the wildcard, this resets every row whose ImageName starts with HR,
                ' not only the eight shown on this page.
                executereader("update PalmMaster Set Stts=No Where ImageName like 'HR%'")
                ' After this close, the next opening of the page runs Load against the cleared
                ' flags, so every tick starts hidden.
                Close()

            ElseIf answer = vbNo Then
                ' On No, nothing changes. A YesNo box returns no other value.
                Exit Sub

            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Deselects HR9: hides and unchecks its tick, clears the text shown and the picture's border,
    ''' then stores No. A tick is visible only while it is checked, so a click on it always means
    ''' deselect.
    ''' </summary>
    Private Sub CHR9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CHR9.Click
        Try
            CHR9.Visible = False
            ' Checked is set explicitly, so the result does not depend on the toggle the click
            ' itself has already made.
            CHR9.Checked = False
            ' The heading and description are cleared even when they belong to another picture
            ' that was clicked after HR9.
            lblHdng.Text = ""
            HR9.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""

            ' The screen is reset before the update. If the update fails, the tick stays hidden
            ' while the table still says yes, and the next Load shows it again.
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CHR9'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same deselect steps for CHR10 and HR10.
    ''' </summary>
    Private Sub CHR10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CHR10.Click
        Try
            CHR10.Visible = False
            CHR10.Checked = False
            lblHdng.Text = ""
            HR10.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""

            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CHR10'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same deselect steps for CHR11 and HR11.
    ''' </summary>
    Private Sub CHR11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CHR11.Click
        Try
            CHR11.Visible = False
            CHR11.Checked = False
            lblHdng.Text = ""
            HR11.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""

            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CHR11'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same deselect steps for CHR12 and HR12.
    ''' </summary>
    Private Sub CHR12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CHR12.Click
        Try
            CHR12.Visible = False
            CHR12.Checked = False
            lblHdng.Text = ""
            HR12.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""

            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CHR12'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same deselect steps for CHR13 and HR13.
    ''' </summary>
    Private Sub CHR13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CHR13.Click
        Try
            CHR13.Visible = False
            CHR13.Checked = False
            lblHdng.Text = ""
            HR13.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""

            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CHR13'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same deselect steps for CHR14 and HR14.
    ''' </summary>
    Private Sub CHR14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CHR14.Click
        Try
            CHR14.Visible = False
            CHR14.Checked = False
            lblHdng.Text = ""
            HR14.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""

            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CHR14'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same deselect steps for CHR15 and HR15.
    ''' </summary>
    Private Sub CHR15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CHR15.Click
        Try
            CHR15.Visible = False
            CHR15.Checked = False
            lblHdng.Text = ""
            HR15.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""

            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CHR15'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same deselect steps for CHR16 and HR16, the last tick on this page.
    ''' </summary>
    Private Sub CHR16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CHR16.Click
        Try
            CHR16.Visible = False
            CHR16.Checked = False
            lblHdng.Text = ""
            HR16.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""

            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CHR16'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
