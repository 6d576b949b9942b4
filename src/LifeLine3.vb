''' <summary>
''' Lets the user pick among eight items, P17 to P24, whose selected state lives in the Stts column
''' of the PalmMaster table and is mirrored by the paired controls C17 to C24. Loading the form
''' reads Stts for each item by ImageName and shows or hides its C control. Clicking a P item marks
''' it selected by ChkBoxName, gives it the only raised border and fills lblHdng and RichTextBox1
''' with its English or Hindi text, as chosen by PalmMaster.rbEnglish. Clicking a C control reverses
''' the selection, and BtnClose clears every P-prefixed row after confirmation. Reads match on
''' ImageName and writes match on ChkBoxName, so a selection survives reopening only when 'P17' and
''' 'C17' (and so on) name the same row.
''' </summary>
Public Class LifeLine3

    ''' <summary>
    ''' Opens LifeLine2 through the Visual Basic default form instance as a child of PalmMaster,
    ''' then closes this form. Closing comes last, so if Show or Focus throws, this form stays open
    ''' and only the message appears. Unlike BtnClose, this handler clears no selections, so the
    ''' Stts values written here stay in the table.
    ''' </summary>
    Private Sub BtnPrv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrv.Click
        Try
            LifeLine2.MdiParent = PalmMaster
            LifeLine2.Show()
            LifeLine2.Focus()
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same hand-off as BtnPrv_Click, moving forward to LifeLine4 and keeping the chosen Stts
    ''' values.
    ''' </summary>
    Private Sub btnNxt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNxt.Click
        Try
            LifeLine4.MdiParent = PalmMaster
            LifeLine4.Show()
            LifeLine4.Focus()
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Sets each C control from the table before the user sees the form. If any query throws,
    ''' control jumps to the message box, so the checks after it and the size lock at the end are
    ''' skipped and those controls keep their designer state.
    ''' </summary>
    Private Sub LifeLine3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try


            ' Only the presence of a row matters, not the ID it returns: a row with ImageName
            ' 'P17' and Stts matching the Yes literal leaves C17 ticked and visible, while Stts of
            ' No, or no such row, leaves it hidden and unticked.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='P17'")
            ' MyReader is read right after executereader, so this test relies on it holding the
            ' result of the query just issued.
            If MyReader.Read Then

                C17.Checked = True
                C17.Visible = True

            Else
                ' Hiding and unticking together keeps the rule every handler here follows: a C
                ' control is visible exactly when it is ticked.
                C17.Visible = False
                C17.Checked = False
            End If

            ' Same check for P18 and C18; the eight blocks differ only in the item number.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='P18'")
            If MyReader.Read Then

                C18.Checked = True
                C18.Visible = True

            Else
                C18.Visible = False
                C18.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='P19'")
            If MyReader.Read Then

                C19.Checked = True
                C19.Visible = True

            Else
                C19.Visible = False
                C19.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='P20'")
            If MyReader.Read Then

                C20.Checked = True
                C20.Visible = True

            Else
                C20.Visible = False
                C20.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='P21'")
            If MyReader.Read Then

                C21.Checked = True
                C21.Visible = True

            Else
                C21.Visible = False
                C21.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='P22'")
            If MyReader.Read Then

                C22.Checked = True
                C22.Visible = True

            Else
                C22.Visible = False
                C22.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='P23'")
            If MyReader.Read Then

                C23.Checked = True
                C23.Visible = True

            Else
                C23.Visible = False
                C23.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='P24'")
            If MyReader.Read Then

                C24.Checked = True
                C24.Visible = True

            Else
                C24.Visible = False
                C24.Checked = False
            End If


            ' Equal minimum and maximum sizes stop the user from resizing the form.
            Me.MaximumSize = Me.Size
            Me.MinimumSize = Me.Size

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Shows a hand cursor once the pointer rests on P17; MouseHover fires only after the pointer
    ''' pauses, so the change is not instant, and the MouseLeave handler below restores the default
    ''' cursor.
    ''' </summary>
    Private Sub PictureBox1_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles P17.MouseHover
        P17.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles P17.MouseLeave
        P17.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox2_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles P18.MouseHover
        P18.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles P18.MouseLeave
        P18.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox3_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles P19.MouseHover
        P19.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles P19.MouseLeave
        P19.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Handler names do not follow the P numbers; the Handles clause alone decides which control
    ''' each one serves.
    ''' </summary>
    Private Sub PictureBox7_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles P20.MouseHover
        P20.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox7_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles P20.MouseLeave
        P20.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox4_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles P21.MouseHover
        P21.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles P21.MouseLeave
        P21.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox8_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles P22.MouseHover
        P22.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox8_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles P22.MouseLeave
        P22.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox5_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles P23.MouseHover
        P23.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox5_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles P23.MouseLeave
        P23.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox6_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles P24.MouseHover
        P24.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox6_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles P24.MouseLeave
        P24.Cursor = Cursors.Default
    End Sub


    ''' <summary>
    ''' Selects P17 and shows its text. The write happens only when C17 is unticked, so clicking an
    ''' already selected item just redisplays its text. If the update throws, C17 is already ticked
    ''' on screen while the border and text stay unchanged.
    ''' </summary>
    Public Sub P17_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles P17.Click
        Try
            If C17.Checked = False Then
                C17.Checked = True
                C17.Visible = True
                ' The row is found here by ChkBoxName, while loading finds it by ImageName 'P17'.
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'C17'")
            End If
            ' Exactly one of the eight items ends with the Fixed3D border, marking whose text is
            ' shown; the other seven are reset to None whatever they were.
            P17.BorderStyle = BorderStyle.Fixed3D
            P18.BorderStyle = BorderStyle.None
            P19.BorderStyle = BorderStyle.None
            P20.BorderStyle = BorderStyle.None
            P21.BorderStyle = BorderStyle.None
            P22.BorderStyle = BorderStyle.None
            P23.BorderStyle = BorderStyle.None
            P24.BorderStyle = BorderStyle.None
            ' Clearing first means that if no row has ImageName 'P17', the panel stays blank
            ' instead of showing the previously chosen item's text.
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            ' This reads the row whatever its Stts, so the text appears in the same click that
            ' selects the item.
            executereader("Select * From PalmMaster Where ImageName = 'P17'")
            If MyReader.Read Then

                ' The language is read from PalmMaster at click time, so switching it affects the
                ' next item clicked; text already shown is not redrawn.
                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish
                    RichTextBox1.Font = fntEnglish

                    ' Only the English heading gets the " :-" suffix: a Heading of Palm shows as
                    ' "Palm :-", while HeadingH is shown as stored.
                    lblHdng.Text = (MyReader("Heading") & " :-")
                    RichTextBox1.Text = (MyReader("Desc"))
                Else
                    ' Both controls take fntHindi together with the HeadingH and DescH columns, so
                    ' font and text always come from the same language branch.
                    lblHdng.Font = fntHindi
                    RichTextBox1.Font = fntHindi

                    lblHdng.Text = (MyReader("HeadingH"))
                    RichTextBox1.Text = (MyReader("DescH"))
                End If
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try


    End Sub

    ''' <summary>
    ''' Same flow as P17_Click for P18: ticks C18 and writes Stts=yes only if it was unticked,
    ''' raises P18's border alone and loads the row with ImageName 'P18'.
    ''' </summary>
    Public Sub P18_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles P18.Click
        Try
            If C18.Checked = False Then
                C18.Checked = True
                C18.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'C18'")
            End If
            P18.BorderStyle = BorderStyle.Fixed3D
            P17.BorderStyle = BorderStyle.None
            P19.BorderStyle = BorderStyle.None
            P20.BorderStyle = BorderStyle.None
            P21.BorderStyle = BorderStyle.None
            P22.BorderStyle = BorderStyle.None
            P23.BorderStyle = BorderStyle.None
            P24.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'P18'")
            If MyReader.Read Then

                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish
                    RichTextBox1.Font = fntEnglish

                    lblHdng.Text = (MyReader("Heading") & " :-")
                    RichTextBox1.Text = (MyReader("Desc"))
                Else
                    lblHdng.Font = fntHindi
                    RichTextBox1.Font = fntHindi

                    lblHdng.Text = (MyReader("HeadingH"))
                    RichTextBox1.Text = (MyReader("DescH"))
                End If
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' P19 version of the selection flow, paired with C19.
    ''' </summary>
    Public Sub P19_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles P19.Click
        Try
            If C19.Checked = False Then
                C19.Checked = True
                C19.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'C19'")
            End If
            P19.BorderStyle = BorderStyle.Fixed3D
            P18.BorderStyle = BorderStyle.None
            P17.BorderStyle = BorderStyle.None
            P20.BorderStyle = BorderStyle.None
            P21.BorderStyle = BorderStyle.None
            P22.BorderStyle = BorderStyle.None
            P23.BorderStyle = BorderStyle.None
            P24.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'P19'")
            If MyReader.Read Then

                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish
                    RichTextBox1.Font = fntEnglish

                    lblHdng.Text = (MyReader("Heading") & " :-")
                    RichTextBox1.Text = (MyReader("Desc"))
                Else
                    lblHdng.Font = fntHindi
                    RichTextBox1.Font = fntHindi

                    lblHdng.Text = (MyReader("HeadingH"))
                    RichTextBox1.Text = (MyReader("DescH"))
                End If
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' P20 version, paired with C20; P20 gets the raised border and P17 is among those reset.
    ''' </summary>
    Public Sub P20_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles P20.Click
        Try
            If C20.Checked = False Then
                C20.Checked = True
                C20.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'C20'")
            End If
            P20.BorderStyle = BorderStyle.Fixed3D
            P18.BorderStyle = BorderStyle.None
            P19.BorderStyle = BorderStyle.None
            P17.BorderStyle = BorderStyle.None
            P21.BorderStyle = BorderStyle.None
            P22.BorderStyle = BorderStyle.None
            P23.BorderStyle = BorderStyle.None
            P24.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'P20'")
            If MyReader.Read Then

                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish
                    RichTextBox1.Font = fntEnglish

                    lblHdng.Text = (MyReader("Heading") & " :-")
                    RichTextBox1.Text = (MyReader("Desc"))
                Else
                    lblHdng.Font = fntHindi
                    RichTextBox1.Font = fntHindi

                    lblHdng.Text = (MyReader("HeadingH"))
                    RichTextBox1.Text = (MyReader("DescH"))
                End If
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' P21 version, paired with C21.
    ''' </summary>
    Public Sub P21_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles P21.Click
        Try
            If C21.Checked = False Then
                C21.Checked = True
                C21.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'C21'")
            End If
            P21.BorderStyle = BorderStyle.Fixed3D
            P18.BorderStyle = BorderStyle.None
            P19.BorderStyle = BorderStyle.None
            P20.BorderStyle = BorderStyle.None
            P17.BorderStyle = BorderStyle.None
            P22.BorderStyle = BorderStyle.None
            P23.BorderStyle = BorderStyle.None
            P24.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'P21'")
            If MyReader.Read Then

                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish
                    RichTextBox1.Font = fntEnglish

                    lblHdng.Text = (MyReader("Heading") & " :-")
                    RichTextBox1.Text = (MyReader("Desc"))
                Else
                    lblHdng.Font = fntHindi
                    RichTextBox1.Font = fntHindi

                    lblHdng.Text = (MyReader("HeadingH"))
                    RichTextBox1.Text = (MyReader("DescH"))
                End If
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' P22 version, paired with C22.
    ''' </summary>
    Public Sub P22_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles P22.Click
        Try
            If C22.Checked = False Then
                C22.Checked = True
                C22.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'C22'")
            End If
            P22.BorderStyle = BorderStyle.Fixed3D
            P18.BorderStyle = BorderStyle.None
            P19.BorderStyle = BorderStyle.None
            P20.BorderStyle = BorderStyle.None
            P21.BorderStyle = BorderStyle.None
            P17.BorderStyle = BorderStyle.None
            P23.BorderStyle = BorderStyle.None
            P24.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'P22'")
            If MyReader.Read Then

                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish
                    RichTextBox1.Font = fntEnglish

                    lblHdng.Text = (MyReader("Heading") & " :-")
                    RichTextBox1.Text = (MyReader("Desc"))
                Else
                    lblHdng.Font = fntHindi
                    RichTextBox1.Font = fntHindi

                    lblHdng.Text = (MyReader("HeadingH"))
                    RichTextBox1.Text = (MyReader("DescH"))
                End If
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' P23 version, paired with C23.
    ''' </summary>
    Public Sub P23_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles P23.Click
        Try
            If C23.Checked = False Then
                C23.Checked = True
                C23.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'C23'")
            End If
            P23.BorderStyle = BorderStyle.Fixed3D
            P18.BorderStyle = BorderStyle.None
            P19.BorderStyle = BorderStyle.None
            P20.BorderStyle = BorderStyle.None
            P21.BorderStyle = BorderStyle.None
            P22.BorderStyle = BorderStyle.None
            P17.BorderStyle = BorderStyle.None
            P24.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'P23'")
            If MyReader.Read Then

                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish
                    RichTextBox1.Font = fntEnglish

                    lblHdng.Text = (MyReader("Heading") & " :-")
                    RichTextBox1.Text = (MyReader("Desc"))
                Else
                    lblHdng.Font = fntHindi
                    RichTextBox1.Font = fntHindi

                    lblHdng.Text = (MyReader("HeadingH"))
                    RichTextBox1.Text = (MyReader("DescH"))
                End If
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' P24 version, paired with C24, the last of the eight items.
    ''' </summary>
    Public Sub P24_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles P24.Click
        Try
            If C24.Checked = False Then
                C24.Checked = True
                C24.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'C24'")
            End If
            P24.BorderStyle = BorderStyle.Fixed3D
            P18.BorderStyle = BorderStyle.None
            P19.BorderStyle = BorderStyle.None
            P20.BorderStyle = BorderStyle.None
            P21.BorderStyle = BorderStyle.None
            P22.BorderStyle = BorderStyle.None
            P23.BorderStyle = BorderStyle.None
            P17.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'P24'")
            If MyReader.Read Then

                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish
                    RichTextBox1.Font = fntEnglish

                    lblHdng.Text = (MyReader("Heading") & " :-")
                    RichTextBox1.Text = (MyReader("Desc"))
                Else
                    lblHdng.Font = fntHindi
                    RichTextBox1.Font = fntHindi

                    lblHdng.Text = (MyReader("HeadingH"))
                    RichTextBox1.Text = (MyReader("DescH"))
                End If
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Asks before clearing because the update below resets every selection, not just what this
    ''' form shows. The MsgBox reply is held in a String and compared with vbYes and vbNo: Yes
    ''' clears the rows and closes the form, No leaves the form open with nothing written.
    ''' </summary>
    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        Try
            Dim answer As String = MsgBox("If You Close This Page, All Selected Life Lines Will Be Cancelled. Do You Wish To Exit This Page ?", MsgBoxStyle.YesNo)

            If answer = vbYes Then
                ' The pattern 'P%' matches every ImageName beginning with P, so a row named 'P5'
                ' would be reset as well as P17 to P24.
                executereader("update PalmMaster Set Stts=No Where ImageName like 'P%'")
                ' The C controls are not reset before closing; the cleared table is what the next
                ' load reads.
                Me.Close()

            ElseIf answer = vbNo Then
                Exit Sub

            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Deselects P17: unticks and hides C17, removes P17's border, then writes Stts=No. Because C17
    ''' is hidden afterwards, clicking P17 is the only way to select the item again. The heading and
    ''' text are cleared even when another item's text is on display.
    ''' </summary>
    Private Sub C17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C17.Click
        Try
            C17.Visible = False
            C17.Checked = False
            lblHdng.Text = ""
            P17.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            ' The screen changes before the write, so if the update throws, the item looks
            ' deselected while its row keeps Stts=yes until the form is reloaded.
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'C17'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same deselection for C18 and P18.
    ''' </summary>
    Private Sub C18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C18.Click
        Try
            C18.Visible = False
            C18.Checked = False
            lblHdng.Text = ""
            P18.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'C18'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub C19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C19.Click
        Try
            C19.Visible = False
            C19.Checked = False
            lblHdng.Text = ""
            P19.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'C19'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same deselection for C20 and P20.
    ''' </summary>
    Private Sub C20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C20.Click
        Try
            C20.Visible = False
            C20.Checked = False
            lblHdng.Text = ""
            P20.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'C20'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub C21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C21.Click
        Try
            C21.Visible = False
            C21.Checked = False
            lblHdng.Text = ""
            P21.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'C21'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub C22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C22.Click
        Try
            C22.Visible = False
            C22.Checked = False
            lblHdng.Text = ""
            P22.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'C22'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub C23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C23.Click
        Try
            C23.Visible = False
            C23.Checked = False
            lblHdng.Text = ""
            P23.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'C23'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same deselection for C24 and P24, the last pair.
    ''' </summary>
    Private Sub C24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C24.Click
        Try
            C24.Visible = False
            C24.Checked = False
            lblHdng.Text = ""
            P24.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'C24'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
