''' <summary>
''' Shows eight palm images, P33 to P40, each paired with a check box, C33 to C40, and keeps each
''' pair's selection in the Stts column of the PalmMaster table. On load, one query per image sets
''' its check box from the stored status. Clicking an image selects it and stores Stts=yes, then
''' gives it a 3D border and shows its heading and description in English or Hindi, chosen by the
''' rbEnglish option on the PalmMaster MDI parent. Clicking a visible check box deselects that image
''' and stores Stts=No. Every database call goes through executereader and is read back through
''' MyReader, so each read must come right after the query it belongs to.
''' </summary>
Public Class LifeLine5


    ''' <summary>
    ''' Moves forward to LifeLine6 as a child of the same MDI parent. The stored statuses are left
    ''' as they are, so the selections on this page remain when the user comes back.
    ''' </summary>
    Private Sub btnNxt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNxt.Click
        Try
            ' MdiParent is set before Show so that the next form opens inside PalmMaster rather
            ' than as a separate top-level window.
            LifeLine6.MdiParent = PalmMaster
            LifeLine6.Show()
            LifeLine6.Focus()
            ' This form closes only after the next form is shown and focused. If Show throws, the
            ' catch runs and this form stays open.
            Me.Close()

        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
    End Sub
    ''' <summary>
    ''' Restores the eight check boxes from the database. A check box is shown and checked only when
    ''' a row with its image name has Stts = Yes. Otherwise it is hidden, so a check box is never
    ''' visible unless it is selected.
    ''' </summary>
    Private Sub LifeLine5_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try

            ' Example: if the row with ImageName 'P33' has Stts = Yes, Read returns True and C33
            ' appears checked. If no row matches, or its status is No, C33 stays hidden. Only
            ' whether a row exists matters here; the ID value is never read.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='P33'")
            ' MyReader is read right after executereader, on the assumption that it now holds the
            ' rows of the query just run. Each block that follows repeats this query-then-read
            ' pattern for the next image.
            If MyReader.Read Then
                C33.Checked = True
                C33.Visible = True
            Else
                C33.Visible = False
                C33.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='P34'")
            If MyReader.Read Then
                C34.Checked = True
                C34.Visible = True
            Else
                C34.Visible = False
                C34.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='P35'")
            If MyReader.Read Then
                C35.Checked = True
                C35.Visible = True
            Else
                C35.Visible = False
                C35.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='P36'")
            If MyReader.Read Then
                C36.Checked = True
                C36.Visible = True
            Else
                C36.Visible = False
                C36.Checked = False
            End If


            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='P37'")
            If MyReader.Read Then
                C37.Checked = True
                C37.Visible = True
            Else
                C37.Visible = False
                C37.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='P38'")
            If MyReader.Read Then
                C38.Checked = True
                C38.Visible = True
            Else
                C38.Visible = False
                C38.Checked = False
            End If


            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='P39'")
            If MyReader.Read Then
                C39.Checked = True
                C39.Visible = True
            Else
                C39.Visible = False
                C39.Checked = False
            End If


            ' The last of the eight image checks. If any earlier query throws, the catch skips the
            ' remaining checks and also the size lock below.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='P40'")
            If MyReader.Read Then
                C40.Checked = True
                C40.Visible = True
            Else
                C40.Visible = False
                C40.Checked = False
            End If

            ' Setting both the minimum and maximum size to the current size stops the user from
            ' resizing the form.
            Me.MaximumSize = Me.Size
            Me.MinimumSize = Me.Size

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Selects P33 and shows its text. The handler stores the selection, moves the highlight to
    ''' P33, and fills the heading and description from the row whose ImageName is 'P33'.
    ''' </summary>
    Public Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P33.Click
        Try
            ' The update runs only when C33 is not yet checked, so clicking an image that is
            ' already selected sends no second write.
            If C33.Checked = False Then
                C33.Checked = True
                C33.Visible = True
                ' The write finds its row by ChkBoxName, while the load finds rows by ImageName.
                ' For a click to show up as checked on the next load, the row with ImageName 'P33'
                ' must also have ChkBoxName 'C33'.
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'C33'")
            End If

            ' Only one image carries the Fixed3D border at a time. The clicked image gets it and
            ' the other seven are cleared.
            P33.BorderStyle = BorderStyle.Fixed3D
            P34.BorderStyle = BorderStyle.None
            P35.BorderStyle = BorderStyle.None
            P36.BorderStyle = BorderStyle.None
            P37.BorderStyle = BorderStyle.None
            P38.BorderStyle = BorderStyle.None
            P39.BorderStyle = BorderStyle.None
            P40.BorderStyle = BorderStyle.None

            ' The text is cleared before the lookup, so if no row matches, the panel stays blank
            ' instead of showing the previous image's text.
            lblHdng.Text = ""
            RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'P33'")
            If MyReader.Read Then

                ' The language is read from the parent form on every click. Switching the option
                ' there only affects images clicked afterwards.
                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish
                    RichTextBox1.Font = fntEnglish
                    ' Only the English heading gets the " :-" suffix; the Hindi heading is shown
                    ' exactly as stored.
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
    ''' The hover and leave handlers switch each image's cursor between Hand and Default to show it
    ''' can be clicked. Each image has its own pair of handlers.
    ''' </summary>
    Private Sub PictureBox1_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles P33.MouseHover

        P33.Cursor = Cursors.Hand

    End Sub
    Private Sub PictureBox1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles P33.MouseLeave

        P33.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox2_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles P34.MouseHover

        P34.Cursor = Cursors.Hand

    End Sub
    Private Sub PictureBox2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles P34.MouseLeave

        P34.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox3_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles P35.MouseHover

        P35.Cursor = Cursors.Hand

    End Sub
    Private Sub PictureBox3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles P35.MouseLeave

        P35.Cursor = Cursors.Default

    End Sub
    
    Private Sub PictureBox7_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles P36.MouseHover

        P36.Cursor = Cursors.Hand

    End Sub
    Private Sub PictureBox7_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles P36.MouseLeave

        P36.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox4_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles P37.MouseHover

        P37.Cursor = Cursors.Hand

    End Sub
    Private Sub PictureBox4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles P37.MouseLeave

        P37.Cursor = Cursors.Default

    End Sub
    Private Sub PictureBox8_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles P38.MouseHover

        P38.Cursor = Cursors.Hand

    End Sub
    Private Sub PictureBox8_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles P38.MouseLeave

        P38.Cursor = Cursors.Default

    End Sub
    Private Sub PictureBox5_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles P39.MouseHover

        P39.Cursor = Cursors.Hand

    End Sub
    Private Sub PictureBox5_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles P39.MouseLeave

        P39.Cursor = Cursors.Default

    End Sub
    Private Sub PictureBox6_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles P40.MouseHover

        P40.Cursor = Cursors.Hand

    End Sub
    Private Sub PictureBox6_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles P40.MouseLeave

       P40.Cursor = Cursors.Default

    End Sub
    ''' <summary>
    ''' Same steps as the P33 handler, applied to P34 and C34: it stores the selection if it is new,
    ''' highlights P34 alone, and loads the row with ImageName 'P34'.
    ''' </summary>
    Public Sub P2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P34.Click
        Try

            If C34.Checked = False Then
                C34.Checked = True
                C34.Visible = True
                ' As with C33, the row must carry ChkBoxName 'C34' for this write to match what
                ' the load reads back for 'P34'.
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'C34'")
            End If

            P34.BorderStyle = BorderStyle.Fixed3D
            P33.BorderStyle = BorderStyle.None
            P35.BorderStyle = BorderStyle.None
            P36.BorderStyle = BorderStyle.None
            P37.BorderStyle = BorderStyle.None
            P38.BorderStyle = BorderStyle.None
            P39.BorderStyle = BorderStyle.None
            P40.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'P34'")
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
    ''' Handles P35 with the same steps. The border lines are in a different order, but the result
    ''' is the same: only P35 is highlighted.
    ''' </summary>
    Public Sub P3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P35.Click
        Try
            If C35.Checked = False Then
                C35.Checked = True
                C35.Visible = True
                ' If this update throws, C35 is already shown as checked even though the stored
                ' status has not changed.
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'C35'")
            End If
            
            P35.BorderStyle = BorderStyle.Fixed3D
            P34.BorderStyle = BorderStyle.None
            P33.BorderStyle = BorderStyle.None
            P36.BorderStyle = BorderStyle.None
            P37.BorderStyle = BorderStyle.None
            P38.BorderStyle = BorderStyle.None
            P39.BorderStyle = BorderStyle.None
            P40.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'P35'")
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
    ''' Handles P36 the same way, pairing it with C36 and the row with ImageName 'P36'.
    ''' </summary>
    Public Sub P4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P36.Click
        Try

            If C36.Checked = False Then
                C36.Checked = True
                C36.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'C36'")

            End If
            P36.BorderStyle = BorderStyle.Fixed3D
            P34.BorderStyle = BorderStyle.None
            P35.BorderStyle = BorderStyle.None
            P33.BorderStyle = BorderStyle.None
            P37.BorderStyle = BorderStyle.None
            P38.BorderStyle = BorderStyle.None
            P39.BorderStyle = BorderStyle.None
            P40.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""

            ' If no row has ImageName 'P36', Read returns False and the heading and description
            ' stay empty after being cleared above.
            executereader("Select * From PalmMaster Where ImageName = 'P36'")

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
    ''' Handles P37 the same way, pairing it with C37 and the row with ImageName 'P37'.
    ''' </summary>
    Public Sub P5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P37.Click
        Try

            If C37.Checked = False Then
                C37.Checked = True
                C37.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'C37'")

            End If

            P37.BorderStyle = BorderStyle.Fixed3D
            P34.BorderStyle = BorderStyle.None
            P35.BorderStyle = BorderStyle.None
            P36.BorderStyle = BorderStyle.None
            P33.BorderStyle = BorderStyle.None
            P38.BorderStyle = BorderStyle.None
            P39.BorderStyle = BorderStyle.None
            P40.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'P37'")

            If MyReader.Read Then

                ' The English branch reads Heading and Desc; the other branch reads HeadingH and
                ' DescH and switches both controls to fntHindi.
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
    ''' Handles P38 the same way, pairing it with C38 and the row with ImageName 'P38'.
    ''' </summary>
    Public Sub P6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P38.Click
        Try

            If C38.Checked = False Then
                C38.Checked = True
                C38.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'C38'")

            End If

            P38.BorderStyle = BorderStyle.Fixed3D
            P34.BorderStyle = BorderStyle.None
            P35.BorderStyle = BorderStyle.None
            P36.BorderStyle = BorderStyle.None
            P37.BorderStyle = BorderStyle.None
            P33.BorderStyle = BorderStyle.None
            P39.BorderStyle = BorderStyle.None
            P40.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'P38'")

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
    ''' Handles P39 the same way, pairing it with C39 and the row with ImageName 'P39'.
    ''' </summary>
    Public Sub P7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P39.Click
        Try

            If C39.Checked = False Then
                C39.Checked = True
                C39.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'C39'")

            End If

            P39.BorderStyle = BorderStyle.Fixed3D
            P34.BorderStyle = BorderStyle.None
            P35.BorderStyle = BorderStyle.None
            P36.BorderStyle = BorderStyle.None
            P37.BorderStyle = BorderStyle.None
            P38.BorderStyle = BorderStyle.None
            P33.BorderStyle = BorderStyle.None
            P40.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'P39'")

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
    ''' Handles P40, the last image on this page, the same way, pairing it with C40 and the row with
    ''' ImageName 'P40'.
    ''' </summary>
    Public Sub P8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P40.Click
        Try

            If C40.Checked = False Then
                C40.Checked = True
                C40.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'C40'")

            End If

            P40.BorderStyle = BorderStyle.Fixed3D
            P34.BorderStyle = BorderStyle.None
            P35.BorderStyle = BorderStyle.None
            P36.BorderStyle = BorderStyle.None
            P37.BorderStyle = BorderStyle.None
            P38.BorderStyle = BorderStyle.None
            P39.BorderStyle = BorderStyle.None
            P33.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'P40'")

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
    ''' Asks for confirmation before leaving. Only a Yes answer clears the stored selections and
    ''' closes the form.
    ''' </summary>
    Private Sub BtnClose_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click

        Dim answer As String

        Try
            answer = MsgBox("If You Close This Page, All Selected Life Lines Will Be Cancelled. Do You Wish To Exit This Page ?", MsgBoxStyle.YesNo)
            If answer = vbYes Then
                ' LIKE 'P%' matches every ImageName that starts with P, not just P33 to P40, so
                ' every such row is reset to No, including images beyond this page's eight.
                executereader("update PalmMaster Set Stts=No Where ImageName like 'P%'")
                ' The form closes only after the reset has run. If the update throws, the catch
                ' shows the error and the form stays open.
                Me.Close()
            ElseIf answer = vbNo Then
                ' No leaves both the form and the stored statuses unchanged.
                Exit Sub
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Moves back to LifeLine4 inside the same MDI parent, in the same order as the Next button.
    ''' The stored statuses are kept.
    ''' </summary>
    Private Sub BtnPrv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrv.Click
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
    ''' Deselects P33. The check box can only be clicked while it is visible, which means it is
    ''' selected, so this handler always hides it, unchecks it, and stores Stts=No for C33.
    ''' </summary>
    Private Sub C33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C33.Click
        Try
            C33.Visible = False
            C33.Checked = False
            ' The heading and description are cleared whichever image they belong to, even if
            ' another image's text is on display.
            lblHdng.Text = ""
            P33.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            ' The check box is hidden before this write runs. If the write throws, C33 looks
            ' deselected but its stored status is still yes, so it reappears on the next load.
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'C33'")

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Deselects P34 the same way. The write finds its row by ChkBoxName 'C34', so that row must be
    ''' the one with ImageName 'P34'.
    ''' </summary>
    Private Sub C34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C34.Click
        Try
            C34.Visible = False
            C34.Checked = False
            lblHdng.Text = ""
            P34.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'C34'")

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Deselects P35 the same way. The shared text panel is cleared whichever image it was showing.
    ''' </summary>
    Private Sub C35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C35.Click
        Try
            C35.Visible = False
            C35.Checked = False
            lblHdng.Text = ""
            P35.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'C35'")

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Deselects P36 the same way. Only P36's border is removed; the highlight on any other image
    ''' stays.
    ''' </summary>
    Private Sub C36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C36.Click
        Try
            C36.Visible = False
            C36.Checked = False
            lblHdng.Text = ""
            P36.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'C36'")

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Deselects P37 the same way, storing Stts=No for the row with ChkBoxName 'C37'.
    ''' </summary>
    Private Sub C37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C37.Click
        Try
            C37.Visible = False
            C37.Checked = False
            lblHdng.Text = ""
            P37.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'C37'")

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Deselects P38 the same way, storing Stts=No for the row with ChkBoxName 'C38'.
    ''' </summary>
    Private Sub C38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C38.Click
        Try
            C38.Visible = False
            C38.Checked = False
            lblHdng.Text = ""
            P38.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'C38'")

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Deselects P39 the same way, storing Stts=No for the row with ChkBoxName 'C39'.
    ''' </summary>
    Private Sub C39_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C39.Click
        Try
            C39.Visible = False
            C39.Checked = False
            lblHdng.Text = ""
            P39.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'C39'")

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Deselects P40 the same way. Clicking P40 again selects it once more, because its handler
    ''' only writes when C40 is unchecked.
    ''' </summary>
    Private Sub C40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C40.Click
        Try
            C40.Visible = False
            C40.Checked = False
            lblHdng.Text = ""
            P40.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'C40'")

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
