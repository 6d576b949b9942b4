' Lets the user pick special signs shown as images L9 to L16, each paired with a checkbox CL9 to
' CL16. The selection is kept in the Stts column of the PalmMaster table rather than in the form,
' so it survives moving between the SpecialSign pages. On load each checkbox is shown and ticked
' when its image row is already selected. Clicking an image selects it, raises its border and
' shows its heading and description in English or Hindi, following the PalmMaster form's rbEnglish
' button; clicking a checkbox unselects it. All database work goes through Module1.executereader,
' and every handler reads the shared MyReader right after its own call.
Imports System.Data.Sql
Imports System.Data.SqlClient

Partial Public Class SpecialSign2
    ''' <summary>
    ''' Shows the previous page inside the PalmMaster MDI window before closing this one; selections
    ''' are not lost because they live in the table, not on this form.
    ''' </summary>
    Private Sub BtnPrv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrv.Click
        Try
            SpecialSign1.MdiParent = PalmMaster
            SpecialSign1.Show()
            SpecialSign1.Focus()
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Moves on to SpecialSign3 the same way; nothing is saved here because each click has already
    ''' written its own row.
    ''' </summary>
    Private Sub btnNxt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNxt.Click
        Try
            SpecialSign3.MdiParent = PalmMaster
            SpecialSign3.Show()
            SpecialSign3.Focus()
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Each of the eight queries replaces MyReader, so each result is read before the next query
    ''' runs. A checkbox stays visible only while its image is selected, so an unselected image
    ''' shows no checkbox at all. If a query fails, executereader sets MyReader to Nothing, the Read
    ''' call throws, and the Catch skips the remaining checks, leaving the later checkboxes as the
    ''' designer left them.
    ''' </summary>
    Private Sub SpecialSign2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Module1.executereader("select ID from PalmMaster Where Stts = Yes and ImageName='L9'")
            ' Read returns True when at least one selected row has this image name; the returned
            ' ID itself is not used.
            If MyReader.Read = True Then
                CL9.Checked = True
                CL9.Visible = True
            Else
                CL9.Visible = False
                CL9.Checked = False
            End If
            Module1.executereader("select ID from PalmMaster Where Stts = Yes and ImageName='L10'")
            If MyReader.Read = True Then
                CL10.Checked = True
                CL10.Visible = True
            Else
                CL10.Visible = False
                CL10.Checked = False
            End If
            Module1.executereader("select ID from PalmMaster Where Stts = Yes and ImageName='L11'")
            If MyReader.Read = True Then
                CL11.Checked = True
                CL11.Visible = True
            Else
                CL11.Visible = False
                CL11.Checked = False
            End If
            Module1.executereader("select ID from PalmMaster Where Stts = Yes and ImageName='L12'")
            If MyReader.Read = True Then
                CL12.Checked = True
                CL12.Visible = True
            Else
                CL12.Visible = False
                CL12.Checked = False
            End If
            Module1.executereader("select ID from PalmMaster Where Stts = Yes and ImageName='L13'")
            If MyReader.Read = True Then
                CL13.Checked = True
                CL13.Visible = True
            Else
                CL13.Visible = False
                CL13.Checked = False
            End If
            Module1.executereader("select ID from PalmMaster Where Stts = Yes and ImageName='L14'")
            If MyReader.Read = True Then
                CL14.Checked = True
                CL14.Visible = True
            Else
                CL14.Visible = False
                CL14.Checked = False
            End If
            Module1.executereader("select ID from PalmMaster Where Stts = Yes and ImageName='L15'")
            If MyReader.Read = True Then
                CL15.Checked = True
                CL15.Visible = True
            Else
                CL15.Visible = False
                CL15.Checked = False
            End If
            Module1.executereader("select ID from PalmMaster Where Stts = Yes and ImageName='L16'")
            If MyReader.Read = True Then
                CL16.Checked = True
                CL16.Visible = True
            Else
                CL16.Visible = False
                CL16.Checked = False
            End If
            ' Pinning both size limits to the size the form has after loading stops the user from
            ' resizing it.
            Me.MaximumSize = Me.Size
            Me.MinimumSize = Me.Size

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' The hover handlers give each image a hand cursor while the pointer is over it and the
    ''' default cursor once it leaves; the PictureBox numbers in their names do not follow the image
    ''' numbers, and the Handles clause decides which image each one serves.
    ''' </summary>
    Private Sub PictureBox1_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L9.MouseHover
        L9.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox1_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L9.MouseLeave
        L9.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox2_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L10.MouseHover
        L10.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox2_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L10.MouseLeave
        L10.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox3_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L11.MouseHover
        L11.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox3_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L11.MouseLeave
        L11.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox7_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L12.MouseHover
        L12.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox7_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L12.MouseLeave
        L12.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox4_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L13.MouseHover
        L13.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox4_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L13.MouseLeave
        L13.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox8_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L14.MouseHover
        L14.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox8_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L14.MouseLeave
        L14.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox5_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L15.MouseHover
        L15.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox5_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L15.MouseLeave
        L15.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox6_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L16.MouseHover
        L16.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox6_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L16.MouseLeave
        L16.Cursor = Cursors.Default
    End Sub
    ''' <summary>
    ''' Selects image L9 and shows its text. Because of the Checked test, the update runs only on
    ''' the first click; later clicks just redisplay the text.
    ''' </summary>
    Public Sub P17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L9.Click
        Try
            If CL9.Checked = False Then
                CL9.Checked = True
                CL9.Visible = True
                ' The update matches on ChkBoxName while the load query matches on ImageName, so a
                ' selection shows again on reload only where the row with ChkBoxName CL9 also has
                ' ImageName L9. executereader runs the statement by opening a reader, leaving
                ' MyReader on an empty result.
                Module1.executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CL9'")
            End If
            ' Only the clicked image gets the raised border; the other seven are reset so that at
            ' most one image looks active.
            L9.BorderStyle = BorderStyle.Fixed3D
            L10.BorderStyle = BorderStyle.None
            L11.BorderStyle = BorderStyle.None
            L12.BorderStyle = BorderStyle.None
            L13.BorderStyle = BorderStyle.None
            L14.BorderStyle = BorderStyle.None
            L15.BorderStyle = BorderStyle.None
            L16.BorderStyle = BorderStyle.None
            ' Cleared first so that, if no row has ImageName L9, the panel stays blank instead of
            ' showing the previously clicked image's text.
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            Module1.executereader("Select * From PalmMaster Where ImageName = 'L9'")
            If MyReader.Read = True Then
                ' The language choice is read from the PalmMaster form at every click, so
                ' switching the radio button takes effect on the next image click, not on text
                ' already shown. English uses Heading and Desc with a " :-" suffix on the heading;
                ' Hindi uses HeadingH and DescH with no suffix.
                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish
                    RichTextBox1.Font = fntEnglish
                    ' Columns are read by name, so the Select * query must return columns with
                    ' exactly these names.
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
    ''' Same steps as the L9 handler, for image L10 and checkbox CL10: it selects on the first
    ''' click, raises L10's border alone, then loads the L10 row's text in the chosen language.
    ''' </summary>
    Public Sub P18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L10.Click
        Try
            If CL10.Checked = False Then
                CL10.Checked = True
                CL10.Visible = True
                Module1.executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CL10'")
            End If
            L10.BorderStyle = BorderStyle.Fixed3D
            L9.BorderStyle = BorderStyle.None
            L11.BorderStyle = BorderStyle.None
            L12.BorderStyle = BorderStyle.None
            L13.BorderStyle = BorderStyle.None
            L14.BorderStyle = BorderStyle.None
            L15.BorderStyle = BorderStyle.None
            L16.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            Module1.executereader("Select * From PalmMaster Where ImageName = 'L10'")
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
    ''' Same steps for image L11 and checkbox CL11; the update is keyed by ChkBoxName 'CL11' and the
    ''' text by ImageName 'L11', so both names must sit on the same row.
    ''' </summary>
    Public Sub P19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L11.Click
        Try
            If CL11.Checked = False Then
                CL11.Checked = True
                CL11.Visible = True
                Module1.executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CL11'")
            End If
            L11.BorderStyle = BorderStyle.Fixed3D
            L10.BorderStyle = BorderStyle.None
            L9.BorderStyle = BorderStyle.None
            L12.BorderStyle = BorderStyle.None
            L13.BorderStyle = BorderStyle.None
            L14.BorderStyle = BorderStyle.None
            L15.BorderStyle = BorderStyle.None
            L16.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            Module1.executereader("Select * From PalmMaster Where ImageName = 'L11'")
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
    ''' Same steps for image L12 with checkbox CL12; a missing L12 row leaves the heading and text
    ''' blank because both were cleared before the query.
    ''' </summary>
    Public Sub P20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L12.Click
        Try
            If CL12.Checked = False Then
                CL12.Checked = True
                CL12.Visible = True
                Module1.executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CL12'")
            End If
            L12.BorderStyle = BorderStyle.Fixed3D
            L10.BorderStyle = BorderStyle.None
            L11.BorderStyle = BorderStyle.None
            L9.BorderStyle = BorderStyle.None
            L13.BorderStyle = BorderStyle.None
            L14.BorderStyle = BorderStyle.None
            L15.BorderStyle = BorderStyle.None
            L16.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            Module1.executereader("Select * From PalmMaster Where ImageName = 'L12'")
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
    ''' Same steps for image L13 with checkbox CL13; clicking an image that is already ticked only
    ''' redisplays its text and moves the raised border to it.
    ''' </summary>
    Public Sub P21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L13.Click
        Try
            If CL13.Checked = False Then
                CL13.Checked = True
                CL13.Visible = True
                Module1.executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CL13'")
            End If
            L13.BorderStyle = BorderStyle.Fixed3D
            L10.BorderStyle = BorderStyle.None
            L11.BorderStyle = BorderStyle.None
            L12.BorderStyle = BorderStyle.None
            L9.BorderStyle = BorderStyle.None
            L14.BorderStyle = BorderStyle.None
            L15.BorderStyle = BorderStyle.None
            L16.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            Module1.executereader("Select * From PalmMaster Where ImageName = 'L13'")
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
    ''' Same steps for image L14 with checkbox CL14; the Hindi heading gets no " :-" suffix, unlike
    ''' the English one.
    ''' </summary>
    Public Sub P22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L14.Click
        Try
            If CL14.Checked = False Then
                CL14.Checked = True
                CL14.Visible = True
                Module1.executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CL14'")
            End If
            L14.BorderStyle = BorderStyle.Fixed3D
            L10.BorderStyle = BorderStyle.None
            L11.BorderStyle = BorderStyle.None
            L12.BorderStyle = BorderStyle.None
            L13.BorderStyle = BorderStyle.None
            L9.BorderStyle = BorderStyle.None
            L15.BorderStyle = BorderStyle.None
            L16.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            Module1.executereader("Select * From PalmMaster Where ImageName = 'L14'")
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
    ''' Same steps for image L15 with checkbox CL15. Any exception, including a failed query that
    ''' leaves MyReader as Nothing, ends in a message box, with the other borders already reset.
    ''' </summary>
    Public Sub P23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L15.Click
        Try
            If CL15.Checked = False Then
                CL15.Checked = True
                CL15.Visible = True
                Module1.executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CL15'")
            End If
            L15.BorderStyle = BorderStyle.Fixed3D
            L10.BorderStyle = BorderStyle.None
            L11.BorderStyle = BorderStyle.None
            L12.BorderStyle = BorderStyle.None
            L13.BorderStyle = BorderStyle.None
            L14.BorderStyle = BorderStyle.None
            L9.BorderStyle = BorderStyle.None
            L16.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            Module1.executereader("Select * From PalmMaster Where ImageName = 'L15'")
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
    ''' Same steps for image L16 with checkbox CL16, the last image on this page.
    ''' </summary>
    Public Sub P24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L16.Click
        Try
            If CL16.Checked = False Then
                CL16.Checked = True
                CL16.Visible = True
                Module1.executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CL16'")
            End If
            L16.BorderStyle = BorderStyle.Fixed3D
            L10.BorderStyle = BorderStyle.None
            L11.BorderStyle = BorderStyle.None
            L12.BorderStyle = BorderStyle.None
            L13.BorderStyle = BorderStyle.None
            L14.BorderStyle = BorderStyle.None
            L15.BorderStyle = BorderStyle.None
            L9.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            Module1.executereader("Select * From PalmMaster Where ImageName = 'L16'")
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
    ''' Closing cancels the selection. Yes resets Stts to No for every row whose ImageName begins
    ''' with L, which is not limited to L9 to L16, then closes the form. No returns and leaves both
    ''' the rows and the form as they are.
    ''' </summary>
    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        Try
            Dim answer As String
            answer = MsgBox("If You Close This Page, All Selected Special Sign Will Be Cancelled. Do You Wish To Exit This Page ?", MsgBoxStyle.YesNo)
            If answer = vbYes Then
                Module1.executereader("update PalmMaster Set Stts=No Where ImageName like 'L%'")
                Me.Close()
            ElseIf answer = vbNo Then
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Unselects L9 when its checkbox is clicked. Checked is set explicitly so the result does not
    ''' depend on the toggle the checkbox made itself before Click fired. The box is hidden so it
    ''' reappears only when the image is clicked again. The heading and text are cleared even if
    ''' they belong to another image, and only L9's border is removed.
    ''' </summary>
    Private Sub CS9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CL9.Click
        Try
            CL9.Visible = False
            CL9.Checked = False
            lblHdng.Text = ""
            L9.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            ' Keyed by ChkBoxName like the select update, so it clears the same row that P17_Click
            ' set.
            Module1.executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CL9'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same unselect steps for checkbox CL10 and image L10, undoing what P18_Click set.
    ''' </summary>
    Private Sub CS10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CL10.Click
        Try
            CL10.Visible = False
            CL10.Checked = False
            lblHdng.Text = ""
            L10.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            Module1.executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CL10'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Same unselect steps for CL11 and L11; the row reset here is the one P19_Click set, found by
    ''' ChkBoxName 'CL11'.
    ''' </summary>
    Private Sub CS11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CL11.Click
        Try
            CL11.Visible = False
            CL11.Checked = False
            lblHdng.Text = ""
            L11.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            Module1.executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CL11'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Same unselect steps for CL12 and L12. The checkbox is hidden before the update runs, so a
    ''' failed update shows a message but leaves it hidden while the row stays selected.
    ''' </summary>
    Private Sub CS12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CL12.Click
        Try
            CL12.Visible = False
            CL12.Checked = False
            lblHdng.Text = ""
            L12.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            Module1.executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CL12'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Same unselect steps for CL13 and L13, undoing what P21_Click set.
    ''' </summary>
    Private Sub CS13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CL13.Click
        Try
            CL13.Visible = False
            CL13.Checked = False
            lblHdng.Text = ""
            L13.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            Module1.executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CL13'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same unselect steps for CL14 and L14; the panel is blanked even when it is showing another
    ''' image's text.
    ''' </summary>
    Private Sub CS14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CL14.Click
        Try
            CL14.Visible = False
            CL14.Checked = False
            lblHdng.Text = ""
            L14.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            Module1.executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CL14'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Same unselect steps for CL15 and L15, undoing what P23_Click set.
    ''' </summary>
    Private Sub CS15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CL15.Click
        Try
            CL15.Visible = False
            CL15.Checked = False
            lblHdng.Text = ""
            L15.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            Module1.executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CL15'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Same unselect steps for CL16 and L16, the last checkbox on this page.
    ''' </summary>
    Private Sub CS16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CL16.Click
        Try
            CL16.Visible = False
            CL16.Checked = False
            lblHdng.Text = ""
            L16.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            Module1.executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CL16'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
