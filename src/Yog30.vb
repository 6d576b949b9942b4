' Lets the user pick among six pictures, C233 through C238, and keeps a Yes/No Stts flag for each
' in the PalmMaster table, so the selection survives leaving the form. On load, each paired CC
' check box is shown and ticked only if its row has Stts = Yes. Clicking a picture marks it
' selected in the table, gives it a sunken border and fills lblHdng and RichTextBox1 with that
' row's text, in the language picked on the PalmMaster form. Clicking a check box undoes that
' selection. Each handler goes through executereader and reads MyReader right after its own call,
' so MyReader is shared state that must come from the query just issued.
Option Explicit On
Imports System.Data.OleDb
Public Class Yog30

    ''' <summary>
    ''' Returns to Yog29 as a child of the PalmMaster MDI window. MdiParent is set before Show so
    ''' the form opens inside that window, and this form closes only after Yog29 has focus. Unlike
    ''' BtnClose, it leaves every Stts flag as it is, so the selections are still there when this
    ''' form is loaded again.
    ''' </summary>
    Private Sub BtnPrv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrv.Click
        Try
            Yog29.MdiParent = PalmMaster
            Yog29.Show()
            Yog29.Focus()
            ' If any step above throws, the message is shown and this form stays open.
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnNxt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNxt.Click
        Try
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the check boxes from the table with one query per picture. For example, if the row
    ''' with ImageName 'C235' has Stts = Yes, the query returns its ID, Read is True and CC235 is
    ''' shown ticked. With no such row, CC235 is hidden and unticked. Rows are matched here by
    ''' ImageName, but the click handlers write Stts by ChkBoxName, so a box reappears only if one
    ''' row carries both matching names.
    ''' </summary>
    Private Sub Yog30_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Each Read below depends on MyReader holding the result of the query just before it.
            ' Moving another executereader call between a query and its Read would test the wrong
            ' rows.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C233'")
            If MyReader.Read = True Then
                CC233.Checked = True
                CC233.Visible = True
            Else
                CC233.Visible = False
                CC233.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C234'")
            If MyReader.Read = True Then
                CC234.Checked = True
                CC234.Visible = True
            Else
                CC234.Visible = False
                CC234.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C235'")
            If MyReader.Read = True Then
                CC235.Checked = True
                CC235.Visible = True
            Else
                CC235.Visible = False
                CC235.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C236'")
            If MyReader.Read = True Then
                CC236.Checked = True
                CC236.Visible = True
            Else
                CC236.Visible = False
                CC236.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C237'")
            If MyReader.Read = True Then
                CC237.Checked = True
                CC237.Visible = True
            Else
                CC237.Visible = False
                CC237.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C238'")
            If MyReader.Read = True Then
                CC238.Checked = True
                CC238.Visible = True
            Else
                CC238.Visible = False
                CC238.Checked = False
            End If
            ' Pinning both the maximum and the minimum to the size at load keeps the form at that
            ' size, so the user cannot resize it.
            Me.MaximumSize = Me.Size
            Me.MinimumSize = Me.Size
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The six hover and leave pairs only swap the cursor over each picture. MouseHover fires once
    ''' the pointer has rested on the control, so the hand appears after a short pause, and
    ''' MouseLeave puts back the default cursor.
    ''' </summary>
    Private Sub PictureBox1_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C233.MouseHover
        C233.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C233.MouseLeave
        C233.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox2_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C234.MouseHover
        C234.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C234.MouseLeave
        C234.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox3_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C235.MouseHover
        C235.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C235.MouseLeave
        C235.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox7_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C236.MouseHover
        C236.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox7_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C236.MouseLeave
        C236.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox4_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C237.MouseHover
        C237.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C237.MouseLeave
        C237.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox8_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles C238.MouseHover
        C238.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox8_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C238.MouseLeave
        C238.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Selects C233. An unticked CC233 is ticked, shown and saved as Stts=yes, while an
    ''' already-ticked one is left alone, so repeat clicks write nothing. P18 through P22 repeat
    ''' these steps for C234 to C238 with their own names.
    ''' </summary>
    Public Sub P17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C233.Click
        Try
            If CC233.Checked = False Then
                CC233.Checked = True
                CC233.Visible = True
                ' The flag is written by ChkBoxName, whereas the text below is read by ImageName.
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC233'")
            End If
            ' Only the clicked picture gets the sunken Fixed3D border and the other five are
            ' reset, so at most one picture looks selected at a time.
            C233.BorderStyle = BorderStyle.Fixed3D
            C234.BorderStyle = BorderStyle.None
            C235.BorderStyle = BorderStyle.None
            C236.BorderStyle = BorderStyle.None
            C237.BorderStyle = BorderStyle.None
            C238.BorderStyle = BorderStyle.None
            ' Clearing first means that a missing row leaves both boxes blank rather than showing
            ' the previous picture's text.
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'C233'")
            If MyReader.Read = True Then
                ' The language is taken from rbEnglish on the PalmMaster form at click time, so
                ' switching language there changes only what the next click shows. English reads
                ' Heading and Desc and appends " :-", so a heading of Abc shows as "Abc :-". Hindi
                ' reads HeadingH and DescH without the suffix.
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
    ''' Same steps as P17_Click, for picture C234 and check box CC234.
    ''' </summary>
    Public Sub P18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C234.Click
        Try
            If CC234.Checked = False Then
                CC234.Checked = True
                CC234.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC234'")
            End If
            C234.BorderStyle = BorderStyle.Fixed3D
            C233.BorderStyle = BorderStyle.None
            C235.BorderStyle = BorderStyle.None
            C236.BorderStyle = BorderStyle.None
            C237.BorderStyle = BorderStyle.None
            C238.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'C234'")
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
    ''' Same steps as P17_Click, for picture C235 and check box CC235.
    ''' </summary>
    Public Sub P19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C235.Click
        Try
            If CC235.Checked = False Then
                CC235.Checked = True
                CC235.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC235'")
            End If
            C235.BorderStyle = BorderStyle.Fixed3D
            C234.BorderStyle = BorderStyle.None
            C233.BorderStyle = BorderStyle.None
            C236.BorderStyle = BorderStyle.None
            C237.BorderStyle = BorderStyle.None
            C238.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'C235'")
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
    ''' Same steps as P17_Click, for picture C236 and check box CC236.
    ''' </summary>
    Public Sub P20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C236.Click
        Try
            If CC236.Checked = False Then
                CC236.Checked = True
                CC236.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC236'")
            End If
            C236.BorderStyle = BorderStyle.Fixed3D
            C234.BorderStyle = BorderStyle.None
            C235.BorderStyle = BorderStyle.None
            C233.BorderStyle = BorderStyle.None
            C237.BorderStyle = BorderStyle.None
            C238.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'C236'")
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
    ''' Same steps as P17_Click, for picture C237 and check box CC237.
    ''' </summary>
    Public Sub P21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C237.Click
        Try
            If CC237.Checked = False Then
                CC237.Checked = True
                CC237.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC237'")
            End If
            C237.BorderStyle = BorderStyle.Fixed3D
            C234.BorderStyle = BorderStyle.None
            C235.BorderStyle = BorderStyle.None
            C236.BorderStyle = BorderStyle.None
            C233.BorderStyle = BorderStyle.None
            C238.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'C237'")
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
    ''' Same steps as P17_Click, for picture C238 and check box CC238.
    ''' </summary>
    Public Sub P22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C238.Click
        Try
            If CC238.Checked = False Then
                CC238.Checked = True
                CC238.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC238'")
            End If
            C238.BorderStyle = BorderStyle.Fixed3D
            C234.BorderStyle = BorderStyle.None
            C235.BorderStyle = BorderStyle.None
            C236.BorderStyle = BorderStyle.None
            C237.BorderStyle = BorderStyle.None
            C233.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'C238'")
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
    ''' Asks before leaving, because closing this way drops the selections stored in the table.
    ''' </summary>
    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        Try
            Dim answer As String
            answer = MsgBox("If You Close This Page, All Selected Yog Lines Will Be Cancelled. Do You Wish To Exit This Page ?", MsgBoxStyle.YesNo)
            ' MsgBox returns a MsgBoxResult. A result other than Yes or No falls through and leaves
            ' the page open.
            If answer = vbYes Then
                ' The pattern LIKE 'C%' sets Stts=No on every row whose ImageName starts with C,
                ' not only the six used on this form. Any other row named that way is cleared too.
                executereader("update PalmMaster Set Stts=No Where ImageName like 'C%'")
                Me.Close()
            ElseIf answer = vbNo Then
                ' Answering No leaves the page open and every Stts flag untouched.
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Unselecting hides CC233 itself, so the only way back is clicking picture C233, which shows
    ''' and ticks it again. CS42 through CS46 do the same for CC234 to CC238.
    ''' </summary>
    Private Sub CS41_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC233.Click
        Try
            CC233.Visible = False
            CC233.Checked = False
            ' The heading and description are cleared even when they show another picture's text,
            ' but only this picture's border is reset.
            lblHdng.Text = ""
            C233.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            ' The table is updated after the screen, so if this update throws, the box is already
            ' hidden while the row still says Yes until the next load.
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC233'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same steps as CS41_Click, for CC234 and picture C234.
    ''' </summary>
    Private Sub CS42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC234.Click
        Try
            CC234.Visible = False
            CC234.Checked = False
            lblHdng.Text = ""
            C234.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC234'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same steps as CS41_Click, for CC235 and picture C235.
    ''' </summary>
    Private Sub CS43_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC235.Click
        Try
            CC235.Visible = False
            CC235.Checked = False
            lblHdng.Text = ""
            C235.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC235'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same steps as CS41_Click, for CC236 and picture C236.
    ''' </summary>
    Private Sub CS44_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC236.Click
        Try
            CC236.Visible = False
            CC236.Checked = False
            lblHdng.Text = ""
            C236.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC236'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same steps as CS41_Click, for CC237 and picture C237.
    ''' </summary>
    Private Sub CS45_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC237.Click
        Try
            CC237.Visible = False
            CC237.Checked = False
            lblHdng.Text = ""
            C237.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC237'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same steps as CS41_Click, for CC238 and picture C238.
    ''' </summary>
    Private Sub CS46_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC238.Click
        Try
            CC238.Visible = False
            CC238.Checked = False
            lblHdng.Text = ""
            C238.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC238'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
