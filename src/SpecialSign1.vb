''' <summary>
''' Lets the user pick among eight items, P1 to P8, shows each one's heading and description from
''' the PalmMaster table, and uses CP1 to CP8 to mark which items are selected. On load, each CPn is
''' shown and checked only if the PalmMaster row with ImageName 'Ln' has Stts = Yes. Clicking Pn
''' selects it by setting Stts to yes for ChkBoxName 'CLn', highlights it and loads its text in
''' English or Hindi, depending on PalmMaster.rbEnglish. Clicking CPn deselects it again. Every
''' query goes through executereader, and each handler reads the result from the shared MyReader
''' right after its own call, so calls must not be interleaved. Next hands over to SpecialSign2 and
''' keeps the stored selections, while Close asks first and, on Yes, clears Stts for every ImageName
''' starting with L.
''' </summary>
Public Class SpecialSign1

    Private Sub BtnPrv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrv.Click

    End Sub

    ''' <summary>
    ''' Moves on to SpecialSign2 as a child of the PalmMaster form, then closes this form. If any
    ''' step throws, the message is shown and this form stays open.
    ''' </summary>
    Private Sub btnNxt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNxt.Click
        Try
            ' The parent is set before Show so that SpecialSign2 opens inside PalmMaster rather
            ' than as a separate top-level window.
            SpecialSign2.MdiParent = PalmMaster
            SpecialSign2.Show()
            SpecialSign2.Focus()
            ' Closing here does not touch the Stts column, so the selections made on this form
            ' stay stored for the next form, unlike BtnClose.
            Me.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Rebuilds the selection marks from the database. For each n from 1 to 8, CPn is checked and
    ''' visible if a PalmMaster row with ImageName 'Ln' and Stts = Yes exists; otherwise it is
    ''' hidden and unchecked. An exception part way through skips the remaining checks and the size
    ''' lock, and leaves those controls as they were.
    ''' </summary>
    Private Sub SpecialSign1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Only the existence of a row matters here: the ID value is never read, just whether
            ' MyReader.Read finds a first row.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='L1'")
            ' Read returns True when the query matched at least one row. Example: if L1 has Stts =
            ' Yes, CP1 ends up checked and visible; if its Stts is No or there is no L1 row, CP1
            ' is hidden.
            If MyReader.Read Then
                CP1.Checked = True
                CP1.Visible = True
            Else
                CP1.Visible = False
                CP1.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='L2'")
            If MyReader.Read Then
                CP2.Checked = True
                CP2.Visible = True
            Else
                CP2.Visible = False
                CP2.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='L3'")
            If MyReader.Read Then
                CP3.Checked = True
                CP3.Visible = True
            Else
                CP3.Visible = False
                CP3.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='L4'")
            If MyReader.Read Then
                CP4.Checked = True
                CP4.Visible = True
            Else
                CP4.Visible = False
                CP4.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='L5'")
            If MyReader.Read Then
                CP5.Checked = True
                CP5.Visible = True
            Else
                CP5.Visible = False
                CP5.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='L6'")
            If MyReader.Read Then
                CP6.Checked = True
                CP6.Visible = True
            Else
                CP6.Visible = False
                CP6.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='L7'")
            If MyReader.Read Then
                CP7.Checked = True
                CP7.Visible = True
            Else
                CP7.Visible = False
                CP7.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='L8'")
            If MyReader.Read Then
                CP8.Checked = True
                CP8.Visible = True
            Else
                CP8.Visible = False
                CP8.Checked = False
            End If

            ' Setting both limits to the current size fixes the form at whatever size it has when
            ' Load runs, so the user cannot resize it.
            Me.MaximumSize = Me.Size
            Me.MinimumSize = Me.Size


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' The eight MouseHover/MouseLeave pairs only switch the pointer over P1 to P8. Because
    ''' MouseHover fires after the pointer rests briefly, the hand cursor appears after a short
    ''' pause rather than on entry; MouseLeave restores the default.
    ''' </summary>
    Private Sub PictureBox1_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles P1.MouseHover
        P1.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' Without this reset the hand cursor would stay set on P1 after the pointer leaves it.
    ''' </summary>
    Private Sub PictureBox1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles P1.MouseLeave
        P1.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox2_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles P2.MouseHover
        P2.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles P2.MouseLeave
        P2.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox3_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles P3.MouseHover
        P3.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles P3.MouseLeave
        P3.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox7_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles P4.MouseHover
        P4.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox7_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles P4.MouseLeave
        P4.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox4_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles P5.MouseHover
        P5.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles P5.MouseLeave
        P5.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox8_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles P6.MouseHover
        P6.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox8_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles P6.MouseLeave
        P6.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox5_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles P7.MouseHover
        P7.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox5_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles P7.MouseLeave
        P7.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox6_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles P8.MouseHover
        P8.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox6_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles P8.MouseLeave
        P8.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Selects item 1 and shows its text. The handlers for P2 to P8 repeat this exact sequence with
    ''' their own n. If CP1 is not yet checked, it is marked and Stts is stored as yes. P1 then gets
    ''' the only sunken border, and the heading and description are reloaded from the row with
    ''' ImageName 'L1'.
    ''' </summary>
    Public Sub P17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P1.Click
        Try
            ' The update runs only on the first selection. Clicking an already selected item just
            ' redisplays its text without writing to the database again.
            If CP1.Checked = False Then
                CP1.Checked = True
                CP1.Visible = True
                ' This update matches rows by ChkBoxName 'CL1', whereas Load and the query below
                ' look rows up by ImageName 'L1'.
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CL1'")
            End If
            ' Only the clicked item gets Fixed3D and the other seven are reset to None, so at most
            ' one item looks highlighted after any P click.
            P1.BorderStyle = BorderStyle.Fixed3D
            P2.BorderStyle = BorderStyle.None
            P3.BorderStyle = BorderStyle.None
            P4.BorderStyle = BorderStyle.None
            P5.BorderStyle = BorderStyle.None
            P6.BorderStyle = BorderStyle.None
            P7.BorderStyle = BorderStyle.None
            P8.BorderStyle = BorderStyle.None
            ' Clearing first means that if no 'L1' row is found, the heading and description end
            ' up empty instead of still showing the previously clicked item's text.
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            ' SELECT * is used because either the English columns (Heading, Desc) or the Hindi
            ' columns (HeadingH, DescH) may be needed, depending on the language choice below.
            executereader("Select * From PalmMaster Where ImageName = 'L1'")
            If MyReader.Read Then
                ' The language is read from PalmMaster's rbEnglish at click time, so switching it
                ' on PalmMaster affects the next item clicked here, not the text already shown.
                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish
                    RichTextBox1.Font = fntEnglish
                    ' The English heading gets " :-" appended; for example, a Heading of "Cross"
                    ' is shown as "Cross :-".
                    lblHdng.Text = MyReader.Item("Heading") & " :-"
                    RichTextBox1.Text = MyReader.Item("Desc")
                Else
                    ' The Hindi branch shows HeadingH as stored, without the " :-" suffix, and
                    ' switches both controls to fntHindi.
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
    ''' Same sequence as the P1 handler for item 2: it marks CP2, updates ChkBoxName 'CL2',
    ''' highlights P2 and loads the 'L2' row.
    ''' </summary>
    Public Sub P18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P2.Click
        Try
            If CP2.Checked = False Then
                CP2.Checked = True
                CP2.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CL2'")
            End If
            P2.BorderStyle = BorderStyle.Fixed3D
            P1.BorderStyle = BorderStyle.None
            P3.BorderStyle = BorderStyle.None
            P4.BorderStyle = BorderStyle.None
            P5.BorderStyle = BorderStyle.None
            P6.BorderStyle = BorderStyle.None
            P7.BorderStyle = BorderStyle.None
            P8.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'L2'")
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
    ''' Same sequence for item 3: it marks CP3, updates 'CL3', highlights P3 and loads the 'L3' row.
    ''' </summary>
    Public Sub P19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P3.Click
        Try
            If CP3.Checked = False Then
                CP3.Checked = True
                CP3.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CL3'")
            End If
            P3.BorderStyle = BorderStyle.Fixed3D
            P2.BorderStyle = BorderStyle.None
            P1.BorderStyle = BorderStyle.None
            P4.BorderStyle = BorderStyle.None
            P5.BorderStyle = BorderStyle.None
            P6.BorderStyle = BorderStyle.None
            P7.BorderStyle = BorderStyle.None
            P8.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'L3'")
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
    ''' Same sequence for item 4: it marks CP4, updates 'CL4', highlights P4 and loads the 'L4' row.
    ''' </summary>
    Public Sub P20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P4.Click
        Try
            If CP4.Checked = False Then
                CP4.Checked = True
                CP4.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CL4'")
            End If
            P4.BorderStyle = BorderStyle.Fixed3D
            P2.BorderStyle = BorderStyle.None
            P3.BorderStyle = BorderStyle.None
            P1.BorderStyle = BorderStyle.None
            P5.BorderStyle = BorderStyle.None
            P6.BorderStyle = BorderStyle.None
            P7.BorderStyle = BorderStyle.None
            P8.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'L4'")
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
    ''' Same sequence for item 5: it marks CP5, updates 'CL5', highlights P5 and loads the 'L5' row.
    ''' </summary>
    Public Sub P21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P5.Click
        Try
            If CP5.Checked = False Then
                CP5.Checked = True
                CP5.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CL5'")
            End If
            P5.BorderStyle = BorderStyle.Fixed3D
            P2.BorderStyle = BorderStyle.None
            P3.BorderStyle = BorderStyle.None
            P4.BorderStyle = BorderStyle.None
            P1.BorderStyle = BorderStyle.None
            P6.BorderStyle = BorderStyle.None
            P7.BorderStyle = BorderStyle.None
            P8.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'L5'")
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
    ''' Same sequence for item 6: it marks CP6, updates 'CL6', highlights P6 and loads the 'L6' row.
    ''' </summary>
    Public Sub P22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P6.Click
        Try
            If CP6.Checked = False Then
                CP6.Checked = True
                CP6.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CL6'")
            End If
            P6.BorderStyle = BorderStyle.Fixed3D
            P2.BorderStyle = BorderStyle.None
            P3.BorderStyle = BorderStyle.None
            P4.BorderStyle = BorderStyle.None
            P5.BorderStyle = BorderStyle.None
            P1.BorderStyle = BorderStyle.None
            P7.BorderStyle = BorderStyle.None
            P8.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'L6'")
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
    ''' Same sequence for item 7: it marks CP7, updates 'CL7', highlights P7 and loads the 'L7' row.
    ''' </summary>
    Public Sub P23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P7.Click
        Try
            If CP7.Checked = False Then
                CP7.Checked = True
                CP7.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CL7'")
            End If
            P7.BorderStyle = BorderStyle.Fixed3D
            P2.BorderStyle = BorderStyle.None
            P3.BorderStyle = BorderStyle.None
            P4.BorderStyle = BorderStyle.None
            P5.BorderStyle = BorderStyle.None
            P6.BorderStyle = BorderStyle.None
            P1.BorderStyle = BorderStyle.None
            P8.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'L7'")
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
    ''' Same sequence for item 8: it marks CP8, updates 'CL8', highlights P8 and loads the 'L8' row.
    ''' </summary>
    Public Sub P24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P8.Click
        Try
            If CP8.Checked = False Then
                CP8.Checked = True
                CP8.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CL8'")
            End If
            P8.BorderStyle = BorderStyle.Fixed3D
            P2.BorderStyle = BorderStyle.None
            P3.BorderStyle = BorderStyle.None
            P4.BorderStyle = BorderStyle.None
            P5.BorderStyle = BorderStyle.None
            P6.BorderStyle = BorderStyle.None
            P7.BorderStyle = BorderStyle.None
            P1.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'L8'")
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
    ''' Asks for confirmation before leaving. On Yes, it clears the stored selections and then
    ''' closes; on No, nothing changes and the form stays open.
    ''' </summary>
    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        Try
            Dim answer As String
            answer = MsgBox("If You Close This Page, All Selected Special Sign Will Be Cancelled. Do You Wish To Exit This Page ?", MsgBoxStyle.YesNo)
            If answer = vbYes Then
                ' LIKE 'L%' matches every ImageName starting with L, so it resets L1 to L8 and any
                ' other such row in one statement. The reset runs before Close, so a failing
                ' update leaves the form open and shows the error.
                executereader("update PalmMaster Set Stts=No Where ImageName like 'L%'")
                Close()
            ElseIf answer = vbNo Then
                ' Declining leaves both the stored Stts values and the on-screen marks as they
                ' are.
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Deselects item 1. CP1 is hidden and unchecked, the heading and description are cleared, P1's
    ''' highlight is removed and Stts is set to No by ChkBoxName 'CL1'. The handlers for CP2 to CP8
    ''' do the same for their own n. Since CP1 is hidden, item 1 can only be selected again by
    ''' clicking P1.
    ''' </summary>
    Private Sub CS1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CP1.Click
        Try
            CP1.Visible = False
            CP1.Checked = False
            lblHdng.Text = ""
            ' Only P1's border is reset; if another item is currently highlighted, its border
            ' stays although the text area is cleared.
            P1.BorderStyle() = BorderStyle.None
            RichTextBox1.Text = ""
            ' The screen is cleared before the update, so if the update throws, CP1 already looks
            ' deselected while the stored Stts may still be yes.
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CL1'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same deselection for item 2, using CP2, P2 and ChkBoxName 'CL2'.
    ''' </summary>
    Private Sub CS2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CP2.Click
        Try
            CP2.Visible = False
            CP2.Checked = False
            lblHdng.Text = ""
            P2.BorderStyle() = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CL2'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same deselection for item 3, using CP3, P3 and ChkBoxName 'CL3'.
    ''' </summary>
    Private Sub CS3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CP3.Click
        Try
            CP3.Visible = False
            CP3.Checked = False
            lblHdng.Text = ""
            P3.BorderStyle() = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CL3'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same deselection for item 4, using CP4, P4 and ChkBoxName 'CL4'.
    ''' </summary>
    Private Sub CS4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CP4.Click
        Try
            CP4.Visible = False
            CP4.Checked = False
            lblHdng.Text = ""
            P4.BorderStyle() = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CL4'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same deselection for item 5, using CP5, P5 and ChkBoxName 'CL5'.
    ''' </summary>
    Private Sub CS5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CP5.Click
        Try
            CP5.Visible = False
            CP5.Checked = False
            lblHdng.Text = ""
            P5.BorderStyle() = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CL5'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same deselection for item 6, using CP6, P6 and ChkBoxName 'CL6'.
    ''' </summary>
    Private Sub CS6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CP6.Click
        Try
            CP6.Visible = False
            CP6.Checked = False
            lblHdng.Text = ""
            P6.BorderStyle() = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CL6'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same deselection for item 7, using CP7, P7 and ChkBoxName 'CL7'.
    ''' </summary>
    Private Sub CS7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CP7.Click
        Try
            CP7.Visible = False
            CP7.Checked = False
            lblHdng.Text = ""
            P7.BorderStyle() = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CL7'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same deselection for item 8, using CP8, P8 and ChkBoxName 'CL8'.
    ''' </summary>
    Private Sub CS8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CP8.Click
        Try
            CP8.Visible = False
            CP8.Checked = False
            lblHdng.Text = ""
            P8.BorderStyle() = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CL8'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
