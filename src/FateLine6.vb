Imports System.Data.SqlClient
Public Class FateLine6

    ''' <summary>
    ''' Goes back to the previous page. FateLine5 is made a child of the PalmMaster MDI window, then
    ''' shown and focused, all before this form closes. If any step throws, the message is shown and
    ''' this form stays open.
    ''' </summary>
    Private Sub BtnPrv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrv.Click
        Try
            FateLine5.MdiParent = PalmMaster
            FateLine5.Show()
            FateLine5.Focus()
            ' Closing here leaves every Stts value as it is. In this class, only BtnClose_Click
            ' resets all the F rows to No, so any choices made on this page are still in the table
            ' when FateLine6 loads again.
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Moves on to SunLine1 in the same MDI parent. Unlike BtnPrv, this handler does not close the
    ''' current form, so both pages stay open side by side.
    ''' </summary>
    Private Sub btnNxt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNxt.Click
        Try
            SunLine1.MdiParent = PalmMaster
            SunLine1.Show()
            SunLine1.Focus()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the tick boxes from the table, so choices saved earlier reappear when the page
    ''' opens.
    ''' </summary>
    Private Sub FateLine6_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Each of the seven blocks asks for a row whose ImageName is one picture name and
            ' whose Stts is Yes. The next line reads MyReader straight away, so this relies on
            ' executereader leaving the new query's result there. One matching row is enough.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='F41'")
            ' For example, if only the F43 row has Stts = Yes, CF43 shows ticked and the other six
            ' boxes are hidden and unticked. A box is therefore visible exactly when it is ticked.
            If MyReader.Read Then
                CF41.Checked = True : CF41.Visible = True
            Else
                CF41.Visible = False : CF41.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='F42'")
            If MyReader.Read Then
                CF42.Checked = True : CF42.Visible = True
            Else
                CF42.Visible = False : CF42.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='F43'")
            If MyReader.Read Then
                CF43.Checked = True : CF43.Visible = True
            Else
                CF43.Visible = False : CF43.Checked = False
            End If


            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='F44'")
            If MyReader.Read Then
                CF44.Checked = True : CF44.Visible = True
            Else
                CF44.Visible = False : CF44.Checked = False
            End If


            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='F45'")
            If MyReader.Read Then
                CF45.Checked = True : CF45.Visible = True
            Else
                CF45.Visible = False : CF45.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='F46'")
            If MyReader.Read Then
                CF46.Checked = True : CF46.Visible = True
            Else
                CF46.Visible = False : CF46.Checked = False
            End If


            ' The last check covers F47/CF47. A new picture would need a matching block here as
            ' well as its own hover, leave and click handlers.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='F47'")
            If MyReader.Read Then
                CF47.Checked = True : CF47.Visible = True
            Else
                CF47.Visible = False : CF47.Checked = False
            End If

            ' Setting the maximum and minimum to the current size locks the form at its designed
            ' size, so the user cannot resize it.
            Me.MaximumSize = Me.Size
            Me.MinimumSize = Me.Size
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Each pair of hover and leave handlers gives its picture a hand cursor while the pointer is
    ''' over it and restores the default cursor afterwards. The Handles clause picks the picture:
    ''' this pair serves F41.
    ''' </summary>
    Private Sub PictureBox1_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles F41.MouseHover
        F41.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles F41.MouseLeave
        F41.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox2_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles F42.MouseHover
        F42.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles F42.MouseLeave
        F42.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox3_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles F43.MouseHover
        F43.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles F43.MouseLeave
        F43.Cursor = Cursors.Default
    End Sub
    ''' <summary>
    ''' The PictureBoxN number in a handler's name does not follow the F number. This pair serves
    ''' F44, because of its Handles clause.
    ''' </summary>
    Private Sub PictureBox7_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles F44.MouseHover
        F44.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox7_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles F44.MouseLeave
        F44.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox4_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles F45.MouseHover
        F45.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles F45.MouseLeave
        F45.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox8_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles F46.MouseHover
        F46.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox8_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles F46.MouseLeave
        F46.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox5_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles F47.MouseHover
        F47.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox5_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles F47.MouseLeave
        F47.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Handles a click on F41. It saves the choice once, raises F41's border, and fills the heading
    ''' and text from F41's row in the language chosen on the PalmMaster form.
    ''' </summary>
    Public Sub P17_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles F41.Click
        Try
            ' The update runs only on the first click. Clicking an already chosen picture just
            ' shows its text again. A choice is never undone here; its tick box or the close
            ' button clears it.
            If CF41.Checked = False Then
                CF41.Checked = True : CF41.Visible = True
                ' This writes by ChkBoxName, while Load reads by ImageName. A choice made here
                ' therefore reappears on the next load only if the row named CF41 is also the row
                ' whose ImageName is F41.
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CF41'")
            End If
            ' Every picture's border is set on each click, so exactly one of F41 to F47 shows the
            ' Fixed3D border: the one last clicked.
            F41.BorderStyle = BorderStyle.Fixed3D : F42.BorderStyle = BorderStyle.None : F43.BorderStyle = BorderStyle.None : F44.BorderStyle = BorderStyle.None : F45.BorderStyle = BorderStyle.None : F46.BorderStyle = BorderStyle.None : F47.BorderStyle = BorderStyle.None
            ' Both fields are cleared before the lookup. If no row matches, the heading and text
            ' stay blank instead of showing the previous picture's text.
            lblHdng.Text = "" : RichTextBox1.Text = ""
            ''English or Hindi
            executereader("Select * From PalmMaster Where ImageName = 'F41'")
            If MyReader.Read Then
                ' The language is read from the PalmMaster form on every click. Switching the
                ' radio button changes the text only on the next click, not on the text already
                ' shown.
                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish : RichTextBox1.Font = fntEnglish
                    ' The English heading gets " :-" appended, so a Heading of "ABC" shows as "ABC
                    ' :-". The Hindi heading is shown as stored, with no suffix.
                    lblHdng.Text = MyReader("Heading") & " " & ":-"
                    Me.RichTextBox1.Text = MyReader("Desc")
                Else
                    lblHdng.Font = fntHindi : RichTextBox1.Font = fntHindi
                    lblHdng.Text = MyReader("HeadingH")
                    Me.RichTextBox1.Text = MyReader("DescH")
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Does the same as P17_Click for F42 and CF42. The seven click handlers are copies, so a
    ''' change to one has to be made in all of them.
    ''' </summary>
    Public Sub P18_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles F42.Click
        Try
            If CF42.Checked = False Then
                CF42.Checked = True : CF42.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CF42'")
            End If
            ' The other borders are listed in a different order, but the result is the same: only
            ' F42 keeps the raised border.
            F42.BorderStyle = BorderStyle.Fixed3D : F41.BorderStyle = BorderStyle.None : F43.BorderStyle = BorderStyle.None : F44.BorderStyle = BorderStyle.None : F45.BorderStyle = BorderStyle.None : F46.BorderStyle = BorderStyle.None : F47.BorderStyle = BorderStyle.None
            lblHdng.Text = "" : RichTextBox1.Text = ""
            ''English or Hindi
            executereader("Select * From PalmMaster Where ImageName = 'F42'")
            If MyReader.Read Then
                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish : RichTextBox1.Font = fntEnglish
                    lblHdng.Text = MyReader("Heading") & " " & ":-"
                    Me.RichTextBox1.Text = MyReader("Desc")
                Else
                    lblHdng.Font = fntHindi : RichTextBox1.Font = fntHindi
                    lblHdng.Text = MyReader("HeadingH")
                    Me.RichTextBox1.Text = MyReader("DescH")
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Does the same as P17_Click, here for F43 and CF43.
    ''' </summary>
    Public Sub P19_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles F43.Click
        Try
            If CF43.Checked = False Then
                CF43.Checked = True : CF43.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CF43'")
            End If
            F43.BorderStyle = BorderStyle.Fixed3D : F42.BorderStyle = BorderStyle.None : F41.BorderStyle = BorderStyle.None : F44.BorderStyle = BorderStyle.None : F45.BorderStyle = BorderStyle.None : F46.BorderStyle = BorderStyle.None : F47.BorderStyle = BorderStyle.None
            lblHdng.Text = "" : RichTextBox1.Text = ""
            ''English or Hindi
            executereader("Select * From PalmMaster Where ImageName = 'F43'")
            If MyReader.Read Then
                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish : RichTextBox1.Font = fntEnglish
                    lblHdng.Text = MyReader("Heading") & " " & ":-"
                    Me.RichTextBox1.Text = MyReader("Desc")
                Else
                    lblHdng.Font = fntHindi : RichTextBox1.Font = fntHindi
                    lblHdng.Text = MyReader("HeadingH")
                    Me.RichTextBox1.Text = MyReader("DescH")
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Does the same as P17_Click, here for F44 and CF44.
    ''' </summary>
    Public Sub P20_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles F44.Click
        Try
            If CF44.Checked = False Then
                CF44.Checked = True : CF44.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CF44'")
            End If
            F44.BorderStyle = BorderStyle.Fixed3D : F42.BorderStyle = BorderStyle.None : F43.BorderStyle = BorderStyle.None : F41.BorderStyle = BorderStyle.None : F45.BorderStyle = BorderStyle.None : F46.BorderStyle = BorderStyle.None : F47.BorderStyle = BorderStyle.None
            lblHdng.Text = "" : RichTextBox1.Text = ""
            ''English or Hindi
            executereader("Select * From PalmMaster Where ImageName = 'F44'")
            If MyReader.Read Then
                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish : RichTextBox1.Font = fntEnglish
                    lblHdng.Text = MyReader("Heading") & " " & ":-"
                    Me.RichTextBox1.Text = MyReader("Desc")
                Else
                    lblHdng.Font = fntHindi : RichTextBox1.Font = fntHindi
                    lblHdng.Text = MyReader("HeadingH")
                    Me.RichTextBox1.Text = MyReader("DescH")
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Does the same as P17_Click, here for F45 and CF45.
    ''' </summary>
    Public Sub P21_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles F45.Click
        Try
            If CF45.Checked = False Then
                CF45.Checked = True : CF45.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CF45'")
            End If
            F45.BorderStyle = BorderStyle.Fixed3D : F42.BorderStyle = BorderStyle.None : F43.BorderStyle = BorderStyle.None : F44.BorderStyle = BorderStyle.None : F41.BorderStyle = BorderStyle.None : F46.BorderStyle = BorderStyle.None : F47.BorderStyle = BorderStyle.None
            lblHdng.Text = "" : RichTextBox1.Text = ""
            ''English or Hindi
            executereader("Select * From PalmMaster Where ImageName = 'F45'")
            If MyReader.Read Then
                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish : RichTextBox1.Font = fntEnglish
                    lblHdng.Text = MyReader("Heading") & " " & ":-"
                    Me.RichTextBox1.Text = MyReader("Desc")
                Else
                    lblHdng.Font = fntHindi : RichTextBox1.Font = fntHindi
                    lblHdng.Text = MyReader("HeadingH")
                    Me.RichTextBox1.Text = MyReader("DescH")
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Does the same as P17_Click, here for F46 and CF46.
    ''' </summary>
    Public Sub P22_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles F46.Click
        Try
            If CF46.Checked = False Then
                CF46.Checked = True : CF46.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CF46'")
            End If
            F46.BorderStyle = BorderStyle.Fixed3D : F42.BorderStyle = BorderStyle.None : F43.BorderStyle = BorderStyle.None : F44.BorderStyle = BorderStyle.None : F45.BorderStyle = BorderStyle.None : F41.BorderStyle = BorderStyle.None : F47.BorderStyle = BorderStyle.None
            lblHdng.Text = "" : RichTextBox1.Text = ""
            ''English or Hindi
            executereader("Select * From PalmMaster Where ImageName = 'F46'")
            If MyReader.Read Then
                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish : RichTextBox1.Font = fntEnglish
                    lblHdng.Text = MyReader("Heading") & " " & ":-"
                    Me.RichTextBox1.Text = MyReader("Desc")
                Else
                    lblHdng.Font = fntHindi : RichTextBox1.Font = fntHindi
                    lblHdng.Text = MyReader("HeadingH")
                    Me.RichTextBox1.Text = MyReader("DescH")
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Does the same as P17_Click, here for F47 and CF47.
    ''' </summary>
    Public Sub P23_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles F47.Click
        Try

            If CF47.Checked = False Then
                CF47.Checked = True : CF47.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CF47'")
            End If
            F47.BorderStyle = BorderStyle.Fixed3D : F42.BorderStyle = BorderStyle.None : F43.BorderStyle = BorderStyle.None : F44.BorderStyle = BorderStyle.None : F45.BorderStyle = BorderStyle.None : F46.BorderStyle = BorderStyle.None : F41.BorderStyle = BorderStyle.None
            lblHdng.Text = "" : RichTextBox1.Text = ""
            ''English or Hindi
            executereader("Select * From PalmMaster Where ImageName = 'F47'")
            If MyReader.Read Then
                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish : RichTextBox1.Font = fntEnglish
                    lblHdng.Text = MyReader("Heading") & " " & ":-"
                    Me.RichTextBox1.Text = MyReader("Desc")
                Else
                    lblHdng.Font = fntHindi : RichTextBox1.Font = fntHindi
                    lblHdng.Text = MyReader("HeadingH")
                    Me.RichTextBox1.Text = MyReader("DescH")
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Asks before leaving. On Yes, it cancels all saved choices and closes. On No, nothing changes
    ''' and the form stays open.
    ''' </summary>
    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        Try
            Dim answer As String = MsgBox("If You Close This Page, All Selected Fate Lines Will Be Cancelled. Do You Wish To Exit This Page ?", MsgBoxStyle.YesNo)
            If answer = vbYes Then
                ' The LIKE 'F%' pattern matches every ImageName that starts with F, not only F41
                ' to F47, so the reset to No reaches every such row in the table. The tick boxes
                ' are not cleared here, because the form closes right after.
                executereader("update PalmMaster Set Stts=No Where ImageName like 'F%'")
                Me.Close()
                Exit Sub
            ElseIf answer = vbNo Then
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Undoes the choice of the clicked box CF41 to CF47: hides and unticks it, removes the border
    ''' of its picture (F41 for CF41), clears the text and sets Stts back to No for its row.
    ''' </summary>
    Private Sub CF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CF41.Click, CF42.Click, CF43.Click, CF44.Click, CF45.Click, CF46.Click, CF47.Click
        ' Unlike the other handlers, this one does not go through executereader. It opens its own
        ' connection from My.Settings and passes the box name as a parameter.
        Try
            ' The handler is wired only to CF41 to CF47, so the sender is always one of these
            ' check boxes.
            Dim box As CheckBox = sender
            ' Hiding the box as well as unticking it matches Load, where an unchosen picture has a
            ' hidden box. Clicking the picture again brings the box back.
            box.Visible = False : box.Checked = False
            ' Substring(1) drops the leading letter of the box name: CF45 becomes F45. That
            ' picture is then found by name among the form's controls and its border is removed.
            CType(Me.Controls(box.Name.Substring(1)), PictureBox).BorderStyle = BorderStyle.None
            ' The text is cleared whichever picture was on show, even if the box clicked belongs
            ' to a different picture.
            lblHdng.Text = "" : RichTextBox1.Text = ""
            Dim conn As New SqlConnection(My.Settings.Palm1ConnectionString)
            conn.Open()
            Dim cmd As New SqlCommand("update PalmMaster Set Stts=No Where ChkBoxName = @name", conn)
            ' The value is the box name itself, for example "CF42". It matches the same ChkBoxName
            ' that P18_Click set to Yes.
            cmd.Parameters.AddWithValue("@name", box.Name)
            cmd.ExecuteNonQuery()
            ' The connection is closed only after the update succeeds.
            conn.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
