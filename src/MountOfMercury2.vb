' Lets the user pick among four images (B9 to B12), each paired with a checkbox (CB9 to CB12) that
' is shown only while its image is selected, and keeps that selection in the Stts column of the
' PalmMaster table. Load restores the checkboxes from the table; clicking an image marks it
' selected, highlights it and shows its heading and description in English or Hindi; clicking a
' visible checkbox deselects it. Every query goes through executereader and its rows are read from
' MyReader, so each handler relies on that shared reader holding the latest query's result.
' Previous and Next move between sibling pages inside the PalmMaster MDI parent, and Close can
' clear the selections.
Imports System.Data.OleDb

Public Class MountOfMercury2
    ''' <summary>
    ''' Shows the previous page in the same MDI parent before closing this one; Stts values in the
    ''' table are not touched, so the selections survive the move.
    ''' </summary>
    Private Sub BtnPrv_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnPrv.Click
        Try
            MountOfMercury1.MdiParent = PalmMaster
            MountOfMercury1.Show()
            MountOfMercury1.Focus()
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Opens the next page as a sibling MDI child; unlike the Previous button, this form is left
    ''' open behind it.
    ''' </summary>
    Private Sub btnNxt_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnNxt.Click
        Try
            MountOfUpperMars1.MdiParent = PalmMaster
            MountOfUpperMars1.Show()
            MountOfUpperMars1.Focus()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Rebuilds each checkbox from the table so a reopened page shows earlier choices. For example,
    ''' a row with ImageName 'B9' and Stts Yes makes CB9 checked and visible, and no such row hides
    ''' and unchecks it.
    ''' </summary>
    Private Sub MountOfMercury2_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='B9'")
            ' Read returning True only shows that at least one matching row exists; the ID it
            ' returns is never used.
            If MyReader.Read = True Then
                CB9.Checked = True
                CB9.Visible = True
            Else
                CB9.Visible = False
                CB9.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='B10'")
            If MyReader.Read = True Then
                CB10.Checked = True
                CB10.Visible = True
            Else
                CB10.Visible = False
                CB10.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='B11'")
            If MyReader.Read = True Then
                CB11.Checked = True
                CB11.Visible = True
            Else
                CB11.Visible = False
                CB11.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='B12'")
            If MyReader.Read = True Then
                CB12.Checked = True
                CB12.Visible = True
            Else
                CB12.Visible = False
                CB12.Checked = False
            End If
            ' Pinning both limits to the current size stops the user from resizing the form. If
            ' any query above throws, the catch skips these two lines and the size stays unpinned.
            Me.MaximumSize = Me.Size
            Me.MinimumSize = Me.Size
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Each hover and leave pair gives its image a hand cursor while the pointer is over it, so the
    ''' image reads as clickable.
    ''' </summary>
    Private Sub PictureBox1_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles B9.MouseHover
        B9.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles B9.MouseLeave
        B9.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox2_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles B10.MouseHover
        B10.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles B10.MouseLeave
        B10.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox3_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles B11.MouseHover
        B11.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles B11.MouseLeave
        B11.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox7_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles B12.MouseHover
        B12.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox7_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles B12.MouseLeave
        B12.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Clicking image B9 selects it, highlights it and shows its text. The Stts update runs only on
    ''' first selection; when CB9 is already checked, the update is skipped and only the text is
    ''' refreshed.
    ''' </summary>
    Public Sub P17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B9.Click
        Try
            If CB9.Checked = False Then
                CB9.Checked = True
                CB9.Visible = True
                ' This update matches on ChkBoxName while Load matches on ImageName. A selection
                ' is therefore restored only if the same row holds both ChkBoxName 'CB9' and
                ' ImageName 'B9'.
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CB9'")
            End If
            ' Exactly one image carries the 3D border, marking whose text is on screen; the other
            ' three are reset to no border.
            B9.BorderStyle = BorderStyle.Fixed3D
            B10.BorderStyle = BorderStyle.None
            B11.BorderStyle = BorderStyle.None
            B12.BorderStyle = BorderStyle.None
            ' Clearing first means that if no row matches, the panel stays blank instead of still
            ' showing the previous image's text.
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'B9'")
            If MyReader.Read Then
                ' The radio button on the parent form picks the column pair: Heading and Desc with
                ' the English font, or HeadingH and DescH with the Hindi font. Only the English
                ' heading gets the " :-" suffix.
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
    ''' Same steps as the B9 handler, applied to B10 and CB10, with the other three images losing
    ''' their border.
    ''' </summary>
    Public Sub P18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B10.Click
        Try
            If CB10.Checked = False Then
                CB10.Checked = True
                CB10.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CB10'")
            End If
            B10.BorderStyle = BorderStyle.Fixed3D
            B9.BorderStyle = BorderStyle.None
            B11.BorderStyle = BorderStyle.None
            B12.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'B10'")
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
    ''' Same steps as the B9 handler, applied to B11 and CB11.
    ''' </summary>
    Public Sub P19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B11.Click
        Try
            If CB11.Checked = False Then
                CB11.Checked = True
                CB11.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CB11'")
            End If
            B11.BorderStyle = BorderStyle.Fixed3D
            B10.BorderStyle = BorderStyle.None
            B9.BorderStyle = BorderStyle.None
            B12.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'B11'")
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
    ''' Same steps as the B9 handler, applied to B12 and CB12.
    ''' </summary>
    Public Sub P20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B12.Click
        Try
            If CB12.Checked = False Then
                CB12.Checked = True
                CB12.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CB12'")
            End If
            B12.BorderStyle = BorderStyle.Fixed3D
            B10.BorderStyle = BorderStyle.None
            B11.BorderStyle = BorderStyle.None
            B9.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'B12'")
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
    ''' Asks for confirmation because leaving through this button discards selections, unlike the
    ''' Previous and Next buttons.
    ''' </summary>
    Private Sub BtnClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        Try
            Dim answer As String
            answer = MsgBox("If You Close This Page, All Selected Mount Of Mercury Will Be Cancelled. Do You Wish To Exit This Page ?", MsgBoxStyle.YesNo)
            If answer = vbYes Then
                ' The LIKE pattern clears Stts on every row whose ImageName starts with B, not
                ' only the four rows this page shows.
                executereader("update PalmMaster Set Stts=No Where ImageName like 'B%'")
                Me.Close()
            ElseIf answer = vbNo Then
                ' Choosing No leaves both the form and the table unchanged.
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' A checkbox is visible only while its image is selected, so a click on it always means
    ''' deselect. It hides and unchecks itself, clears the text panel and the image border, and
    ''' writes Stts No for its row.
    ''' </summary>
    Private Sub CJ9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB9.Click
        Try
            CB9.Visible = False
            CB9.Checked = False
            lblHdng.Text = ""
            B9.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            ' Like the selection update, this matches on ChkBoxName, so it must hit the same row
            ' that Load finds by ImageName 'B9' for the deselection to stick after a reload.
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CB9'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same steps as the CB9 handler, deselecting B10.
    ''' </summary>
    Private Sub CJ10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB10.Click
        Try
            CB10.Visible = False
            CB10.Checked = False
            lblHdng.Text = ""
            B10.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CB10'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same steps as the CB9 handler, deselecting B11.
    ''' </summary>
    Private Sub CJ11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB11.Click
        Try
            CB11.Visible = False
            CB11.Checked = False
            lblHdng.Text = ""
            B11.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CB11'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same steps as the CB9 handler, deselecting B12.
    ''' </summary>
    Private Sub CJ12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB12.Click
        Try
            CB12.Visible = False
            CB12.Checked = False
            lblHdng.Text = ""
            B12.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CB12'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
