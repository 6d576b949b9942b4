' Shows eight pictures, S25 to S32, each paired with a checkbox CS25 to CS32, and keeps whether
' each pair is selected in the Stts column of the PalmMaster table. On load a checkbox is shown
' and ticked only if its picture's row is already marked selected. Clicking a picture marks it
' selected, highlights it alone, and shows its heading and description in English or Hindi
' according to the parent form's rbEnglish choice; clicking a ticked checkbox unmarks it. Every
' database step calls executereader and then reads the result from MyReader. Prev and Next swap
' this form for SunLine3 or SunLine5 inside the PalmMaster MDI parent and leave the stored
' selections alone, while Close asks first and then clears Stts on rows whose ImageName starts
' with S.
Imports System.Data.SqlClient
Public Class SunLine4
    ''' <summary>
    ''' Opens SunLine3 and closes this form without touching Stts, so selections already written to
    ''' the table reappear the next time this form loads.
    ''' </summary>
    Private Sub BtnPrv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrv.Click
        Try
            ' Setting MdiParent before Show makes the page open inside the PalmMaster window
            ' rather than as a separate top-level window.
            SunLine3.MdiParent = PalmMaster
            SunLine3.Show()
            SunLine3.Focus()
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same swap as the Prev button, but to SunLine5; selections stay stored in the table.
    ''' </summary>
    Private Sub btnNxt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNxt.Click
        Try
            SunLine5.MdiParent = PalmMaster
            SunLine5.Show()
            SunLine5.Focus()
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds every checkbox purely from the table. Each of the eight blocks asks for a row with
    ''' Stts = Yes for one ImageName; a returned row both ticks and reveals the checkbox, and no row
    ''' hides and unticks it. For example, if only the S27 row has Stts = Yes, CS27 alone is visible
    ''' and the other seven checkboxes are hidden.
    ''' </summary>
    Private Sub SunLine4_Load( _
     ByVal sender As System.Object, _
     ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            '--------------------------------------------CheckBox Start Code

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='S25'")
            ' Only whether a first row exists matters; the ID value is never read, so duplicate
            ' rows for one ImageName change nothing.
            If MyReader.Read Then
                CS25.Checked = True
                CS25.Visible = True
            Else
                ' Hiding as well as unticking means an unselected picture shows no checkbox at
                ' all; the checkbox becomes visible again only through a click on its picture.
                CS25.Visible = False
                CS25.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='S26'")
            If MyReader.Read Then
                CS26.Checked = True
                CS26.Visible = True
            Else
                CS26.Visible = False
                CS26.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='S27'")
            If MyReader.Read Then
                CS27.Checked = True
                CS27.Visible = True
            Else
                CS27.Visible = False
                CS27.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='S28'")
            If MyReader.Read Then
                CS28.Checked = True
                CS28.Visible = True
            Else
                CS28.Visible = False
                CS28.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='S29'")
            If MyReader.Read Then
                CS29.Checked = True
                CS29.Visible = True
            Else
                CS29.Visible = False
                CS29.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='S30'")
            If MyReader.Read Then
                CS30.Checked = True
                CS30.Visible = True
            Else
                CS30.Visible = False
                CS30.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='S31'")
            If MyReader.Read Then
                CS31.Checked = True
                CS31.Visible = True
            Else
                CS31.Visible = False
                CS31.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='S32'")
            If MyReader.Read Then
                CS32.Checked = True
                CS32.Visible = True
            Else
                CS32.Visible = False
                CS32.Checked = False
            End If
            '--------------------------------------------CheckBox Final Code

            Me.MaximumSize = Me.Size
            ' Together with the MaximumSize line above, pinning MinimumSize to the same current
            ' Size locks the form at its designed dimensions so it cannot be resized.
            Me.MinimumSize = Me.Size
        Catch ex As Exception
            ' A failure in any query skips the remaining checkbox blocks and the size lock, and is
            ' only reported in a message box.
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The hover and leave handlers only switch the cursor to a hand while the pointer is over a
    ''' picture. Their PictureBox numbers do not match the picture they serve, so go by the Handles
    ''' clause.
    ''' </summary>
    Private Sub PictureBox1_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles S25.MouseHover
        S25.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' Restores the ordinary pointer once the mouse leaves S25.
    ''' </summary>
    Private Sub PictureBox1_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles S25.MouseLeave
        S25.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox2_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles S26.MouseHover
        S26.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox2_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles S26.MouseLeave
        S26.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox3_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles S27.MouseHover
        S27.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox3_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles S27.MouseLeave
        S27.Cursor = Cursors.Default
    End Sub
    ''' <summary>
    ''' This PictureBox7 pair serves S28; the numbers in these handler names are not in picture
    ''' order.
    ''' </summary>
    Private Sub PictureBox7_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles S28.MouseHover
        S28.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox7_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles S28.MouseLeave
        S28.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox4_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles S29.MouseHover
        S29.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox4_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles S29.MouseLeave
        S29.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox8_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles S30.MouseHover
        S30.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox8_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles S30.MouseLeave
        S30.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox5_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles S31.MouseHover
        S31.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox5_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles S31.MouseLeave
        S31.Cursor = Cursors.Default
    End Sub
    ''' <summary>
    ''' Last hover pair, for S32; a new picture needs its own hover and leave pair like these.
    ''' </summary>
    Private Sub PictureBox6_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles S32.MouseHover
        S32.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox6_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles S32.MouseLeave
        S32.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Selects picture S25. It marks the picture chosen in the table if its checkbox is not yet
    ''' ticked, gives it the only raised border among the eight pictures, and fills the heading and
    ''' description from its PalmMaster row. P18 to P24 repeat these steps and differ only in the
    ''' picture and checkbox names.
    ''' </summary>
    Public Sub P17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles S25.Click
        Try
            ' The guard keeps a repeat click on an already chosen picture from writing the update
            ' again; this handler only ever ticks the checkbox, never unticks it.
            If CS25.Checked = False Then
                CS25.Checked = True
                CS25.Visible = True
                ' This write finds the row by ChkBoxName while the load reads by ImageName, so the
                ' choice survives a reload only if the row with ChkBoxName 'CS25' is the same one
                ' whose ImageName is 'S25'.
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CS25'")
            End If
            ' Setting this picture to Fixed3D and all seven others to None means at most one
            ' picture is highlighted at any time, whichever was clicked last.
            S25.BorderStyle = BorderStyle.Fixed3D
            S26.BorderStyle = BorderStyle.None
            S27.BorderStyle = BorderStyle.None
            S28.BorderStyle = BorderStyle.None
            S29.BorderStyle = BorderStyle.None
            S30.BorderStyle = BorderStyle.None
            S31.BorderStyle = BorderStyle.None
            S32.BorderStyle = BorderStyle.None
            ' Clearing first means a picture with no PalmMaster row leaves both fields empty
            ' instead of still showing the previous picture's text.
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            ' Unlike the load query this does not filter on Stts; only the first matching row is
            ' used.
            executereader("Select * From PalmMaster Where ImageName = 'S25'")
            If MyReader.Read Then
                ' The language comes from the parent form's rbEnglish radio button, read afresh on
                ' each picture click.
                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish
                    RichTextBox1.Font = fntEnglish
                    ' English headings get a ' :-' suffix, so a Heading of 'Career' displays as
                    ' 'Career :-'; the Hindi branch shows HeadingH with no suffix.
                    lblHdng.Text = MyReader("Heading") & " :-"
                    ' A null Desc cannot be converted to String, so it raises an error that lands
                    ' in the catch, leaving the heading filled but the description empty.
                    RichTextBox1.Text = MyReader("Desc")
                Else
                    ' Any state other than rbEnglish being checked uses the Hindi font and the
                    ' HeadingH and DescH columns.
                    lblHdng.Font = fntHindi
                    RichTextBox1.Font = fntHindi
                    lblHdng.Text = MyReader("HeadingH")
                    RichTextBox1.Text = MyReader("DescH")
                End If
            End If
        Catch ex As Exception
            ' Errors from either query or from the column reads end the click with a message box;
            ' border and checkbox changes already made stay on screen.
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same steps as the S25 handler, for picture S26 and checkbox CS26.
    ''' </summary>
    Public Sub P18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles S26.Click
        Try
            If CS26.Checked = False Then
                CS26.Checked = True
                CS26.Visible = True
                ' The same ChkBoxName and ImageName pairing rule applies here: 'CS26' and 'S26'
                ' must name one row.
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CS26'")
            End If
            S26.BorderStyle = BorderStyle.Fixed3D
            S25.BorderStyle = BorderStyle.None
            S27.BorderStyle = BorderStyle.None
            S28.BorderStyle = BorderStyle.None
            S29.BorderStyle = BorderStyle.None
            S30.BorderStyle = BorderStyle.None
            S31.BorderStyle = BorderStyle.None
            S32.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'S26'")
            If MyReader.Read Then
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
    ''' Same steps as the S25 handler, for picture S27 and checkbox CS27.
    ''' </summary>
    Public Sub P19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles S27.Click
        Try
            If CS27.Checked = False Then
                CS27.Checked = True
                CS27.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CS27'")
            End If
            S27.BorderStyle = BorderStyle.Fixed3D
            S26.BorderStyle = BorderStyle.None
            S25.BorderStyle = BorderStyle.None
            S28.BorderStyle = BorderStyle.None
            S29.BorderStyle = BorderStyle.None
            S30.BorderStyle = BorderStyle.None
            S31.BorderStyle = BorderStyle.None
            S32.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'S27'")
            If MyReader.Read Then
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
    ''' Same steps as the S25 handler, for picture S28 and checkbox CS28.
    ''' </summary>
    Public Sub P20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles S28.Click
        Try
            If CS28.Checked = False Then
                CS28.Checked = True
                CS28.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CS28'")
            End If
            S28.BorderStyle = BorderStyle.Fixed3D
            S26.BorderStyle = BorderStyle.None
            S27.BorderStyle = BorderStyle.None
            S25.BorderStyle = BorderStyle.None
            S29.BorderStyle = BorderStyle.None
            S30.BorderStyle = BorderStyle.None
            S31.BorderStyle = BorderStyle.None
            S32.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'S28'")
            If MyReader.Read Then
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
    ''' Same steps as the S25 handler, for picture S29 and checkbox CS29.
    ''' </summary>
    Public Sub P21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles S29.Click
        Try
            If CS29.Checked = False Then
                CS29.Checked = True
                CS29.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CS29'")
            End If
            S29.BorderStyle = BorderStyle.Fixed3D
            S26.BorderStyle = BorderStyle.None
            S27.BorderStyle = BorderStyle.None
            S28.BorderStyle = BorderStyle.None
            S25.BorderStyle = BorderStyle.None
            S30.BorderStyle = BorderStyle.None
            S31.BorderStyle = BorderStyle.None
            S32.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'S29'")
            If MyReader.Read Then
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
    ''' Same steps as the S25 handler, for picture S30 and checkbox CS30.
    ''' </summary>
    Public Sub P22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles S30.Click
        Try
            If CS30.Checked = False Then
                CS30.Checked = True
                CS30.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CS30'")
            End If
            S30.BorderStyle = BorderStyle.Fixed3D
            S26.BorderStyle = BorderStyle.None
            S27.BorderStyle = BorderStyle.None
            S28.BorderStyle = BorderStyle.None
            S29.BorderStyle = BorderStyle.None
            S25.BorderStyle = BorderStyle.None
            S31.BorderStyle = BorderStyle.None
            S32.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'S30'")
            If MyReader.Read Then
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
    ''' Same steps as the S25 handler, for picture S31 and checkbox CS31.
    ''' </summary>
    Public Sub P23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles S31.Click
        Try
            If CS31.Checked = False Then
                CS31.Checked = True
                CS31.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CS31'")
            End If
            S31.BorderStyle = BorderStyle.Fixed3D
            S26.BorderStyle = BorderStyle.None
            S27.BorderStyle = BorderStyle.None
            S28.BorderStyle = BorderStyle.None
            S29.BorderStyle = BorderStyle.None
            S30.BorderStyle = BorderStyle.None
            S25.BorderStyle = BorderStyle.None
            S32.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'S31'")
            If MyReader.Read Then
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
    ''' Last of the eight picture handlers. Adding a ninth picture means adding its border reset to
    ''' every one of these handlers as well as writing its own handler.
    ''' </summary>
    Public Sub P24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles S32.Click
        Try
            If CS32.Checked = False Then
                CS32.Checked = True
                CS32.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CS32'")
            End If
            S32.BorderStyle = BorderStyle.Fixed3D
            S26.BorderStyle = BorderStyle.None
            S27.BorderStyle = BorderStyle.None
            S28.BorderStyle = BorderStyle.None
            S29.BorderStyle = BorderStyle.None
            S30.BorderStyle = BorderStyle.None
            S31.BorderStyle = BorderStyle.None
            S25.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'S32'")
            If MyReader.Read Then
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
    ''' Asks before leaving. On Yes it clears the stored selections and closes the form; on No it
    ''' changes nothing.
    ''' </summary>
    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        Try
            ' MsgBox returns a MsgBoxResult. Storing it in a String and comparing with vbYes and
            ' vbNo works through VB's implicit conversion between the enum's number and its text.
            Dim answer As String
            answer = MsgBox("If You Close This Page, All Selected Sun Lines Will Be Cancelled. Do You Wish To Exit This Page ?", MsgBoxStyle.YesNo)
            If answer = vbYes Then
                ' The pattern 'S%' matches every ImageName starting with S, so this clears more
                ' rows than the eight shown here, including any other rows whose ImageName begins
                ' with S.
                executereader("update PalmMaster Set Stts=No Where ImageName like 'S%'")
                Me.Close()
            ElseIf answer = vbNo Then
                ' On No nothing is written and the form stays open with its selections intact.
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Clicking a ticked checkbox deselects its picture. The checkbox is hidden and unticked, the
    ''' picture's border removed, the text area emptied, and Stts set to No for the row with
    ''' ChkBoxName 'CS25'.
    ''' </summary>
    Private Sub CS25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CS25.Click
        Try
            CS25.Visible = False
            CS25.Checked = False
            ' The heading and description are cleared even when they currently show another
            ' picture's text, since nothing checks which picture filled them.
            lblHdng.Text = ""
            S25.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            ' The screen changes before this write. If the update fails, the checkbox is already
            ' hidden while the table may still mark the picture chosen, so the next load would
            ' show it ticked again.
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CS25'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same deselect steps as CS25, for checkbox CS26 and picture S26.
    ''' </summary>
    Private Sub CS26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CS26.Click
        Try
            CS26.Visible = False
            CS26.Checked = False
            lblHdng.Text = ""
            S26.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CS26'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same deselect steps as CS25, for checkbox CS27 and picture S27.
    ''' </summary>
    Private Sub CS27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CS27.Click
        Try
            CS27.Visible = False
            CS27.Checked = False
            lblHdng.Text = ""
            S27.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CS27'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same deselect steps as CS25, for checkbox CS28 and picture S28.
    ''' </summary>
    Private Sub CS28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CS28.Click
        Try
            CS28.Visible = False
            CS28.Checked = False
            lblHdng.Text = ""
            S28.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CS28'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same deselect steps as CS25, for checkbox CS29 and picture S29.
    ''' </summary>
    Private Sub CS29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CS29.Click
        Try
            CS29.Visible = False
            CS29.Checked = False
            lblHdng.Text = ""
            S29.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CS29'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same deselect steps as CS25, for checkbox CS30 and picture S30.
    ''' </summary>
    Private Sub CS30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CS30.Click
        Try
            CS30.Visible = False
            CS30.Checked = False
            lblHdng.Text = ""
            S30.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CS30'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same deselect steps as CS25, for checkbox CS31 and picture S31.
    ''' </summary>
    Private Sub CS31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CS31.Click
        Try
            CS31.Visible = False
            CS31.Checked = False
            lblHdng.Text = ""
            S31.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CS31'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Last checkbox handler. A checkbox is visible only while it is ticked, because load, picture
    ''' clicks and these handlers always set both together, so a click here always means deselect.
    ''' </summary>
    Private Sub CS32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CS32.Click
        Try
            CS32.Visible = False
            CS32.Checked = False
            lblHdng.Text = ""
            S32.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CS32'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
