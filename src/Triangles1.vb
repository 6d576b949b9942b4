''' <summary>
''' Manages a page of eight picture boxes, T1 to T8, each paired with a checkbox, CT1 to CT8, whose
''' checked and visible state mirrors the Stts column of a row in the PalmMaster table. On load,
''' each row's Stts is read by ImageName, and the matching checkbox is shown checked or hidden.
''' Clicking a picture marks its row with Stts=yes, gives that picture the only 3D border, and fills
''' lblHdng and RichTextBox1 with the row's English or Hindi text, chosen by PalmMaster.rbEnglish.
''' Clicking a visible checkbox hides it and writes Stts=No, and the close button resets every
''' T-prefixed row. All table work goes through executereader, and each result is read from MyReader
''' right after the call that produced it.
''' </summary>
Public Class Triangles1
    ''' <summary>
    ''' Shows Quadrangles1 as a child of the PalmMaster MDI window and focuses it. Unlike the Next
    ''' button, it does not close this form, so this page stays open behind the one it shows. Any
    ''' exception while showing is reported in a message box rather than propagated.
    ''' </summary>
    Private Sub BtnPrv_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnPrv.Click
        Try
            Quadrangles1.MdiParent = PalmMaster
            Quadrangles1.Show()
            Quadrangles1.Focus()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Shows Triangles2 inside the same MDI parent, then closes this form. Me.Close comes last so
    ''' that a failure while showing Triangles2 lands in the catch with this page still open. No
    ''' Stts update is made here, so the selections written by the picture clicks stay in the table
    ''' for later pages.
    ''' </summary>
    Private Sub btnNxt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNxt.Click
        Try
            Triangles2.MdiParent = PalmMaster
            Triangles2.Show()
            Triangles2.Focus()
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Restores the checkboxes from the table, one query per picture. Example: if the T3 row has
    ''' Stts = Yes, MyReader.Read returns True, so CT3 is checked and shown; if no such row matches,
    ''' Read returns False and CT3 is hidden and unchecked. Only whether a first row exists matters,
    ''' so duplicate rows change nothing. The checkbox clicks later update by ChkBoxName while this
    ''' reads by ImageName, so a checkbox only survives a reload when both columns identify the same
    ''' row.
    ''' </summary>
    Private Sub Triangles1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='T1'")
            If MyReader.Read Then
                CT1.Checked = True
                CT1.Visible = True
            Else
                CT1.Visible = False : CT1.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='T2'")
            If MyReader.Read Then
                CT2.Checked = True
                CT2.Visible = True
            Else
                CT2.Visible = False : CT2.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='T3'")
            If MyReader.Read Then
                CT3.Checked = True
                CT3.Visible = True
            Else
                CT3.Visible = False : CT3.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='T4'")
            If MyReader.Read Then
                CT4.Checked = True
                CT4.Visible = True
            Else
                CT4.Visible = False : CT4.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='T5'")
            If MyReader.Read Then
                CT5.Checked = True
                CT5.Visible = True
            Else
                CT5.Visible = False : CT5.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='T6'")
            If MyReader.Read Then
                CT6.Checked = True
                CT6.Visible = True
            Else
                CT6.Visible = False : CT6.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='T7'")
            If MyReader.Read Then
                CT7.Checked = True
                CT7.Visible = True
            Else
                CT7.Visible = False : CT7.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='T8'")
            If MyReader.Read Then
                CT8.Checked = True
                CT8.Visible = True
            Else
                CT8.Visible = False : CT8.Checked = False
            End If
            ' Setting both limits to the current size pins the window so it cannot be resized.
            ' Because these lines sit after the eight queries inside the Try, a failing query
            ' skips them, leaving the form resizable and the later checkboxes at their designer
            ' state.
            MaximumSize = Size
            MinimumSize = Size
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

#Region "X"


    ''' <summary>
    ''' Each hover or leave pair below switches one picture's cursor to a hand and back, hinting
    ''' that it is clickable. The handler names do not match the controls they serve, for example
    ''' PictureBox7 handles T4 and PictureBox8 handles T6, so the Handles clause is what ties each
    ''' one to its picture.
    ''' </summary>
    Private Sub PictureBox1_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles T1.MouseHover
        T1.Cursor = System.Windows.Forms.Cursors.Hand
    End Sub

    Private Sub PictureBox1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles T1.MouseLeave
        T1.Cursor = System.Windows.Forms.Cursors.Default
    End Sub
    Private Sub PictureBox2_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles T2.MouseHover
        T2.Cursor = System.Windows.Forms.Cursors.Hand
    End Sub

    Private Sub PictureBox2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles T2.MouseLeave
        T2.Cursor = System.Windows.Forms.Cursors.Default
    End Sub

    Private Sub PictureBox3_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles T3.MouseHover
        T3.Cursor = System.Windows.Forms.Cursors.Hand
    End Sub
    Private Sub PictureBox3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles T3.MouseLeave
        T3.Cursor = System.Windows.Forms.Cursors.Default
    End Sub
    Private Sub PictureBox7_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles T4.MouseHover
        T4.Cursor = System.Windows.Forms.Cursors.Hand
    End Sub
    Private Sub PictureBox7_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles T4.MouseLeave
        T4.Cursor = System.Windows.Forms.Cursors.Default
    End Sub
    Private Sub PictureBox4_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles T5.MouseHover
        T5.Cursor = System.Windows.Forms.Cursors.Hand
    End Sub

    Private Sub PictureBox4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles T5.MouseLeave
        T5.Cursor = System.Windows.Forms.Cursors.Default
    End Sub

    Private Sub PictureBox8_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles T6.MouseHover
        T6.Cursor = System.Windows.Forms.Cursors.Hand
    End Sub
    Private Sub PictureBox8_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles T6.MouseLeave
        T6.Cursor = System.Windows.Forms.Cursors.Default
    End Sub
    Private Sub PictureBox5_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles T7.MouseHover
        T7.Cursor = System.Windows.Forms.Cursors.Hand
    End Sub
    Private Sub PictureBox5_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles T7.MouseLeave
        T7.Cursor = System.Windows.Forms.Cursors.Default
    End Sub
    Private Sub PictureBox6_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles T8.MouseHover
        T8.Cursor = System.Windows.Forms.Cursors.Hand
    End Sub
    Private Sub PictureBox6_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles T8.MouseLeave
        T8.Cursor = System.Windows.Forms.Cursors.Default
    End Sub

    ''' <summary>
    ''' Selects picture T1. If CT1 is not yet checked, it is checked, shown and persisted with
    ''' Stts=yes, while an already-checked one skips the write and only refreshes the display. Then
    ''' T1 alone gets the Fixed3D border and its row's text is loaded. The update is matched on
    ''' ChkBoxName 'CT1', but the text is read by ImageName 'T1'.
    ''' </summary>
    Public Sub P17_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles T1.Click
        Try
            If CT1.Checked = False Then
                CT1.Checked = True : CT1.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CT1'")
            End If
            ' All eight borders are set explicitly, so whichever picture was highlighted before
            ' loses its border and exactly one picture is marked.
            T1.BorderStyle = BorderStyle.Fixed3D
            T2.BorderStyle = BorderStyle.None
            T3.BorderStyle = BorderStyle.None
            T4.BorderStyle = BorderStyle.None
            T5.BorderStyle = BorderStyle.None
            T6.BorderStyle = BorderStyle.None
            T7.BorderStyle = BorderStyle.None
            T8.BorderStyle = BorderStyle.None
            ' The text areas are cleared before the lookup so that, if no row matches ImageName
            ' 'T1', they stay blank instead of showing the previous picture's details.
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'T1'")
            If MyReader.Read Then

                ' The language is read from the parent form at click time, so toggling rbEnglish
                ' does not refresh text already shown until a picture is clicked again. The
                ' English heading gets a " :-" suffix, so a heading of Palm becomes "Palm :-",
                ' while the Hindi heading is shown as stored. The font is set alongside the text
                ' so each language renders in its own typeface.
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
    ''' Same selection sequence as the T1 handler, applied to the CT2 checkbox and the T2 row and
    ''' picture. The border block lists T2 first and still sets all eight, so the highlight stays
    ''' exclusive.
    ''' </summary>
    Public Sub P18_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles T2.Click
        Try

            If CT2.Checked = False Then
                CT2.Checked = True : CT2.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CT2'")
            End If

            T2.BorderStyle = BorderStyle.Fixed3D
            T1.BorderStyle = BorderStyle.None
            T3.BorderStyle = BorderStyle.None
            T4.BorderStyle = BorderStyle.None
            T5.BorderStyle = BorderStyle.None
            T6.BorderStyle = BorderStyle.None
            T7.BorderStyle = BorderStyle.None
            T8.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            ' Reads the description row for T2 after clearing the text areas, so a missing row
            ' leaves the heading and description empty.
            executereader("Select * From PalmMaster Where ImageName = 'T2'")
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
    ''' Selection handler for T3: it persists CT3 as selected if it was not, highlights only T3, and
    ''' shows the T3 row's heading and description in the chosen language.
    ''' </summary>
    Public Sub P19_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles T3.Click
        Try

            If CT3.Checked = False Then
                CT3.Checked = True : CT3.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CT3'")
            End If

            T3.BorderStyle = BorderStyle.Fixed3D
            T2.BorderStyle = BorderStyle.None
            T1.BorderStyle = BorderStyle.None
            T4.BorderStyle = BorderStyle.None
            T5.BorderStyle = BorderStyle.None
            T6.BorderStyle = BorderStyle.None
            T7.BorderStyle = BorderStyle.None
            T8.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'T3'")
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
    ''' Selection handler for T4, following the T1 handler step for step. The conditional update
    ''' means clicking T4 repeatedly writes to the table only on the first click after it was
    ''' deselected.
    ''' </summary>
    Public Sub P20_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles T4.Click
        Try

            If CT4.Checked = False Then
                CT4.Checked = True : CT4.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CT4'")
            End If


            T4.BorderStyle = BorderStyle.Fixed3D
            T2.BorderStyle = BorderStyle.None
            T3.BorderStyle = BorderStyle.None
            T1.BorderStyle = BorderStyle.None
            T5.BorderStyle = BorderStyle.None
            T6.BorderStyle = BorderStyle.None
            T7.BorderStyle = BorderStyle.None
            T8.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            ' The lookup uses ImageName 'T4' while the update above uses ChkBoxName 'CT4', so the
            ' two columns have to point at the same row for the display and the checkbox to agree.
            executereader("Select * From PalmMaster Where ImageName = 'T4'")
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
    ''' Selection handler for T5: it checks and persists CT5, gives T5 the only 3D border, then
    ''' loads the T5 row's text in English or Hindi.
    ''' </summary>
    Public Sub P21_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles T5.Click
        Try

            If CT5.Checked = False Then
                CT5.Checked = True : CT5.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CT5'")
            End If

            T5.BorderStyle = BorderStyle.Fixed3D
            T2.BorderStyle = BorderStyle.None
            T3.BorderStyle = BorderStyle.None
            T4.BorderStyle = BorderStyle.None
            T1.BorderStyle = BorderStyle.None
            T6.BorderStyle = BorderStyle.None
            T7.BorderStyle = BorderStyle.None
            T8.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'T5'")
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
    ''' Selection handler for T6, identical in order to the others. It persists first, highlights
    ''' next and loads text last, so a failing lookup still leaves the selection saved and the
    ''' border set.
    ''' </summary>
    Public Sub P22_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles T6.Click
        Try

            If CT6.Checked = False Then
                CT6.Checked = True : CT6.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CT6'")
            End If

            T6.BorderStyle = BorderStyle.Fixed3D
            T2.BorderStyle = BorderStyle.None
            T3.BorderStyle = BorderStyle.None
            T4.BorderStyle = BorderStyle.None
            T5.BorderStyle = BorderStyle.None
            T1.BorderStyle = BorderStyle.None
            T7.BorderStyle = BorderStyle.None
            T8.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'T6'")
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
    ''' Selection handler for T7: it marks CT7 selected in the form and the table, then shows the T7
    ''' row's heading and description with the matching font.
    ''' </summary>
    Public Sub P23_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles T7.Click
        Try

            If CT7.Checked = False Then
                CT7.Checked = True : CT7.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CT7'")
            End If

            T7.BorderStyle = BorderStyle.Fixed3D
            T2.BorderStyle = BorderStyle.None
            T3.BorderStyle = BorderStyle.None
            T4.BorderStyle = BorderStyle.None
            T5.BorderStyle = BorderStyle.None
            T6.BorderStyle = BorderStyle.None
            T1.BorderStyle = BorderStyle.None
            T8.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'T7'")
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
    ''' Selection handler for T8, the last of the eight. Any exception from the update or the lookup
    ''' is shown in a message box, and the steps already done are not rolled back.
    ''' </summary>
    Public Sub P24_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles T8.Click
        Try

            If CT8.Checked = False Then
                CT8.Checked = True : CT8.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CT8'")
            End If

            T8.BorderStyle = BorderStyle.Fixed3D
            T2.BorderStyle = BorderStyle.None
            T3.BorderStyle = BorderStyle.None
            T4.BorderStyle = BorderStyle.None
            T5.BorderStyle = BorderStyle.None
            T6.BorderStyle = BorderStyle.None
            T7.BorderStyle = BorderStyle.None
            T1.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'T8'")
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
    ''' Asks for confirmation before leaving. On Yes, it clears Stts on every row whose ImageName
    ''' starts with T and closes the form. On No, it returns and leaves both the form and the table
    ''' untouched. The reset lives only in this handler, so leaving through the Next button keeps
    ''' the selections.
    ''' </summary>
    Private Sub BtnClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        Try

            Dim answer As String
            answer = MsgBox("If You Close This Page, All Selected Triangles Will Be Cancelled. Do You Wish To Exit This Page ?", MsgBoxStyle.YesNo)
            If answer = vbYes Then

                ' The LIKE 'T%' pattern matches every row whose ImageName begins with T, which
                ' covers T1 to T8 and any other row sharing that prefix.
                executereader("update PalmMaster Set Stts=No Where ImageName like 'T%'")

                Me.Close()
            ElseIf answer = vbNo Then
                Exit Sub
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Deselects T1 by clicking its checkbox. The checkbox is hidden and forced unchecked, whatever
    ''' its own click toggle did, and Stts=No is written for the CT1 row. Because a hidden checkbox
    ''' cannot be clicked, T1 can only be reselected by clicking the picture again.
    ''' </summary>
    Private Sub CHsL1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CT1.Click
        Try
            CT1.Visible = False : CT1.Checked = False
            ' The heading and description are shared by all pictures, so they are cleared here
            ' even when another picture's text was the one showing, while only T1's border is
            ' removed.
            lblHdng.Text = ""
            T1.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CT1'")

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Deselects T2 the same way: CT2 is hidden and unchecked, the shared text areas are cleared,
    ''' T2 loses its border and its row gets Stts=No.
    ''' </summary>
    Private Sub CHsL2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CT2.Click
        Try
            CT2.Visible = False : CT2.Checked = False
            lblHdng.Text = ""
            T2.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CT2'")

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Deselects T3. The table update runs last, so an exception there leaves the form showing T3
    ''' as deselected while the row may still hold Stts = Yes until the next reload.
    ''' </summary>
    Private Sub CHsL3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CT3.Click
        Try
            CT3.Visible = False : CT3.Checked = False
            lblHdng.Text = ""
            T3.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CT3'")

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Deselects T4 by hiding and unchecking CT4, clearing the shared text and writing Stts=No for
    ''' the CT4 row.
    ''' </summary>
    Private Sub CHsL4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CT4.Click
        Try
            CT4.Visible = False : CT4.Checked = False
            lblHdng.Text = ""
            T4.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CT4'")

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Deselects T5. As with the other checkboxes, the write is matched on ChkBoxName, so the load
    ''' query finds the change only if that row's ImageName is 'T5'.
    ''' </summary>
    Private Sub CHsL5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CT5.Click
        Try
            CT5.Visible = False : CT5.Checked = False
            lblHdng.Text = ""
            T5.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CT5'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Deselects T6: CT6 is hidden and unchecked, T6's border is removed and the table row is reset
    ''' to Stts=No.
    ''' </summary>
    Private Sub CHsL6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CT6.Click
        Try
            CT6.Visible = False : CT6.Checked = False
            lblHdng.Text = ""
            T6.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CT6'")

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Deselects T7, clearing the description area and persisting Stts=No for the CT7 row.
    ''' </summary>
    Private Sub CHsL7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CT7.Click
        Try
            CT7.Visible = False : CT7.Checked = False
            lblHdng.Text = ""
            T7.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CT7'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Deselects T8, the last pair, hiding CT8, clearing the shared text and T8's border, and
    ''' writing Stts=No for its row.
    ''' </summary>
    Private Sub CHsL8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CT8.Click
        Try
            CT8.Visible = False : CT8.Checked = False
            lblHdng.Text = ""
            T8.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CT8'")

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

#End Region

End Class
