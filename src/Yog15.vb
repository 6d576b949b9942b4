' Lets the user pick among eight pictures, C113 to C120, each paired with a CC checkbox that marks
' it as chosen, and shows the heading and description stored for the picked one. The chosen state
' lives in the Stts column of the PalmMaster table: loading the form reads it to tick and show the
' matching checkboxes, clicking a picture sets it to yes, clicking a ticked checkbox sets it back
' to no, and the Close button clears it for the whole C group after the user confirms. Every
' database call here goes through executereader, and each read checks MyReader straight after that
' call, so the two are used as a pair. Previous and Next hand over to the Yog14 and Yog16 forms
' inside the PalmMaster MDI parent without touching the stored Stts values.
Imports System.Windows.Forms

Public Class Yog15

    ''' <summary>
    ''' Opens Yog14 as a child of PalmMaster and then closes this form. The next page is shown
    ''' before Me.Close, so the MDI parent is never left without a visible child while switching.
    ''' Unlike BtnClose, this keeps every stored selection, so it reappears when the form is loaded
    ''' again.
    ''' </summary>
    Private Sub BtnPrv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrv.Click
        Try
            Yog14.MdiParent = PalmMaster
            Yog14.Show()
            Yog14.Focus()
            Me.Close()
        Catch ex As Exception
            ' Any failure, including a database error, is shown as a message box and the current
            ' form stays open. Every handler below follows the same pattern.
            MsgBox(ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Same hand-over as BtnPrv_Click, but to Yog16. Stts values are kept, so picks made here are
    ''' still stored when the user moves on.
    ''' </summary>
    Private Sub btnNxt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNxt.Click
        Try
            Yog16.MdiParent = PalmMaster
            Yog16.Show()
            Yog16.Focus()
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the checkbox state from the database, so ticks survive closing and reopening the
    ''' form. The eight blocks differ only in the ImageName they query and the checkbox they set.
    ''' </summary>
    Private Sub Yog15_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' For example, if the row with ImageName 'C113' has Stts = Yes, the query returns that
            ' row, Read gives True, and CC113 is shown ticked. If the row has Stts = No, or no
            ' such row exists, Read gives False and CC113 is hidden and unticked.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C113'")
            ' Only whether a row exists matters here. The returned ID value is never read.
            If MyReader.Read = True Then
                CC113.Checked = True
                CC113.Visible = True
            Else
                CC113.Visible = False
                CC113.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C114'")
            If MyReader.Read = True Then
                CC114.Checked = True
                CC114.Visible = True
            Else
                CC114.Visible = False
                CC114.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C115'")
            If MyReader.Read = True Then
                CC115.Checked = True
                CC115.Visible = True
            Else
                CC115.Visible = False
                CC115.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C116'")
            If MyReader.Read = True Then
                CC116.Checked = True
                CC116.Visible = True
            Else
                CC116.Visible = False
                CC116.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C117'")
            If MyReader.Read = True Then
                CC117.Checked = True
                CC117.Visible = True
            Else
                CC117.Visible = False
                CC117.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C118'")
            If MyReader.Read = True Then
                CC118.Checked = True
                CC118.Visible = True
            Else
                CC118.Visible = False
                CC118.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C119'")
            If MyReader.Read = True Then
                CC119.Checked = True
                CC119.Visible = True
            Else
                CC119.Visible = False
                CC119.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C120'")
            If MyReader.Read = True Then
                CC120.Checked = True
                CC120.Visible = True
            Else
                CC120.Visible = False
                CC120.Checked = False
            End If
            ' Setting both limits to the current size stops the user from resizing the form. The
            ' fixed layout of the eight pictures and the text panel is kept as designed.
            Me.MaximumSize = Me.Size
            Me.MinimumSize = Me.Size
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The hover and leave handlers for C113 to C120 come in pairs. The hand cursor shows that a
    ''' picture can be clicked, and the leave handler restores the default cursor. The handler names
    ''' do not match the controls they handle, so use the Handles clause when tracing which control
    ''' a handler belongs to.
    ''' </summary>
    Private Sub PictureBox1_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C113.MouseHover
        C113.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C113.MouseLeave
        C113.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox2_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C114.MouseHover
        C114.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C114.MouseLeave
        C114.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox3_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C115.MouseHover
        C115.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C115.MouseLeave
        C115.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox7_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C116.MouseHover
        C116.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox7_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C116.MouseLeave
        C116.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox4_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C117.MouseHover
        C117.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C117.MouseLeave
        C117.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox8_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C118.MouseHover
        C118.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox8_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C118.MouseLeave
        C118.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox5_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C119.MouseHover
        C119.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox5_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C119.MouseLeave
        C119.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox6_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C120.MouseHover
        C120.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox6_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C120.MouseLeave
        C120.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Picks picture C113 in three steps. First it records the pick once, then it highlights C113
    ''' alone, then it fills the heading and text from the table in the chosen language. P18_Click
    ''' to P24_Click repeat the same steps for C114 to C120.
    ''' </summary>
    Sub P17_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles C113.Click
        Try
            ' The update runs only when CC113 is not yet ticked. Clicking an already chosen
            ' picture just redisplays its text and does not write to the database again.
            If (CC113.Checked = False) Then
                CC113.Checked = True
                CC113.Visible = True
                ' The row is flagged by its ChkBoxName, while Yog15_Load and the text lookup below
                ' match on ImageName. Both columns must point to the same row for a tick to
                ' reappear on reload.
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC113'")
            End If

            ' Only one picture carries the Fixed3D border at a time. Each click handler sets its
            ' own picture and explicitly clears the other seven, so a new picture added to the
            ' form must be added to all eight handlers.
            C113.BorderStyle = BorderStyle.Fixed3D
            C114.BorderStyle = BorderStyle.None
            C115.BorderStyle = BorderStyle.None
            C116.BorderStyle = BorderStyle.None
            C117.BorderStyle = BorderStyle.None
            C118.BorderStyle = BorderStyle.None
            C119.BorderStyle = BorderStyle.None
            C120.BorderStyle = BorderStyle.None

            ' The panel is cleared before the lookup. If no row matches, the user sees empty
            ' fields instead of the previous picture's text.
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = '" & "C113" & "'")
            If MyReader.Read = True Then
                ' The language comes from the rbEnglish radio button on the PalmMaster form, read
                ' at the moment of the click. Switching language later does not refresh text that
                ' is already shown.
                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish
                    RichTextBox1.Font = fntEnglish
                    ' English headings get " :-" added, so a Heading of "Life" shows as "Life :-".
                    ' The HeadingH branch below adds no suffix.
                    lblHdng.Text = MyReader("Heading") & " :-"
                    RichTextBox1.Text = MyReader("Desc")
                Else
                    ' Any other radio choice falls through to the H columns with fntHindi. Both
                    ' fonts are shared values defined outside this form.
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
    ''' Same sequence as P17_Click for picture C114: it ticks and stores CC114 if needed, borders
    ''' only C114, then shows that row's text.
    ''' </summary>
    Sub P18_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles C114.Click
        Try
            If (CC114.Checked = False) Then
                CC114.Checked = True
                CC114.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC114'")
            End If

            C114.BorderStyle = BorderStyle.Fixed3D
            C113.BorderStyle = BorderStyle.None
            C115.BorderStyle = BorderStyle.None
            C116.BorderStyle = BorderStyle.None
            C117.BorderStyle = BorderStyle.None
            C118.BorderStyle = BorderStyle.None
            C119.BorderStyle = BorderStyle.None
            C120.BorderStyle = BorderStyle.None

            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = '" & "C114" & "'")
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
    ''' Same sequence as P17_Click for picture C115 and its checkbox CC115.
    ''' </summary>
    Sub P19_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles C115.Click
        Try
            If (CC115.Checked = False) Then
                CC115.Checked = True
                CC115.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC115'")
            End If

            C115.BorderStyle = BorderStyle.Fixed3D
            C114.BorderStyle = BorderStyle.None
            C113.BorderStyle = BorderStyle.None
            C116.BorderStyle = BorderStyle.None
            C117.BorderStyle = BorderStyle.None
            C118.BorderStyle = BorderStyle.None
            C119.BorderStyle = BorderStyle.None
            C120.BorderStyle = BorderStyle.None

            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = '" & "C115" & "'")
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
    ''' Same sequence as P17_Click for picture C116 and its checkbox CC116.
    ''' </summary>
    Sub P20_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles C116.Click
        Try
            If (CC116.Checked = False) Then
                CC116.Checked = True
                CC116.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC116'")
            End If

            C116.BorderStyle = BorderStyle.Fixed3D
            C114.BorderStyle = BorderStyle.None
            C115.BorderStyle = BorderStyle.None
            C113.BorderStyle = BorderStyle.None
            C117.BorderStyle = BorderStyle.None
            C118.BorderStyle = BorderStyle.None
            C119.BorderStyle = BorderStyle.None
            C120.BorderStyle = BorderStyle.None

            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = '" & "C116" & "'")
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
    ''' Same sequence as P17_Click for picture C117 and its checkbox CC117.
    ''' </summary>
    Sub P21_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles C117.Click
        Try
            If (CC117.Checked = False) Then
                CC117.Checked = True
                CC117.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC117'")
            End If

            C117.BorderStyle = BorderStyle.Fixed3D
            C114.BorderStyle = BorderStyle.None
            C115.BorderStyle = BorderStyle.None
            C116.BorderStyle = BorderStyle.None
            C113.BorderStyle = BorderStyle.None
            C118.BorderStyle = BorderStyle.None
            C119.BorderStyle = BorderStyle.None
            C120.BorderStyle = BorderStyle.None

            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = '" & "C117" & "'")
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
    ''' Same sequence as P17_Click for picture C118 and its checkbox CC118.
    ''' </summary>
    Sub P22_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles C118.Click
        Try
            If (CC118.Checked = False) Then
                CC118.Checked = True
                CC118.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC118'")
            End If

            C118.BorderStyle = BorderStyle.Fixed3D
            C114.BorderStyle = BorderStyle.None
            C115.BorderStyle = BorderStyle.None
            C116.BorderStyle = BorderStyle.None
            C117.BorderStyle = BorderStyle.None
            C113.BorderStyle = BorderStyle.None
            C119.BorderStyle = BorderStyle.None
            C120.BorderStyle = BorderStyle.None

            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = '" & "C118" & "'")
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
    ''' Same sequence as P17_Click for picture C119 and its checkbox CC119.
    ''' </summary>
    Sub P23_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles C119.Click
        Try
            If (CC119.Checked = False) Then
                CC119.Checked = True
                CC119.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC119'")
            End If

            C119.BorderStyle = BorderStyle.Fixed3D
            C114.BorderStyle = BorderStyle.None
            C115.BorderStyle = BorderStyle.None
            C116.BorderStyle = BorderStyle.None
            C117.BorderStyle = BorderStyle.None
            C118.BorderStyle = BorderStyle.None
            C113.BorderStyle = BorderStyle.None
            C120.BorderStyle = BorderStyle.None

            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = '" & "C119" & "'")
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
    ''' Same sequence as P17_Click for picture C120 and its checkbox CC120.
    ''' </summary>
    Sub P24_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles C120.Click
        Try
            If (CC120.Checked = False) Then
                CC120.Checked = True
                CC120.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC120'")
            End If

            C120.BorderStyle = BorderStyle.Fixed3D
            C114.BorderStyle = BorderStyle.None
            C115.BorderStyle = BorderStyle.None
            C116.BorderStyle = BorderStyle.None
            C117.BorderStyle = BorderStyle.None
            C118.BorderStyle = BorderStyle.None
            C119.BorderStyle = BorderStyle.None
            C113.BorderStyle = BorderStyle.None

            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = '" & "C120" & "'")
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
    ''' Leaves the page and discards all picks, but only after a Yes/No confirmation. This is the
    ''' only handler here that clears the stored state in bulk. Previous and Next leave it
    ''' untouched.
    ''' </summary>
    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        Try
            Dim answer As String = MsgBox("If You Close This Page, All Selected Yog Lines Will Be Cancelled. Do You Wish To Exit This Page ?", MsgBoxStyle.YesNo)
            If answer = vbYes Then
                ' Unlike the per-checkbox updates, which match one ChkBoxName, this sets Stts to
                ' No for every row whose ImageName fits the pattern 'C%'. It is therefore not
                ' limited to the eight entries shown on this form, and picks made on other pages
                ' with C-prefixed rows are cleared too.
                executereader("update PalmMaster Set Stts=No Where ImageName like 'C%'")
                Me.Close()
            ElseIf answer = vbNo Then
                ' Choosing No leaves both the database and the form as they are.
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Clicking a ticked CC113 cancels the pick. It hides and unticks the box, removes C113's
    ''' border and stores Stts=No. CS18_Click to CS24_Click do the same for CC114 to CC120.
    ''' </summary>
    Private Sub CS17_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CC113.Click
        Try
            ' The box is hidden as well as unticked. It becomes visible again only when picture
            ' C113 is clicked or the form reloads with the row flagged.
            CC113.Visible = False
            CC113.Checked = False
            ' The heading and text are cleared even when they belong to a different picture that
            ' is currently shown. That picture keeps its border but loses its displayed text.
            lblHdng.Text = ""
            C113.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC113'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Cancels the pick for CC114 in the same way as CS17_Click, clearing C114's border and storing
    ''' Stts=No for that checkbox.
    ''' </summary>
    Private Sub CS18_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CC114.Click
        Try
            CC114.Visible = False
            CC114.Checked = False
            lblHdng.Text = ""
            C114.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC114'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Cancels the pick for CC115 in the same way as CS17_Click, clearing C115's border and storing
    ''' Stts=No.
    ''' </summary>
    Private Sub CS19_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CC115.Click
        Try
            CC115.Visible = False
            CC115.Checked = False
            lblHdng.Text = ""
            C115.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC115'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Cancels the pick for CC116 in the same way as CS17_Click, clearing C116's border and storing
    ''' Stts=No.
    ''' </summary>
    Private Sub CS20_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CC116.Click
        Try
            CC116.Visible = False
            CC116.Checked = False
            lblHdng.Text = ""
            C116.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC116'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Cancels the pick for CC117 in the same way as CS17_Click, clearing C117's border and storing
    ''' Stts=No.
    ''' </summary>
    Private Sub CS21_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CC117.Click
        Try
            CC117.Visible = False
            CC117.Checked = False
            lblHdng.Text = ""
            C117.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC117'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Cancels the pick for CC118 in the same way as CS17_Click, clearing C118's border and storing
    ''' Stts=No.
    ''' </summary>
    Private Sub CS22_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CC118.Click
        Try
            CC118.Visible = False
            CC118.Checked = False
            lblHdng.Text = ""
            C118.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC118'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Cancels the pick for CC119 in the same way as CS17_Click, clearing C119's border and storing
    ''' Stts=No.
    ''' </summary>
    Private Sub CS23_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CC119.Click
        Try
            CC119.Visible = False
            CC119.Checked = False
            lblHdng.Text = ""
            C119.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC119'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Cancels the pick for CC120 in the same way as CS17_Click, clearing C120's border and storing
    ''' Stts=No.
    ''' </summary>
    Private Sub CS24_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CC120.Click
        Try
            CC120.Visible = False
            CC120.Checked = False
            lblHdng.Text = ""
            C120.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC120'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
