' Lets the user select any of eight picture controls, F25 to F32, each paired with a check box,
' CF25 to CF32, and stores the selection in the Stts column of the PalmMaster table so it survives
' leaving and reopening the form. On load, the check boxes are rebuilt from the rows whose Stts is
' Yes. Clicking a picture marks its row Yes, outlines the picture and shows that row's heading and
' description; clicking a visible check box marks the row No and clears the display. Every
' database call goes through executereader, and results are read afterwards from the shared
' MyReader, so each read must directly follow its own query. Prev and Next hand over to FateLine3
' and FateLine5 inside the PalmMaster MDI parent, and Close resets the Stts flags after
' confirmation.
Imports System.Data.OleDb
Public Class FateLine4

    ''' <summary>
    ''' Shows FateLine3 as a child of the PalmMaster MDI form and gives it focus, and only then
    ''' closes this form. No selection is lost, because selections live in the Stts column and are
    ''' reloaded when this form opens again. FateLine3 is a default form instance, so a closed one
    ''' is re-created on the next access and its Load handler runs again.
    ''' </summary>
    Private Sub BtnPrv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrv.Click
        Try
            FateLine3.MdiParent = PalmMaster
            FateLine3.Show()
            FateLine3.Focus()
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same hand-over as BtnPrv_Click, but forward to FateLine5. An exception before Me.Close is
    ''' reported in a message box and leaves this form open.
    ''' </summary>
    Private Sub btnNxt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNxt.Click
        Try
            FateLine5.MdiParent = PalmMaster
            FateLine5.Show()
            FateLine5.Focus()
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the check boxes from the database with one query for each image name, F25 to F32. A
    ''' returned row with Stts = Yes makes the matching box checked and visible; no row hides and
    ''' clears it. For example, if only the F27 row has Stts = Yes, CF27 alone is shown. These
    ''' queries select by ImageName while the click handlers update by ChkBoxName, so each row must
    ''' pair ImageName F25 with ChkBoxName CF25, and so on, for the two sides to agree.
    ''' </summary>
    Private Sub FateLine4_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Only whether a row comes back matters; the ID value is never read. MyReader.Read
            ' relies on MyReader now holding this query's result.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='F25'")
            If MyReader.Read Then
                CF25.Checked = True
                CF25.Visible = True
            Else
                CF25.Visible = False
                CF25.Checked = False
            End If
            ' Same test as for F25, repeated here for F26 and below through F32.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='F26'")
            If MyReader.Read Then
                CF26.Checked = True
                CF26.Visible = True
            Else
                CF26.Visible = False
                CF26.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='F27'")
            If MyReader.Read Then
                CF27.Checked = True
                CF27.Visible = True
            Else
                CF27.Visible = False
                CF27.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='F28'")
            If MyReader.Read Then
                CF28.Checked = True
                CF28.Visible = True
            Else
                CF28.Visible = False
                CF28.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='F29'")
            If MyReader.Read Then
                CF29.Checked = True
                CF29.Visible = True
            Else
                CF29.Visible = False
                CF29.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='F30'")
            If MyReader.Read Then
                CF30.Checked = True
                CF30.Visible = True
            Else
                CF30.Visible = False
                CF30.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='F31'")
            If MyReader.Read Then
                CF31.Checked = True
                CF31.Visible = True
            Else
                CF31.Visible = False
                CF31.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='F32'")
            If MyReader.Read Then
                CF32.Checked = True
                CF32.Visible = True
            Else
                CF32.Visible = False
                CF32.Checked = False
            End If
            ' Setting both limits to the current size fixes the form's size so it cannot be
            ' resized. If any query above throws, control jumps to the message box, the remaining
            ' check boxes keep their designer state and the size is left unlocked.
            Me.MaximumSize = Me.Size
            Me.MinimumSize = Me.Size
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The control named in Handles, not the method name, decides which picture each hover or leave
    ''' handler affects; for example, PictureBox7 belongs to F28 and PictureBox4 to F29. Once the
    ''' pointer rests on F25, the hand cursor shows over it.
    ''' </summary>
    Private Sub PictureBox1_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles F25.MouseHover
        F25.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' Puts back the default cursor when the pointer leaves F25, undoing the hover handler.
    ''' </summary>
    Private Sub PictureBox1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles F25.MouseLeave
        F25.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Same hover and leave pair, for F26.
    ''' </summary>
    Private Sub PictureBox2_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles F26.MouseHover
        F26.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles F26.MouseLeave
        F26.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Same pair for F27.
    ''' </summary>
    Private Sub PictureBox3_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles F27.MouseHover
        F27.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles F27.MouseLeave
        F27.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Same pair for F28, despite the PictureBox7 name.
    ''' </summary>
    Private Sub PictureBox7_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles F28.MouseHover
        F28.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox7_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles F28.MouseLeave
        F28.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Same pair for F29, despite the PictureBox4 name.
    ''' </summary>
    Private Sub PictureBox4_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles F29.MouseHover
        F29.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles F29.MouseLeave
        F29.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Same pair for F30, despite the PictureBox8 name.
    ''' </summary>
    Private Sub PictureBox8_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles F30.MouseHover
        F30.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox8_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles F30.MouseLeave
        F30.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Same pair for F31, despite the PictureBox5 name.
    ''' </summary>
    Private Sub PictureBox5_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles F31.MouseHover
        F31.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox5_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles F31.MouseLeave
        F31.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Same pair for F32, despite the PictureBox6 name.
    ''' </summary>
    Private Sub PictureBox6_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles F32.MouseHover
        F32.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox6_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles F32.MouseLeave
        F32.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Selects picture F25. If it is not already selected, it is marked in the form and the
    ''' database; it is then outlined alone, and its PalmMaster row fills the heading and
    ''' description in the language chosen on the PalmMaster form. Clicking a picture that is
    ''' already selected skips the update and only refreshes the outline and text.
    ''' </summary>
    Public Sub P17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles F25.Click
        Try
            ' The check box doubles as the selected flag and is only visible while checked, so
            ' both properties are set together. The update writes Stts = Yes to the row whose
            ' ChkBoxName is CF25, which FateLine4_Load later finds through ImageName F25.
            If CF25.Checked = False Then
                CF25.Checked = True
                CF25.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CF25'")
            End If
            ' Only the current picture keeps the Fixed3D border; the seven others are reset so an
            ' earlier highlight does not linger.
            F25.BorderStyle = BorderStyle.Fixed3D
            F26.BorderStyle = BorderStyle.None
            F27.BorderStyle = BorderStyle.None
            F28.BorderStyle = BorderStyle.None
            F29.BorderStyle = BorderStyle.None
            F30.BorderStyle = BorderStyle.None
            F31.BorderStyle = BorderStyle.None
            F32.BorderStyle = BorderStyle.None
            ' Clearing first means that if no row has ImageName F25, or the query throws, the
            ' display is left blank rather than showing the previous picture's text.
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            ' Fetches the row for this image; only the first matching row is read.
            executereader("Select * From PalmMaster Where ImageName = 'F25'")
            If MyReader.Read Then
                ' The rbEnglish radio button on the PalmMaster form is read at click time, so a
                ' language change there shows on the next picture click, not in the text already
                ' displayed.
                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish
                    RichTextBox1.Font = fntEnglish
                    ' The English heading gets a " :-" suffix, while HeadingH below is shown as
                    ' stored. Each branch sets its own font, fntEnglish or fntHindi, on both the
                    ' label and the text box.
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
    ''' Same steps as P17_Click, for picture F26 and check box CF26; the handler's number does not
    ''' match the picture, so go by the Handles clause.
    ''' </summary>
    Public Sub P18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles F26.Click
        Try
            If CF26.Checked = False Then
                CF26.Checked = True
                CF26.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CF26'")
            End If
            F26.BorderStyle = BorderStyle.Fixed3D
            F25.BorderStyle = BorderStyle.None
            F27.BorderStyle = BorderStyle.None
            F28.BorderStyle = BorderStyle.None
            F29.BorderStyle = BorderStyle.None
            F30.BorderStyle = BorderStyle.None
            F31.BorderStyle = BorderStyle.None
            F32.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'F26'")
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
    ''' Same steps as P17_Click, for picture F27 and check box CF27.
    ''' </summary>
    Public Sub P19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles F27.Click
        Try
            If CF27.Checked = False Then
                CF27.Checked = True
                CF27.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CF27'")
            End If
            F27.BorderStyle = BorderStyle.Fixed3D
            F26.BorderStyle = BorderStyle.None
            F25.BorderStyle = BorderStyle.None
            F28.BorderStyle = BorderStyle.None
            F29.BorderStyle = BorderStyle.None
            F30.BorderStyle = BorderStyle.None
            F31.BorderStyle = BorderStyle.None
            F32.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'F27'")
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
    ''' Same steps as P17_Click, for picture F28 and check box CF28.
    ''' </summary>
    Public Sub P20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles F28.Click
        Try
            If CF28.Checked = False Then
                CF28.Checked = True
                CF28.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CF28'")
            End If
            F28.BorderStyle = BorderStyle.Fixed3D
            F26.BorderStyle = BorderStyle.None
            F27.BorderStyle = BorderStyle.None
            F25.BorderStyle = BorderStyle.None
            F29.BorderStyle = BorderStyle.None
            F30.BorderStyle = BorderStyle.None
            F31.BorderStyle = BorderStyle.None
            F32.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'F28'")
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
    ''' Same steps as P17_Click, for picture F29 and check box CF29.
    ''' </summary>
    Public Sub P21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles F29.Click
        Try
            If CF29.Checked = False Then
                CF29.Checked = True
                CF29.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CF29'")
            End If
            F29.BorderStyle = BorderStyle.Fixed3D
            F26.BorderStyle = BorderStyle.None
            F27.BorderStyle = BorderStyle.None
            F28.BorderStyle = BorderStyle.None
            F25.BorderStyle = BorderStyle.None
            F30.BorderStyle = BorderStyle.None
            F31.BorderStyle = BorderStyle.None
            F32.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'F29'")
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
    ''' Same steps as P17_Click, for picture F30 and check box CF30.
    ''' </summary>
    Public Sub P22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles F30.Click
        Try
            If CF30.Checked = False Then
                CF30.Checked = True
                CF30.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CF30'")
            End If
            F30.BorderStyle = BorderStyle.Fixed3D
            F26.BorderStyle = BorderStyle.None
            F27.BorderStyle = BorderStyle.None
            F28.BorderStyle = BorderStyle.None
            F29.BorderStyle = BorderStyle.None
            F25.BorderStyle = BorderStyle.None
            F31.BorderStyle = BorderStyle.None
            F32.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'F30'")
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
    ''' Same steps as P17_Click, for picture F31 and check box CF31.
    ''' </summary>
    Public Sub P23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles F31.Click
        Try
            If CF31.Checked = False Then
                CF31.Checked = True
                CF31.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CF31'")
            End If
            F31.BorderStyle = BorderStyle.Fixed3D
            F26.BorderStyle = BorderStyle.None
            F27.BorderStyle = BorderStyle.None
            F28.BorderStyle = BorderStyle.None
            F29.BorderStyle = BorderStyle.None
            F30.BorderStyle = BorderStyle.None
            F25.BorderStyle = BorderStyle.None
            F32.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'F31'")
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
    ''' Same steps as P17_Click, for picture F32 and check box CF32. Adding a picture needs a block
    ''' like this one, a query in FateLine4_Load, a hover and leave pair, a check box handler, and a
    ''' border reset line in every other picture handler.
    ''' </summary>
    Public Sub P24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles F32.Click
        Try
            If CF32.Checked = False Then
                CF32.Checked = True
                CF32.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CF32'")
            End If
            F32.BorderStyle = BorderStyle.Fixed3D
            F26.BorderStyle = BorderStyle.None
            F27.BorderStyle = BorderStyle.None
            F28.BorderStyle = BorderStyle.None
            F29.BorderStyle = BorderStyle.None
            F30.BorderStyle = BorderStyle.None
            F31.BorderStyle = BorderStyle.None
            F25.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'F32'")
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
    ''' Asks for confirmation before leaving; on Yes it clears the stored selections and closes the
    ''' form.
    ''' </summary>
    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        Try
            Dim answer As String = MsgBox("If You Close This Page, All Selected Fate Lines Will Be Cancelled. Do You Wish To Exit This Page ?", MsgBoxStyle.YesNo)
            ' The answer is held as a String and compared with vbYes and vbNo.
            If answer = vbYes Then
                ' The pattern matches every row whose ImageName begins with F, not only F25 to
                ' F32, so flags on all such rows are reset. After this, the next FateLine4_Load
                ' hides all eight check boxes.
                executereader("update PalmMaster Set Stts=No Where ImageName like 'F%'")
                Me.Close()
            ElseIf answer = vbNo Then
                ' No leaves both the form and the database unchanged; any other result also falls
                ' through with no action.
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Deselects picture F25: the box is hidden and unchecked, the outline is removed and Stts is
    ''' set to No for the row named CF25. The heading and description are cleared whichever picture
    ''' they belonged to, so this also blanks another picture's text if that is showing.
    ''' </summary>
    Private Sub CF25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CF25.Click
        Try
            CF25.Visible = False
            ' Checked is set explicitly, so the box ends up cleared whatever its own click toggle
            ' did; once hidden, it cannot be clicked again until a click on F25 shows it.
            CF25.Checked = False
            F25.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            ' The database write comes after the screen changes. If it throws, the message box
            ' reports it and the row keeps its previous Stts, which FateLine4_Load shows the next
            ' time the form opens.
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CF25'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same steps as CF25_Click, for check box CF26 and picture F26.
    ''' </summary>
    Private Sub CF26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CF26.Click
        Try
            CF26.Visible = False
            CF26.Checked = False
            F26.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CF26'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same steps as CF25_Click, for check box CF27 and picture F27.
    ''' </summary>
    Private Sub CF27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CF27.Click
        Try
            CF27.Visible = False
            CF27.Checked = False
            F27.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CF27'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same steps as CF25_Click, for check box CF28 and picture F28.
    ''' </summary>
    Private Sub CF28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CF28.Click
        Try
            CF28.Visible = False
            CF28.Checked = False
            F28.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CF28'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same steps as CF25_Click, for check box CF29 and picture F29.
    ''' </summary>
    Private Sub CF29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CF29.Click
        Try
            CF29.Visible = False
            CF29.Checked = False
            F29.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CF29'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same steps as CF25_Click, for check box CF30 and picture F30.
    ''' </summary>
    Private Sub CF30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CF30.Click
        Try
            CF30.Visible = False
            CF30.Checked = False
            F30.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CF30'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same steps as CF25_Click, for check box CF31 and picture F31.
    ''' </summary>
    Private Sub CF31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CF31.Click
        Try
            CF31.Visible = False
            CF31.Checked = False
            F31.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CF31'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same steps as CF25_Click, for check box CF32 and picture F32.
    ''' </summary>
    Private Sub CF32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CF32.Click
        Try
            CF32.Visible = False
            CF32.Checked = False
            F32.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CF32'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
