''' <summary>
''' Lets the user pick any of eight clickable controls, N81 to N88, and keeps each pick in the
''' PalmMaster table's Stts column. Clicking one gives it a 3D border, marks it in the table and
''' shows its heading and description from the table. The text is English or the other language,
''' depending on the PalmMaster form's rbEnglish. On load, each CN81–CN88 tick control is restored
''' from the table. Clicking a visible tick removes that single pick. BtnClose clears every
''' N-prefixed pick, while the Previous and Next buttons move to TF10 or TF12 and leave the table
''' alone.
''' </summary>
Public Class TF11

    ''' <summary>
    ''' Opens the TF10 instance inside the PalmMaster MDI container and then closes this page. Stts
    ''' is not reset here, unlike in BtnClose, so the ticks are still there when the user comes
    ''' back.
    ''' </summary>
    Private Sub BtnPrv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrv.Click

        Try

            TF10.MdiParent = PalmMaster
            TF10.Show()
            TF10.Focus()
            Me.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Moves forward to the TF12 instance in the same way as BtnPrv. The current picks stay stored
    ''' in the table, so TF11_Load can restore them later.
    ''' </summary>
    Private Sub btnNxt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNxt.Click

        Try

            TF12.MdiParent = PalmMaster
            TF12.Show()
            TF12.Focus()
            Me.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Runs one query for each of the eight image keys. A key whose row has Stts = Yes gets its CN
    ''' tick shown and checked, and every other key's tick is hidden and unchecked. For example, if
    ''' only the N83 and N86 rows are marked, only CN83 and CN86 appear.
    ''' </summary>
    Private Sub TF11_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try

            ' Read returning True only means that at least one matching row exists. The ID value
            ' is never used, and only the first row is looked at. MyReader is read right after
            ' each executereader call, so the code relies on it holding that query's result.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='N81'")
            If MyReader.Read Then
                Me.CN81.Checked = True
                Me.CN81.Visible = True
            Else
                Me.CN81.Visible = False
                Me.CN81.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='N82'")
            If MyReader.Read Then
                Me.CN82.Checked = True
                Me.CN82.Visible = True
            Else
                Me.CN82.Visible = False
                Me.CN82.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='N83'")
            If MyReader.Read Then
                Me.CN83.Checked = True
                Me.CN83.Visible = True
            Else
                Me.CN83.Visible = False
                Me.CN83.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='N84'")
            If MyReader.Read Then
                Me.CN84.Checked = True
                Me.CN84.Visible = True
            Else
                Me.CN84.Visible = False
                Me.CN84.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='N85'")
            If MyReader.Read Then
                Me.CN85.Checked = True
                Me.CN85.Visible = True
            Else
                Me.CN85.Visible = False
                Me.CN85.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='N86'")
            If MyReader.Read Then
                Me.CN86.Checked = True
                Me.CN86.Visible = True
            Else
                Me.CN86.Visible = False
                Me.CN86.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='N87'")
            If MyReader.Read Then
                Me.CN87.Checked = True
                Me.CN87.Visible = True
            Else
                Me.CN87.Visible = False
                Me.CN87.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='N88'")
            If MyReader.Read Then
                Me.CN88.Checked = True
                Me.CN88.Visible = True
            Else
                Me.CN88.Visible = False
                Me.CN88.Checked = False
            End If

            ' Setting the maximum and minimum size to the current size fixes the window at its
            ' opening size. This happens only if all eight lookups before it succeed.
            Me.MaximumSize = Me.Size
            Me.MinimumSize = Me.Size

        Catch ex As Exception
            ' If one lookup throws, the checks after it are skipped. Those ticks and the size
            ' limits stay at their designer defaults, and only the error text is shown.
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' The hover and leave pairs switch each N control between the hand cursor and the default
    ''' cursor. The numbers in the handler names do not follow the N order (PictureBox7 handles
    ''' N84), so use the Handles clause to tell which control a handler belongs to.
    ''' </summary>
    Private Sub PictureBox1_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles N81.MouseHover
        N81.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles N81.MouseLeave
        N81.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox2_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles N82.MouseHover
        N82.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles N82.MouseLeave
        N82.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox3_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles N83.MouseHover
        N83.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles N83.MouseLeave
        N83.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' These handlers belong to N84 even though their names say PictureBox7.
    ''' </summary>
    Private Sub PictureBox7_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles N84.MouseHover
        N84.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox7_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles N84.MouseLeave
        N84.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox4_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles N85.MouseHover
        N85.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles N85.MouseLeave
        N85.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox8_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles N86.MouseHover
        N86.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox8_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles N86.MouseLeave
        N86.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox5_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles N87.MouseHover
        N87.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox5_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles N87.MouseLeave
        N87.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox6_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles N88.MouseHover
        N88.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox6_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles N88.MouseLeave
        N88.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Selecting N81 does three things: it ties the pick to the table, highlights N81 alone, and
    ''' fills the text panel from N81's row. The update finds the row by ChkBoxName 'CN81', while
    ''' TF11_Load and the lookup below find it by ImageName 'N81'. Both must point to the same row,
    ''' or the tick will not come back on the next load.
    ''' </summary>
    Public Sub P17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles N81.Click

        Try

            ' If CN81 is already ticked, the write is skipped, so clicking the same image again
            ' only refreshes the highlight and the text.
            If Not CN81.Checked = True Then
                CN81.Checked = True
                CN81.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CN81'")
            End If
            ' Only the clicked control gets Fixed3D and the other seven are set to None, so at
            ' most one image looks selected at any time.
            N81.BorderStyle = BorderStyle.Fixed3D
            N82.BorderStyle = BorderStyle.None
            N83.BorderStyle = BorderStyle.None
            N84.BorderStyle = BorderStyle.None
            N85.BorderStyle = BorderStyle.None
            N86.BorderStyle = BorderStyle.None
            N87.BorderStyle = BorderStyle.None
            N88.BorderStyle = BorderStyle.None
            ' The heading and body are cleared before the lookup. If no row matches N81, the panel
            ' stays empty instead of keeping the last image's text.
            Me.lblHdng.Text = ""
            Me.RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'N81'")
            If MyReader.Read Then

                ' The language is read from the radio button on the PalmMaster form each time, so
                ' changing it changes the text on the next click without reloading this page.
                If PalmMaster.rbEnglish.Checked Then

                    lblHdng.Font = fntEnglish
                    RichTextBox1.Font = fntEnglish

                    ' Only the English heading gets the " :-" suffix, so a Heading of "Life" is
                    ' shown as "Life :-". A DBNull in any column used here makes the string
                    ' conversion throw, and the Catch reports it with the panel already blank.
                    lblHdng.Text = MyReader("Heading") & " :-"
                    RichTextBox1.Text = MyReader("Desc")
                Else
                    lblHdng.Font = fntHindi
                    RichTextBox1.Font = fntHindi
                    ' The other language reads the HeadingH and DescH columns and shows the
                    ' heading without a suffix.
                    lblHdng.Text = MyReader("HeadingH")
                    RichTextBox1.Text = MyReader("DescH")
                End If

            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Works the same way as the N81 handler for N82. It writes Stts by ChkBoxName 'CN82' and reads
    ''' the text by ImageName 'N82'.
    ''' </summary>
    Public Sub P18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles N82.Click

        Try

            If Not CN82.Checked = True Then
                CN82.Checked = True
                CN82.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CN82'")
            End If
            ' The order in which the other borders are cleared does not matter. Only N82 ends up
            ' with Fixed3D.
            N82.BorderStyle = BorderStyle.Fixed3D
            N81.BorderStyle = BorderStyle.None
            N83.BorderStyle = BorderStyle.None
            N84.BorderStyle = BorderStyle.None
            N85.BorderStyle = BorderStyle.None
            N86.BorderStyle = BorderStyle.None
            N87.BorderStyle = BorderStyle.None
            N88.BorderStyle = BorderStyle.None
            Me.lblHdng.Text = ""
            Me.RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'N82'")
            If MyReader.Read Then

                If PalmMaster.rbEnglish.Checked Then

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
    ''' Works the same way for N83. It writes by ChkBoxName 'CN83', reads by ImageName 'N83', and
    ''' highlights N83 alone.
    ''' </summary>
    Public Sub P19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles N83.Click

        Try

            If Not CN83.Checked = True Then
                CN83.Checked = True
                CN83.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CN83'")
            End If
            N83.BorderStyle = BorderStyle.Fixed3D
            N82.BorderStyle = BorderStyle.None
            N81.BorderStyle = BorderStyle.None
            N84.BorderStyle = BorderStyle.None
            N85.BorderStyle = BorderStyle.None
            N86.BorderStyle = BorderStyle.None
            N87.BorderStyle = BorderStyle.None
            N88.BorderStyle = BorderStyle.None
            Me.lblHdng.Text = ""
            Me.RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'N83'")
            If MyReader.Read Then

                If PalmMaster.rbEnglish.Checked Then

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
    ''' Works the same way for N84, using ChkBoxName 'CN84' and ImageName 'N84'. An N84 click that
    ''' is already ticked writes nothing.
    ''' </summary>
    Public Sub P20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles N84.Click

        Try

            If Not CN84.Checked = True Then
                CN84.Checked = True
                CN84.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CN84'")
            End If
            N84.BorderStyle = BorderStyle.Fixed3D
            N82.BorderStyle = BorderStyle.None
            N83.BorderStyle = BorderStyle.None
            N81.BorderStyle = BorderStyle.None
            N85.BorderStyle = BorderStyle.None
            N86.BorderStyle = BorderStyle.None
            N87.BorderStyle = BorderStyle.None
            N88.BorderStyle = BorderStyle.None
            Me.lblHdng.Text = ""
            Me.RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'N84'")
            If MyReader.Read Then

                If PalmMaster.rbEnglish.Checked Then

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
    ''' Works the same way for N85. It ticks CN85 and writes Stts only when CN85 was unticked, then
    ''' shows the N85 row's text.
    ''' </summary>
    Public Sub P21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles N85.Click

        Try

            If Not CN85.Checked = True Then
                CN85.Checked = True
                CN85.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CN85'")
            End If
            N85.BorderStyle = BorderStyle.Fixed3D
            N82.BorderStyle = BorderStyle.None
            N83.BorderStyle = BorderStyle.None
            N84.BorderStyle = BorderStyle.None
            N81.BorderStyle = BorderStyle.None
            N86.BorderStyle = BorderStyle.None
            N87.BorderStyle = BorderStyle.None
            N88.BorderStyle = BorderStyle.None
            Me.lblHdng.Text = ""
            Me.RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'N85'")
            If MyReader.Read Then

                If PalmMaster.rbEnglish.Checked Then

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
    ''' Works the same way for N86, using ChkBoxName 'CN86' and ImageName 'N86'. Only the first
    ''' matching row fills the panel.
    ''' </summary>
    Public Sub P22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles N86.Click

        Try

            If Not CN86.Checked = True Then
                CN86.Checked = True
                CN86.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CN86'")
            End If
            N86.BorderStyle = BorderStyle.Fixed3D
            N82.BorderStyle = BorderStyle.None
            N83.BorderStyle = BorderStyle.None
            N84.BorderStyle = BorderStyle.None
            N85.BorderStyle = BorderStyle.None
            N81.BorderStyle = BorderStyle.None
            N87.BorderStyle = BorderStyle.None
            N88.BorderStyle = BorderStyle.None
            Me.lblHdng.Text = ""
            Me.RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'N86'")
            If MyReader.Read Then

                If PalmMaster.rbEnglish.Checked Then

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
    ''' Works the same way for N87. The language branch and font choice are the same as for N81.
    ''' </summary>
    Public Sub P23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles N87.Click

        Try

            If Not CN87.Checked = True Then
                CN87.Checked = True
                CN87.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CN87'")
            End If
            N87.BorderStyle = BorderStyle.Fixed3D
            N82.BorderStyle = BorderStyle.None
            N83.BorderStyle = BorderStyle.None
            N84.BorderStyle = BorderStyle.None
            N85.BorderStyle = BorderStyle.None
            N86.BorderStyle = BorderStyle.None
            N81.BorderStyle = BorderStyle.None
            N88.BorderStyle = BorderStyle.None
            Me.lblHdng.Text = ""
            Me.RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'N87'")
            If MyReader.Read Then

                If PalmMaster.rbEnglish.Checked Then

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
    ''' Works the same way for N88, the last image on this page. It writes by ChkBoxName 'CN88' and
    ''' reads by ImageName 'N88'.
    ''' </summary>
    Public Sub P24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles N88.Click

        Try

            If Not CN88.Checked = True Then
                CN88.Checked = True
                CN88.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CN88'")
            End If
            N88.BorderStyle = BorderStyle.Fixed3D
            N82.BorderStyle = BorderStyle.None
            N83.BorderStyle = BorderStyle.None
            N84.BorderStyle = BorderStyle.None
            N85.BorderStyle = BorderStyle.None
            N86.BorderStyle = BorderStyle.None
            N87.BorderStyle = BorderStyle.None
            N81.BorderStyle = BorderStyle.None
            Me.lblHdng.Text = ""
            Me.RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'N88'")
            If MyReader.Read Then

                If PalmMaster.rbEnglish.Checked Then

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
    ''' Asks for confirmation before leaving. Yes sets Stts to No on every row whose ImageName
    ''' starts with N, which also covers any N-prefixed rows outside N81–N88, and then closes the
    ''' page. No leaves the table and the page unchanged.
    ''' </summary>
    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        Dim answer As String

        Try

            ' The MsgBoxResult is stored in a String and compared with vbYes and vbNo.
            answer = MsgBox("If You Close This Page, All Selected Thumb/Finger Lines Will Be Cancelled. Do You Wish To Exit This Page ?", MsgBoxStyle.YesNo)
            If answer = vbYes Then
                ' The reset finishes before Me.Close. If the update throws, the Catch shows the
                ' error and the page stays open with its ticks unchanged.
                executereader("update PalmMaster Set Stts=No Where ImageName like 'N%'")
                Me.Close()
            ElseIf answer = vbNo Then
                Exit Sub
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Clicking the visible CN81 tick undoes the N81 pick. The tick hides and unchecks itself, N81
    ''' loses its border, and the row's Stts is set to No. The tick can only reappear when N81 is
    ''' clicked again or when a later load finds Stts = Yes.
    ''' </summary>
    Private Sub CS33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CN81.Click

        Try

            Me.CN81.Visible = False
            Me.CN81.Checked = False
            ' The heading and body are cleared even when they show another image's text, so
            ' removing any tick empties the panel.
            Me.lblHdng.Text = ""
            Me.N81.BorderStyle = BorderStyle.None
            Me.RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CN81'")

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Undoes the N82 pick in the same way. It clears only N82's border and writes Stts = No by
    ''' ChkBoxName 'CN82'.
    ''' </summary>
    Private Sub CS34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CN82.Click

        Try

            Me.CN82.Visible = False
            Me.CN82.Checked = False
            Me.lblHdng.Text = ""
            Me.N82.BorderStyle = BorderStyle.None
            Me.RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CN82'")

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Undoes the N83 pick. Hiding CN83 means it cannot be clicked again until N83 is selected
    ''' again.
    ''' </summary>
    Private Sub CS35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CN83.Click

        Try

            Me.CN83.Visible = False
            Me.CN83.Checked = False
            Me.lblHdng.Text = ""
            Me.N83.BorderStyle = BorderStyle.None
            Me.RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CN83'")

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Undoes the N84 pick. The panel is cleared and the row found by ChkBoxName 'CN84' is set to
    ''' No.
    ''' </summary>
    Private Sub CS36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CN84.Click

        Try

            Me.CN84.Visible = False
            Me.CN84.Checked = False
            Me.lblHdng.Text = ""
            Me.N84.BorderStyle = BorderStyle.None
            Me.RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CN84'")

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Undoes the N85 pick. The other images' borders and ticks are not touched.
    ''' </summary>
    Private Sub CS37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CN85.Click

        Try

            Me.CN85.Visible = False
            Me.CN85.Checked = False
            Me.lblHdng.Text = ""
            Me.N85.BorderStyle = BorderStyle.None
            Me.RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CN85'")

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Undoes the N86 pick. It hides CN86, removes N86's border and writes Stts = No.
    ''' </summary>
    Private Sub CS38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CN86.Click

        Try

            Me.CN86.Visible = False
            Me.CN86.Checked = False
            Me.lblHdng.Text = ""
            Me.N86.BorderStyle = BorderStyle.None
            Me.RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CN86'")

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Undoes the N87 pick in the same way as for CN81.
    ''' </summary>
    Private Sub CS39_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CN87.Click

        Try

            Me.CN87.Visible = False
            Me.CN87.Checked = False
            Me.lblHdng.Text = ""
            Me.N87.BorderStyle = BorderStyle.None
            Me.RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CN87'")

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Undoes the N88 pick. If the update throws, the tick is already hidden and unchecked even
    ''' though the table still marks the row.
    ''' </summary>
    Private Sub CS40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CN88.Click

        Try

            Me.CN88.Visible = False
            Me.CN88.Checked = False
            Me.lblHdng.Text = ""
            Me.N88.BorderStyle = BorderStyle.None
            Me.RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CN88'")

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

End Class
