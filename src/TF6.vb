''' <summary>
''' Lets the user select any of eight images, N41 to N48, and read the heading and description
''' stored for each. Selections are kept in the Stts column of the PalmMaster table, so they survive
''' leaving and reopening the form. On load, a check box is shown and ticked only when its row
''' already has Stts = Yes. Clicking an image records it, frames that image alone and fills lblHdng
''' and RichTextBox1 in English or Hindi. Clicking a check box undoes one selection, and Close
''' clears them all after confirmation.
''' </summary>
Public Class TF6

    ''' <summary>
    ''' Moves back to TF5 inside the PalmMaster MDI parent and then closes this form. The Stts
    ''' values already written stay in the table, so the selections reappear the next time this form
    ''' loads.
    ''' </summary>
    Private Sub BtnPrv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrv.Click
        Try
            ' The parent is set before Show so that TF5 opens as a child window of PalmMaster
            ' rather than as a separate top-level window.
            TF5.MdiParent = PalmMaster
            TF5.Show()
            TF5.Focus()
            ' Close comes last, after TF5 is shown and focused. If Show throws, control jumps to
            ' the Catch and this form stays open, so the user is not left without a page.
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Mirrors BtnPrv_Click but moves forward to TF7, with the same order of steps. Navigating
    ''' forward does not clear any selections; only BtnClose does that.
    ''' </summary>
    Private Sub btnNxt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNxt.Click
        Try
            TF7.MdiParent = PalmMaster
            TF7.Show()
            TF7.Focus()
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Restores the check boxes from the database. The same query-and-toggle block runs once per
    ''' image, eight times. Each block leaves its check box visible and ticked when a row with Stts
    ''' = Yes exists for that image. Otherwise the box is hidden and unticked, so a hidden box
    ''' always means the image is not selected.
    ''' </summary>
    Private Sub TF6_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Only whether a row exists matters here, not the ID value. A single Read on MyReader
            ' is enough, because executereader's result is read back through that shared reader.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='N41'")
            ' For example, if the row for N41 has Stts = Yes, Read returns True and CN41 appears
            ' ticked. If there is no such row, or the row has Stts = No, the box is hidden
            ' instead.
            If MyReader.Read Then
                CN41.Checked = True
                CN41.Visible = True
            Else
                CN41.Visible = False
                CN41.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='N42'")
            If MyReader.Read Then
                CN42.Checked = True
                CN42.Visible = True
            Else
                CN42.Visible = False
                CN42.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='N43'")
            If MyReader.Read Then
                CN43.Checked = True
                CN43.Visible = True
            Else
                CN43.Visible = False
                CN43.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='N44'")
            If MyReader.Read Then
                CN44.Checked = True
                CN44.Visible = True
            Else
                CN44.Visible = False
                CN44.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='N45'")
            If MyReader.Read Then
                CN45.Checked = True
                CN45.Visible = True
            Else
                CN45.Visible = False
                CN45.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='N46'")
            If MyReader.Read Then
                CN46.Checked = True
                CN46.Visible = True
            Else
                CN46.Visible = False
                CN46.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='N47'")
            If MyReader.Read Then
                CN47.Checked = True
                CN47.Visible = True
            Else
                CN47.Visible = False
                CN47.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='N48'")
            If MyReader.Read Then
                CN48.Checked = True
                CN48.Visible = True
            Else
                CN48.Visible = False
                CN48.Checked = False
            End If
            ' Setting both limits to the size the form has at this point fixes it at that size, so
            ' the user cannot resize it. This keeps the images and check boxes where the designer
            ' placed them.
            Me.MaximumSize = Me.Size
            Me.MinimumSize = Me.Size
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The handler names do not follow the control numbers; for example, PictureBox7 handles N44.
    ''' The Handles clause alone decides which image each handler serves. MouseHover fires only
    ''' after the pointer rests briefly on the image, so the hand cursor appears with a short delay.
    ''' </summary>
    Private Sub PictureBox1_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles N41.MouseHover
        N41.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' Puts the default cursor back when the pointer leaves, so the hand cursor only shows while
    ''' the pointer is over a clickable image.
    ''' </summary>
    Private Sub PictureBox1_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles N41.MouseLeave
        N41.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox2_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles N42.MouseHover
        N42.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox2_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles N42.MouseLeave
        N42.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox3_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles N43.MouseHover
        N43.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox3_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles N43.MouseLeave
        N43.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox7_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles N44.MouseHover
        N44.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox7_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles N44.MouseLeave
        N44.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox4_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles N45.MouseHover
        N45.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox4_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles N45.MouseLeave
        N45.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox8_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles N46.MouseHover
        N46.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox8_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles N46.MouseLeave
        N46.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox5_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles N47.MouseHover
        N47.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox5_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles N47.MouseLeave
        N47.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox6_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles N48.MouseHover
        N48.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox6_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles N48.MouseLeave
        N48.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Handles a click on image N41. The other seven image handlers repeat this sequence with their
    ''' own names. The sequence is: mark the image selected if it is not yet marked, frame only this
    ''' image, then show its text in the chosen language.
    ''' </summary>
    Public Sub P17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles N41.Click
        Try
            ' The update runs only on the first click of an unselected image. Clicking an already
            ' selected image just shows its text again without writing to the table.
            If CN41.Checked = False Then
                CN41.Checked = True
                CN41.Visible = True
                ' Writes by ChkBoxName, while TF6_Load reads back by ImageName, so both must
                ' name the same row.
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CN41'")
            End If
            ' Exactly one image carries the Fixed3D border after any image click, because each
            ' handler resets the other seven to None. Each image handler must list all seven other
            ' images, or a stale frame would remain on one of them.
            N41.BorderStyle = BorderStyle.Fixed3D
            N42.BorderStyle = BorderStyle.None
            N43.BorderStyle = BorderStyle.None
            N44.BorderStyle = BorderStyle.None
            N45.BorderStyle = BorderStyle.None
            N46.BorderStyle = BorderStyle.None
            N47.BorderStyle = BorderStyle.None
            N48.BorderStyle = BorderStyle.None
            ' The heading and description are cleared before the lookup. If no row matches, the
            ' panel then shows nothing rather than the text of the image clicked before.
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            ' The text is looked up by ImageName regardless of Stts, so a description shows even
            ' if the preceding update changed nothing. Only the first matching row is read.
            executereader("Select * From PalmMaster Where ImageName = 'N41'")
            If MyReader.Read = True Then
                ' The language choice is read from the radio button on PalmMaster at each click.
                ' Switching the language there takes effect on the next image click; the text
                ' already shown does not change.
                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish
                    RichTextBox1.Font = fntEnglish
                    ' Only the English heading gets the " :-" suffix. For example, a Heading of
                    ' "Life Line" shows as "Life Line :-", while HeadingH is shown exactly as
                    ' stored.
                    lblHdng.Text = MyReader("Heading") & " :-"
                    RichTextBox1.Text = MyReader("Desc")
                Else
                    ' The font is switched along with the text, so that the Hindi columns are
                    ' drawn with fntHindi and the English columns with fntEnglish.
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
    ''' Same sequence as P17_Click, applied to image N42, check box CN42 and the row named N42.
    ''' </summary>
    Public Sub P18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles N42.Click
        Try
            If CN42.Checked = False Then
                CN42.Checked = True
                CN42.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CN42'")
            End If
            ' N42 is framed, and the seven other images, including N41, are reset to no border.
            N42.BorderStyle = BorderStyle.Fixed3D
            N41.BorderStyle = BorderStyle.None
            N43.BorderStyle = BorderStyle.None
            N44.BorderStyle = BorderStyle.None
            N45.BorderStyle = BorderStyle.None
            N46.BorderStyle = BorderStyle.None
            N47.BorderStyle = BorderStyle.None
            N48.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'N42'")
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
    ''' Same sequence as P17_Click, applied to image N43, check box CN43 and the row named N43.
    ''' </summary>
    Public Sub P19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles N43.Click
        Try
            If CN43.Checked = False Then
                CN43.Checked = True
                CN43.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CN43'")
            End If
            N43.BorderStyle = BorderStyle.Fixed3D
            N42.BorderStyle = BorderStyle.None
            N41.BorderStyle = BorderStyle.None
            N44.BorderStyle = BorderStyle.None
            N45.BorderStyle = BorderStyle.None
            N46.BorderStyle = BorderStyle.None
            N47.BorderStyle = BorderStyle.None
            N48.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'N43'")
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
    ''' Same sequence as P17_Click, applied to image N44, check box CN44 and the row named N44.
    ''' </summary>
    Public Sub P20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles N44.Click
        Try
            If CN44.Checked = False Then
                CN44.Checked = True
                CN44.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CN44'")
            End If
            N44.BorderStyle = BorderStyle.Fixed3D
            N42.BorderStyle = BorderStyle.None
            N43.BorderStyle = BorderStyle.None
            N41.BorderStyle = BorderStyle.None
            N45.BorderStyle = BorderStyle.None
            N46.BorderStyle = BorderStyle.None
            N47.BorderStyle = BorderStyle.None
            N48.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            ' The Call keyword here has no effect; the call behaves exactly as the bare
            ' executereader calls in the other handlers.
            Call executereader("Select * From PalmMaster Where ImageName = 'N44'")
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
    ''' Same sequence as P17_Click, applied to image N45, check box CN45 and the row named N45.
    ''' </summary>
    Public Sub P21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles N45.Click
        Try
            If CN45.Checked = False Then
                CN45.Checked = True
                CN45.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CN45'")
            End If
            N45.BorderStyle = BorderStyle.Fixed3D
            N42.BorderStyle = BorderStyle.None
            N43.BorderStyle = BorderStyle.None
            N44.BorderStyle = BorderStyle.None
            N41.BorderStyle = BorderStyle.None
            N46.BorderStyle = BorderStyle.None
            N47.BorderStyle = BorderStyle.None
            N48.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            Call executereader("Select * From PalmMaster Where ImageName = 'N45'")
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
    ''' Same sequence as P17_Click, applied to image N46, check box CN46 and the row named N46.
    ''' </summary>
    Public Sub P22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles N46.Click
        Try
            If CN46.Checked = False Then
                CN46.Checked = True
                CN46.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CN46'")
            End If
            N46.BorderStyle = BorderStyle.Fixed3D
            N42.BorderStyle = BorderStyle.None
            N43.BorderStyle = BorderStyle.None
            N44.BorderStyle = BorderStyle.None
            N45.BorderStyle = BorderStyle.None
            N41.BorderStyle = BorderStyle.None
            N47.BorderStyle = BorderStyle.None
            N48.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            Call executereader("Select * From PalmMaster Where ImageName = 'N46'")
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
    ''' Same sequence as P17_Click, applied to image N47, check box CN47 and the row named N47.
    ''' </summary>
    Public Sub P23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles N47.Click
        Try
            If CN47.Checked = False Then
                CN47.Checked = True
                CN47.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CN47'")
            End If
            N47.BorderStyle = BorderStyle.Fixed3D
            N42.BorderStyle = BorderStyle.None
            N43.BorderStyle = BorderStyle.None
            N44.BorderStyle = BorderStyle.None
            N45.BorderStyle = BorderStyle.None
            N46.BorderStyle = BorderStyle.None
            N41.BorderStyle = BorderStyle.None
            N48.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            Call executereader("Select * From PalmMaster Where ImageName = 'N47'")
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
    ''' Same sequence as P17_Click, applied to image N48, check box CN48 and the row named N48.
    ''' </summary>
    Public Sub P24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles N48.Click
        Try
            If CN48.Checked = False Then
                CN48.Checked = True
                CN48.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CN48'")
            End If
            ' N48 is framed and the seven other images are reset. This again keeps exactly one
            ' framed image after the click.
            N48.BorderStyle = BorderStyle.Fixed3D
            N42.BorderStyle = BorderStyle.None
            N43.BorderStyle = BorderStyle.None
            N44.BorderStyle = BorderStyle.None
            N45.BorderStyle = BorderStyle.None
            N46.BorderStyle = BorderStyle.None
            N47.BorderStyle = BorderStyle.None
            N41.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            Call executereader("Select * From PalmMaster Where ImageName = 'N48'")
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
    ''' Cancels every selection on this page, but only after the user confirms. Choosing No leaves
    ''' both the table and the form untouched.
    ''' </summary>
    Private Sub BtnClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        Try
            Dim answer As String
            ' MsgBox returns a MsgBoxResult, which is stored here in a String. The comparisons
            ' below then rely on Visual Basic's implicit conversion to match it against vbYes and
            ' vbNo.
            answer = MsgBox("If You Close This Page, All Selected Thumb/Finger Lines Will Be Cancelled. Do You Wish To Exit This Page ?", MsgBoxStyle.YesNo)
            If answer = vbYes Then
                ' LIKE 'N%' resets every row whose ImageName starts with N, not only N41 to N48.
                ' The reset happens before Close, so the cleared state is already stored when any
                ' form next reads it.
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
    ''' Undoes the selection of image N41 when its visible check box is clicked. A hidden box cannot
    ''' be clicked, so this only runs for an image that is currently selected. The other seven check
    ''' box handlers do the same for their own image.
    ''' </summary>
    Private Sub CS41_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CN41.Click
        Try
            ' The box is hidden and forced unticked. This holds even though clicking a check box
            ' toggles its tick before Click fires, so the box ends unticked whatever its prior
            ' state.
            CN41.Visible = False
            CN41.Checked = False
            ' The heading and description are cleared even when the panel is showing the text of a
            ' different image, so after any deselection the panel is empty.
            lblHdng.Text = ""
            N41.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            ' Writes by ChkBoxName, like the select handlers, which keeps the stored state the
            ' same as the hidden and unticked box.
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CN41'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Same steps as CS41_Click, applied to CN42 and image N42.
    ''' </summary>
    Private Sub CS42_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CN42.Click
        Try
            CN42.Visible = False
            CN42.Checked = False
            lblHdng.Text = ""
            N42.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CN42'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Same steps as CS41_Click, applied to CN43 and image N43.
    ''' </summary>
    Private Sub CS43_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CN43.Click
        Try
            CN43.Visible = False
            CN43.Checked = False
            lblHdng.Text = ""
            N43.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CN43'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Same steps as CS41_Click, applied to CN44 and image N44.
    ''' </summary>
    Private Sub CS44_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CN44.Click
        Try
            CN44.Visible = False
            CN44.Checked = False
            lblHdng.Text = ""
            N44.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CN44'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same steps as CS41_Click, applied to CN45 and image N45.
    ''' </summary>
    Private Sub CS45_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CN45.Click
        Try
            CN45.Visible = False
            CN45.Checked = False
            lblHdng.Text = ""
            N45.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CN45'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same steps as CS41_Click, applied to CN46 and image N46.
    ''' </summary>
    Private Sub CS46_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CN46.Click
        Try
            CN46.Visible = False
            CN46.Checked = False
            lblHdng.Text = ""
            N46.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CN46'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same steps as CS41_Click, applied to CN47 and image N47.
    ''' </summary>
    Private Sub CS47_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CN47.Click
        Try
            CN47.Visible = False
            CN47.Checked = False
            lblHdng.Text = ""
            N47.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CN47'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same steps as CS41_Click, applied to CN48 and image N48. The screen is updated before the
    ''' database write, so if the update fails the box is already hidden while the row still says
    ''' Yes; the next load will show it again.
    ''' </summary>
    Private Sub CS48_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CN48.Click
        Try
            CN48.Visible = False
            CN48.Checked = False
            lblHdng.Text = ""
            N48.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CN48'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
