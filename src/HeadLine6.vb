''' <summary>
''' Lets the user select up to seven images, H41 to H47, each paired with a checkbox (CH41 to CH47)
''' that mirrors the Stts flag of its PalmMaster row. On load, each checkbox is shown and checked
''' only when a row with that ImageName has Stts = Yes. Clicking an image marks its row selected,
''' gives it a 3D border and fills lblHdng and RichTextBox1 from the row, in the language chosen by
''' PalmMaster's rbEnglish. Clicking a visible checkbox clears that selection on screen and in the
''' table. BtnClose, after the user confirms, clears Stts for an id range and closes the form, while
''' the Prev and Next buttons open sibling forms as MDI children of PalmMaster.
''' </summary>
Public Class HeadLine6
    ''' <summary>
    ''' Shows HeadLine5 inside the PalmMaster MDI container and then closes this form. Unlike
    ''' BtnClose, it leaves Stts untouched, so the selections made here are still there when this
    ''' form is loaded again.
    ''' </summary>
    Private Sub BtnPrv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrv.Click
        Try
            HeadLine5.MdiParent = PalmMaster
            HeadLine5.Show()
            HeadLine5.Focus()

            ' Close runs only after the other form is shown, so if Show or Focus throws, the Catch
            ' skips it and this form stays open.
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Opens Head_Life1 as an MDI child of PalmMaster without closing this form and without
    ''' touching Stts.
    ''' </summary>
    Private Sub btnNxt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNxt.Click
        Try
            Head_Life1.MdiParent = PalmMaster
            Head_Life1.Show()
            Head_Life1.Focus()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the checkbox state from the table so that the form reopens with the selections last
    ''' saved by the image and checkbox handlers.
    ''' </summary>
    Private Sub HeadLine6_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Read returns True when at least one row with this ImageName has Stts = Yes, which
            ' shows CH41 ticked; with no such row, CH41 is hidden and unchecked. For example, if
            ' the H41 row holds Stts = No, Read is False and CH41 disappears. Load matches rows by
            ' ImageName while the click handlers update by ChkBoxName, so the two stay in step
            ' only if both columns point to the same row.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='H41'")
            If MyReader.Read() Then
                CH41.Checked = True
                CH41.Visible = True
            Else
                CH41.Visible = False
                CH41.Checked = False
            End If

            ' Same check as for H41, applied to the H42 row and CH42.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='H42'")
            If MyReader.Read() Then
                CH42.Checked = True
                CH42.Visible = True
            Else
                CH42.Visible = False
                CH42.Checked = False
            End If

            ' Same check for H43 and CH43.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='H43'")
            If MyReader.Read() Then
                CH43.Checked = True
                CH43.Visible = True
            Else
                CH43.Visible = False
                CH43.Checked = False
            End If

            ' Same check for H44 and CH44.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='H44'")
            If MyReader.Read() Then
                CH44.Checked = True
                CH44.Visible = True
            Else
                CH44.Visible = False
                CH44.Checked = False
            End If

            ' Same check for H45 and CH45.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='H45'")
            If MyReader.Read() Then
                CH45.Checked = True
                CH45.Visible = True
            Else
                CH45.Visible = False
                CH45.Checked = False
            End If

            ' Same check for H46 and CH46.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='H46'")
            If MyReader.Read() Then
                CH46.Checked = True
                CH46.Visible = True
            Else
                CH46.Visible = False
                CH46.Checked = False
            End If

            ' Same check for H47 and CH47.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='H47'")
            If MyReader.Read() Then
                CH47.Checked = True
                CH47.Visible = True
            Else
                CH47.Visible = False
                CH47.Checked = False
            End If

            ' Setting the minimum and maximum to the current size locks the form's size, so the
            ' user cannot resize it. Because this runs after the queries, an exception in any
            ' query skips it and leaves the form resizable.
            Me.MaximumSize = Me.Size
            Me.MinimumSize = Me.Size
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Each pair of hover and leave handlers shows a hand cursor over one clickable image and
    ''' restores the default cursor on leave. The Handles clause, not the PictureBoxN method name,
    ''' decides which image a handler serves.
    ''' </summary>
    Private Sub PictureBox1_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles H41.MouseHover
        H41.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox1_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles H41.MouseLeave
        H41.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox2_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles H42.MouseHover
        H42.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox2_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles H42.MouseLeave
        H42.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox3_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles H43.MouseHover
        H43.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox3_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles H43.MouseLeave
        H43.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox7_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles H44.MouseHover
        H44.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox7_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles H44.MouseLeave
        H44.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox4_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles H45.MouseHover
        H45.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox4_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles H45.MouseLeave
        H45.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox8_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles H46.MouseHover
        H46.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox8_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles H46.MouseLeave
        H46.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox5_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles H47.MouseHover
        H47.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox5_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles H47.MouseLeave
        H47.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Handles a click on H41: it marks the H41 row selected, highlights the image and shows that
    ''' row's heading and description. The other six image handlers below repeat these steps with
    ''' their own names, so any change here has to be copied to all seven.
    ''' </summary>
    Public Sub P17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles H41.Click
        Try
            ' The update is written only when the box was unchecked, so clicking an already
            ' selected image again just redisplays its text without another write.
            If Not CH41.Checked Then
                CH41.Checked = True
                CH41.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CH41'")
            End If

            ' Only the clicked image gets a 3D border and the other six are reset to None, so at
            ' most one image looks current at a time.
            H41.BorderStyle = BorderStyle.Fixed3D
            H42.BorderStyle = BorderStyle.None
            H43.BorderStyle = BorderStyle.None
            H44.BorderStyle = BorderStyle.None
            H45.BorderStyle = BorderStyle.None
            H46.BorderStyle = BorderStyle.None
            H47.BorderStyle = BorderStyle.None
            ' Blanking both controls first means that if no row matches or the read throws, the
            ' area stays empty instead of showing the previously clicked image's text.
            lblHdng.Text = ""
            RichTextBox1.Text = ""

            ' Only the first row returned is used; any further rows with the same ImageName are
            ' ignored.
            executereader("Select * From PalmMaster Where ImageName = 'H41'")
            If MyReader.Read Then
                ' English mode sets fntEnglish and uses the Heading and Desc columns, adding " :-"
                ' to the heading, so a heading of "Line" shows as "Line :-". Otherwise the form
                ' uses fntHindi with HeadingH and DescH, with no suffix. The font is set in both
                ' branches so that it always matches the text just loaded.
                If PalmMaster.rbEnglish.Checked Then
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
    ''' Same steps as P17_Click, for H42 and CH42.
    ''' </summary>
    Public Sub P18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles H42.Click
        Try
            If Not CH42.Checked Then
                CH42.Checked = True
                CH42.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CH42'")
            End If

            H42.BorderStyle = BorderStyle.Fixed3D
            H41.BorderStyle = BorderStyle.None
            H43.BorderStyle = BorderStyle.None
            H44.BorderStyle = BorderStyle.None
            H45.BorderStyle = BorderStyle.None
            H46.BorderStyle = BorderStyle.None
            H47.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""

            ' Loads the H42 row, using the same column choice by language as P17_Click.
            executereader("Select * From PalmMaster Where ImageName = 'H42'")
            If MyReader.Read Then
                If PalmMaster.rbEnglish.Checked Then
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
    ''' Same steps as P17_Click, for H43 and CH43.
    ''' </summary>
    Public Sub P19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles H43.Click
        Try
            If Not CH43.Checked Then
                CH43.Checked = True
                CH43.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CH43'")
            End If

            H43.BorderStyle = BorderStyle.Fixed3D
            H42.BorderStyle = BorderStyle.None
            H41.BorderStyle = BorderStyle.None
            H44.BorderStyle = BorderStyle.None
            H45.BorderStyle = BorderStyle.None
            H46.BorderStyle = BorderStyle.None
            H47.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            ' Loads the H43 row for display.
            executereader("Select * From PalmMaster Where ImageName = 'H43'")
            If MyReader.Read Then
                If PalmMaster.rbEnglish.Checked Then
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
    ''' Same steps as P17_Click, for H44 and CH44.
    ''' </summary>
    Public Sub P20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles H44.Click
        Try
            If Not CH44.Checked Then
                CH44.Checked = True
                CH44.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CH44'")
            End If

            H44.BorderStyle = BorderStyle.Fixed3D
            H42.BorderStyle = BorderStyle.None
            H43.BorderStyle = BorderStyle.None
            H41.BorderStyle = BorderStyle.None
            H45.BorderStyle = BorderStyle.None
            H46.BorderStyle = BorderStyle.None
            H47.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            ' Loads the H44 row for display.
            executereader("Select * From PalmMaster Where ImageName = 'H44'")
            If MyReader.Read Then
                If PalmMaster.rbEnglish.Checked Then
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
    ''' Same steps as P17_Click, for H45 and CH45.
    ''' </summary>
    Public Sub P21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles H45.Click
        Try
            If Not CH45.Checked Then
                CH45.Checked = True
                CH45.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CH45'")
            End If

            H45.BorderStyle = BorderStyle.Fixed3D
            H42.BorderStyle = BorderStyle.None
            H43.BorderStyle = BorderStyle.None
            H44.BorderStyle = BorderStyle.None
            H41.BorderStyle = BorderStyle.None
            H46.BorderStyle = BorderStyle.None
            H47.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            ' Loads the H45 row for display.
            executereader("Select * From PalmMaster Where ImageName = 'H45'")
            If MyReader.Read Then
                If PalmMaster.rbEnglish.Checked Then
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
    ''' Same steps as P17_Click, for H46 and CH46.
    ''' </summary>
    Public Sub P22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles H46.Click
        Try
            If Not CH46.Checked Then
                CH46.Checked = True
                CH46.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CH46'")
            End If

            H46.BorderStyle = BorderStyle.Fixed3D
            H42.BorderStyle = BorderStyle.None
            H43.BorderStyle = BorderStyle.None
            H44.BorderStyle = BorderStyle.None
            H45.BorderStyle = BorderStyle.None
            H41.BorderStyle = BorderStyle.None
            H47.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            ' Loads the H46 row for display.
            executereader("Select * From PalmMaster Where ImageName = 'H46'")
            If MyReader.Read Then
                If PalmMaster.rbEnglish.Checked Then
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
    ''' Same steps as P17_Click, for H47 and CH47.
    ''' </summary>
    Public Sub P23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles H47.Click
        Try
            If Not CH47.Checked Then
                CH47.Checked = True
                CH47.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CH47'")
            End If

            H47.BorderStyle = BorderStyle.Fixed3D
            H42.BorderStyle = BorderStyle.None
            H43.BorderStyle = BorderStyle.None
            H44.BorderStyle = BorderStyle.None
            H45.BorderStyle = BorderStyle.None
            H46.BorderStyle = BorderStyle.None
            H41.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            ' Loads the H47 row for display.
            executereader("Select * From PalmMaster Where ImageName = 'H47'")
            If MyReader.Read Then
                If PalmMaster.rbEnglish.Checked Then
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
    ''' Confirms with the user before discarding selections, because closing through this button
    ''' resets Stts in the table, which the Prev button does not do.
    ''' </summary>
    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        Dim answer As String
        Try
            ' YesNo asks for Yes and No buttons only, so the dialog has no Cancel button.
            answer = MsgBox("If You Close This Page, All Selected Head Lines Will Be Cancelled. Do You Wish To Exit This Page ?", MsgBoxStyle.YesNo)
            If answer = vbYes Then
                ' Resets Stts to No for every row whose ImageName starts with H and whose id is
                ' from 84 to 130 inclusive. The selection is by that id range, not only by this
                ' form's seven checkboxes, and the form closes only after the update has been
                ' issued.
                executereader("update PalmMaster Set Stts=No Where ImageName like 'H%'and id>83 and id<131")
                Me.Close()
            ElseIf answer = vbNo Then
                ' Answering No leaves both the table and the form unchanged.
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' CH41 is visible only while H41 is selected, so clicking it deselects: it hides and unchecks
    ''' the box, removes H41's border and sets the row's Stts to No. The heading and description are
    ''' blanked even when they belong to a different image clicked later.
    ''' </summary>
    Private Sub CH41_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CH41.Click
        Try
            CH41.Visible = False
            CH41.Checked = False
            lblHdng.Text = ""
            H41.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CH41'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same deselect steps as CH41_Click, for H42 and its row.
    ''' </summary>
    Private Sub CH42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CH42.Click
        Try
            CH42.Visible = False
            CH42.Checked = False
            lblHdng.Text = ""
            H42.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CH42'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same deselect steps, for H43 and its row.
    ''' </summary>
    Private Sub CH43_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CH43.Click
        Try
            CH43.Visible = False
            CH43.Checked = False
            lblHdng.Text = ""
            H43.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CH43'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same deselect steps, for H44 and its row.
    ''' </summary>
    Private Sub CH44_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CH44.Click
        Try
            CH44.Visible = False
            CH44.Checked = False
            lblHdng.Text = ""
            H44.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CH44'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same deselect steps, for H45 and its row.
    ''' </summary>
    Private Sub CH45_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CH45.Click
        Try
            CH45.Visible = False
            CH45.Checked = False
            lblHdng.Text = ""
            H45.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CH45'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same deselect steps, for H46 and its row.
    ''' </summary>
    Private Sub CH46_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CH46.Click
        Try
            CH46.Visible = False
            CH46.Checked = False
            lblHdng.Text = ""
            H46.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CH46'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same deselect steps, for H47 and its row; like the others, it shows any database error in a
    ''' message box and leaves the controls already changed.
    ''' </summary>
    Private Sub CH47_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CH47.Click
        Try
            CH47.Visible = False
            CH47.Checked = False
            lblHdng.Text = ""
            H47.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CH47'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
