''' <summary>
''' Keeps seven picture boxes, HR49 to HR55, in step with the Stts flag of their rows in the
''' PalmMaster table, and shows the heading and description for whichever picture was clicked last.
''' Load reads Stts for each ImageName and shows and ticks the matching CHR checkbox only when a row
''' has Stts = Yes. Clicking a picture sets that row's Stts to yes, highlights the picture alone and
''' fills lblHdng and RichTextBox1 in the language picked on the PalmMaster form. Clicking a
''' checkbox reverses this for one row, and BtnClose resets every HR row. Every query goes through
''' executereader, and the results are read from the shared MyReader straight after each call.
''' </summary>
Public Class HeartLine7

    ''' <summary>
    ''' Goes back to HeartLine6 in the same MDI parent and then closes this form, so the Stts flags
    ''' saved for this form's pictures stay in the table.
    ''' </summary>
    Private Sub BtnPrv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrv.Click
        Try
            ' MdiParent has to be set before Show so that the form opens inside PalmMaster and not
            ' as a separate top-level window.
            HeartLine6.MdiParent = PalmMaster
            HeartLine6.Show()
            HeartLine6.Focus()
            ' Close runs only after the previous form has been shown, so the MDI parent is never
            ' left without a child; if any earlier step throws, this form stays open.
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Opens FateLine1 inside PalmMaster. Unlike BtnPrv, it does not close this form, so both forms
    ''' stay open as MDI children.
    ''' </summary>
    Private Sub btnNxt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNxt.Click
        Try
            FateLine1.MdiParent = PalmMaster
            FateLine1.Show()
            FateLine1.Focus()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Runs on this form's Load.
    ''' </summary>
    Private Sub HeartLine7_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Rebuilds the checkbox state from the database rather than from any earlier session of
        ' the form, so a row marked on a previous visit shows up ticked again. Each of the seven
        ' blocks runs one query and reads it before the next call replaces MyReader.
        Try
            ' For example, if the HR49 row has Stts = Yes, Read returns True and CHR49 appears
            ' ticked; if the row is missing or Stts is not Yes, no row comes back and CHR49 is
            ' hidden and unticked.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='HR49'")
            ' Only the first row is checked, so two matching rows for the same ImageName have the
            ' same effect as one.
            If MyReader.Read = True Then
                CHR49.Checked = True
                CHR49.Visible = True
            Else
                CHR49.Visible = False
                CHR49.Checked = False
            End If

            ' Same pattern as HR49, paired with CHR50.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='HR50'")
            If MyReader.Read = True Then
                CHR50.Checked = True
                CHR50.Visible = True
            Else
                CHR50.Visible = False
                CHR50.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='HR51'")
            If MyReader.Read = True Then
                CHR51.Checked = True
                CHR51.Visible = True
            Else
                CHR51.Visible = False
                CHR51.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='HR52'")
            If MyReader.Read = True Then
                CHR52.Checked = True
                CHR52.Visible = True
            Else
                CHR52.Visible = False
                CHR52.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='HR53'")
            If MyReader.Read = True Then
                CHR53.Checked = True
                CHR53.Visible = True
            Else
                CHR53.Visible = False
                CHR53.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='HR54'")
            If MyReader.Read = True Then
                CHR54.Checked = True
                CHR54.Visible = True
            Else
                CHR54.Visible = False
                CHR54.Checked = False
            End If

            ' Last of the seven blocks; an exception in any earlier block skips every block after
            ' it and the size lock below, because they share one Try.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='HR55'")
            If MyReader.Read = True Then
                CHR55.Checked = True
                CHR55.Visible = True
            Else
                CHR55.Visible = False
                CHR55.Checked = False
            End If
            ' Setting both limits to the current size stops the user from resizing the form. This
            ' runs only when all seven queries succeed.
            Me.MaximumSize = Me.Size
            Me.MinimumSize = Me.Size
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Each hover and leave pair switches the picture's cursor to a hand and back, so the seven
    ''' clickable pictures look clickable. The handler names do not match the controls; the Handles
    ''' clause decides which picture each one serves.
    ''' </summary>
    Private Sub PictureBox1_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HR49.MouseHover
        HR49.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox1_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HR49.MouseLeave
        HR49.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox2_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HR50.MouseHover
        HR50.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox2_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HR50.MouseLeave
        HR50.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox3_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HR51.MouseHover
        HR51.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox3_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HR51.MouseLeave
        HR51.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox7_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HR52.MouseHover
        HR52.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox7_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HR52.MouseLeave
        HR52.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox4_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HR53.MouseHover
        HR53.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox4_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HR53.MouseLeave
        HR53.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox8_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HR54.MouseHover
        HR54.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox8_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HR54.MouseLeave
        HR54.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox5_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HR55.MouseHover
        HR55.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox5_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HR55.MouseLeave
        HR55.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Marks HR49 as selected both on screen and in the table, then shows its text. The six
    ''' handlers that follow repeat these steps, each for its own HR number and CHR checkbox.
    ''' </summary>
    Public Sub P17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HR49.Click
        Try
            ' The update runs only when the box is unticked, so clicking an already selected
            ' picture just redisplays its text and writes nothing. The update finds the row by
            ' ChkBoxName, while the select below finds it by ImageName, so the CHR49 and HR49
            ' values must sit on the same row for the two to agree.
            If CHR49.Checked = False Then
                CHR49.Checked = True
                CHR49.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CHR49'")
            End If
            ' Only the clicked picture gets the 3D border and the other six are cleared, so
            ' exactly one picture looks highlighted after any picture click.
            HR49.BorderStyle = BorderStyle.Fixed3D
            HR50.BorderStyle = BorderStyle.None
            HR51.BorderStyle = BorderStyle.None
            HR52.BorderStyle = BorderStyle.None
            HR53.BorderStyle = BorderStyle.None
            HR54.BorderStyle = BorderStyle.None
            HR55.BorderStyle = BorderStyle.None
            ' Clearing first means that if no row matches HR49, both controls stay empty and do
            ' not keep the previous picture's text.
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'HR49'")
            If MyReader.Read = True Then
                ' The language comes from the radio button on the PalmMaster form at the moment of
                ' the click, so switching language later has no effect until a picture is clicked
                ' again.
                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish
                    RichTextBox1.Font = fntEnglish
                    ' Only the English heading gets a suffix: a Heading value of "Love" is shown
                    ' as "Love :-", while HeadingH is shown as stored.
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
    ''' Same steps as P17_Click, for the HR50 picture, the CHR50 checkbox and the HR50 row.
    ''' </summary>
    Public Sub P18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HR50.Click
        Try
            If CHR50.Checked = False Then
                CHR50.Checked = True
                CHR50.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CHR50'")
            End If
            ' The clicked picture is set first and the other six are cleared; the order does not
            ' matter because HR50 is not in the cleared list.
            HR50.BorderStyle = BorderStyle.Fixed3D
            HR49.BorderStyle = BorderStyle.None
            HR51.BorderStyle = BorderStyle.None
            HR52.BorderStyle = BorderStyle.None
            HR53.BorderStyle = BorderStyle.None
            HR54.BorderStyle = BorderStyle.None
            HR55.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'HR50'")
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
    ''' Same steps as P17_Click, for HR51 and CHR51.
    ''' </summary>
    Public Sub P19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HR51.Click
        Try
            If CHR51.Checked = False Then
                CHR51.Checked = True
                CHR51.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CHR51'")
            End If
            HR51.BorderStyle = BorderStyle.Fixed3D
            HR50.BorderStyle = BorderStyle.None
            HR49.BorderStyle = BorderStyle.None
            HR52.BorderStyle = BorderStyle.None
            HR53.BorderStyle = BorderStyle.None
            HR54.BorderStyle = BorderStyle.None
            HR55.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'HR51'")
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
    ''' Same steps as P17_Click, for HR52 and CHR52.
    ''' </summary>
    Public Sub P20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HR52.Click
        Try
            If CHR52.Checked = False Then
                CHR52.Checked = True
                CHR52.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CHR52'")
            End If
            HR52.BorderStyle = BorderStyle.Fixed3D
            HR50.BorderStyle = BorderStyle.None
            HR51.BorderStyle = BorderStyle.None
            HR49.BorderStyle = BorderStyle.None
            HR53.BorderStyle = BorderStyle.None
            HR54.BorderStyle = BorderStyle.None
            HR55.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'HR52'")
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
    ''' Same steps as P17_Click, for HR53 and CHR53.
    ''' </summary>
    Public Sub P21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HR53.Click
        Try
            If CHR53.Checked = False Then
                CHR53.Checked = True
                CHR53.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CHR53'")
            End If
            HR53.BorderStyle = BorderStyle.Fixed3D
            HR50.BorderStyle = BorderStyle.None
            HR51.BorderStyle = BorderStyle.None
            HR52.BorderStyle = BorderStyle.None
            HR49.BorderStyle = BorderStyle.None
            HR54.BorderStyle = BorderStyle.None
            HR55.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'HR53'")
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
    ''' Same steps as P17_Click, for HR54 and CHR54.
    ''' </summary>
    Public Sub P22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HR54.Click
        Try
            If CHR54.Checked = False Then
                CHR54.Checked = True
                CHR54.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CHR54'")
            End If
            HR54.BorderStyle = BorderStyle.Fixed3D
            HR50.BorderStyle = BorderStyle.None
            HR51.BorderStyle = BorderStyle.None
            HR52.BorderStyle = BorderStyle.None
            HR53.BorderStyle = BorderStyle.None
            HR49.BorderStyle = BorderStyle.None
            HR55.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'HR54'")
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
    ''' Same steps as P17_Click, for HR55 and CHR55; it is the last of the seven picture handlers.
    ''' </summary>
    Public Sub P23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HR55.Click
        Try
            If CHR55.Checked = False Then
                CHR55.Checked = True
                CHR55.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CHR55'")
            End If
            HR55.BorderStyle = BorderStyle.Fixed3D
            HR50.BorderStyle = BorderStyle.None
            HR51.BorderStyle = BorderStyle.None
            HR52.BorderStyle = BorderStyle.None
            HR53.BorderStyle = BorderStyle.None
            HR54.BorderStyle = BorderStyle.None
            HR49.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'HR55'")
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
    ''' Asks the user to confirm, then clears every HR selection in the table before closing, unlike
    ''' BtnPrv, which keeps them.
    ''' </summary>
    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        Try
            Dim answer As String

            ' MsgBox returns a MsgBoxResult; it is stored in a String here and compared with the
            ' enum values below through Visual Basic's implicit conversion.
            answer = MsgBox("If You Close This Page, All Selected Heart Lines Will Be Cancelled. Do You Wish To Exit This Page ?", MsgBoxStyle.YesNo)
            If answer = MsgBoxResult.Yes Then
                ' LIKE 'HR%' matches every row whose ImageName begins with HR, not only the seven
                ' this form shows, so selections made on other forms of this set are reset as
                ' well.
                executereader("update PalmMaster Set Stts=No Where ImageName like 'HR%'")
                ' The form closes only after the update returns; if the update throws, the catch
                ' shows the message and the form stays open.
                Me.Close()
            ElseIf answer = MsgBoxResult.No Then
                ' Choosing No leaves the form and every Stts flag as they were.
                Exit Sub
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Clicking a visible ticked checkbox undoes the HR49 selection. The box is hidden, so the only
    ''' way to select HR49 again is to click the picture.
    ''' </summary>
    Private Sub CHR49_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CHR49.Click
        Try
            CHR49.Visible = False
            CHR49.Checked = False
            ' The heading and description are cleared even when they currently show another
            ' picture's text, because nothing records which picture is being displayed.
            lblHdng.Text = ""
            ' Only this picture's border is removed, so if another picture was highlighted, its
            ' border stays.
            HR49.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            ' The update finds the row by ChkBoxName, the same key the picture click uses to set
            ' it, so the two cancel each other out.
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CHR49'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same undo as CHR49_Click, for CHR50 and the HR50 picture.
    ''' </summary>
    Private Sub CHR50_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CHR50.Click
        Try
            CHR50.Visible = False
            CHR50.Checked = False
            lblHdng.Text = ""
            HR50.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CHR50'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same undo as CHR49_Click, for CHR51 and the HR51 picture.
    ''' </summary>
    Private Sub CHR51_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CHR51.Click
        Try
            CHR51.Visible = False
            CHR51.Checked = False
            lblHdng.Text = ""
            HR51.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CHR51'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same undo as CHR49_Click, for CHR52 and the HR52 picture.
    ''' </summary>
    Private Sub CHR52_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CHR52.Click
        Try
            CHR52.Visible = False
            CHR52.Checked = False
            lblHdng.Text = ""
            HR52.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CHR52'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same undo as CHR49_Click, for CHR53 and the HR53 picture.
    ''' </summary>
    Private Sub CHR53_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CHR53.Click
        Try
            CHR53.Visible = False
            CHR53.Checked = False
            lblHdng.Text = ""
            HR53.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CHR53'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same undo as CHR49_Click, for CHR54 and the HR54 picture.
    ''' </summary>
    Private Sub CHR54_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CHR54.Click
        Try
            CHR54.Visible = False
            CHR54.Checked = False
            lblHdng.Text = ""
            HR54.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CHR54'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same undo as CHR49_Click, for CHR55 and the HR55 picture; it is the last of the seven
    ''' checkbox handlers.
    ''' </summary>
    Private Sub CHR55_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CHR55.Click
        Try
            CHR55.Visible = False
            CHR55.Checked = False
            lblHdng.Text = ""
            HR55.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            ' As in the other undo handlers, the screen is reset before the table is written, so
            ' if this update fails the box is already hidden while the row still has Stts set to
            ' yes, and the next Load shows the box ticked again.
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CHR55'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
