' Drives one page of a multi-page selection flow in which five picture boxes, O9 through O13, each
' pair with a check box, CO9 through CO13, that shows whether that picture is selected. The
' selection lives in the Stts column of the PalmMaster table: load reads it to restore the check
' boxes, clicking a picture sets it and shows that row's heading and description, clicking a check
' box clears it, and Close clears it for all O-prefixed rows. Every query goes through
' executereader and is read back through MyReader, so each read must directly follow its own
' query. The Prev and Next buttons move between sibling pages hosted inside the PalmMaster MDI
' parent.
Imports System.Data.OleDb
Public Class MountOfVenus2

    ''' <summary>
    ''' Returns to the previous page. The sibling form is attached to the same MDI parent before
    ''' Show so it opens inside it, then this form closes. Its Stts rows are left as they are, so
    ''' reopening this page restores the same check boxes through the load handler.
    ''' </summary>
    Private Sub BtnPrv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrv.Click
        Try

            MountOfVenus1.MdiParent = PalmMaster
            MountOfVenus1.Show()
            MountOfVenus1.Focus()
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Opens the next page inside the same MDI parent but, unlike the Prev button, leaves this form
    ''' open behind it.
    ''' </summary>
    Private Sub btnNxt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNxt.Click
        Try
            MountOfMoon1.MdiParent = PalmMaster
            MountOfMoon1.Show()
            MountOfMoon1.Focus()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Restores the saved selection. For each of the five images, a row with Stts set to Yes and
    ''' that ImageName means the image was chosen earlier, so its check box is shown ticked; with no
    ''' such row the box is hidden. Example: if only the O11 row has Stts Yes, CO11 appears checked
    ''' and CO9, CO10, CO12 and CO13 are hidden.
    ''' </summary>
    Private Sub MountOfVenus2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='O9'")
            ' Only whether a first row exists matters; the ID value itself is never used.
            If MyReader.Read Then
                CO9.Checked = True
                CO9.Visible = True
            Else
                CO9.Visible = False
                CO9.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='O10'")
            If MyReader.Read Then
                CO10.Checked = True
                CO10.Visible = True
            Else
                CO10.Visible = False
                CO10.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='O11'")
            If MyReader.Read Then
                CO11.Checked = True
                CO11.Visible = True
            Else
                CO11.Visible = False
                CO11.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='O12'")
            If MyReader.Read Then
                CO12.Checked = True
                CO12.Visible = True
            Else
                CO12.Visible = False
                CO12.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='O13'")
            If MyReader.Read Then
                CO13.Checked = True
                CO13.Visible = True
            Else
                CO13.Visible = False
                CO13.Checked = False
            End If
            ' Setting both limits to the current size after load fixes the window at that size, so
            ' the user cannot resize it.
            MaximumSize = Size
            MinimumSize = Size
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The hover and leave handlers below switch each picture's cursor to a hand while the pointer
    ''' is over it, as a hint that it can be clicked, and back to the default when it leaves.
    ''' </summary>
    Private Sub PictureBox1_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles O9.MouseHover
        O9.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox1_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles O9.MouseLeave
        O9.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox2_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles O10.MouseHover
        O10.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox2_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles O10.MouseLeave
        O10.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox3_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles O11.MouseHover
        O11.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox3_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles O11.MouseLeave
        O11.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox7_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles O12.MouseHover
        O12.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox7_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles O12.MouseLeave
        O12.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox4_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles O13.MouseHover
        O13.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox4_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles O13.MouseLeave
        O13.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Clicking a picture selects it and shows its text. The same steps repeat in the four handlers
    ''' below with only the image number changed, so a change here has to be copied to all five.
    ''' </summary>
    Public Sub P17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles O9.Click
        Try
            ' The update runs only when the box was not yet checked, so clicking an already
            ' selected picture just redisplays its text without writing again. The update matches
            ' on ChkBoxName while the load handler matches on ImageName, so both columns must
            ' identify the same row for the selection to survive reopening.
            If CO9.Checked = False Then
                CO9.Checked = True
                CO9.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CO9'")
            End If
            ' Exactly one picture gets the raised border, marking whose text is on display; the
            ' other four are reset.
            O9.BorderStyle = BorderStyle.Fixed3D
            O10.BorderStyle = BorderStyle.None
            O11.BorderStyle = BorderStyle.None
            O12.BorderStyle = BorderStyle.None
            O13.BorderStyle = BorderStyle.None
            ' Clearing first means that if no row matches the image, the panel stays empty instead
            ' of keeping the previous picture's text.
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'O9'")
            If MyReader.Read Then
                ' The language radio button on the parent form picks both the font and the column
                ' pair. English uses Heading and Desc and appends " :-" to the heading; otherwise
                ' HeadingH and DescH are shown with fntHindi and no suffix. Example: a Heading
                ' value X is shown as "X :-".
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
    ''' Same steps as the O9 handler, applied to O10 and CO10.
    ''' </summary>
    Sub P18_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles O10.Click
        Try

            If CO10.Checked = False Then
                CO10.Checked = True
                CO10.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CO10'")
            End If
            O10.BorderStyle = BorderStyle.Fixed3D
            O9.BorderStyle = BorderStyle.None
            O11.BorderStyle = BorderStyle.None
            O12.BorderStyle = BorderStyle.None
            O13.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'O10'")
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
    ''' Same steps for O11 and CO11; only the picture given the raised border and the names in both
    ''' queries differ.
    ''' </summary>
    Public Sub P19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles O11.Click
        Try
            If CO11.Checked = False Then
                CO11.Checked = True
                CO11.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CO11'")
            End If
            O11.BorderStyle = BorderStyle.Fixed3D
            O10.BorderStyle = BorderStyle.None
            O9.BorderStyle = BorderStyle.None
            O12.BorderStyle = BorderStyle.None
            O13.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'O11'")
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
    ''' Same steps for O12 and CO12.
    ''' </summary>
    Public Sub P20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles O12.Click
        Try
            If CO12.Checked = False Then
                CO12.Checked = True
                CO12.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CO12'")
            End If
            O12.BorderStyle = BorderStyle.Fixed3D
            O10.BorderStyle = BorderStyle.None
            O11.BorderStyle = BorderStyle.None
            O9.BorderStyle = BorderStyle.None
            O13.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'O12'")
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
    ''' Same steps for O13 and CO13, the last of the five; the border reset here covers O9 through
    ''' O12.
    ''' </summary>
    Public Sub P21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles O13.Click
        Try
            If CO13.Checked = False Then
                CO13.Checked = True
                CO13.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CO13'")
            End If
            O13.BorderStyle = BorderStyle.Fixed3D
            O10.BorderStyle = BorderStyle.None
            O11.BorderStyle = BorderStyle.None
            O12.BorderStyle = BorderStyle.None
            O9.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'O13'")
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
    ''' Leaving this page through Close discards the whole selection. After a Yes answer, every row
    ''' whose ImageName starts with O gets Stts No, which also covers any O-prefixed rows beyond the
    ''' five images here, and then the form closes.
    ''' </summary>
    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        Try
            ' MsgBox returns a MsgBoxResult, compared here after conversion to String.
            Dim answer As String = MsgBox("If You Close This Page, All Selected Mount Of Venus Will Be Cancelled. Do You Wish To Exit This Page ?", MsgBoxStyle.YesNo)
            If answer = vbYes Then
                executereader("update PalmMaster Set Stts=No Where ImageName like 'O%'")
                Me.Close()
            ElseIf answer = vbNo Then
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Clicking a visible check box deselects its image. The box is hidden again, since it only
    ''' appears for selected images, and the Stts row is set back to No. The heading and text box
    ''' are cleared even when they were showing a different image's text, while that other image
    ''' keeps its raised border.
    ''' </summary>
    Private Sub CH_L9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CO9.Click
        Try
            CO9.Visible = False
            CO9.Checked = False
            lblHdng.Text = ""
            O9.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CO9'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same deselection for CO10 and the O10 picture; the handlers below repeat it for CO11 and
    ''' CO12.
    ''' </summary>
    Private Sub CH_L10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CO10.Click
        Try
            CO10.Visible = False
            CO10.Checked = False
            lblHdng.Text = ""
            O10.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CO10'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub CH_L11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CO11.Click
        Try
            CO11.Visible = False
            CO11.Checked = False
            lblHdng.Text = ""
            O11.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CO11'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub CH_L12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CO12.Click
        Try
            CO12.Visible = False
            CO12.Checked = False
            lblHdng.Text = ""
            O12.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CO12'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Last of the five deselect handlers, for CO13 and O13; each image pair has its own copy of
    ''' both the select and the deselect steps.
    ''' </summary>
    Private Sub CH_L13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CO13.Click
        Try
            CO13.Visible = False
            CO13.Checked = False
            lblHdng.Text = ""
            O13.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CO13'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
