''' <summary>
''' Lets the user pick among eight images, N25 to N32, each paired with a check box, CN25 to CN32,
''' that is visible and checked only while its image is selected. The selection is stored in the
''' Stts column of the PalmMaster table. The load handler reads it to restore the boxes, an image
''' click sets it to yes and shows that row's heading and description, a box click sets it to No,
''' and the close button clears it for every N image. The text language follows the rbEnglish option
''' on the PalmMaster form, which is also the MDI parent that TF3 and TF5 open in.
''' </summary>
Public Class TF4

    ''' <summary>
    ''' Goes back to TF3 and closes this form. Unlike BtnClose it leaves Stts untouched, so
    ''' selections made here are restored by TF4_Load the next time this form loads.
    ''' </summary>
    Private Sub BtnPrv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrv.Click
        Try
            ' MdiParent is set before Show so that TF3 opens as a child window inside PalmMaster
            ' rather than as a separate top-level window.
            TF3.MdiParent = PalmMaster
            TF3.Show()
            TF3.Focus()
            Me.Close()

        Catch ex As Exception
            ' Me.Close is the last step in the Try, so if TF3 fails to show, this message appears
            ' and this form stays open.
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' This is the forward counterpart of BtnPrv_Click. It opens TF5 inside PalmMaster and closes
    ''' this form, again keeping the stored selections.
    ''' </summary>
    Private Sub btnNxt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNxt.Click
        Try
            ' As with TF3, the parent is assigned before Show, and this form closes only after TF5
            ' has been shown and focused.
            TF5.MdiParent = PalmMaster
            TF5.Show()
            TF5.Focus()
            Me.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the check boxes from the table so that they match what was selected on earlier
    ''' visits. It also fixes the window size.
    ''' </summary>
    Private Sub TF4_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Only the existence of a row matters. Any row for N25 with Stts = Yes makes CN25
            ' checked and visible, and no row hides and unchecks it. Each block reads MyReader
            ' straight after its own executereader call, before the next query replaces the
            ' result.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='N25'")
            If MyReader.Read = True Then
                CN25.Checked = True
                CN25.Visible = True
            Else
                CN25.Visible = False
                CN25.Checked = False
            End If

            ' The same test is repeated for N26. For example, a stored Stts of No for N26 leaves
            ' CN26 hidden, so the user sees no tick beside that image.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='N26'")
            If MyReader.Read = True Then
                CN26.Checked = True
                CN26.Visible = True
            Else
                CN26.Visible = False
                CN26.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='N27'")
            If MyReader.Read = True Then
                CN27.Checked = True
                CN27.Visible = True
            Else
                CN27.Visible = False
                CN27.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='N28'")
            If MyReader.Read = True Then
                CN28.Checked = True
                CN28.Visible = True
            Else
                CN28.Visible = False
                CN28.Checked = False
            End If
            ' These checks use ImageName, while the click handlers write by ChkBoxName. A row must
            ' carry both N29 and CN29 for its selection to survive a reload.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='N29'")
            If MyReader.Read = True Then
                CN29.Checked = True
                CN29.Visible = True
            Else
                CN29.Visible = False
                CN29.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='N30'")
            If MyReader.Read = True Then
                CN30.Checked = True
                CN30.Visible = True
            Else
                CN30.Visible = False
                CN30.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='N31'")
            If MyReader.Read = True Then
                CN31.Checked = True
                CN31.Visible = True
            Else
                CN31.Visible = False
                CN31.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='N32'")
            If MyReader.Read = True Then
                CN32.Checked = True
                CN32.Visible = True
            Else
                CN32.Visible = False
                CN32.Checked = False
            End If

            ' Making both limits equal to the current size locks the window at its size after
            ' loading, so the user cannot resize it.
            Me.MaximumSize = Me.Size
            Me.MinimumSize = Me.Size
        Catch ex As Exception
            ' A failed query stops the remaining checks. Later boxes keep their designer state,
            ' and the size lock is skipped.
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Each image shows a hand cursor while hovered and returns to the default on leave, which
    ''' signals that it can be clicked. The PictureBox numbers in the handler names do not match the
    ''' image numbers; the Handles clause decides which image each handler serves.
    ''' </summary>
    Private Sub PictureBox1_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles N25.MouseHover
        N25.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles N25.MouseLeave
        N25.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox2_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles N26.MouseHover
        N26.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles N26.MouseLeave
        N26.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox3_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles N27.MouseHover
        N27.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles N27.MouseLeave
        N27.Cursor = Cursors.Default
    End Sub
    ''' <summary>
    ''' PictureBox7 handles N28 and PictureBox8 handles N30, so the handler names give no guide to
    ''' order.
    ''' </summary>
    Private Sub PictureBox7_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles N28.MouseHover
        N28.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox7_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles N28.MouseLeave
        N28.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox4_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles N29.MouseHover
        N29.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles N29.MouseLeave
        N29.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox8_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles N30.MouseHover
        N30.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox8_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles N30.MouseLeave
        N30.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox5_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles N31.MouseHover
        N31.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox5_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles N31.MouseLeave
        N31.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox6_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles N32.MouseHover
        N32.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox6_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles N32.MouseLeave
        N32.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Selects N25 and shows its text. The eight P handlers differ only in their image, box and
    ''' ImageName, so a change to one usually needs the same change in all eight.
    ''' </summary>
    Public Sub P17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles N25.Click
        Try

            ' Only an unselected image writes to the table. Clicking an image that is already
            ' selected skips the update and just refreshes the display.
            If CN25.Checked = False Then
                CN25.Checked = True
                CN25.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CN25'")
            End If

            ' Exactly one image carries the Fixed3D border at a time. Every other image is reset
            ' to None, so the border marks whose text is on screen.
            N25.BorderStyle = BorderStyle.Fixed3D
            N26.BorderStyle = BorderStyle.None
            N27.BorderStyle = BorderStyle.None
            N28.BorderStyle = BorderStyle.None
            N29.BorderStyle = BorderStyle.None
            N30.BorderStyle = BorderStyle.None
            N31.BorderStyle = BorderStyle.None
            N32.BorderStyle = BorderStyle.None

            ' The label and text are cleared first. If no row has ImageName N25, the previous
            ' image's heading and description do not stay on screen.
            lblHdng.Text = ""
            RichTextBox1.Text = ""

            ' Only the first matching row is read, and only whether it exists and its text columns
            ' are used.
            executereader("Select * From PalmMaster Where ImageName = 'N25'")

            If MyReader.Read = True Then
                ' English shows Heading and Desc in fntEnglish and appends " :-" to the heading,
                ' so a Heading of Abc becomes "Abc :-". Otherwise HeadingH and DescH are shown in
                ' fntHindi with no suffix.
                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish
                    RichTextBox1.Font = fntEnglish
                    lblHdng.Text = MyReader("Heading") & " :-"
                    RichTextBox1.Text = MyReader("Desc")
                Else
                    ' The fonts are set alongside the text so that switching the rbEnglish option
                    ' takes effect on the next image click, not before.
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
    ''' Same steps as P17_Click, applied to N26, CN26 and the N26 row.
    ''' </summary>
    Public Sub P18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles N26.Click
        Try

            If CN26.Checked = False Then
                CN26.Checked = True
                CN26.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CN26'")
            End If

            N26.BorderStyle = BorderStyle.Fixed3D
            N25.BorderStyle = BorderStyle.None
            N27.BorderStyle = BorderStyle.None
            N28.BorderStyle = BorderStyle.None
            N29.BorderStyle = BorderStyle.None
            N30.BorderStyle = BorderStyle.None
            N31.BorderStyle = BorderStyle.None
            N32.BorderStyle = BorderStyle.None

            lblHdng.Text = ""
            RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'N26'")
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
    ''' Same steps as P17_Click, applied to N27 and CN27.
    ''' </summary>
    Public Sub P19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles N27.Click
        Try

            If CN27.Checked = False Then
                CN27.Checked = True
                CN27.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CN27'")
            End If

            N27.BorderStyle = BorderStyle.Fixed3D
            N26.BorderStyle = BorderStyle.None
            N25.BorderStyle = BorderStyle.None
            N28.BorderStyle = BorderStyle.None
            N29.BorderStyle = BorderStyle.None
            N30.BorderStyle = BorderStyle.None
            N31.BorderStyle = BorderStyle.None
            N32.BorderStyle = BorderStyle.None

            lblHdng.Text = ""
            RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'N27'")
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
    ''' Same steps as P17_Click, applied to N28 and CN28.
    ''' </summary>
    Public Sub P20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles N28.Click
        Try

            If CN28.Checked = False Then
                CN28.Checked = True
                CN28.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CN28'")
            End If

            N28.BorderStyle = BorderStyle.Fixed3D
            N26.BorderStyle = BorderStyle.None
            N27.BorderStyle = BorderStyle.None
            N25.BorderStyle = BorderStyle.None
            N29.BorderStyle = BorderStyle.None
            N30.BorderStyle = BorderStyle.None
            N31.BorderStyle = BorderStyle.None
            N32.BorderStyle = BorderStyle.None

            lblHdng.Text = ""
            RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'N28'")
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
    ''' Same steps as P17_Click, applied to N29 and CN29.
    ''' </summary>
    Public Sub P21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles N29.Click
        Try

            If CN29.Checked = False Then
                CN29.Checked = True
                CN29.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CN29'")
            End If

            N29.BorderStyle = BorderStyle.Fixed3D
            N26.BorderStyle = BorderStyle.None
            N27.BorderStyle = BorderStyle.None
            N28.BorderStyle = BorderStyle.None
            N25.BorderStyle = BorderStyle.None
            N30.BorderStyle = BorderStyle.None
            N31.BorderStyle = BorderStyle.None
            N32.BorderStyle = BorderStyle.None

            lblHdng.Text = ""
            RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'N29'")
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
    ''' Same steps as P17_Click, applied to N30 and CN30.
    ''' </summary>
    Public Sub P22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles N30.Click
        Try

            If CN30.Checked = False Then
                CN30.Checked = True
                CN30.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CN30'")
            End If

            N30.BorderStyle = BorderStyle.Fixed3D
            N26.BorderStyle = BorderStyle.None
            N27.BorderStyle = BorderStyle.None
            N28.BorderStyle = BorderStyle.None
            N29.BorderStyle = BorderStyle.None
            N25.BorderStyle = BorderStyle.None
            N31.BorderStyle = BorderStyle.None
            N32.BorderStyle = BorderStyle.None

            lblHdng.Text = ""
            RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'N30'")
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
    ''' Same steps as P17_Click, applied to N31 and CN31.
    ''' </summary>
    Public Sub P23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles N31.Click
        Try

            If CN31.Checked = False Then
                CN31.Checked = True
                CN31.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CN31'")
            End If

            N31.BorderStyle = BorderStyle.Fixed3D
            N26.BorderStyle = BorderStyle.None
            N27.BorderStyle = BorderStyle.None
            N28.BorderStyle = BorderStyle.None
            N29.BorderStyle = BorderStyle.None
            N30.BorderStyle = BorderStyle.None
            N25.BorderStyle = BorderStyle.None
            N32.BorderStyle = BorderStyle.None

            lblHdng.Text = ""
            RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'N31'")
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
    ''' Same steps as P17_Click, applied to N32 and CN32. Only this image keeps the raised border
    ''' afterwards.
    ''' </summary>
    Public Sub P24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles N32.Click
        Try

            If CN32.Checked = False Then
                CN32.Checked = True
                CN32.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CN32'")
            End If
            N32.BorderStyle = BorderStyle.Fixed3D
            N26.BorderStyle = BorderStyle.None
            N27.BorderStyle = BorderStyle.None
            N28.BorderStyle = BorderStyle.None
            N29.BorderStyle = BorderStyle.None
            N30.BorderStyle = BorderStyle.None
            N31.BorderStyle = BorderStyle.None
            N25.BorderStyle = BorderStyle.None

            lblHdng.Text = ""
            RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'N32'")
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
    ''' Closes the page after confirmation and drops every stored selection. It is the only handler
    ''' here that clears selections in bulk.
    ''' </summary>
    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        Dim answer As String
        Try

            ' Only Yes changes anything. No returns without touching the table or the form.
            answer = MsgBox("If You Close This Page, All Selected Thumb/Finger Lines Will Be Cancelled. Do You Wish To Exit This Page ?", MsgBoxStyle.YesNo)
            If answer = vbYes Then
                ' LIKE 'N%' matches every row whose ImageName begins with N, so selections for any
                ' such image are reset, not just N25 to N32. The boxes are not updated because the
                ' form closes next.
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
    ''' Clicking a box deselects its image. The box is hidden as well as unchecked, so the only way
    ''' to select N25 again is to click the image.
    ''' </summary>
    Private Sub CS25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CN25.Click
        Try

            ' Checked is set to False explicitly, whatever the click's own toggle did, so the box
            ' and the stored No always agree.
            CN25.Visible = False
            CN25.Checked = False
            ' The heading, text and N25 border are cleared even if the text on screen belongs to
            ' another image. For example, viewing N27 and then clicking CN25 empties the N27 text,
            ' while N27 keeps its raised border.
            lblHdng.Text = ""
            N25.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            ' Stts=No is written by ChkBoxName, mirroring the update in P17_Click. The next load
            ' finds no Stts = Yes row for N25 and keeps CN25 hidden.
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CN25'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same deselection as CS25_Click, applied to N26 and CN26.
    ''' </summary>
    Private Sub CS26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CN26.Click
        Try

            CN26.Visible = False
            CN26.Checked = False
            lblHdng.Text = ""
            N26.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""

            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CN26'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same deselection as CS25_Click, applied to N27 and CN27.
    ''' </summary>
    Private Sub CS27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CN27.Click
        Try

            CN27.Visible = False
            CN27.Checked = False
            lblHdng.Text = ""
            N27.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CN27'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same deselection as CS25_Click, applied to N28 and CN28.
    ''' </summary>
    Private Sub CS28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CN28.Click
        Try

            CN28.Visible = False
            CN28.Checked = False
            lblHdng.Text = ""
            N28.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CN28'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same deselection as CS25_Click, applied to N29 and CN29.
    ''' </summary>
    Private Sub CS29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CN29.Click
        Try

            CN29.Visible = False
            CN29.Checked = False
            lblHdng.Text = ""
            N29.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CN29'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same deselection as CS25_Click, applied to N30 and CN30.
    ''' </summary>
    Private Sub CS30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CN30.Click
        Try

            CN30.Visible = False
            CN30.Checked = False
            lblHdng.Text = ""
            N30.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CN30'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same deselection as CS25_Click, applied to N31 and CN31.
    ''' </summary>
    Private Sub CS31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CN31.Click
        Try

            CN31.Visible = False
            CN31.Checked = False
            lblHdng.Text = ""
            N31.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CN31'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same deselection as CS25_Click, applied to N32 and CN32.
    ''' </summary>
    Private Sub CS32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CN32.Click
        Try

            CN32.Visible = False
            CN32.Checked = False
            lblHdng.Text = ""
            N32.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            ' If this update fails, the box is already hidden while the table still holds yes, so
            ' the next load shows CN32 checked again.
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CN32'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
