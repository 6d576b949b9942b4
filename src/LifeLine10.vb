''' <summary>
''' Shows eight pictures (P73 to P80), each paired with a tick (C73 to C80), and keeps the ticks in
''' step with the Stts column of the PalmMaster table. On load, every tick is shown and checked only
''' if its row already has Stts = Yes. Clicking a picture sets that row's Stts to Yes, marks the
''' picture with a 3D border and fills the heading label and text box from that row, in English or
''' Hindi. Clicking a tick reverses this for its own row. The buttons move to LifeLine9 or
''' LifeLine11 inside the PalmMaster MDI parent, or close the form after resetting Stts for rows
''' whose ImageName begins with P.
''' </summary>
Public Class LifeLine10

    ''' <summary>
    ''' Goes back a page by opening LifeLine9 as a child of PalmMaster and then closing this form,
    ''' leaving every Stts value as it is.
    ''' </summary>
    Private Sub BtnPrv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrv.Click
        Try
            ' The parent is set before Show so the previous page opens inside the MDI frame rather
            ' than as a separate top-level window.
            LifeLine9.MdiParent = PalmMaster
            LifeLine9.Show()
            LifeLine9.Focus()
            ' Closing comes last, so if showing LifeLine9 throws, this form stays open and only
            ' the message appears.
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Goes forward a page in the same way, with LifeLine11 as the target; the Stts rows ticked
    ''' here are kept, unlike with BtnClose.
    ''' </summary>
    Private Sub btnNxt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNxt.Click
        Try
            LifeLine11.MdiParent = PalmMaster
            LifeLine11.Show()
            LifeLine11.Focus()
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Runs on MyBase.Load. Rebuilds the ticks from the table so that a tick is
    ''' visible exactly when it is checked, which the tick click handlers rely on.
    ''' </summary>
    Private Sub LifeLine10_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Each of the eight blocks below has the same shape, so a ninth picture would need another
        ' block here, plus its own click and hover handlers.
        Try
            ' Only whether a row comes back matters; the ID value itself is never read. Each check
            ' reads MyReader right after the call, so the result depends on executereader leaving
            ' this query's reader in MyReader.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='P73'")
            ' For example, if the P73 row has Stts = Yes, Read returns True and C73 shows checked.
            ' If there is no such row, or Stts is not Yes, C73 is hidden and unchecked.
            If MyReader.Read = True Then
                C73.Checked = True
                C73.Visible = True
            Else
                C73.Visible = False
                C73.Checked = False
            End If

            ' Same check as for P73, keyed on the ImageName P74. The later blocks repeat it for
            ' P75 to P80, and each sets only its own tick.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='P74'")
            If MyReader.Read = True Then
                C74.Checked = True
                C74.Visible = True
            Else
                C74.Visible = False
                C74.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='P75'")
            If MyReader.Read = True Then
                C75.Checked = True
                C75.Visible = True
            Else
                C75.Visible = False
                C75.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='P76'")
            If MyReader.Read = True Then
                C76.Checked = True
                C76.Visible = True
            Else
                C76.Visible = False
                C76.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='P77'")
            If MyReader.Read = True Then
                C77.Checked = True
                C77.Visible = True
            Else
                C77.Visible = False
                C77.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='P78'")
            If MyReader.Read = True Then
                C78.Checked = True
                C78.Visible = True
            Else
                C78.Visible = False
                C78.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='P79'")
            If MyReader.Read = True Then
                C79.Checked = True
                C79.Visible = True
            Else
                C79.Visible = False
                C79.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='P80'")
            If MyReader.Read = True Then
                C80.Checked = True
                C80.Visible = True
            Else
                C80.Visible = False
                C80.Checked = False
            End If
            ' Setting both limits to the current size stops the user from resizing the form.
            ' Because this comes after the queries, a failure in any query jumps to the catch and
            ' leaves the form resizable.
            Me.MaximumSize = Me.Size
            Me.MinimumSize = Me.Size

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Despite the name, this handles P73 through its Handles clause. A hand cursor while over a
    ''' picture shows it can be clicked, and the matching MouseLeave puts the default cursor back.
    ''' </summary>
    Private Sub PictureBox1_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles P73.MouseHover
        P73.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles P73.MouseLeave
        P73.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox2_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles P74.MouseHover
        P74.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles P74.MouseLeave
        P74.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox3_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles P75.MouseHover
        P75.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles P75.MouseLeave
        P75.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' The PictureBox numbers in these handler names do not follow the P numbers; the Handles
    ''' clause decides which picture each one serves.
    ''' </summary>
    Private Sub PictureBox7_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles P76.MouseHover
        P76.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox7_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles P76.MouseLeave
        P76.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox4_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles P77.MouseHover
        P77.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles P77.MouseLeave
        P77.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox8_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles P78.MouseHover
        P78.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox8_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles P78.MouseLeave
        P78.Cursor = Cursors.Default
    End Sub


    Private Sub PictureBox5_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles P79.MouseHover
        P79.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox5_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles P79.MouseLeave
        P79.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox6_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles P80.MouseHover
        P80.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox6_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles P80.MouseLeave
        P80.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Handles P73 (not P17), as its Handles clause shows. It ticks the picture's row, highlights
    ''' the picture and shows that row's heading and description.
    ''' </summary>
    Public Sub P17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P73.Click
        Try
            'Logic Added for Auto add in table 
            If C73.Checked = False Then
                ' The tick is only changed when unchecked, so clicking an already ticked picture
                ' skips the update and just shows its text again.
                C73.Checked = True
                C73.Visible = True
                ' The update is keyed on ChkBoxName while Load reads by ImageName. The tick comes
                ' back on the next load only if the row with ChkBoxName C73 is also the row with
                ' ImageName P73.
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'C73'")
            End If

            ' Setting one picture to Fixed3D and the other seven to None leaves at most one
            ' picture marked as the current choice.
            P73.BorderStyle = BorderStyle.Fixed3D
            P74.BorderStyle = BorderStyle.None
            P75.BorderStyle = BorderStyle.None
            P76.BorderStyle = BorderStyle.None
            P77.BorderStyle = BorderStyle.None
            P78.BorderStyle = BorderStyle.None
            P79.BorderStyle = BorderStyle.None
            P80.BorderStyle = BorderStyle.None
            ' Clearing first means that if no row matches below, the panel is left empty instead
            ' of still showing the text of the last picture.
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            ' Only the first matching row is read. Stts is not filtered here, though the tick
            ' above has just been set.
            executereader("Select * From PalmMaster Where ImageName = 'P73'")
            If MyReader.Read = True Then
                ' The language is read from the rbEnglish radio button on the PalmMaster form at
                ' click time, so changing it there only takes effect on the next picture click.
                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish
                    RichTextBox1.Font = fntEnglish
                    ' Only the English heading gets the " :-" suffix; for example, a Heading of
                    ' "Life Line" shows as "Life Line :-".
                    lblHdng.Text = MyReader.Item("Heading") & " :-"
                    RichTextBox1.Text = MyReader.Item("Desc")
                Else
                    ' The Hindi columns HeadingH and DescH are shown in fntHindi, and the heading
                    ' has no suffix.
                    lblHdng.Font = fntHindi
                    RichTextBox1.Font = fntHindi
                    lblHdng.Text = MyReader.Item("HeadingH")
                    RichTextBox1.Text = MyReader.Item("DescH")
                End If

            End If
        Catch ex As Exception
            ' Any failure, whether in the update, the select or reading a column, ends up here as
            ' a message box. Steps already done, such as the tick and border, are not undone.
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Handles P74. It follows the same steps as the P73 handler, using C74 and the P74 row.
    ''' </summary>
    Public Sub P18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P74.Click
        Try
            'Logic Added for Auto add in table 
            If C74.Checked = False Then
                C74.Checked = True
                C74.Visible = True
                ' As with C73, this relies on the row with ChkBoxName C74 being the same row Load
                ' finds by ImageName P74.
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'C74'")
            End If

            ' P74 gets the border and all the other pictures, including P73, are reset, so a
            ' choice made earlier on a different picture loses its mark.
            P74.BorderStyle = BorderStyle.Fixed3D
            P73.BorderStyle = BorderStyle.None
            P75.BorderStyle = BorderStyle.None
            P76.BorderStyle = BorderStyle.None
            P77.BorderStyle = BorderStyle.None
            P78.BorderStyle = BorderStyle.None
            P79.BorderStyle = BorderStyle.None
            P80.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'P74'")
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
    ''' Handles P75 and repeats the P73 pattern for C75 and the P75 row.
    ''' </summary>
    Public Sub P19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P75.Click
        Try
            'Logic Added for Auto add in table 
            If C75.Checked = False Then
                C75.Checked = True
                C75.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'C75'")
            End If

            ' Only the order of the border lines differs from the other handlers; the outcome is
            ' still one marked picture.
            P75.BorderStyle = BorderStyle.Fixed3D
            P74.BorderStyle = BorderStyle.None
            P73.BorderStyle = BorderStyle.None
            P76.BorderStyle = BorderStyle.None
            P77.BorderStyle = BorderStyle.None
            P78.BorderStyle = BorderStyle.None
            P79.BorderStyle = BorderStyle.None
            P80.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'P75'")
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
    ''' Handles P76 and repeats the P73 pattern for C76 and the P76 row.
    ''' </summary>
    Public Sub P20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P76.Click
        Try
            'Logic Added for Auto add in table 
            If C76.Checked = False Then
                C76.Checked = True
                C76.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'C76'")
            End If

            P76.BorderStyle = BorderStyle.Fixed3D
            P74.BorderStyle = BorderStyle.None
            P75.BorderStyle = BorderStyle.None
            P73.BorderStyle = BorderStyle.None
            P77.BorderStyle = BorderStyle.None
            P78.BorderStyle = BorderStyle.None
            P79.BorderStyle = BorderStyle.None
            P80.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            ' The text shown depends only on the ImageName; it is read again on every click, so
            ' edits to the table appear without reopening the form.
            executereader("Select * From PalmMaster Where ImageName = 'P76'")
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
    ''' Handles P77 and repeats the P73 pattern for C77 and the P77 row.
    ''' </summary>
    Public Sub P21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P77.Click
        Try
            'Logic Added for Auto add in table 
            If C77.Checked = False Then
                C77.Checked = True
                C77.Visible = True
                ' If this update throws, C77 has already been ticked on screen, so the form and
                ' the table disagree until the next load rebuilds the tick.
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'C77'")
            End If

            P77.BorderStyle = BorderStyle.Fixed3D
            P74.BorderStyle = BorderStyle.None
            P75.BorderStyle = BorderStyle.None
            P76.BorderStyle = BorderStyle.None
            P73.BorderStyle = BorderStyle.None
            P78.BorderStyle = BorderStyle.None
            P79.BorderStyle = BorderStyle.None
            P80.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'P77'")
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
    ''' Handles P78 and repeats the P73 pattern for C78 and the P78 row.
    ''' </summary>
    Public Sub P22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P78.Click
        Try
            'Logic Added for Auto add in table 
            If C78.Checked = False Then
                C78.Checked = True
                C78.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'C78'")
            End If

            P78.BorderStyle = BorderStyle.Fixed3D
            P74.BorderStyle = BorderStyle.None
            P75.BorderStyle = BorderStyle.None
            P76.BorderStyle = BorderStyle.None
            P77.BorderStyle = BorderStyle.None
            P73.BorderStyle = BorderStyle.None
            P79.BorderStyle = BorderStyle.None
            P80.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'P78'")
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
    ''' Handles P79 and repeats the P73 pattern for C79 and the P79 row.
    ''' </summary>
    Public Sub P23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P79.Click
        Try
            'Logic Added for Auto add in table 
            If C79.Checked = False Then
                C79.Checked = True
                C79.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'C79'")
            End If

            P79.BorderStyle = BorderStyle.Fixed3D
            P74.BorderStyle = BorderStyle.None
            P75.BorderStyle = BorderStyle.None
            P76.BorderStyle = BorderStyle.None
            P77.BorderStyle = BorderStyle.None
            P78.BorderStyle = BorderStyle.None
            P73.BorderStyle = BorderStyle.None
            P80.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'P79'")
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
    ''' Handles P80 and repeats the P73 pattern for C80 and the P80 row.
    ''' </summary>
    Public Sub P24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P80.Click
        Try
            'Logic Added for Auto add in table 
            If C80.Checked = False Then
                C80.Checked = True
                C80.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'C80'")
            End If

            P80.BorderStyle = BorderStyle.Fixed3D
            P74.BorderStyle = BorderStyle.None
            P75.BorderStyle = BorderStyle.None
            P76.BorderStyle = BorderStyle.None
            P77.BorderStyle = BorderStyle.None
            P78.BorderStyle = BorderStyle.None
            P79.BorderStyle = BorderStyle.None
            P73.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            ' A missing P80 row leaves the panel blank but keeps the tick and border set above.
            executereader("Select * From PalmMaster Where ImageName = 'P80'")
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
    ''' Closes this page only after the user confirms. A Yes answer first clears Stts, so any ticks
    ''' chosen here do not survive.
    ''' </summary>
    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        Try
            Dim answer As String
            ' The YesNo result is stored in a String and then compared with vbYes and vbNo.
            answer = MsgBox("If You Close This Page, All Selected Life Lines Will Be Cancelled. Do You Wish To Exit This Page ?", MsgBoxStyle.YesNo)
            If answer = vbYes Then
                ' The LIKE 'P%' pattern matches every row whose ImageName begins with P, not only
                ' P73 to P80, so ticks set on other pages are reset as well.
                executereader("update PalmMaster Set Stts=No Where ImageName like 'P%'")
                ' The form closes only after the reset. If the update throws, the catch shows the
                ' error and the form stays open.
                Me.Close()
            ElseIf answer = vbNo Then
                ' On No, nothing is changed and the page stays open.
                Exit Sub
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Clicking a visible tick undoes its picture's selection. It is the reverse of the P73 click
    ''' handler and affects only the C73 row.
    ''' </summary>
    Private Sub C73_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C73.Click
        Try
            ' Hiding the tick as well keeps the Load rule that a tick is visible only when
            ' checked. To tick it again, the user clicks picture P73.
            C73.Visible = False
            C73.Checked = False
            ' The heading and text are cleared even when they belong to another picture, because
            ' this one panel is shared by all eight pictures.
            lblHdng.Text = ""
            P73.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            ' The table is changed after the screen. If this update fails, the tick is already
            ' gone on screen, but the row keeps Stts = Yes and the tick returns on the next load.
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'C73'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same reversal for C74: it hides and unchecks the tick, removes P74's border, clears the
    ''' panel and sets Stts = No for the C74 row.
    ''' </summary>
    Private Sub C74_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C74.Click
        Try
            C74.Visible = False
            C74.Checked = False
            lblHdng.Text = ""
            P74.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'C74'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same reversal for C75 and picture P75.
    ''' </summary>
    Private Sub C75_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C75.Click
        Try
            C75.Visible = False
            C75.Checked = False
            lblHdng.Text = ""
            P75.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'C75'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same reversal for C76 and picture P76.
    ''' </summary>
    Private Sub C76_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C76.Click
        Try
            C76.Visible = False
            C76.Checked = False
            lblHdng.Text = ""
            P76.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'C76'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same reversal for C77 and picture P77.
    ''' </summary>
    Private Sub C77_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C77.Click
        Try
            C77.Visible = False
            C77.Checked = False
            lblHdng.Text = ""
            P77.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'C77'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same reversal for C78 and picture P78.
    ''' </summary>
    Private Sub C78_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C78.Click
        Try
            C78.Visible = False
            C78.Checked = False
            lblHdng.Text = ""
            P78.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'C78'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same reversal for C79 and picture P79.
    ''' </summary>
    Private Sub C79_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C79.Click
        Try
            C79.Visible = False
            C79.Checked = False
            lblHdng.Text = ""
            P79.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'C79'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same reversal for C80 and picture P80.
    ''' </summary>
    Private Sub C80_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C80.Click
        Try
            C80.Visible = False
            C80.Checked = False
            lblHdng.Text = ""
            P80.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            ' As with the other ticks, the row is found by ChkBoxName while Load reads by
            ' ImageName P80, so both must point at the same row.
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'C80'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
