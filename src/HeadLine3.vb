' Lets the user pick headings from eight picture boxes, H17 to H24, each paired with a checkbox,
' CH17 to CH24. The picked state lives in the Stts column of the PalmMaster table. On load, each
' checkbox is shown and ticked only when its row already has Stts = Yes. Clicking a picture marks
' its row picked, gives it the only raised border, and shows the row's heading and description in
' English or Hindi, following the rbEnglish button on the PalmMaster parent form. Clicking a shown
' checkbox unpicks it, and the Prev, Next and Close buttons move between the HeadLine forms or
' clear the picks in bulk.
Imports System.Data.OleDb

Public Class HeadLine3
    ''' <summary>
    ''' Opens HeadLine2 as an MDI child of PalmMaster, then closes this form. The next form is shown
    ''' before Me.Close so there is no moment with neither form open. Picks saved in the table are
    ''' left as they are, unlike BtnClose, so they show again when this page is reloaded.
    ''' </summary>
    Private Sub BtnPrv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrv.Click
        Try
            HeadLine2.MdiParent = PalmMaster
            HeadLine2.Show()
            HeadLine2.Focus()
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Forward counterpart of BtnPrv_Click. It shows HeadLine4 inside PalmMaster and keeps every
    ''' saved pick.
    ''' </summary>
    Private Sub btnNxt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNxt.Click
        Try
            HeadLine4.MdiParent = PalmMaster
            HeadLine4.Show()
            HeadLine4.Focus()
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the checkboxes from the database so that picks made earlier, on this form or before
    ''' it was reopened, are shown again. Each picture's row is found by ImageName, and the result
    ''' is read through the shared MyReader after each executereader call.
    ''' </summary>
    Private Sub HeadLine3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' A matching row means the heading is picked. For example, if the H17 row has Stts =
            ' Yes, Read returns True and CH17 is shown ticked. With no such row, or with Stts =
            ' No, CH17 is hidden, so a visible checkbox always means picked.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='H17'")
            If MyReader.Read = True Then
                CH17.Checked = True
                CH17.Visible = True
            Else
                CH17.Visible = False
                CH17.Checked = False
            End If

            ' The same check repeats for H18 to H24. Each executereader call replaces the result
            ' in MyReader, so every Read must come right after its own query.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='H18'")
            If MyReader.Read = True Then
                CH18.Checked = True
                CH18.Visible = True
            Else
                CH18.Visible = False
                CH18.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='H19'")
            If MyReader.Read = True Then
                CH19.Checked = True
                CH19.Visible = True
            Else
                CH19.Visible = False
                CH19.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='H20'")
            If MyReader.Read = True Then
                CH20.Checked = True
                CH20.Visible = True
            Else
                CH20.Visible = False
                CH20.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='H21'")
            If MyReader.Read = True Then
                CH21.Checked = True
                CH21.Visible = True
            Else
                CH21.Visible = False
                CH21.Checked = False
            End If

            ' Visibility and Checked are always set together, in both branches. The CH click
            ' handlers depend on this, because a checkbox can only be clicked while it is visible
            ' and picked.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='H22'")
            If MyReader.Read = True Then
                CH22.Checked = True
                CH22.Visible = True
            Else
                CH22.Visible = False
                CH22.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='H23'")
            If MyReader.Read = True Then
                CH23.Checked = True
                CH23.Visible = True
            Else
                CH23.Visible = False
                CH23.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='H24'")
            If MyReader.Read = True Then
                CH24.Checked = True
                CH24.Visible = True
            Else
                CH24.Visible = False
                CH24.Checked = False
            End If
            ' Setting the maximum and minimum size to the current size locks the form at its
            ' designed size. Both lines sit after all eight queries, so if any query throws, they
            ' are skipped and the form stays resizable.
            Me.MaximumSize = Me.Size
            Me.MinimumSize = Me.Size
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The hover and leave handlers give each clickable picture a hand cursor and restore the
    ''' default when the mouse leaves. The link to each picture comes from the Handles clause, not
    ''' from the method name.
    ''' </summary>
    Private Sub PictureBox1_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles H17.MouseHover
        Me.H17.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' Puts back the default cursor for H17 once the pointer leaves it.
    ''' </summary>
    Private Sub PictureBox1_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles H17.MouseLeave
        Me.H17.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox2_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles H18.MouseHover
        Me.H18.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox2_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles H18.MouseLeave
        Me.H18.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox3_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles H19.MouseHover
        Me.H19.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox3_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles H19.MouseLeave
        Me.H19.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' The PictureBox numbers in these names do not follow the H numbers. For example, PictureBox7
    ''' handles H20 and PictureBox4 handles H21. To change which picture a handler serves, edit its
    ''' Handles clause.
    ''' </summary>
    Private Sub PictureBox7_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles H20.MouseHover
        Me.H20.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox7_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles H20.MouseLeave
        Me.H20.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox4_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles H21.MouseHover
        Me.H21.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox4_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles H21.MouseLeave
        Me.H21.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox8_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles H22.MouseHover
        Me.H22.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox8_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles H22.MouseLeave
        Me.H22.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox5_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles H23.MouseHover
        Me.H23.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox5_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles H23.MouseLeave
        Me.H23.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox6_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles H24.MouseHover
        Me.H24.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox6_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles H24.MouseLeave
        Me.H24.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Picks the H17 heading and shows its text. The same steps, in the same order, repeat in
    ''' P18_Click to P24_Click, each using its own picture, checkbox and ImageName.
    ''' </summary>
    Public Sub P17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles H17.Click
        Try
            ' The database is written only when the checkbox was not already ticked, so clicking
            ' an already picked picture again just redisplays its text. The update finds the row
            ' by ChkBoxName, while Load and the read below find it by ImageName. Both keys must
            ' point to the same row, or a pick will not survive a reload.
            If CH17.Checked = False Then
                CH17.Checked = True
                CH17.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CH17'")
            End If
            ' Only the clicked picture gets the Fixed3D border and the other seven are reset, so
            ' exactly one picture looks selected. Each handler lists the other seven in its own
            ' order.
            H17.BorderStyle = BorderStyle.Fixed3D
            H18.BorderStyle = BorderStyle.None
            H19.BorderStyle = BorderStyle.None
            H20.BorderStyle = BorderStyle.None
            H21.BorderStyle = BorderStyle.None
            H22.BorderStyle = BorderStyle.None
            H23.BorderStyle = BorderStyle.None
            H24.BorderStyle = BorderStyle.None
            ' Clearing first means that if no row matches ImageName, the panel stays empty instead
            ' of showing the previous picture's text.
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'H17'")
            If MyReader.Read = True Then
                ' The language is read from the parent form's radio button at click time, so
                ' switching it changes only the text shown by later clicks. The English heading
                ' gets " :-" appended, so a heading X shows as "X :-". The Hindi heading from
                ' HeadingH is shown unchanged.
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
    ''' Same as P17_Click, but for H18 and CH18.
    ''' </summary>
    Public Sub P18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles H18.Click
        Try
            If CH18.Checked = False Then
                CH18.Checked = True
                CH18.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CH18'")
            End If
            H18.BorderStyle = BorderStyle.Fixed3D
            H17.BorderStyle = BorderStyle.None
            H19.BorderStyle = BorderStyle.None
            H20.BorderStyle = BorderStyle.None
            H21.BorderStyle = BorderStyle.None
            H22.BorderStyle = BorderStyle.None
            H23.BorderStyle = BorderStyle.None
            H24.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            ' The text comes from the H18 row found by ImageName, not from the ChkBoxName used by
            ' the update above.
            executereader("Select * From PalmMaster Where ImageName = 'H18'")
            If MyReader.Read = True Then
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
    ''' Same as P17_Click, but for H19 and CH19.
    ''' </summary>
    Public Sub P19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles H19.Click

        Try
            If CH19.Checked = False Then
                CH19.Checked = True
                CH19.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CH19'")
            End If
            H19.BorderStyle = BorderStyle.Fixed3D
            H18.BorderStyle = BorderStyle.None
            H17.BorderStyle = BorderStyle.None
            H20.BorderStyle = BorderStyle.None
            H21.BorderStyle = BorderStyle.None
            H22.BorderStyle = BorderStyle.None
            H23.BorderStyle = BorderStyle.None
            H24.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'H19'")
            If MyReader.Read = True Then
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
    ''' Same as P17_Click, but for H20 and CH20.
    ''' </summary>
    Public Sub P20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles H20.Click
        Try
            If CH20.Checked = False Then
                CH20.Checked = True
                CH20.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CH20'")
            End If
            H20.BorderStyle = BorderStyle.Fixed3D
            H18.BorderStyle = BorderStyle.None
            H19.BorderStyle = BorderStyle.None
            H17.BorderStyle = BorderStyle.None
            H21.BorderStyle = BorderStyle.None
            H22.BorderStyle = BorderStyle.None
            H23.BorderStyle = BorderStyle.None
            H24.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'H20'")
            If MyReader.Read = True Then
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
    ''' Same as P17_Click, but for H21 and CH21.
    ''' </summary>
    Public Sub P21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles H21.Click
        Try
            If CH21.Checked = False Then
                CH21.Checked = True
                CH21.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CH21'")
            End If
            H21.BorderStyle = BorderStyle.Fixed3D
            H18.BorderStyle = BorderStyle.None
            H19.BorderStyle = BorderStyle.None
            H20.BorderStyle = BorderStyle.None
            H17.BorderStyle = BorderStyle.None
            H22.BorderStyle = BorderStyle.None
            H23.BorderStyle = BorderStyle.None
            H24.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'H21'")
            If MyReader.Read = True Then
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
    ''' Same as P17_Click, but for H22 and CH22.
    ''' </summary>
    Public Sub P22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles H22.Click
        Try
            If CH22.Checked = False Then
                CH22.Checked = True
                CH22.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CH22'")
            End If
            H22.BorderStyle = BorderStyle.Fixed3D
            H18.BorderStyle = BorderStyle.None
            H19.BorderStyle = BorderStyle.None
            H20.BorderStyle = BorderStyle.None
            H21.BorderStyle = BorderStyle.None
            H17.BorderStyle = BorderStyle.None
            H23.BorderStyle = BorderStyle.None
            H24.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'H22'")
            If MyReader.Read = True Then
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
    ''' Same as P17_Click, but for H23 and CH23.
    ''' </summary>
    Public Sub P23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles H23.Click
        Try
            If CH23.Checked = False Then
                CH23.Checked = True
                CH23.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CH23'")
            End If
            H23.BorderStyle = BorderStyle.Fixed3D
            H18.BorderStyle = BorderStyle.None
            H19.BorderStyle = BorderStyle.None
            H20.BorderStyle = BorderStyle.None
            H21.BorderStyle = BorderStyle.None
            H22.BorderStyle = BorderStyle.None
            H17.BorderStyle = BorderStyle.None
            H24.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'H23'")
            If MyReader.Read = True Then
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
    ''' Same as P17_Click, but for H24 and CH24.
    ''' </summary>
    Public Sub P24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles H24.Click
        Try
            If CH24.Checked = False Then
                CH24.Checked = True
                CH24.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CH24'")
            End If
            H24.BorderStyle = BorderStyle.Fixed3D
            H18.BorderStyle = BorderStyle.None
            H19.BorderStyle = BorderStyle.None
            H20.BorderStyle = BorderStyle.None
            H21.BorderStyle = BorderStyle.None
            H22.BorderStyle = BorderStyle.None
            H23.BorderStyle = BorderStyle.None
            H17.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            ' The English branch uses the Heading and Desc columns and the Hindi branch uses
            ' HeadingH and DescH. The row needs all four for both languages to work.
            executereader("Select * From PalmMaster Where ImageName = 'H24'")
            If MyReader.Read = True Then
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
    ''' Asks for confirmation, and on Yes clears the picks and closes the form. The MsgBox result is
    ''' compared against vbYes and vbNo, and nothing changes unless Yes is chosen.
    ''' </summary>
    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        Try
            Dim answer As String
            answer = MsgBox("If You Close This Page, All Selected Head Lines Will Be Cancelled. Do You Wish To Exit This Page ?", vbYesNo)
            If answer = vbYes Then
                ' The bulk reset matches an id range rather than naming this page's image names.
                ' It sets Stts to No for every row whose ImageName starts with H and whose id is
                ' from 84 through 130, since both bounds are exclusive. It therefore covers more
                ' rows than the eight handled on this form.
                executereader("update PalmMaster Set Stts=No Where ImageName like 'H%'and id>83 and id<131")
                Me.Close()
            ElseIf answer = vbNo Then
                ' On No the form stays open and the saved picks are untouched.
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Unpicks H17. The checkbox is only visible while ticked, so clicking it is how a pick is
    ''' undone. It hides the box, removes H17's raised border and sets Stts to No by ChkBoxName, so
    ''' the next load keeps it hidden.
    ''' </summary>
    Private Sub CH17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CH17.Click
        Try
            CH17.Visible = False
            CH17.Checked = False
            ' The heading and description are cleared whichever picture's text is currently shown.
            lblHdng.Text = ""
            H17.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            ' Module1.executereader is the same routine the rest of the form calls without the
            ' module prefix.
            Module1.executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CH17'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same as CH17_Click, but for CH18 and H18.
    ''' </summary>
    Private Sub CH18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CH18.Click
        Try
            CH18.Visible = False
            CH18.Checked = False
            lblHdng.Text = ""
            H18.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            Module1.executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CH18'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same as CH17_Click, but for CH19 and H19.
    ''' </summary>
    Private Sub CH19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CH19.Click
        Try
            CH19.Visible = False
            CH19.Checked = False
            lblHdng.Text = ""
            H19.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            Module1.executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CH19'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same as CH17_Click, but for CH20 and H20.
    ''' </summary>
    Private Sub CH20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CH20.Click
        Try
            CH20.Visible = False
            CH20.Checked = False
            lblHdng.Text = ""
            H20.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            Module1.executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CH20'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same as CH17_Click, but for CH21 and H21.
    ''' </summary>
    Private Sub CH21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CH21.Click
        Try
            CH21.Visible = False
            CH21.Checked = False
            lblHdng.Text = ""
            H21.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            Module1.executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CH21'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same as CH17_Click, but for CH22 and H22.
    ''' </summary>
    Private Sub CH22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CH22.Click
        Try
            CH22.Visible = False
            CH22.Checked = False
            lblHdng.Text = ""
            H22.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            Module1.executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CH22'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same as CH17_Click, but for CH23 and H23.
    ''' </summary>
    Private Sub CH23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CH23.Click
        Try
            CH23.Visible = False
            CH23.Checked = False
            lblHdng.Text = ""
            H23.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            Module1.executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CH23'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same as CH17_Click, but for CH24 and H24. If the update throws, the checkbox is already
    ''' hidden, but the row keeps Stts = Yes and the box shows again on the next load.
    ''' </summary>
    Private Sub CH24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CH24.Click
        Try
            CH24.Visible = False
            CH24.Checked = False
            lblHdng.Text = ""
            H24.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            Module1.executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CH24'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
