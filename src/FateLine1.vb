''' <summary>
''' Lets the user pick among eight pictures, F1 to F8, and stores each pick in the Stts column of
''' the PalmMaster table so it is still there when the form is reopened. On load, each checkbox CF1
''' to CF8 is shown and ticked only if its picture's row is marked Yes. Clicking a picture marks it
''' Yes, gives it the only raised border, and shows its heading and description using either
''' fntEnglish or fntHindi, depending on the rbEnglish option on the PalmMaster form. Clicking a
''' checkbox unmarks its picture and hides the box again, and BtnClose unmarks every F row. BtnPrv
''' and btnNxt open HeartLine7 and FateLine2 as children of the PalmMaster MDI parent.
''' </summary>
Public Class FateLine1


    ''' <summary>
    ''' Opens HeartLine7 without closing this form, unlike btnNxt, so both stay open inside
    ''' PalmMaster and this form keeps its ticked boxes on screen.
    ''' </summary>
    Private Sub BtnPrv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrv.Click
        Try

            ' The MDI parent must be set before Show, because the form is then created as a child
            ' window of PalmMaster rather than as a separate top-level window.
            HeartLine7.MdiParent = PalmMaster
            HeartLine7.Show()
            HeartLine7.Focus()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
  
    ''' <summary>
    ''' Moves on to FateLine2. The picks already written to PalmMaster are left as they are, so they
    ''' are still there if this form is opened again.
    ''' </summary>
    Private Sub btnNxt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNxt.Click
        Try
            FateLine2.MdiParent = PalmMaster
            FateLine2.Show()
            FateLine2.Focus()
            ' Closing comes last. If Show or Focus throws, the catch below reports the error and
            ' this form stays open instead of leaving the user with no window.
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the tick state from the database. For each of the eight pictures it runs one query
    ''' against its ImageName and checks whether any row comes back.
    ''' </summary>
    Private Sub FateLine1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            ' Stts is compared with Yes, so only rows whose flag was set by a picture click, and
            ' not cleared since, count as selected.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='F1'")
            ' A returned row means the picture is selected: the box is both ticked and made
            ' visible. No row hides and unticks it, so a box is visible exactly when it is ticked.
            If MyReader.Read = True Then
                CF1.Checked = True
                CF1.Visible = True
            Else
                CF1.Visible = False
                CF1.Checked = False
            End If
            ' The same pattern repeats for F2 to F8. Each query replaces the previous one, so only
            ' the current MyReader row is inspected at each step.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='F2'")
            If MyReader.Read = True Then
                CF2.Checked = True
                CF2.Visible = True
            Else
                CF2.Visible = False
                CF2.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='F3'")
            If MyReader.Read = True Then
                CF3.Checked = True
                CF3.Visible = True
            Else
                CF3.Visible = False
                CF3.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='F4'")
            If MyReader.Read = True Then
                CF4.Checked = True
                CF4.Visible = True
            Else
                CF4.Visible = False
                CF4.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='F5'")
            If MyReader.Read = True Then
                CF5.Checked = True
                CF5.Visible = True
            Else
                CF5.Visible = False
                CF5.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='F6'")
            If MyReader.Read = True Then
                CF6.Checked = True
                CF6.Visible = True
            Else
                CF6.Visible = False
                CF6.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='F7'")
            If MyReader.Read = True Then
                CF7.Checked = True
                CF7.Visible = True
            Else
                CF7.Visible = False
                CF7.Checked = False
            End If
            ' This query reads by ImageName, but the click handlers write by ChkBoxName. The state
            ' only carries over between sessions if the row with ImageName 'F8' also has
            ' ChkBoxName 'CF8', and likewise for the other seven.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='F8'")
            If MyReader.Read = True Then
                CF8.Checked = True
                CF8.Visible = True
            Else
                CF8.Visible = False
                CF8.Checked = False
            End If
            ' Setting the maximum and minimum size to the current size stops the user from
            ' resizing the form. This happens only after all eight checks succeed; an earlier
            ' exception skips it.
            Me.MaximumSize = Me.Size
            Me.MinimumSize = Me.Size
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The handler names do not match the picture numbers (PictureBox7 handles F4, for example).
    ''' The Handles clause decides which picture each pair of hover and leave handlers serves.
    ''' </summary>
    Private Sub PictureBox1_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles F1.MouseHover
        ' A hand cursor on hover signals that the picture is clickable. The matching MouseLeave
        ' handler puts back the default cursor.
        F1.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles F1.MouseLeave
        F1.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox2_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles F2.MouseHover
        F2.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles F2.MouseLeave
        F2.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox3_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles F3.MouseHover
        F3.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles F3.MouseLeave
        F3.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' This pair belongs to F4 despite the PictureBox7 name. Renaming the handlers is harmless as
    ''' long as the Handles clause stays the same.
    ''' </summary>
    Private Sub PictureBox7_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles F4.MouseHover
        F4.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox7_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles F4.MouseLeave
        F4.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox4_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles F5.MouseHover
        F5.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles F5.MouseLeave
        F5.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox8_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles F6.MouseHover
        F6.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox8_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles F6.MouseLeave
        F6.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox5_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles F7.MouseHover
        F7.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox5_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles F7.MouseLeave
        F7.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox6_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles F8.MouseHover
        F8.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox6_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles F8.MouseLeave
        F8.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Selects F1 and shows its text. The seven handlers that follow repeat this body for F2 to F8,
    ''' changing only the picture, checkbox and ImageName.
    ''' </summary>
    Public Sub P17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles F1.Click
        Try
            ' The update runs only when the box is not already ticked. Clicking an already
            ' selected picture redisplays its text without writing to the database again.
            If Not CF1.Checked = True Then
                CF1.Checked = True
                CF1.Visible = True
                ' The row is found by ChkBoxName 'CF1', while the load and display queries use
                ' ImageName 'F1', so both columns must identify the same row.
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CF1'")
            End If
            ' Raising F1 and flattening all seven others keeps exactly one picture highlighted,
            ' whichever was highlighted before.
            F1.BorderStyle = BorderStyle.Fixed3D
            F2.BorderStyle = BorderStyle.None
            F3.BorderStyle = BorderStyle.None
            F4.BorderStyle = BorderStyle.None
            F5.BorderStyle = BorderStyle.None
            F6.BorderStyle = BorderStyle.None
            F7.BorderStyle = BorderStyle.None
            F8.BorderStyle = BorderStyle.None
            ' Both fields are cleared before the lookup. If no row matches ImageName 'F1', they
            ' stay empty instead of showing the previously clicked picture's text.
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            ' Reads every column because the choice between the English and Hindi columns is made
            ' only after the row is fetched.
            executereader("Select * From PalmMaster Where ImageName = 'F1'")
            If MyReader.Read = True Then
                ' The language comes from the rbEnglish radio button on the PalmMaster form at the
                ' moment of the click. Switching languages later does not refresh text that is
                ' already shown.
                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish
                    RichTextBox1.Font = fntEnglish
                    ' Only the English heading gets the suffix. For example, a Heading value of
                    ' "Fate" displays as "Fate :-", while HeadingH is shown unchanged.
                    lblHdng.Text = MyReader("Heading") & " :-"
                    ' A null Desc value cannot be assigned as text here. The resulting exception
                    ' ends up in the catch below, after the heading has already been set.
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
    ''' Same behaviour as the F1 handler, but for F2 and CF2. F2 gets the raised border and the rest
    ''' are flattened.
    ''' </summary>
    Public Sub P18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles F2.Click
        Try

            If Not CF2.Checked = True Then
                CF2.Checked = True
                CF2.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CF2'")
            End If
            F2.BorderStyle = BorderStyle.Fixed3D
            F1.BorderStyle = BorderStyle.None
            F3.BorderStyle = BorderStyle.None
            F4.BorderStyle = BorderStyle.None
            F5.BorderStyle = BorderStyle.None
            F6.BorderStyle = BorderStyle.None
            F7.BorderStyle = BorderStyle.None
            F8.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'F2'")
            If MyReader.Read = True Then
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
    ''' F3 version of the picture click: marks CF3 and row CF3 when not yet ticked, then shows the
    ''' F3 row's text.
    ''' </summary>
    Public Sub P19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles F3.Click
        Try

            If Not CF3.Checked = True Then
                CF3.Checked = True
                CF3.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CF3'")
            End If
            F3.BorderStyle = BorderStyle.Fixed3D
            F2.BorderStyle = BorderStyle.None
            F1.BorderStyle = BorderStyle.None
            F4.BorderStyle = BorderStyle.None
            F5.BorderStyle = BorderStyle.None
            F6.BorderStyle = BorderStyle.None
            F7.BorderStyle = BorderStyle.None
            F8.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'F3'")
            If MyReader.Read = True Then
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
    ''' F4 version of the picture click, pairing picture F4 with checkbox CF4 and ImageName 'F4'.
    ''' </summary>
    Public Sub P20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles F4.Click
        Try

            If Not CF4.Checked = True Then
                CF4.Checked = True
                CF4.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CF4'")
            End If
            F4.BorderStyle = BorderStyle.Fixed3D
            F2.BorderStyle = BorderStyle.None
            F3.BorderStyle = BorderStyle.None
            F1.BorderStyle = BorderStyle.None
            F5.BorderStyle = BorderStyle.None
            F6.BorderStyle = BorderStyle.None
            F7.BorderStyle = BorderStyle.None
            F8.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'F4'")
            If MyReader.Read = True Then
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
    ''' F5 version of the picture click. Its update is keyed on ChkBoxName 'CF5' and its lookup on
    ''' ImageName 'F5'.
    ''' </summary>
    Public Sub P21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles F5.Click
        Try

            If Not CF5.Checked = True Then
                CF5.Checked = True
                CF5.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CF5'")
            End If
            F5.BorderStyle = BorderStyle.Fixed3D
            F2.BorderStyle = BorderStyle.None
            F3.BorderStyle = BorderStyle.None
            F4.BorderStyle = BorderStyle.None
            F1.BorderStyle = BorderStyle.None
            F6.BorderStyle = BorderStyle.None
            F7.BorderStyle = BorderStyle.None
            F8.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'F5'")
            If MyReader.Read = True Then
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
    ''' F6 version of the picture click. As in the others, a failed query leaves the heading and
    ''' description blank after they were cleared.
    ''' </summary>
    Public Sub P22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles F6.Click
        Try

            If Not CF6.Checked = True Then
                CF6.Checked = True
                CF6.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CF6'")
            End If
            F6.BorderStyle = BorderStyle.Fixed3D
            F2.BorderStyle = BorderStyle.None
            F3.BorderStyle = BorderStyle.None
            F4.BorderStyle = BorderStyle.None
            F5.BorderStyle = BorderStyle.None
            F1.BorderStyle = BorderStyle.None
            F7.BorderStyle = BorderStyle.None
            F8.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'F6'")
            If MyReader.Read = True Then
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
    ''' F7 version of the picture click, raising F7 and flattening the other seven pictures.
    ''' </summary>
    Public Sub P23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles F7.Click
        Try

            If Not CF7.Checked = True Then
                CF7.Checked = True
                CF7.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CF7'")
            End If
            F7.BorderStyle = BorderStyle.Fixed3D
            F2.BorderStyle = BorderStyle.None
            F3.BorderStyle = BorderStyle.None
            F4.BorderStyle = BorderStyle.None
            F5.BorderStyle = BorderStyle.None
            F6.BorderStyle = BorderStyle.None
            F1.BorderStyle = BorderStyle.None
            F8.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'F7'")
            If MyReader.Read = True Then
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
    ''' F8 version of the picture click, the last of the eight near-identical handlers. A change to
    ''' one usually has to be made in all eight.
    ''' </summary>
    Public Sub P24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles F8.Click
        Try

            If Not CF8.Checked = True Then
                CF8.Checked = True
                CF8.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CF8'")
            End If
            F8.BorderStyle = BorderStyle.Fixed3D
            F2.BorderStyle = BorderStyle.None
            F3.BorderStyle = BorderStyle.None
            F4.BorderStyle = BorderStyle.None
            F5.BorderStyle = BorderStyle.None
            F6.BorderStyle = BorderStyle.None
            F7.BorderStyle = BorderStyle.None
            F1.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'F8'")
            If MyReader.Read = True Then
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
    ''' Leaving through this button throws away the whole selection, both in the database and by
    ''' closing the form. btnNxt, by contrast, keeps it.
    ''' </summary>
    Private Sub BtnClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        Try
            Dim answer As String
            ' MsgBox returns a MsgBoxResult, which is stored in a String here and then compared
            ' with vbYes and vbNo below.
            answer = MsgBox("If You Close This Page, All Selected Fate Lines Will Be Cancelled. Do You Wish To Exit This Page ?", MsgBoxStyle.YesNo)
            If answer = vbYes Then
                ' The LIKE pattern 'F%' resets every row whose ImageName starts with F, which
                ' covers F1 to F8 in one statement instead of eight updates by ChkBoxName.
                executereader("update PalmMaster Set Stts=No Where ImageName like 'F%'")
                ' The form closes only after the reset succeeds. If the update throws, the catch
                ' shows the error and the form stays open.
                Me.Close()
            ElseIf answer = vbNo Then
                ' Answering No changes nothing: the selection and the form both stay as they are.
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Unticking CF2 deselects picture F2. Hiding the box means it can only come back by clicking
    ''' F2 again, which ticks it and shows it.
    ''' </summary>
    Private Sub CF2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CF2.Click
        Try
            ' The heading and description are cleared even if they currently show another
            ' picture's text. Only F2's border is reset, so another picture's raised border stays.
            CF2.Visible = False
            CF2.Checked = False
            F2.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            ' The database is updated after the screen changes. If the update fails, the box is
            ' already hidden, although the row is still marked Yes and will show ticked on the
            ' next load.
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CF2'")

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Deselects F1. This is the reverse of the F1 picture click: the box is hidden and unticked,
    ''' the border is flattened and the row is set back to No.
    ''' </summary>
    Private Sub CF1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CF1.Click
        Try
            CF1.Visible = False
            CF1.Checked = False
            F1.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            ' Keyed on ChkBoxName 'CF1', the same key the F1 click uses to set the flag to Yes.
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CF1'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Deselects F3 in the same way. The order of clearing the label and the border makes no
    ''' difference here.
    ''' </summary>
    Private Sub CF3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CF3.Click
        Try
            CF3.Visible = False
            CF3.Checked = False
            lblHdng.Text = ""
            F3.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CF3'")

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Deselects F4. Both display fields are cleared and F4's border is flattened before the row is
    ''' reset to No.
    ''' </summary>
    Private Sub CF4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CF4.Click
        Try
            CF4.Visible = False
            CF4.Checked = False
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            F4.BorderStyle = BorderStyle.None
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CF4'")

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Deselects F5 and writes Stts = No for the row with ChkBoxName 'CF5'.
    ''' </summary>
    Private Sub CF5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CF5.Click
        Try
            CF5.Visible = False
            CF5.Checked = False
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            F5.BorderStyle = BorderStyle.None
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CF5'")

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Deselects F6. Only F6's border changes; whichever picture is highlighted elsewhere keeps its
    ''' raised border.
    ''' </summary>
    Private Sub CF6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CF6.Click
        Try
            CF6.Visible = False
            CF6.Checked = False
            lblHdng.Text = ""
            F6.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CF6'")

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Deselects F7 and resets its row, so the next load will hide CF7.
    ''' </summary>
    Private Sub CF7_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CF7.Click
        Try
            CF7.Visible = False
            CF7.Checked = False
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            F7.BorderStyle = BorderStyle.None
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CF7'")


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Deselects F8, the last of the eight checkbox handlers. Each one repeats this body for its
    ''' own picture and ChkBoxName.
    ''' </summary>
    Private Sub CF8_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CF8.Click
        Try
            CF8.Visible = False
            CF8.Checked = False
            lblHdng.Text = ""
            F8.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CF8'")

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
