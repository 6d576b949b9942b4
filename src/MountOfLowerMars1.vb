''' <summary>
''' Lets the user pick any of the eight clickable controls E1 to E8 and stores each pick in the Stts
''' column of the PalmMaster table, so picks survive closing and reopening the form. On load, one
''' query per control decides whether its matching CE control is shown checked or is hidden.
''' Clicking an E control records the pick, gives that control the only raised border and fills
''' lblHdng and RichTextBox1 from its row, in English or Hindi according to rbEnglish on the
''' PalmMaster form. Clicking a CE control undoes one pick, the close button undoes all of them, and
''' the previous and next buttons move between forms inside the PalmMaster MDI parent. Every query
''' goes through executereader, and results are read from the shared MyReader right after each call.
''' </summary>
Public Class MountOfLowerMars1

    ''' <summary>
    ''' Shows the MountOfUpperMars1 default form instance as an MDI child of PalmMaster. Unlike
    ''' btnNxt, this handler does not close the current form, so it stays open with its on-screen
    ''' state as it was.
    ''' </summary>
    Private Sub BtnPrv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrv.Click
        Try
            MountOfUpperMars1.MdiParent = PalmMaster
            MountOfUpperMars1.Show()
            MountOfUpperMars1.Focus()
        Catch ex As Exception
            ' A failure while showing the other form is reported in a message box, and this form
            ' is left unchanged.
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Moves forward to MountOfLowerMars2 inside the same MDI parent and then closes this form. No
    ''' Stts value is changed, so the Load handler restores the picks the next time this form opens.
    ''' </summary>
    Private Sub btnNxt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNxt.Click
        Try
            MountOfLowerMars2.MdiParent = PalmMaster
            MountOfLowerMars2.Show()
            MountOfLowerMars2.Focus()
            ' Close comes last, so the next form is already shown and focused first. If Show
            ' throws, control jumps to the Catch and this form stays open.
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the eight CE controls from the database alone, so the Stts column is the only thing
    ''' that carries picks from one opening to the next. Each block follows the same rule: a row
    ''' with Stts = Yes for that ImageName makes its CE control checked and visible, and no such row
    ''' leaves it hidden and unchecked.
    ''' </summary>
    Private Sub MountOfLowerMars1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
            Try
                ' Example: if only the row with ImageName 'E3' has Stts = Yes, the first two
                ' queries find no row, so CE1 and CE2 are hidden. CE3 is shown checked, and CE4 to
                ' CE8 are hidden. Only the presence of a row is tested; the selected ID is never
                ' read.
                executereader("select ID from PalmMaster Where Stts = Yes and ImageName='E1'")
                ' MyReader is read straight after executereader, so it holds the result of the
                ' query just above. A single Read is enough because any matching row counts.
                If MyReader.Read Then
                    CE1.Checked = True
                    CE1.Visible = True
                Else
                    CE1.Visible = False
                    CE1.Checked = False
                End If
                executereader("select ID from PalmMaster Where Stts = Yes and ImageName='E2'")
                If MyReader.Read Then
                    CE2.Checked = True
                    CE2.Visible = True
                Else
                    CE2.Visible = False
                    CE2.Checked = False
                End If
                executereader("select ID from PalmMaster Where Stts = Yes and ImageName='E3'")
                If MyReader.Read Then
                    CE3.Checked = True
                    CE3.Visible = True
                Else
                    CE3.Visible = False
                    CE3.Checked = False
                End If
                ' The eight blocks do not depend on one another, so any mix of the controls can
                ' come back checked.
                executereader("select ID from PalmMaster Where Stts = Yes and ImageName='E4'")
                If MyReader.Read Then
                    CE4.Checked = True
                    CE4.Visible = True
                Else
                    CE4.Visible = False
                    CE4.Checked = False
                End If
                executereader("select ID from PalmMaster Where Stts = Yes and ImageName='E5'")
                If MyReader.Read Then
                    CE5.Checked = True
                    CE5.Visible = True
                Else
                    CE5.Visible = False
                    CE5.Checked = False
                End If
                executereader("select ID from PalmMaster Where Stts = Yes and ImageName='E6'")
                If MyReader.Read Then
                    CE6.Checked = True
                    CE6.Visible = True
                Else
                    CE6.Visible = False
                    CE6.Checked = False
                End If
                executereader("select ID from PalmMaster Where Stts = Yes and ImageName='E7'")
                If MyReader.Read Then
                    CE7.Checked = True
                    CE7.Visible = True
                Else
                    CE7.Visible = False
                    CE7.Checked = False
                End If
                executereader("select ID from PalmMaster Where Stts = Yes and ImageName='E8'")
                If MyReader.Read Then
                    CE8.Checked = True
                    CE8.Visible = True
                Else
                    CE8.Visible = False
                    CE8.Checked = False
                End If
                ' Setting the maximum and minimum size to the size at load stops the form from
                ' being resized. This step runs only if all eight queries succeed; an exception
                ' jumps past it and leaves the form resizable.
                Me.MaximumSize = Me.Size
                Me.MinimumSize = Me.Size
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
    End Sub

    ''' <summary>
    ''' The hover and leave handlers switch the cursor to a hand over each E control and back to the
    ''' default when the pointer leaves. The handler names do not follow the control numbers:
    ''' PictureBox7 handles E4, PictureBox4 handles E5, PictureBox8 handles E6, PictureBox5 handles
    ''' E7 and PictureBox6 handles E8. When editing one, go by its Handles clause.
    ''' </summary>
    Private Sub PictureBox1_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E1.MouseHover
        E1.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox1_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E1.MouseLeave
        E1.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox2_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E2.MouseHover
        E2.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox2_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E2.MouseLeave
        E2.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox3_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E3.MouseHover
        E3.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox3_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E3.MouseLeave
        E3.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Despite the PictureBox7 name, this pair serves E4.
    ''' </summary>
    Private Sub PictureBox7_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E4.MouseHover
        E4.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox7_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E4.MouseLeave
        E4.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' This pair serves E5.
    ''' </summary>
    Private Sub PictureBox4_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E5.MouseHover
        E5.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox4_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E5.MouseLeave
        E5.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' This pair serves E6.
    ''' </summary>
    Private Sub PictureBox8_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E6.MouseHover
        E6.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox8_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E6.MouseLeave
        E6.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' This pair serves E7.
    ''' </summary>
    Private Sub PictureBox5_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E7.MouseHover
        E7.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox5_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E7.MouseLeave
        E7.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' This pair serves E8.
    ''' </summary>
    Private Sub PictureBox6_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E8.MouseHover
        E8.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox6_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E8.MouseLeave
        E8.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Handles clicks on E1; P17 to P24 map to E1 to E8 in order. It records the pick first, then
    ''' raises E1 alone and finally shows E1's heading and description. Clicking a control that is
    ''' already picked skips the database write and only redisplays its text.
    ''' </summary>
    Public Sub P17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E1.Click
        Try
            ' The guard keeps repeated clicks from writing again. CE1 is set before the update
            ' runs, so if the update fails, the form shows CE1 checked while Stts stays unchanged
            ' until the next Load.
            If Not CE1.Checked Then
                CE1.Checked = True
                CE1.Visible = True
                ' This update finds the row by ChkBoxName, but Load finds it by ImageName. For the
                ' pick to reappear after reopening, the row whose ChkBoxName is 'CE1' must also
                ' have ImageName 'E1'.
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CE1'")
            End If
            ' All eight borders are set on every click, so whichever control was raised before is
            ' cleared and exactly one carries Fixed3D.
            E1.BorderStyle = Windows.Forms.BorderStyle.Fixed3D
            E2.BorderStyle = Windows.Forms.BorderStyle.None
            E3.BorderStyle = Windows.Forms.BorderStyle.None
            E4.BorderStyle = Windows.Forms.BorderStyle.None
            E5.BorderStyle = Windows.Forms.BorderStyle.None
            E6.BorderStyle = Windows.Forms.BorderStyle.None
            E7.BorderStyle = Windows.Forms.BorderStyle.None
            E8.BorderStyle = Windows.Forms.BorderStyle.None
            ' The label and text box are cleared first. If no row has ImageName 'E1', they stay
            ' empty instead of keeping the previous control's text.
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'E1'")
            If MyReader.Read Then
                ' The language is taken from rbEnglish on the PalmMaster form at the moment of
                ' each click. English uses the Heading and Desc columns and appends ' :-' to the
                ' heading, so a Heading of 'Line' shows as 'Line :-'. Hindi uses HeadingH and
                ' DescH with no suffix.
                If PalmMaster.rbEnglish.Checked Then
                    lblHdng.Font = fntEnglish
                    RichTextBox1.Font = fntEnglish
                    lblHdng.Text = MyReader("Heading") & " :-"
                    RichTextBox1.Text = MyReader("Desc")
                Else
                    ' Each branch assigns the fonts before the text, so changing language also
                    ' changes the font of both controls.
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
    ''' Same steps as the E1 handler, for E2. It writes to the row whose ChkBoxName is 'CE2' and
    ''' reads the row whose ImageName is 'E2'.
    ''' </summary>
    Public Sub P18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E2.Click
        Try
            If Not CE2.Checked Then
                CE2.Checked = True
                CE2.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CE2'")
            End If
            ' Only the order of the border lines differs from the E1 handler: E2 is raised and the
            ' other seven are reset.
            E2.BorderStyle = Windows.Forms.BorderStyle.Fixed3D
            E1.BorderStyle = Windows.Forms.BorderStyle.None
            E3.BorderStyle = Windows.Forms.BorderStyle.None
            E4.BorderStyle = Windows.Forms.BorderStyle.None
            E5.BorderStyle = Windows.Forms.BorderStyle.None
            E6.BorderStyle = Windows.Forms.BorderStyle.None
            E7.BorderStyle = Windows.Forms.BorderStyle.None
            E8.BorderStyle = Windows.Forms.BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'E2'")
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
    ''' Handles E3. It records the pick on the 'CE3' row, then displays the 'E3' row.
    ''' </summary>
    Public Sub P19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E3.Click
        Try
            If Not CE3.Checked Then
                CE3.Checked = True
                CE3.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CE3'")
            End If
            E3.BorderStyle = Windows.Forms.BorderStyle.Fixed3D
            E2.BorderStyle = Windows.Forms.BorderStyle.None
            E1.BorderStyle = Windows.Forms.BorderStyle.None
            E4.BorderStyle = Windows.Forms.BorderStyle.None
            E5.BorderStyle = Windows.Forms.BorderStyle.None
            E6.BorderStyle = Windows.Forms.BorderStyle.None
            E7.BorderStyle = Windows.Forms.BorderStyle.None
            E8.BorderStyle = Windows.Forms.BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'E3'")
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
    ''' Handles E4 through the 'CE4' and 'E4' rows. Other handlers set this control's border to
    ''' None, so a pick elsewhere lowers it.
    ''' </summary>
    Public Sub P20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E4.Click
        Try
            If Not CE4.Checked Then
                CE4.Checked = True
                CE4.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CE4'")
            End If
            E4.BorderStyle = Windows.Forms.BorderStyle.Fixed3D
            E2.BorderStyle = Windows.Forms.BorderStyle.None
            E3.BorderStyle = Windows.Forms.BorderStyle.None
            E1.BorderStyle = Windows.Forms.BorderStyle.None
            E5.BorderStyle = Windows.Forms.BorderStyle.None
            E6.BorderStyle = Windows.Forms.BorderStyle.None
            E7.BorderStyle = Windows.Forms.BorderStyle.None
            E8.BorderStyle = Windows.Forms.BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'E4'")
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
    ''' Handles E5 with the same guard, so a second click on an already picked E5 writes nothing.
    ''' </summary>
    Public Sub P21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E5.Click
        Try
            If Not CE5.Checked Then
                CE5.Checked = True
                CE5.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CE5'")
            End If
            E5.BorderStyle = Windows.Forms.BorderStyle.Fixed3D
            E2.BorderStyle = Windows.Forms.BorderStyle.None
            E3.BorderStyle = Windows.Forms.BorderStyle.None
            E4.BorderStyle = Windows.Forms.BorderStyle.None
            E1.BorderStyle = Windows.Forms.BorderStyle.None
            E6.BorderStyle = Windows.Forms.BorderStyle.None
            E7.BorderStyle = Windows.Forms.BorderStyle.None
            E8.BorderStyle = Windows.Forms.BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'E5'")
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
    ''' Handles E6. When the 'E6' row is missing, the label and text box are left empty after the
    ''' clearing step.
    ''' </summary>
    Public Sub P22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E6.Click
        Try
            If Not CE6.Checked Then
                CE6.Checked = True
                CE6.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CE6'")
            End If
            E6.BorderStyle = Windows.Forms.BorderStyle.Fixed3D
            E2.BorderStyle = Windows.Forms.BorderStyle.None
            E3.BorderStyle = Windows.Forms.BorderStyle.None
            E4.BorderStyle = Windows.Forms.BorderStyle.None
            E5.BorderStyle = Windows.Forms.BorderStyle.None
            E1.BorderStyle = Windows.Forms.BorderStyle.None
            E7.BorderStyle = Windows.Forms.BorderStyle.None
            E8.BorderStyle = Windows.Forms.BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'E6'")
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
    ''' Handles E7. If a database call throws, the later steps are skipped and a message box shows
    ''' the error.
    ''' </summary>
    Public Sub P23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E7.Click
        Try
            If Not CE7.Checked Then
                CE7.Checked = True
                CE7.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CE7'")
            End If
            E7.BorderStyle = Windows.Forms.BorderStyle.Fixed3D
            E2.BorderStyle = Windows.Forms.BorderStyle.None
            E3.BorderStyle = Windows.Forms.BorderStyle.None
            E4.BorderStyle = Windows.Forms.BorderStyle.None
            E5.BorderStyle = Windows.Forms.BorderStyle.None
            E6.BorderStyle = Windows.Forms.BorderStyle.None
            E1.BorderStyle = Windows.Forms.BorderStyle.None
            E8.BorderStyle = Windows.Forms.BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'E7'")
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
    ''' Handles E8, the last control. Another control would need its own click handler, a line in
    ''' the border list of every click handler, a CE click handler and a block in Load.
    ''' </summary>
    Public Sub P24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E8.Click
        Try
            If Not CE8.Checked Then
                CE8.Checked = True
                CE8.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CE8'")
            End If
            E8.BorderStyle = Windows.Forms.BorderStyle.Fixed3D
            E2.BorderStyle = Windows.Forms.BorderStyle.None
            E3.BorderStyle = Windows.Forms.BorderStyle.None
            E4.BorderStyle = Windows.Forms.BorderStyle.None
            E5.BorderStyle = Windows.Forms.BorderStyle.None
            E6.BorderStyle = Windows.Forms.BorderStyle.None
            E7.BorderStyle = Windows.Forms.BorderStyle.None
            E1.BorderStyle = Windows.Forms.BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'E8'")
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
    ''' Asks for confirmation before undoing every pick. On Yes, it sets Stts = No on every row
    ''' whose ImageName starts with E and then closes the form. On No, it returns and nothing
    ''' changes.
    ''' </summary>
    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
            Dim choice As String
            Try
                ' MsgBox returns the button pressed. choice holds that result as a string, and
                ' Visual Basic's implicit conversion compares it with vbYes and vbNo.
                choice = MsgBox("If You Close This Page, All Selected Mount Of Lower Mars Will Be Cancelled. Do You Wish To Exit This Page ?", MsgBoxStyle.YesNo)
                If choice = vbYes Then
                    ' The % wildcard in LIKE matches any ImageName that begins with E, which
                    ' covers E1 to E8 and any other such row. If this update throws, the Catch
                    ' reports the error and the form stays open with its picks.
                    executereader("update PalmMaster Set Stts=No Where ImageName like 'E%'")
                    Me.Close()
                ElseIf choice = vbNo Then
                    Exit Sub
                End If
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
    End Sub

    ''' <summary>
    ''' Clicking a visible CE control cancels that one pick: it hides and unchecks CE1, lowers E1's
    ''' border, clears the heading and text, and sets Stts = No on the 'CE1' row. CJ1 to CJ8 handle
    ''' CE1 to CE8 in order. The text is cleared even if it belongs to another control, and that
    ''' control keeps its raised border.
    ''' </summary>
    Private Sub CJ1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CE1.Click
        Try
            ' Once hidden, CE1 can only come back through a click on E1 or a Load that finds Stts
            ' = Yes.
            CE1.Visible = False
            CE1.Checked = False
            lblHdng.Text = ""
            E1.BorderStyle = Windows.Forms.BorderStyle.None
            RichTextBox1.Text = ""
            ' The database write comes last. If it fails, the form already shows the pick removed
            ' while Stts stays Yes, so the next Load brings the pick back.
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CE1'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Cancels the E2 pick in the same way, through the 'CE2' row.
    ''' </summary>
    Private Sub CJ2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CE2.Click
        Try
            CE2.Visible = False
            CE2.Checked = False
            lblHdng.Text = ""
            E2.BorderStyle = Windows.Forms.BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CE2'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Cancels the E3 pick. It lowers only E3's border, whichever control is raised at the time.
    ''' </summary>
    Private Sub CJ3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CE3.Click
        Try
            CE3.Visible = False
            CE3.Checked = False
            lblHdng.Text = ""
            E3.BorderStyle = Windows.Forms.BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CE3'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Cancels the E4 pick through the 'CE4' row.
    ''' </summary>
    Private Sub CJ4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CE4.Click
        Try
            CE4.Visible = False
            CE4.Checked = False
            lblHdng.Text = ""
            E4.BorderStyle = Windows.Forms.BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CE4'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Cancels the E5 pick and clears any heading and description shown at the time.
    ''' </summary>
    Private Sub CJ5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CE5.Click
        Try
            CE5.Visible = False
            CE5.Checked = False
            lblHdng.Text = ""
            E5.BorderStyle = Windows.Forms.BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CE5'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Cancels the E6 pick through the 'CE6' row.
    ''' </summary>
    Private Sub CJ6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CE6.Click
        Try
            CE6.Visible = False
            CE6.Checked = False
            lblHdng.Text = ""
            E6.BorderStyle = Windows.Forms.BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CE6'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Cancels the E7 pick through the 'CE7' row.
    ''' </summary>
    Private Sub CJ7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CE7.Click
        Try
            CE7.Visible = False
            CE7.Checked = False
            lblHdng.Text = ""
            E7.BorderStyle = Windows.Forms.BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CE7'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Cancels the E8 pick. Together with the other seven handlers, it lets the user undo picks one
    ''' at a time, while the close button undoes all of them at once.
    ''' </summary>
    Private Sub CJ8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CE8.Click
        Try
            CE8.Visible = False
            CE8.Checked = False
            lblHdng.Text = ""
            E8.BorderStyle = Windows.Forms.BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CE8'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub


End Class
