''' <summary>
''' Lets the user mark any of eight pictures, HsL1 to HsL8, and stores each mark in the Stts column
''' of the PalmMaster table, with check boxes CHsL1 to CHsL8 showing the stored state. On load a box
''' is shown and checked only when its picture's row has Stts Yes, so marks survive reopening the
''' page. Clicking a picture stores its mark, outlines it alone and shows its row's heading and
''' description in the language chosen on the PalmMaster form. Clicking a visible box clears that
''' mark, and Close clears them all after asking. Every database step goes through executereader and
''' its MyReader result.
''' </summary>
Public Class Head_s_Life1

    ''' <summary>
    ''' Opens Head_Life2 inside the PalmMaster window and gives it focus, while this page stays
    ''' open. The default form instance is used, so a page that is already open is brought forward
    ''' rather than created again.
    ''' </summary>
    Private Sub BtnPrv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrv.Click
        Try
            ' Setting MdiParent before Show makes the page appear inside PalmMaster from its first
            ' showing.
            Head_Life2.MdiParent = PalmMaster
            Head_Life2.Show()
            Head_Life2.Focus()
        Catch ex As Exception
            ' Any failure is only reported to the user; nothing done before it is undone.
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Moves on to Head_s_Life2: the next page is shown first and this one then closes. Closing
    ''' here leaves the Stts column as it is, unlike BtnClose, so the marks made on this page stay
    ''' stored.
    ''' </summary>
    Private Sub btnNxt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNxt.Click
        Try
            Head_s_Life2.MdiParent = PalmMaster
            Head_s_Life2.Show()
            Head_s_Life2.Focus()
            ' If an earlier step throws, the catch skips this Close and the page stays open.
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Restores each box from the table with one query per picture, each asking for a row whose
    ''' ImageName matches and whose Stts is Yes. A row found shows and checks the box; none found
    ''' hides and clears it, so a box is visible exactly when it is checked.
    ''' </summary>
    Private Sub Head_s_Life1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' MyReader is read right after each executereader call, so every test relies on that
            ' call leaving the new query's rows in MyReader. Example: if only the HsL3 row has
            ' Stts Yes, only CHsL3 ends up visible.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='HsL1'")
            If MyReader.Read Then
                ' Setting Checked in code raises CheckedChanged but not Click, so CHsL1_Click,
                ' which clears the mark, does not run here.
                CHsL1.Checked = True
                CHsL1.Visible = True
            Else
                CHsL1.Visible = False
                CHsL1.Checked = False
            End If


            ' The same test is repeated for each picture from HsL2 to HsL8; the blocks differ only
            ' in the picture name and its box.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='HsL2'")
            If MyReader.Read Then
                CHsL2.Checked = True
                CHsL2.Visible = True
            Else
                CHsL2.Visible = False
                CHsL2.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='HsL3'")
            If MyReader.Read Then
                CHsL3.Checked = True
                CHsL3.Visible = True
            Else
                CHsL3.Visible = False
                CHsL3.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='HsL4'")
            If MyReader.Read Then
                CHsL4.Checked = True
                CHsL4.Visible = True
            Else
                CHsL4.Visible = False
                CHsL4.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='HsL5'")
            If MyReader.Read Then
                CHsL5.Checked = True
                CHsL5.Visible = True
            Else
                CHsL5.Visible = False
                CHsL5.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='HsL6'")
            If MyReader.Read Then
                CHsL6.Checked = True
                CHsL6.Visible = True
            Else
                CHsL6.Visible = False
                CHsL6.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='HsL7'")
            If MyReader.Read Then
                CHsL7.Checked = True
                CHsL7.Visible = True
            Else
                CHsL7.Visible = False
                CHsL7.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='HsL8'")
            If MyReader.Read Then
                CHsL8.Checked = True
                CHsL8.Visible = True
            Else
                CHsL8.Visible = False
                CHsL8.Checked = False
            End If

            ' Pins both the largest and the smallest allowed size to the size at load, so the user
            ' cannot resize the page. If a query above throws, these lines are skipped and the
            ' page stays resizable.
            Me.MaximumSize = Me.Size
            Me.MinimumSize = Me.Size
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Shows a hand cursor while the pointer rests on a picture, as a sign that it can be clicked;
    ''' the matching MouseLeave handler restores the default cursor.
    ''' </summary>
    Private Sub PictureBox1_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles HsL1.MouseHover
        HsL1.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles HsL1.MouseLeave
        HsL1.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox2_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles HsL2.MouseHover
        HsL2.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles HsL2.MouseLeave
        HsL2.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox3_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles HsL3.MouseHover
        HsL3.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles HsL3.MouseLeave
        HsL3.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' The handler names do not follow the picture numbers, since PictureBox7 serves HsL4; the
    ''' Handles clause alone decides which picture each handler serves.
    ''' </summary>
    Private Sub PictureBox7_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles HsL4.MouseHover
        HsL4.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox7_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles HsL4.MouseLeave
        HsL4.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox4_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles HsL5.MouseHover
        HsL5.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles HsL5.MouseLeave
        HsL5.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox8_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles HsL6.MouseHover
        HsL6.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox8_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles HsL6.MouseLeave
        HsL6.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox5_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles HsL7.MouseHover
        HsL7.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox5_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles HsL7.MouseLeave
        HsL7.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox6_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles HsL8.MouseHover
        HsL8.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox6_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles HsL8.MouseLeave
        HsL8.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Handles a click on HsL1: it stores the mark, outlines HsL1 alone and shows its stored text.
    ''' P18_Click to P24_Click repeat these steps for HsL2 to HsL8.
    ''' </summary>
    Public Sub P17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HsL1.Click
        Try

            ' The update runs only when the box was unchecked, so clicking a picture that is
            ' already marked just shows its text again. The update finds the row by ChkBoxName,
            ' while Load finds it by ImageName, so a row must hold both CHsL1 and HsL1 for the
            ' mark to come back on reload.
            If Not CHsL1.Checked Then
                CHsL1.Checked = True
                CHsL1.Visible = True
                ' If this update throws, the catch shows the message, the box stays checked on
                ' screen, and the rest of the handler does not run.
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CHsL1'")
            End If
            ' Only one picture carries the Fixed3D border at a time: every other picture is set to
            ' None here, and that border is how the current choice is shown.
            HsL1.BorderStyle = BorderStyle.Fixed3D
            HsL2.BorderStyle = BorderStyle.None
            HsL3.BorderStyle = BorderStyle.None
            HsL4.BorderStyle = BorderStyle.None
            HsL5.BorderStyle = BorderStyle.None
            HsL6.BorderStyle = BorderStyle.None
            HsL7.BorderStyle = BorderStyle.None
            HsL8.BorderStyle = BorderStyle.None
            ' The text is cleared before the query, so if no row matches HsL1 the page shows
            ' nothing instead of the previous picture's text.
            lblHdng.Text = ""
            RichTextBox1.Text = ""

            ' Reads the whole row for the picture; only the first matching row is used.
            executereader("Select * From PalmMaster Where ImageName = 'HsL1'")
            If MyReader.Read Then
                ' The language is read from rbEnglish on the PalmMaster form at each click, so a
                ' language change there applies from the next picture click, not to the text
                ' already shown.
                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish
                    RichTextBox1.Font = fntEnglish
                    ' Only the English heading gets the " :-" suffix: a Heading of Line is shown
                    ' as "Line :-", while HeadingH is shown as stored.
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
    ''' Same steps as P17_Click, for picture HsL2 and box CHsL2. The border lines list the pictures
    ''' in another order, with the same result.
    ''' </summary>
    Public Sub P18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HsL2.Click
        Try

            If Not CHsL2.Checked Then
                CHsL2.Checked = True
                CHsL2.Visible = True
                ' Stores the mark under CHsL2, which Load later reads back through the row whose
                ' ImageName is HsL2.
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CHsL2'")
            End If
            HsL2.BorderStyle = BorderStyle.Fixed3D
            HsL1.BorderStyle = BorderStyle.None
            HsL3.BorderStyle = BorderStyle.None
            HsL4.BorderStyle = BorderStyle.None
            HsL5.BorderStyle = BorderStyle.None
            HsL6.BorderStyle = BorderStyle.None
            HsL7.BorderStyle = BorderStyle.None
            HsL8.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'HsL2'")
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
    ''' Same steps as P17_Click, for picture HsL3 and box CHsL3.
    ''' </summary>
    Public Sub P19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HsL3.Click
        Try

            If Not CHsL3.Checked Then
                CHsL3.Checked = True
                CHsL3.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CHsL3'")
            End If
            HsL3.BorderStyle = BorderStyle.Fixed3D
            HsL2.BorderStyle = BorderStyle.None
            HsL1.BorderStyle = BorderStyle.None
            HsL4.BorderStyle = BorderStyle.None
            HsL5.BorderStyle = BorderStyle.None
            HsL6.BorderStyle = BorderStyle.None
            HsL7.BorderStyle = BorderStyle.None
            HsL8.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'HsL3'")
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
    ''' Same steps as P17_Click, for picture HsL4 and box CHsL4.
    ''' </summary>
    Public Sub P20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HsL4.Click
        Try

            If Not CHsL4.Checked Then
                CHsL4.Checked = True
                CHsL4.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CHsL4'")
            End If
            HsL4.BorderStyle = BorderStyle.Fixed3D
            HsL2.BorderStyle = BorderStyle.None
            HsL3.BorderStyle = BorderStyle.None
            HsL1.BorderStyle = BorderStyle.None
            HsL5.BorderStyle = BorderStyle.None
            HsL6.BorderStyle = BorderStyle.None
            HsL7.BorderStyle = BorderStyle.None
            HsL8.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'HsL4'")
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
    ''' Same steps as P17_Click, for picture HsL5 and box CHsL5.
    ''' </summary>
    Public Sub P21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HsL5.Click
        Try

            If Not CHsL5.Checked Then
                CHsL5.Checked = True
                CHsL5.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CHsL5'")
            End If
            HsL5.BorderStyle = BorderStyle.Fixed3D
            HsL2.BorderStyle = BorderStyle.None
            HsL3.BorderStyle = BorderStyle.None
            HsL4.BorderStyle = BorderStyle.None
            HsL1.BorderStyle = BorderStyle.None
            HsL6.BorderStyle = BorderStyle.None
            HsL7.BorderStyle = BorderStyle.None
            HsL8.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'HsL5'")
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
    ''' Same steps as P17_Click, for picture HsL6 and box CHsL6.
    ''' </summary>
    Public Sub P22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HsL6.Click
        Try

            If Not CHsL6.Checked Then
                CHsL6.Checked = True
                CHsL6.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CHsL6'")
            End If
            HsL6.BorderStyle = BorderStyle.Fixed3D
            HsL2.BorderStyle = BorderStyle.None
            HsL3.BorderStyle = BorderStyle.None
            HsL4.BorderStyle = BorderStyle.None
            HsL5.BorderStyle = BorderStyle.None
            HsL1.BorderStyle = BorderStyle.None
            HsL7.BorderStyle = BorderStyle.None
            HsL8.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'HsL6'")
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
    ''' Same steps as P17_Click, for picture HsL7 and box CHsL7.
    ''' </summary>
    Public Sub P23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HsL7.Click
        Try

            If Not CHsL7.Checked Then
                CHsL7.Checked = True
                CHsL7.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CHsL7'")
            End If
            HsL7.BorderStyle = BorderStyle.Fixed3D
            HsL2.BorderStyle = BorderStyle.None
            HsL3.BorderStyle = BorderStyle.None
            HsL4.BorderStyle = BorderStyle.None
            HsL5.BorderStyle = BorderStyle.None
            HsL6.BorderStyle = BorderStyle.None
            HsL1.BorderStyle = BorderStyle.None
            HsL8.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'HsL7'")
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
    ''' Same steps as P17_Click, for picture HsL8 and box CHsL8, the last of the eight.
    ''' </summary>
    Public Sub P24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HsL8.Click
        Try

            If Not CHsL8.Checked Then
                CHsL8.Checked = True
                CHsL8.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CHsL8'")
            End If
            HsL8.BorderStyle = BorderStyle.Fixed3D
            HsL2.BorderStyle = BorderStyle.None
            HsL3.BorderStyle = BorderStyle.None
            HsL4.BorderStyle = BorderStyle.None
            HsL5.BorderStyle = BorderStyle.None
            HsL6.BorderStyle = BorderStyle.None
            HsL7.BorderStyle = BorderStyle.None
            HsL1.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'HsL8'")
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
    ''' Asks before leaving, because leaving this way clears every mark on the page. Yes resets the
    ''' stored marks and closes; No returns with nothing changed.
    ''' </summary>
    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        Dim answer As String
        Try
            ' answer is held as text, and comparing it with vbYes and vbNo converts it back.
            ' This relies on Option Strict being off.
            answer = MsgBox("If You Close This Page, All Selected Head Line Saparated From Life Lines Will Be Cancelled. Do You Wish To Exit This Page ?", MsgBoxStyle.YesNo)

            If answer = vbYes Then
                ' The LIKE pattern matches every ImageName that starts with HsL, so one statement
                ' clears all eight marks, and also any other row whose name starts that way. On
                ' the next load every box starts hidden.
                executereader("update PalmMaster Set Stts=No Where ImageName like 'HsL%'")
                ' If the update throws, the catch shows the message and skips this Close, so the
                ' page stays open.
                Me.Close()
            ElseIf answer = vbNo Then
                ' With MsgBoxStyle.YesNo only Yes or No comes back, so this is the only other
                ' path.
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The box is visible only while checked, so a click on it removes the mark. The handler hides
    ''' and unchecks the box, drops HsL1's border, clears the heading and description whatever
    ''' picture they show, and stores Stts No. Only a click on HsL1 brings the mark back.
    ''' </summary>
    Private Sub CHsL1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CHsL1.Click
        Try
            CHsL1.Visible = False
            CHsL1.Checked = False
            lblHdng.Text = ""
            HsL1.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            ' This step runs last, so if it throws, the box is already hidden on screen while the
            ' row may still hold Stts Yes, and the next load would show the box again.
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CHsL1'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same steps as CHsL1_Click, for box CHsL2 and picture HsL2.
    ''' </summary>
    Private Sub CHsL2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CHsL2.Click
        Try
            CHsL2.Visible = False
            CHsL2.Checked = False
            lblHdng.Text = ""
            HsL2.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CHsL2'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same steps as CHsL1_Click, for box CHsL3 and picture HsL3.
    ''' </summary>
    Private Sub CHsL3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CHsL3.Click
        Try
            CHsL3.Visible = False
            CHsL3.Checked = False
            lblHdng.Text = ""
            HsL3.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CHsL3'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same steps as CHsL1_Click, for box CHsL4 and picture HsL4.
    ''' </summary>
    Private Sub CHsL4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CHsL4.Click
        Try
            CHsL4.Visible = False
            CHsL4.Checked = False
            lblHdng.Text = ""
            HsL4.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CHsL4'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same steps as CHsL1_Click, for box CHsL5 and picture HsL5.
    ''' </summary>
    Private Sub CHsL5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CHsL5.Click
        Try
            CHsL5.Visible = False
            CHsL5.Checked = False
            lblHdng.Text = ""
            HsL5.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CHsL5'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same steps as CHsL1_Click, for box CHsL6 and picture HsL6.
    ''' </summary>
    Private Sub CHsL6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CHsL6.Click
        Try
            CHsL6.Visible = False
            CHsL6.Checked = False
            lblHdng.Text = ""
            HsL6.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CHsL6'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same steps as CHsL1_Click, for box CHsL7 and picture HsL7.
    ''' </summary>
    Private Sub CHsL7_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CHsL7.Click
        Try
            CHsL7.Visible = False
            CHsL7.Checked = False
            lblHdng.Text = ""
            HsL7.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CHsL7'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same steps as CHsL1_Click, for box CHsL8 and picture HsL8. The heading and description are
    ''' cleared here even when another picture's text is on screen.
    ''' </summary>
    Private Sub CHsL8_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CHsL8.Click
        Try
            CHsL8.Visible = False
            CHsL8.Checked = False
            lblHdng.Text = ""
            HsL8.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CHsL8'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
