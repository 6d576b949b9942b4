''' <summary>
''' Lets the user pick any of eight picture boxes, HR25 to HR32, storing each pick in the PalmMaster
''' table's Stts column and showing it as a ticked, visible checkbox CHR25 to CHR32. On load, one
''' Stts = Yes query per image rebuilds the ticks, so picks survive leaving and reopening the form.
''' Clicking a picture records the pick, gives it the only raised border among the eight and fills
''' lblHdng and RichTextBox1 with its English or Hindi text, following PalmMaster.rbEnglish.
''' Clicking a tick removes the pick, and the close button, once confirmed, clears every HR row.
''' Previous and next buttons swap this form for HeartLine3 or HeartLine5 inside the PalmMaster
''' window.
''' </summary>
Public Class HeartLine4

    ''' <summary>
    ''' Moves back to HeartLine3 without touching the database, so the picks made here stay stored
    ''' and this form's Load shows them again the next time it opens.
    ''' </summary>
    Private Sub BtnPrv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrv.Click
        Try

            ' Setting MdiParent before Show makes HeartLine3 open as a child inside the PalmMaster
            ' window rather than as a separate top-level window.
            HeartLine3.MdiParent = PalmMaster
            HeartLine3.Show()
            HeartLine3.Focus()
            ' This form closes only after the next one has been shown and focused; if any step
            ' throws, the message box reports it and this form stays open.
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Moves forward to HeartLine5 in the same way as BtnPrv_Click, leaving every stored pick for
    ''' this page untouched.
    ''' </summary>
    Private Sub btnNxt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNxt.Click
        Try

            HeartLine5.MdiParent = PalmMaster
            HeartLine5.Show()
            HeartLine5.Focus()
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the eight ticks from the database. For each image name, the query returns a row
    ''' only when that image's Stts is Yes, and a single Read decides whether the matching checkbox
    ''' is shown ticked or hidden unticked. Each query is keyed by ImageName, while the click
    ''' handlers write by ChkBoxName, so a row must carry the pair HR25 with CHR25, and so on, for a
    ''' stored pick to come back here.
    ''' </summary>
    Private Sub HeartLine4_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='HR25'")
            ' Only whether a row exists matters; the ID value is never read. Example: if HR27 and
            ' HR30 were picked before, only the third and sixth queries return a row, so CHR27 and
            ' CHR30 end up visible and ticked and the other six hidden.
            If MyReader.Read Then
                CHR25.Checked = True
                CHR25.Visible = True
            Else
                CHR25.Visible = False
                CHR25.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='HR26'")
            If MyReader.Read Then
                CHR26.Checked = True
                CHR26.Visible = True
            Else
                CHR26.Visible = False
                CHR26.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='HR27'")
            If MyReader.Read Then
                CHR27.Checked = True
                CHR27.Visible = True
            Else
                CHR27.Visible = False
                CHR27.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='HR28'")
            If MyReader.Read Then
                CHR28.Checked = True
                CHR28.Visible = True
            Else
                CHR28.Visible = False
                CHR28.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='HR29'")
            If MyReader.Read Then
                CHR29.Checked = True
                CHR29.Visible = True
            Else
                CHR29.Visible = False
                CHR29.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='HR30'")
            If MyReader.Read Then
                CHR30.Checked = True
                CHR30.Visible = True
            Else
                CHR30.Visible = False
                CHR30.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='HR31'")
            If MyReader.Read Then
                CHR31.Checked = True
                CHR31.Visible = True
            Else
                CHR31.Visible = False
                CHR31.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='HR32'")
            If MyReader.Read Then
                CHR32.Checked = True
                CHR32.Visible = True
            Else
                CHR32.Visible = False
                CHR32.Checked = False
            End If
            ' Pinning both the maximum and minimum size to the size at load stops the user from
            ' resizing the form. These lines come after the queries, so if any query throws, the
            ' catch skips them and the form stays resizable.
            Me.MaximumSize = Me.Size
            Me.MinimumSize = Me.Size
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Each hover and leave pair gives one picture a hand cursor while the pointer is over it and
    ''' restores the default cursor on leave. The handlers are bound by their Handles clauses, not
    ''' their names, so PictureBox7_MouseHover serves HR28 and PictureBox4_MouseHover serves HR29.
    ''' </summary>
    Private Sub PictureBox1_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles HR25.MouseHover
        HR25.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles HR25.MouseLeave
        HR25.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox2_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles HR26.MouseHover
        HR26.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles HR26.MouseLeave
        HR26.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox3_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles HR27.MouseHover
        HR27.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles HR27.MouseLeave
        HR27.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox7_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles HR28.MouseHover
        HR28.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox7_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles HR28.MouseLeave
        HR28.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox4_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles HR29.MouseHover
        HR29.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles HR29.MouseLeave
        HR29.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox8_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles HR30.MouseHover
        HR30.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox8_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles HR30.MouseLeave
        HR30.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox5_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles HR31.MouseHover
        HR31.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox5_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles HR31.MouseLeave
        HR31.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox6_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles HR32.MouseHover
        HR32.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox6_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles HR32.MouseLeave
        HR32.Cursor = Cursors.Default
    End Sub
    ''' <summary>
    ''' Handles a click on HR25 and is the pattern for the seven handlers that follow. It records
    ''' the pick if it is new, raises this picture's border and drops the others', and then shows
    ''' this image's heading and description. It is Public, so other code can also call it to run
    ''' the same steps.
    ''' </summary>
    Public Sub P17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HR25.Click
        Try
            ' The update runs only when the tick is not already set, so clicking an already picked
            ' picture just redisplays its text and issues no write.
            If Not CHR25.Checked Then
                CHR25.Checked = True
                CHR25.Visible = True
                ' The stored Yes written here is what Load later reads back to restore this tick
                ' when the form reopens.
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CHR25'")
            End If
            ' After this block, HR25 is the only one of the eight pictures with the Fixed3D
            ' border, which marks the picture whose text is on show. The border is not stored, and
            ' Load does not set it.
            HR25.BorderStyle = BorderStyle.Fixed3D
            HR26.BorderStyle = BorderStyle.None
            HR27.BorderStyle = BorderStyle.None
            HR28.BorderStyle = BorderStyle.None
            HR29.BorderStyle = BorderStyle.None
            HR30.BorderStyle = BorderStyle.None
            HR31.BorderStyle = BorderStyle.None
            HR32.BorderStyle = BorderStyle.None
            ' Clearing first means that, if no row matches the query below, the label and text box
            ' stay empty instead of still showing the previously clicked picture's text.
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            ' Only the first row returned is read; any further rows with the same ImageName are
            ' ignored.
            executereader("Select * From PalmMaster Where ImageName = 'HR25'")
            If MyReader.Read Then
                ' The language is read from the radio button on the PalmMaster form at each click,
                ' so changing it takes effect on the next picture click, not on the text already
                ' shown.
                If PalmMaster.rbEnglish.Checked Then
                    lblHdng.Font = fntEnglish
                    RichTextBox1.Font = fntEnglish
                    ' The English heading gets " :-" appended, so a Heading of "X" shows as "X
                    ' :-". The Hindi heading from HeadingH is shown as stored, with no suffix.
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
    ''' Same steps as P17_Click, applied to HR26: records the pick in CHR26's row if it is new,
    ''' raises only HR26's border and shows the HR26 row's text.
    ''' </summary>
    Public Sub P18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HR26.Click
        Try
            If Not CHR26.Checked Then
                CHR26.Checked = True
                CHR26.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CHR26'")
            End If
            HR26.BorderStyle = BorderStyle.Fixed3D
            HR25.BorderStyle = BorderStyle.None
            HR27.BorderStyle = BorderStyle.None
            HR28.BorderStyle = BorderStyle.None
            HR29.BorderStyle = BorderStyle.None
            HR30.BorderStyle = BorderStyle.None
            HR31.BorderStyle = BorderStyle.None
            HR32.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'HR26'")
            If MyReader.Read Then
                If PalmMaster.rbEnglish.Checked Then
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
    ''' Same steps as P17_Click, applied to HR27 and CHR27.
    ''' </summary>
    Public Sub P19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HR27.Click
        Try
            If Not CHR27.Checked Then
                CHR27.Checked = True
                CHR27.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CHR27'")
            End If
            HR27.BorderStyle = BorderStyle.Fixed3D
            HR26.BorderStyle = BorderStyle.None
            HR25.BorderStyle = BorderStyle.None
            HR28.BorderStyle = BorderStyle.None
            HR29.BorderStyle = BorderStyle.None
            HR30.BorderStyle = BorderStyle.None
            HR31.BorderStyle = BorderStyle.None
            HR32.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'HR27'")
            If MyReader.Read Then
                If PalmMaster.rbEnglish.Checked Then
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
    ''' Same steps as P17_Click, applied to HR28 and CHR28.
    ''' </summary>
    Public Sub P20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HR28.Click
        Try
            If Not CHR28.Checked Then
                CHR28.Checked = True
                CHR28.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CHR28'")
            End If
            HR28.BorderStyle = BorderStyle.Fixed3D
            HR26.BorderStyle = BorderStyle.None
            HR27.BorderStyle = BorderStyle.None
            HR25.BorderStyle = BorderStyle.None
            HR29.BorderStyle = BorderStyle.None
            HR30.BorderStyle = BorderStyle.None
            HR31.BorderStyle = BorderStyle.None
            HR32.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'HR28'")
            If MyReader.Read Then
                If PalmMaster.rbEnglish.Checked Then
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
    ''' Same steps as P17_Click, applied to HR29 and CHR29.
    ''' </summary>
    Public Sub P21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HR29.Click
        Try
            If Not CHR29.Checked Then
                CHR29.Checked = True
                CHR29.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CHR29'")
            End If
            HR29.BorderStyle = BorderStyle.Fixed3D
            HR26.BorderStyle = BorderStyle.None
            HR27.BorderStyle = BorderStyle.None
            HR28.BorderStyle = BorderStyle.None
            HR25.BorderStyle = BorderStyle.None
            HR30.BorderStyle = BorderStyle.None
            HR31.BorderStyle = BorderStyle.None
            HR32.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'HR29'")
            If MyReader.Read Then
                If PalmMaster.rbEnglish.Checked Then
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
    ''' Same steps as P17_Click, applied to HR30 and CHR30.
    ''' </summary>
    Public Sub P22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HR30.Click
        Try
            If Not CHR30.Checked Then
                CHR30.Checked = True
                CHR30.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CHR30'")
            End If
            HR30.BorderStyle = BorderStyle.Fixed3D
            HR26.BorderStyle = BorderStyle.None
            HR27.BorderStyle = BorderStyle.None
            HR28.BorderStyle = BorderStyle.None
            HR29.BorderStyle = BorderStyle.None
            HR25.BorderStyle = BorderStyle.None
            HR31.BorderStyle = BorderStyle.None
            HR32.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'HR30'")
            If MyReader.Read Then
                If PalmMaster.rbEnglish.Checked Then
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
    ''' Same steps as P17_Click, applied to HR31 and CHR31.
    ''' </summary>
    Public Sub P23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HR31.Click
        Try
            If Not CHR31.Checked Then
                CHR31.Checked = True
                CHR31.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CHR31'")
            End If
            HR31.BorderStyle = BorderStyle.Fixed3D
            HR26.BorderStyle = BorderStyle.None
            HR27.BorderStyle = BorderStyle.None
            HR28.BorderStyle = BorderStyle.None
            HR29.BorderStyle = BorderStyle.None
            HR30.BorderStyle = BorderStyle.None
            HR25.BorderStyle = BorderStyle.None
            HR32.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'HR31'")
            If MyReader.Read Then
                If PalmMaster.rbEnglish.Checked Then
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
    ''' Same steps as P17_Click, applied to HR32 and CHR32.
    ''' </summary>
    Public Sub P24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HR32.Click
        Try
            If Not CHR32.Checked Then
                CHR32.Checked = True
                CHR32.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CHR32'")
            End If
            HR32.BorderStyle = BorderStyle.Fixed3D
            HR26.BorderStyle = BorderStyle.None
            HR27.BorderStyle = BorderStyle.None
            HR28.BorderStyle = BorderStyle.None
            HR29.BorderStyle = BorderStyle.None
            HR30.BorderStyle = BorderStyle.None
            HR31.BorderStyle = BorderStyle.None
            HR25.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'HR32'")
            If MyReader.Read Then
                If PalmMaster.rbEnglish.Checked Then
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
    ''' Asks for confirmation before leaving, because closing through this button withdraws every
    ''' stored pick.
    ''' </summary>
    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        Try
            Dim answer As String
            ' The result of the Yes/No dialog is kept in answer and compared with vbYes and vbNo
            ' below.
            answer = MsgBox("If You Close This Page, All Selected Heart Lines Will Be Cancelled. Do You Wish To Exit This Page ?", MsgBoxStyle.YesNo)
            If answer = vbYes Then
                ' LIKE 'HR%' matches every ImageName starting with HR, not only HR25 to HR32, so
                ' picks stored for images such as HR1 on other pages are cleared as well. Only the
                ' table is reset; the form closes right after, so its checkboxes are left as they
                ' are.
                executereader("update PalmMaster Set Stts=No Where ImageName like 'HR%'")
                Me.Close()
            ElseIf answer = vbNo Then
                ' Choosing No leaves both the table and the form unchanged.
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Removes the HR25 pick: hides and unticks CHR25, drops HR25's raised border and writes Stts
    ''' No for its row. Checked is set to False explicitly, so the result does not depend on how the
    ''' click itself changed it. A hidden checkbox can't be clicked, so this runs only for a picked
    ''' image, and the image can be picked again only by clicking its picture.
    ''' </summary>
    Private Sub CHR25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CHR25.Click
        Try
            CHR25.Visible = False
            CHR25.Checked = False
            ' lblHdng and RichTextBox1 are cleared whichever picture they currently describe, so
            ' removing one pick also blanks text being shown for another picture.
            lblHdng.Text = ""
            HR25.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            ' The write comes last, so if it throws, the checkbox is already hidden on screen
            ' while the row still says Yes, and the next Load shows the box ticked again.
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CHR25'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same steps as CHR25_Click, applied to CHR26: clears HR26's border and sets its row's Stts to
    ''' No.
    ''' </summary>
    Private Sub CHR26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CHR26.Click
        Try
            CHR26.Visible = False
            CHR26.Checked = False
            lblHdng.Text = ""
            HR26.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CHR26'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same steps as CHR25_Click, applied to CHR27 and HR27.
    ''' </summary>
    Private Sub CHR27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CHR27.Click
        Try
            CHR27.Visible = False
            CHR27.Checked = False
            lblHdng.Text = ""
            HR27.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CHR27'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same steps as CHR25_Click, applied to CHR28 and HR28.
    ''' </summary>
    Private Sub CHR28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CHR28.Click
        Try
            CHR28.Visible = False
            CHR28.Checked = False
            lblHdng.Text = ""
            HR28.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CHR28'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same steps as CHR25_Click, applied to CHR29 and HR29.
    ''' </summary>
    Private Sub CHR29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CHR29.Click
        Try
            CHR29.Visible = False
            CHR29.Checked = False
            lblHdng.Text = ""
            HR29.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CHR29'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same steps as CHR25_Click, applied to CHR30 and HR30.
    ''' </summary>
    Private Sub CHR30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CHR30.Click
        Try
            CHR30.Visible = False
            CHR30.Checked = False
            lblHdng.Text = ""
            HR30.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CHR30'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same steps as CHR25_Click, applied to CHR31 and HR31.
    ''' </summary>
    Private Sub CHR31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CHR31.Click
        Try
            CHR31.Visible = False
            CHR31.Checked = False
            lblHdng.Text = ""
            HR31.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CHR31'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same steps as CHR25_Click, applied to CHR32 and HR32.
    ''' </summary>
    Private Sub CHR32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CHR32.Click
        Try
            CHR32.Visible = False
            CHR32.Checked = False
            lblHdng.Text = ""
            HR32.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CHR32'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
