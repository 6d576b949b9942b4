''' <summary>
''' Shows eight clickable images, C25 through C32, each paired with a checkbox CC25 through CC32
''' that marks whether that image is selected, and stores the selection in the Stts column of the
''' PalmMaster table. On load, each checkbox is shown and checked only when a row for its image has
''' Stts = Yes, so selections saved earlier come back. Clicking an image marks it selected in the
''' table, gives it the only 3D border and fills the heading and text box from that image's row. The
''' text is in English or uses the alternative font, depending on PalmMaster.rbEnglish. Clicking a
''' visible checkbox clears that selection, and Close clears every C-image selection after
''' confirmation, while Prev and Next move to Yog3 or Yog5 and leave the saved selections untouched.
''' All database work goes through executereader, and each handler reads the shared MyReader
''' directly after its own call.
''' </summary>
Public Class Yog4
    ''' <summary>
    ''' Moves back to Yog3 inside the PalmMaster MDI container, reaching Yog3 through its default
    ''' instance by class name.
    ''' </summary>
    Private Sub BtnPrv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrv.Click
        Try
            ' MdiParent is set before Show so the page opens inside PalmMaster rather than as a
            ' separate top-level window.
            Yog3.MdiParent = PalmMaster
            Yog3.Show()
            Yog3.Focus()
            ' This form closes only after the other one has been shown; if Show throws, the catch
            ' reports the message and this page stays open.
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Forward counterpart of BtnPrv_Click, handing over to Yog5 in the same order: set the parent,
    ''' show, focus, then close this form.
    ''' </summary>
    Private Sub btnNxt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNxt.Click
        Try
            Yog5.MdiParent = PalmMaster
            Yog5.Show()
            Yog5.Focus()
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Restores each checkbox from the stored status and then locks the window size. Each block
    ''' tests MyReader directly after its own executereader call, so a query and its test must stay
    ''' together in that order. An exception in any block skips the remaining checkboxes and the
    ''' size lock.
    ''' </summary>
    Private Sub Yog4_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Only existence matters here: any row for C25 with Stts = Yes makes the checkbox
            ' visible and checked, so two such rows behave the same as one.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C25'")
            If MyReader.Read Then
                ' Setting Checked from code does not raise the checkbox's Click event, so
                ' restoring the state here does not run CS25_Click, which would write Stts = No.
                CC25.Checked = True
                CC25.Visible = True
            Else
                ' With no matching row, the checkbox is hidden as well as cleared, so visible and
                ' checked go together and a click on a visible checkbox can only mean deselect.
                CC25.Visible = False : CC25.Checked = False
            End If
            ' Same test repeated for C26; the remaining blocks differ only in the image and
            ' checkbox number, up to C32.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C26'")
            If MyReader.Read Then
                CC26.Checked = True
                CC26.Visible = True
            Else
                CC26.Visible = False : CC26.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C27'")
            If MyReader.Read Then
                CC27.Checked = True
                CC27.Visible = True
            Else
                CC27.Visible = False : CC27.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C28'")
            If MyReader.Read Then
                CC28.Checked = True
                CC28.Visible = True
            Else
                CC28.Visible = False : CC28.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C29'")
            If MyReader.Read Then
                CC29.Checked = True
                CC29.Visible = True
            Else
                CC29.Visible = False : CC29.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C30'")
            If MyReader.Read Then
                CC30.Checked = True
                CC30.Visible = True
            Else
                CC30.Visible = False : CC30.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C31'")
            If MyReader.Read Then
                CC31.Checked = True
                CC31.Visible = True
            Else
                CC31.Visible = False : CC31.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C32'")
            If MyReader.Read Then
                CC32.Checked = True
                CC32.Visible = True
            Else
                CC32.Visible = False : CC32.Checked = False
            End If
            ' Setting both limits to the current size stops the user from resizing the form;
            ' because this runs after the checkbox setup, an earlier exception leaves the form
            ' resizable.
            Me.MaximumSize = Me.Size
            Me.MinimumSize = Me.Size
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The hover and leave handlers work in pairs for each picture, showing a hand cursor while the
    ''' pointer is over it to signal that it can be clicked. The Handles clause, not the method
    ''' name, decides which picture each handler serves.
    ''' </summary>
    Private Sub PictureBox1_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C25.MouseHover
        C25.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C25.MouseLeave
        C25.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox2_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C26.MouseHover
        C26.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C26.MouseLeave
        C26.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox3_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C27.MouseHover
        C27.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C27.MouseLeave
        C27.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox7_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C28.MouseHover
        C28.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox7_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C28.MouseLeave
        C28.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox4_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C29.MouseHover
        C29.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C29.MouseLeave
        C29.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox8_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C30.MouseHover
        C30.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox8_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C30.MouseLeave
        C30.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox5_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C31.MouseHover
        C31.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox5_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C31.MouseLeave
        C31.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox6_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C32.MouseHover
        C32.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox6_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C32.MouseLeave
        C32.Cursor = Cursors.Default
    End Sub
    ''' <summary>
    ''' Selects image C25: records the selection if it is new, highlights C25 alone and loads its
    ''' heading and description. The handlers for C26 to C32 below follow the same steps, each with
    ''' its own image and checkbox.
    ''' </summary>
    Public Sub P17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C25.Click
        Try
            ' The status write happens only on the first click; clicking an image that is already
            ' selected just shows its text again.
            If CC25.Checked = False Then
                CC25.Checked = True : CC25.Visible = True
                ' The write is keyed by ChkBoxName while Load reads by ImageName. For the checkbox
                ' to reappear the next time the page loads, the row whose ChkBoxName is CC25 must
                ' also have ImageName C25.
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC25'")
            End If
            ' Each picture handler sets its own picture to Fixed3D and the other seven to None, so
            ' at most one picture carries the highlight.
            C25.BorderStyle = BorderStyle.Fixed3D
            C26.BorderStyle = BorderStyle.None
            C27.BorderStyle = BorderStyle.None
            C28.BorderStyle = BorderStyle.None
            C29.BorderStyle = BorderStyle.None
            C30.BorderStyle = BorderStyle.None
            C31.BorderStyle = BorderStyle.None
            C32.BorderStyle = BorderStyle.None
            ' Cleared before the lookup so that, when no row matches, the page shows nothing
            ' rather than the text of the previously clicked image.
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            ' Only the first returned row is used; any further rows for the same image are
            ' ignored.
            executereader("Select * From PalmMaster Where ImageName = 'C25'")
            If MyReader.Read Then
                ' The language choice is read from the main form's radio button on every click, so
                ' a change there takes effect at the next image click.
                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish
                    RichTextBox1.Font = fntEnglish
                    ' The English heading gets " :-" appended, so a Heading value of X shows as "X
                    ' :-", while the other branch shows HeadingH unchanged.
                    lblHdng.Text = MyReader("Heading") & " :-"
                    RichTextBox1.Text = MyReader("Desc")
                Else
                    ' Any setting other than English uses fntHindi with the HeadingH and DescH
                    ' columns, so both sets of columns must exist in the table or the column
                    ' lookup throws and the message box shows the error.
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
    ''' Same flow as P17_Click, applied to image C26 and checkbox CC26.
    ''' </summary>
    Public Sub P18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C26.Click
        Try
            If CC26.Checked = False Then
                CC26.Checked = True : CC26.Visible = True
                ' Marks C26 as selected in the table only when CC26 was not yet checked.
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC26'")
            End If
            C26.BorderStyle = BorderStyle.Fixed3D
            C25.BorderStyle = BorderStyle.None
            C27.BorderStyle = BorderStyle.None
            C28.BorderStyle = BorderStyle.None
            C29.BorderStyle = BorderStyle.None
            C30.BorderStyle = BorderStyle.None
            C31.BorderStyle = BorderStyle.None
            C32.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            ' Loads the text for C26 after the borders are reset, so the highlight changes even if
            ' the lookup fails.
            executereader("Select * From PalmMaster Where ImageName = 'C26'")
            If MyReader.Read Then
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
    ''' Same flow as P17_Click, applied to image C27 and checkbox CC27.
    ''' </summary>
    Public Sub P19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C27.Click
        Try
            If CC27.Checked = False Then
                CC27.Checked = True : CC27.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC27'")
            End If
            C27.BorderStyle = BorderStyle.Fixed3D
            C26.BorderStyle = BorderStyle.None
            C25.BorderStyle = BorderStyle.None
            C28.BorderStyle = BorderStyle.None
            C29.BorderStyle = BorderStyle.None
            C30.BorderStyle = BorderStyle.None
            C31.BorderStyle = BorderStyle.None
            C32.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            ' Text for C27; the heading and text box were emptied first, so a missing row leaves
            ' them blank.
            executereader("Select * From PalmMaster Where ImageName = 'C27'")
            If MyReader.Read Then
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
    ''' Same flow as P17_Click, applied to image C28 and checkbox CC28.
    ''' </summary>
    Public Sub P20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C28.Click
        Try
            If CC28.Checked = False Then
                CC28.Checked = True : CC28.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC28'")
            End If
            ' C28 alone gets the 3D border; the other seven pictures lose theirs.
            C28.BorderStyle = BorderStyle.Fixed3D
            C26.BorderStyle = BorderStyle.None
            C27.BorderStyle = BorderStyle.None
            C25.BorderStyle = BorderStyle.None
            C29.BorderStyle = BorderStyle.None
            C30.BorderStyle = BorderStyle.None
            C31.BorderStyle = BorderStyle.None
            C32.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'C28'")
            If MyReader.Read Then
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
    ''' Same flow as P17_Click, applied to image C29 and checkbox CC29.
    ''' </summary>
    Public Sub P21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C29.Click
        Try
            If CC29.Checked = False Then
                CC29.Checked = True : CC29.Visible = True
                ' Keyed by ChkBoxName CC29, the same key that CS29_Click uses to undo it.
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC29'")
            End If
            C29.BorderStyle = BorderStyle.Fixed3D
            C26.BorderStyle = BorderStyle.None
            C27.BorderStyle = BorderStyle.None
            C28.BorderStyle = BorderStyle.None
            C25.BorderStyle = BorderStyle.None
            C30.BorderStyle = BorderStyle.None
            C31.BorderStyle = BorderStyle.None
            C32.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'C29'")
            If MyReader.Read Then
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
    ''' Same flow as P17_Click, applied to image C30 and checkbox CC30.
    ''' </summary>
    Public Sub P22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C30.Click
        Try
            If CC30.Checked = False Then
                CC30.Checked = True : CC30.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC30'")
            End If
            C30.BorderStyle = BorderStyle.Fixed3D
            C26.BorderStyle = BorderStyle.None
            C27.BorderStyle = BorderStyle.None
            C28.BorderStyle = BorderStyle.None
            C29.BorderStyle = BorderStyle.None
            C25.BorderStyle = BorderStyle.None
            C31.BorderStyle = BorderStyle.None
            C32.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'C30'")
            If MyReader.Read Then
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
    ''' Same flow as P17_Click, applied to image C31 and checkbox CC31.
    ''' </summary>
    Public Sub P23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C31.Click
        Try
            If CC31.Checked = False Then
                CC31.Checked = True : CC31.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC31'")
            End If
            C31.BorderStyle = BorderStyle.Fixed3D
            C26.BorderStyle = BorderStyle.None
            C27.BorderStyle = BorderStyle.None
            C28.BorderStyle = BorderStyle.None
            C29.BorderStyle = BorderStyle.None
            C30.BorderStyle = BorderStyle.None
            C25.BorderStyle = BorderStyle.None
            C32.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'C31'")
            If MyReader.Read Then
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
    ''' Same flow as P17_Click, applied to image C32 and checkbox CC32.
    ''' </summary>
    Public Sub P24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C32.Click
        Try
            If CC32.Checked = False Then
                CC32.Checked = True : CC32.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC32'")
            End If
            C32.BorderStyle = BorderStyle.Fixed3D
            C26.BorderStyle = BorderStyle.None
            C27.BorderStyle = BorderStyle.None
            C28.BorderStyle = BorderStyle.None
            C29.BorderStyle = BorderStyle.None
            C30.BorderStyle = BorderStyle.None
            C31.BorderStyle = BorderStyle.None
            C25.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            ' Text for C32, chosen by language the same way as in the other picture handlers.
            executereader("Select * From PalmMaster Where ImageName = 'C32'")
            If MyReader.Read Then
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
    ''' Asks before leaving because closing resets the stored selections, unlike the Prev and Next
    ''' buttons, which keep them.
    ''' </summary>
    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        Dim answer As String
        Try
            ' MsgBox returns a MsgBoxResult, which is stored here as a String; VB's implicit
            ' conversion makes the comparisons below work. For example, Yes is stored as "6" and
            ' compares equal to vbYes.
            answer = MsgBox("If You Close This Page, All Selected Yog Lines Will Be Cancelled. Do You Wish To Exit This Page ?", MsgBoxStyle.YesNo)
            If answer = vbYes Then
                ' Clears Stts for every row whose ImageName starts with C, not only C25 to C32, so
                ' any other image with that prefix loses its selection too.
                executereader("update PalmMaster Set Stts=No Where ImageName like 'C%'")
                ' The form closes only after the reset query has run; if the query throws, the
                ' catch shows the message and the page stays open.
                Me.Close()
            ElseIf answer = vbNo Then
                ' No leaves both the form and the stored selections unchanged.
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Deselects C25: hides and unchecks CC25, removes the picture's border, clears the heading and
    ''' text, then writes Stts = No for that checkbox's row. The handlers CS26 to CS32 do the same
    ''' for their own pair.
    ''' </summary>
    Private Sub CS25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC25.Click
        Try
            ' The heading and text box are cleared even when they show another image's
            ' description, because all eight pictures share them.
            CC25.Visible = False : CC25.Checked = False : lblHdng.Text = "" : C25.BorderStyle = BorderStyle.None : RichTextBox1.Text = ""
            ' Keyed by ChkBoxName like the write in P17_Click, so it undoes exactly the row that
            ' click marked.
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC25'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Deselects C26 the same way CS25_Click deselects C25.
    ''' </summary>
    Private Sub CS26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC26.Click
        Try
            CC26.Visible = False : CC26.Checked = False : lblHdng.Text = "" : C26.BorderStyle = BorderStyle.None : RichTextBox1.Text = ""
            ' After this, Load will hide CC26 as long as no row for C26 still has Stts = Yes.
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC26'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Deselects C27 the same way CS25_Click deselects C25.
    ''' </summary>
    Private Sub CS27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC27.Click
        Try
            CC27.Visible = False : CC27.Checked = False : lblHdng.Text = "" : C27.BorderStyle = BorderStyle.None : RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC27'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Deselects C28 the same way CS25_Click deselects C25.
    ''' </summary>
    Private Sub CS28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC28.Click
        Try
            CC28.Visible = False : CC28.Checked = False : lblHdng.Text = "" : C28.BorderStyle = BorderStyle.None : RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC28'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Deselects C29 the same way CS25_Click deselects C25.
    ''' </summary>
    Private Sub CS29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC29.Click
        Try
            CC29.Visible = False : CC29.Checked = False : lblHdng.Text = "" : C29.BorderStyle = BorderStyle.None : RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC29'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Deselects C30 the same way CS25_Click deselects C25.
    ''' </summary>
    Private Sub CS30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC30.Click
        Try
            CC30.Visible = False : CC30.Checked = False : lblHdng.Text = "" : C30.BorderStyle = BorderStyle.None : RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC30'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Deselects C31 the same way CS25_Click deselects C25.
    ''' </summary>
    Private Sub CS31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC31.Click
        Try
            CC31.Visible = False : CC31.Checked = False : lblHdng.Text = "" : C31.BorderStyle = BorderStyle.None : RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC31'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Deselects C32 the same way CS25_Click deselects C25.
    ''' </summary>
    Private Sub CS32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC32.Click
        Try
            ' The screen is updated before the database write, so if the write throws, the
            ' checkbox is already hidden while the stored status may still say Yes until the next
            ' load.
            CC32.Visible = False : CC32.Checked = False : lblHdng.Text = "" : C32.BorderStyle = BorderStyle.None : RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC32'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
