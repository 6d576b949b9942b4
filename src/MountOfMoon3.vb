''' <summary>
''' Each picture G17 to G20 is paired with a checkbox CG17 to CG20, and the Stts column of
''' PalmMaster records whether that pair is selected; every handler here keeps a checkbox visible
''' only while it is ticked, so a hidden box means an unselected picture.
''' </summary>
Public Class MountOfMoon3
    ''' <summary>
    ''' Wired to Button1, not BtnPrv: it opens MountOfMoon2 inside the PalmMaster MDI window and
    ''' closes this form last, so an exception while showing the other form leaves this one open.
    ''' </summary>
    Private Sub BtnPrv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Every handler in this form wraps its work in Try and reports any exception only by its
        ' message, leaving the steps already done in place with nothing rolled back.
        Try
            MountOfMoon2.MdiParent = PalmMaster
            MountOfMoon2.Show()
            MountOfMoon2.Focus()

            Me.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Wired to BtnPrv: it opens Quadrangles1 in the same MDI parent but, unlike the Button1
    ''' handler, leaves this form open.
    ''' </summary>
    Private Sub btnNxt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrv.Click
        Try
            Quadrangles1.MdiParent = PalmMaster
            Quadrangles1.Show()
            Quadrangles1.Focus()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Rebuilds the on-screen selection from the database: for each of the four images, a row with
    ''' Stts = Yes ticks and shows its checkbox, and no such row hides and unticks it.
    ''' </summary>
    Private Sub MountOfMoon3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            ' Only whether MyReader yields a first row matters; the ID value is never read, so
            ' several matching rows count the same as one.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='G17'")
            If MyReader.Read Then
                CG17.Checked = True
                CG17.Visible = True
            Else
                CG17.Visible = False
                CG17.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='G18'")
            If MyReader.Read Then
                CG18.Checked = True
                CG18.Visible = True
            Else
                CG18.Visible = False
                CG18.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='G19'")
            If MyReader.Read Then
                CG19.Checked = True
                CG19.Visible = True
            Else
                CG19.Visible = False
                CG19.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='G20'")
            If MyReader.Read Then
                CG20.Checked = True
                CG20.Visible = True
            Else
                CG20.Visible = False
                CG20.Checked = False
            End If

            ' Setting both limits to the current size stops the user from resizing the form;
            ' because these lines come last, an exception in any query above skips them along with
            ' the remaining checkbox updates.
            Me.MaximumSize = Me.Size
            Me.MinimumSize = Me.Size
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' The four hover and leave pairs show a hand cursor over each clickable picture and restore
    ''' the default cursor when the mouse moves off it.
    ''' </summary>
    Private Sub PictureBox1_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles G17.MouseHover
        G17.Cursor = System.Windows.Forms.Cursors.Hand
    End Sub
    Private Sub PictureBox1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles G17.MouseLeave
        G17.Cursor = System.Windows.Forms.Cursors.Default
    End Sub
    Private Sub PictureBox2_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles G18.MouseHover
        G18.Cursor = System.Windows.Forms.Cursors.Hand
    End Sub
    Private Sub PictureBox2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles G18.MouseLeave
        G18.Cursor = System.Windows.Forms.Cursors.Default
    End Sub
    Private Sub PictureBox3_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles G19.MouseHover
        G19.Cursor = System.Windows.Forms.Cursors.Hand
    End Sub
    Private Sub PictureBox3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles G19.MouseLeave
        G19.Cursor = System.Windows.Forms.Cursors.Default
    End Sub
    Private Sub PictureBox7_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles G20.MouseHover
        G20.Cursor = System.Windows.Forms.Cursors.Hand
    End Sub
    Private Sub PictureBox7_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles G20.MouseLeave
        G20.Cursor = System.Windows.Forms.Cursors.Default

    End Sub
    ''' <summary>
    ''' Clicking a picture selects it if it is not already selected, highlights it alone, and shows
    ''' its text in the language chosen on the PalmMaster form.
    ''' </summary>
    Sub P17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles G17.Click
        Try
            ' Only an unticked checkbox leads to the update, so clicking an already selected
            ' picture writes nothing to the database.
            If CG17.Checked = False Then
                CG17.Checked = True
                CG17.Visible = True
                ' This update matches on ChkBoxName while Load matches on ImageName, so the
                ' selection is restored on the next Load only if the same row holds both ImageName
                ' 'G17' and ChkBoxName 'CG17'.
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CG17'")

            End If
            ' Setting all four borders on each click leaves exactly one picture raised, whichever
            ' one was highlighted before.
            G17.BorderStyle = BorderStyle.Fixed3D
            G18.BorderStyle = BorderStyle.None
            G19.BorderStyle = BorderStyle.None
            G20.BorderStyle = BorderStyle.None
            ' Clearing first means that if no row matches the query below, the heading and text
            ' stay empty instead of keeping the previous picture's text.
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'G17'")
            If MyReader.Read Then
                ' The English branch appends " :-" to the heading, so a Heading of "Abc" is shown
                ' as "Abc :-", while the Hindi columns are shown exactly as stored.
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
    ''' Same steps as P17_Click, applied to G18 and CG18.
    ''' </summary>
    Sub P18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles G18.Click
        Try
            If CG18.Checked = False Then
                CG18.Checked = True
                CG18.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CG18'")

            End If
            G18.BorderStyle = BorderStyle.Fixed3D
            G17.BorderStyle = BorderStyle.None
            G19.BorderStyle = BorderStyle.None
            G20.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'G18'")
            If MyReader.Read Then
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
    ''' Same steps as P17_Click, applied to G19 and CG19.
    ''' </summary>
    Sub P19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles G19.Click
        Try
            If CG19.Checked = False Then
                CG19.Checked = True
                CG19.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CG19'")

            End If
            G19.BorderStyle = BorderStyle.Fixed3D
            G18.BorderStyle = BorderStyle.None
            G17.BorderStyle = BorderStyle.None
            G20.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'G19'")
            If MyReader.Read Then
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
    ''' Same steps as P17_Click, applied to G20 and CG20.
    ''' </summary>
    Sub P20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles G20.Click
        Try
            If CG20.Checked = False Then
                CG20.Checked = True
                CG20.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CG20'")

            End If
            G20.BorderStyle = BorderStyle.Fixed3D
            G18.BorderStyle = BorderStyle.None
            G19.BorderStyle = BorderStyle.None
            G17.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'G20'")
            If MyReader.Read Then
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
    ''' Asks for confirmation first: Yes clears the stored selection and closes the form, while No
    ''' returns with nothing changed.
    ''' </summary>
    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        Try
            Dim answer As String
            answer = MsgBox("If You Close This Page, All Selected Mount Of Moon Will Be Cancelled. Do You Wish To Exit This Page ?", MsgBoxStyle.YesNo)
            If answer = vbYes Then
                ' The LIKE pattern resets Stts on every PalmMaster row whose ImageName starts with
                ' G, not only G17 to G20, and the reset is written before the form closes.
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
    ''' Clicking the visible checkbox deselects its picture: it hides and unticks the box, removes
    ''' that picture's border, and sets Stts=No for the matching ChkBoxName.
    ''' </summary>
    Private Sub CHsL17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CG17.Click
        Try
            CG17.Visible = False
            CG17.Checked = False
            ' The heading and text are cleared even when they are currently showing another
            ' picture's description.
            lblHdng.Text = ""
            G17.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""

            ' The database write comes after the screen changes, so if it fails, the checkbox is
            ' already hidden while the stored Stts stays Yes and the box reappears on the next
            ' Load.
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CG17'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same steps as CHsL17_Click, applied to CG18 and G18.
    ''' </summary>
    Private Sub CHsL18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CG18.Click
        Try
            CG18.Visible = False
            CG18.Checked = False
            lblHdng.Text = ""
            G18.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""

            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CG18'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same steps as CHsL17_Click, applied to CG19 and G19.
    ''' </summary>
    Private Sub CHsL19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CG19.Click
        Try
            CG19.Visible = False
            CG19.Checked = False
            lblHdng.Text = ""
            G19.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""

            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CG19'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same steps as CHsL17_Click, applied to CG20 and G20.
    ''' </summary>
    Private Sub CHsL20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CG20.Click
        Try
            CG20.Visible = False
            CG20.Checked = False
            lblHdng.Text = ""
            G20.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CG20'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
