''' <summary>
''' Lets the user pick among eight pictures, HR1 to HR8, each paired with a checkbox CHR1 to CHR8,
''' and shows the picked picture's heading and description from the PalmMaster table. The table's
''' Stts flag holds the selection: Load reads it back, a picture click sets it, a checkbox click
''' clears it, and confirming BtnClose clears it for all HR rows. The eight picture handlers and the
''' eight checkbox handlers each repeat one pattern, so a change to one usually has to be made in
''' all eight. Every database step calls executereader and then reads the shared MyReader, and every
''' handler shows its own exceptions in a message box.
''' </summary>
Public Class HeartLine1
    ''' <summary>
    ''' Shows Head_s_Life3 inside the PalmMaster MDI container. Unlike btnNxt, it leaves this form
    ''' open, so its checkboxes and highlighted picture stay as they are.
    ''' </summary>
    Private Sub BtnPrv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrv.Click
        Try
            ' Setting MdiParent before Show makes the form open as a child of PalmMaster. The
            ' form's class name is used as an object, which in VB means its default instance, so a
            ' click while that form is already open only brings it forward.
            Head_s_Life3.MdiParent = PalmMaster
            Head_s_Life3.Show()
            Head_s_Life3.Focus()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Moves on to HeartLine2 as an MDI child of PalmMaster. Close comes after Show and Focus, so
    ''' if opening HeartLine2 throws, the Catch runs and this form is not closed.
    ''' </summary>
    Private Sub btnNxt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNxt.Click
        Try
            HeartLine2.MdiParent = PalmMaster
            HeartLine2.Show()
            HeartLine2.Focus()
            ' Closing this way does not touch the Stts flags, unlike BtnClose, so the selections
            ' made here stay in the table.
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Handles this form's own Load. It restores each picture's checkbox from the
    ''' Stts flag of the row with the matching ImageName.
    ''' </summary>
    Private Sub HeartLine1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            ' Each of the eight blocks asks for the ID of the row whose ImageName is HRn and whose
            ' Stts is Yes. The ID itself is never used; only whether MyReader.Read finds a row
            ' matters. For example, if HR3's row has Stts = Yes, CHR3 comes back checked and
            ' visible. If no such row exists, or its Stts is No, CHR3 is hidden and unchecked.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='HR1'")
            If MyReader.Read = True Then
                ' Visible always mirrors Checked here, the same rule the click handlers keep.
                ' Setting Checked in code does not raise Click, so these assignments never run
                ' CHR1_Click and never write back to the table.
                CHR1.Checked = True
                CHR1.Visible = True
            Else
                CHR1.Visible = False
                CHR1.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='HR2'")
            If MyReader.Read = True Then
                CHR2.Checked = True
                CHR2.Visible = True
            Else
                CHR2.Visible = False
                CHR2.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='HR3'")
            If MyReader.Read = True Then
                CHR3.Checked = True
                CHR3.Visible = True
            Else
                CHR3.Visible = False
                CHR3.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='HR4'")
            If MyReader.Read = True Then
                CHR4.Checked = True
                CHR4.Visible = True
            Else
                CHR4.Visible = False
                CHR4.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='HR5'")
            If MyReader.Read = True Then
                CHR5.Checked = True
                CHR5.Visible = True
            Else
                CHR5.Visible = False
                CHR5.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='HR6'")
            If MyReader.Read = True Then
                CHR6.Checked = True
                CHR6.Visible = True
            Else
                CHR6.Visible = False
                CHR6.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='HR7'")
            If MyReader.Read = True Then
                CHR7.Checked = True
                CHR7.Visible = True
            Else
                CHR7.Visible = False
                CHR7.Checked = False
            End If

            ' HR8 is the last block. Each picture needs a block here as well as its own hover,
            ' click and checkbox handlers.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='HR8'")
            If MyReader.Read = True Then
                CHR8.Checked = True
                CHR8.Visible = True
            Else
                CHR8.Visible = False
                CHR8.Checked = False
            End If


            ' Setting both MaximumSize and MinimumSize to the current Size stops the user from
            ' resizing the form. These lines run only after all eight queries succeed, because an
            ' exception jumps straight to the Catch.
            Me.MaximumSize = Me.Size
            Me.MinimumSize = Me.Size
        Catch ex As Exception
            ' If a query fails, its message is shown, and the checkboxes not yet reached keep
            ' their designer state.
            MsgBox(ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Each hover pair switches one picture's cursor to a hand while the pointer is over it, and
    ''' back to the default on leave. The handler names don't follow the picture numbers;
    ''' PictureBox7, for example, serves HR4. The Handles clause decides which picture each handler
    ''' serves.
    ''' </summary>
    Private Sub PictureBox1_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HR1.MouseHover
        Me.HR1.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox1_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HR1.MouseLeave
        Me.HR1.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox2_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HR2.MouseHover
        Me.HR2.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox2_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HR2.MouseLeave
        Me.HR2.Cursor = Cursors.Default
    End Sub


    Private Sub PictureBox3_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HR3.MouseHover
        Me.HR3.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox3_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HR3.MouseLeave
        Me.HR3.Cursor = Cursors.Default
    End Sub


    Private Sub PictureBox7_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HR4.MouseHover
        Me.HR4.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox7_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HR4.MouseLeave
        Me.HR4.Cursor = Cursors.Default
    End Sub


    Private Sub PictureBox4_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HR5.MouseHover
        Me.HR5.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox4_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HR5.MouseLeave
        Me.HR5.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox8_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HR6.MouseHover
        Me.HR6.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox8_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HR6.MouseLeave
        Me.HR6.Cursor = Cursors.Default
    End Sub


    Private Sub PictureBox5_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HR7.MouseHover
        Me.HR7.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox5_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HR7.MouseLeave
        Me.HR7.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox6_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HR8.MouseHover
        Me.HR8.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox6_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HR8.MouseLeave
        Me.HR8.Cursor = Cursors.Default
    End Sub


    ''' <summary>
    ''' Selects HR1. If CHR1 is still unchecked, it is checked, shown and persisted. Then HR1 alone
    ''' is highlighted, and the heading and text area are refilled from the row with ImageName HR1,
    ''' in the language chosen on the PalmMaster form. An already checked box skips the update, so
    ''' repeated clicks write to the table only once.
    ''' </summary>
    Public Sub P17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HR1.Click
        Try
            ' The checkbox changes before the update runs. If the update throws, the box stays
            ' checked on screen while the table keeps its old flag.
            If CHR1.Checked = False Then
                CHR1.Checked = True
                CHR1.Visible = True
                ' The write is keyed by ChkBoxName, while Load and the read below are keyed by
                ' ImageName. The row with ChkBoxName CHR1 must therefore be the row with ImageName
                ' HR1 for this flag to be what Load finds.
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CHR1'")
            End If

            ' Only one picture carries the Fixed3D border at a time. Each click handler raises its
            ' own picture and resets the other seven to None, so every handler's list must name
            ' all eight pictures.
            HR1.BorderStyle = BorderStyle.Fixed3D
            HR2.BorderStyle = BorderStyle.None
            HR3.BorderStyle = BorderStyle.None
            HR4.BorderStyle = BorderStyle.None
            HR5.BorderStyle = BorderStyle.None
            HR6.BorderStyle = BorderStyle.None
            HR7.BorderStyle = BorderStyle.None
            HR8.BorderStyle = BorderStyle.None

            ' Clearing first means that if no row with ImageName HR1 exists, the heading and text
            ' stay empty instead of still showing the previously picked picture.
            lblHdng.Text = ""
            RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'HR1'")
            If MyReader.Read = True Then
                ' The language is read from the rbEnglish radio button on the PalmMaster form on
                ' every click. A language switch therefore shows up on the next picture click, and
                ' text already on screen is not redrawn. English uses Heading and Desc with
                ' fntEnglish; otherwise HeadingH and DescH with fntHindi.
                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish
                    RichTextBox1.Font = fntEnglish
                    ' Only the English heading gets the " :-" suffix. A Heading of "X" shows as "X
                    ' :-", while HeadingH is shown exactly as stored.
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
    ''' Same steps as P17_Click, applied to HR2, CHR2 and the row with ImageName HR2.
    ''' </summary>
    Public Sub P18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HR2.Click
        Try
            If CHR2.Checked = False Then
                CHR2.Checked = True
                CHR2.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CHR2'")
            End If

            HR2.BorderStyle = BorderStyle.Fixed3D
            HR1.BorderStyle = BorderStyle.None
            HR3.BorderStyle = BorderStyle.None
            HR4.BorderStyle = BorderStyle.None
            HR5.BorderStyle = BorderStyle.None
            HR6.BorderStyle = BorderStyle.None
            HR7.BorderStyle = BorderStyle.None
            HR8.BorderStyle = BorderStyle.None

            lblHdng.Text = ""
            RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'HR2'")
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
    ''' Same steps as P17_Click for HR3. The border lines are listed in a different order, but they
    ''' still leave only HR3 raised.
    ''' </summary>
    Public Sub P19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HR3.Click
        Try

            If CHR3.Checked = False Then
                CHR3.Checked = True
                CHR3.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CHR3'")
            End If

            HR3.BorderStyle = BorderStyle.Fixed3D
            HR2.BorderStyle = BorderStyle.None
            HR1.BorderStyle = BorderStyle.None
            HR4.BorderStyle = BorderStyle.None
            HR5.BorderStyle = BorderStyle.None
            HR6.BorderStyle = BorderStyle.None
            HR7.BorderStyle = BorderStyle.None
            HR8.BorderStyle = BorderStyle.None

            lblHdng.Text = ""
            RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'HR3'")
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
    ''' Same steps as P17_Click for HR4; PictureBox7's hover pair serves this picture.
    ''' </summary>
    Public Sub P20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HR4.Click
        Try

            If CHR4.Checked = False Then
                CHR4.Checked = True
                CHR4.Visible = True
                ' Like the other picture handlers, this write uses ChkBoxName CHR4, while the read
                ' below uses ImageName HR4.
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CHR4'")
            End If

            HR4.BorderStyle = BorderStyle.Fixed3D
            HR2.BorderStyle = BorderStyle.None
            HR3.BorderStyle = BorderStyle.None
            HR1.BorderStyle = BorderStyle.None
            HR5.BorderStyle = BorderStyle.None
            HR6.BorderStyle = BorderStyle.None
            HR7.BorderStyle = BorderStyle.None
            HR8.BorderStyle = BorderStyle.None

            lblHdng.Text = ""
            RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'HR4'")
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
    ''' Same steps as P17_Click for HR5 and CHR5.
    ''' </summary>
    Public Sub P21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HR5.Click
        Try

            If CHR5.Checked = False Then
                CHR5.Checked = True
                CHR5.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CHR5'")
            End If

            HR5.BorderStyle = BorderStyle.Fixed3D
            HR2.BorderStyle = BorderStyle.None
            HR3.BorderStyle = BorderStyle.None
            HR4.BorderStyle = BorderStyle.None
            HR1.BorderStyle = BorderStyle.None
            HR6.BorderStyle = BorderStyle.None
            HR7.BorderStyle = BorderStyle.None
            HR8.BorderStyle = BorderStyle.None

            lblHdng.Text = ""
            RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'HR5'")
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
    ''' Same steps as P17_Click for HR6 and CHR6.
    ''' </summary>
    Public Sub P22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HR6.Click
        Try

            If CHR6.Checked = False Then
                CHR6.Checked = True
                CHR6.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CHR6'")
            End If

            HR6.BorderStyle = BorderStyle.Fixed3D
            HR2.BorderStyle = BorderStyle.None
            HR3.BorderStyle = BorderStyle.None
            HR4.BorderStyle = BorderStyle.None
            HR5.BorderStyle = BorderStyle.None
            HR1.BorderStyle = BorderStyle.None
            HR7.BorderStyle = BorderStyle.None
            HR8.BorderStyle = BorderStyle.None

            lblHdng.Text = ""
            RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'HR6'")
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
    ''' Same steps as P17_Click for HR7 and CHR7.
    ''' </summary>
    Public Sub P23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HR7.Click
        Try
            If CHR7.Checked = False Then
                CHR7.Checked = True
                CHR7.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CHR7'")
            End If

            HR7.BorderStyle = BorderStyle.Fixed3D
            HR2.BorderStyle = BorderStyle.None
            HR3.BorderStyle = BorderStyle.None
            HR4.BorderStyle = BorderStyle.None
            HR5.BorderStyle = BorderStyle.None
            HR6.BorderStyle = BorderStyle.None
            HR1.BorderStyle = BorderStyle.None
            HR8.BorderStyle = BorderStyle.None

            lblHdng.Text = ""
            RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'HR7'")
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
    ''' Same steps as P17_Click for HR8 and CHR8, the last of the eight picture handlers.
    ''' </summary>
    Public Sub P24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HR8.Click
        Try
            If CHR8.Checked = False Then
                CHR8.Checked = True
                CHR8.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CHR8'")
            End If

            HR8.BorderStyle = BorderStyle.Fixed3D
            HR2.BorderStyle = BorderStyle.None
            HR3.BorderStyle = BorderStyle.None
            HR4.BorderStyle = BorderStyle.None
            HR5.BorderStyle = BorderStyle.None
            HR6.BorderStyle = BorderStyle.None
            HR7.BorderStyle = BorderStyle.None
            HR1.BorderStyle = BorderStyle.None

            lblHdng.Text = ""
            RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'HR8'")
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
    ''' Asks for confirmation before leaving. On Yes, it sets Stts to No for every row whose
    ''' ImageName matches the pattern 'HR%' and then closes the form. On No, it returns with nothing
    ''' changed. This is the only handler shown that clears all eight selections at once.
    ''' </summary>
    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        Try
                ' The vbYesNo dialog has only Yes and No buttons, so its result is one of the two
                ' values tested below.
                Dim ANS As String = MsgBox("If You Close This Page, All Selected Heart Lines Will Be Cancelled. Do You Wish To Exit This Page ?", vbYesNo)
                If ANS = vbYes Then
                    ' The update runs before Close. If it fails, the Catch shows the message and
                    ' the form stays open.
                    executereader("update PalmMaster Set Stts=No Where ImageName like 'HR%'")
                    Me.Close()
                Else
                    ' No is the only other possible answer, and leaving here keeps the form, its
                    ' checkboxes and its flags exactly as they were.
                    If ANS = vbNo Then
                        Exit Sub
                    End If
                End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Unselects HR1. It hides and unchecks CHR1, drops HR1's raised border, clears the shared
    ''' heading and text area, and sets Stts to No for the row with ChkBoxName CHR1. CHR1 can only
    ''' be clicked while it is visible, which means checked. Checked ends up False whatever state
    ''' the click left it in.
    ''' </summary>
    Private Sub CHR1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CHR1.Click
        Try

            CHR1.Visible = False
            CHR1.Checked = False
            ' The heading and text are cleared even when they show another picture's description,
            ' because both belong to the whole form. That other picture's border stays raised.
            lblHdng.Text = ""
            HR1.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            ' The table is written last. If this update throws, CHR1 is already hidden on screen
            ' while Stts keeps its old value, so the next Load shows CHR1 again.
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CHR1'")

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same steps as CHR1_Click for CHR2 and HR2.
    ''' </summary>
    Private Sub CHR2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CHR2.Click

        Try

            CHR2.Visible = False
            CHR2.Checked = False
            lblHdng.Text = ""
            HR2.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CHR2'")

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same steps as CHR1_Click for CHR3 and HR3.
    ''' </summary>
    Private Sub CHR3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CHR3.Click
        Try

            CHR3.Visible = False
            CHR3.Checked = False
            lblHdng.Text = ""
            HR3.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CHR3'")

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same steps as CHR1_Click for CHR4 and HR4.
    ''' </summary>
    Private Sub CHR4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CHR4.Click
        Try

            CHR4.Visible = False
            CHR4.Checked = False
            lblHdng.Text = ""
            HR4.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CHR4'")

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same steps as CHR1_Click for CHR5 and HR5.
    ''' </summary>
    Private Sub CHR5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CHR5.Click
        Try

            CHR5.Visible = False
            CHR5.Checked = False
            lblHdng.Text = ""
            HR5.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CHR5'")

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same steps as CHR1_Click for CHR6 and HR6.
    ''' </summary>
    Private Sub CHR6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CHR6.Click
        Try

            CHR6.Visible = False
            CHR6.Checked = False
            lblHdng.Text = ""
            HR6.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CHR6'")

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same steps as CHR1_Click for CHR7 and HR7.
    ''' </summary>
    Private Sub CHR7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CHR7.Click
        Try

            CHR7.Visible = False
            CHR7.Checked = False
            lblHdng.Text = ""
            HR7.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CHR7'")

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The last unselect handler. With P24_Click and the HR8 block in Load, it covers picture HR8,
    ''' and all three must change together if the ImageName or ChkBoxName keys change.
    ''' </summary>
    Private Sub CHR8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CHR8.Click
        Try

            CHR8.Visible = False
            CHR8.Checked = False
            lblHdng.Text = ""
            HR8.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            ' This writes Stts=No for CHR8's row, the counterpart of the Stts=yes write in
            ' P24_Click.
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CHR8'")

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
