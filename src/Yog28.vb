''' <summary>
''' Shows eight clickable pictures, C217 through C224, each paired with a checkbox CC217 through
''' CC224 that marks whether its PalmMaster row is selected, with the Stts column holding that
''' selection in the database. Load reads Stts for each picture and shows and checks only the
''' checkboxes whose rows are already active, so selections reappear whenever the form is opened
''' again. Clicking a picture marks its row selected, gives that picture alone a raised border and
''' fills lblHdng and RichTextBox1 from the row in English or Hindi, following PalmMaster.rbEnglish.
''' Clicking a visible checkbox undoes that selection, and BtnClose clears Stts on every row whose
''' ImageName starts with C once the user confirms. The previous and next buttons hand over to Yog27
''' and Yog29 inside the PalmMaster MDI parent without touching Stts.
''' </summary>
Public Class Yog28

  ''' <summary>
  ''' Moves back to Yog27, which is made a child of PalmMaster, then shown and focused before this
  ''' form closes. Selections stored in Stts are left as they are, so Load rebuilds the checkboxes
  ''' when this form is opened again.
  ''' </summary>
  Private Sub BtnPrv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrv.Click
    Try
      Yog27.MdiParent = PalmMaster
      Yog27.Show()
      Yog27.Focus()
      Me.Close()
    Catch ex As Exception
      MsgBox(ex.Message)
    End Try
  End Sub

  ''' <summary>
  ''' Same hand-over as BtnPrv_Click, but forward to Yog29. Me.Close comes last in the Try block, so
  ''' if showing Yog29 throws, the message is shown and this form stays open.
  ''' </summary>
  Private Sub btnNxt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNxt.Click
    Try
      Yog29.MdiParent = PalmMaster
      Yog29.Show()
      Yog29.Focus()
      Me.Close()
    Catch ex As Exception
      MsgBox(ex.Message)
    End Try
  End Sub

  ''' <summary>
  ''' Restores the checkbox states from the database. For each of the eight images it asks for an ID
  ''' with Stts = Yes and that ImageName. A row means the image was selected earlier, so its
  ''' checkbox is checked and shown; otherwise it is unchecked and hidden. Only whether a first row
  ''' exists matters, so duplicate rows change nothing. Each executereader call is followed at once
  ''' by MyReader.Read, so every Read sees the result of the query just before it.
  ''' </summary>
  Private Sub Yog28_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    Try
      ' Example: if only the C219 row has Stts = Yes, CC219 ends up the only checkbox visible and
      ' checked, and the other seven are hidden.
      executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C217'")
      If (MyReader.Read()) Then
        CC217.Checked = True
        CC217.Visible = True
      Else : CC217.Visible = False
        CC217.Checked = False
      End If
      executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C218'")
      If (MyReader.Read()) Then
        CC218.Checked = True
        CC218.Visible = True
      Else : CC218.Visible = False
        CC218.Checked = False
      End If
      executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C219'")
      If (MyReader.Read()) Then
        CC219.Checked = True
        CC219.Visible = True
      Else : CC219.Visible = False
        CC219.Checked = False
      End If
      executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C220'")
      If (MyReader.Read()) Then
        CC220.Checked = True
        CC220.Visible = True
      Else : CC220.Visible = False
        CC220.Checked = False
      End If
      executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C221'")
      If (MyReader.Read()) Then
        CC221.Checked = True
        CC221.Visible = True
      Else : CC221.Visible = False
        CC221.Checked = False
      End If
      executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C222'")
      If (MyReader.Read()) Then
        CC222.Checked = True
        CC222.Visible = True
      Else : CC222.Visible = False
        CC222.Checked = False
      End If
      executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C223'")
      If (MyReader.Read()) Then
        CC223.Checked = True
        CC223.Visible = True
      Else : CC223.Visible = False
        CC223.Checked = False
      End If
      executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C224'")
      If (MyReader.Read()) Then
        CC224.Checked = True
        CC224.Visible = True
      Else : CC224.Visible = False
        CC224.Checked = False
      End If
      ' Setting both limits to the current size stops the user resizing the form. This runs only
      ' if every query above succeeded, because an exception jumps straight to the Catch.
      Me.MaximumSize = Me.Size
      Me.MinimumSize = Me.Size
    Catch ex As Exception
      MsgBox(ex.Message)
    End Try
  End Sub

  ''' <summary>
  ''' The handler pairs below give each picture a hand cursor. MouseHover fires only after the
  ''' pointer has rested on the picture for a moment, so the hand appears after a short pause, and
  ''' MouseLeave restores the default cursor.
  ''' </summary>
  Private Sub PictureBox1_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C217.MouseHover
    C217.Cursor = Cursors.Hand
  End Sub

  Private Sub PictureBox1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C217.MouseLeave
    C217.Cursor = Cursors.Default
  End Sub

  Private Sub PictureBox2_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C218.MouseHover
    C218.Cursor = Cursors.Hand
  End Sub

  Private Sub PictureBox2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C218.MouseLeave
    C218.Cursor = Cursors.Default
  End Sub

  Private Sub PictureBox3_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C219.MouseHover
  C219.Cursor = Cursors.Hand
  End Sub

  Private Sub PictureBox3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C219.MouseLeave
  C219.Cursor = Cursors.Default
  End Sub

  ''' <summary>
  ''' Handler names do not follow the picture numbers; PictureBox7 handles C220, for example. Go by
  ''' the Handles clause when looking for a picture's handler.
  ''' </summary>
  Private Sub PictureBox7_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C220.MouseHover
  C220.Cursor = Cursors.Hand
  End Sub

  Private Sub PictureBox7_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C220.MouseLeave
  C220.Cursor = Cursors.Default
  End Sub

  Private Sub PictureBox4_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C221.MouseHover
  C221.Cursor = Cursors.Hand
  End Sub

  Private Sub PictureBox4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C221.MouseLeave
  C221.Cursor = Cursors.Default
  End Sub

  Private Sub PictureBox8_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C222.MouseHover
  C222.Cursor = Cursors.Hand
  End Sub

  Private Sub PictureBox8_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C222.MouseLeave
  C222.Cursor = Cursors.Default
  End Sub
  Private Sub PictureBox5_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C223.MouseHover
  C223.Cursor = Cursors.Hand
  End Sub

  Private Sub PictureBox5_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C223.MouseLeave
  C223.Cursor = Cursors.Default
  End Sub

  ''' <summary>
  ''' The last pair, for C224, uses the PictureBox6 names.
  ''' </summary>
  Private Sub PictureBox6_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C224.MouseHover
  C224.Cursor = Cursors.Hand
  End Sub

  Private Sub PictureBox6_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C224.MouseLeave
  C224.Cursor = Cursors.Default
  End Sub

  ''' <summary>
  ''' Selects picture C217 and shows its text. If the checkbox is still unchecked, it is checked and
  ''' shown, and the row with ChkBoxName 'CC217' gets Stts set to yes. An already checked box skips
  ''' the update, so repeated clicks only show the text again. Setting Checked in code does not
  ''' raise the checkbox's Click event, so CS25_Click does not run here.
  ''' </summary>
  Sub P17_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles C217.Click
    Try
      If CC217.Checked = False Then
        CC217.Checked = True
        CC217.Visible = True
        executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC217'")
      End If
      ' Afterwards exactly one picture has the Fixed3D border: the clicked one is raised and the
      ' other seven are cleared, whichever was raised before.
      C217.BorderStyle = BorderStyle.Fixed3D
      C218.BorderStyle = BorderStyle.None
      C219.BorderStyle = BorderStyle.None
      C220.BorderStyle = BorderStyle.None
      C221.BorderStyle = BorderStyle.None
      C222.BorderStyle = BorderStyle.None
      C223.BorderStyle = BorderStyle.None
      C224.BorderStyle = BorderStyle.None
      ' Because these are cleared first, a missing row with ImageName 'C217' leaves the heading
      ' and text empty instead of still showing the previous picture's text.
      lblHdng.Text = ""
      RichTextBox1.Text = ""
      ' The lookup matches ImageName but the update above matches ChkBoxName. The row with
      ' ImageName 'C217' must carry ChkBoxName 'CC217', or the next Load will not agree with the
      ' checkbox set here.
      executereader("Select * From PalmMaster Where ImageName = 'C217'")
      If MyReader.Read Then
        ' The language follows PalmMaster's rbEnglish at the moment of the click; text already on
        ' screen keeps its language until a picture is clicked again. English headings get ' :-'
        ' appended, so a Heading of 'Abc' shows as 'Abc :-', while HeadingH is shown unchanged.
        If (PalmMaster.rbEnglish.Checked = True) Then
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
      ' An exception after the update, such as on reading a column, still leaves the checkbox
      ' checked and Stts set, with only the heading and text left blank.
      MsgBox(ex.Message)
    End Try
  End Sub

  ''' <summary>
  ''' Same steps as P17_Click for picture C218 and checkbox CC218. Only the literals and the picture
  ''' that gets the raised border differ, so a change to one click handler has to be repeated in all
  ''' eight.
  ''' </summary>
  Sub P18_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles C218.Click
    Try
      If CC218.Checked = False Then
        CC218.Checked = True
        CC218.Visible = True
        executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC218'")
      End If
      C218.BorderStyle = BorderStyle.Fixed3D
      C217.BorderStyle = BorderStyle.None
      C219.BorderStyle = BorderStyle.None
      C220.BorderStyle = BorderStyle.None
      C221.BorderStyle = BorderStyle.None
      C222.BorderStyle = BorderStyle.None
      C223.BorderStyle = BorderStyle.None
      C224.BorderStyle = BorderStyle.None
      lblHdng.Text = ""
      RichTextBox1.Text = ""
      executereader("Select * From PalmMaster Where ImageName = 'C218'")
      If MyReader.Read Then
        If (PalmMaster.rbEnglish.Checked = True) Then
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
  ''' C219 version of the click flow: Stts is updated only when CC219 was unchecked, then C219 is
  ''' raised and the row with ImageName 'C219' is loaded.
  ''' </summary>
  Sub P19_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles C219.Click
    Try
      If CC219.Checked = False Then
        CC219.Checked = True
        CC219.Visible = True
        executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC219'")
      End If
      C219.BorderStyle = BorderStyle.Fixed3D
      C218.BorderStyle = BorderStyle.None
      C217.BorderStyle = BorderStyle.None
      C220.BorderStyle = BorderStyle.None
      C221.BorderStyle = BorderStyle.None
      C222.BorderStyle = BorderStyle.None
      C223.BorderStyle = BorderStyle.None
      C224.BorderStyle = BorderStyle.None
      lblHdng.Text = ""
      RichTextBox1.Text = ""
      executereader("Select * From PalmMaster Where ImageName = 'C219'")
      If MyReader.Read Then
        If (PalmMaster.rbEnglish.Checked = True) Then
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
  ''' C220 version. The other seven borders are cleared in a different order from handler to
  ''' handler, which has no effect because all of them are set to None before any text is loaded.
  ''' </summary>
  Sub P20_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles C220.Click
    Try
      If CC220.Checked = False Then
        CC220.Checked = True
        CC220.Visible = True
        executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC220'")
      End If
      C220.BorderStyle = BorderStyle.Fixed3D
      C218.BorderStyle = BorderStyle.None
      C219.BorderStyle = BorderStyle.None
      C217.BorderStyle = BorderStyle.None
      C221.BorderStyle = BorderStyle.None
      C222.BorderStyle = BorderStyle.None
      C223.BorderStyle = BorderStyle.None
      C224.BorderStyle = BorderStyle.None
      lblHdng.Text = ""
      RichTextBox1.Text = ""
      executereader("Select * From PalmMaster Where ImageName = 'C220'")
      If MyReader.Read Then
        If (PalmMaster.rbEnglish.Checked = True) Then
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
  ''' C221 version of the same flow, built on the literals CC221, C221 and 'C221'.
  ''' </summary>
  Sub P21_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles C221.Click
    Try
      If CC221.Checked = False Then
        CC221.Checked = True
        CC221.Visible = True
        executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC221'")
      End If
      C221.BorderStyle = BorderStyle.Fixed3D
      C218.BorderStyle = BorderStyle.None
      C219.BorderStyle = BorderStyle.None
      C220.BorderStyle = BorderStyle.None
      C217.BorderStyle = BorderStyle.None
      C222.BorderStyle = BorderStyle.None
      C223.BorderStyle = BorderStyle.None
      C224.BorderStyle = BorderStyle.None
      lblHdng.Text = ""
      RichTextBox1.Text = ""
      executereader("Select * From PalmMaster Where ImageName = 'C221'")
      If MyReader.Read Then
        If (PalmMaster.rbEnglish.Checked = True) Then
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
  ''' C222 version. As in the others, the checkbox is shown again here because the CS handlers hide
  ''' it when a selection is undone.
  ''' </summary>
  Sub P22_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles C222.Click
    Try
      If CC222.Checked = False Then
        CC222.Checked = True
        CC222.Visible = True
        executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC222'")
      End If
      C222.BorderStyle = BorderStyle.Fixed3D
      C218.BorderStyle = BorderStyle.None
      C219.BorderStyle = BorderStyle.None
      C220.BorderStyle = BorderStyle.None
      C221.BorderStyle = BorderStyle.None
      C217.BorderStyle = BorderStyle.None
      C223.BorderStyle = BorderStyle.None
      C224.BorderStyle = BorderStyle.None
      lblHdng.Text = ""
      RichTextBox1.Text = ""
      executereader("Select * From PalmMaster Where ImageName = 'C222'")
      If MyReader.Read Then
        If (PalmMaster.rbEnglish.Checked = True) Then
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
  ''' C223 version. The heading and text fonts are set along with the text, so the English and Hindi
  ''' fonts never mix within one display.
  ''' </summary>
  Sub P23_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles C223.Click
    Try
      If CC223.Checked = False Then
        CC223.Checked = True
        CC223.Visible = True
        executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC223'")
      End If
      C223.BorderStyle = BorderStyle.Fixed3D
      C218.BorderStyle = BorderStyle.None
      C219.BorderStyle = BorderStyle.None
      C220.BorderStyle = BorderStyle.None
      C221.BorderStyle = BorderStyle.None
      C222.BorderStyle = BorderStyle.None
      C217.BorderStyle = BorderStyle.None
      C224.BorderStyle = BorderStyle.None
      lblHdng.Text = ""
      RichTextBox1.Text = ""
      executereader("Select * From PalmMaster Where ImageName = 'C223'")
      If MyReader.Read Then
        If (PalmMaster.rbEnglish.Checked = True) Then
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
  ''' C224 version, the last picture on this form; its row is matched by ChkBoxName 'CC224' for the
  ''' update and by ImageName 'C224' for the text.
  ''' </summary>
  Sub P24_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles C224.Click
    Try
      If CC224.Checked = False Then
        CC224.Checked = True
        CC224.Visible = True
        executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC224'")
      End If
      C224.BorderStyle = BorderStyle.Fixed3D
      C218.BorderStyle = BorderStyle.None
      C219.BorderStyle = BorderStyle.None
      C220.BorderStyle = BorderStyle.None
      C221.BorderStyle = BorderStyle.None
      C222.BorderStyle = BorderStyle.None
      C223.BorderStyle = BorderStyle.None
      C217.BorderStyle = BorderStyle.None
      lblHdng.Text = ""
      RichTextBox1.Text = ""
      executereader("Select * From PalmMaster Where ImageName = 'C224'")
      If MyReader.Read Then
        If (PalmMaster.rbEnglish.Checked = True) Then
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
  ''' Asks before leaving, because this button clears the selections while the previous and next
  ''' buttons keep them.
  ''' </summary>
  Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
    Try

      Dim answer As String
      answer = MsgBox("If You Close This Page, All Selected Yog Lines Will Be Cancelled. Do You Wish To Exit This Page ?", MsgBoxStyle.YesNo)
      ' MsgBox returns a MsgBoxResult. Choosing No leaves every selection in place.
      If answer = vbYes Then
        ' The LIKE pattern 'C%' matches every ImageName starting with C, so the reset is not
        ' limited to C217 through C224. The form closes only after the update has run; if the
        ' update throws, the Catch reports it and the form stays open.
        executereader("update PalmMaster Set Stts=No Where ImageName like 'C%'")
        Me.Close()
      ElseIf answer = vbNo Then
        Exit Sub
      End If


    Catch ex As Exception
      MsgBox(ex.Message)
    End Try
  End Sub

  ''' <summary>
  ''' Undoes the selection of C217. The checkbox can be clicked only while it is visible, and Load
  ''' and P17_Click make it visible only when it is checked, so this runs on a selected image. It
  ''' hides and unchecks the box, removes C217's raised border and sets Stts to No for ChkBoxName
  ''' 'CC217'.
  ''' </summary>
  Private Sub CS25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC217.Click
    Try
      CC217.Visible = False
      CC217.Checked = False
      ' The heading and text are cleared even when they show another picture's row, because all
      ' eight pictures share them.
      lblHdng.Text = ""
      C217.BorderStyle = BorderStyle.None
      RichTextBox1.Text = ""
      ' The database update comes last. If it fails, the checkbox is already hidden while Stts is
      ' still yes, and the next Load shows the box again.
      executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC217'")
    Catch ex As Exception
      MsgBox(ex.Message)
    End Try
  End Sub

  ''' <summary>
  ''' C218 counterpart of CS25_Click. The handler names CS25 to CS32 map in order to CC217 to CC224.
  ''' </summary>
  Private Sub CS26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC218.Click
    Try
      CC218.Visible = False
      CC218.Checked = False
      lblHdng.Text = ""
      C218.BorderStyle = BorderStyle.None
      RichTextBox1.Text = ""
      executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC218'")
    Catch ex As Exception
      MsgBox(ex.Message)
    End Try
  End Sub

  ''' <summary>
  ''' Undoes C219. The user can select it again only by clicking picture C219, since the hidden
  ''' checkbox cannot be clicked.
  ''' </summary>
  Private Sub CS27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC219.Click
    Try
      CC219.Visible = False
      CC219.Checked = False
      lblHdng.Text = ""
      C219.BorderStyle = BorderStyle.None
      RichTextBox1.Text = ""
      executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC219'")
    Catch ex As Exception
      MsgBox(ex.Message)
    End Try
  End Sub

  ''' <summary>
  ''' Undoes C220. The border of whatever picture is raised is left alone unless it is C220 itself.
  ''' </summary>
  Private Sub CS28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC220.Click
    Try
      CC220.Visible = False
      CC220.Checked = False
      lblHdng.Text = ""
      C220.BorderStyle = BorderStyle.None
      RichTextBox1.Text = ""
      executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC220'")
    Catch ex As Exception
      MsgBox(ex.Message)
    End Try
  End Sub

  ''' <summary>
  ''' Undoes C221 and resets its Stts by ChkBoxName 'CC221'.
  ''' </summary>
  Private Sub CS29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC221.Click
    Try
      CC221.Visible = False
      CC221.Checked = False
      lblHdng.Text = ""
      C221.BorderStyle = BorderStyle.None
      RichTextBox1.Text = ""
      executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC221'")
    Catch ex As Exception
      MsgBox(ex.Message)
    End Try
  End Sub

  ''' <summary>
  ''' Undoes C222. Like the other CS handlers, it sets Checked in code, which cannot start a picture
  ''' click handler.
  ''' </summary>
  Private Sub CS30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC222.Click
    Try
      CC222.Visible = False
      CC222.Checked = False
      lblHdng.Text = ""
      C222.BorderStyle = BorderStyle.None
      RichTextBox1.Text = ""
      executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC222'")
    Catch ex As Exception
      MsgBox(ex.Message)
    End Try
  End Sub

  ''' <summary>
  ''' Undoes C223; any failure is shown by MsgBox after the UI changes above have been applied.
  ''' </summary>
  Private Sub CS31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC223.Click
    Try
      CC223.Visible = False
      CC223.Checked = False
      lblHdng.Text = ""
      C223.BorderStyle = BorderStyle.None
      RichTextBox1.Text = ""
      executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC223'")
    Catch ex As Exception
      MsgBox(ex.Message)
    End Try
  End Sub

  ''' <summary>
  ''' Undoes C224, the last of the eight selections on this form.
  ''' </summary>
  Private Sub CS32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC224.Click
    Try
      CC224.Visible = False
      CC224.Checked = False
      lblHdng.Text = ""
      C224.BorderStyle = BorderStyle.None
      RichTextBox1.Text = ""
      executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC224'")
    Catch ex As Exception
      MsgBox(ex.Message)
    End Try
  End Sub
End Class
