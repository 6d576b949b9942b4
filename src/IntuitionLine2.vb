''' <summary>
''' Lets the user pick two intuition-line images, I9 and I10, recording each pick in the PalmMaster
''' table's Stts column. Load restores the check boxes from rows whose Stts is Yes. Clicking an
''' image marks its row, shows its check box, raises its border and fills lblHdng and RichTextBox1
''' from that row in English or Hindi. Clicking a check box clears the pick and the text. Every
''' query goes through executereader, and results are read from the shared MyReader, so each read
''' must follow its own query.
''' </summary>
Public Class IntuitionLine2

    Private Sub BtnPrv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrv.Click
        Try
            ' MdiParent is set before Show so IntuitionLine1 opens as a child of PalmMaster; this
            ' form closes only after the other one has focus.
            IntuitionLine1.MdiParent = PalmMaster
            IntuitionLine1.Show()
            IntuitionLine1.Focus()
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnNxt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNxt.Click

    End Sub

    Private Sub IntuitionLine2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Read returns True when at least one selected row exists, so the check box is shown
            ' and ticked only for images picked earlier and not yet cleared.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='I9'")
            If MyReader.Read = True Then
                CI9.Checked = True
                CI9.Visible = True
            Else
                CI9.Visible = False
                CI9.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='I10'")
            If MyReader.Read = True Then
                CI10.Checked = True
                CI10.Visible = True
            Else
                CI10.Visible = False
                CI10.Checked = False
            End If
            ' Setting both limits to the current size stops the user resizing the form.
            Me.MaximumSize = Me.Size
            Me.MinimumSize = Me.Size
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub PictureBox1_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles I9.MouseHover
        I9.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles I9.MouseLeave
        I9.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox2_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles I10.MouseHover
        I10.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles I10.MouseLeave
        I10.Cursor = Cursors.Default
    End Sub

    Public Sub P17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles I9.Click
        Try
            ' The update runs only on the first click; repeat clicks just redisplay the text.
            If CI9.Checked = False Then
                CI9.Checked = True
                CI9.Visible = True
                ' The select below finds the row by ImageName 'I9', while this update matches
                ' ChkBoxName 'CI9', so the saved state survives a reload only if both columns name
                ' the same row.
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CI9'")
            End If
            I9.BorderStyle = BorderStyle.Fixed3D
            I10.BorderStyle = BorderStyle.None
            ' Both boxes are cleared first, so they stay blank when no row matches.
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'I9'")
            If MyReader.Read = True Then
                ' The language is read from PalmMaster's rbEnglish on each click, so a language
                ' change shows on the next image click. English headings get " :-" appended; Hindi
                ' headings are shown as stored.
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

    Public Sub P18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles I10.Click
        Try
            If CI10.Checked = False Then
                CI10.Checked = True
                CI10.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CI10'")
            End If
            I10.BorderStyle = BorderStyle.Fixed3D
            I9.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            ' The same steps as the I9 handler, with the roles of I9 and I10 swapped.
            executereader("Select * From PalmMaster Where ImageName = 'I10'")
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

    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        Dim answer As String
        Try
            answer = MsgBox("If You Close This Page, All Selected Intuition Lines Will Be Cancelled. Do You Wish To Exit This Page ?", MsgBoxStyle.YesNo)
            If answer = vbYes Then
                ' LIKE 'I%' resets every row whose ImageName starts with I, including I9, I10 and
                ' any other such rows, not only this form's two.
                executereader("update PalmMaster Set Stts=No Where ImageName like 'I%'")
                Me.Close()
            ElseIf answer = vbNo Then
                ' Answering No leaves the form open and the stored picks unchanged.
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub CI9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CI9.Click
        Try
            ' The box is hidden as well as unticked, so it reappears only when its image is
            ' clicked again.
            CI9.Visible = False
            CI9.Checked = False
            lblHdng.Text = ""
            I9.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            ' Clears the pick in the table, so the next Load shows the box hidden.
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CI9'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub CI10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CI10.Click
        Try
            CI10.Visible = False
            CI10.Checked = False
            lblHdng.Text = ""
            I10.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            ' Same as CI9, for the I10 row.
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CI10'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
