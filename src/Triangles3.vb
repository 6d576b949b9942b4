''' <summary>
''' Shows six triangle pictures, T17 to T22, whose selection is stored as a Stts flag on rows of the
''' PalmMaster table. On load, each checkbox CTnn is shown and ticked only when its row is flagged.
''' Clicking a picture flags its row, shows its tick and raises only that picture. It also fills the
''' heading label and rich text box in English or Hindi, following the parent form's radio button.
''' Clicking a tick clears that flag again. All database work goes through the shared executereader
''' helper, whose MyReader each handler reads straight after the call. BtnClose clears the flags on
''' every T row before closing, while the previous button moves to Triangles2 and leaves them set.
''' </summary>
Public Class Triangles3


    ''' <summary>
    ''' Returns to the Triangles2 page inside the PalmMaster container, opening it before this form
    ''' closes. Unlike BtnClose, it runs no update, so the Stts flags stay set and the same ticks
    ''' reappear the next time this page loads.
    ''' </summary>
    Private Sub BtnPrv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            Triangles2.MdiParent = PalmMaster
            Triangles2.Show()
            Triangles2.Focus()
            Me.Close()
        Catch ex As Exception
            ' Any failure, including one from showing Triangles2, is only reported in a message
            ' box; nothing that already ran is undone.
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub btnNxt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrv.Click

    End Sub
    ''' <summary>
    ''' Rebuilds the tick state from the database on every load with one query per triangle, T17 to
    ''' T22. Every handler in this form sets Checked and Visible together, so a hidden tick is also
    ''' an unticked one.
    ''' </summary>
    Private Sub Triangles3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Only whether a row comes back matters; the selected ID is never read. Read returning
            ' True means at least one flagged row named T17 exists.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='T17'")
            If MyReader.Read = True Then
                CT17.Checked = True
                CT17.Visible = True
            Else
                CT17.Visible = False
                CT17.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='T18'")
            If MyReader.Read = True Then
                CT18.Checked = True
                CT18.Visible = True
            Else
                CT18.Visible = False
                CT18.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='T19'")
            If MyReader.Read = True Then
                CT19.Checked = True
                CT19.Visible = True
            Else
                CT19.Visible = False
                CT19.Checked = False
            End If
            ' Each executereader call replaces MyReader with a new result, so every block reads
            ' its own result before the next query runs.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='T20'")
            If MyReader.Read = True Then
                CT20.Checked = True
                CT20.Visible = True
            Else
                CT20.Visible = False
                CT20.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='T21'")
            If MyReader.Read = True Then
                CT21.Checked = True
                CT21.Visible = True
            Else
                CT21.Visible = False
                CT21.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='T22'")
            If MyReader.Read = True Then
                CT22.Checked = True
                CT22.Visible = True
            Else
                CT22.Visible = False
                CT22.Checked = False
            End If

            ' Setting both limits to the current size locks the form at the size it has after
            ' loading, so it cannot be resized. An exception in any of the six queries jumps past
            ' this, leaving the form resizable.
            Me.MaximumSize = Me.Size
            Me.MinimumSize = Me.Size
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The pictures act as buttons, so each shows a hand cursor while the pointer is over it and
    ''' the default cursor after it leaves; the pairs below repeat this for T18 to T22.
    ''' </summary>
    Private Sub PictureBox1_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles T17.MouseHover
        T17.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles T17.MouseLeave
        T17.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox2_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles T18.MouseHover
        T18.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles T18.MouseLeave
        T18.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox3_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles T19.MouseHover
        T19.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles T19.MouseLeave
        T19.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox7_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles T20.MouseHover
        T20.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox7_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles T20.MouseLeave
        T20.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox4_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles T21.MouseHover
        T21.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles T21.MouseLeave
        T21.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox8_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles T22.MouseHover
        T22.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox8_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles T22.MouseLeave
        T22.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Selects triangle T17. If its tick is not yet set, the tick is shown and the flag is saved
    ''' first. Clicking an already ticked triangle skips the update and only redisplays its text.
    ''' </summary>
    Public Sub P17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T17.Click
        Try
            If CT17.Checked = False Then
                CT17.Checked = True
                CT17.Visible = True
                ' This update finds the row by ChkBoxName, while Load checks it by ImageName. The
                ' same row must carry both CT17 and T17 for a tick saved here to show again after
                ' a reload.
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CT17'")
            End If
            ' Exactly one picture carries the 3D border: the clicked one is raised and the other
            ' five are flattened, whichever was raised before.
            T17.BorderStyle = BorderStyle.Fixed3D
            T18.BorderStyle = BorderStyle.None
            T19.BorderStyle = BorderStyle.None
            T20.BorderStyle = BorderStyle.None
            T21.BorderStyle = BorderStyle.None
            T22.BorderStyle = BorderStyle.None
            ' Clearing first means the fields stay blank if no row named T17 is found, instead of
            ' still showing the previously chosen triangle's text.
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'T17'")
            If MyReader.Read = True Then
                ' The language comes from the English radio button on the PalmMaster form. When it
                ' is not checked, the Hindi columns and font are used.
                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish
                    RichTextBox1.Font = fntEnglish
                    ' Only the English heading gets a suffix, so a Heading value of Apex is shown
                    ' as "Apex :-", while HeadingH is shown unchanged.
                    lblHdng.Text = MyReader("Heading") & " :-"
                    RichTextBox1.Text = MyReader("Desc")
                else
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
    ''' Same steps as P17_Click, keyed on T18 and CT18; only T18 keeps the raised border.
    ''' </summary>
    Public Sub P18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T18.Click
        Try
            If CT18.Checked = False Then
                CT18.Checked = True
                CT18.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CT18'")
            End If
            T18.BorderStyle = BorderStyle.Fixed3D
            T17.BorderStyle = BorderStyle.None
            T19.BorderStyle = BorderStyle.None
            T20.BorderStyle = BorderStyle.None
            T21.BorderStyle = BorderStyle.None
            T22.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'T18'")
            If MyReader.Read = True Then
                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish
                    RichTextBox1.Font = fntEnglish
                    lblHdng.Text = MyReader("Heading") & " :-"
                    RichTextBox1.Text = MyReader("Desc")
                else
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
    ''' Same steps as P17_Click, keyed on T19 and CT19.
    ''' </summary>
    Public Sub P19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T19.Click
        Try
            If CT19.Checked = False Then
                CT19.Checked = True
                CT19.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CT19'")
            End If
            T19.BorderStyle = BorderStyle.Fixed3D
            T18.BorderStyle = BorderStyle.None
            T17.BorderStyle = BorderStyle.None
            T20.BorderStyle = BorderStyle.None
            T21.BorderStyle = BorderStyle.None
            T22.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'T19'")
            If MyReader.Read = True Then
                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish
                    RichTextBox1.Font = fntEnglish
                    lblHdng.Text = MyReader("Heading") & " :-"
                    RichTextBox1.Text = MyReader("Desc")
                else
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
    ''' Same steps as P17_Click, keyed on T20 and CT20.
    ''' </summary>
    Public Sub P20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T20.Click
        Try
            If CT20.Checked = False Then
                CT20.Checked = True
                CT20.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CT20'")
            End If
            T20.BorderStyle = BorderStyle.Fixed3D
            T18.BorderStyle = BorderStyle.None
            T19.BorderStyle = BorderStyle.None
            T17.BorderStyle = BorderStyle.None
            T21.BorderStyle = BorderStyle.None
            T22.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'T20'")
            If MyReader.Read = True Then
                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish
                    RichTextBox1.Font = fntEnglish
                    lblHdng.Text = MyReader("Heading") & " :-"
                    RichTextBox1.Text = MyReader("Desc")
                else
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
    ''' Same steps as P17_Click, keyed on T21 and CT21.
    ''' </summary>
    Public Sub P21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T21.Click
        Try
            If CT21.Checked = False Then
                CT21.Checked = True
                CT21.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CT21'")
            End If
            T21.BorderStyle = BorderStyle.Fixed3D
            T18.BorderStyle = BorderStyle.None
            T19.BorderStyle = BorderStyle.None
            T20.BorderStyle = BorderStyle.None
            T17.BorderStyle = BorderStyle.None
            T22.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'T21'")
            If MyReader.Read = True Then
                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish
                    RichTextBox1.Font = fntEnglish
                    lblHdng.Text = MyReader("Heading") & " :-"
                    RichTextBox1.Text = MyReader("Desc")
                else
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
    ''' Same steps as P17_Click, keyed on T22 and CT22.
    ''' </summary>
    Public Sub P22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T22.Click
        Try
            If CT22.Checked = False Then
                CT22.Checked = True
                CT22.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CT22'")
            End If
            T22.BorderStyle = BorderStyle.Fixed3D
            T18.BorderStyle = BorderStyle.None
            T19.BorderStyle = BorderStyle.None
            T20.BorderStyle = BorderStyle.None
            T21.BorderStyle = BorderStyle.None
            T17.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'T22'")
            If MyReader.Read = True Then
                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish
                    RichTextBox1.Font = fntEnglish
                    lblHdng.Text = MyReader("Heading") & " :-"
                    RichTextBox1.Text = MyReader("Desc")
                else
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
    ''' Asks first because closing resets the saved choices.
    ''' Choosing No leaves the page open and its ticks unchanged.
    ''' </summary>
    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        Try
            Dim answer As String
            answer = MsgBox("If You Close This Page, All Selected Triangles Will Be Cancelled. Do You Wish To Exit This Page ?", MsgBoxStyle.YesNo)
            If answer = vbYes Then
                ' The LIKE pattern clears the flag on every row whose ImageName matches 'T%', not
                ' only the six on this page. It runs before the form closes, so the next Load
                ' finds no row flagged and starts with every tick hidden.
                executereader("update PalmMaster Set Stts=No Where ImageName like 'T%'")
                Me.Close()
            ElseIf answer = vbNo Then
                Exit Sub
            End If
        Catch ex As Exception
            ' If the update fails, Close is skipped and the page stays open with its ticks still
            ' showing.
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Clicking a tick deselects T17: the tick is hidden and cleared, the picture loses its border,
    ''' and the flag is reset by ChkBoxName. The heading and description are blanked whichever
    ''' triangle they were showing. Once hidden, the tick comes back only when its picture is
    ''' clicked again.
    ''' </summary>
    Private Sub CHsL17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CT17.Click
        Try
            CT17.Visible = False
            CT17.Checked = False
            lblHdng.Text = ""
            T17.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CT17'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same as CHsL17_Click, for CT18 and picture T18.
    ''' </summary>
    Private Sub CHsL18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CT18.Click
        Try
            CT18.Visible = False
            CT18.Checked = False
            lblHdng.Text = ""
            T18.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CT18'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same as CHsL17_Click, for CT19 and picture T19.
    ''' </summary>
    Private Sub CHsL19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CT19.Click
        Try
            CT19.Visible = False
            CT19.Checked = False
            lblHdng.Text = ""
            T19.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CT19'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same as CHsL17_Click, for CT20 and picture T20.
    ''' </summary>
    Private Sub CHsL20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CT20.Click
        Try
            CT20.Visible = False
            CT20.Checked = False
            lblHdng.Text = ""
            T20.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CT20'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same as CHsL17_Click, for CT21 and picture T21.
    ''' </summary>
    Private Sub CHsL21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CT21.Click
        Try
            CT21.Visible = False
            CT21.Checked = False
            lblHdng.Text = ""
            T21.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CT21'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same as CHsL17_Click, for CT22 and picture T22; the on-screen state changes before the
    ''' update runs, so a failed update leaves the tick hidden while the row stays flagged until the
    ''' next load.
    ''' </summary>
    Private Sub CHsL22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CT22.Click
        Try
            CT22.Visible = False
            CT22.Checked = False
            lblHdng.Text = ""
            T22.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CT22'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
