' Lets the user pick among eight palm images, C209 to C216, each paired with a checkbox, CC209 to
' CC216, whose Checked and Visible states follow a Stts flag in the PalmMaster table. On load the
' form reads that flag for each image and shows a checkbox only where a flagged row exists.
' Clicking an image flags it, gives it a 3D border, and shows its heading and description from the
' same table in English or Hindi, as chosen on the PalmMaster form. Clicking a visible checkbox
' unflags that image. Closing with confirmation unflags every image whose name starts with C,
' while the previous and next buttons switch forms without touching any flags. All database work
' goes through executereader; handlers that need rows read the shared MyReader right after their
' own call, so no other query may run in between.
Imports System
Imports System.Data.SqlClient
Imports System.Drawing.Drawing2D
''' <summary>
''' The form keeps eight parallel picture and checkbox pairs, and every handler names its controls
''' directly, so adding a pair means adding a query in Load, a click handler, a checkbox handler,
''' hover handlers and a border reset line in each of the other click handlers.
''' </summary>
Public Class Yog27
    ''' <summary>
    ''' Moves back to yog26 as an MDI child of PalmMaster. The Stts flags are left as they are, so
    ''' selections made here are still ticked when this form is loaded again.
    ''' </summary>
    Private Sub BtnPrv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrv.Click
        Try
            ' MdiParent has to be set before Show so the form opens inside the PalmMaster window
            ' rather than as a separate top-level window.
            yog26.MdiParent = PalmMaster
            yog26.Show()
            yog26.Focus()
            ' Closing comes last, so the other form is already shown and focused before this one
            ' goes away; an exception in the earlier steps keeps this form open and only shows the
            ' message.
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Moves forward to Yog28 in the same way BtnPrv moves back, also leaving every Stts flag
    ''' unchanged.
    ''' </summary>
    Private Sub btnNxt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNxt.Click
        Try
            Yog28.MdiParent = PalmMaster
            Yog28.Show()
            Yog28.Focus()
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Rebuilds each checkbox's state from the database, so ticks made before leaving through Prev
    ''' or Next reappear. Each pair below runs one query and only asks whether at least one row came
    ''' back.
    ''' </summary>
    Private Sub Yog27_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            ' For example, if a row with ImageName 'C209' has Stts set to Yes, Read returns True
            ' and CC209 is shown ticked; with no such row, or with Stts No, the else branch hides
            ' and unticks it.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C209'")
            If (MyReader.Read) Then
                CC209.Checked = True
                CC209.Visible = True
            Else
                CC209.Visible = False
                CC209.Checked = False
            End If

            ' Each block replaces the result of the one before, so the MyReader check must follow
            ' its own executereader call directly.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C210'")
            If (MyReader.Read) Then
                CC210.Checked = True
                CC210.Visible = True
            Else
                CC210.Visible = False
                CC210.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C211'")
            If (MyReader.Read) Then
                CC211.Checked = True
                CC211.Visible = True
            Else
                CC211.Visible = False
                CC211.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C212'")
            If (MyReader.Read) Then
                CC212.Checked = True
                CC212.Visible = True
            Else
                CC212.Visible = False
                CC212.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C213'")
            If (MyReader.Read) Then
                CC213.Checked = True
                CC213.Visible = True
            Else
                CC213.Visible = False
                CC213.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C214'")
            If (MyReader.Read) Then
                CC214.Checked = True
                CC214.Visible = True
            Else
                CC214.Visible = False
                CC214.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C215'")
            If (MyReader.Read) Then
                CC215.Checked = True
                CC215.Visible = True
            Else
                CC215.Visible = False
                CC215.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C216'")
            If (MyReader.Read) Then
                CC216.Checked = True
                CC216.Visible = True
            Else
                CC216.Visible = False
                CC216.Checked = False
            End If
            ' Setting both limits to the current size stops the user from resizing the form. This
            ' runs only after all eight queries succeed, because an exception jumps straight to
            ' the Catch.
            MaximumSize = Size
            MinimumSize = Size
        Catch ex As Exception
            ' A failure in any query skips every block after it, so later checkboxes keep their
            ' designer state and the size is not locked.
            MsgBox(ex.Message)

        End Try
    End Sub
    ''' <summary>
    ''' Each picture gets a hand cursor on hover and the default cursor on leave. The Handles
    ''' clause, not the PictureBoxN method name, decides which control each handler serves.
    ''' </summary>
    Private Sub PictureBox1_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C209.MouseHover
        C209.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox1_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C209.MouseLeave
        C209.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox2_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C210.MouseHover
        C210.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox2_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C210.MouseLeave
        C210.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox3_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C211.MouseHover
        C211.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox3_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C211.MouseLeave
        C211.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox7_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C212.MouseHover
        C212.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox7_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C212.MouseLeave
        C212.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox4_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C213.MouseHover
        C213.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox4_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C213.MouseLeave
        C213.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox8_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C214.MouseHover
        C214.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox8_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C214.MouseLeave
        C214.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox5_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C215.MouseHover
        C215.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox5_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C215.MouseLeave
        C215.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox6_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C216.MouseHover
        C216.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox6_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C216.MouseLeave
        C216.Cursor = Cursors.Default
    End Sub
    'Yog1

    Sub P17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C209.Click
        ' Selecting an image flags it once, moves the highlight to it, and loads its text. The
        ' checkbox then serves as the visible marker of the selection.
        Try
            ' The update is skipped when CC209 is already ticked, so clicking a selected image
            ' again only redisplays its text. Load looks rows up by ImageName while this update
            ' matches ChkBoxName, so the tick survives a reload only if the row with ChkBoxName
            ' 'CC209' also has ImageName 'C209'.
            If Not CC209.Checked Then
                CC209.Checked = True
                CC209.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC209'")
            End If
            ' Every click handler sets all eight borders, which keeps at most one picture
            ' highlighted at a time.
            C209.BorderStyle = BorderStyle.Fixed3D
            C210.BorderStyle = BorderStyle.None
            C211.BorderStyle = BorderStyle.None
            C212.BorderStyle = BorderStyle.None
            C213.BorderStyle = BorderStyle.None
            C214.BorderStyle = BorderStyle.None
            C215.BorderStyle = BorderStyle.None
            C216.BorderStyle = BorderStyle.None
            ' The panel is cleared before the lookup, so if no row matches it stays empty instead
            ' of showing the previous image's text.
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'C209'")
            If MyReader.Read = True Then
                ' The language is read from the PalmMaster form at click time. Switching language
                ' later does not refresh text already shown until an image is clicked again.
                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish
                    RichTextBox1.Font = fntEnglish
                    ' Only the English heading gets the suffix: a Heading of "Sun Line" is shown
                    ' as "Sun Line :-", while HeadingH is shown unchanged.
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

    'Yog2
    Sub P18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C210.Click
        ' Same steps as the C209 handler, applied to C210 and CC210: flag once, highlight C210
        ' only, then show its row's text.
        Try
            If Not CC210.Checked Then
                CC210.Checked = True
                CC210.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC210'")
            End If
            C210.BorderStyle = BorderStyle.Fixed3D
            C209.BorderStyle = BorderStyle.None
            C211.BorderStyle = BorderStyle.None
            C212.BorderStyle = BorderStyle.None
            C213.BorderStyle = BorderStyle.None
            C214.BorderStyle = BorderStyle.None
            C215.BorderStyle = BorderStyle.None
            C216.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            ' The row is found by ImageName, while the flag update above matched ChkBoxName.
            executereader("Select * From PalmMaster Where ImageName = 'C210'")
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

    'Yog3
    Sub P19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C211.Click
        ' Same steps as the C209 handler, applied to C211 and CC211.
        Try
            If Not CC211.Checked Then
                CC211.Checked = True
                CC211.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC211'")
            End If
            C211.BorderStyle = BorderStyle.Fixed3D
            C210.BorderStyle = BorderStyle.None
            C209.BorderStyle = BorderStyle.None
            C212.BorderStyle = BorderStyle.None
            C213.BorderStyle = BorderStyle.None
            C214.BorderStyle = BorderStyle.None
            C215.BorderStyle = BorderStyle.None
            C216.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            ' If several rows share ImageName 'C211', only the first row read is shown.
            executereader("Select * From PalmMaster Where ImageName = 'C211'")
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

    'Yog4
    Sub P20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C212.Click
        ' Same steps as the C209 handler, applied to C212 and CC212.
        Try
            If Not CC212.Checked Then
                CC212.Checked = True
                CC212.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC212'")
            End If
            C212.BorderStyle = BorderStyle.Fixed3D
            C210.BorderStyle = BorderStyle.None
            C211.BorderStyle = BorderStyle.None
            C209.BorderStyle = BorderStyle.None
            C213.BorderStyle = BorderStyle.None
            C214.BorderStyle = BorderStyle.None
            C215.BorderStyle = BorderStyle.None
            C216.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'C212'")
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

    'Yog5
    Sub P21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C213.Click
        ' Same steps as the C209 handler, applied to C213 and CC213.
        Try
            If Not CC213.Checked Then
                CC213.Checked = True
                CC213.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC213'")
            End If
            C213.BorderStyle = BorderStyle.Fixed3D
            C210.BorderStyle = BorderStyle.None
            C211.BorderStyle = BorderStyle.None
            C212.BorderStyle = BorderStyle.None
            C209.BorderStyle = BorderStyle.None
            C214.BorderStyle = BorderStyle.None
            C215.BorderStyle = BorderStyle.None
            C216.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'C213'")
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

    'Yog6
    Sub P22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C214.Click
        ' Same steps as the C209 handler, applied to C214 and CC214.
        Try
            If Not CC214.Checked Then
                CC214.Checked = True
                CC214.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC214'")
            End If
            C214.BorderStyle = BorderStyle.Fixed3D
            C210.BorderStyle = BorderStyle.None
            C211.BorderStyle = BorderStyle.None
            C212.BorderStyle = BorderStyle.None
            C213.BorderStyle = BorderStyle.None
            C209.BorderStyle = BorderStyle.None
            C215.BorderStyle = BorderStyle.None
            C216.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'C214'")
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

    'Yog7
    Sub P23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C215.Click
        ' Same steps as the C209 handler, applied to C215 and CC215.
        Try
            If Not CC215.Checked Then
                CC215.Checked = True
                CC215.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC215'")
            End If
            C215.BorderStyle = BorderStyle.Fixed3D
            C210.BorderStyle = BorderStyle.None
            C211.BorderStyle = BorderStyle.None
            C212.BorderStyle = BorderStyle.None
            C213.BorderStyle = BorderStyle.None
            C214.BorderStyle = BorderStyle.None
            C209.BorderStyle = BorderStyle.None
            C216.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'C215'")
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

    'Yog8
    Sub P24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C216.Click
        ' Same steps as the C209 handler, applied to C216 and CC216.
        Try
            If Not CC216.Checked Then
                CC216.Checked = True
                CC216.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC216'")
            End If
            C216.BorderStyle = BorderStyle.Fixed3D
            C210.BorderStyle = BorderStyle.None
            C211.BorderStyle = BorderStyle.None
            C212.BorderStyle = BorderStyle.None
            C213.BorderStyle = BorderStyle.None
            C214.BorderStyle = BorderStyle.None
            C215.BorderStyle = BorderStyle.None
            C209.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'C216'")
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
    ''' Only this button clears the selections. The previous and next buttons, and closing the
    ''' window any other way, leave the flags set.
    ''' </summary>
    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        Try
            Dim answer As String
            ' The MsgBoxResult is stored in a String as its number and compared numerically with
            ' vbYes and vbNo below.
            answer = MsgBox("If You Close This Page, All Selected Yog Lines Will Be Cancelled. Do You Wish To Exit This Page ?", MsgBoxStyle.YesNo)
            If answer = vbYes Then
                ' LIKE 'C%' matches every ImageName that begins with C, not only C209 to C216, so
                ' any other C-named row flagged Yes is also reset to No.
                executereader("update PalmMaster Set Stts=No Where ImageName like 'C%'")
                Me.Close()
            ElseIf answer = vbNo Then
                ' Choosing No leaves the form open with all ticks and flags unchanged.
                Exit Try
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' A checkbox is visible only while its image is selected, so a click on it always means
    ''' deselect. Setting Checked to False outright makes the result the same whatever state the
    ''' click itself toggled to.
    ''' </summary>
    Private Sub CS17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC209.Click
        Try
            CC209.Visible = False
            CC209.Checked = False
            ' The text panel is cleared even if it is showing a different image's text, e.g.
            ' unticking CC209 while C210's description is shown blanks that description but leaves
            ' C210's border.
            lblHdng.Text = ""
            C209.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            ' The flag is reset by ChkBoxName, matching how the C209 click handler set it.
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC209'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Deselects C210: hides and unticks CC210, clears the panel and C210's border, then resets its
    ''' flag.
    ''' </summary>
    Private Sub CS18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC210.Click
        Try
            CC210.Visible = False
            CC210.Checked = False
            lblHdng.Text = ""
            C210.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC210'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Deselects C211 in the same way as the CC209 handler.
    ''' </summary>
    Private Sub CS19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC211.Click
        Try
            CC211.Visible = False
            CC211.Checked = False
            lblHdng.Text = ""
            C211.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC211'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Deselects C212 in the same way as the CC209 handler.
    ''' </summary>
    Private Sub CS20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC212.Click
        Try
            CC212.Visible = False
            CC212.Checked = False
            lblHdng.Text = ""
            C212.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC212'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Deselects C213 in the same way as the CC209 handler.
    ''' </summary>
    Private Sub CS21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC213.Click
        Try
            CC213.Visible = False
            CC213.Checked = False
            lblHdng.Text = ""
            C213.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC213'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Deselects C214 in the same way as the CC209 handler.
    ''' </summary>
    Private Sub CS22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC214.Click
        Try
            CC214.Visible = False
            CC214.Checked = False
            lblHdng.Text = ""
            C214.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC214'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Deselects C215 in the same way as the CC209 handler.
    ''' </summary>
    Private Sub CS23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC215.Click
        Try
            CC215.Visible = False
            CC215.Checked = False
            lblHdng.Text = ""
            C215.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC215'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Deselects C216 in the same way as the CC209 handler.
    ''' </summary>
    Private Sub CS24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC216.Click
        Try
            CC216.Visible = False
            CC216.Checked = False
            lblHdng.Text = ""
            C216.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            ' The controls are updated before the query, so if the update fails the checkbox is
            ' already hidden while the stored flag stays Yes, and the next Load shows it ticked
            ' again.
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC216'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
