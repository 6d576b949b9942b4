''' <summary>
''' Presents eight clickable images, N65 through N72, each paired with a checkbox, CN65 through
''' CN72, whose Checked and Visible states follow a Stts flag in the PalmMaster table. On load the
''' form reads the flag for each image and shows only the checkboxes whose flag is already set.
''' Clicking an image sets its flag, outlines that image, and shows its heading and description in
''' English or Hindi as chosen by PalmMaster.rbEnglish; clicking a visible checkbox clears the flag
''' again. All database work goes through executereader, and results are read from MyReader right
''' after each call. The Previous and Next buttons switch to TF8 or TF10 as MDI children of
''' PalmMaster and keep the flags, whereas the Close button, after a Yes reply, resets the flag on
''' every row whose ImageName starts with N.
''' </summary>
Public Class TF9

    ''' <summary>
    ''' Moves back to TF8 without touching Stts, so the selections made here stay in the table and
    ''' reappear when this form loads again.
    ''' </summary>
    Private Sub BtnPrv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrv.Click
        Try
            ' MdiParent is set before Show so that TF8 opens inside PalmMaster. This form closes
            ' only after TF8 is shown and focused; if any step throws, the close is skipped and
            ' the message is shown instead.
            TF8.MdiParent = PalmMaster
            TF8.Show()
            TF8.Focus()
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Follows the same sequence as BtnPrv_Click but moves forward to TF10, and the stored
    ''' selections are likewise kept.
    ''' </summary>
    Private Sub btnNxt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNxt.Click
        Try
            TF10.MdiParent = PalmMaster
            TF10.Show()
            TF10.Focus()
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Restores the selection state of all eight checkboxes from the table, then fixes the form
    ''' size.
    ''' </summary>
    Private Sub TF9_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Read succeeds only if a row has ImageName 'N65' and Stts set to yes; with no such
            ' row it returns False and the checkbox is hidden and cleared. For example, if only
            ' the N67 row has Stts yes, CN67 is the only checkbox left visible and checked.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='N65'")
            ' Visible and Checked are always set together here and in every handler below, so a
            ' checkbox is shown exactly when it is checked.
            If MyReader.Read Then
                CN65.Checked = True
                CN65.Visible = True
            Else
                CN65.Visible = False
                CN65.Checked = False
            End If

            ' The same check is repeated for N66, and then for each later image, so every load
            ' runs eight separate queries.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='N66'")
            If MyReader.Read Then
                CN66.Checked = True
                CN66.Visible = True
            Else
                CN66.Visible = False
                CN66.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='N67'")
            If MyReader.Read Then
                CN67.Checked = True
                CN67.Visible = True
            Else
                CN67.Visible = False
                CN67.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='N68'")
            If MyReader.Read Then
                CN68.Checked = True
                CN68.Visible = True
            Else
                CN68.Visible = False
                CN68.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='N69'")
            If MyReader.Read Then
                CN69.Checked = True
                CN69.Visible = True
            Else
                CN69.Visible = False
                CN69.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='N70'")
            If MyReader.Read Then
                CN70.Checked = True
                CN70.Visible = True
            Else
                CN70.Visible = False
                CN70.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='N71'")
            If MyReader.Read Then
                CN71.Checked = True
                CN71.Visible = True
            Else
                CN71.Visible = False
                CN71.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='N72'")
            If MyReader.Read Then
                CN72.Checked = True
                CN72.Visible = True
            Else
                CN72.Visible = False
                CN72.Checked = False
            End If
            ' Setting both limits to the current size stops the user from resizing the form. These
            ' lines come last in the Try block, so an exception from any query above leaves the
            ' form resizable and the later checkboxes unset.
            Me.MaximumSize = Me.Size
            Me.MinimumSize = Me.Size
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' MouseHover switches the pointer to a hand over N65, and the matching MouseLeave handler
    ''' restores it. The same pair repeats for each image from N66 to N72.
    ''' </summary>
    Private Sub PictureBox1_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles N65.MouseHover
        N65.Cursor = Cursors.Hand
    End Sub

#Region "Mouse Leave"
    ''' <summary>
    ''' Restores the default pointer once the mouse leaves N65, undoing the hand set on hover.
    ''' </summary>
    Private Sub PictureBox1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles N65.MouseLeave
        N65.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox2_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles N66.MouseHover
        N66.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles N66.MouseLeave
        N66.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox3_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles N67.MouseHover
        N67.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles N67.MouseLeave
        N67.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox7_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles N68.MouseHover
        N68.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox7_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles N68.MouseLeave
        N68.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox4_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles N69.MouseHover
        N69.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles N69.MouseLeave
        N69.Cursor = Cursors.Default
    End Sub


    Private Sub PictureBox8_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles N70.MouseHover
        N70.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox8_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles N70.MouseLeave
        N70.Cursor = Cursors.Default
    End Sub


    Private Sub PictureBox5_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles N71.MouseHover
        N71.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox5_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles N71.MouseLeave
        N71.Cursor = Cursors.Default
    End Sub


    Private Sub PictureBox6_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles N72.MouseHover
        N72.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox6_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles N72.MouseLeave
        N72.Cursor = Cursors.Default
    End Sub
#End Region

#Region "Top Row Images"
    ''' <summary>
    ''' Clicking N65 selects it. The flag is stored if it is not yet set, N65 gets the raised 3D
    ''' border, the other seven images lose theirs, and the text for N65 is loaded. Every image
    ''' handler below follows this same order with its own names.
    ''' </summary>
    Sub P17_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles N65.Click
        Try
            ' The update runs only while the checkbox is unchecked. Clicking an image that is
            ' already selected shows its text again without writing to the table.
            If CN65.Checked = False Then
                CN65.Checked = True
                CN65.Visible = True
                ' The update is keyed by ChkBoxName, while the load query looks rows up by
                ' ImageName. The flag stored here is therefore found on the next load only through
                ' a row that holds both 'CN65' and 'N65'.
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CN65'")
            End If
            ' After any image click exactly one image carries the Fixed3D border, and it marks the
            ' image whose text is on display.
            N65.BorderStyle = Windows.Forms.BorderStyle.Fixed3D
            N66.BorderStyle = Windows.Forms.BorderStyle.None
            N67.BorderStyle = Windows.Forms.BorderStyle.None
            N68.BorderStyle = Windows.Forms.BorderStyle.None
            N69.BorderStyle = Windows.Forms.BorderStyle.None
            N70.BorderStyle = Windows.Forms.BorderStyle.None
            N71.BorderStyle = Windows.Forms.BorderStyle.None
            N72.BorderStyle = Windows.Forms.BorderStyle.None
            ' Both boxes are emptied before the lookup. When no row matches, they stay blank
            ' instead of keeping the previously clicked image's text.
            lblHdng.Text = "" : RichTextBox1.Text = ""
            ' MyReader is read right after this call, so the code relies on it holding this
            ' query's result. Only the first matching row is used.
            executereader("Select * From PalmMaster Where ImageName = 'N65'")
            If MyReader.Read Then
                ' The language choice is read from the PalmMaster form at click time. Changing it
                ' there affects the next image click, but not the text already shown.
                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish : RichTextBox1.Font = fntEnglish
                    ' The English heading gets " :-" appended, so a Heading of "Abc" is shown as
                    ' "Abc :-". The Hindi heading below is shown as stored, with no suffix.
                    lblHdng.Text = MyReader("Heading") & " :-"
                    RichTextBox1.Text = MyReader("Desc")
                Else
                    ' The Hindi branch shows the HeadingH and DescH columns with fntHindi. On both
                    ' branches the font is set before the text is filled in.
                    lblHdng.Font = fntHindi : RichTextBox1.Font = fntHindi
                    lblHdng.Text = MyReader("HeadingH")
                    RichTextBox1.Text = MyReader("DescH")
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Runs the same steps as P17_Click, applied to N66 and CN66.
    ''' </summary>
    Sub P18_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles N66.Click
        Try
            If CN66.Checked = False Then
                CN66.Checked = True
                CN66.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CN66'")
            End If
            N66.BorderStyle = Windows.Forms.BorderStyle.Fixed3D
            N65.BorderStyle = Windows.Forms.BorderStyle.None
            N67.BorderStyle = Windows.Forms.BorderStyle.None
            N68.BorderStyle = Windows.Forms.BorderStyle.None
            N69.BorderStyle = Windows.Forms.BorderStyle.None
            N70.BorderStyle = Windows.Forms.BorderStyle.None
            N71.BorderStyle = Windows.Forms.BorderStyle.None
            N72.BorderStyle = Windows.Forms.BorderStyle.None
            lblHdng.Text = "" : RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'N66'")
            If MyReader.Read Then
                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish : RichTextBox1.Font = fntEnglish
                    lblHdng.Text = MyReader("Heading") & " :-"
                    RichTextBox1.Text = MyReader("Desc")
                Else
                    lblHdng.Font = fntHindi : RichTextBox1.Font = fntHindi
                    lblHdng.Text = MyReader("HeadingH")
                    RichTextBox1.Text = MyReader("DescH")
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Runs the same steps for N67 and CN67. The border lines name the other images in a different
    ''' order, but only N67 ends up raised.
    ''' </summary>
    Sub P19_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles N67.Click
        Try
            If CN67.Checked = False Then
                CN67.Checked = True
                CN67.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CN67'")
            End If
            N67.BorderStyle = Windows.Forms.BorderStyle.Fixed3D
            N66.BorderStyle = Windows.Forms.BorderStyle.None
            N65.BorderStyle = Windows.Forms.BorderStyle.None
            N68.BorderStyle = Windows.Forms.BorderStyle.None
            N69.BorderStyle = Windows.Forms.BorderStyle.None
            N70.BorderStyle = Windows.Forms.BorderStyle.None
            N71.BorderStyle = Windows.Forms.BorderStyle.None
            N72.BorderStyle = Windows.Forms.BorderStyle.None
            lblHdng.Text = "" : RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'N67'")
            If MyReader.Read Then
                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish : RichTextBox1.Font = fntEnglish
                    lblHdng.Text = MyReader("Heading") & " :-"
                    RichTextBox1.Text = MyReader("Desc")
                Else
                    lblHdng.Font = fntHindi : RichTextBox1.Font = fntHindi
                    lblHdng.Text = MyReader("HeadingH")
                    RichTextBox1.Text = MyReader("DescH")
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Runs the same steps for N68 and CN68, the last handler grouped under the top row.
    ''' </summary>
    Sub P20_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles N68.Click
        Try
            If CN68.Checked = False Then
                CN68.Checked = True
                CN68.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CN68'")
            End If
            N68.BorderStyle = Windows.Forms.BorderStyle.Fixed3D
            N66.BorderStyle = Windows.Forms.BorderStyle.None
            N67.BorderStyle = Windows.Forms.BorderStyle.None
            N65.BorderStyle = Windows.Forms.BorderStyle.None
            N69.BorderStyle = Windows.Forms.BorderStyle.None
            N70.BorderStyle = Windows.Forms.BorderStyle.None
            N71.BorderStyle = Windows.Forms.BorderStyle.None
            N72.BorderStyle = Windows.Forms.BorderStyle.None
            lblHdng.Text = "" : RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'N68'")
            If MyReader.Read Then
                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish : RichTextBox1.Font = fntEnglish
                    lblHdng.Text = MyReader("Heading") & " :-"
                    RichTextBox1.Text = MyReader("Desc")
                Else
                    lblHdng.Font = fntHindi : RichTextBox1.Font = fntHindi
                    lblHdng.Text = MyReader("HeadingH")
                    RichTextBox1.Text = MyReader("DescH")
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
#End Region
#Region "Bottom Row Images"
    ''' <summary>
    ''' Runs the same steps for N69 and CN69, the first of the handlers grouped under the bottom
    ''' row.
    ''' </summary>
    Sub P21_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles N69.Click
        Try
            If CN69.Checked = False Then
                CN69.Checked = True
                CN69.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CN69'")
            End If
            N69.BorderStyle = Windows.Forms.BorderStyle.Fixed3D
            N66.BorderStyle = Windows.Forms.BorderStyle.None
            N67.BorderStyle = Windows.Forms.BorderStyle.None
            N68.BorderStyle = Windows.Forms.BorderStyle.None
            N65.BorderStyle = Windows.Forms.BorderStyle.None
            N70.BorderStyle = Windows.Forms.BorderStyle.None
            N71.BorderStyle = Windows.Forms.BorderStyle.None
            N72.BorderStyle = Windows.Forms.BorderStyle.None
            lblHdng.Text = "" : RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'N69'")
            If MyReader.Read Then
                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish : RichTextBox1.Font = fntEnglish
                    lblHdng.Text = MyReader("Heading") & " :-"
                    RichTextBox1.Text = MyReader("Desc")
                Else
                    lblHdng.Font = fntHindi : RichTextBox1.Font = fntHindi
                    lblHdng.Text = MyReader("HeadingH")
                    RichTextBox1.Text = MyReader("DescH")
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Runs the same steps for N70 and CN70, with N65 cleared in the place where the other handlers
    ''' clear N70.
    ''' </summary>
    Sub P22_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles N70.Click
        Try
            If CN70.Checked = False Then
                CN70.Checked = True
                CN70.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CN70'")
            End If
            N70.BorderStyle = Windows.Forms.BorderStyle.Fixed3D
            N66.BorderStyle = Windows.Forms.BorderStyle.None
            N67.BorderStyle = Windows.Forms.BorderStyle.None
            N68.BorderStyle = Windows.Forms.BorderStyle.None
            N69.BorderStyle = Windows.Forms.BorderStyle.None
            N65.BorderStyle = Windows.Forms.BorderStyle.None
            N71.BorderStyle = Windows.Forms.BorderStyle.None
            N72.BorderStyle = Windows.Forms.BorderStyle.None
            lblHdng.Text = "" : RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'N70'")
            If MyReader.Read Then
                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish : RichTextBox1.Font = fntEnglish
                    lblHdng.Text = MyReader("Heading") & " :-"
                    RichTextBox1.Text = MyReader("Desc")
                Else
                    lblHdng.Font = fntHindi : RichTextBox1.Font = fntHindi
                    lblHdng.Text = MyReader("HeadingH")
                    RichTextBox1.Text = MyReader("DescH")
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Runs the same steps for N71 and CN71, with its text looked up by ImageName 'N71'.
    ''' </summary>
    Sub P23_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles N71.Click
        Try
            If CN71.Checked = False Then
                CN71.Checked = True
                CN71.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CN71'")
            End If
            N71.BorderStyle = Windows.Forms.BorderStyle.Fixed3D
            N66.BorderStyle = Windows.Forms.BorderStyle.None
            N67.BorderStyle = Windows.Forms.BorderStyle.None
            N68.BorderStyle = Windows.Forms.BorderStyle.None
            N69.BorderStyle = Windows.Forms.BorderStyle.None
            N70.BorderStyle = Windows.Forms.BorderStyle.None
            N65.BorderStyle = Windows.Forms.BorderStyle.None
            N72.BorderStyle = Windows.Forms.BorderStyle.None
            lblHdng.Text = "" : RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'N71'")
            If MyReader.Read Then
                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish : RichTextBox1.Font = fntEnglish
                    lblHdng.Text = MyReader("Heading") & " :-"
                    RichTextBox1.Text = MyReader("Desc")
                Else
                    lblHdng.Font = fntHindi : RichTextBox1.Font = fntHindi
                    lblHdng.Text = MyReader("HeadingH")
                    RichTextBox1.Text = MyReader("DescH")
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Runs the same steps for N72 and CN72, the last of the eight image handlers.
    ''' </summary>
    Sub P24_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles N72.Click
        Try
            If CN72.Checked = False Then
                CN72.Checked = True
                CN72.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CN72'")
            End If
            N72.BorderStyle = Windows.Forms.BorderStyle.Fixed3D
            N66.BorderStyle = Windows.Forms.BorderStyle.None
            N67.BorderStyle = Windows.Forms.BorderStyle.None
            N68.BorderStyle = Windows.Forms.BorderStyle.None
            N69.BorderStyle = Windows.Forms.BorderStyle.None
            N70.BorderStyle = Windows.Forms.BorderStyle.None
            N71.BorderStyle = Windows.Forms.BorderStyle.None
            N65.BorderStyle = Windows.Forms.BorderStyle.None
            lblHdng.Text = "" : RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'N72'")
            If MyReader.Read Then
                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish : RichTextBox1.Font = fntEnglish
                    lblHdng.Text = MyReader("Heading") & " :-"
                    RichTextBox1.Text = MyReader("Desc")
                Else
                    lblHdng.Font = fntHindi : RichTextBox1.Font = fntHindi
                    lblHdng.Text = MyReader("HeadingH")
                    RichTextBox1.Text = MyReader("DescH")
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
#End Region

    ''' <summary>
    ''' Lets the user leave the form and clears all stored selections, unlike the Previous and Next
    ''' buttons, which keep them.
    ''' </summary>
    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        Try
            Dim answer As String
            ' With the YesNo style only two replies are possible. No leaves the form open and
            ' changes nothing.
            answer = MsgBox("If You Close This Page, All Selected Thumb/Finger Lines Will Be Cancelled. Do You Wish To Exit This Page ?", MsgBoxStyle.YesNo)
            If answer = vbYes Then
                ' The LIKE pattern 'N%' matches every ImageName that starts with N, so rows for
                ' images other than N65 to N72 are reset too if they exist. The checkboxes are not
                ' changed here because the form closes next.
                executereader("update PalmMaster Set Stts=No Where ImageName like 'N%'")
                ' The form closes only after the update is issued. If the update throws, the catch
                ' shows the message and the form stays open.
                Me.Close()
            ElseIf answer = vbNo Then
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Clicking a checkbox undoes the selection of its image. A checkbox is visible only while
    ''' checked, so this handler runs only for an image that is currently selected.
    ''' </summary>
    Private Sub CS17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CN65.Click
        Try
            CN65.Visible = False
            ' Checked is set explicitly, so the box ends up unchecked whatever state the click
            ' itself left it in.
            CN65.Checked = False
            ' The heading and description are cleared even when they belong to a different image,
            ' so the text panel goes blank after any unselect.
            lblHdng.Text = ""
            N65.BorderStyle = Windows.Forms.BorderStyle.None
            RichTextBox1.Text = ""
            ' Clears the stored flag by ChkBoxName, reversing the update made when N65 was
            ' clicked, so CN65 stays hidden on the next load.
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CN65'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Unselects N66 with the same steps as CS17_Click and resets the row named 'CN66'.
    ''' </summary>
    Private Sub CS18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CN66.Click
        Try
            CN66.Visible = False
            CN66.Checked = False
            lblHdng.Text = ""
            N66.BorderStyle = Windows.Forms.BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CN66'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Unselects N67 with the same steps, clearing its border and the shared text boxes before
    ''' resetting 'CN67'.
    ''' </summary>
    Private Sub CS19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CN67.Click
        Try
            CN67.Visible = False
            CN67.Checked = False
            lblHdng.Text = ""
            N67.BorderStyle = Windows.Forms.BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CN67'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Unselects N68 with the same steps and resets the row named 'CN68'.
    ''' </summary>
    Private Sub CS20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CN68.Click
        Try
            CN68.Visible = False
            CN68.Checked = False
            lblHdng.Text = ""
            N68.BorderStyle = Windows.Forms.BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CN68'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Unselects N69 with the same steps and resets the row named 'CN69'.
    ''' </summary>
    Private Sub CS21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CN69.Click
        Try
            CN69.Visible = False
            CN69.Checked = False
            lblHdng.Text = ""
            N69.BorderStyle = Windows.Forms.BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CN69'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Unselects N70 with the same steps and resets the row named 'CN70'.
    ''' </summary>
    Private Sub CS22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CN70.Click
        Try
            CN70.Visible = False
            CN70.Checked = False
            lblHdng.Text = ""
            N70.BorderStyle = Windows.Forms.BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CN70'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Unselects N71 with the same steps and resets the row named 'CN71'.
    ''' </summary>
    Private Sub CS23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CN71.Click
        Try
            CN71.Visible = False
            CN71.Checked = False
            lblHdng.Text = ""
            N71.BorderStyle = Windows.Forms.BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CN71'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Unselects N72 with the same steps and resets the row named 'CN72'. Any exception from the
    ''' update is shown in a message box, with the checkbox already hidden.
    ''' </summary>
    Private Sub CS24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CN72.Click
        Try
            CN72.Visible = False
            CN72.Checked = False
            lblHdng.Text = ""
            N72.BorderStyle = Windows.Forms.BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CN72'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
