''' <summary>
''' A form for picking special signs from eight clickable images, L41 to L48, where each pick is
''' stored as the Stts flag of its row in the PalmMaster table. Load shows each image's checkbox,
''' checked, only when that row is flagged. Clicking an image sets its flag, outlines that image
''' alone and shows its heading and description in English or Hindi, as chosen by the rbEnglish
''' button on the PalmMaster form. Clicking a visible checkbox clears that flag again, and the close
''' button, after a Yes answer, clears the flag of every row whose ImageName starts with L. All
''' database work goes through executereader, and each handler reads MyReader right after the call,
''' so it depends on that shared reader holding the latest query's result.
''' </summary>
Public Class SpecialSign6

    ''' <summary>
    ''' Returns to SpecialSign5 as a child window of the PalmMaster form and closes this one without
    ''' touching any Stts flag, so the choices made here stay in the table and Load restores them if
    ''' this form is opened again.
    ''' </summary>
    Private Sub BtnPrv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrv.Click
        Try
            SpecialSign5.MdiParent = PalmMaster
            SpecialSign5.Show()
            SpecialSign5.Focus()
            Me.Close()
        Catch ex As Exception
            ' Steps that already ran stay done, so if showing SpecialSign5 fails this form is not
            ' closed.
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnNxt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNxt.Click

    End Sub

    ''' <summary>
    ''' Rebuilds the checkbox state from the table one image at a time, and Read returning True
    ''' means at least one flagged row exists for that image. For example, if only the L43 row has
    ''' Stts = Yes, CL43 ends checked and visible and the other seven end hidden and unchecked.
    ''' </summary>
    Private Sub SpecialSign6_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Each call replaces what MyReader holds, so every Read must come directly after its
            ' own query; reading after a later query would test the wrong image.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='L41'")
            If MyReader.Read Then
                CL41.Checked = True
                CL41.Visible = True
            Else
                CL41.Visible = False
                CL41.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='L42'")
            If MyReader.Read Then
                CL42.Checked = True
                CL42.Visible = True
            Else
                CL42.Visible = False
                CL42.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='L43'")
            If MyReader.Read Then
                CL43.Checked = True
                CL43.Visible = True
            Else
                CL43.Visible = False
                CL43.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='L44'")
            If MyReader.Read Then
                CL44.Checked = True
                CL44.Visible = True
            Else
                CL44.Visible = False
                CL44.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='L45'")
            If MyReader.Read Then
                CL45.Checked = True
                CL45.Visible = True
            Else
                CL45.Visible = False
                CL45.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='L46'")
            If MyReader.Read Then
                CL46.Checked = True
                CL46.Visible = True
            Else
                CL46.Visible = False
                CL46.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='L47'")
            If MyReader.Read Then
                CL47.Checked = True
                CL47.Visible = True
            Else
                CL47.Visible = False
                CL47.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='L48'")
            If MyReader.Read Then
                CL48.Checked = True
                CL48.Visible = True
            Else
                CL48.Visible = False
                CL48.Checked = False
            End If
            ' Making both limits equal to the current size locks it, so a form loaded at 800 by
            ' 600 can neither grow nor shrink. These lines run last, so an exception in any query
            ' above skips them and leaves the form resizable.
            Me.MaximumSize = Me.Size
            Me.MinimumSize = Me.Size
        Catch ex As Exception
            ' An error stops the remaining checks, so the images after the failing query keep
            ' whatever checkbox state they had before Load ran.
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' MouseHover fires only after the pointer rests on the image for a moment, so the hand cursor
    ''' appears with a short delay rather than on entry. The matching MouseLeave handler puts the
    ''' default cursor back, and the other seven images repeat this pair.
    ''' </summary>
    Private Sub PictureBox1_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L41.MouseHover
        L41.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox1_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L41.MouseLeave
        L41.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox2_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L42.MouseHover
        L42.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox2_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L42.MouseLeave
        L42.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox3_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L43.MouseHover
        L43.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox3_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L43.MouseLeave
        L43.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox7_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L44.MouseHover
        L44.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox7_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L44.MouseLeave
        L44.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox4_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L45.MouseHover
        L45.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox4_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L45.MouseLeave
        L45.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox8_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L46.MouseHover
        L46.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox8_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L46.MouseLeave
        L46.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox5_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L47.MouseHover
        L47.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox5_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L47.MouseLeave
        L47.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox6_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L48.MouseHover
        L48.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox6_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L48.MouseLeave
        L48.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Selects image L41: marks it chosen if it is not chosen yet, outlines it as the only selected
    ''' image, then shows its text. Setting Checked in code raises CheckedChanged but not Click, so
    ''' the CL41 click handler, which withdraws the choice, does not run here.
    ''' </summary>
    Sub P17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L41.Click
        Try
            ' The update runs only when the box is unchecked, so clicking an already chosen image
            ' just shows its text again and sends no further write.
            If CL41.Checked = False Then
                CL41.Checked = True
                CL41.Visible = True
                ' This update matches on ChkBoxName while Load matches on ImageName, so the two
                ' refer to the same row only when that row's ChkBoxName is 'CL41' and its
                ' ImageName is 'L41'.
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CL41'")
            End If
            ' At most one image carries the sunken Fixed3D border at a time. Each click handler
            ' sets its own border and resets the other seven, which marks whose description is on
            ' screen.
            L41.BorderStyle = BorderStyle.Fixed3D
            L42.BorderStyle = BorderStyle.None
            L43.BorderStyle = BorderStyle.None
            L44.BorderStyle = BorderStyle.None
            L45.BorderStyle = BorderStyle.None
            L46.BorderStyle = BorderStyle.None
            L47.BorderStyle = BorderStyle.None
            L48.BorderStyle = BorderStyle.None
            ' Clearing first means that if no L41 row is found, or reading it fails, the heading
            ' and text stay blank rather than showing the image clicked before.
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'L41'")
            If MyReader.Read = True Then
                ' The language is read from the PalmMaster form at click time, so changing the
                ' radio button there affects the next click, not text already shown. English uses
                ' Heading and Desc and appends ' :-' to the heading, so a heading 'Star' shows as
                ' 'Star :-'. Hindi uses HeadingH and DescH with no suffix.
                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish
                    RichTextBox1.Font = fntEnglish
                    lblHdng.Text = MyReader.Item("Heading") & " :-"
                    ' Item returns an Object that is converted to String on assignment, so a null
                    ' Desc value fails that conversion and is reported by the Catch below.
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
    ''' Same flow as the L41 handler, applied to image L42, checkbox CL42 and the L42 row.
    ''' </summary>
    Sub P18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L42.Click
        Try
            If CL42.Checked = False Then
                CL42.Checked = True
                CL42.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CL42'")
            End If
            L42.BorderStyle = BorderStyle.Fixed3D
            L41.BorderStyle = BorderStyle.None
            L43.BorderStyle = BorderStyle.None
            L44.BorderStyle = BorderStyle.None
            L45.BorderStyle = BorderStyle.None
            L46.BorderStyle = BorderStyle.None
            L47.BorderStyle = BorderStyle.None
            L48.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'L42'")
            ' Without a matching row nothing is shown, but CL42 stays checked and its border stays
            ' set.
            If MyReader.Read = True Then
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
    ''' Same flow for image L43. The reset lines below are listed in a different order, and since
    ''' none depends on another, the order does not change the result.
    ''' </summary>
    Sub P19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L43.Click
        Try
            If CL43.Checked = False Then
                CL43.Checked = True
                CL43.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CL43'")
            End If
            L43.BorderStyle = BorderStyle.Fixed3D
            L42.BorderStyle = BorderStyle.None
            L41.BorderStyle = BorderStyle.None
            L44.BorderStyle = BorderStyle.None
            L45.BorderStyle = BorderStyle.None
            L46.BorderStyle = BorderStyle.None
            L47.BorderStyle = BorderStyle.None
            L48.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'L43'")
            If MyReader.Read = True Then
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
    ''' Same flow for image L44, its checkbox CL44 and the L44 row. If the update fails, the Catch
    ''' reports it and the border and text steps below are skipped, although CL44 has already been
    ''' checked on screen.
    ''' </summary>
    Sub P20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L44.Click
        Try
            If CL44.Checked = False Then
                CL44.Checked = True
                CL44.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CL44'")
            End If
            L44.BorderStyle = BorderStyle.Fixed3D
            L42.BorderStyle = BorderStyle.None
            L43.BorderStyle = BorderStyle.None
            L41.BorderStyle = BorderStyle.None
            L45.BorderStyle = BorderStyle.None
            L46.BorderStyle = BorderStyle.None
            L47.BorderStyle = BorderStyle.None
            L48.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'L44'")
            If MyReader.Read = True Then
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
    ''' Same flow for image L45. Every handler of this kind must reset all seven other borders;
    ''' leaving one out would let two images look selected at once.
    ''' </summary>
    Sub P21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L45.Click
        Try
            If CL45.Checked = False Then
                CL45.Checked = True
                CL45.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CL45'")
            End If
            L45.BorderStyle = BorderStyle.Fixed3D
            L42.BorderStyle = BorderStyle.None
            L43.BorderStyle = BorderStyle.None
            L44.BorderStyle = BorderStyle.None
            L41.BorderStyle = BorderStyle.None
            L46.BorderStyle = BorderStyle.None
            L47.BorderStyle = BorderStyle.None
            L48.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'L45'")
            If MyReader.Read = True Then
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
    ''' Same flow for image L46, with CL46 and the L46 row.
    ''' </summary>
    Sub P22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L46.Click
        Try
            If CL46.Checked = False Then
                CL46.Checked = True
                CL46.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CL46'")
            End If
            L46.BorderStyle = BorderStyle.Fixed3D
            L42.BorderStyle = BorderStyle.None
            L43.BorderStyle = BorderStyle.None
            L44.BorderStyle = BorderStyle.None
            L45.BorderStyle = BorderStyle.None
            L41.BorderStyle = BorderStyle.None
            L47.BorderStyle = BorderStyle.None
            L48.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'L46'")
            If MyReader.Read = True Then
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
    ''' Same flow for image L47, with CL47 and the L47 row.
    ''' </summary>
    Sub P23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L47.Click
        Try
            If CL47.Checked = False Then
                CL47.Checked = True
                CL47.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CL47'")
            End If
            L47.BorderStyle = BorderStyle.Fixed3D
            L42.BorderStyle = BorderStyle.None
            L43.BorderStyle = BorderStyle.None
            L44.BorderStyle = BorderStyle.None
            L45.BorderStyle = BorderStyle.None
            L46.BorderStyle = BorderStyle.None
            L41.BorderStyle = BorderStyle.None
            L48.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'L47'")
            If MyReader.Read = True Then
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
    ''' Same flow for image L48, the last of the eight selection handlers, with CL48 and the L48
    ''' row.
    ''' </summary>
    Sub P24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L48.Click
        Try
            If CL48.Checked = False Then
                CL48.Checked = True
                CL48.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CL48'")
            End If
            L48.BorderStyle = BorderStyle.Fixed3D
            L42.BorderStyle = BorderStyle.None
            L43.BorderStyle = BorderStyle.None
            L44.BorderStyle = BorderStyle.None
            L45.BorderStyle = BorderStyle.None
            L46.BorderStyle = BorderStyle.None
            L47.BorderStyle = BorderStyle.None
            L41.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'L48'")
            If MyReader.Read = True Then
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
    ''' Asks before leaving, because closing through this button clears the choices. On Yes, every
    ''' row whose ImageName begins with L gets Stts set to No, which covers L41 to L48 and any other
    ''' row with such a name, and only then does the form close.
    ''' </summary>
    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        Try
            Dim answer As String
            answer = MsgBox("If You Close This Page, All Selected Special Sign Will Be Cancelled. Do You Wish To Exit This Page ?", MsgBoxStyle.YesNo)
            ' The result passes through the String answer, so each comparison converts it back
            ' to a number. Only Yes changes anything.
            If answer = vbYes Then
                ' If this update throws, the Catch reports it and Close is skipped, so the form
                ' stays open with its checkboxes unchanged.
                executereader("update PalmMaster Set Stts=No Where ImageName like 'L%'")
                Me.Close()
            ElseIf answer = vbNo Then
                ' No leaves both the table and the form as they are, and so does any other result.
                Exit Sub
            Else
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Withdraws the choice of L41: the box is hidden and unchecked, the border is removed, the
    ''' text is cleared and the flag is set to No. The click itself toggles Checked before this
    ''' runs, so setting False here keeps the box unchecked whatever that toggle did.
    ''' </summary>
    Private Sub CS41_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CL41.Click
        Try
            CL41.Visible = False
            CL41.Checked = False
            lblHdng.Text = ""
            ' Heading and text are cleared even if another image's description is showing, while
            ' only L41's border is reset. So withdrawing CL41 while L43 is outlined leaves L43
            ' outlined with empty text.
            L41.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            ' Load shows a checkbox only for a flagged row, so once this update succeeds the box
            ' stays hidden on later loads until L41 is clicked again.
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CL41'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same withdrawal for CL42, image L42 and the row whose ChkBoxName is 'CL42'.
    ''' </summary>
    Private Sub CS42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CL42.Click
        Try
            CL42.Visible = False
            CL42.Checked = False
            lblHdng.Text = ""
            L42.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CL42'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same withdrawal for CL43 and image L43.
    ''' </summary>
    Private Sub CS43_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CL43.Click
        Try
            CL43.Visible = False
            CL43.Checked = False
            lblHdng.Text = ""
            L43.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CL43'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same withdrawal for CL44 and image L44. The on-screen changes come before the update, so if
    ''' the update fails the box is already hidden while the row stays flagged until the next Load
    ''' shows it again.
    ''' </summary>
    Private Sub CS44_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CL44.Click
        Try
            CL44.Visible = False
            CL44.Checked = False
            lblHdng.Text = ""
            L44.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CL44'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same withdrawal for CL45 and image L45.
    ''' </summary>
    Private Sub CS45_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CL45.Click
        Try
            CL45.Visible = False
            CL45.Checked = False
            lblHdng.Text = ""
            L45.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CL45'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same withdrawal for CL46 and image L46.
    ''' </summary>
    Private Sub CS46_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CL46.Click
        Try
            CL46.Visible = False
            CL46.Checked = False
            lblHdng.Text = ""
            L46.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CL46'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same withdrawal for CL47 and image L47.
    ''' </summary>
    Private Sub CS47_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CL47.Click
        Try
            CL47.Visible = False
            CL47.Checked = False
            lblHdng.Text = ""
            L47.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CL47'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same withdrawal for CL48 and image L48, the last of the eight checkbox handlers. Like the
    ''' others, it matches the row by ChkBoxName.
    ''' </summary>
    Private Sub CS48_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CL48.Click
        Try
            CL48.Visible = False
            CL48.Checked = False
            lblHdng.Text = ""
            L48.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CL48'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
