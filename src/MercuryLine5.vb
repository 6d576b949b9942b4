''' <summary>
''' Lets the user pick among eight images, M33 through M40, each paired with a checkbox CM33 through
''' CM40, and stores each pick in the Stts column of the PalmMaster table so that Load can restore
''' it when the form is opened again. Clicking an image sets its row's Stts, outlines that image and
''' shows its heading and description in English or Hindi; clicking a visible checkbox clears that
''' pick. Every query goes through executereader, and each handler reads the shared MyReader
''' straight after its own call. Previous and next swap to MercuryLine4 or MercuryLine6 inside the
''' PalmMaster MDI parent without touching Stts, while the close button, after a Yes, clears Stts on
''' every row whose ImageName begins with M.
''' </summary>
Public Class MercuryLine5

    ''' <summary>
    ''' Goes back to MercuryLine4. Selections stay in the table, so coming back to this page lets
    ''' Load restore them.
    ''' </summary>
    Private Sub BtnPrv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrv.Click
        Try
            ' MdiParent is set before Show, so the form opens as a child of PalmMaster rather than
            ' as its own top-level window.
            MercuryLine4.MdiParent = PalmMaster
            MercuryLine4.Show()
            MercuryLine4.Focus()
            ' This form closes only after the other form has been shown and focused. If any
            ' earlier step throws, the catch shows the message and this form stays open.
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Moves forward to MercuryLine6 the same way, leaving every Stts value as it is.
    ''' </summary>
    Private Sub btnNxt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNxt.Click
        Try
            MercuryLine6.MdiParent = PalmMaster
            MercuryLine6.Show()
            MercuryLine6.Focus()
            ' Close comes last here too, so a failure in Show or Focus leaves the user on this
            ' page.
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' This handler runs on this form's Load event. A
    ''' checkbox is shown only for an image whose row has Stts set, so a hidden checkbox always
    ''' means unselected.
    ''' </summary>
    Private Sub MercuryLine5_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' One failing query jumps to the catch. Checkboxes after it keep their designer state, and
        ' the size lock at the end is skipped.
        Try
            ' Each of the eight blocks only asks whether a row exists and never reads the ID
            ' value. For example, a row with ImageName M33 and Stts set makes Read return True, so
            ' CM33 appears ticked. With no such row, CM33 stays hidden and unticked.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='M33'")
            ' Read is called once, so several matching rows give the same result as one.
            If MyReader.Read Then
                CM33.Checked = True
                CM33.Visible = True
            Else
                CM33.Visible = False
                CM33.Checked = False
            End If

            ' Load looks rows up by ImageName, but the click handlers update them by ChkBoxName.
            ' M34 and CM34 must therefore be on the same row for a saved pick to come back.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='M34'")
            If MyReader.Read Then
                CM34.Checked = True
                CM34.Visible = True
            Else
                CM34.Visible = False
                CM34.Checked = False
            End If

            ' M35 and CM35 follow the same pairing rule.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='M35'")
            If MyReader.Read Then
                CM35.Checked = True
                CM35.Visible = True
            Else
                CM35.Visible = False
                CM35.Checked = False
            End If

            ' M36 and CM36 are checked the same way.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='M36'")
            If MyReader.Read Then
                CM36.Checked = True
                CM36.Visible = True
            Else
                CM36.Visible = False
                CM36.Checked = False
            End If
            ' M37 and CM37 are checked the same way.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='M37'")
            If MyReader.Read Then
                CM37.Checked = True
                CM37.Visible = True
            Else
                CM37.Visible = False
                CM37.Checked = False
            End If

            ' M38 and CM38 are checked the same way.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='M38'")
            If MyReader.Read Then
                CM38.Checked = True
                CM38.Visible = True
            Else
                CM38.Visible = False
                CM38.Checked = False
            End If

            ' M39 and CM39 are checked the same way.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='M39'")
            If MyReader.Read Then
                CM39.Checked = True
                CM39.Visible = True
            Else
                CM39.Visible = False
                CM39.Checked = False
            End If
            ' M40 and CM40 are the last pair checked before the size is fixed.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='M40'")
            If MyReader.Read Then
                CM40.Checked = True
                CM40.Visible = True
            Else
                CM40.Visible = False
                CM40.Checked = False
            End If

            ' Setting both limits to the current size stops the user from resizing the form. This
            ' runs only if all eight queries succeeded.
            Me.MaximumSize = Me.Size
            Me.MinimumSize = Me.Size
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Each image's hover and leave handlers switch to a hand cursor and back, which shows the
    ''' image can be clicked. They touch no data.
    ''' </summary>
    Private Sub PictureBox1_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles M33.MouseHover
        M33.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles M33.MouseLeave
        M33.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' The handler names use PictureBox numbers that don't follow the M numbers (PictureBox7
    ''' handles M36), so match them by their Handles clause.
    ''' </summary>
    Private Sub PictureBox2_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles M34.MouseHover
        M34.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles M34.MouseLeave
        M34.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox3_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles M35.MouseHover
        M35.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles M35.MouseLeave
        M35.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox7_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles M36.MouseHover
        M36.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox7_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles M36.MouseLeave
        M36.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox4_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles M37.MouseHover
        M37.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles M37.MouseLeave
        M37.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox8_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles M38.MouseHover
        M38.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox8_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles M38.MouseLeave
        M38.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox5_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles M39.MouseHover
        M39.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox5_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles M39.MouseLeave
        M39.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox6_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles M40.MouseHover
        M40.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox6_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles M40.MouseLeave
        M40.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Selecting M33 marks it as chosen, outlines it and shows its text. If the image is already
    ''' chosen, the update is skipped and only the text is shown again.
    ''' </summary>
    Sub P17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M33.Click
        Try
            ' Setting Checked from code does not raise the checkbox's Click event, so this line
            ' does not trigger CM33_Click's deselect logic.
            If CM33.Checked = False Then
                CM33.Checked = True
                CM33.Visible = True
                ' The update runs only when the checkbox goes from unchecked to checked, so
                ' repeated clicks write nothing. It matches rows by ChkBoxName, not ImageName.
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CM33'")
            End If
            ' Every image except this one loses its border, so at most one of the eight is
            ' outlined at a time.
            M33.BorderStyle = BorderStyle.Fixed3D
            M34.BorderStyle = BorderStyle.None
            M35.BorderStyle = BorderStyle.None
            M36.BorderStyle = BorderStyle.None
            M37.BorderStyle = BorderStyle.None
            M38.BorderStyle = BorderStyle.None
            M39.BorderStyle = BorderStyle.None
            M40.BorderStyle = BorderStyle.None
            ' Both boxes are cleared first. If no row matches ImageName M33, they stay empty
            ' instead of keeping the previous image's text.
            lblHdng.Text = ""
            RichTextBox1.Text = ""

            ' The same MyReader is read again for this query, and only the first matching row is
            ' shown.
            executereader("Select * From PalmMaster Where ImageName = 'M33'")
            If MyReader.Read Then
                ' The language comes from rbEnglish on the PalmMaster form at click time. Changing
                ' it affects only the next image click, not text already on screen.
                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish
                    RichTextBox1.Font = fntEnglish
                    ' English headings get " :-" appended, so a Heading of Abc shows as "Abc :-".
                    ' The Hindi branch shows HeadingH as stored.
                    lblHdng.Text = MyReader.Item("Heading") & " :-"
                    RichTextBox1.Text = MyReader.Item("Desc")
                Else
                    ' Whenever rbEnglish is not checked, the Hindi font and the HeadingH and DescH
                    ' columns are used.
                    lblHdng.Font = fntHindi
                    RichTextBox1.Font = fntHindi
                    lblHdng.Text = MyReader.Item("HeadingH")
                    RichTextBox1.Text = MyReader.Item("DescH")
                End If
            End If
        Catch ex As Exception
            ' If the display query fails, the checkbox and Stts may already be set while the
            ' heading and description stay blank.
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same steps as P17_Click, applied to M34, CM34 and the rows named after them.
    ''' </summary>
    Sub P18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M34.Click
        Try
            If CM34.Checked = False Then
                CM34.Checked = True
                CM34.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CM34'")
            End If
            M34.BorderStyle = BorderStyle.Fixed3D
            M33.BorderStyle = BorderStyle.None
            M35.BorderStyle = BorderStyle.None
            M36.BorderStyle = BorderStyle.None
            M37.BorderStyle = BorderStyle.None
            M38.BorderStyle = BorderStyle.None
            M39.BorderStyle = BorderStyle.None
            M40.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'M34'")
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
    ''' Same steps for M35 and CM35. Only the control names and query literals differ.
    ''' </summary>
    Sub P19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M35.Click
        Try
            If CM35.Checked = False Then
                CM35.Checked = True
                CM35.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CM35'")
            End If
            M35.BorderStyle = BorderStyle.Fixed3D
            M34.BorderStyle = BorderStyle.None
            M33.BorderStyle = BorderStyle.None
            M36.BorderStyle = BorderStyle.None
            M37.BorderStyle = BorderStyle.None
            M38.BorderStyle = BorderStyle.None
            M39.BorderStyle = BorderStyle.None
            M40.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'M35'")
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
    ''' Same steps for M36 and CM36.
    ''' </summary>
    Sub P20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M36.Click
        Try
            If CM36.Checked = False Then
                CM36.Checked = True
                CM36.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CM36'")
            End If
            M36.BorderStyle = BorderStyle.Fixed3D
            M34.BorderStyle = BorderStyle.None
            M35.BorderStyle = BorderStyle.None
            M33.BorderStyle = BorderStyle.None
            M37.BorderStyle = BorderStyle.None
            M38.BorderStyle = BorderStyle.None
            M39.BorderStyle = BorderStyle.None
            M40.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'M36'")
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
    ''' Same steps for M37 and CM37.
    ''' </summary>
    Sub P21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M37.Click
        Try
            If CM37.Checked = False Then
                CM37.Checked = True
                CM37.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CM37'")
            End If
            M37.BorderStyle = BorderStyle.Fixed3D
            M34.BorderStyle = BorderStyle.None
            M35.BorderStyle = BorderStyle.None
            M36.BorderStyle = BorderStyle.None
            M33.BorderStyle = BorderStyle.None
            M38.BorderStyle = BorderStyle.None
            M39.BorderStyle = BorderStyle.None
            M40.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'M37'")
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
    ''' Same steps for M38 and CM38.
    ''' </summary>
    Sub P22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M38.Click
        Try
            If CM38.Checked = False Then
                CM38.Checked = True
                CM38.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CM38'")
            End If
            M38.BorderStyle = BorderStyle.Fixed3D
            M34.BorderStyle = BorderStyle.None
            M35.BorderStyle = BorderStyle.None
            M36.BorderStyle = BorderStyle.None
            M37.BorderStyle = BorderStyle.None
            M33.BorderStyle = BorderStyle.None
            M39.BorderStyle = BorderStyle.None
            M40.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'M38'")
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
    ''' Same steps for M39 and CM39.
    ''' </summary>
    Sub P23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M39.Click
        Try
            If CM39.Checked = False Then
                CM39.Checked = True
                CM39.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CM39'")
            End If
            M39.BorderStyle = BorderStyle.Fixed3D
            M34.BorderStyle = BorderStyle.None
            M35.BorderStyle = BorderStyle.None
            M36.BorderStyle = BorderStyle.None
            M37.BorderStyle = BorderStyle.None
            M38.BorderStyle = BorderStyle.None
            M33.BorderStyle = BorderStyle.None
            M40.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'M39'")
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
    ''' Same steps for M40 and CM40, the last image on this page.
    ''' </summary>
    Sub P24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M40.Click
        Try
            If CM40.Checked = False Then
                CM40.Checked = True
                CM40.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CM40'")
            End If
            M40.BorderStyle = BorderStyle.Fixed3D
            M34.BorderStyle = BorderStyle.None
            M35.BorderStyle = BorderStyle.None
            M36.BorderStyle = BorderStyle.None
            M37.BorderStyle = BorderStyle.None
            M38.BorderStyle = BorderStyle.None
            M39.BorderStyle = BorderStyle.None
            M33.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'M40'")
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
    ''' Leaving through this button cancels every pick. Yes clears Stts and closes the form; No
    ''' changes nothing.
    ''' </summary>
    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        Try
            Dim answer As String
            ' MsgBox returns a MsgBoxResult. The result is stored here as a String and compared
            ' with vbYes and vbNo.
            answer = MsgBox("If You Close This Page, All Selected Mercury Lines Will Be Cancelled. Do You Wish To Exit This Page ?", MsgBoxStyle.YesNo)
            If answer = vbYes Then
                ' The pattern 'M%' matches any ImageName that starts with M, so this clears every
                ' such row, not only M33 to M40.
                executereader("update PalmMaster Set Stts=No Where ImageName like 'M%'")
                Me.Close()
            ElseIf answer = vbNo Then
                ' No keeps the page open with every selection and the table unchanged.
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' CM33 is visible only while M33 is selected, so a click here means deselect. The handler sets
    ''' Checked to False whatever the click itself did to it.
    ''' </summary>
    Private Sub CM33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CM33.Click
        Try
            CM33.Visible = False
            CM33.Checked = False
            ' The heading and description are cleared even if they were showing another image's
            ' text.
            lblHdng.Text = ""
            M33.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            ' Stts is cleared only after the controls are reset. If this update fails, the
            ' checkbox is hidden but the row stays selected, and Load will show it again.
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CM33'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Deselects M34 the same way, clearing its row by ChkBoxName CM34.
    ''' </summary>
    Private Sub CM34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CM34.Click
        Try
            CM34.Visible = False
            CM34.Checked = False
            lblHdng.Text = ""
            M34.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CM34'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Deselects M35 the same way.
    ''' </summary>
    Private Sub CM35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CM35.Click
        Try
            CM35.Visible = False
            CM35.Checked = False
            lblHdng.Text = ""
            M35.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CM35'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Deselects M36 the same way.
    ''' </summary>
    Private Sub CM36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CM36.Click
        Try
            CM36.Visible = False
            CM36.Checked = False
            lblHdng.Text = ""
            M36.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CM36'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Deselects M37 the same way.
    ''' </summary>
    Private Sub CM37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CM37.Click
        Try
            CM37.Visible = False
            CM37.Checked = False
            lblHdng.Text = ""
            M37.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CM37'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Deselects M38 the same way.
    ''' </summary>
    Private Sub CM38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CM38.Click
        Try
            CM38.Visible = False
            CM38.Checked = False
            lblHdng.Text = ""
            M38.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CM38'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Deselects M39 the same way.
    ''' </summary>
    Private Sub CM39_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CM39.Click
        Try
            CM39.Visible = False
            CM39.Checked = False
            lblHdng.Text = ""
            M39.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CM39'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Deselects M40, the last of the eight pairs.
    ''' </summary>
    Private Sub CM40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CM40.Click
        Try
            CM40.Visible = False
            CM40.Checked = False
            lblHdng.Text = ""
            M40.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CM40'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
