''' <summary>
''' Manages selection of eight items, G1 to G8, whose chosen state is stored in the Stts column of
''' the PalmMaster table and mirrored by the controls CG1 to CG8. On load, each CG control is shown
''' and checked only when its row has Stts = Yes. Clicking a G control marks its row Yes if CGn was
''' unchecked, puts a 3D border on that control alone, and fills lblHdng and RichTextBox1 with the
''' row's text in the language chosen on the PalmMaster form. Clicking a CG control reverses the
''' selection for that item, and BtnClose, after confirmation, sets Stts to No on every row whose
''' ImageName starts with G. BtnPrv and btnNxt open the neighbouring forms as MDI children of
''' PalmMaster, and only btnNxt closes this form.
''' </summary>
Public Class MountOfMoon1

    ''' <summary>
    ''' Opens MountOfVenus2 as an MDI child of PalmMaster through its default instance and gives it
    ''' focus. Unlike btnNxt, it leaves this form open, so both forms stay in the MDI parent.
    ''' </summary>
    Private Sub BtnPrv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrv.Click
        Try
            MountOfVenus2.MdiParent = PalmMaster
            MountOfVenus2.Show()
            MountOfVenus2.Focus()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Moves forward to MountOfMoon2 and then closes this form. The Stts flags are left as they
    ''' are, so the selections made here stay in the table. Only BtnClose clears them.
    ''' </summary>
    Private Sub btnNxt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNxt.Click
        Try
            MountOfMoon2.MdiParent = PalmMaster
            MountOfMoon2.Show()
            MountOfMoon2.Focus()
            ' Closing comes after Show, so if showing the next form throws, the Catch runs and
            ' this form stays open.
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the checkbox state from the table each time the form loads, so selections made
    ''' earlier and not cleared by BtnClose reappear. For each n from 1 to 8, a row with ImageName
    ''' 'Gn' and Stts = Yes makes CGn visible and checked, and no such row hides and unchecks it.
    ''' For example, if only the G3 row has Stts = Yes, only CG3 is shown.
    ''' </summary>
    Private Sub MountOfMoon1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' The test relies on MyReader holding the result of the query just passed to
            ' executereader. Read returning True means at least one matching row exists, and the
            ' ID value itself is never used.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='G1'")
            If MyReader.Read = True Then
                CG1.Checked = True
                CG1.Visible = True
            Else
                CG1.Visible = False
                CG1.Checked = False
            End If

            ' Same pattern as G1, repeated for G2 to G8. Each block depends only on its own query,
            ' so the order of the eight blocks does not matter.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='G2'")
            If MyReader.Read = True Then
                CG2.Checked = True
                CG2.Visible = True
            Else
                CG2.Visible = False
                CG2.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='G3'")
            If MyReader.Read = True Then
                CG3.Checked = True
                CG3.Visible = True
            Else
                CG3.Visible = False
                CG3.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='G4'")
            If MyReader.Read = True Then
                CG4.Checked = True
                CG4.Visible = True
            Else
                CG4.Visible = False
                CG4.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='G5'")
            If MyReader.Read = True Then
                CG5.Checked = True
                CG5.Visible = True
            Else
                CG5.Visible = False
                CG5.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='G6'")
            If MyReader.Read = True Then
                CG6.Checked = True
                CG6.Visible = True
            Else
                CG6.Visible = False
                CG6.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='G7'")
            If MyReader.Read = True Then
                CG7.Checked = True
                CG7.Visible = True
            Else
                CG7.Visible = False
                CG7.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='G8'")
            If MyReader.Read = True Then
                CG8.Checked = True
                CG8.Visible = True
            Else
                CG8.Visible = False
                CG8.Checked = False
            End If

            ' Pinning both the maximum and the minimum size to the current size stops the user
            ' from resizing the form. Because this comes after the eight queries, an exception in
            ' any query jumps to the Catch and leaves the form resizable.
            Me.MaximumSize = Me.Size
            Me.MinimumSize = Me.Size
        Catch ex As Exception
            ' A failure stops the remaining blocks, so any CG control after the failing query
            ' keeps whatever Checked and Visible values it had before Load ran.
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Each G control gets a hand cursor on hover and the default cursor on leave, to show it can
    ''' be clicked. The handler names do not follow the control numbers, so the Handles clause is
    ''' what ties each pair to its control.
    ''' </summary>
    Private Sub PictureBox1_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles G1.MouseHover
        G1.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox1_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles G1.MouseLeave
        G1.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox2_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles G2.MouseHover
        G2.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox2_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles G2.MouseLeave
        G2.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox3_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles G3.MouseHover
        G3.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox3_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles G3.MouseLeave
        G3.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' This handler is named PictureBox7 but is attached to G4. Pairs for G5 to G8 are likewise
    ''' named 4, 8, 5 and 6.
    ''' </summary>
    Private Sub PictureBox7_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles G4.MouseHover
        G4.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox7_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles G4.MouseLeave
        G4.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox4_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles G5.MouseHover
        G5.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox4_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles G5.MouseLeave
        G5.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox8_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles G6.MouseHover
        G6.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox8_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles G6.MouseLeave
        G6.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox5_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles G7.MouseHover
        G7.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox5_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles G7.MouseLeave
        G7.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox6_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles G8.MouseHover
        G8.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox6_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles G8.MouseLeave
        G8.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Selects G1 and shows its description. If CG1 is unchecked, it is shown and checked, and the
    ''' G1 row is set to Stts = Yes. When CG1 is already checked, no update is sent, so repeat
    ''' clicks only refresh the text. Then G1 alone gets a Fixed3D border while G2 to G8 get none,
    ''' so at most one G control looks highlighted at a time.
    ''' </summary>
    Sub P17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles G1.Click
        Try
            If CG1.Checked = False Then
                CG1.Checked = True
                CG1.Visible = True
                ' The update matches on ChkBoxName 'CG1', but Load reads by ImageName 'G1'. The
                ' two stay in step only while the same row carries both values.
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CG1'")
            End If
            G1.BorderStyle = BorderStyle.Fixed3D
            G2.BorderStyle = BorderStyle.None
            G3.BorderStyle = BorderStyle.None
            G4.BorderStyle = BorderStyle.None
            G5.BorderStyle = BorderStyle.None
            G6.BorderStyle = BorderStyle.None
            G7.BorderStyle = BorderStyle.None
            G8.BorderStyle = BorderStyle.None
            ' Both text fields are cleared before the lookup, so if no row has ImageName 'G1',
            ' they stay blank rather than keep the previous item's text.
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            ' Select * brings back every column, and only one pair is used: Heading and Desc, or
            ' HeadingH and DescH, depending on the language option.
            executereader("Select * From PalmMaster Where ImageName = 'G1'")
            If MyReader.Read = True Then
                ' The language choice is read from the rbEnglish control on the PalmMaster form at
                ' click time, so changing it there takes effect on the next click. In English the
                ' heading gets " :-" appended, so a Heading of "Line" shows as "Line :-". The
                ' other-language heading is shown unchanged.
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
    ''' Same steps as the G1 click, for G2: CG2 is checked and the row with ChkBoxName 'CG2' set to
    ''' Yes only if CG2 was unchecked. Then G2 gets the only 3D border and its row's text is shown.
    ''' </summary>
    Sub P18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles G2.Click
        Try
            If CG2.Checked = False Then
                CG2.Checked = True
                CG2.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CG2'")
            End If
            G2.BorderStyle = BorderStyle.Fixed3D
            G1.BorderStyle = BorderStyle.None
            G3.BorderStyle = BorderStyle.None
            G4.BorderStyle = BorderStyle.None
            G5.BorderStyle = BorderStyle.None
            G6.BorderStyle = BorderStyle.None
            G7.BorderStyle = BorderStyle.None
            G8.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            ' Each G click queries only its own ImageName, so the shared lblHdng and RichTextBox1
            ' always hold the text of the last G control clicked.
            executereader("Select * From PalmMaster Where ImageName = 'G2'")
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
    ''' Same steps as the G1 click, for G3 and CG3.
    ''' </summary>
    Sub P19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles G3.Click
        Try
            If CG3.Checked = False Then
                CG3.Checked = True
                CG3.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CG3'")
            End If
            G3.BorderStyle = BorderStyle.Fixed3D
            G2.BorderStyle = BorderStyle.None
            G1.BorderStyle = BorderStyle.None
            G4.BorderStyle = BorderStyle.None
            G5.BorderStyle = BorderStyle.None
            G6.BorderStyle = BorderStyle.None
            G7.BorderStyle = BorderStyle.None
            G8.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'G3'")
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
    ''' Same steps as the G1 click, for G4 and CG4. This is the control whose hover handlers are
    ''' named PictureBox7.
    ''' </summary>
    Sub P20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles G4.Click
        Try
            If CG4.Checked = False Then
                CG4.Checked = True
                CG4.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CG4'")
            End If
            G4.BorderStyle = BorderStyle.Fixed3D
            G2.BorderStyle = BorderStyle.None
            G3.BorderStyle = BorderStyle.None
            G1.BorderStyle = BorderStyle.None
            G5.BorderStyle = BorderStyle.None
            G6.BorderStyle = BorderStyle.None
            G7.BorderStyle = BorderStyle.None
            G8.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'G4'")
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
    ''' Same steps as the G1 click, for G5 and CG5.
    ''' </summary>
    Sub P21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles G5.Click
        Try
            If CG5.Checked = False Then
                CG5.Checked = True
                CG5.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CG5'")
            End If
            G5.BorderStyle = BorderStyle.Fixed3D
            G2.BorderStyle = BorderStyle.None
            G3.BorderStyle = BorderStyle.None
            G4.BorderStyle = BorderStyle.None
            G1.BorderStyle = BorderStyle.None
            G6.BorderStyle = BorderStyle.None
            G7.BorderStyle = BorderStyle.None
            G8.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'G5'")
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
    ''' Same steps as the G1 click, for G6 and CG6.
    ''' </summary>
    Sub P22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles G6.Click
        Try
            If CG6.Checked = False Then
                CG6.Checked = True
                CG6.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CG6'")
            End If
            G6.BorderStyle = BorderStyle.Fixed3D
            G2.BorderStyle = BorderStyle.None
            G3.BorderStyle = BorderStyle.None
            G4.BorderStyle = BorderStyle.None
            G5.BorderStyle = BorderStyle.None
            G1.BorderStyle = BorderStyle.None
            G7.BorderStyle = BorderStyle.None
            G8.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'G6'")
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
    ''' Same steps as the G1 click, for G7 and CG7.
    ''' </summary>
    Sub P23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles G7.Click
        Try
            If CG7.Checked = False Then
                CG7.Checked = True
                CG7.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CG7'")
            End If
            G7.BorderStyle = BorderStyle.Fixed3D
            G2.BorderStyle = BorderStyle.None
            G3.BorderStyle = BorderStyle.None
            G4.BorderStyle = BorderStyle.None
            G5.BorderStyle = BorderStyle.None
            G6.BorderStyle = BorderStyle.None
            G1.BorderStyle = BorderStyle.None
            G8.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'G7'")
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
    ''' Same steps as the G1 click, for G8 and CG8. Like the others, it resets the borders of all
    ''' seven other G controls so the highlight moves here.
    ''' </summary>
    Sub P24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles G8.Click
        Try
            If CG8.Checked = False Then
                CG8.Checked = True
                CG8.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CG8'")

            End If
            G8.BorderStyle = BorderStyle.Fixed3D
            G2.BorderStyle = BorderStyle.None
            G3.BorderStyle = BorderStyle.None
            G4.BorderStyle = BorderStyle.None
            G5.BorderStyle = BorderStyle.None
            G6.BorderStyle = BorderStyle.None
            G7.BorderStyle = BorderStyle.None
            G1.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'G8'")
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
    ''' Asks for confirmation before leaving. On Yes, it clears the stored selection and closes. On
    ''' No, it returns and changes nothing, so both the form and the Stts flags stay as they are.
    ''' </summary>
    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        Try
            Dim answer As String
            ' The result of the Yes/No box is stored in a String and compared with vbYes and vbNo.
            ' Only those two results are possible with MsgBoxStyle.YesNo, so one of the two
            ' branches always runs.
            answer = MsgBox("If You Close This Page, All Selected Mount Of Moon Will Be Cancelled. Do You Wish To Exit This Page ?", MsgBoxStyle.YesNo)
            If answer = vbYes Then

                ' The pattern 'G%' matches every ImageName beginning with G, not just G1 to G8, so
                ' any other such row is reset to No as well. After this, the next Load shows no CG
                ' control checked.
                executereader("update PalmMaster Set Stts=No Where ImageName like 'G%'")
                Me.Close()
            ElseIf answer = vbNo Then
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Deselects G1. CG1 is hidden and unchecked, G1 loses its border, and the G1 row is set to
    ''' Stts = No by ChkBoxName. Once hidden, CG1 can only reappear by clicking G1 again or by
    ''' reloading with its row at Yes.
    ''' </summary>
    Private Sub CHsL1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CG1.Click
        Try
            CG1.Visible = False
            CG1.Checked = False
            ' The shared heading and text box are cleared whichever item's text they currently
            ' show. Deselecting G1 while G5's description is displayed still blanks it, though G5
            ' keeps its border.
            lblHdng.Text = ""
            G1.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CG1'")

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same as the CG1 click, for CG2 and G2: hide and uncheck, clear the text, drop G2's border,
    ''' and write Stts = No.
    ''' </summary>
    Private Sub CHsL2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CG2.Click
        Try
            CG2.Visible = False
            CG2.Checked = False
            lblHdng.Text = ""
            G2.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CG2'")

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same as the CG1 click, for CG3 and G3.
    ''' </summary>
    Private Sub CHsL3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CG3.Click
        Try
            CG3.Visible = False
            CG3.Checked = False
            lblHdng.Text = ""
            G3.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CG3'")

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same as the CG1 click, for CG4 and G4.
    ''' </summary>
    Private Sub CHsL4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CG4.Click
        Try
            CG4.Visible = False
            CG4.Checked = False
            lblHdng.Text = ""
            G4.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CG4'")

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same as the CG1 click, for CG5 and G5.
    ''' </summary>
    Private Sub CHsL5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CG5.Click
        Try
            CG5.Visible = False
            CG5.Checked = False
            lblHdng.Text = ""
            G5.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CG5'")

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same as the CG1 click, for CG6 and G6.
    ''' </summary>
    Private Sub CHsL6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CG6.Click
        Try
            CG6.Visible = False
            CG6.Checked = False
            lblHdng.Text = ""
            G6.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CG6'")

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same as the CG1 click, for CG7 and G7.
    ''' </summary>
    Private Sub CHsL7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CG7.Click
        Try
            CG7.Visible = False
            CG7.Checked = False
            lblHdng.Text = ""
            G7.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CG7'")

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same as the CG1 click, for CG8 and G8. If the update throws, the control has already been
    ''' hidden and unchecked on screen while the row still reads Yes, so the next Load shows CG8
    ''' checked again.
    ''' </summary>
    Private Sub CHsL8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CG8.Click
        Try
            CG8.Visible = False
            CG8.Checked = False
            lblHdng.Text = ""
            G8.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CG8'")

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
