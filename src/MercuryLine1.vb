' Shows eight images, M1 through M8, each paired with a marker check box, CM1 through CM8, and
' records in the Stts column of the PalmMaster table which images are selected. On load, each
' marker is shown and checked only when its row is already flagged. Clicking an image flags its
' row, gives that image the only raised border, and fills the heading label and text box from its
' row in English or Hindi. Clicking a marker unflags its row and clears the display, and BtnClose
' unflags every M row after a Yes answer. Every query goes through executereader and is read back
' through the shared MyReader, so each call replaces whatever result the previous call left there.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
''' <summary>
''' Option Strict Off matters in this class: reader items come back as Object and are assigned
''' straight to Text properties, and the MsgBox result is held in a String, all through implicit
''' conversion.
''' </summary>
Public Class MercuryLine1

    ''' <summary>
    ''' Goes back to MarsLine1 inside the PalmMaster window but leaves this form open, unlike
    ''' btnNxt, so the selections on screen stay as they are.
    ''' </summary>
    Private Sub BtnPrv_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnPrv.Click
        Try
            ' MdiParent is set before Show so the form opens as a child of PalmMaster rather than
            ' as a separate top-level window.
            MarsLine1.MdiParent = PalmMaster
            MarsLine1.Show()
            MarsLine1.Focus()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Moves on to MercuryLine2 and then closes this form. If Show or Focus throws, the message box
    ''' appears and Me.Close is never reached, so this form stays open.
    ''' </summary>
    Private Sub btnNxt_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnNxt.Click
        Try
            MercuryLine2.MdiParent = PalmMaster
            MercuryLine2.Show()
            MercuryLine2.Focus()
            ' Close runs last so the next form is already shown and focused before this one goes
            ' away; the Stts flags in the table are left untouched, so the selections survive the
            ' move.
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the marker state from the table so that selections made earlier, even in a previous
    ''' visit to this form, reappear when it is opened again.
    ''' </summary>
    Private Sub MercuryLine1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Each block asks whether the row for one image has Stts = Yes. A returned row makes
            ' that marker visible and checked, and no row hides and unchecks it. For example, if
            ' only the M3 and M7 rows are flagged, only CM3 and CM7 are shown. The flag is read
            ' here by ImageName but written by ChkBoxName in the click handlers, so a click only
            ' shows up on reload when 'M1' and 'CM1' name the same row, and likewise for the
            ' others.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='M1'")
            If MyReader.Read Then
                CM1.Checked = True
                CM1.Visible = True
            Else
                CM1.Visible = False
                CM1.Checked = False
            End If
            ' Same check for M2. MyReader now holds this new result, so the answer for M1 is no
            ' longer available from it.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='M2'")
            If MyReader.Read Then
                CM2.Checked = True
                CM2.Visible = True
            Else
                CM2.Visible = False
                CM2.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='M3'")
            If MyReader.Read Then
                CM3.Checked = True
                CM3.Visible = True
            Else
                CM3.Visible = False
                CM3.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='M4'")
            If MyReader.Read Then
                CM4.Checked = True
                CM4.Visible = True
            Else
                CM4.Visible = False
                CM4.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='M5'")
            If MyReader.Read Then
                CM5.Checked = True
                CM5.Visible = True
            Else
                CM5.Visible = False
                CM5.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='M6'")
            If MyReader.Read Then
                CM6.Checked = True
                CM6.Visible = True
            Else
                CM6.Visible = False
                CM6.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='M7'")
            If MyReader.Read Then
                CM7.Checked = True
                CM7.Visible = True
            Else
                CM7.Visible = False
                CM7.Checked = False
            End If
            ' The last of the eight checks. An exception in any earlier query jumps to the Catch
            ' block and skips every later check, so those markers keep their designer state.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='M8'")
            If MyReader.Read Then
                CM8.Checked = True
                CM8.Visible = True
            Else
                CM8.Visible = False
                CM8.Checked = False
            End If
            ' Setting both limits to the current size stops the form from being resized. This runs
            ' after the eight queries, so a failed query also leaves the form resizable.
            Me.MaximumSize = Me.Size
            Me.MinimumSize = Me.Size

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The wiring comes from the Handles clause, not the method name: PictureBox7 handles M4,
    ''' PictureBox4 handles M5, PictureBox8 handles M6, PictureBox5 handles M7 and PictureBox6
    ''' handles M8. Each image shows a hand cursor while hovered.
    ''' </summary>
    Private Sub PictureBox1_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles M1.MouseHover
        M1.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' Leaving the image restores the default cursor. This hover and leave pair is repeated for
    ''' each of M2 to M8.
    ''' </summary>
    Private Sub PictureBox1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles M1.MouseLeave
        M1.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox2_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles M2.MouseHover
        M2.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles M2.MouseLeave
        M2.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox3_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles M3.MouseHover
        M3.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles M3.MouseLeave
        M3.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Named PictureBox7 but wired to M4, as the Handles clause shows.
    ''' </summary>
    Private Sub PictureBox7_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles M4.MouseHover
        M4.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox7_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles M4.MouseLeave
        M4.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox4_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles M5.MouseHover
        M5.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles M5.MouseLeave
        M5.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox8_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles M6.MouseHover
        M6.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox8_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles M6.MouseLeave
        M6.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox5_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles M7.MouseHover
        M7.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox5_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles M7.MouseLeave
        M7.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox6_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles M8.MouseHover
        M8.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox6_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles M8.MouseLeave
        M8.Cursor = Cursors.Default
    End Sub


    ''' <summary>
    ''' Selects M1: flags its row, makes M1 the only image with a raised border and shows its
    ''' description. Being Public, it can also be called directly, in which case sender and e are
    ''' not used.
    ''' </summary>
    Public Sub P17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M1.Click
        Try

            ' The update runs only when the marker was off, so clicking an image that is already
            ' selected does not write to the table again; it just refreshes the border and text.
            If CM1.Checked = False Then
                CM1.Checked = True
                CM1.Visible = True
                ' This finds the row by ChkBoxName, while the lookup below finds it by ImageName,
                ' so both columns must point to the same row for the marker and the description to
                ' match.
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CM1'")
            End If
            ' Exactly one image is left with a Fixed3D border and the other seven are reset to
            ' None; this border is the only on-screen sign of which image is current. Adding an
            ' image means adding a reset line to every click handler.
            M1.BorderStyle = BorderStyle.Fixed3D
            M2.BorderStyle = BorderStyle.None
            M3.BorderStyle = BorderStyle.None
            M4.BorderStyle = BorderStyle.None
            M5.BorderStyle = BorderStyle.None
            M6.BorderStyle = BorderStyle.None
            M7.BorderStyle = BorderStyle.None
            M8.BorderStyle = BorderStyle.None
            ' Cleared before the lookup so that, if no row comes back for M1, the panel ends up
            ' empty instead of still showing the previous image's text.
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'M1'")
            If MyReader.Read Then
                ' The language comes from the rbEnglish radio button on PalmMaster at click time,
                ' so changing the language only affects the next image click, not text already
                ' shown.
                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish
                    RichTextBox1.Font = fntEnglish
                    ' Only the English heading gets the " :-" suffix: a Heading of "Life line"
                    ' shows as "Life line :-", while HeadingH is shown as stored.
                    lblHdng.Text = MyReader.Item("Heading") & " :-"
                    RichTextBox1.Text = MyReader.Item("Desc")
                Else
                    ' The Hindi branch also swaps both controls to fntHindi, so the font always
                    ' follows the language chosen at this click.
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
    ''' The same steps as P17_Click, for M2 and CM2; only the image given Fixed3D and the names in
    ''' the two queries differ.
    ''' </summary>
    Public Sub P18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M2.Click
        Try

            If CM2.Checked = False Then
                CM2.Checked = True
                CM2.Visible = True
                ' Written by ChkBoxName 'CM2' but read back on load by ImageName 'M2'.
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CM2'")
            End If
            M2.BorderStyle = BorderStyle.Fixed3D
            M1.BorderStyle = BorderStyle.None
            M3.BorderStyle = BorderStyle.None
            M4.BorderStyle = BorderStyle.None

            M5.BorderStyle = BorderStyle.None
            M6.BorderStyle = BorderStyle.None
            M7.BorderStyle = BorderStyle.None
            M8.BorderStyle = BorderStyle.None

            ' Cleared before the lookup for the same reason as for M1: a missing row leaves the
            ' panel empty.
            lblHdng.Text = ""
            RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'M2'")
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
    ''' The same steps for M3 and CM3.
    ''' </summary>
    Public Sub P19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M3.Click
        Try

            If CM3.Checked = False Then
                CM3.Checked = True
                CM3.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CM3'")
            End If
            M3.BorderStyle = BorderStyle.Fixed3D
            M2.BorderStyle = BorderStyle.None
            M1.BorderStyle = BorderStyle.None
            M4.BorderStyle = BorderStyle.None

            M5.BorderStyle = BorderStyle.None
            M6.BorderStyle = BorderStyle.None
            M7.BorderStyle = BorderStyle.None
            M8.BorderStyle = BorderStyle.None

            lblHdng.Text = ""
            RichTextBox1.Text = ""


            ' If no row has ImageName 'M3', the marker is still set and the update still runs, but
            ' the panel stays empty.
            executereader("Select * From PalmMaster Where ImageName = 'M3'")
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
    ''' The same steps for M4 and CM4; the hover pair for this image is the one named PictureBox7.
    ''' </summary>
    Public Sub P20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M4.Click
        Try

            If CM4.Checked = False Then
                CM4.Checked = True
                CM4.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CM4'")
            End If
            M4.BorderStyle = BorderStyle.Fixed3D
            M2.BorderStyle = BorderStyle.None
            M3.BorderStyle = BorderStyle.None
            M1.BorderStyle = BorderStyle.None

            M5.BorderStyle = BorderStyle.None
            M6.BorderStyle = BorderStyle.None
            M7.BorderStyle = BorderStyle.None
            M8.BorderStyle = BorderStyle.None

            lblHdng.Text = ""
            RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'M4'")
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
    ''' The same steps for M5 and CM5.
    ''' </summary>
    Public Sub P21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M5.Click
        Try

            If CM5.Checked = False Then
                CM5.Checked = True
                CM5.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CM5'")
            End If
            M5.BorderStyle = BorderStyle.Fixed3D
            M2.BorderStyle = BorderStyle.None
            M3.BorderStyle = BorderStyle.None
            M4.BorderStyle = BorderStyle.None
            M1.BorderStyle = BorderStyle.None

            M6.BorderStyle = BorderStyle.None
            M7.BorderStyle = BorderStyle.None
            M8.BorderStyle = BorderStyle.None

            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'M5'")
            If MyReader.Read Then
                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish
                    RichTextBox1.Font = fntEnglish
                    ' The English heading gets the " :-" suffix here too; the Hindi heading below
                    ' does not.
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
    ''' The same steps for M6 and CM6.
    ''' </summary>
    Public Sub P22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M6.Click
        Try

            If CM6.Checked = False Then
                CM6.Checked = True
                CM6.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CM6'")
            End If
            M6.BorderStyle = BorderStyle.Fixed3D
            M2.BorderStyle = BorderStyle.None
            M3.BorderStyle = BorderStyle.None
            M4.BorderStyle = BorderStyle.None
            M5.BorderStyle = BorderStyle.None

            M1.BorderStyle = BorderStyle.None
            M7.BorderStyle = BorderStyle.None
            M8.BorderStyle = BorderStyle.None

            lblHdng.Text = ""
            RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'M6'")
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
    ''' The same steps for M7 and CM7.
    ''' </summary>
    Public Sub P23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M7.Click
        Try

            If CM7.Checked = False Then
                CM7.Checked = True
                CM7.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CM7'")
            End If
            M7.BorderStyle = BorderStyle.Fixed3D
            M2.BorderStyle = BorderStyle.None
            M3.BorderStyle = BorderStyle.None
            M4.BorderStyle = BorderStyle.None

            M5.BorderStyle = BorderStyle.None
            M6.BorderStyle = BorderStyle.None
            M1.BorderStyle = BorderStyle.None
            M8.BorderStyle = BorderStyle.None

            lblHdng.Text = ""
            RichTextBox1.Text = ""


            executereader("Select * From PalmMaster Where ImageName = 'M7'")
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
    ''' The same steps for M8 and CM8, the last image; its reset list covers M1 to M7.
    ''' </summary>
    Public Sub P24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M8.Click
        Try

            If CM8.Checked = False Then
                CM8.Checked = True
                CM8.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CM8'")
            End If
            M8.BorderStyle = BorderStyle.Fixed3D
            M2.BorderStyle = BorderStyle.None
            M3.BorderStyle = BorderStyle.None
            M4.BorderStyle = BorderStyle.None

            M5.BorderStyle = BorderStyle.None
            M6.BorderStyle = BorderStyle.None
            M7.BorderStyle = BorderStyle.None
            M1.BorderStyle = BorderStyle.None

            lblHdng.Text = ""
            RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'M8'")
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
    ''' Leaves the form only after confirmation, and on Yes wipes every Mercury selection from the
    ''' table, not only the one on screen.
    ''' </summary>
    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        Dim answer As String
        Try

            ' MsgBox returns a MsgBoxResult. Under Option Strict Off it is stored in the String
            ' answer and converted back for the comparisons with vbYes and vbNo below.
            answer = MsgBox("If You Close This Page, All Selected Mercury Lines Will Be Cancelled. Do You Wish To Exit This Page ?", MsgBoxStyle.YesNo)

            If answer = vbYes Then
                ' One statement clears Stts on every row matched by the ImageName pattern 'M%', so
                ' the next load of this form shows no markers. The check boxes are not reset here
                ' because the form closes right after.
                executereader("update PalmMaster Set Stts=No Where ImageName like 'M%'")
                Me.Close()
            ElseIf answer = vbNo Then
                Exit Sub
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Clicking a visible marker is the way to unselect an image. It hides and unchecks CM1,
    ''' removes M1's border and clears Stts for its row. Hidden markers cannot be clicked on screen,
    ''' so this runs only for images already selected.
    ''' </summary>
    Private Sub CM1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CM1.Click
        Try

            ' The screen changes come before the update. If the update throws, M1 looks unselected
            ' now but its row stays flagged, so CM1 reappears the next time the form loads.
            CM1.Visible = False
            CM1.Checked = False
            ' The heading and text are cleared even if they are showing a different image's
            ' description at the moment.
            lblHdng.Text = ""
            M1.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            ' Cleared by ChkBoxName, matching how P17_Click set the flag.
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CM1'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Unselects M2 in the same way as CM1_Click: the marker is hidden and unchecked, the border
    ''' and panel are cleared, then its row is unflagged.
    ''' </summary>
    Private Sub CM2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CM2.Click
        Try

            CM2.Visible = False
            CM2.Checked = False
            lblHdng.Text = ""
            M2.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CM2'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Unselects M3 in the same way.
    ''' </summary>
    Private Sub CM3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CM3.Click
        Try

            CM3.Visible = False
            CM3.Checked = False
            lblHdng.Text = ""
            M3.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CM3'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Unselects M4 in the same way.
    ''' </summary>
    Private Sub CM4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CM4.Click
        Try

            CM4.Visible = False
            CM4.Checked = False
            lblHdng.Text = ""
            M4.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CM4'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Unselects M5 in the same way.
    ''' </summary>
    Private Sub CM5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CM5.Click
        Try

            CM5.Visible = False
            CM5.Checked = False
            lblHdng.Text = ""
            M5.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CM5'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Unselects M6 in the same way.
    ''' </summary>
    Private Sub CM6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CM6.Click
        Try

            CM6.Visible = False
            CM6.Checked = False
            lblHdng.Text = ""
            M6.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CM6'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Unselects M7 in the same way.
    ''' </summary>
    Private Sub CM7_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CM7.Click
        Try

            CM7.Visible = False
            CM7.Checked = False
            lblHdng.Text = ""
            M7.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CM7'")

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Unselects M8 in the same way. With all eight markers off, the next load hides every check
    ''' box.
    ''' </summary>
    Private Sub CM8_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CM8.Click
        Try

            CM8.Visible = False
            CM8.Checked = False
            lblHdng.Text = ""
            M8.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CM8'")

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
