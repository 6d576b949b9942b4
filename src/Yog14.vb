''' <summary>
''' Shows eight clickable pictures, C105 to C112, each paired with a checkbox, CC105 to CC112, that
''' marks it as selected, and stores that selection in the Stts column of the PalmMaster table. Load
''' shows and checks a checkbox only if its row is already Yes, so selections survive moving to
''' Yog13 or Yog15 and back. Clicking a picture selects it, writes Stts=Yes, outlines it and fills
''' lblHdng and RichTextBox1 with its heading and description in English or Hindi. Clicking a
''' visible checkbox cancels that one selection, and the close button, after a confirmation, cancels
''' them all.
''' </summary>
Public Class Yog14

    ''' <summary>
    ''' Goes back to the default Yog13 form instance. Stts values are left untouched, so Load
    ''' restores this page's selections the next time it is shown.
    ''' </summary>
    Private Sub BtnPrv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrv.Click
        Try
            ' Setting MdiParent makes Yog13 open inside the PalmMaster window instead of as its
            ' own top-level window.
            Yog13.MdiParent = PalmMaster
            Yog13.Show()
            Yog13.Focus()
            ' This form closes only after the next page has been shown and focused, so the user
            ' stays on a page throughout the switch.
            Me.Close()
        Catch ex As Exception
            ' Errors are only reported in a message box; if one is raised before Me.Close, this
            ' form stays open.
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Moves forward to Yog15 the same way BtnPrv_Click moves back; leaving this way does not reset
    ''' any selection in the table.
    ''' </summary>
    Private Sub btnNxt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNxt.Click
        Try
            Yog15.MdiParent = PalmMaster
            Yog15.Show()
            Yog15.Focus()
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the checkbox state from the table, one query per image in the fixed order C105 to
    ''' C112. An exception in any query skips the remaining checks and the size lock at the end.
    ''' </summary>
    Private Sub Yog14_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' A returned row means this image is currently selected. No row, whether the image is
            ' absent or its Stts is not Yes, hides the checkbox.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C105'")
            ' Only whether a first row exists matters; the ID value itself is never read.
            If MyReader.Read Then
                CC105.Checked = True
                CC105.Visible = True
            Else
                ' Hidden checkboxes are also unchecked. This keeps Visible and Checked in step, as
                ' every handler that changes a checkbox on this form does.
                CC105.Visible = False
                CC105.Checked = False
            End If
            ' Same test for C106; the blocks that follow repeat it for C107 through C112, each
            ' with its own query and read.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C106'")
            If MyReader.Read Then
                CC106.Checked = True
                CC106.Visible = True
            Else
                CC106.Visible = False
                CC106.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C107'")
            If MyReader.Read Then
                CC107.Checked = True
                CC107.Visible = True
            Else
                CC107.Visible = False
                CC107.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C108'")
            If MyReader.Read Then
                CC108.Checked = True
                CC108.Visible = True
            Else
                CC108.Visible = False
                CC108.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C109'")
            If MyReader.Read Then
                CC109.Checked = True
                CC109.Visible = True
            Else
                CC109.Visible = False
                CC109.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C110'")
            If MyReader.Read Then
                CC110.Checked = True
                CC110.Visible = True
            Else
                CC110.Visible = False
                CC110.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C111'")
            If MyReader.Read Then
                CC111.Checked = True
                CC111.Visible = True
            Else
                CC111.Visible = False
                CC111.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C112'")
            If MyReader.Read Then
                CC112.Checked = True
                CC112.Visible = True
            Else
                CC112.Visible = False
                CC112.Checked = False
            End If
            ' Pinning MaximumSize and MinimumSize to the current size stops the user from resizing
            ' the form. This is reached only if all eight checks above succeed.
            Me.MaximumSize = Me.Size
            Me.MinimumSize = Me.Size
        Catch ex As Exception
            ' A failed query leaves the checkboxes for the remaining images in whatever state the
            ' designer gave them.
            MsgBox(ex.Message)
        End Try
    End Sub

#Region "********** Mouse Cursor Handle *********"

    ''' <summary>
    ''' Handler names such as PictureBox1 and PictureBox7 do not follow the C105 to C112 order. The
    ''' Handles clause decides which picture each one serves, so go by that clause, not by the name,
    ''' when editing.
    ''' </summary>
    Private Sub PictureBox1_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C105.MouseHover
        C105.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' Restores the default cursor after the hand set on hover, so the hand shows only while the
    ''' pointer is over the picture.
    ''' </summary>
    Private Sub PictureBox1_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C105.MouseLeave
        C105.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox2_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C106.MouseHover
        C106.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox2_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C106.MouseLeave
        C106.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox3_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C107.MouseHover
        C107.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox3_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C107.MouseLeave
        C107.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox7_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C108.MouseHover
        C108.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox7_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C108.MouseLeave
        C108.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox4_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C109.MouseHover
        C109.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox4_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C109.MouseLeave
        C109.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox8_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C110.MouseHover
        C110.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox8_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C110.MouseLeave
        C110.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox5_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C111.MouseHover
        C111.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox5_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C111.MouseLeave
        C111.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Last pair, for C112. Together with the pairs above, each of the eight pictures has one hover
    ''' handler and one leave handler.
    ''' </summary>
    Private Sub PictureBox6_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C112.MouseHover
        C112.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox6_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C112.MouseLeave
        C112.Cursor = Cursors.Default
    End Sub

#End Region

#Region "********* Click Events ************"

    ''' <summary>
    ''' Selecting a picture takes three steps in order: record the selection if it is new, move the
    ''' 3D outline to this picture, and show its text. The sibling handlers below are identical
    ''' apart from the image and checkbox names, so a change here must be repeated in all eight.
    ''' </summary>
    Sub P17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C105.Click
        Try
            ' The update runs only when the box was unchecked. Clicking an already selected
            ' picture just redisplays its text without writing to the table.
            If CC105.Checked = False Then
                CC105.Checked = True
                CC105.Visible = True
                ' The row is located by ChkBoxName 'CC105' here, while Load and the text lookup
                ' below locate it by ImageName 'C105'. Both columns must point at the same row for
                ' this selection to reappear on the next Load.
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC105'")
            End If
            ' Exactly one picture carries the Fixed3D outline. This one is set and the other seven
            ' are cleared explicitly, because nothing records which picture was outlined before.
            C105.BorderStyle = BorderStyle.Fixed3D
            C106.BorderStyle = BorderStyle.None
            C107.BorderStyle = BorderStyle.None
            C108.BorderStyle = BorderStyle.None
            C109.BorderStyle = BorderStyle.None
            C110.BorderStyle = BorderStyle.None
            C111.BorderStyle = BorderStyle.None
            C112.BorderStyle = BorderStyle.None
            ' Clearing both boxes first means that if no row matches ImageName 'C105', the panel
            ' is left empty instead of still showing the previous picture's text.
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'C105'")
            If MyReader.Read Then
                ' The language is read from rbEnglish on the PalmMaster form at each click. A
                ' language change there therefore affects the next picture click, not text already
                ' on screen.
                If PalmMaster.rbEnglish.Checked Then
                    lblHdng.Font = fntEnglish
                    RichTextBox1.Font = fntEnglish
                    ' Only the English heading is followed by ' :-'.
                    lblHdng.Text = MyReader("Heading") & " :-"
                    RichTextBox1.Text = MyReader("Desc")
                Else
                    ' Hindi text uses its own font at 11 pt instead of Arial 9. The font is set
                    ' on every click because the previous click may have used the other language.
                    lblHdng.Font = fntHindi
                    RichTextBox1.Font = fntHindi
                    ' The Hindi heading from HeadingH is shown exactly as stored, with no suffix
                    ' added.
                    lblHdng.Text = MyReader("HeadingH")
                    RichTextBox1.Text = MyReader("DescH")
                End If
            End If
        Catch ex As Exception
            ' Any failure, including a database error, ends the handler with a message. Steps
            ' already done, such as the Stts update or the outline change, are not undone.
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Same sequence as P17_Click, for picture C106 and checkbox CC106.
    ''' </summary>
    Sub P18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C106.Click
        Try
            If CC106.Checked = False Then
                CC106.Checked = True
                CC106.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC106'")
            End If
            ' Here C105 takes the place that C106 holds in P17_Click. The order of these lines
            ' does not matter as long as all seven other pictures are cleared.
            C106.BorderStyle = BorderStyle.Fixed3D
            C105.BorderStyle = BorderStyle.None
            C107.BorderStyle = BorderStyle.None
            C108.BorderStyle = BorderStyle.None
            C109.BorderStyle = BorderStyle.None
            C110.BorderStyle = BorderStyle.None
            C111.BorderStyle = BorderStyle.None
            C112.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'C106'")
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
    ''' Same sequence for C107 and CC107.
    ''' </summary>
    Sub P19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C107.Click
        Try
            If CC107.Checked = False Then
                CC107.Checked = True
                CC107.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC107'")
            End If
            C107.BorderStyle = BorderStyle.Fixed3D
            C106.BorderStyle = BorderStyle.None
            C105.BorderStyle = BorderStyle.None
            C108.BorderStyle = BorderStyle.None
            C109.BorderStyle = BorderStyle.None
            C110.BorderStyle = BorderStyle.None
            C111.BorderStyle = BorderStyle.None
            C112.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'C107'")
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
    ''' Same sequence for C108 and CC108.
    ''' </summary>
    Sub P20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C108.Click
        Try
            If CC108.Checked = False Then
                CC108.Checked = True
                CC108.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC108'")
            End If
            C108.BorderStyle = BorderStyle.Fixed3D
            C106.BorderStyle = BorderStyle.None
            C107.BorderStyle = BorderStyle.None
            C105.BorderStyle = BorderStyle.None
            C109.BorderStyle = BorderStyle.None
            C110.BorderStyle = BorderStyle.None
            C111.BorderStyle = BorderStyle.None
            C112.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'C108'")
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
    ''' Same sequence for C109 and CC109.
    ''' </summary>
    Sub P21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C109.Click
        Try
            If CC109.Checked = False Then
                CC109.Checked = True
                CC109.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC109'")
            End If
            C109.BorderStyle = BorderStyle.Fixed3D
            C106.BorderStyle = BorderStyle.None
            C107.BorderStyle = BorderStyle.None
            C108.BorderStyle = BorderStyle.None
            C105.BorderStyle = BorderStyle.None
            C110.BorderStyle = BorderStyle.None
            C111.BorderStyle = BorderStyle.None
            C112.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'C109'")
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
    ''' Same sequence for C110 and CC110.
    ''' </summary>
    Sub P22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C110.Click
        Try
            If CC110.Checked = False Then
                CC110.Checked = True
                CC110.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC110'")
            End If
            C110.BorderStyle = BorderStyle.Fixed3D
            C106.BorderStyle = BorderStyle.None
            C107.BorderStyle = BorderStyle.None
            C108.BorderStyle = BorderStyle.None
            C109.BorderStyle = BorderStyle.None
            C105.BorderStyle = BorderStyle.None
            C111.BorderStyle = BorderStyle.None
            C112.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'C110'")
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
    ''' Same sequence for C111 and CC111.
    ''' </summary>
    Sub P23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C111.Click
        Try
            If CC111.Checked = False Then
                CC111.Checked = True
                CC111.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC111'")
            End If
            C111.BorderStyle = BorderStyle.Fixed3D
            C106.BorderStyle = BorderStyle.None
            C107.BorderStyle = BorderStyle.None
            C108.BorderStyle = BorderStyle.None
            C109.BorderStyle = BorderStyle.None
            C110.BorderStyle = BorderStyle.None
            C105.BorderStyle = BorderStyle.None
            C112.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'C111'")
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
    ''' Same sequence for C112 and CC112, the last of the eight pictures.
    ''' </summary>
    Sub P24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C112.Click
        Try
            If CC112.Checked = False Then
                CC112.Checked = True
                CC112.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC112'")
            End If
            C112.BorderStyle = BorderStyle.Fixed3D
            C106.BorderStyle = BorderStyle.None
            C107.BorderStyle = BorderStyle.None
            C108.BorderStyle = BorderStyle.None
            C109.BorderStyle = BorderStyle.None
            C110.BorderStyle = BorderStyle.None
            C111.BorderStyle = BorderStyle.None
            C105.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'C112'")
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

#End Region

    ''' <summary>
    ''' Asks before closing, because closing through this button cancels every selection. BtnPrv and
    ''' btnNxt, by contrast, close the form without touching Stts.
    ''' </summary>
    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        Try
            ' The YesNo style offers only the two answers handled by the branches below.
            Dim answer As String = MsgBox("If You Close This Page, All Selected Yog Lines Will Be Cancelled. Do You Wish To Exit This Page ?", MsgBoxStyle.YesNo)
            If answer = vbYes Then
                ' The LIKE 'C%' pattern matches by image-name prefix rather than listing the eight
                ' checkboxes, so any other row whose ImageName starts with C is reset as well.
                executereader("update PalmMaster Set Stts=No Where ImageName like 'C%'")
                ' The form closes only after the bulk reset; if the update throws, the message box
                ' reports it and the form stays open.
                Me.Close()
            ElseIf answer = vbNo Then
                ' Choosing No leaves the form open with every selection unchanged.
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

#Region "*********Cancel Selected Checkboxes Events **********"

    ''' <summary>
    ''' Cancels the C105 selection from its checkbox. The box is hidden afterwards, so on this form
    ''' C105 can be selected again only by clicking the picture.
    ''' </summary>
    Private Sub CS9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC105.Click
        Try
            ' Checked is set to False explicitly, so the box ends unchecked whatever state the
            ' click itself left it in.
            CC105.Visible = False
            CC105.Checked = False
            ' The panel is cleared even if it was showing another picture's text, since this
            ' handler does not check which picture is outlined.
            lblHdng.Text = ""
            C105.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            ' The table is updated last, after the screen already shows the cancellation. If the
            ' update fails, the message reports it, but the checkbox stays hidden until the next
            ' Load reads the unchanged Yes.
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC105'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same cancellation for CC106 and picture C106.
    ''' </summary>
    Private Sub CS10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC106.Click
        Try
            CC106.Visible = False
            CC106.Checked = False
            lblHdng.Text = ""
            C106.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC106'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same cancellation for CC107 and picture C107.
    ''' </summary>
    Private Sub CS11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC107.Click
        Try
            CC107.Visible = False
            CC107.Checked = False
            lblHdng.Text = ""
            C107.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC107'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same cancellation for CC108 and picture C108.
    ''' </summary>
    Private Sub CS12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC108.Click
        Try
            CC108.Visible = False
            CC108.Checked = False
            lblHdng.Text = ""
            C108.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC108'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same cancellation for CC109 and picture C109.
    ''' </summary>
    Private Sub CS13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC109.Click
        Try
            CC109.Visible = False
            CC109.Checked = False
            lblHdng.Text = ""
            C109.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC109'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same cancellation for CC110 and picture C110.
    ''' </summary>
    Private Sub CS14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC110.Click
        Try
            CC110.Visible = False
            CC110.Checked = False
            lblHdng.Text = ""
            C110.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC110'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same cancellation for CC111 and picture C111.
    ''' </summary>
    Private Sub CS15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC111.Click
        Try
            CC111.Visible = False
            CC111.Checked = False
            lblHdng.Text = ""
            C111.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC111'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same cancellation for CC112 and picture C112. Like the others, it resets only its own row,
    ''' unlike BtnClose_Click, which resets every C row.
    ''' </summary>
    Private Sub CS16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC112.Click
        Try
            CC112.Visible = False
            CC112.Checked = False
            lblHdng.Text = ""
            C112.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC112'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

#End Region

End Class
