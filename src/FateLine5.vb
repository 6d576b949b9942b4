''' <summary>
''' Shows eight pictures, F33 to F40, each paired with a tick box, CF33 to CF40, and keeps each pick
''' in the Stts column of the PalmMaster table. On load, each box is set from its stored Stts value.
''' Clicking a picture marks it as picked, stores Stts=yes, outlines it and shows its heading and
''' description in English or Hindi, following the rbEnglish option on the PalmMaster form. Clicking
''' a tick box undoes the pick. All database work goes through executereader, and each result is
''' read from the shared MyReader straight after its own query, so no other query may run between
''' the two. Previous and Next swap this form for FateLine4 or FateLine6 inside the PalmMaster
''' window, and Close clears the stored picks after the user confirms.
''' </summary>
Public Class FateLine5


    ''' <summary>
    ''' Opens FateLine4 in place of this form. Stts values are not touched here, unlike in
    ''' BtnClose_Click, so picks made on this page stay stored when the user moves between pages.
    ''' </summary>
    Private Sub BtnPrv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrv.Click
        Try
            ' Setting MdiParent before Show makes the form open inside the PalmMaster window
            ' rather than as a separate top-level window.
            FateLine4.MdiParent = PalmMaster
            FateLine4.Show()
            FateLine4.Focus()
            ' Close comes last, so the other page is already showing. If an earlier step throws,
            ' the message box appears and this form stays open.
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Opens FateLine6 in place of this form, with the same order of steps as BtnPrv_Click.
    ''' </summary>
    Private Sub btnNxt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNxt.Click
        Try
            FateLine6.MdiParent = PalmMaster
            FateLine6.Show()
            FateLine6.Focus()
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Handles this form's Load event. Each tick box is shown ticked only when
    ''' its picture's row has Stts = Yes, so choices saved earlier reappear when the page is
    ''' reopened.
    ''' </summary>
    Private Sub FateLine5_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' MyReader.Read is True only when a row for F33 with Stts = Yes exists, so that one
            ' answer decides between shown and ticked, or hidden and cleared. Each of the next
            ' seven blocks repeats this for one picture.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='F33'")
            If MyReader.Read Then
                CF33.Checked = True
                CF33.Visible = True
            Else
                ' An unpicked box is hidden as well as cleared, so a visible tick always means a
                ' stored pick. The box shows again when its picture is clicked.
                CF33.Visible = False
                CF33.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='F34'")
            If MyReader.Read Then
                CF34.Checked = True
                CF34.Visible = True
            Else
                CF34.Visible = False
                CF34.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='F35'")
            If MyReader.Read Then
                CF35.Checked = True
                CF35.Visible = True
            Else
                CF35.Visible = False
                CF35.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='F36'")
            If MyReader.Read Then
                CF36.Checked = True
                CF36.Visible = True
            Else
                CF36.Visible = False
                CF36.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='F37'")
            If MyReader.Read Then
                CF37.Checked = True
                CF37.Visible = True
            Else
                CF37.Visible = False
                CF37.Checked = False
            End If


            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='F38'")
            If MyReader.Read Then
                CF38.Checked = True
                CF38.Visible = True
            Else
                CF38.Visible = False
                CF38.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='F39'")
            If MyReader.Read Then
                CF39.Checked = True
                CF39.Visible = True
            Else
                CF39.Visible = False
                CF39.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='F40'")
            If MyReader.Read Then
                CF40.Checked = True
                CF40.Visible = True
            Else
                CF40.Visible = False
                CF40.Checked = False
            End If

            ' Pinning both the largest and smallest size to the size at load stops the user from
            ' resizing the form. These lines sit after the queries, so a failing query skips them
            ' and the form stays resizable.
            Me.MaximumSize = Me.Size
            Me.MinimumSize = Me.Size

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Each hover handler shows a hand cursor over a picture to signal that it can be clicked, and
    ''' the matching MouseLeave handler restores the default cursor. The Handles clause, not the
    ''' number in the name, decides which picture each pair serves.
    ''' </summary>
    Private Sub PictureBox1_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles F33.MouseHover
        Me.F33.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox1_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles F33.MouseLeave
        Me.F33.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox2_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles F34.MouseHover
        Me.F34.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox2_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles F34.MouseLeave
        Me.F34.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox3_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles F35.MouseHover
        Me.F35.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox3_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles F35.MouseLeave
        Me.F35.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' The PictureBox7 pair serves F36, and the PictureBox4 pair below serves F37, so the numbers
    ''' in these names do not follow picture order.
    ''' </summary>
    Private Sub PictureBox7_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles F36.MouseHover
        Me.F36.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox7_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles F36.MouseLeave
        Me.F36.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox4_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles F37.MouseHover
        Me.F37.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox4_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles F37.MouseLeave
        Me.F37.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' The PictureBox8 pair serves F38.
    ''' </summary>
    Private Sub PictureBox8_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles F38.MouseHover
        Me.F38.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox8_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles F38.MouseLeave
        Me.F38.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' The PictureBox5 pair serves F39, and the PictureBox6 pair below serves F40.
    ''' </summary>
    Private Sub PictureBox5_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles F39.MouseHover
        Me.F39.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox5_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles F39.MouseLeave
        Me.F39.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox6_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles F40.MouseHover
        Me.F40.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox6_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles F40.MouseLeave
        Me.F40.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Handles a click on picture F33. It records the pick, outlines the picture and loads its text
    ''' into lblHdng and RichTextBox1. The handlers P17 to P24 serve F33 to F40 in that order.
    ''' </summary>
    Public Sub P17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles F33.Click
        Try
            ' The tick and the update run only when the box is not yet ticked, so clicking a
            ' picture that is already picked just shows its text again.
            If CF33.Checked = False Then
                CF33.Checked = True
                CF33.Visible = True
                ' The update matches on ChkBoxName, while the load step reads by ImageName. A pick
                ' saved here therefore shows again on reload only when the row with ChkBoxName
                ' CF33 also has ImageName F33.
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CF33'")
            End If
            ' Exactly one picture gets the Fixed3D border and the other seven are set to None. The
            ' outline therefore marks the last picture clicked, while the visible ticks mark all
            ' picked pictures.
            F33.BorderStyle = BorderStyle.Fixed3D
            F34.BorderStyle = BorderStyle.None
            F35.BorderStyle = BorderStyle.None
            F36.BorderStyle = BorderStyle.None
            F37.BorderStyle = BorderStyle.None
            F38.BorderStyle = BorderStyle.None
            F39.BorderStyle = BorderStyle.None
            F40.BorderStyle = BorderStyle.None
            ' The heading and text are cleared first, so if no row for F33 is found, the panel
            ' stays empty instead of keeping the text of the picture clicked before.
            Me.lblHdng.Text = ""
            RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'F33'")
            If MyReader.Read Then
                ' The language is read from PalmMaster.rbEnglish at click time, so the text
                ' follows whichever option is set when the picture is clicked. The label and the
                ' text box always switch font together.
                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish
                    RichTextBox1.Font = fntEnglish
                    ' Only the English heading gets " :-" added; for example, a stored Heading of
                    ' "Long" shows as "Long :-". The Hindi heading below is shown exactly as
                    ' stored.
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
            ' Any failure, such as a column missing from the row, ends in a message box. Steps
            ' done before the failure stay done, so the tick and the stored Stts=yes can remain
            ' while the panel is left blank.
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same steps as the F33 handler, keyed on CF34 and ImageName F34.
    ''' </summary>
    Public Sub P18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles F34.Click
        Try
            If CF34.Checked = False Then
                CF34.Checked = True
                CF34.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CF34'")
            End If
            F34.BorderStyle = BorderStyle.Fixed3D
            F33.BorderStyle = BorderStyle.None
            F35.BorderStyle = BorderStyle.None
            F36.BorderStyle = BorderStyle.None
            F37.BorderStyle = BorderStyle.None
            F38.BorderStyle = BorderStyle.None
            F39.BorderStyle = BorderStyle.None
            F40.BorderStyle = BorderStyle.None
            Me.lblHdng.Text = ""
            RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'F34'")
            If MyReader.Read Then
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
    ''' Same steps for F35 and CF35. The eight borders are reset in a different order here, which
    ''' makes no difference because F35 is the only one set to Fixed3D.
    ''' </summary>
    Public Sub P19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles F35.Click
        Try
            If CF35.Checked = False Then
                CF35.Checked = True
                CF35.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CF35'")
            End If
            F35.BorderStyle = BorderStyle.Fixed3D
            F34.BorderStyle = BorderStyle.None
            F33.BorderStyle = BorderStyle.None
            F36.BorderStyle = BorderStyle.None
            F37.BorderStyle = BorderStyle.None
            F38.BorderStyle = BorderStyle.None
            F39.BorderStyle = BorderStyle.None
            F40.BorderStyle = BorderStyle.None
            Me.lblHdng.Text = ""
            RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'F35'")
            If MyReader.Read Then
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
    ''' Same steps for F36 and CF36.
    ''' </summary>
    Public Sub P20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles F36.Click
        Try
            If CF36.Checked = False Then
                CF36.Checked = True
                CF36.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CF36'")
            End If
            F36.BorderStyle = BorderStyle.Fixed3D
            F34.BorderStyle = BorderStyle.None
            F35.BorderStyle = BorderStyle.None
            F33.BorderStyle = BorderStyle.None
            F37.BorderStyle = BorderStyle.None
            F38.BorderStyle = BorderStyle.None
            F39.BorderStyle = BorderStyle.None
            F40.BorderStyle = BorderStyle.None
            Me.lblHdng.Text = ""
            RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'F36'")
            If MyReader.Read Then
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
    ''' Same steps for F37 and CF37.
    ''' </summary>
    Public Sub P21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles F37.Click
        Try
            If CF37.Checked = False Then
                CF37.Checked = True
                CF37.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CF37'")
            End If
            F37.BorderStyle = BorderStyle.Fixed3D
            F34.BorderStyle = BorderStyle.None
            F35.BorderStyle = BorderStyle.None
            F36.BorderStyle = BorderStyle.None
            F33.BorderStyle = BorderStyle.None
            F38.BorderStyle = BorderStyle.None
            F39.BorderStyle = BorderStyle.None
            F40.BorderStyle = BorderStyle.None
            Me.lblHdng.Text = ""
            RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'F37'")
            If MyReader.Read Then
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
    ''' Same steps for F38 and CF38.
    ''' </summary>
    Public Sub P22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles F38.Click
        Try
            If CF38.Checked = False Then
                CF38.Checked = True
                CF38.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CF38'")
            End If
            F38.BorderStyle = BorderStyle.Fixed3D
            F34.BorderStyle = BorderStyle.None
            F35.BorderStyle = BorderStyle.None
            F36.BorderStyle = BorderStyle.None
            F37.BorderStyle = BorderStyle.None
            F33.BorderStyle = BorderStyle.None
            F39.BorderStyle = BorderStyle.None
            F40.BorderStyle = BorderStyle.None
            Me.lblHdng.Text = ""
            RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'F38'")
            If MyReader.Read Then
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
    ''' Same steps for F39 and CF39.
    ''' </summary>
    Public Sub P23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles F39.Click
        Try
            If CF39.Checked = False Then
                CF39.Checked = True
                CF39.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CF39'")
            End If
            F39.BorderStyle = BorderStyle.Fixed3D
            F34.BorderStyle = BorderStyle.None
            F35.BorderStyle = BorderStyle.None
            F36.BorderStyle = BorderStyle.None
            F37.BorderStyle = BorderStyle.None
            F38.BorderStyle = BorderStyle.None
            F33.BorderStyle = BorderStyle.None
            F40.BorderStyle = BorderStyle.None
            Me.lblHdng.Text = ""
            RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'F39'")
            If MyReader.Read Then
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
    ''' Same steps for F40 and CF40. The outline and text depend only on this handler's picture,
    ''' whatever was clicked before.
    ''' </summary>
    Public Sub P24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles F40.Click
        Try
            If CF40.Checked = False Then
                CF40.Checked = True
                CF40.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CF40'")
            End If
            F40.BorderStyle = BorderStyle.Fixed3D
            F34.BorderStyle = BorderStyle.None
            F35.BorderStyle = BorderStyle.None
            F36.BorderStyle = BorderStyle.None
            F37.BorderStyle = BorderStyle.None
            F38.BorderStyle = BorderStyle.None
            F39.BorderStyle = BorderStyle.None
            F33.BorderStyle = BorderStyle.None
            Me.lblHdng.Text = ""
            RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'F40'")
            If MyReader.Read Then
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
    ''' Asks for confirmation before leaving. Yes clears the stored picks and closes the form. No
    ''' leaves the form open with its picks stored and ticked.
    ''' </summary>
    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        Try
            Dim answer As String = MsgBox("If You Close This Page, All Selected Fate Lines Will Be Cancelled. Do You Wish To Exit This Page ?", MsgBoxStyle.YesNo)
            If answer = MsgBoxResult.Yes Then
                ' The LIKE pattern resets Stts on every row whose ImageName it matches, not only
                ' the rows for F33 to F40, and it does so before the form closes.
                executereader("update PalmMaster Set Stts=No Where ImageName like 'F%'")
                Me.Close()
            ElseIf answer = MsgBoxResult.No Then
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Handles a click on a visible tick box, which exists only for a picked picture, so this
    ''' handler undoes a pick. It hides and clears the box, removes the outline from F33, blanks the
    ''' panel and writes Stts=No, the reverse of the picture-click handler.
    ''' </summary>
    Private Sub CF33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CF33.Click
        Try
            CF33.Visible = False
            ' Checked is set explicitly, so the result does not depend on how the box toggles
            ' itself when clicked.
            CF33.Checked = False
            F33.BorderStyle = BorderStyle.None
            Me.lblHdng.Text = ""
            ' The panel is cleared even when it is showing the text of a different picture.
            RichTextBox1.Text = ""
            ' This matches on ChkBoxName, the same key used by the update in the picture-click
            ' handler, so the two handlers switch the same row on and off.
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CF33'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Undoes the pick for F34 with the same steps as CF33_Click.
    ''' </summary>
    Private Sub CF34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CF34.Click
        Try
            CF34.Visible = False
            CF34.Checked = False
            F34.BorderStyle = BorderStyle.None
            Me.lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CF34'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Undoes the pick for F35.
    ''' </summary>
    Private Sub CF35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CF35.Click
        Try
            CF35.Visible = False
            CF35.Checked = False
            F35.BorderStyle = BorderStyle.None
            Me.lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CF35'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Undoes the pick for F36.
    ''' </summary>
    Private Sub CF36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CF36.Click
        Try
            CF36.Visible = False
            CF36.Checked = False
            F36.BorderStyle = BorderStyle.None
            Me.lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CF36'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Undoes the pick for F37.
    ''' </summary>
    Private Sub CF37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CF37.Click
        Try
            CF37.Visible = False
            CF37.Checked = False
            F37.BorderStyle = BorderStyle.None
            Me.lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CF37'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Undoes the pick for F38.
    ''' </summary>
    Private Sub CF38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CF38.Click
        Try
            CF38.Visible = False
            CF38.Checked = False
            F38.BorderStyle = BorderStyle.None
            Me.lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CF38'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Undoes the pick for F39.
    ''' </summary>
    Private Sub CF39_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CF39.Click
        Try
            CF39.Visible = False
            CF39.Checked = False
            F39.BorderStyle = BorderStyle.None
            Me.lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CF39'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Undoes the pick for F40. Once this row is stored as No, the load step hides CF40 the next
    ''' time the form opens.
    ''' </summary>
    Private Sub CF40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CF40.Click
        Try
            CF40.Visible = False
            CF40.Checked = False
            F40.BorderStyle = BorderStyle.None
            Me.lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CF40'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
