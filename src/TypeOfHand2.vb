''' <summary>
''' Shows six pictures, Y9 to Y14, each paired with a check box, CY9 to CY14, and stores which ones
''' are selected in the Stts column of the PalmMaster table. On load, each check box is ticked and
''' shown only when its image row has Stts set. Clicking a picture marks its row selected, gives
''' only that picture a 3D border, and fills the heading and description from that row in the
''' language chosen on the PalmMaster form. Clicking a visible check box clears that row, hides the
''' box and empties the text. Close clears every Y row after confirmation, and Previous and Next
''' open sibling forms under the PalmMaster MDI parent; all queries go through executereader and are
''' read back from the shared MyReader.
''' </summary>
Public Class TypeOfHand2
    ''' <summary>
    ''' Returns to TypeOfHand1 inside the same MDI parent. No update runs here, so the stored
    ''' selections survive the move back.
    ''' </summary>
    Private Sub BtnPrv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrv.Click
        Try
            TypeOfHand1.MdiParent = PalmMaster
            TypeOfHand1.Show()
            TypeOfHand1.Focus()
            ' Closing comes last, so if showing TypeOfHand1 throws, this form stays open and the
            ' message box reports the error.
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub btnNxt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNxt.Click
        ' Unlike Previous, this leaves the current form open, so both forms remain MDI children of
        ' PalmMaster.
        Try
            MountOfVenus1.MdiParent = PalmMaster
            MountOfVenus1.Show()
            MountOfVenus1.Focus()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub TypeOfHand2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Rebuilds the check boxes from the database with one query per image name. Each
        ' executereader call replaces what MyReader reads, so each result must be read before the
        ' next query runs.
        Try
            ' A single matching row is enough, because Read returns True as soon as the first row
            ' is available. For example, one row with ImageName 'Y9' and Stts Yes ticks CY9.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='Y9'")
            If MyReader.Read = True Then
                CY9.Checked = True
                CY9.Visible = True
            Else
                ' An unselected box is hidden, so a visible check box is always a ticked one. The
                ' CY click handlers rely on this and only ever untick.
                CY9.Visible = False
                CY9.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='Y10'")
            If MyReader.Read = True Then
                CY10.Checked = True
                CY10.Visible = True
            Else
                CY10.Visible = False
                CY10.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='Y11'")
            If MyReader.Read = True Then
                CY11.Checked = True
                CY11.Visible = True
            Else
                CY11.Visible = False
                CY11.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='Y12'")
            If MyReader.Read = True Then
                CY12.Checked = True
                CY12.Visible = True
            Else
                CY12.Visible = False
                CY12.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='Y13'")
            If MyReader.Read = True Then
                CY13.Checked = True
                CY13.Visible = True
            Else
                CY13.Visible = False
                CY13.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='Y14'")
            If MyReader.Read = True Then
                CY14.Checked = True
                CY14.Visible = True
            Else
                CY14.Visible = False
                CY14.Checked = False
            End If
            ' Pinning both limits to the current size stops resizing. These lines share the Try
            ' with the queries, so a failing query skips them and leaves the form resizable, with
            ' the later check boxes in their designer state.
            Me.MaximumSize = Me.Size
            Me.MinimumSize = Me.Size
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    '  Move Mouse At Picture Title Check Box
    Private Sub PictureBox1_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Y9.MouseHover, y12.MouseHover
        ' The hand cursor marks the pictures as clickable. The three hover/leave pairs do the same
        ' work and differ only in which pictures they are wired to. The cast assumes every sender
        ' is a PictureBox, which holds for the events listed.
        CType(sender, PictureBox).Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox1_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Y9.MouseLeave, y12.MouseLeave
        CType(sender, PictureBox).Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox2_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles y13.MouseHover, Y10.MouseHover
        CType(sender, PictureBox).Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox2_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles y13.MouseLeave, Y10.MouseLeave
        CType(sender, PictureBox).Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox3_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles y14.MouseHover, Y11.MouseHover
        CType(sender, PictureBox).Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox3_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles y14.MouseLeave, Y11.MouseLeave
        CType(sender, PictureBox).Cursor = Cursors.Default
    End Sub
    ' Show Short Description Using Picture Box Click
    Public Sub P17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Y9.Click
        ' Selects Y9 and shows its text. The Y10 to Y14 handlers repeat these steps for their own
        ' picture, check box and row.
        Try
            ' The row is written only when the box is unticked, so a second click on the same
            ' picture reloads the text without another update. The update matches ChkBoxName
            ' 'CY9', while Load matches ImageName 'Y9', so both values must be on the same row for
            ' the tick to survive a reload.
            If CY9.Checked = False Then
                CY9.Checked = True
                CY9.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CY9'")
            End If
            ' Exactly one picture has the raised border. The other five are reset so the highlight
            ' follows the last picture clicked.
            Y9.BorderStyle = BorderStyle.Fixed3D
            Y10.BorderStyle = BorderStyle.None
            Y11.BorderStyle = BorderStyle.None
            y12.BorderStyle = BorderStyle.None
            y13.BorderStyle = BorderStyle.None
            y14.BorderStyle = BorderStyle.None
            ' Clearing first means that when no row has ImageName 'Y9', the heading and
            ' description stay empty instead of showing the previous picture's text.
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            ' This select must come after the update above, because both share MyReader. Reading
            ' before the select would see the update's result instead of the row.
            executereader("Select * From PalmMaster Where ImageName = 'Y9'")
            If MyReader.Read = True Then
                ' The language is read from the radio button on the PalmMaster form at click time,
                ' so a language change shows on the next picture click. The English heading gets "
                ' :-" appended; for example, Heading "Broad" shows as "Broad :-". The other branch
                ' shows HeadingH unchanged.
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
    Public Sub P18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Y10.Click
        ' Same steps as the Y9 handler, applied to Y10, CY10 and their row.
        Try
            If CY10.Checked = False Then
                CY10.Checked = True
                CY10.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CY10'")
            End If
            Y10.BorderStyle = BorderStyle.Fixed3D
            Y9.BorderStyle = BorderStyle.None
            Y11.BorderStyle = BorderStyle.None
            y12.BorderStyle = BorderStyle.None
            y13.BorderStyle = BorderStyle.None
            y14.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'Y10'")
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
    Public Sub P19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Y11.Click
        ' Same steps as the Y9 handler, applied to Y11, CY11 and their row.
        Try
            If CY11.Checked = False Then
                CY11.Checked = True
                CY11.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CY11'")
            End If
            Y11.BorderStyle = BorderStyle.Fixed3D
            Y10.BorderStyle = BorderStyle.None
            Y9.BorderStyle = BorderStyle.None
            y12.BorderStyle = BorderStyle.None
            y13.BorderStyle = BorderStyle.None
            y14.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'Y11'")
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
    ' Close Button Click Event Code
    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        ' Confirms before discarding the selections. A No answer leaves both the form and the
        ' database untouched.
        Try
            Dim answer As String
            answer = MsgBox("If You Close This Page, All Selected Type Of Hand Will Be Cancelled. Do You Wish To Exit This Page ?", MsgBoxStyle.YesNo)
            If answer = vbYes Then
                ' The LIKE pattern clears every row whose ImageName starts with Y, not only the
                ' six shown on this form.
                executereader("update PalmMaster Set Stts=No Where ImageName like 'Y%'")
                Me.Close()
            ElseIf answer = vbNo Then
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    'Sort Description and Image Previously
    Private Sub CJ9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CY9.Click
        ' Removes the Y9 selection. Because the box is visible only when ticked, a click always
        ' means deselect.
        Try
            CY9.Visible = False
            CY9.Checked = False
            ' The heading and description are cleared even if they currently show another
            ' picture's text. Only Y9's border is reset.
            lblHdng.Text = ""
            Y9.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            ' The update runs last, so the screen is already reset if the write fails. The row
            ' then keeps Stts set, and the next Load shows the box again.
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CY9'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub CJ10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CY10.Click
        ' Same steps as the CY9 handler, for CY10, Y10 and their row.
        Try
            CY10.Visible = False
            CY10.Checked = False
            lblHdng.Text = ""
            Y10.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CY10'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub CJ11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CY11.Click
        ' Same steps as the CY9 handler, for CY11, Y11 and their row.
        Try
            CY11.Visible = False
            CY11.Checked = False
            lblHdng.Text = ""
            Y11.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CY11'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ' Show Short Description Using PictureBox Click
    Public Sub y12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles y12.Click
        ' Same steps as the Y9 handler for Y12, including the single 3D border and the read after
        ' the update.
        Try
            If CY12.Checked = False Then
                CY12.Checked = True
                CY12.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CY12'")
            End If
            y12.BorderStyle = BorderStyle.Fixed3D
            y13.BorderStyle = BorderStyle.None
            y14.BorderStyle = BorderStyle.None
            Y9.BorderStyle = BorderStyle.None
            Y10.BorderStyle = BorderStyle.None
            Y11.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'Y12'")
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
    Public Sub y13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles y13.Click
        ' Same steps as the Y9 handler for Y13. The row must have ChkBoxName 'CY13' and ImageName
        ' 'Y13' for the selection to reload.
        Try
            If CY13.Checked = False Then
                CY13.Checked = True
                CY13.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CY13'")
            End If
            y13.BorderStyle = BorderStyle.Fixed3D
            y12.BorderStyle = BorderStyle.None
            Y9.BorderStyle = BorderStyle.None
            Y10.BorderStyle = BorderStyle.None
            Y11.BorderStyle = BorderStyle.None
            y14.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'Y13'")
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
    Public Sub y14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles y14.Click
        ' Same steps as the Y9 handler for Y14, with the language again read from PalmMaster at
        ' click time.
        Try
            If CY14.Checked = False Then
                CY14.Checked = True
                CY14.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CY14'")
            End If
            y14.BorderStyle = BorderStyle.Fixed3D
            y13.BorderStyle = BorderStyle.None
            Y9.BorderStyle = BorderStyle.None
            Y10.BorderStyle = BorderStyle.None
            Y11.BorderStyle = BorderStyle.None
            y12.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'Y14'")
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
    'SORT DESCRIPTION AND IMAGE PREVIOUSLY
    Private Sub CY12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CY12.Click
        ' Same steps as the CY9 handler, for CY12, y12 and their row.
        Try
            CY12.Visible = False
            CY12.Checked = False
            lblHdng.Text = ""
            y12.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CY12'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub CY13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CY13.Click
        ' Same steps as the CY9 handler, for CY13, y13 and their row.
        Try
            CY13.Visible = False
            CY13.Checked = False
            lblHdng.Text = ""
            y13.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CY13'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub CY14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CY14.Click
        ' Same steps as the CY9 handler, for CY14, y14 and their row. The screen is cleared before
        ' the database update runs.
        Try
            CY14.Visible = False
            CY14.Checked = False
            lblHdng.Text = ""
            y14.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CY14'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
