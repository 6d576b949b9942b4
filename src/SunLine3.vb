''' <summary>
''' A wizard page that lets the user pick sun-line images S17 to S24 and keeps each pick in the Stts
''' column of the PalmMaster table. On load, each image's row decides whether its paired checkbox
''' (CS17 to CS24) shows as selected. Clicking an image marks it selected, highlights it and shows
''' its heading and description in English or Hindi. Clicking a visible checkbox deselects that
''' image. All database work goes through the shared executereader call and MyReader, so each Read
''' must come right after its own query.
''' </summary>
Public Class SunLine3
    ''' <summary>
    ''' Goes back to SunLine2. The Stts values written on this page are left in the table, because
    ''' only BtnClose resets them.
    ''' </summary>
    Private Sub BtnPrv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrv.Click
        Try
            ' Setting MdiParent before Show makes SunLine2 open inside the PalmMaster window
            ' rather than as a separate top-level window.
            SunLine2.MdiParent = PalmMaster
            SunLine2.Show()
            SunLine2.Focus()
            ' This form closes only after the other page has been shown. If Show or Focus throws,
            ' the catch leaves this page open and shows the message.
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Moves forward to SunLine4 the same way BtnPrv moves back. The selections stay stored in the
    ''' table for later pages.
    ''' </summary>
    Private Sub btnNxt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNxt.Click
        Try
            ' MdiParent is assigned before Show for the same reason as in BtnPrv.
            SunLine4.MdiParent = PalmMaster
            SunLine4.Show()
            SunLine4.Focus()
            Me.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the checkbox state from the database with one existence query per image, then fixes
    ''' the window size. A checkbox ends up either checked and visible or unchecked and hidden, so a
    ''' hidden box always means the image is not selected.
    ''' </summary>
    Private Sub SunLine3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Example: if the row with ImageName 'S17' has Stts = Yes, the query returns a row,
            ' Read gives True, and CS17 is shown ticked. With no such row, CS17 is hidden and
            ' cleared. The ID value itself is never used; only whether a row exists matters.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='S17'")
            If MyReader.Read = True Then
                CS17.Checked = True
                CS17.Visible = True
            Else
                CS17.Visible = False
                CS17.Checked = False
            End If

            ' The same check as for S17, applied to S18. The seven checks below differ only in the
            ' image and checkbox numbers.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='S18'")
            If MyReader.Read = True Then
                CS18.Checked = True
                CS18.Visible = True
            Else
                CS18.Visible = False
                CS18.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='S19'")
            If MyReader.Read = True Then
                CS19.Checked = True
                CS19.Visible = True
            Else
                CS19.Visible = False
                CS19.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='S20'")
            If MyReader.Read = True Then
                CS20.Checked = True
                CS20.Visible = True
            Else
                CS20.Visible = False
                CS20.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='S21'")
            If MyReader.Read = True Then
                CS21.Checked = True
                CS21.Visible = True
            Else
                CS21.Visible = False
                CS21.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='S22'")
            If MyReader.Read = True Then
                CS22.Checked = True
                CS22.Visible = True
            Else
                CS22.Visible = False
                CS22.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='S23'")
            If MyReader.Read = True Then
                CS23.Checked = True
                CS23.Visible = True
            Else
                CS23.Visible = False
                CS23.Checked = False
            End If

            ' S24 is the last image on this page. Any image added here needs its own query and
            ' checkbox pair in this sequence.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='S24'")
            If MyReader.Read = True Then
                CS24.Checked = True
                CS24.Visible = True
            Else
                CS24.Visible = False
                CS24.Checked = False
            End If
            ' Setting both MaximumSize and MinimumSize to the current size stops the user from
            ' resizing the form. This runs only if every query above succeeded.
            Me.MaximumSize = Me.Size
            Me.MinimumSize = Me.Size
        Catch ex As Exception
            ' One failing query skips all later checks and the size lock. For example, if the S20
            ' query throws, CS20 to CS24 keep their designer state.
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Each hover/leave pair switches the cursor to a hand over a clickable image and back to the
    ''' default. The Handles clause, not the PictureBox number in the method name, picks the image,
    ''' so PictureBox7 handles S20.
    ''' </summary>
    Private Sub PictureBox1_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles S17.MouseHover
        S17.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles S17.MouseLeave
        S17.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox2_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles S18.MouseHover
        S18.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles S18.MouseLeave
        S18.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox3_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles S19.MouseHover
        S19.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles S19.MouseLeave
        S19.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox7_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles S20.MouseHover
        S20.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox7_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles S20.MouseLeave
        S20.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox4_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles S21.MouseHover
        S21.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles S21.MouseLeave
        S21.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox8_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles S22.MouseHover
        S22.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox8_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles S22.MouseLeave
        S22.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox5_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles S23.MouseHover
        S23.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox5_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles S23.MouseLeave
        S23.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox6_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles S24.MouseHover
        S24.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox6_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles S24.MouseLeave
        S24.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Selects S17 and displays its text. It first marks the row selected if needed, then moves the
    ''' 3D border to S17, then fills the heading and description from that row.
    ''' </summary>
    Public Sub P17_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles S17.Click
        Try
            ' The update runs only when the box is unchecked, so clicking an already selected
            ' image writes nothing to the database.
            If CS17.Checked = False Then
                CS17.Checked = True
                CS17.Visible = True
                ' The update finds the row by ChkBoxName, but the load reads it back by ImageName.
                ' Both columns must sit on the same row for a selection to survive reopening the
                ' page.
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CS17'")
            End If
            ' Exactly one image has the Fixed3D border after a click, because every other image is
            ' reset to None here.
            S17.BorderStyle = BorderStyle.Fixed3D
            S18.BorderStyle = BorderStyle.None
            S19.BorderStyle = BorderStyle.None
            S20.BorderStyle = BorderStyle.None
            S21.BorderStyle = BorderStyle.None
            S22.BorderStyle = BorderStyle.None
            S23.BorderStyle = BorderStyle.None
            S24.BorderStyle = BorderStyle.None
            ' Clearing the text first means the panel stays blank if no row matches ImageName
            ' 'S17'.
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            Call executereader("Select * From PalmMaster Where ImageName = 'S17'")
            ' Only the first matching row is read. Any duplicate rows for the same ImageName are
            ' ignored.
            If MyReader.Read = True Then
                ' The language radio button on the PalmMaster form is read on each click. This
                ' choice picks both the font and the column pair: Heading/Desc or HeadingH/DescH.
                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish
                    RichTextBox1.Font = fntEnglish
                    ' Only the English heading gets the " :-" suffix. A Heading of "Sun Line"
                    ' displays as "Sun Line :-", while HeadingH is shown unchanged.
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
    ''' The same select-and-display steps as P17_Click, for S18, CS18 and the row with ImageName
    ''' 'S18'.
    ''' </summary>
    Public Sub P18_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles S18.Click
        Try
            If CS18.Checked = False Then
                CS18.Checked = True
                CS18.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CS18'")
            End If
            S18.BorderStyle = BorderStyle.Fixed3D
            S17.BorderStyle = BorderStyle.None
            S19.BorderStyle = BorderStyle.None
            S20.BorderStyle = BorderStyle.None
            S21.BorderStyle = BorderStyle.None
            S22.BorderStyle = BorderStyle.None
            S23.BorderStyle = BorderStyle.None
            S24.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            Call executereader("Select * From PalmMaster Where ImageName = 'S18'")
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
    ''' The same steps as P17_Click, for S19. Only the border-reset order differs, which has no
    ''' effect.
    ''' </summary>
    Public Sub P19_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles S19.Click
        Try
            If CS19.Checked = False Then
                CS19.Checked = True
                CS19.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CS19'")
            End If
            S19.BorderStyle = BorderStyle.Fixed3D
            S18.BorderStyle = BorderStyle.None
            S17.BorderStyle = BorderStyle.None
            S20.BorderStyle = BorderStyle.None
            S21.BorderStyle = BorderStyle.None
            S22.BorderStyle = BorderStyle.None
            S23.BorderStyle = BorderStyle.None
            S24.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            Call executereader("Select * From PalmMaster Where ImageName = 'S19'")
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
    ''' The same steps as P17_Click, for S20 and CS20.
    ''' </summary>
    Public Sub P20_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles S20.Click
        Try
            If CS20.Checked = False Then
                CS20.Checked = True
                CS20.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CS20'")
            End If
            S20.BorderStyle = BorderStyle.Fixed3D
            S18.BorderStyle = BorderStyle.None
            S19.BorderStyle = BorderStyle.None
            S17.BorderStyle = BorderStyle.None
            S21.BorderStyle = BorderStyle.None
            S22.BorderStyle = BorderStyle.None
            S23.BorderStyle = BorderStyle.None
            S24.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            Call executereader("Select * From PalmMaster Where ImageName = 'S20'")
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
    ''' The same steps as P17_Click, for S21 and CS21.
    ''' </summary>
    Public Sub P21_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles S21.Click
        Try
            If CS21.Checked = False Then
                CS21.Checked = True
                CS21.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CS21'")
            End If
            S21.BorderStyle = BorderStyle.Fixed3D
            S18.BorderStyle = BorderStyle.None
            S19.BorderStyle = BorderStyle.None
            S20.BorderStyle = BorderStyle.None
            S17.BorderStyle = BorderStyle.None
            S22.BorderStyle = BorderStyle.None
            S23.BorderStyle = BorderStyle.None
            S24.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            Call executereader("Select * From PalmMaster Where ImageName = 'S21'")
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
    ''' The same steps as P17_Click, for S22 and CS22.
    ''' </summary>
    Public Sub P22_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles S22.Click
        Try
            If CS22.Checked = False Then
                CS22.Checked = True
                CS22.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CS22'")
            End If
            S22.BorderStyle = BorderStyle.Fixed3D
            S18.BorderStyle = BorderStyle.None
            S19.BorderStyle = BorderStyle.None
            S20.BorderStyle = BorderStyle.None
            S21.BorderStyle = BorderStyle.None
            S17.BorderStyle = BorderStyle.None
            S23.BorderStyle = BorderStyle.None
            S24.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            Call executereader("Select * From PalmMaster Where ImageName = 'S22'")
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
    ''' The same steps as P17_Click, for S23 and CS23.
    ''' </summary>
    Public Sub P23_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles S23.Click
        Try
            If CS23.Checked = False Then
                CS23.Checked = True
                CS23.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CS23'")
            End If
            S23.BorderStyle = BorderStyle.Fixed3D
            S18.BorderStyle = BorderStyle.None
            S19.BorderStyle = BorderStyle.None
            S20.BorderStyle = BorderStyle.None
            S21.BorderStyle = BorderStyle.None
            S22.BorderStyle = BorderStyle.None
            S17.BorderStyle = BorderStyle.None
            S24.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            Call executereader("Select * From PalmMaster Where ImageName = 'S23'")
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
    ''' The same steps as P17_Click, for S24 and CS24.
    ''' </summary>
    Public Sub P24_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles S24.Click
        Try
            If CS24.Checked = False Then
                CS24.Checked = True
                CS24.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CS24'")
            End If
            S24.BorderStyle = BorderStyle.Fixed3D
            S18.BorderStyle = BorderStyle.None
            S19.BorderStyle = BorderStyle.None
            S20.BorderStyle = BorderStyle.None
            S21.BorderStyle = BorderStyle.None
            S22.BorderStyle = BorderStyle.None
            S23.BorderStyle = BorderStyle.None
            S17.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            Call executereader("Select * From PalmMaster Where ImageName = 'S24'")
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
    ''' Closes the page only after the user confirms. Confirming first clears the stored sun-line
    ''' selections.
    ''' </summary>
    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        Try
            ' The YesNo style offers only two answers. The result is compared against vbYes and
            ' vbNo below.
            Dim answer As String = MsgBox("If You Close This Page, All Selected Sun Lines Will Be Cancelled. Do You Wish To Exit This Page ?", MsgBoxStyle.YesNo)
            If answer = vbYes Then
                ' LIKE 'S%' resets every row whose ImageName starts with S, not only S17 to S24.
                ' Rows that belong to other sun-line pages are cleared as well.
                executereader("update PalmMaster Set Stts=No Where ImageName like 'S%'")
                Me.Close()
            ElseIf answer = vbNo Then
                ' Answering No leaves both the form and the table unchanged.
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Deselects S17: hides and clears its checkbox, removes the S17 border, and writes Stts = No.
    ''' The box is only visible while checked, so this is the only way to undo a pick from this
    ''' page.
    ''' </summary>
    Private Sub CS17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CS17.Click
        Try
            CS17.Visible = False
            CS17.Checked = False
            ' The heading and description are shared by all images. They are cleared even if
            ' another image's text was being shown.
            lblHdng.Text = ""
            S17.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            ' The database write comes after the screen changes. If it throws, CS17 looks
            ' deselected but the row keeps Stts = Yes until the next load shows it again.
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CS17'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The same deselect steps as CS17_Click, for CS18, S18 and ChkBoxName 'CS18'.
    ''' </summary>
    Private Sub CS18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CS18.Click
        Try
            CS18.Visible = False
            CS18.Checked = False
            lblHdng.Text = ""
            S18.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CS18'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The same deselect steps as CS17_Click, for CS19 and S19.
    ''' </summary>
    Private Sub CS19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CS19.Click
        Try
            CS19.Visible = False
            CS19.Checked = False
            lblHdng.Text = ""
            S19.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CS19'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The same deselect steps as CS17_Click, for CS20 and S20.
    ''' </summary>
    Private Sub CS20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CS20.Click
        Try
            CS20.Visible = False
            CS20.Checked = False
            lblHdng.Text = ""
            S20.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CS20'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The same deselect steps as CS17_Click, for CS21 and S21.
    ''' </summary>
    Private Sub CS21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CS21.Click
        Try
            CS21.Visible = False
            CS21.Checked = False
            lblHdng.Text = ""
            S21.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CS21'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The same deselect steps as CS17_Click, for CS22 and S22.
    ''' </summary>
    Private Sub CS22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CS22.Click
        Try
            CS22.Visible = False
            CS22.Checked = False
            lblHdng.Text = ""
            S22.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CS22'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The same deselect steps as CS17_Click, for CS23 and S23.
    ''' </summary>
    Private Sub CS23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CS23.Click
        Try
            CS23.Visible = False
            CS23.Checked = False
            lblHdng.Text = ""
            S23.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CS23'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The same deselect steps as CS17_Click, for CS24 and S24, the last pair on this page.
    ''' </summary>
    Private Sub CS24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CS24.Click
        Try
            CS24.Visible = False
            CS24.Checked = False
            lblHdng.Text = ""
            S24.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CS24'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
