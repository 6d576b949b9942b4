''' <summary>
''' Shows eight clickable images, O1 to O8, each paired with a checkbox, CO1 to CO8, and records
''' which ones are selected in the Stts Yes/No column of the PalmMaster table. On load, each
''' checkbox is shown and ticked only if its row is already Yes. Clicking an image marks it
''' selected, highlights it, and shows its heading and description in the language chosen on the
''' PalmMaster form. Clicking a checkbox unselects it again. Every query goes through executereader,
''' and each handler reads the shared MyReader right after the call that filled it. BtnClose clears
''' every selection on the page, but moving to another page keeps them.
''' </summary>
Public Class MountOfVenus1

    ''' <summary>
    ''' Opens the previous page as a child of the PalmMaster MDI form and brings it to front. Unlike
    ''' btnNxt, this form is left open.
    ''' </summary>
    Private Sub BtnPrv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrv.Click
        Try
            MountOfLowerMars2.MdiParent = PalmMaster
            MountOfLowerMars2.Show()
            MountOfLowerMars2.Focus()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the next page as a child of PalmMaster. Stts values are not touched here, so
    ''' selections made on this page stay in the table for later pages.
    ''' </summary>
    Private Sub btnNxt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNxt.Click
        Try
            MountOfVenus2.MdiParent = PalmMaster
            MountOfVenus2.Show()
            MountOfVenus2.Focus()
            ' Closes only after the next form is shown and focused. If Show or Focus throws, the
            ' catch runs first and this page stays open.
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the checkbox state from the table, so selections survive closing and reopening the
    ''' page. Each checkbox is hidden unless its image is selected, which means a visible checkbox
    ''' is always a ticked one.
    ''' </summary>
    Private Sub MountOfVenus1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Looks up the row by ImageName. The click handlers write by ChkBoxName, so a
            ' selection only comes back here if the row with ChkBoxName 'CO1' is the same row with
            ' ImageName 'O1'.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='O1'")
            ' Read returns True if the query matched at least one row. No row, or a row with Stts
            ' still No, leaves CO1 hidden and unticked.
            If MyReader.Read Then
                CO1.Checked = True : CO1.Visible = True
            Else : CO1.Visible = False : CO1.Checked = False
            End If

            ' The same check repeats for each image/checkbox pair, O2 with CO2 through O8 with
            ' CO8. Only the literal names change.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='O2'")
            If MyReader.Read Then
                CO2.Checked = True : CO2.Visible = True
            Else : CO2.Visible = False : CO2.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='O3'")
            If MyReader.Read Then
                CO3.Checked = True : CO3.Visible = True
            Else : CO3.Visible = False : CO3.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='O4'")
            If MyReader.Read Then
                CO4.Checked = True : CO4.Visible = True
            Else : CO4.Visible = False : CO4.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='O5'")
            If MyReader.Read Then
                CO5.Checked = True : CO5.Visible = True
            Else : CO5.Visible = False : CO5.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='O6'")
            If MyReader.Read Then
                CO6.Checked = True : CO6.Visible = True
            Else : CO6.Visible = False : CO6.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='O7'")
            If MyReader.Read Then
                CO7.Checked = True : CO7.Visible = True
            Else : CO7.Visible = False : CO7.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='O8'")
            If MyReader.Read Then
                CO8.Checked = True : CO8.Visible = True
            Else : CO8.Visible = False : CO8.Checked = False
            End If

            ' Pinning both limits to the size at load time locks the form. For example, a form
            ' loaded at 800x600 gets 800x600 as both its minimum and maximum, so the user cannot
            ' resize it.
            Me.MaximumSize = Me.Size
            Me.MinimumSize = Me.Size

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Shows a hand cursor over an image to signal that it can be clicked. MouseHover fires only
    ''' after the pointer rests on the control briefly, so the cursor changes after a short pause.
    ''' </summary>
    Private Sub PictureBox1_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles O1.MouseHover
        O1.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' Puts the normal cursor back when the pointer leaves. The same hover/leave pair repeats for
    ''' O2 through O8, whatever the handler names say.
    ''' </summary>
    Private Sub PictureBox1_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles O1.MouseLeave
        O1.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox2_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles O2.MouseHover
        O2.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox2_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles O2.MouseLeave
        O2.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox3_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles O3.MouseHover
        O3.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox3_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles O3.MouseLeave
        O3.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox7_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles O4.MouseHover
        O4.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox7_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles O4.MouseLeave
        O4.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox4_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles O5.MouseHover
        O5.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox4_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles O5.MouseLeave
        O5.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox8_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles O6.MouseHover
        O6.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox8_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles O6.MouseLeave
        O6.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox5_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles O7.MouseHover
        O7.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox5_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles O7.MouseLeave
        O7.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox6_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles O8.MouseHover
        O8.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox6_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles O8.MouseLeave
        O8.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Selects image O1 and shows its text. The other seven image handlers follow this same
    ''' sequence with their own names.
    ''' </summary>
    Public Sub P17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles O1.Click
        Try
            ' The update runs only on a change from unticked to ticked. Clicking an already
            ' selected image just shows its text again and does not write to the database.
            If CO1.Checked = False Then
                CO1.Checked = True
                CO1.Visible = True
                ' Sets the row to Yes by ChkBoxName, which Load then reads back by ImageName.
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CO1'")
            End If

            ' Gives the clicked image a 3D border and clears the border on the other seven, so at
            ' most one image looks highlighted at a time.
            O1.BorderStyle = BorderStyle.Fixed3D
            O2.BorderStyle = BorderStyle.None : O3.BorderStyle = BorderStyle.None : O4.BorderStyle = BorderStyle.None : O5.BorderStyle = BorderStyle.None : O6.BorderStyle = BorderStyle.None
            O7.BorderStyle = BorderStyle.None : O8.BorderStyle = BorderStyle.None
            ' Clears the display before the lookup. If no row matches 'O1', the heading and
            ' description stay blank instead of showing the previous image's text.
            lblHdng.Text = "" : RichTextBox1.Text = ""
            ' Reads the full row to get both language versions, Heading/Desc and HeadingH/DescH,
            ' from one query.
            executereader("Select * From PalmMaster Where ImageName = 'O1'")

            If MyReader.Read Then
                ' The language comes from the radio button on the PalmMaster form each time the
                ' image is clicked. Switching language there takes effect on the next image click,
                ' not on the text already shown.
                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish
                    RichTextBox1.Font = fntEnglish
                    ' In English, " :-" is appended to the heading. The Hindi branch shows
                    ' HeadingH as stored, with no suffix.
                    lblHdng.Text = MyReader.Item("Heading") & " :-"
                    RichTextBox1.Text = MyReader.Item("Desc")
                Else
                    ' Both the label and the text box switch to the Hindi font before the Hindi
                    ' text is assigned.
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
    ''' Same select-and-show sequence for O2: ticks and saves CO2 only if it was unticked,
    ''' highlights O2 alone, then loads the O2 row in the chosen language.
    ''' </summary>
    Public Sub P18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles O2.Click
        Try
            If CO2.Checked = False Then
                CO2.Checked = True
                CO2.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CO2'")
            End If

            O2.BorderStyle = BorderStyle.Fixed3D
            O1.BorderStyle = BorderStyle.None : O3.BorderStyle = BorderStyle.None : O4.BorderStyle = BorderStyle.None : O5.BorderStyle = BorderStyle.None : O6.BorderStyle = BorderStyle.None
            O7.BorderStyle = BorderStyle.None : O8.BorderStyle = BorderStyle.None
            lblHdng.Text = "" : RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'O2'")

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
    ''' Same sequence for O3 and CO3. The border list resets every image except O3.
    ''' </summary>
    Public Sub P19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles O3.Click
        Try
            If CO3.Checked = False Then
                CO3.Checked = True
                CO3.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CO3'")
            End If

            O3.BorderStyle = BorderStyle.Fixed3D
            O2.BorderStyle = BorderStyle.None : O1.BorderStyle = BorderStyle.None : O4.BorderStyle = BorderStyle.None : O5.BorderStyle = BorderStyle.None : O6.BorderStyle = BorderStyle.None
            O7.BorderStyle = BorderStyle.None : O8.BorderStyle = BorderStyle.None
            lblHdng.Text = "" : RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'O3'")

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
    ''' Same sequence for O4 and CO4, reading the row with ImageName 'O4'.
    ''' </summary>
    Public Sub P20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles O4.Click
        Try
            If CO4.Checked = False Then
                CO4.Checked = True
                CO4.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CO4'")
            End If

            O4.BorderStyle = BorderStyle.Fixed3D
            O2.BorderStyle = BorderStyle.None : O3.BorderStyle = BorderStyle.None : O1.BorderStyle = BorderStyle.None : O5.BorderStyle = BorderStyle.None : O6.BorderStyle = BorderStyle.None
            O7.BorderStyle = BorderStyle.None : O8.BorderStyle = BorderStyle.None
            lblHdng.Text = "" : RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'O4'")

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
    ''' Same sequence for O5 and CO5, reading the row with ImageName 'O5'.
    ''' </summary>
    Public Sub P21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles O5.Click
        Try
            If CO5.Checked = False Then
                CO5.Checked = True
                CO5.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CO5'")
            End If

            O5.BorderStyle = BorderStyle.Fixed3D
            O2.BorderStyle = BorderStyle.None : O3.BorderStyle = BorderStyle.None : O4.BorderStyle = BorderStyle.None : O1.BorderStyle = BorderStyle.None : O6.BorderStyle = BorderStyle.None
            O7.BorderStyle = BorderStyle.None : O8.BorderStyle = BorderStyle.None
            lblHdng.Text = "" : RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'O5'")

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
    ''' Same sequence for O6 and CO6, reading the row with ImageName 'O6'.
    ''' </summary>
    Public Sub P22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles O6.Click
        Try
            If CO6.Checked = False Then
                CO6.Checked = True
                CO6.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CO6'")
            End If

            O6.BorderStyle = BorderStyle.Fixed3D
            O2.BorderStyle = BorderStyle.None : O3.BorderStyle = BorderStyle.None : O4.BorderStyle = BorderStyle.None : O5.BorderStyle = BorderStyle.None : O1.BorderStyle = BorderStyle.None
            O7.BorderStyle = BorderStyle.None : O8.BorderStyle = BorderStyle.None
            lblHdng.Text = "" : RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'O6'")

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
    ''' Same sequence for O7 and CO7, reading the row with ImageName 'O7'.
    ''' </summary>
    Public Sub P23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles O7.Click
        Try
            If CO7.Checked = False Then
                CO7.Checked = True
                CO7.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CO7'")
            End If

            O7.BorderStyle = BorderStyle.Fixed3D
            O2.BorderStyle = BorderStyle.None : O3.BorderStyle = BorderStyle.None : O4.BorderStyle = BorderStyle.None : O5.BorderStyle = BorderStyle.None : O6.BorderStyle = BorderStyle.None
            O1.BorderStyle = BorderStyle.None : O8.BorderStyle = BorderStyle.None
            lblHdng.Text = "" : RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'O7'")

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
    ''' Same sequence for O8 and CO8. This is the last of the eight image handlers.
    ''' </summary>
    Public Sub P24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles O8.Click
        Try
            If CO8.Checked = False Then
                CO8.Checked = True
                CO8.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CO8'")
            End If

            O8.BorderStyle = BorderStyle.Fixed3D
            O2.BorderStyle = BorderStyle.None : O3.BorderStyle = BorderStyle.None : O4.BorderStyle = BorderStyle.None : O5.BorderStyle = BorderStyle.None : O6.BorderStyle = BorderStyle.None
            O7.BorderStyle = BorderStyle.None : O1.BorderStyle = BorderStyle.None
            lblHdng.Text = "" : RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'O8'")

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
    ''' Leaving through this button drops every selection on the page, unlike btnNxt and BtnPrv,
    ''' which keep the table as it is.
    ''' </summary>
    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        Try
            Dim answer As String
            ' MsgBox returns a MsgBoxResult, which is stored in a String and compared with vbYes
            ' and vbNo below.
            answer = MsgBox("If You Close This Page, All Selected Mount Of Venus Will Be Cancelled. Do You Wish To Exit This Page ?", MsgBoxStyle.YesNo)
            If answer = vbYes Then
                ' Resets every row whose ImageName begins with O, not just the eight shown here.
                ' Any other ImageName starting with O is set to No as well.
                executereader("update PalmMaster Set Stts=No Where ImageName like 'O%'")
                ' The form closes only after the reset, so reopening it runs Load against cleared
                ' rows and shows no checkboxes.
                Me.Close()
            ElseIf answer = vbNo Then
                ' Choosing No leaves the form open and the table unchanged.
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Unselects O1. By the time Click fires, the checkbox has already toggled itself, so Checked
    ''' is forced to False here whatever its state was.
    ''' </summary>
    Private Sub CH_L1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CO1.Click
        Try
            ' Hiding the checkbox keeps the rule from Load and the image handlers: only selected
            ' images show a checkbox.
            CO1.Visible = False : CO1.Checked = False
            ' Clears the heading and description even if they belong to a different image.
            ' Unticking CO1 while O3's text is shown blanks O3's text too, though O3's border
            ' stays.
            lblHdng.Text = "" : O1.BorderStyle = BorderStyle.None : RichTextBox1.Text = ""
            ' Writes No by ChkBoxName, mirroring the Yes written when O1 was clicked.
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CO1'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same unselect sequence for CO2: hides it, clears the shared text and O2's border, and sets
    ''' its row to No.
    ''' </summary>
    Private Sub CH_L2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CO2.Click
        Try
            CO2.Visible = False : CO2.Checked = False
            lblHdng.Text = "" : O2.BorderStyle = BorderStyle.None : RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CO2'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same unselect sequence for CO3 and image O3.
    ''' </summary>
    Private Sub CH_L3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CO3.Click
        Try
            CO3.Visible = False : CO3.Checked = False
            lblHdng.Text = "" : O3.BorderStyle = BorderStyle.None : RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CO3'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same unselect sequence for CO4 and image O4.
    ''' </summary>
    Private Sub CH_L4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CO4.Click
        Try
            CO4.Visible = False : CO4.Checked = False
            lblHdng.Text = "" : O4.BorderStyle = BorderStyle.None : RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CO4'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same unselect sequence for CO5 and image O5.
    ''' </summary>
    Private Sub CH_L5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CO5.Click
        Try
            CO5.Visible = False : CO5.Checked = False
            lblHdng.Text = "" : O5.BorderStyle = BorderStyle.None : RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CO5'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same unselect sequence for CO6 and image O6.
    ''' </summary>
    Private Sub CH_L6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CO6.Click
        Try
            CO6.Visible = False : CO6.Checked = False
            lblHdng.Text = "" : O6.BorderStyle = BorderStyle.None : RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CO6'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same unselect sequence for CO7 and image O7.
    ''' </summary>
    Private Sub CH_L7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CO7.Click
        Try
            CO7.Visible = False : CO7.Checked = False
            lblHdng.Text = "" : O7.BorderStyle = BorderStyle.None : RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CO7'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same unselect sequence for CO8 and image O8. After this runs, clicking O8 again is the only
    ''' way to select it on this page.
    ''' </summary>
    Private Sub CH_L8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CO8.Click
        Try
            CO8.Visible = False : CO8.Checked = False
            lblHdng.Text = "" : O8.BorderStyle = BorderStyle.None : RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CO8'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
