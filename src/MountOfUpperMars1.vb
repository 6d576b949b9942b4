''' <summary>
''' Shows eight selectable images, D1 to D8, inside the PalmMaster MDI window, and stores whether
''' each is selected in the Stts column of the PalmMaster table. On load, one query per image
''' decides whether its matching CD check box starts out ticked and visible. Clicking an image marks
''' it selected in the table and gives it the 3D border, which every other image loses. It also
''' fills lblHdng and RichTextBox1 with that row's English or Hindi text, depending on
''' PalmMaster.rbEnglish. Clicking a visible check box undoes that image's selection, and BtnClose
''' clears every D selection before closing. All database work goes through executereader, and each
''' result is read from the shared MyReader straight after the call, before the next query is made.
''' </summary>
Public Class MountOfUpperMars1

    ''' <summary>
    ''' Opens the previous page, MountOfMercury2, through its default form instance as a child of
    ''' the PalmMaster MDI window; this form is not closed, so both stay open.
    ''' </summary>
    Private Sub BtnPrv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrv.Click
        Try

            ' MdiParent is set before Show so that the form opens inside the PalmMaster container
            ' rather than as a separate top-level window.
            MountOfMercury2.MdiParent = PalmMaster
            MountOfMercury2.Show()
            ' Focus brings the page forward when it was already open behind other child windows,
            ' where Show alone would leave it in place.
            MountOfMercury2.Focus()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the next page, MountOfLowerMars1, the same way the previous-page button opens
    ''' MountOfMercury2.
    ''' </summary>
    Private Sub btnNxt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNxt.Click
        Try
            MountOfLowerMars1.MdiParent = PalmMaster
            MountOfLowerMars1.Show()
            MountOfLowerMars1.Focus()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the check boxes from the database so that selections persist when the page is
    ''' reopened. For each image name from D1 to D8 it asks for a row whose Stts is Yes, and it
    ''' ticks and shows the matching CD box only when such a row exists. Setting Checked from code
    ''' does not raise Click, so the CR handlers, which write Stts=No, are not triggered here.
    ''' </summary>
    Private Sub MountOfUpperMars1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
           
            ' Only whether a row comes back matters; the ID value is never read. If the D1 row has
            ' Stts Yes, Read returns True and CD1 appears ticked; if nothing matches, CD1 is
            ' hidden and unticked.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='D1'")
            If MyReader.Read Then
                CD1.Checked = True
                CD1.Visible = True
            Else
                CD1.Visible = False
                CD1.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='D2'")
            If MyReader.Read Then
                CD2.Checked = True
                CD2.Visible = True
            Else
                CD2.Visible = False
                CD2.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='D3'")
            If MyReader.Read Then
                CD3.Checked = True
                CD3.Visible = True
            Else
                CD3.Visible = False
                CD3.Checked = False
            End If


            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='D4'")
            If MyReader.Read Then
                CD4.Checked = True
                CD4.Visible = True
            Else
                CD4.Visible = False
                CD4.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='D5'")
            If MyReader.Read Then
                CD5.Checked = True
                CD5.Visible = True
            Else
                CD5.Visible = False
                CD5.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='D6'")
            If MyReader.Read Then
                CD6.Checked = True
                CD6.Visible = True
            Else
                CD6.Visible = False
                CD6.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='D7'")
            If MyReader.Read Then
                CD7.Checked = True
                CD7.Visible = True
            Else
                CD7.Visible = False
                CD7.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='D8'")
            If MyReader.Read Then
                CD8.Checked = True
                CD8.Visible = True
            Else
                CD8.Visible = False
                CD8.Checked = False
            End If
            ' Setting both limits to the current size stops the user from resizing the form.
            ' Because these lines come after the queries inside the Try, a failed query skips them
            ' and leaves the form resizable.
            MaximumSize = Me.Size
            MinimumSize = Me.Size
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' The handler names do not match the controls; only the Handles clause counts, and this pair
    ''' serves D1. MouseHover fires only after the pointer has rested on the image, so the hand
    ''' cursor appears after a short pause, and MouseLeave restores the default.
    ''' </summary>
    Private Sub PictureBox1_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles D1.MouseHover
        D1.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles D1.MouseLeave
        D1.Cursor = Cursors.Default
    End Sub


    ''' <summary>
    ''' Hand-cursor pair for D2.
    ''' </summary>
    Private Sub PictureBox2_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles D2.MouseHover
        D2.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles D2.MouseLeave
        D2.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Hand-cursor pair for D3.
    ''' </summary>
    Private Sub PictureBox3_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles D3.MouseHover
        D3.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles D3.MouseLeave
        D3.Cursor = Cursors.Default
    End Sub


    ''' <summary>
    ''' Despite the PictureBox7 names, this pair serves D4.
    ''' </summary>
    Private Sub PictureBox7_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles D4.MouseHover
        D4.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox7_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles D4.MouseLeave
        D4.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' The PictureBox4 hover handler serves D5, and so does the PictureBox4 leave handler further
    ''' down.
    ''' </summary>
    Private Sub PictureBox4_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles D5.MouseHover
        D5.Cursor = Cursors.Hand
    End Sub


    Private Sub PictureBox4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles D5.MouseLeave
        D5.Cursor = Cursors.Default
    End Sub
    ''' <summary>
    ''' The PictureBox8 names serve D6.
    ''' </summary>
    Private Sub PictureBox8_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles D6.MouseHover
        D6.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox8_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles D6.MouseLeave
        D6.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' The PictureBox5 names serve D7.
    ''' </summary>
    Private Sub PictureBox5_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles D7.MouseHover
        D7.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox5_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles D7.MouseLeave
        D7.Cursor = Cursors.Default
    End Sub
    ''' <summary>
    ''' The PictureBox6 names serve D8, the last of the eight images.
    ''' </summary>
    Private Sub PictureBox6_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles D8.MouseHover
        D8.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox6_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles D8.MouseLeave
        D8.Cursor = Cursors.Default

    End Sub


    ''' <summary>
    ''' Selects image D1: it records the selection if it is not recorded yet, gives D1 the only 3D
    ''' border and shows D1's heading and description. P18 to P24 repeat this exactly for D2 to D8,
    ''' differing only in the image, the check box and the names in the queries, so a change here
    ''' has to be copied to all eight.
    ''' </summary>
    Public Sub P17_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles D1.Click
        Try
            ' The update runs only while CD1 is unchecked, so clicking an image that is already
            ' selected writes nothing and just shows its text again. This update matches on
            ' ChkBoxName, while the Load query matches on ImageName.
            If CD1.Checked = False Then
                CD1.Checked = True
                CD1.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CD1'")
            End If
            ' Every other image is reset to no border, so after this click D1 alone carries the
            ' Fixed3D highlight.
            D1.BorderStyle = BorderStyle.Fixed3D
            D2.BorderStyle = BorderStyle.None
            D3.BorderStyle = BorderStyle.None
            D4.BorderStyle = BorderStyle.None
            D5.BorderStyle = BorderStyle.None
            D6.BorderStyle = BorderStyle.None
            D7.BorderStyle = BorderStyle.None
            D8.BorderStyle = BorderStyle.None
            ' The fields are cleared first, so if the select below finds no D1 row the panel stays
            ' blank instead of keeping the previous image's text.
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            ' This select does not filter on Stts, so the text appears whether or not the update
            ' above ran.
            executereader("Select * From PalmMaster Where ImageName = 'D1'")
            If MyReader.Read = True Then
                ' The language is read from the radio button on the PalmMaster form when the image
                ' is clicked, so switching language changes only the next click, not text already
                ' on screen.
                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish
                    RichTextBox1.Font = fntEnglish


                    ' Only the English heading gets the " :-" suffix: a Heading value of Palm is
                    ' shown as "Palm :-", while HeadingH is shown unchanged.
                    lblHdng.Text = MyReader("Heading") & " :-"
                    RichTextBox1.Text = MyReader("Desc")
                Else
                    ' The Hindi branch reads the HeadingH and DescH columns and uses fntHindi for
                    ' both fields, so the row needs both language variants.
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
    ''' Counterpart of P17_Click for image D2 and check box CD2.
    ''' </summary>
    Public Sub P18_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles D2.Click
        Try
            If CD2.Checked = False Then
                CD2.Checked = True
                CD2.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CD2'")
            End If
            ' D2 takes the highlight and D1 and D3 to D8 are cleared; the order of these
            ' assignments does not matter, because only the final styles are drawn.
            D2.BorderStyle = BorderStyle.Fixed3D
            D1.BorderStyle = BorderStyle.None
            D3.BorderStyle = BorderStyle.None
            D4.BorderStyle = BorderStyle.None
            D5.BorderStyle = BorderStyle.None
            D6.BorderStyle = BorderStyle.None
            D7.BorderStyle = BorderStyle.None
            D8.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'D2'")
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
    ''' Counterpart of P17_Click for image D3 and check box CD3.
    ''' </summary>
    Public Sub P19_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles D3.Click
        Try
            If CD3.Checked = False Then
                CD3.Checked = True
                CD3.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CD3'")
            End If
            D3.BorderStyle = BorderStyle.Fixed3D
            D2.BorderStyle = BorderStyle.None
            D1.BorderStyle = BorderStyle.None
            D4.BorderStyle = BorderStyle.None
            D5.BorderStyle = BorderStyle.None
            D6.BorderStyle = BorderStyle.None
            D7.BorderStyle = BorderStyle.None
            D8.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            ' As in every P handler, the text query is keyed by ImageName, here D3.
            executereader("Select * From PalmMaster Where ImageName = 'D3'")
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
    ''' Counterpart of P17_Click for image D4 and check box CD4.
    ''' </summary>
    Public Sub P20_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles D4.Click
        Try
            If CD4.Checked = False Then
                CD4.Checked = True
                CD4.Visible = True
                ' The first click on D4 writes Stts=yes; later clicks skip this while CD4 stays
                ' ticked.
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CD4'")
            End If
            D4.BorderStyle = BorderStyle.Fixed3D
            D2.BorderStyle = BorderStyle.None
            D3.BorderStyle = BorderStyle.None
            D1.BorderStyle = BorderStyle.None
            D5.BorderStyle = BorderStyle.None
            D6.BorderStyle = BorderStyle.None
            D7.BorderStyle = BorderStyle.None
            D8.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'D4'")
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
    ''' Counterpart of P17_Click for image D5 and check box CD5.
    ''' </summary>
    Public Sub P21_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles D5.Click
        Try
            If CD5.Checked = False Then
                CD5.Checked = True
                CD5.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CD5'")
            End If
            D5.BorderStyle = BorderStyle.Fixed3D
            D2.BorderStyle = BorderStyle.None
            D3.BorderStyle = BorderStyle.None
            D4.BorderStyle = BorderStyle.None
            D1.BorderStyle = BorderStyle.None
            D6.BorderStyle = BorderStyle.None
            D7.BorderStyle = BorderStyle.None
            D8.BorderStyle = BorderStyle.None

            ' The fields are blanked before the D5 lookup, for the same reason as in P17_Click.
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'D5'")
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
    ''' Counterpart of P17_Click for image D6 and check box CD6.
    ''' </summary>
    Public Sub P22_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles D6.Click
        Try
            If CD6.Checked = False Then
                CD6.Checked = True
                CD6.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CD6'")
            End If
            D6.BorderStyle = BorderStyle.Fixed3D
            D2.BorderStyle = BorderStyle.None
            D3.BorderStyle = BorderStyle.None
            D4.BorderStyle = BorderStyle.None
            D5.BorderStyle = BorderStyle.None
            D1.BorderStyle = BorderStyle.None
            D7.BorderStyle = BorderStyle.None
            D8.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'D6'")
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
    ''' Counterpart of P17_Click for image D7 and check box CD7.
    ''' </summary>
    Public Sub P23_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles D7.Click
        Try
            If CD7.Checked = False Then
                CD7.Checked = True
                CD7.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CD7'")
            End If
            D7.BorderStyle = BorderStyle.Fixed3D
            D2.BorderStyle = BorderStyle.None
            D3.BorderStyle = BorderStyle.None
            D4.BorderStyle = BorderStyle.None
            D5.BorderStyle = BorderStyle.None
            D6.BorderStyle = BorderStyle.None
            D1.BorderStyle = BorderStyle.None
            D8.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'D7'")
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
    ''' Counterpart of P17_Click for image D8 and check box CD8.
    ''' </summary>
    Public Sub P24_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles D8.Click
        Try
            If CD8.Checked = False Then
                CD8.Checked = True
                CD8.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CD8'")
            End If
            D8.BorderStyle = BorderStyle.Fixed3D
            D2.BorderStyle = BorderStyle.None
            D3.BorderStyle = BorderStyle.None
            D4.BorderStyle = BorderStyle.None
            D5.BorderStyle = BorderStyle.None
            D6.BorderStyle = BorderStyle.None
            D7.BorderStyle = BorderStyle.None
            D1.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            ' If no D8 row exists, the heading and description stay empty after the clearing
            ' above.
            executereader("Select * From PalmMaster Where ImageName = 'D8'")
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
    ''' Asks for confirmation first. On Yes it marks every D image as unselected and closes the
    ''' form; on No the page stays open with its selections as they were.
    ''' </summary>
    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        Try
            Dim answer As String
            answer = MsgBox("If You Close This Page, All Selected Mount Of Upper Mars Will Be Cancelled. Do You Wish To Exit This Page ?", MsgBoxStyle.YesNo)
            If answer = vbYes Then
                ' The pattern D% matches any ImageName that begins with D, such as D1 to D8, so
                ' one statement clears all of this page's selections. The CD boxes are left as
                ' they are because the form closes straight afterwards.
                executereader("update PalmMaster Set Stts=No Where ImageName like 'D%'")
                Me.Close()

            ElseIf answer = vbNo Then
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Deselects image D1 from its check box. The box hides itself, so it shows again only when D1
    ''' is clicked or when the page is reopened while the row still has Stts Yes. The heading and
    ''' description are cleared even if they belong to another image, but only D1's border is reset.
    ''' </summary>
    Private Sub CR1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CD1.Click
        Try
            CD1.Visible = False
            ' Setting Checked to False explicitly leaves the box unticked, whatever state it was
            ' in when Click fired.
            CD1.Checked = False
            lblHdng.Text = ""
            D1.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            ' This update uses the same ChkBoxName key that P17_Click uses to set Stts=yes, so the
            ' two undo each other.
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CD1'")

        Catch ex As Exception
            MsgBox(ex.Message())
        End Try
    End Sub
    ''' <summary>
    ''' Deselects D2 in the same way CR1_Click deselects D1.
    ''' </summary>
    Private Sub CR2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CD2.Click
        Try

            CD2.Visible = False
            CD2.Checked = False
            lblHdng.Text = ""
            D2.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CD2'")


        Catch ex As Exception
            MsgBox(ex.Message())
        End Try
    End Sub

    ''' <summary>
    ''' Deselects D3 from CD3; the text panel is cleared whichever image it was showing.
    ''' </summary>
    Private Sub CR3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CD3.Click

        Try

            CD3.Visible = False
            CD3.Checked = False
            lblHdng.Text = ""
            D3.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CD3'")

        Catch ex As Exception
            MsgBox(ex.Message())
        End Try
    End Sub

    ''' <summary>
    ''' Deselects D4; only D4 loses its border, and any highlight on another image stays.
    ''' </summary>
    Private Sub CR4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CD4.Click
        Try


            CD4.Visible = False
            CD4.Checked = False
            lblHdng.Text = ""
            D4.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CD4'")

        Catch ex As Exception
            MsgBox(ex.Message())
        End Try
    End Sub

    ''' <summary>
    ''' Deselects D5 and writes Stts=No for the CD5 row.
    ''' </summary>
    Private Sub CR5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CD5.Click
        Try

            CD5.Visible = False
            CD5.Checked = False
            lblHdng.Text = ""
            D5.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CD5'")

        Catch ex As Exception
            MsgBox(ex.Message())
        End Try
    End Sub

    ''' <summary>
    ''' Deselects D6 from CD6, as CR1_Click does for D1.
    ''' </summary>
    Private Sub CR6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CD6.Click

        Try

            CD6.Visible = False
            CD6.Checked = False
            lblHdng.Text = ""
            D6.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CD6'")

        Catch ex As Exception
            MsgBox(ex.Message())
        End Try
    End Sub

    ''' <summary>
    ''' Deselects D7; CD7 stays hidden until D7 is clicked again or the page reloads with the row
    ''' still selected.
    ''' </summary>
    Private Sub CR7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CD7.Click
        Try

            CD7.Visible = False
            CD7.Checked = False
            lblHdng.Text = ""
            D7.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CD7'")

        Catch ex As Exception
            MsgBox(ex.Message())
        End Try
    End Sub

    ''' <summary>
    ''' Deselects D8, the last of the eight check boxes, in the same way as the others.
    ''' </summary>
    Private Sub CR8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CD8.Click

        Try

            CD8.Visible = False
            CD8.Checked = False
            lblHdng.Text = ""
            D8.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CD8'")

        Catch ex As Exception
            MsgBox(ex.Message())
        End Try
    End Sub
End Class
