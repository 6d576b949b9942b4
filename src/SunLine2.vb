''' <summary>
''' Lets the user pick among eight pictures, S9 to S16, and stores each pick as a Yes/No Stts flag
''' in the PalmMaster table. On load, the form reads those flags and shows a ticked checkbox beside
''' each picked picture. Clicking a picture sets its flag, frames it as the current picture, and
''' fills the heading label and text box from its row in English or Hindi, following the radio
''' button on the PalmMaster parent form. Clicking a shown checkbox removes that pick, and the Close
''' button clears every S-named pick after the user answers Yes. The previous and next buttons move
''' to the neighbouring pages inside the same MDI parent and leave the flags as they are. Every
''' database step goes through executereader, and the handler then reads the result from the shared
''' MyReader straight after each query.
''' </summary>
Public Class SunLine2

    ''' <summary>
    ''' Goes back to SunLine1 inside the PalmMaster MDI parent. Only this form is closed, and no
    ''' Stts update runs, so picks made here stay stored and reappear when this page loads again.
    ''' </summary>
    Private Sub BtnPrv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrv.Click
        Try
            ' The parent is set before Show, so the page opens as a child of the PalmMaster window
            ' rather than as a separate top-level window.
            SunLine1.MdiParent = PalmMaster
            SunLine1.Show()
            SunLine1.Focus()
            ' Closing comes last, so if showing or focusing the other page throws, the catch
            ' reports the message and this page stays open.
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Moves forward to SunLine3 in the same way as the previous button, leaving this page's Stts
    ''' flags untouched.
    ''' </summary>
    Private Sub btnNxt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNxt.Click
        Try
            ' Same order as the previous button: parent first, then show and focus, and close only
            ' once those have succeeded.
            SunLine3.MdiParent = PalmMaster
            SunLine3.Show()
            SunLine3.Focus()
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Load handler for this page. The checkbox marks and their Stts values stay
    ''' in step only if every write to Stts goes through this form's handlers.
    ''' </summary>
    Private Sub SunLine2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Each of the eight probes asks whether one picture's row is flagged. Any returned row
            ' is enough, so Read is called once and its result alone decides. Example: if the S9
            ' row has Stts = Yes, Read returns True and CS9 is shown ticked; otherwise CS9 is
            ' hidden and unticked.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='S9'")
            ' The lookup matches on ImageName, while the click handlers write by ChkBoxName. The
            ' tick is therefore right only if the row with ImageName S9 is also the row with
            ' ChkBoxName CS9, and the same pairing must hold for S10 to S16.
            If MyReader.Read = True Then
                CS9.Checked = True
                CS9.Visible = True
            Else
                CS9.Visible = False
                CS9.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='S10'")
            If MyReader.Read = True Then
                CS10.Checked = True
                CS10.Visible = True
            Else
                CS10.Visible = False
                CS10.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='S11'")
            If MyReader.Read = True Then
                CS11.Checked = True
                CS11.Visible = True
            Else
                CS11.Visible = False
                CS11.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='S12'")
            If MyReader.Read = True Then
                CS12.Checked = True
                CS12.Visible = True
            Else
                CS12.Visible = False
                CS12.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='S13'")
            If MyReader.Read = True Then
                CS13.Checked = True
                CS13.Visible = True
            Else
                CS13.Visible = False
                CS13.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='S14'")
            If MyReader.Read = True Then
                CS14.Checked = True
                CS14.Visible = True
            Else
                CS14.Visible = False
                CS14.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='S15'")
            If MyReader.Read = True Then
                CS15.Checked = True
                CS15.Visible = True
            Else
                CS15.Visible = False
                CS15.Checked = False
            End If
            ' Last of the eight probes. All of them follow the same read-once pattern, so adding a
            ' picture means adding another probe block like this one.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='S16'")
            If MyReader.Read = True Then
                CS16.Checked = True
                CS16.Visible = True
            Else
                CS16.Visible = False
                CS16.Checked = False
            End If
            ' Setting both limits to the current size stops the user from resizing the page. These
            ' lines run only after all eight queries succeed. If one throws, the catch skips them,
            ' the form stays resizable, and the later checkboxes keep their designer state.
            Me.MaximumSize = Me.Size
            Me.MinimumSize = Me.Size
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The hover handlers show a hand cursor over a picture and restore the default cursor on
    ''' leave. Wiring comes from the Handles clause, not the method name, so the PictureBox numbers
    ''' do not follow S9 to S16; for example, PictureBox7 serves S12.
    ''' </summary>
    Private Sub PictureBox1_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles S9.MouseHover
        S9.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox1_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles S9.MouseLeave
        S9.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox2_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles S10.MouseHover
        S10.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox2_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles S10.MouseLeave
        S10.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox3_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles S11.MouseHover
        S11.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox3_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles S11.MouseLeave
        S11.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox7_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles S12.MouseHover
        S12.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox7_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles S12.MouseLeave
        S12.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox4_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles S13.MouseHover
        S13.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox4_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles S13.MouseLeave
        S13.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox8_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles S14.MouseHover
        S14.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox8_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles S14.MouseLeave
        S14.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox5_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles S15.MouseHover
        S15.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox5_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles S15.MouseLeave
        S15.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox6_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles S16.MouseHover
        S16.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox6_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles S16.MouseLeave
        S16.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Makes S9 the picked and current picture and shows its text. The flag is written only when
    ''' the checkbox was unticked, so clicking an already picked picture again just refreshes the
    ''' panel without another update.
    ''' </summary>
    Public Sub P17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles S9.Click
        Try
            If CS9.Checked = False Then
                CS9.Checked = True
                CS9.Visible = True
                ' The update is keyed by ChkBoxName CS9, the same key the CS9 checkbox handler
                ' uses to clear it, so picking and unpicking always act on one row.
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CS9'")
            End If
            ' Only one picture carries the sunken Fixed3D frame at a time: this one gets it and
            ' all seven others are cleared, whichever was framed before.
            S9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
            S10.BorderStyle = System.Windows.Forms.BorderStyle.None
            S11.BorderStyle = System.Windows.Forms.BorderStyle.None
            S12.BorderStyle = System.Windows.Forms.BorderStyle.None
            S13.BorderStyle = System.Windows.Forms.BorderStyle.None
            S14.BorderStyle = System.Windows.Forms.BorderStyle.None
            S15.BorderStyle = System.Windows.Forms.BorderStyle.None
            S16.BorderStyle = System.Windows.Forms.BorderStyle.None
            ' The panel is blanked before the lookup, so if no row has ImageName S9 it stays empty
            ' instead of still showing the previous picture's text.
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'S9'")
            If MyReader.Read = True Then
                ' The language is read from the radio button on the PalmMaster parent form at
                ' click time. Switching language there affects the next picture click, not text
                ' already on screen.
                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish
                    RichTextBox1.Font = fntEnglish
                    ' Only the English heading gets the " :-" suffix. The Hindi heading and
                    ' description from HeadingH and DescH are shown as stored.
                    lblHdng.Text = MyReader("Heading") & " :-"
                    RichTextBox1.Text = MyReader("Desc")
                Else
                    ' The Hindi font is set on both controls before the text is loaded. It stays
                    ' on them until a later click in English mode sets the English font again.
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
    ''' Same steps as the S9 handler, for picture S10, checkbox CS10 and row S10. The framing lines
    ''' list the other seven pictures in a different order but clear the same set.
    ''' </summary>
    Public Sub P18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles S10.Click
        Try
            If CS10.Checked = False Then
                CS10.Checked = True
                CS10.Visible = True
                ' Written only on the first pick, keyed by ChkBoxName CS10 to match the CS10
                ' checkbox handler.
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CS10'")
            End If
            S10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
            S9.BorderStyle = System.Windows.Forms.BorderStyle.None
            S11.BorderStyle = System.Windows.Forms.BorderStyle.None
            S12.BorderStyle = System.Windows.Forms.BorderStyle.None
            S13.BorderStyle = System.Windows.Forms.BorderStyle.None
            S14.BorderStyle = System.Windows.Forms.BorderStyle.None
            S15.BorderStyle = System.Windows.Forms.BorderStyle.None
            S16.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'S10'")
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
    ''' Same steps for picture S11 with checkbox CS11: set the flag if needed, frame S11 alone, then
    ''' load its heading and text in the chosen language.
    ''' </summary>
    Public Sub P19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles S11.Click
        Try
            If CS11.Checked = False Then
                CS11.Checked = True
                CS11.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CS11'")
            End If
            S11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
            S10.BorderStyle = System.Windows.Forms.BorderStyle.None
            S9.BorderStyle = System.Windows.Forms.BorderStyle.None
            S12.BorderStyle = System.Windows.Forms.BorderStyle.None
            S13.BorderStyle = System.Windows.Forms.BorderStyle.None
            S14.BorderStyle = System.Windows.Forms.BorderStyle.None
            S15.BorderStyle = System.Windows.Forms.BorderStyle.None
            S16.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'S11'")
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
    ''' Same steps for picture S12 with checkbox CS12. The clearing list swaps S9 into S12's usual
    ''' slot, so all seven other frames are still removed.
    ''' </summary>
    Public Sub P20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles S12.Click
        Try
            If CS12.Checked = False Then
                CS12.Checked = True
                CS12.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CS12'")
            End If
            S12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
            S10.BorderStyle = System.Windows.Forms.BorderStyle.None
            S11.BorderStyle = System.Windows.Forms.BorderStyle.None
            S9.BorderStyle = System.Windows.Forms.BorderStyle.None
            S13.BorderStyle = System.Windows.Forms.BorderStyle.None
            S14.BorderStyle = System.Windows.Forms.BorderStyle.None
            S15.BorderStyle = System.Windows.Forms.BorderStyle.None
            S16.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'S12'")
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
    ''' Same steps for picture S13 with checkbox CS13 and the row whose ImageName is S13.
    ''' </summary>
    Public Sub P21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles S13.Click
        Try
            If CS13.Checked = False Then
                CS13.Checked = True
                CS13.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CS13'")
            End If
            S13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
            S10.BorderStyle = System.Windows.Forms.BorderStyle.None
            S11.BorderStyle = System.Windows.Forms.BorderStyle.None
            S12.BorderStyle = System.Windows.Forms.BorderStyle.None
            S9.BorderStyle = System.Windows.Forms.BorderStyle.None
            S14.BorderStyle = System.Windows.Forms.BorderStyle.None
            S15.BorderStyle = System.Windows.Forms.BorderStyle.None
            S16.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'S13'")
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
    ''' Same steps for picture S14 with checkbox CS14 and the row whose ImageName is S14.
    ''' </summary>
    Public Sub P22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles S14.Click
        Try
            If CS14.Checked = False Then
                CS14.Checked = True
                CS14.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CS14'")
            End If
            S14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
            S10.BorderStyle = System.Windows.Forms.BorderStyle.None
            S11.BorderStyle = System.Windows.Forms.BorderStyle.None
            S12.BorderStyle = System.Windows.Forms.BorderStyle.None
            S13.BorderStyle = System.Windows.Forms.BorderStyle.None
            S9.BorderStyle = System.Windows.Forms.BorderStyle.None
            S15.BorderStyle = System.Windows.Forms.BorderStyle.None
            S16.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'S14'")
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
    ''' Same steps for picture S15 with checkbox CS15 and the row whose ImageName is S15.
    ''' </summary>
    Public Sub P23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles S15.Click
        Try
            If CS15.Checked = False Then
                CS15.Checked = True
                CS15.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CS15'")
            End If
            S15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
            S10.BorderStyle = System.Windows.Forms.BorderStyle.None
            S11.BorderStyle = System.Windows.Forms.BorderStyle.None
            S12.BorderStyle = System.Windows.Forms.BorderStyle.None
            S13.BorderStyle = System.Windows.Forms.BorderStyle.None
            S14.BorderStyle = System.Windows.Forms.BorderStyle.None
            S9.BorderStyle = System.Windows.Forms.BorderStyle.None
            S16.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'S15'")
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
    ''' Same steps for picture S16, the last of the eight. Each picture handler names all eight
    ''' frame controls, so a new picture must be added to every clearing list to keep the one-frame
    ''' rule.
    ''' </summary>
    Public Sub P24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles S16.Click
        Try
            If CS16.Checked = False Then
                CS16.Checked = True
                CS16.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CS16'")
            End If
            S16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
            S10.BorderStyle = System.Windows.Forms.BorderStyle.None
            S11.BorderStyle = System.Windows.Forms.BorderStyle.None
            S12.BorderStyle = System.Windows.Forms.BorderStyle.None
            S13.BorderStyle = System.Windows.Forms.BorderStyle.None
            S14.BorderStyle = System.Windows.Forms.BorderStyle.None
            S15.BorderStyle = System.Windows.Forms.BorderStyle.None
            S9.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'S16'")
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
    ''' Asks for confirmation before leaving. On Yes the S-named flags are reset and only then is
    ''' the form closed, unlike the previous and next buttons, which keep the flags.
    ''' </summary>
    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        Try
            Dim answer As String
            ' The answer is kept as text and compared with the vbYes and vbNo constants. With the
            ' YesNo style, no other answer can come back.
            answer = MsgBox("If You Close This Page, All Selected Sun Lines Will Be Cancelled. Do You Wish To Exit This Page ?", MsgBoxStyle.YesNo)
            If answer = vbYes Then
                ' LIKE 'S%' matches every ImageName beginning with S, so it clears rows beyond the
                ' eight shown here. The update runs before Close, so if it throws, the message is
                ' shown and the page stays open with its flags.
                executereader("update PalmMaster Set Stts=No Where ImageName like 'S%'")
                Me.Close()
            ElseIf answer = vbNo Then
                ' On No nothing is changed: the flags, the ticks and the page stay as they were.
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Undoes the S9 pick. A checkbox is visible only while ticked, so clicking it always means
    ''' untick. The handler sets Checked to False outright instead of relying on the click's own
    ''' toggle.
    ''' </summary>
    Private Sub CS9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CS9.Click
        Try
            CS9.Visible = False
            CS9.Checked = False
            ' The heading and text are cleared even when they belong to a different picture that
            ' was clicked later, while only S9's frame is removed.
            lblHdng.Text = ""
            S9.BorderStyle = System.Windows.Forms.BorderStyle.None
            RichTextBox1.Text = ""
            ' Runs last, after the screen has changed, so a failed update leaves CS9 hidden while
            ' the row still says Yes; the next load shows the tick again.
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CS9'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same as the CS9 handler for checkbox CS10 and picture S10: hide and untick, clear the panel,
    ''' remove S10's frame, then write No for the CS10 row.
    ''' </summary>
    Private Sub CS10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CS10.Click
        Try
            CS10.Visible = False
            CS10.Checked = False
            lblHdng.Text = ""
            S10.BorderStyle = System.Windows.Forms.BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CS10'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same undo steps for checkbox CS11 and picture S11, with the update keyed by ChkBoxName CS11.
    ''' </summary>
    Private Sub CS11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CS11.Click
        Try
            CS11.Visible = False
            CS11.Checked = False
            lblHdng.Text = ""
            S11.BorderStyle = System.Windows.Forms.BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CS11'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same undo steps for checkbox CS12 and picture S12, with the update keyed by ChkBoxName CS12.
    ''' </summary>
    Private Sub CS12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CS12.Click
        Try
            CS12.Visible = False
            CS12.Checked = False
            lblHdng.Text = ""
            S12.BorderStyle = System.Windows.Forms.BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CS12'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same undo steps for checkbox CS13 and picture S13, with the update keyed by ChkBoxName CS13.
    ''' </summary>
    Private Sub CS13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CS13.Click
        Try
            CS13.Visible = False
            CS13.Checked = False
            lblHdng.Text = ""
            S13.BorderStyle = System.Windows.Forms.BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CS13'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same undo steps for checkbox CS14 and picture S14, with the update keyed by ChkBoxName CS14.
    ''' </summary>
    Private Sub CS14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CS14.Click
        Try
            CS14.Visible = False
            CS14.Checked = False
            lblHdng.Text = ""
            S14.BorderStyle = System.Windows.Forms.BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CS14'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same undo steps for checkbox CS15 and picture S15, with the update keyed by ChkBoxName CS15.
    ''' </summary>
    Private Sub CS15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CS15.Click
        Try
            CS15.Visible = False
            CS15.Checked = False
            lblHdng.Text = ""
            S15.BorderStyle = System.Windows.Forms.BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CS15'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same undo steps for checkbox CS16 and picture S16. After this, clicking S16 again re-picks
    ''' it, because its checkbox is now unticked.
    ''' </summary>
    Private Sub CS16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CS16.Click
        Try
            CS16.Visible = False
            CS16.Checked = False
            lblHdng.Text = ""
            S16.BorderStyle = System.Windows.Forms.BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CS16'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
