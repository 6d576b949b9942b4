' Shows one page of eight selectable items, C33 through C40, whose selection state is kept in the
' Stts column of the PalmMaster table. On load, each item's check box is shown and ticked only if
' its row already has Stts set, so earlier selections are restored whenever the page opens.
' Clicking an item marks its row as selected and gives it a sunken border. It also fills the
' heading label and text box from that row, in English or Hindi according to the language option
' on the PalmMaster form. Clicking a visible check box deselects that item, the Close button
' clears every selection after confirmation, and the previous and next buttons hand over to Yog4
' and Yog6. Every database step goes through executereader and then reads the shared MyReader, so
' each Read must come right after the query it belongs to.
Imports System.Data.SqlClient
Public Class Yog5

    ''' <summary>
    ''' Moves back to Yog4 inside the PalmMaster MDI window and closes this page. Unlike BtnClose,
    ''' it leaves every Stts value as it is, so this page's ticks come back the next time its Load
    ''' handler runs.
    ''' </summary>
    Private Sub BtnPrv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrv.Click
        Try
            ' Setting MdiParent makes Yog4 open as a child of the PalmMaster container rather than
            ' as a separate top-level window.
            Yog4.MdiParent = PalmMaster
            Yog4.Show()
            Yog4.Focus()
            ' This page closes only after Yog4 has been shown; if Show or Focus throws, the catch
            ' reports it and this page stays open.
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Moves forward to Yog6 in the same way that BtnPrv moves back, keeping all stored selections
    ''' so they can be restored later.
    ''' </summary>
    Private Sub btnNxt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNxt.Click
        Try
            Yog6.MdiParent = PalmMaster
            Yog6.Show()
            Yog6.Focus()
            ' Closing last means a failure while opening Yog6 leaves the user on this page with a
            ' message instead of on no page at all.
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the check boxes from the database. For each of the eight items, it asks whether a
    ''' row with that ImageName has Stts = Yes. A match ticks and shows the box, and no match hides
    ''' and unticks it. Only whether a row comes back matters; the returned ID is never read.
    ''' </summary>
    Private Sub Yog5_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Each executereader call replaces MyReader, so Read is tested before the next query,
            ' and a single Read is enough because one matching row decides the case. For example,
            ' if only C35's row has Stts = Yes, CC35 ends up visible and ticked and the other
            ' seven boxes are hidden.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C33'")
            If MyReader.Read = True Then
                CC33.Checked = True
                CC33.Visible = True
            Else
                CC33.Visible = False
                CC33.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C34'")
            If MyReader.Read = True Then
                CC34.Checked = True
                CC34.Visible = True
            Else
                CC34.Visible = False
                CC34.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C35'")
            If MyReader.Read = True Then
                CC35.Checked = True
                CC35.Visible = True
            Else
                CC35.Visible = False
                CC35.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C36'")
            If MyReader.Read = True Then
                CC36.Checked = True
                CC36.Visible = True
            Else
                CC36.Visible = False
                CC36.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C37'")
            If MyReader.Read = True Then
                CC37.Checked = True
                CC37.Visible = True
            Else
                CC37.Visible = False
                CC37.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C38'")
            If MyReader.Read = True Then
                CC38.Checked = True
                CC38.Visible = True
            Else
                CC38.Visible = False
                CC38.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C39'")
            If MyReader.Read = True Then
                CC39.Checked = True
                CC39.Visible = True
            Else
                CC39.Visible = False
                CC39.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C40'")
            If MyReader.Read = True Then
                CC40.Checked = True
                CC40.Visible = True
            Else
                CC40.Visible = False
                CC40.Checked = False
            End If
            ' Pinning both limits to the current size stops the user from resizing the page, so
            ' the arrangement of items, label and text box stays as laid out.
            Me.MaximumSize = Me.Size
            Me.MinimumSize = Me.Size
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Each hover and leave pair shows a hand cursor over a clickable item and restores the default
    ''' cursor when the pointer leaves; the pairs for C34 to C40 below follow the same pattern.
    ''' </summary>
    Private Sub PictureBox1_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C33.MouseHover
        C33.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C33.MouseLeave
        C33.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox2_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C34.MouseHover
        C34.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C34.MouseLeave
        C34.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox3_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C35.MouseHover
        C35.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C35.MouseLeave
        C35.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox7_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C36.MouseHover
        C36.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox7_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C36.MouseLeave
        C36.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox4_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C37.MouseHover
        C37.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C37.MouseLeave
        C37.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox8_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C38.MouseHover
        C38.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox8_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C38.MouseLeave
        C38.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox5_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C39.MouseHover
        C39.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox5_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C39.MouseLeave
        C39.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox6_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C40.MouseHover
        C40.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox6_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C40.MouseLeave
        C40.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Selects item C33 and shows its text. The check box and the row are updated only when the box
    ''' is not already ticked, so clicking a selected item again skips the update and just
    ''' redisplays its text. P18 to P24 below repeat these steps, differing only in which control
    ''' gets the sunken border and which names appear in the queries.
    ''' </summary>
    Public Sub P17_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles C33.Click
        Try
            If CC33.Checked = False Then
                CC33.Checked = True
                CC33.Visible = True
                ' This update matches on ChkBoxName, while Load and the select below match on
                ' ImageName. The same table row must therefore carry both names for this item for
                ' the tick to be restored on the next load.
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC33'")
            End If
            ' Only one item carries the Fixed3D border at a time; every other item is reset to
            ' None, which shows which item's text is currently on screen.
            Me.C33.BorderStyle = BorderStyle.Fixed3D
            Me.C34.BorderStyle = BorderStyle.None
            Me.C35.BorderStyle = BorderStyle.None
            Me.C36.BorderStyle = BorderStyle.None
            Me.C37.BorderStyle = BorderStyle.None
            Me.C38.BorderStyle = BorderStyle.None
            Me.C39.BorderStyle = BorderStyle.None
            Me.C40.BorderStyle = BorderStyle.None
            ' Clearing first means that if no row matches C33, the label and text box stay empty
            ' instead of still showing the previously clicked item.
            Me.lblHdng.Text = ""
            Me.RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'C33'")
            If MyReader.Read = True Then
                ' The language is read from the PalmMaster form's radio button at click time, so
                ' switching it there takes effect on the next click without reloading this page.
                ' The font is set together with the text so Hindi text is drawn with fntHindi.
                If PalmMaster.rbEnglish.Checked = True Then
                    Me.lblHdng.Font = fntEnglish
                    Me.RichTextBox1.Font = fntEnglish
                    ' Only the English heading gets the " :-" suffix; a Heading value of "Abc"
                    ' shows as "Abc :-", while HeadingH is shown exactly as stored.
                    Me.lblHdng.Text = (MyReader.Item("Heading") & " :-")
                    ' Only the first row returned is displayed, so if several rows share this
                    ' ImageName, the one the query yields first wins.
                    Me.RichTextBox1.Text = (MyReader.Item("Desc"))
                Else
                    Me.lblHdng.Font = fntHindi
                    Me.RichTextBox1.Font = fntHindi
                    Me.lblHdng.Text = (MyReader.Item("HeadingH"))
                    Me.RichTextBox1.Text = (MyReader.Item("DescH"))
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same steps as P17_Click, for item C34: tick CC34 and mark its row if it is not yet ticked,
    ''' give C34 the only sunken border, then show its heading and description in the chosen
    ''' language.
    ''' </summary>
    Public Sub P18_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles C34.Click
        Try
            If CC34.Checked = False Then
                CC34.Checked = True
                CC34.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC34'")
            End If
            Me.C34.BorderStyle = BorderStyle.Fixed3D
            Me.C33.BorderStyle = BorderStyle.None
            Me.C35.BorderStyle = BorderStyle.None
            Me.C36.BorderStyle = BorderStyle.None
            Me.C37.BorderStyle = BorderStyle.None
            Me.C38.BorderStyle = BorderStyle.None
            Me.C39.BorderStyle = BorderStyle.None
            Me.C40.BorderStyle = BorderStyle.None
            Me.lblHdng.Text = ""
            Me.RichTextBox1.Text = ""
            ' The select runs after the optional update, so MyReader holds this item's row when
            ' Read is called.
            executereader("Select * From PalmMaster Where ImageName = 'C34'")
            If MyReader.Read = True Then
                If PalmMaster.rbEnglish.Checked = True Then
                    Me.lblHdng.Font = fntEnglish
                    Me.RichTextBox1.Font = fntEnglish
                    Me.lblHdng.Text = (MyReader.Item("Heading") & " :-")
                    Me.RichTextBox1.Text = (MyReader.Item("Desc"))
                Else
                    Me.lblHdng.Font = fntHindi
                    Me.RichTextBox1.Font = fntHindi
                    Me.lblHdng.Text = (MyReader.Item("HeadingH"))
                    Me.RichTextBox1.Text = (MyReader.Item("DescH"))
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same steps as P17_Click, for item C35, with CC35 as its check box and 'C35' as the ImageName
    ''' that is looked up.
    ''' </summary>
    Public Sub P19_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles C35.Click
        Try
            If CC35.Checked = False Then
                CC35.Checked = True
                CC35.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC35'")
            End If
            Me.C35.BorderStyle = BorderStyle.Fixed3D
            Me.C34.BorderStyle = BorderStyle.None
            Me.C33.BorderStyle = BorderStyle.None
            Me.C36.BorderStyle = BorderStyle.None
            Me.C37.BorderStyle = BorderStyle.None
            Me.C38.BorderStyle = BorderStyle.None
            Me.C39.BorderStyle = BorderStyle.None
            Me.C40.BorderStyle = BorderStyle.None
            Me.lblHdng.Text = ""
            Me.RichTextBox1.Text = ""
            ' Any earlier reader result is replaced here, which is why the text is only read after
            ' this query.
            executereader("Select * From PalmMaster Where ImageName = 'C35'")
            If MyReader.Read = True Then
                If PalmMaster.rbEnglish.Checked = True Then
                    Me.lblHdng.Font = fntEnglish
                    Me.RichTextBox1.Font = fntEnglish
                    Me.lblHdng.Text = (MyReader.Item("Heading") & " :-")
                    Me.RichTextBox1.Text = (MyReader.Item("Desc"))
                Else
                    Me.lblHdng.Font = fntHindi
                    Me.RichTextBox1.Font = fntHindi
                    Me.lblHdng.Text = (MyReader.Item("HeadingH"))
                    Me.RichTextBox1.Text = (MyReader.Item("DescH"))
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same steps as P17_Click, for item C36: the update touches only CC36's row, and C36 alone
    ''' keeps the sunken border.
    ''' </summary>
    Public Sub P20_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles C36.Click
        Try
            If CC36.Checked = False Then
                CC36.Checked = True
                CC36.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC36'")
            End If
            Me.C36.BorderStyle = BorderStyle.Fixed3D
            Me.C34.BorderStyle = BorderStyle.None
            Me.C35.BorderStyle = BorderStyle.None
            Me.C33.BorderStyle = BorderStyle.None
            Me.C37.BorderStyle = BorderStyle.None
            Me.C38.BorderStyle = BorderStyle.None
            Me.C39.BorderStyle = BorderStyle.None
            Me.C40.BorderStyle = BorderStyle.None
            Me.lblHdng.Text = ""
            Me.RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'C36'")
            If MyReader.Read = True Then
                If PalmMaster.rbEnglish.Checked = True Then
                    Me.lblHdng.Font = fntEnglish
                    Me.RichTextBox1.Font = fntEnglish
                    Me.lblHdng.Text = (MyReader.Item("Heading") & " :-")
                    Me.RichTextBox1.Text = (MyReader.Item("Desc"))
                Else
                    Me.lblHdng.Font = fntHindi
                    Me.RichTextBox1.Font = fntHindi
                    Me.lblHdng.Text = (MyReader.Item("HeadingH"))
                    Me.RichTextBox1.Text = (MyReader.Item("DescH"))
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same steps as P17_Click, for item C37; a repeated click with CC37 already ticked skips the
    ''' update and just redisplays the text.
    ''' </summary>
    Public Sub P21_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles C37.Click
        Try
            If CC37.Checked = False Then
                CC37.Checked = True
                CC37.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC37'")
            End If
            Me.C37.BorderStyle = BorderStyle.Fixed3D
            Me.C34.BorderStyle = BorderStyle.None
            Me.C35.BorderStyle = BorderStyle.None
            Me.C36.BorderStyle = BorderStyle.None
            Me.C33.BorderStyle = BorderStyle.None
            Me.C38.BorderStyle = BorderStyle.None
            Me.C39.BorderStyle = BorderStyle.None
            Me.C40.BorderStyle = BorderStyle.None
            Me.lblHdng.Text = ""
            Me.RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'C37'")
            If MyReader.Read = True Then
                If PalmMaster.rbEnglish.Checked = True Then
                    Me.lblHdng.Font = fntEnglish
                    Me.RichTextBox1.Font = fntEnglish
                    Me.lblHdng.Text = (MyReader.Item("Heading") & " :-")
                    Me.RichTextBox1.Text = (MyReader.Item("Desc"))
                Else
                    Me.lblHdng.Font = fntHindi
                    Me.RichTextBox1.Font = fntHindi
                    Me.lblHdng.Text = (MyReader.Item("HeadingH"))
                    Me.RichTextBox1.Text = (MyReader.Item("DescH"))
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same steps as P17_Click, for item C38, ticking CC38 and loading the row whose ImageName is
    ''' 'C38'.
    ''' </summary>
    Public Sub P22_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles C38.Click
        Try
            If CC38.Checked = False Then
                CC38.Checked = True
                CC38.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC38'")
            End If
            Me.C38.BorderStyle = BorderStyle.Fixed3D
            Me.C34.BorderStyle = BorderStyle.None
            Me.C35.BorderStyle = BorderStyle.None
            Me.C36.BorderStyle = BorderStyle.None
            Me.C37.BorderStyle = BorderStyle.None
            Me.C33.BorderStyle = BorderStyle.None
            Me.C39.BorderStyle = BorderStyle.None
            Me.C40.BorderStyle = BorderStyle.None
            Me.lblHdng.Text = ""
            Me.RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'C38'")
            If MyReader.Read = True Then
                If PalmMaster.rbEnglish.Checked = True Then
                    Me.lblHdng.Font = fntEnglish
                    Me.RichTextBox1.Font = fntEnglish
                    Me.lblHdng.Text = (MyReader.Item("Heading") & " :-")
                    Me.RichTextBox1.Text = (MyReader.Item("Desc"))
                Else
                    Me.lblHdng.Font = fntHindi
                    Me.RichTextBox1.Font = fntHindi
                    Me.lblHdng.Text = (MyReader.Item("HeadingH"))
                    Me.RichTextBox1.Text = (MyReader.Item("DescH"))
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same steps as P17_Click, for item C39; if no row has ImageName 'C39', the label and text box
    ''' stay cleared.
    ''' </summary>
    Public Sub P23_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles C39.Click
        Try
            If CC39.Checked = False Then
                CC39.Checked = True
                CC39.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC39'")
            End If
            Me.C39.BorderStyle = BorderStyle.Fixed3D
            Me.C34.BorderStyle = BorderStyle.None
            Me.C35.BorderStyle = BorderStyle.None
            Me.C36.BorderStyle = BorderStyle.None
            Me.C37.BorderStyle = BorderStyle.None
            Me.C38.BorderStyle = BorderStyle.None
            Me.C33.BorderStyle = BorderStyle.None
            Me.C40.BorderStyle = BorderStyle.None
            Me.lblHdng.Text = ""
            Me.RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'C39'")
            If MyReader.Read = True Then
                If PalmMaster.rbEnglish.Checked = True Then
                    Me.lblHdng.Font = fntEnglish
                    Me.RichTextBox1.Font = fntEnglish
                    Me.lblHdng.Text = (MyReader.Item("Heading") & " :-")
                    Me.RichTextBox1.Text = (MyReader.Item("Desc"))
                Else
                    Me.lblHdng.Font = fntHindi
                    Me.RichTextBox1.Font = fntHindi
                    Me.lblHdng.Text = (MyReader.Item("HeadingH"))
                    Me.RichTextBox1.Text = (MyReader.Item("DescH"))
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same steps as P17_Click, for the last item, C40, with CC40 as its check box.
    ''' </summary>
    Public Sub P24_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles C40.Click
        Try
            If CC40.Checked = False Then
                CC40.Checked = True
                CC40.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC40'")
            End If
            Me.C40.BorderStyle = BorderStyle.Fixed3D
            Me.C34.BorderStyle = BorderStyle.None
            Me.C35.BorderStyle = BorderStyle.None
            Me.C36.BorderStyle = BorderStyle.None
            Me.C37.BorderStyle = BorderStyle.None
            Me.C38.BorderStyle = BorderStyle.None
            Me.C39.BorderStyle = BorderStyle.None
            Me.C33.BorderStyle = BorderStyle.None
            Me.lblHdng.Text = ""
            Me.RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'C40'")
            If MyReader.Read = True Then
                If PalmMaster.rbEnglish.Checked = True Then
                    Me.lblHdng.Font = fntEnglish
                    Me.RichTextBox1.Font = fntEnglish
                    Me.lblHdng.Text = (MyReader.Item("Heading") & " :-")
                    Me.RichTextBox1.Text = (MyReader.Item("Desc"))
                Else
                    Me.lblHdng.Font = fntHindi
                    Me.RichTextBox1.Font = fntHindi
                    Me.lblHdng.Text = (MyReader.Item("HeadingH"))
                    Me.RichTextBox1.Text = (MyReader.Item("DescH"))
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Leaving through Close discards the user's picks. After a Yes answer, every row whose
    ''' ImageName starts with C gets Stts = No. That covers all eight items here and any other
    ''' C-named rows in the table, so the next Load finds nothing ticked.
    ''' </summary>
    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        Try
            Dim answer As String
            ' The Yes/No answer decides whether anything is cleared; answering No returns with the
            ' page open and every Stts value unchanged.
            answer = MsgBox("If You Close This Page, All Selected Yog Lines Will Be Cancelled. Do You Wish To Exit This Page ?", MsgBoxStyle.YesNo)
            If answer = MsgBoxResult.Yes Then
                ' LIKE 'C%' matches by prefix, so rows for items on other pages are cleared too if
                ' their ImageName also begins with C.
                executereader("update PalmMaster Set Stts=No Where ImageName like 'C%'")
                ' The page closes only after the update; if the update fails, the catch shows the
                ' error and the page stays open with its selections intact.
                Me.Close()
            ElseIf answer = MsgBoxResult.No Then
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Clicking a visible check box deselects its item. The box is hidden again, the text area and
    ''' that item's border are cleared, and its row's Stts is set to No. Because a box is only
    ''' visible while ticked, this is the only way to undo a single item without closing the page.
    ''' CS34 to CS40 below do the same for their items.
    ''' </summary>
    Private Sub CS33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC33.Click
        Try
            CC33.Visible = False
            CC33.Checked = False
            ' The heading and text are cleared even when another item's text is on screen, and
            ' that other item keeps its sunken border.
            Me.lblHdng.Text = ""
            Me.C33.BorderStyle = BorderStyle.None
            Me.RichTextBox1.Text = ""
            ' The controls change before the row is updated, so if this update fails the box is
            ' already hidden while the table still says Yes, and the next Load will show it ticked
            ' again.
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC33'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Deselects item C34 in the same way as CS33_Click, hiding CC34 and setting its row's Stts to
    ''' No.
    ''' </summary>
    Private Sub CS34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC34.Click
        Try
            CC34.Visible = False
            CC34.Checked = False
            Me.lblHdng.Text = ""
            Me.C34.BorderStyle = BorderStyle.None
            Me.RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC34'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Deselects item C35 as CS33_Click does; clicking C35 afterwards ticks CC35 and marks its row
    ''' again.
    ''' </summary>
    Private Sub CS35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC35.Click
        Try
            CC35.Visible = False
            CC35.Checked = False
            Me.lblHdng.Text = ""
            Me.C35.BorderStyle = BorderStyle.None
            Me.RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC35'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Deselects item C36, clearing its border and the shown text before setting its row's Stts to
    ''' No.
    ''' </summary>
    Private Sub CS36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC36.Click
        Try
            CC36.Visible = False
            CC36.Checked = False
            Me.lblHdng.Text = ""
            Me.C36.BorderStyle = BorderStyle.None
            Me.RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC36'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Deselects item C37 in the same order of steps as CS33_Click.
    ''' </summary>
    Private Sub CS37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC37.Click
        Try
            CC37.Visible = False
            CC37.Checked = False
            Me.lblHdng.Text = ""
            Me.C37.BorderStyle = BorderStyle.None
            Me.RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC37'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Deselects item C38; only the row whose ChkBoxName is 'CC38' is updated.
    ''' </summary>
    Private Sub CS38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC38.Click
        Try
            CC38.Visible = False
            CC38.Checked = False
            Me.lblHdng.Text = ""
            Me.C38.BorderStyle = BorderStyle.None
            Me.RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC38'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Deselects item C39, hiding CC39 so that it stays hidden until C39 is clicked again.
    ''' </summary>
    Private Sub CS39_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC39.Click
        Try
            CC39.Visible = False
            CC39.Checked = False
            Me.lblHdng.Text = ""
            Me.C39.BorderStyle = BorderStyle.None
            Me.RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC39'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Deselects the last item, C40, in the same way; a failure is reported by the catch and leaves
    ''' the other items untouched.
    ''' </summary>
    Private Sub CS40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC40.Click
        Try
            CC40.Visible = False
            CC40.Checked = False
            Me.lblHdng.Text = ""
            Me.C40.BorderStyle = BorderStyle.None
            Me.RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC40'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
