' Backs an MDI child form where the user picks among six pictures, HsL17 to HsL22, and reads the
' stored text for each, with every pick recorded in the PalmMaster table. On load, each picture
' whose row has Stts = Yes gets its check box shown and ticked, so picks carry over between
' visits. Clicking a picture marks it picked, gives it a 3D border and fills lblHdng and
' RichTextBox1 in English or Hindi, depending on the parent form's rbEnglish option. Clicking a
' visible check box unpicks that picture, and the close button unpicks every HsL row. Each
' database step calls executereader and then reads the shared MyReader, so every read depends on
' the executereader call just before it.
Imports System.Data.SqlClient

Public Class Head_s_Life3

    ''' <summary>
    ''' Despite its name, this handler is wired to Button1. It shows Head_s_Life2 inside the
    ''' PalmMaster MDI parent and closes this form without resetting Stts, so the picks made here
    ''' stay in the table.
    ''' </summary>
    Private Sub BtnPrv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            ' MdiParent is assigned before Show, so Head_s_Life2 opens as a child of PalmMaster.
            Head_s_Life2.MdiParent = PalmMaster : Head_s_Life2.Show() : Head_s_Life2.Focus() : Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Despite its name, this handler is wired to BtnPrv. It opens HeartLine1 in the same MDI
    ''' parent but leaves this form open, unlike the Button1 handler.
    ''' </summary>
    Private Sub btnNxt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrv.Click
        Try
            HeartLine1.MdiParent = PalmMaster : HeartLine1.Show() : HeartLine1.Focus()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the check boxes from the table. Each of the six blocks queries one ImageName and
    ''' shows its box only when a row with Stts = Yes exists. For example, if only the HsL19 row has
    ''' Stts = Yes, CHsL19 is the only box visible and ticked, and the other five are hidden and
    ''' unticked.
    ''' </summary>
    Private Sub Head_s_Life3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' This query matches on ImageName, but the click handlers set Stts by ChkBoxName. A
            ' box therefore reappears on load only when the row holding 'CHsL17' also holds
            ' 'HsL17'.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='HsL17'")
            ' Read returns True when at least one row matched. The ID value itself is never used.
            If MyReader.Read Then
                CHsL17.Checked = True
                CHsL17.Visible = True
            Else
                CHsL17.Visible = False
                CHsL17.Checked = False
            End If
            'HsL18
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='HsL18'")
            If MyReader.Read Then
                CHsL18.Checked = True
                CHsL18.Visible = True
            Else
                CHsL18.Visible = False
                CHsL18.Checked = False
            End If
            'HsL19
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='HsL19'")
            If MyReader.Read Then
                CHsL19.Checked = True
                CHsL19.Visible = True
            Else
                CHsL19.Visible = False
                CHsL19.Checked = False
            End If
            'HsL20
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='HsL20'")
            If MyReader.Read Then
                CHsL20.Checked = True
                CHsL20.Visible = True
            Else
                CHsL20.Visible = False
                CHsL20.Checked = False
            End If
            'HsL21
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='HsL21'")
            If MyReader.Read Then
                CHsL21.Checked = True
                CHsL21.Visible = True
            Else
                CHsL21.Visible = False
                CHsL21.Checked = False
            End If
            'HsL22
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='HsL22'")
            If MyReader.Read Then
                CHsL22.Checked = True
                CHsL22.Visible = True
            Else
                CHsL22.Visible = False
                CHsL22.Checked = False
            End If
            ' Setting both limits to the current size stops the user from resizing the form.
            ' Because this runs after all six queries, an exception in any of them skips it and
            ' leaves the form resizable.
            Me.MaximumSize = Me.Size
            Me.MinimumSize = Me.Size
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

#Region "Mouse Hover on Pictures"
    'HsL17
    Private Sub PictureBox1_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HsL17.MouseHover
        ' Each of the six pictures gets the hand cursor on hover and the default cursor on leave,
        ' and the pairs differ only in which picture they touch. MouseHover fires only after the
        ' pointer rests briefly, so the hand appears with a short delay.
        Me.HsL17.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox1_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HsL17.MouseLeave
        Me.HsL17.Cursor = Cursors.Default
    End Sub

    'HsL18
    Private Sub PictureBox2_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HsL18.MouseHover
        Me.HsL18.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox2_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HsL18.MouseLeave
        Me.HsL18.Cursor = Cursors.Default
    End Sub

    'HsL19
    Private Sub PictureBox3_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HsL19.MouseHover
        Me.HsL19.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox3_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HsL19.MouseLeave
        Me.HsL19.Cursor = Cursors.Default
    End Sub

    'HsL20
    Private Sub PictureBox7_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HsL20.MouseHover
        Me.HsL20.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox7_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HsL20.MouseLeave
        Me.HsL20.Cursor = Cursors.Default
    End Sub

    'HsL21
    Private Sub PictureBox4_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HsL21.MouseHover
        Me.HsL21.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox4_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HsL21.MouseLeave
        Me.HsL21.Cursor = Cursors.Default
    End Sub

    'HsL22
    Private Sub PictureBox8_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HsL22.MouseHover
        Me.HsL22.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox8_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HsL22.MouseLeave
        Me.HsL22.Cursor = Cursors.Default
    End Sub
#End Region

#Region "Display Data Selected From Pictures"
    ''' <summary>
    ''' Selects picture HsL17. If its box is not yet ticked, it marks the picture picked in the
    ''' table. It then moves the 3D highlight to this picture alone and shows its heading and
    ''' description. P18_Click to P22_Click follow the same steps for their own picture and box.
    ''' </summary>
    Sub P17_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles HsL17.Click
        Try
            ' Because of this guard, clicking an already picked picture only redisplays its text
            ' and does not write to the table again.
            If CHsL17.Checked = False Then
                CHsL17.Checked = True
                CHsL17.Visible = True
                ' Stts is set by ChkBoxName here, while the Load handler reads it back by
                ' ImageName.
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CHsL17'")
            End If
            ' At most one picture carries the Fixed3D border at a time, because each click handler
            ' sets its own picture and resets the other five to None.
            HsL17.BorderStyle = BorderStyle.Fixed3D
            HsL18.BorderStyle = BorderStyle.None
            HsL19.BorderStyle = BorderStyle.None
            HsL20.BorderStyle = BorderStyle.None
            HsL21.BorderStyle = BorderStyle.None
            HsL22.BorderStyle = BorderStyle.None
            ' Clearing first means that if no row is found, the label and text box stay empty
            ' instead of keeping the previous picture's text.
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'HsL17'")
            If MyReader.Read Then
                ' The language is read from the parent form's rbEnglish option at click time.
                ' Switching language therefore affects the next picture click, not text already on
                ' screen.
                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish
                    RichTextBox1.Font = fntEnglish
                    ' English headings get " :-" appended, so a Heading of "Break" is shown as
                    ' "Break :-". The Hindi HeadingH below is shown exactly as stored.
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
    'HsL18
    Sub P18_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles HsL18.Click
        ' Same steps as P17_Click, applied to HsL18 and CHsL18.
        Try
            If CHsL18.Checked = False Then
                CHsL18.Checked = True
                CHsL18.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CHsL18'")
            End If
            HsL18.BorderStyle = BorderStyle.Fixed3D
            HsL17.BorderStyle = BorderStyle.None
            HsL19.BorderStyle = BorderStyle.None
            HsL20.BorderStyle = BorderStyle.None
            HsL21.BorderStyle = BorderStyle.None
            HsL22.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'HsL18'")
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
    'HsL19
    Sub P19_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles HsL19.Click
        ' Same steps as P17_Click, applied to HsL19 and CHsL19.
        Try
            If CHsL19.Checked = False Then
                CHsL19.Checked = True
                CHsL19.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CHsL19'")
            End If
            HsL19.BorderStyle = BorderStyle.Fixed3D
            HsL18.BorderStyle = BorderStyle.None
            HsL17.BorderStyle = BorderStyle.None
            HsL20.BorderStyle = BorderStyle.None
            HsL21.BorderStyle = BorderStyle.None
            HsL22.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'HsL19'")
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

    'HsL20
    Sub P20_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles HsL20.Click
        ' Same steps as P17_Click, applied to HsL20 and CHsL20.
        Try
            If CHsL20.Checked = False Then
                CHsL20.Checked = True
                CHsL20.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CHsL20'")
            End If
            HsL20.BorderStyle = BorderStyle.Fixed3D
            HsL18.BorderStyle = BorderStyle.None
            HsL19.BorderStyle = BorderStyle.None
            HsL17.BorderStyle = BorderStyle.None
            HsL21.BorderStyle = BorderStyle.None
            HsL22.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'HsL20'")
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

    'HsL21
    Sub P21_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles HsL21.Click
        ' Same steps as P17_Click, applied to HsL21 and CHsL21.
        Try
            If CHsL21.Checked = False Then
                CHsL21.Checked = True
                CHsL21.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CHsL21'")
            End If
            HsL21.BorderStyle = BorderStyle.Fixed3D
            HsL18.BorderStyle = BorderStyle.None
            HsL19.BorderStyle = BorderStyle.None
            HsL20.BorderStyle = BorderStyle.None
            HsL17.BorderStyle = BorderStyle.None
            HsL22.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'HsL21'")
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

    'HsL22
    Sub P22_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles HsL22.Click
        ' Same steps as P17_Click, applied to HsL22 and CHsL22.
        Try
            If CHsL22.Checked = False Then
                CHsL22.Checked = True
                CHsL22.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CHsL22'")
            End If
            HsL22.BorderStyle = BorderStyle.Fixed3D
            HsL18.BorderStyle = BorderStyle.None
            HsL19.BorderStyle = BorderStyle.None
            HsL20.BorderStyle = BorderStyle.None
            HsL21.BorderStyle = BorderStyle.None
            HsL17.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'HsL22'")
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
#End Region

    ''' <summary>
    ''' Asks for confirmation before leaving. Yes resets Stts to No for every row whose ImageName
    ''' starts with HsL and then closes the form. No returns and changes nothing.
    ''' </summary>
    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        Try
            Dim answer As String
            answer = MsgBox("If You Close This Page, All Selected Head Line Saparated From Life Lines Will Be Cancelled. Do You Wish To Exit This Page ?", MsgBoxStyle.YesNo)
            If answer = vbYes Then
                ' LIKE 'HsL%' matches any ImageName with that prefix. Rows for pictures outside
                ' HsL17 to HsL22, such as an 'HsL5' row, are reset too, not just the six on this
                ' form.
                executereader("update PalmMaster Set Stts=No Where ImageName like 'HsL%'")
                Me.Close()
            ElseIf answer = vbNo Then
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

#Region "Click on Check boxes for image erase from screen"
    ''' <summary>
    ''' Unpicks HsL17: hides and unticks its box, removes the picture's border, clears the text area
    ''' and sets Stts back to No, so the box stays hidden on the next load. CHsL18_Click to
    ''' CHsL22_Click do the same for their own picture.
    ''' </summary>
    Private Sub CHsL17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CHsL17.Click
        Try
            CHsL17.Visible = False
            CHsL17.Checked = False
            ' The heading and text are cleared even when another picture's text is on screen,
            ' because the handler never checks which picture the label belongs to.
            lblHdng.Text = ""
            HsL17.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            ' Once the box is hidden it cannot be clicked. Clicking the picture is then the only
            ' way to tick it and set Stts to Yes again.
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CHsL17'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same steps as CHsL17_Click, applied to CHsL18 and HsL18.
    ''' </summary>
    Private Sub CHsL18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CHsL18.Click
        Try
            CHsL18.Visible = False
            CHsL18.Checked = False
            lblHdng.Text = ""
            HsL18.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CHsL18'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same steps as CHsL17_Click, applied to CHsL19 and HsL19.
    ''' </summary>
    Private Sub CHsL19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CHsL19.Click
        Try
            CHsL19.Visible = False
            CHsL19.Checked = False
            lblHdng.Text = ""
            HsL19.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CHsL19'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same steps as CHsL17_Click, applied to CHsL20 and HsL20.
    ''' </summary>
    Private Sub CHsL20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CHsL20.Click
        Try
            CHsL20.Visible = False
            CHsL20.Checked = False
            lblHdng.Text = ""
            HsL20.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CHsL20'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same steps as CHsL17_Click, applied to CHsL21 and HsL21.
    ''' </summary>
    Private Sub CHsL21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CHsL21.Click
        Try
            CHsL21.Visible = False
            CHsL21.Checked = False
            lblHdng.Text = ""
            HsL21.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CHsL21'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same steps as CHsL17_Click, applied to CHsL22 and HsL22.
    ''' </summary>
    Private Sub CHsL22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CHsL22.Click
        Try
            CHsL22.Visible = False
            CHsL22.Checked = False
            lblHdng.Text = ""
            HsL22.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CHsL22'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
#End Region

End Class
