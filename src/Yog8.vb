' Lets the user choose among eight images, C57 through C64, each paired with a checkbox CC57
' through CC64, and keeps each choice in the Stts column of the PalmMaster table through
' executereader and MyReader. Loading the form rebuilds the checkboxes from rows whose Stts is
' Yes, so choices survive leaving and reopening the page. Clicking an image marks it chosen,
' borders it alone and shows its heading and description in English or Hindi. Clicking a checkbox
' unchooses its image, Close unchooses all C rows, and the arrow buttons move to Yog7 or Yog9
' inside PalmMaster.
Imports System.Data.OleDb
''' <summary>
''' Each image and checkbox pair is linked only by its number: the image Cnn, the checkbox CCnn, the
''' query text 'Cnn' or 'CCnn' and the handlers all repeat it, so adding or renumbering a pair means
''' changing every one of these places together.
''' </summary>
Public Class yog8

    ''' <summary>
    ''' Opens the previous page in place of this one; nothing in this handler resets Stts, so the
    ''' current choices are still in the table when this page is loaded again.
    ''' </summary>
    Private Sub BtnPrv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrv.Click
        Try
            ' MdiParent is set before Show so that Yog7 opens inside the PalmMaster window rather
            ' than as a separate top-level window.
            Yog7.MdiParent = PalmMaster
            Yog7.Show()
            Yog7.Focus()
            ' Close runs last so the next form is already showing; if any earlier step throws, the
            ' catch shows the message and this form stays open.
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' The same hand-over as the previous button, but to Yog9, again leaving this page's choices
    ''' stored in PalmMaster.
    ''' </summary>
    Private Sub btnNxt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNxt.Click
        Try
            Yog9.MdiParent = PalmMaster
            Yog9.Show()
            Yog9.Focus()
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Rebuilds every checkbox from the table. For each image it asks for rows with Stts = Yes and
    ''' that ImageName; any returned row makes the checkbox visible and checked, and no row hides
    ''' and unchecks it. For example, if the C59 row was set to Yes before the user moved to Yog9,
    ''' CC59 appears ticked when this form loads again.
    ''' </summary>
    Private Sub yog8_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' The choice is matched on ImageName here, while the click handlers write Stts by
            ' ChkBoxName, so the restored state follows the clicks only when the row holding
            ' ImageName 'C57' is also the row with ChkBoxName 'CC57'; the same holds for each pair
            ' below.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C57'")
            ' MyReader is read right after its own executereader call, and only whether a first
            ' row exists matters, so one matching row or several both count as chosen.
            If MyReader.Read = True Then
                CC57.Checked = True
                CC57.Visible = True
            Else
                CC57.Visible = False
                CC57.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C58'")
            If MyReader.Read = True Then
                CC58.Checked = True
                CC58.Visible = True
            Else
                CC58.Visible = False
                CC58.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C59'")
            If MyReader.Read = True Then
                CC59.Checked = True
                CC59.Visible = True
            Else
                CC59.Visible = False
                CC59.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C60'")
            If MyReader.Read = True Then
                CC60.Checked = True
                CC60.Visible = True
            Else
                CC60.Visible = False
                CC60.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C61'")
            If MyReader.Read = True Then
                CC61.Checked = True
                CC61.Visible = True
            Else
                CC61.Visible = False
                CC61.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C62'")
            If MyReader.Read = True Then
                CC62.Checked = True
                CC62.Visible = True
            Else
                CC62.Visible = False
                CC62.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C63'")
            If MyReader.Read = True Then
                CC63.Checked = True
                CC63.Visible = True
            Else
                CC63.Visible = False
                CC63.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C64'")
            If MyReader.Read = True Then
                CC64.Checked = True
                CC64.Visible = True
            Else
                CC64.Visible = False
                CC64.Checked = False
            End If
            ' Fixing both size limits to the current size stops the user from resizing the form;
            ' this runs only when all eight queries succeed, because any exception jumps straight
            ' to the catch.
            Me.MaximumSize = Me.Size
            Me.MinimumSize = Me.Size
        Catch ex As Exception
            ' An error in one query leaves that checkbox and all later ones in whatever state they
            ' had before, and the size limits unset.
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Every image shows a hand cursor while hovered and returns to the default cursor on leave;
    ''' the handler names do not match the image numbers, so go by the Handles clause.
    ''' </summary>
    Private Sub PictureBox1_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C57.MouseHover
        C57.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C57.MouseLeave
        C57.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox2_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C58.MouseHover
        C58.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C58.MouseLeave
        C58.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox3_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C59.MouseHover
        C59.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C59.MouseLeave
        C59.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox7_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C60.MouseHover
        C60.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox7_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C60.MouseLeave
        C60.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox4_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C61.MouseHover
        C61.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C61.MouseLeave
        C61.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox8_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C62.MouseHover
        C62.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox8_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C62.MouseLeave
        C62.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox5_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C63.MouseHover
        C63.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox5_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C63.MouseLeave
        C63.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox6_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C64.MouseHover
        C64.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox6_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C64.MouseLeave
        C64.Cursor = Cursors.Default
    End Sub
    ''' <summary>
    ''' Chooses image C57 and shows its text. The database write happens only while CC57 is
    ''' unchecked, so a second click on an already chosen image skips the update and only redisplays
    ''' the text.
    ''' </summary>
    Public Sub P17_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles C57.Click
        Try
            If CC57.Checked = False Then
                CC57.Checked = True
                CC57.Visible = True
                ' The update goes through the same executereader helper as the queries; nothing is
                ' read back from it, and the select below makes a fresh call whose result
                ' MyReader.Read then checks.
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC57'")
            End If
            ' The clicked image gets the Fixed3D border and all seven others are set to None, so
            ' exactly one image looks selected after any image click.
            C57.BorderStyle = BorderStyle.Fixed3D
            C58.BorderStyle = BorderStyle.None
            C59.BorderStyle = BorderStyle.None
            C60.BorderStyle = BorderStyle.None
            C61.BorderStyle = BorderStyle.None
            C62.BorderStyle = BorderStyle.None
            C63.BorderStyle = BorderStyle.None
            C64.BorderStyle = BorderStyle.None
            ' Both outputs are cleared before the lookup, so when no row has ImageName 'C57' the
            ' heading and description stay empty instead of keeping the previous image's text.
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'C57'")
            If MyReader.Read = True Then
                ' The language is taken from the rbEnglish radio button on the PalmMaster form at
                ' the moment of the click.
                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish
                    RichTextBox1.Font = fntEnglish
                    ' Only the English heading gets ' :-' appended, so a Heading value of 'Sample'
                    ' shows as 'Sample :-', while the Hindi heading below is shown unchanged.
                    lblHdng.Text = MyReader.Item("Heading") & " :-"
                    RichTextBox1.Text = MyReader.Item("Desc")
                Else
                    ' The Hindi branch switches both controls to fntHindi and reads the HeadingH
                    ' and DescH columns instead.
                    lblHdng.Font = fntHindi
                    RichTextBox1.Font = fntHindi
                    lblHdng.Text = MyReader.Item("HeadingH")
                    RichTextBox1.Text = MyReader.Item("DescH")
                End If
            End If
        Catch ex As Exception
            ' Any exception is shown in a message box and the remaining steps are skipped, so the
            ' border may already have moved while the text stays cleared.
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same steps as the C57 handler, applied to image C58, checkbox CC58 and the 'C58' row; the
    ''' eight image handlers differ only in these numbers and in the order the other borders are
    ''' reset.
    ''' </summary>
    Public Sub P18_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles C58.Click
        Try
            If CC58.Checked = False Then
                CC58.Checked = True
                CC58.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC58'")
            End If
            C58.BorderStyle = BorderStyle.Fixed3D
            C57.BorderStyle = BorderStyle.None
            C59.BorderStyle = BorderStyle.None
            C60.BorderStyle = BorderStyle.None
            C61.BorderStyle = BorderStyle.None
            C62.BorderStyle = BorderStyle.None
            C63.BorderStyle = BorderStyle.None
            C64.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'C58'")
            If MyReader.Read = True Then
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
    ''' Chooses image C59: it ticks CC59 and writes Stts Yes only when needed, then borders C59
    ''' alone and loads the 'C59' row's text in the current language.
    ''' </summary>
    Public Sub P19_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles C59.Click
        Try
            If CC59.Checked = False Then
                CC59.Checked = True
                CC59.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC59'")
            End If
            C59.BorderStyle = BorderStyle.Fixed3D
            C58.BorderStyle = BorderStyle.None
            C57.BorderStyle = BorderStyle.None
            C60.BorderStyle = BorderStyle.None
            C61.BorderStyle = BorderStyle.None
            C62.BorderStyle = BorderStyle.None
            C63.BorderStyle = BorderStyle.None
            C64.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'C59'")
            If MyReader.Read = True Then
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
    ''' Chooses image C60; if CC60 was hidden because its row had Stts No, this click makes it
    ''' visible and ticked again before showing the text.
    ''' </summary>
    Public Sub P20_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles C60.Click
        Try
            If CC60.Checked = False Then
                CC60.Checked = True
                CC60.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC60'")
            End If
            C60.BorderStyle = BorderStyle.Fixed3D
            C58.BorderStyle = BorderStyle.None
            C59.BorderStyle = BorderStyle.None
            C57.BorderStyle = BorderStyle.None
            C61.BorderStyle = BorderStyle.None
            C62.BorderStyle = BorderStyle.None
            C63.BorderStyle = BorderStyle.None
            C64.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'C60'")
            If MyReader.Read = True Then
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
    ''' Chooses image C61 the same way, writing through the CC61 checkbox name and reading the text
    ''' by the 'C61' image name.
    ''' </summary>
    Public Sub P21_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles C61.Click
        Try
            If CC61.Checked = False Then
                CC61.Checked = True
                CC61.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC61'")
            End If
            C61.BorderStyle = BorderStyle.Fixed3D
            C58.BorderStyle = BorderStyle.None
            C59.BorderStyle = BorderStyle.None
            C60.BorderStyle = BorderStyle.None
            C57.BorderStyle = BorderStyle.None
            C62.BorderStyle = BorderStyle.None
            C63.BorderStyle = BorderStyle.None
            C64.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'C61'")
            If MyReader.Read = True Then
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
    ''' Chooses image C62; the update is keyed by ChkBoxName 'CC62' while the text lookup is keyed
    ''' by ImageName 'C62'.
    ''' </summary>
    Public Sub P22_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles C62.Click
        Try
            If CC62.Checked = False Then
                CC62.Checked = True
                CC62.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC62'")
            End If
            C62.BorderStyle = BorderStyle.Fixed3D
            C58.BorderStyle = BorderStyle.None
            C59.BorderStyle = BorderStyle.None
            C60.BorderStyle = BorderStyle.None
            C61.BorderStyle = BorderStyle.None
            C57.BorderStyle = BorderStyle.None
            C63.BorderStyle = BorderStyle.None
            C64.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'C62'")
            If MyReader.Read = True Then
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
    ''' Chooses image C63, marking CC63 and the table only on the first click while it is unchecked.
    ''' </summary>
    Public Sub P23_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles C63.Click
        Try
            If CC63.Checked = False Then
                CC63.Checked = True
                CC63.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC63'")
            End If
            C63.BorderStyle = BorderStyle.Fixed3D
            C58.BorderStyle = BorderStyle.None
            C59.BorderStyle = BorderStyle.None
            C60.BorderStyle = BorderStyle.None
            C61.BorderStyle = BorderStyle.None
            C62.BorderStyle = BorderStyle.None
            C57.BorderStyle = BorderStyle.None
            C64.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'C63'")
            If MyReader.Read = True Then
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
    ''' Chooses image C64, the last of the eight, following the same order: mark chosen, move the
    ''' border, clear the text, then load it.
    ''' </summary>
    Public Sub P24_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles C64.Click
        Try
            If CC64.Checked = False Then
                CC64.Checked = True
                CC64.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC64'")
            End If
            C64.BorderStyle = BorderStyle.Fixed3D
            C58.BorderStyle = BorderStyle.None
            C59.BorderStyle = BorderStyle.None
            C60.BorderStyle = BorderStyle.None
            C61.BorderStyle = BorderStyle.None
            C62.BorderStyle = BorderStyle.None
            C63.BorderStyle = BorderStyle.None
            C57.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'C64'")
            If MyReader.Read = True Then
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
    ''' Asks for confirmation first; on Yes the choices are cleared in the table and the form
    ''' closes, and on No both the form and the table stay as they are.
    ''' </summary>
    Private Sub BtnClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        Dim answer As String
        Try
            answer = MsgBox("If You Close This Page, All Selected Yog Lines Will Be Cancelled. Do You Wish To Exit This Page ?", MsgBoxStyle.YesNo)
            If answer = vbYes Then
                ' The LIKE 'C%' pattern matches any ImageName beginning with C, not only C57 to
                ' C64, so every such row is set to Stts No by this one statement.
                executereader("update PalmMaster Set Stts=No Where ImageName like 'C%'")
                ' The form closes only after the update call returns without an exception; if it
                ' throws, the catch shows the message and the form stays open.
                Me.Close()
            ElseIf answer = vbNo Then
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Clicking a checkbox always unchooses its image: the checkbox is hidden and unchecked, the
    ''' text is cleared, C57 loses its border and the CC57 row is set to Stts No. A hidden checkbox
    ''' cannot be clicked, so CC57 comes back only through a click on C57 or a reload that finds the
    ''' row at Yes.
    ''' </summary>
    Private Sub CS9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC57.Click
        Try
            CC57.Visible = False
            ' Checked is set to False explicitly, so the result does not depend on what the
            ' click's own toggle left it at.
            CC57.Checked = False
            ' The heading and description are cleared even when another image's text was showing,
            ' since these two controls are shared by all eight images.
            lblHdng.Text = ""
            C57.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC57'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Unchooses image C58 through its checkbox CC58, clearing the shared text and setting the CC58
    ''' row to Stts No.
    ''' </summary>
    Private Sub CS10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC58.Click
        Try
            CC58.Visible = False
            CC58.Checked = False
            lblHdng.Text = ""
            C58.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC58'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Unchooses image C59 through CC59; the border of C59 is removed even if another image
    ''' currently holds the selection border.
    ''' </summary>
    Private Sub CS11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC59.Click
        Try
            CC59.Visible = False
            CC59.Checked = False
            lblHdng.Text = ""
            C59.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC59'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Unchooses image C60 through CC60, writing Stts No by ChkBoxName just as the image click
    ''' wrote Yes.
    ''' </summary>
    Private Sub CS12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC60.Click
        Try
            CC60.Visible = False
            CC60.Checked = False
            lblHdng.Text = ""
            C60.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC60'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Unchooses image C61 through CC61; the table write comes last, so a failure there leaves the
    ''' form already updated while the row keeps its old Stts.
    ''' </summary>
    Private Sub CS13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC61.Click
        Try
            CC61.Visible = False
            CC61.Checked = False
            lblHdng.Text = ""
            C61.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC61'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Unchooses image C62 through CC62, hiding the checkbox until C62 is clicked again or a reload
    ''' finds the row at Yes.
    ''' </summary>
    Private Sub CS14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC62.Click
        Try
            CC62.Visible = False
            CC62.Checked = False
            lblHdng.Text = ""
            C62.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC62'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Unchooses image C63 through CC63 and clears the heading and description.
    ''' </summary>
    Private Sub CS15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC63.Click
        Try
            CC63.Visible = False
            CC63.Checked = False
            lblHdng.Text = ""
            C63.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC63'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Unchooses image C64 through CC64, following the same steps as the other seven checkbox
    ''' handlers.
    ''' </summary>
    Private Sub CS16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC64.Click
        Try
            CC64.Visible = False
            CC64.Checked = False
            lblHdng.Text = ""
            C64.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC64'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
