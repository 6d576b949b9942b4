''' <summary>
''' Shows eight clickable images, N73 through N80, each paired with a checkbox, CN73 through CN80,
''' that mirrors whether that image's row in the PalmMaster table is selected through its Stts
''' column. On load, a checkbox is shown and ticked only when a selected row exists for its image,
''' so selections made here carry over when the user moves to TF9 or TF11 and this form is loaded
''' again. Clicking an image marks it selected, gives it the only raised border and fills the
''' heading label and text box from its row, in English or Hindi depending on rbEnglish on the
''' PalmMaster form. Clicking a visible checkbox deselects that image, and the close button clears
''' every N-prefixed selection at once. Each handler reads MyReader immediately after its own
''' executereader call.
''' </summary>
Public Class TF10

    ''' <summary>
    ''' Goes back to TF9 through its default form instance, hosted in the PalmMaster MDI parent;
    ''' unlike BtnClose, it leaves the Stts selections in the table untouched, so TF10_Load restores
    ''' the ticked checkboxes if this form is loaded again.
    ''' </summary>
    Private Sub BtnPrv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrv.Click
        Try
            TF9.MdiParent = PalmMaster
            TF9.Show()
            TF9.Focus()
            ' Closing comes last, after TF9 is shown and focused; an exception in any earlier step
            ' is caught before this line runs, leaving this form open.
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Moves forward to TF11 the same way BtnPrv_Click moves back, keeping the current selections
    ''' stored in the table.
    ''' </summary>
    Private Sub btnNxt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNxt.Click
        Try
            TF11.MdiParent = PalmMaster
            TF11.Show()
            TF11.Focus()
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Rebuilds the checkbox state from the table alone: for each image name it asks for a row
    ''' whose Stts is Yes. If MyReader returns at least one row, the paired checkbox is ticked and
    ''' shown; otherwise it is hidden and unticked. A checkbox is therefore visible exactly when it
    ''' is checked, which the checkbox Click handlers depend on.
    ''' </summary>
    Private Sub TF10_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Only whether a row exists matters here; the selected ID is never read. For example,
            ' if the N73 row has Stts Yes, Read returns True and CN73 appears ticked; with Stts
            ' No, or no N73 row at all, CN73 is hidden.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='N73'")
            If MyReader.Read Then
                CN73.Checked = True
                CN73.Visible = True
            Else
                CN73.Visible = False
                CN73.Checked = False
            End If
            ' The same query-and-toggle step repeats for N74 through N80, each check reading
            ' MyReader straight after its own query.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='N74'")
            If MyReader.Read Then
                CN74.Checked = True
                CN74.Visible = True
            Else
                CN74.Visible = False
                CN74.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='N75'")
            If MyReader.Read Then
                CN75.Checked = True
                CN75.Visible = True
            Else
                CN75.Visible = False
                CN75.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='N76'")
            If MyReader.Read Then
                CN76.Checked = True
                CN76.Visible = True
            Else
                CN76.Visible = False
                CN76.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='N77'")
            If MyReader.Read Then
                CN77.Checked = True
                CN77.Visible = True
            Else
                CN77.Visible = False
                CN77.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='N78'")
            If MyReader.Read Then
                CN78.Checked = True
                CN78.Visible = True
            Else
                CN78.Visible = False
                CN78.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='N79'")
            If MyReader.Read Then
                CN79.Checked = True
                CN79.Visible = True
            Else
                CN79.Visible = False
                CN79.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='N80'")
            If MyReader.Read Then
                CN80.Checked = True
                CN80.Visible = True
            Else
                CN80.Visible = False
                CN80.Checked = False
            End If
            ' Pinning both limits to the size at load time stops the user from resizing the form,
            ' so the image layout keeps its load-time dimensions.
            MaximumSize = Size
            MinimumSize = Size
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
#Region "Mouse Cursor Change"
    ''' <summary>
    ''' MouseHover fires only after the pointer rests over the image, so the hand cursor appears
    ''' after a short pause; the matching MouseLeave handler restores the default cursor. The same
    ''' pair is repeated for each of the eight images.
    ''' </summary>
    Private Sub PictureBox1_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles N73.MouseHover
        Me.N73.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles N73.MouseLeave
        Me.N73.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox2_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles N74.MouseHover
        Me.N74.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles N74.MouseLeave
        Me.N74.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox3_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles N75.MouseHover
        Me.N75.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles N75.MouseLeave
        Me.N75.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox7_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles N76.MouseHover
        Me.N76.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox7_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles N76.MouseLeave
        Me.N76.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox4_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles N77.MouseHover
        Me.N77.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles N77.MouseLeave
        Me.N77.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox8_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles N78.MouseHover
        Me.N78.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox8_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles N78.MouseLeave
        Me.N78.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox5_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles N79.MouseHover
        Me.N79.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox5_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles N79.MouseLeave
        Me.N79.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox6_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles N80.MouseHover
        Me.N80.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox6_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles N80.MouseLeave
        Me.N80.Cursor = Cursors.Default
    End Sub
#End Region
    ''' <summary>
    ''' Handles a click on image N73 and is the pattern the other seven image handlers follow with
    ''' their own names. It first makes sure the image is selected, then moves the single raised
    ''' border to N73, and finally shows that row's text in the chosen language.
    ''' </summary>
    Public Sub P17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles N73.Click
        Try
            ' Selecting is one-way here: clicking an image that is already ticked skips the
            ' update, so repeated clicks never turn a selection off; only the checkbox click does
            ' that.
            If CN73.Checked = False Then
                CN73.Checked = True
                CN73.Visible = True
                ' The update matches on ChkBoxName while TF10_Load and the lookup below match on
                ' ImageName, so a selection made here shows up on the next load only when the same
                ' row carries ChkBoxName CN73 and ImageName N73.
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CN73'")
            End If
            ' Exactly one image ends up with a Fixed3D border; each of the other seven is set to
            ' None explicitly, whichever one was raised before.
            Me.N73.BorderStyle = BorderStyle.Fixed3D
            Me.N74.BorderStyle = BorderStyle.None
            Me.N75.BorderStyle = BorderStyle.None
            Me.N76.BorderStyle = BorderStyle.None
            Me.N77.BorderStyle = BorderStyle.None
            Me.N78.BorderStyle = BorderStyle.None
            Me.N79.BorderStyle = BorderStyle.None
            Me.N80.BorderStyle = BorderStyle.None
            ' Clearing first means that, if no row matches N73, the label and text box stay empty
            ' instead of keeping the previously clicked image's text.
            Me.lblHdng.Text = ""
            Me.RichTextBox1.Text = ""
            ' This lookup ignores Stts, so the text appears whether or not the row is currently
            ' selected; only the first matching row is read.
            executereader("Select * From PalmMaster Where ImageName = 'N73'")
            If MyReader.Read Then
                ' The language comes from the rbEnglish radio button on the PalmMaster form, read
                ' at click time, so switching language there changes the text only on the next
                ' image click.
                If PalmMaster.rbEnglish.Checked = True Then
                    Me.lblHdng.Font = fntEnglish
                    Me.RichTextBox1.Font = fntEnglish
                    ' Only the English heading gets the " :-" suffix; a Heading of "Life" is shown
                    ' as "Life :-", while HeadingH below is shown as stored.
                    Me.lblHdng.Text = MyReader("Heading") & " :-"
                    Me.RichTextBox1.Text = MyReader("Desc")
                Else
                    ' The Hindi branch switches both controls to fntHindi and reads the HeadingH
                    ' and DescH columns of the same row.
                    Me.lblHdng.Font = fntHindi
                    Me.RichTextBox1.Font = fntHindi
                    Me.lblHdng.Text = MyReader("HeadingH")
                    Me.RichTextBox1.Text = MyReader("DescH")
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same flow as P17_Click, applied to image N74, checkbox CN74 and the N74 row.
    ''' </summary>
    Public Sub P18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles N74.Click
        Try
            If CN74.Checked = False Then
                CN74.Checked = True
                CN74.Visible = True
                ' As with CN73, the row is found through ChkBoxName, here 'CN74', not through
                ' ImageName.
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CN74'")
            End If
            Me.N74.BorderStyle = BorderStyle.Fixed3D
            Me.N73.BorderStyle = BorderStyle.None
            Me.N75.BorderStyle = BorderStyle.None
            Me.N76.BorderStyle = BorderStyle.None
            Me.N77.BorderStyle = BorderStyle.None
            Me.N78.BorderStyle = BorderStyle.None
            Me.N79.BorderStyle = BorderStyle.None
            Me.N80.BorderStyle = BorderStyle.None
            Me.lblHdng.Text = ""
            Me.RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'N74'")
            If MyReader.Read Then
                If PalmMaster.rbEnglish.Checked = True Then
                    Me.lblHdng.Font = fntEnglish
                    Me.RichTextBox1.Font = fntEnglish
                    Me.lblHdng.Text = MyReader("Heading") & " :-"
                    Me.RichTextBox1.Text = MyReader("Desc")
                Else
                    Me.lblHdng.Font = fntHindi
                    Me.RichTextBox1.Font = fntHindi
                    Me.lblHdng.Text = MyReader("HeadingH")
                    Me.RichTextBox1.Text = MyReader("DescH")
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same flow as P17_Click for image N75 and checkbox CN75; the border steps list N73 among the
    ''' images turned off.
    ''' </summary>
    Public Sub P19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles N75.Click
        Try
            If CN75.Checked = False Then
                CN75.Checked = True
                CN75.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CN75'")
            End If
            Me.N75.BorderStyle = BorderStyle.Fixed3D
            Me.N74.BorderStyle = BorderStyle.None
            Me.N73.BorderStyle = BorderStyle.None
            Me.N76.BorderStyle = BorderStyle.None
            Me.N77.BorderStyle = BorderStyle.None
            Me.N78.BorderStyle = BorderStyle.None
            Me.N79.BorderStyle = BorderStyle.None
            Me.N80.BorderStyle = BorderStyle.None
            Me.lblHdng.Text = ""
            Me.RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'N75'")
            If MyReader.Read Then
                If PalmMaster.rbEnglish.Checked = True Then
                    Me.lblHdng.Font = fntEnglish
                    Me.RichTextBox1.Font = fntEnglish
                    Me.lblHdng.Text = MyReader("Heading") & " :-"
                    Me.RichTextBox1.Text = MyReader("Desc")
                Else
                    Me.lblHdng.Font = fntHindi
                    Me.RichTextBox1.Font = fntHindi
                    Me.lblHdng.Text = MyReader("HeadingH")
                    Me.RichTextBox1.Text = MyReader("DescH")
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same flow as P17_Click for image N76 and checkbox CN76.
    ''' </summary>
    Public Sub P20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles N76.Click
        Try
            If CN76.Checked = False Then
                CN76.Checked = True
                CN76.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CN76'")
            End If
            Me.N76.BorderStyle = BorderStyle.Fixed3D
            Me.N74.BorderStyle = BorderStyle.None
            Me.N75.BorderStyle = BorderStyle.None
            Me.N73.BorderStyle = BorderStyle.None
            Me.N77.BorderStyle = BorderStyle.None
            Me.N78.BorderStyle = BorderStyle.None
            Me.N79.BorderStyle = BorderStyle.None
            Me.N80.BorderStyle = BorderStyle.None
            Me.lblHdng.Text = ""
            Me.RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'N76'")
            If MyReader.Read Then
                If PalmMaster.rbEnglish.Checked = True Then
                    Me.lblHdng.Font = fntEnglish
                    Me.RichTextBox1.Font = fntEnglish
                    Me.lblHdng.Text = MyReader("Heading") & " :-"
                    Me.RichTextBox1.Text = MyReader("Desc")
                Else
                    Me.lblHdng.Font = fntHindi
                    Me.RichTextBox1.Font = fntHindi
                    Me.lblHdng.Text = MyReader("HeadingH")
                    Me.RichTextBox1.Text = MyReader("DescH")
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same flow as P17_Click for image N77 and checkbox CN77.
    ''' </summary>
    Public Sub P21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles N77.Click
        Try
            If CN77.Checked = False Then
                CN77.Checked = True
                CN77.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CN77'")
            End If
            Me.N77.BorderStyle = BorderStyle.Fixed3D
            Me.N74.BorderStyle = BorderStyle.None
            Me.N75.BorderStyle = BorderStyle.None
            Me.N76.BorderStyle = BorderStyle.None
            Me.N73.BorderStyle = BorderStyle.None
            Me.N78.BorderStyle = BorderStyle.None
            Me.N79.BorderStyle = BorderStyle.None
            Me.N80.BorderStyle = BorderStyle.None
            Me.lblHdng.Text = ""
            Me.RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'N77'")
            If MyReader.Read Then
                If PalmMaster.rbEnglish.Checked = True Then
                    Me.lblHdng.Font = fntEnglish
                    Me.RichTextBox1.Font = fntEnglish
                    Me.lblHdng.Text = MyReader("Heading") & " :-"
                    Me.RichTextBox1.Text = MyReader("Desc")
                Else
                    Me.lblHdng.Font = fntHindi
                    Me.RichTextBox1.Font = fntHindi
                    Me.lblHdng.Text = MyReader("HeadingH")
                    Me.RichTextBox1.Text = MyReader("DescH")
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same flow as P17_Click for image N78 and checkbox CN78.
    ''' </summary>
    Public Sub P22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles N78.Click
        Try
            If CN78.Checked = False Then
                CN78.Checked = True
                CN78.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CN78'")
            End If
            Me.N78.BorderStyle = BorderStyle.Fixed3D
            Me.N74.BorderStyle = BorderStyle.None
            Me.N75.BorderStyle = BorderStyle.None
            Me.N76.BorderStyle = BorderStyle.None
            Me.N77.BorderStyle = BorderStyle.None
            Me.N73.BorderStyle = BorderStyle.None
            Me.N79.BorderStyle = BorderStyle.None
            Me.N80.BorderStyle = BorderStyle.None
            Me.lblHdng.Text = ""
            Me.RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'N78'")
            If MyReader.Read Then
                If PalmMaster.rbEnglish.Checked = True Then
                    Me.lblHdng.Font = fntEnglish
                    Me.RichTextBox1.Font = fntEnglish
                    Me.lblHdng.Text = MyReader("Heading") & " :-"
                    Me.RichTextBox1.Text = MyReader("Desc")
                Else
                    Me.lblHdng.Font = fntHindi
                    Me.RichTextBox1.Font = fntHindi
                    Me.lblHdng.Text = MyReader("HeadingH")
                    Me.RichTextBox1.Text = MyReader("DescH")
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same flow as P17_Click for image N79 and checkbox CN79.
    ''' </summary>
    Public Sub P23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles N79.Click
        Try
            If CN79.Checked = False Then
                CN79.Checked = True
                CN79.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CN79'")
            End If
            Me.N79.BorderStyle = BorderStyle.Fixed3D
            Me.N74.BorderStyle = BorderStyle.None
            Me.N75.BorderStyle = BorderStyle.None
            Me.N76.BorderStyle = BorderStyle.None
            Me.N77.BorderStyle = BorderStyle.None
            Me.N78.BorderStyle = BorderStyle.None
            Me.N73.BorderStyle = BorderStyle.None
            Me.N80.BorderStyle = BorderStyle.None
            Me.lblHdng.Text = ""
            Me.RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'N79'")
            If MyReader.Read Then
                If PalmMaster.rbEnglish.Checked = True Then
                    Me.lblHdng.Font = fntEnglish
                    Me.RichTextBox1.Font = fntEnglish
                    Me.lblHdng.Text = MyReader("Heading") & " :-"
                    Me.RichTextBox1.Text = MyReader("Desc")
                Else
                    Me.lblHdng.Font = fntHindi
                    Me.RichTextBox1.Font = fntHindi
                    Me.lblHdng.Text = MyReader("HeadingH")
                    Me.RichTextBox1.Text = MyReader("DescH")
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same flow as P17_Click for image N80 and checkbox CN80, the last of the eight images.
    ''' </summary>
    Public Sub P24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles N80.Click
        Try
            If CN80.Checked = False Then
                CN80.Checked = True
                CN80.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CN80'")
            End If
            Me.N80.BorderStyle = BorderStyle.Fixed3D
            Me.N74.BorderStyle = BorderStyle.None
            Me.N75.BorderStyle = BorderStyle.None
            Me.N76.BorderStyle = BorderStyle.None
            Me.N77.BorderStyle = BorderStyle.None
            Me.N78.BorderStyle = BorderStyle.None
            Me.N79.BorderStyle = BorderStyle.None
            Me.N73.BorderStyle = BorderStyle.None
            Me.lblHdng.Text = ""
            Me.RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'N80'")
            If MyReader.Read Then
                If PalmMaster.rbEnglish.Checked = True Then
                    Me.lblHdng.Font = fntEnglish
                    Me.RichTextBox1.Font = fntEnglish
                    Me.lblHdng.Text = MyReader("Heading") & " :-"
                    Me.RichTextBox1.Text = MyReader("Desc")
                Else
                    Me.lblHdng.Font = fntHindi
                    Me.RichTextBox1.Font = fntHindi
                    Me.lblHdng.Text = MyReader("HeadingH")
                    Me.RichTextBox1.Text = MyReader("DescH")
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Asks for confirmation before discarding the selections: Yes clears them in the table and
    ''' closes the form, No returns with nothing changed.
    ''' </summary>
    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        Try
            Dim answer As String
            answer = MsgBox("If You Close This Page, All Selected Thumb/Finger Lines Will Be Cancelled. Do You Wish To Exit This Page ?", _
                                        MsgBoxStyle.YesNo)
            If answer = vbYes Then
                ' The LIKE 'N%' pattern resets Stts to No on every row whose ImageName starts with
                ' N, which takes in N73 through N80 in a single statement, so the next load of
                ' this form shows no checkboxes.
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
    ''' Deselects N73 through its checkbox. Since TF10_Load and P17_Click keep a checkbox visible
    ''' only while it is checked, it can only be clicked while ticked; WinForms toggles Checked
    ''' before Click fires, and the handler then forces it to False and hides it either way.
    ''' </summary>
    Private Sub CS25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CN73.Click
        Try
            ' The heading and text box are cleared even when they were showing another image's
            ' text, while only N73's border is removed.
            CN73.Visible = False
            CN73.Checked = False
            Me.lblHdng.Text = ""
            Me.N73.BorderStyle = BorderStyle.None
            Me.RichTextBox1.Text = ""
            ' Reverses the update in P17_Click by matching the same ChkBoxName, setting Stts back
            ' to No so the next load hides CN73.
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CN73'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same deselect steps as CS25_Click for checkbox CN74 and image N74.
    ''' </summary>
    Private Sub CS26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CN74.Click
        Try
            CN74.Visible = False
            CN74.Checked = False
            Me.lblHdng.Text = ""
            Me.N74.BorderStyle = BorderStyle.None
            Me.RichTextBox1.Text = ""
            ' Matches on ChkBoxName 'CN74', the same key P18_Click uses to select it.
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CN74'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same deselect steps as CS25_Click for checkbox CN75 and image N75.
    ''' </summary>
    Private Sub CS27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CN75.Click
        Try
            CN75.Visible = False
            CN75.Checked = False
            Me.lblHdng.Text = ""
            Me.N75.BorderStyle = BorderStyle.None
            Me.RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CN75'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same deselect steps as CS25_Click for checkbox CN76 and image N76.
    ''' </summary>
    Private Sub CS28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CN76.Click
        Try
            CN76.Visible = False
            CN76.Checked = False
            Me.lblHdng.Text = ""
            Me.N76.BorderStyle = BorderStyle.None
            Me.RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CN76'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same deselect steps as CS25_Click for checkbox CN77 and image N77.
    ''' </summary>
    Private Sub CS29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CN77.Click
        Try
            CN77.Visible = False
            CN77.Checked = False
            Me.lblHdng.Text = ""
            Me.N77.BorderStyle = BorderStyle.None
            Me.RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CN77'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same deselect steps as CS25_Click for checkbox CN78 and image N78.
    ''' </summary>
    Private Sub CS30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CN78.Click
        Try
            CN78.Visible = False
            CN78.Checked = False
            Me.lblHdng.Text = ""
            Me.N78.BorderStyle = BorderStyle.None
            Me.RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CN78'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same deselect steps as CS25_Click for checkbox CN79 and image N79.
    ''' </summary>
    Private Sub CS31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CN79.Click
        Try
            CN79.Visible = False
            CN79.Checked = False
            Me.lblHdng.Text = ""
            Me.N79.BorderStyle = BorderStyle.None
            Me.RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CN79'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same deselect steps as CS25_Click for checkbox CN80 and image N80, completing the eight
    ''' pairs.
    ''' </summary>
    Private Sub CS32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CN80.Click
        Try
            CN80.Visible = False
            CN80.Checked = False
            Me.lblHdng.Text = ""
            Me.N80.BorderStyle = BorderStyle.None
            Me.RichTextBox1.Text = ""
            ' After this update the CN80 row has Stts No, so TF10_Load hides CN80 until P24_Click
            ' selects it again.
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CN80'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
