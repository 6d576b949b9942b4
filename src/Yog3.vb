' Drives one page of eight clickable pictures, C17 to C24, each paired with a check box, CC17 to
' CC24, whose selected state is kept in the Stts column of the PalmMaster table rather than in the
' form. On load, each box is rebuilt from the table. Clicking a picture marks its row selected,
' highlights that picture and shows its heading and description in English or Hindi, as chosen on
' the PalmMaster form. Clicking a visible box clears that selection again. Every query goes
' through executereader and is then read from MyReader, so each handler depends on MyReader
' holding the result of the call just made. Prev and Next swap this page for Yog2 or Yog4 inside
' the same MDI parent and leave the table alone, while Close asks first and then clears the
' selections.
Imports System.Data.OleDb
Public Class Yog3

    ''' <summary>
    ''' Shows Yog2 as a child of the PalmMaster window. The Stts rows are not touched, so coming
    ''' back to this page re-checks the same boxes in Yog3_Load.
    ''' </summary>
    Private Sub BtnPrv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrv.Click
        Try
            Yog2.MdiParent = PalmMaster
            Yog2.Show()
            Yog2.Focus()
            ' Close comes after Show, so if showing Yog2 throws, the message box appears and this
            ' page stays open.
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Mirrors BtnPrv_Click but moves forward to Yog4, and selections made here survive in the
    ''' table in the same way.
    ''' </summary>
    Private Sub btnNxt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNxt.Click
        Try
            Yog4.MdiParent = PalmMaster
            Yog4.Show()
            Yog4.Focus()
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the eight check boxes from the table with one query per picture, then freezes the
    ''' window size. For example, if only the C19 row has Stts = Yes, CC19 ends checked and visible
    ''' and the other seven end hidden and unchecked.
    ''' </summary>
    Private Sub Yog3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' The unquoted Yes is used as a boolean literal, so a row counts only when Stts is
            ' true and ImageName matches exactly. MyReader is read right after, so it must hold
            ' this query's result.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C17'")
            ' Only whether a row exists matters. The ID value is never read, and several matching
            ' rows behave the same as one.
            If MyReader.Read Then
                CC17.Checked = True
                CC17.Visible = True
            Else
                ' Hidden and unchecked go together, so a box can be seen only while its picture is
                ' selected.
                CC17.Visible = False
                CC17.Checked = False
            End If
            ' The remaining blocks repeat the same test for C18 to C24. A picture added to the
            ' page would need its own block here as well as its own click handlers.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C18'")
            If MyReader.Read Then
                CC18.Checked = True
                CC18.Visible = True
            Else
                CC18.Visible = False
                CC18.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C19'")
            If MyReader.Read Then
                CC19.Checked = True
                CC19.Visible = True
            Else
                CC19.Visible = False
                CC19.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C20'")
            If MyReader.Read Then
                CC20.Checked = True
                CC20.Visible = True
            Else
                CC20.Visible = False
                CC20.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C21'")
            If MyReader.Read Then
                CC21.Checked = True
                CC21.Visible = True
            Else
                CC21.Visible = False
                CC21.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C22'")
            If MyReader.Read Then
                CC22.Checked = True
                CC22.Visible = True
            Else
                CC22.Visible = False
                CC22.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C23'")
            If MyReader.Read Then
                CC23.Checked = True
                CC23.Visible = True
            Else
                CC23.Visible = False
                CC23.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='C24'")
            If MyReader.Read Then
                CC24.Checked = True
                CC24.Visible = True
            Else
                CC24.Visible = False
                CC24.Checked = False
            End If

            ' Setting both limits to the current size stops the form from being resized. This runs
            ' only if all eight queries succeed, because any exception jumps straight to the
            ' catch.
            Me.MaximumSize = Me.Size
            Me.MinimumSize = Me.Size
        Catch ex As Exception
            ' On failure, boxes already processed keep their new state, the rest keep their
            ' designer state, and only the message is shown.
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Each hover and leave pair only swaps the cursor to a hand over one picture, to hint that it
    ''' can be clicked. The Handles clause, not the PictureBox number in the handler name, decides
    ''' which picture each one serves.
    ''' </summary>
    Private Sub PictureBox1_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C17.MouseHover
        C17.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox1_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C17.MouseLeave
        C17.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox2_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C18.MouseHover
        C18.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox2_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C18.MouseLeave
        C18.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox3_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C19.MouseHover
        C19.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox3_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C19.MouseLeave
        C19.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' C20 to C24 follow the same hover and leave pattern. Their handler numbering runs out of
    ''' order, but each Handles clause names the right picture.
    ''' </summary>
    Private Sub PictureBox7_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C20.MouseHover
        C20.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox7_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C20.MouseLeave
        C20.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox4_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C21.MouseHover
        C21.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox4_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C21.MouseLeave
        C21.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox8_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C22.MouseHover
        C22.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox8_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C22.MouseLeave
        C22.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox5_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C23.MouseHover
        C23.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox5_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C23.MouseLeave
        C23.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox6_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C24.MouseHover
        C24.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox6_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C24.MouseLeave
        C24.Cursor = Cursors.Default
    End Sub
    ''' <summary>
    ''' Selects picture C17: it marks C17 chosen in the table if it is not already, gives it the
    ''' only raised border and loads its text. It is Public and ignores sender and e, so it behaves
    ''' the same however it is invoked.
    ''' </summary>
    Public Sub P17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C17.Click
        Try
            ' This tests the box's local state, not the table. A box that is already checked skips
            ' the update, so repeated clicks write nothing. Setting Checked in code does not raise
            ' the check box's Click event, so CS17_Click does not run here.
            If CC17.Checked = False Then
                CC17.Checked = True
                CC17.Visible = True
                ' The row is keyed by ChkBoxName, while Yog3_Load tests ImageName. The two agree
                ' only when one row carries both ImageName C17 and ChkBoxName CC17. Nothing is
                ' read back from this update.
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC17'")
            End If
            ' After any picture click exactly one picture has the Fixed3D border. Every other
            ' picture is reset to None, which is why each handler lists all eight.
            C17.BorderStyle = BorderStyle.Fixed3D
            C18.BorderStyle = BorderStyle.None
            C19.BorderStyle = BorderStyle.None
            C20.BorderStyle = BorderStyle.None
            C21.BorderStyle = BorderStyle.None
            C22.BorderStyle = BorderStyle.None
            C23.BorderStyle = BorderStyle.None
            C24.BorderStyle = BorderStyle.None
            ' These are cleared first so that, if no row comes back, the panel shows nothing
            ' instead of the previous picture's text.
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            ' The picture's row is fetched regardless of Stts, and only the first row returned is
            ' used.
            executereader("Select * From PalmMaster Where ImageName = 'C17'")

            If MyReader.Read Then
                ' The language is read from the parent form's radio button at click time.
                ' Switching language changes the next picture shown, not the text already on
                ' screen.
                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish
                    RichTextBox1.Font = fntEnglish
                    ' The English heading gets a trailing " :-", while the Hindi heading in the
                    ' other branch is shown bare.
                    lblHdng.Text = MyReader("Heading") & " :-"
                    RichTextBox1.Text = (MyReader("Desc"))
                Else
                    ' Both controls are switched to fntHindi before they are filled, so the font
                    ' always matches the language of the text put into them.
                    lblHdng.Font = fntHindi
                    RichTextBox1.Font = fntHindi
                    lblHdng.Text = MyReader("HeadingH")
                    RichTextBox1.Text = (MyReader("DescH"))
                End If
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same steps as P17_Click for picture C18, its check box and its row. The border list resets
    ''' C17 in place of C18.
    ''' </summary>
    Public Sub P18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C18.Click
        Try
            If CC18.Checked = False Then
                CC18.Checked = True
                CC18.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC18'")
            End If
            C18.BorderStyle = BorderStyle.Fixed3D
            C17.BorderStyle = BorderStyle.None
            C19.BorderStyle = BorderStyle.None
            C20.BorderStyle = BorderStyle.None
            C21.BorderStyle = BorderStyle.None
            C22.BorderStyle = BorderStyle.None
            C23.BorderStyle = BorderStyle.None
            C24.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'C18'")

            If MyReader.Read Then
                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish
                    RichTextBox1.Font = fntEnglish
                    lblHdng.Text = MyReader("Heading") & " :-"
                    RichTextBox1.Text = (MyReader("Desc"))
                Else
                    lblHdng.Font = fntHindi
                    RichTextBox1.Font = fntHindi
                    lblHdng.Text = MyReader("HeadingH")
                    RichTextBox1.Text = (MyReader("DescH"))
                End If
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' C19 version of the same selection steps. A change to the selection or display logic has to
    ''' be repeated in all eight picture handlers.
    ''' </summary>
    Public Sub P19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C19.Click
        Try
            If CC19.Checked = False Then
                CC19.Checked = True
                CC19.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC19'")
            End If
            C19.BorderStyle = BorderStyle.Fixed3D
            C18.BorderStyle = BorderStyle.None
            C17.BorderStyle = BorderStyle.None
            C20.BorderStyle = BorderStyle.None
            C21.BorderStyle = BorderStyle.None
            C22.BorderStyle = BorderStyle.None
            C23.BorderStyle = BorderStyle.None
            C24.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'C19'")

            If MyReader.Read Then
                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish
                    RichTextBox1.Font = fntEnglish
                    lblHdng.Text = MyReader("Heading") & " :-"
                    RichTextBox1.Text = (MyReader("Desc"))
                Else
                    lblHdng.Font = fntHindi
                    RichTextBox1.Font = fntHindi
                    lblHdng.Text = MyReader("HeadingH")
                    RichTextBox1.Text = (MyReader("DescH"))
                End If
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' C20 version. Its border list resets C17 in the slot where C20 would be.
    ''' </summary>
    Public Sub P20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C20.Click
        Try
            If CC20.Checked = False Then
                CC20.Checked = True
                CC20.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC20'")
            End If
            C20.BorderStyle = BorderStyle.Fixed3D
            C18.BorderStyle = BorderStyle.None
            C19.BorderStyle = BorderStyle.None
            C17.BorderStyle = BorderStyle.None
            C21.BorderStyle = BorderStyle.None
            C22.BorderStyle = BorderStyle.None
            C23.BorderStyle = BorderStyle.None
            C24.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'C20'")

            If MyReader.Read Then
                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish
                    RichTextBox1.Font = fntEnglish
                    lblHdng.Text = MyReader("Heading") & " :-"
                    RichTextBox1.Text = (MyReader("Desc"))
                Else
                    lblHdng.Font = fntHindi
                    RichTextBox1.Font = fntHindi
                    lblHdng.Text = MyReader("HeadingH")
                    RichTextBox1.Text = (MyReader("DescH"))
                End If
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' C21 version, with the same steps and the same single-highlight rule.
    ''' </summary>
    Public Sub P21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C21.Click
        Try
            If CC21.Checked = False Then
                CC21.Checked = True
                CC21.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC21'")
            End If
            C21.BorderStyle = BorderStyle.Fixed3D
            C18.BorderStyle = BorderStyle.None
            C19.BorderStyle = BorderStyle.None
            C20.BorderStyle = BorderStyle.None
            C17.BorderStyle = BorderStyle.None
            C22.BorderStyle = BorderStyle.None
            C23.BorderStyle = BorderStyle.None
            C24.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'C21'")

            If MyReader.Read Then
                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish
                    RichTextBox1.Font = fntEnglish
                    lblHdng.Text = MyReader("Heading") & " :-"
                    RichTextBox1.Text = (MyReader("Desc"))
                Else
                    lblHdng.Font = fntHindi
                    RichTextBox1.Font = fntHindi
                    lblHdng.Text = MyReader("HeadingH")
                    RichTextBox1.Text = (MyReader("DescH"))
                End If
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' C22 version. It reads the C22 row and updates the CC22 row.
    ''' </summary>
    Public Sub P22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C22.Click
        Try
            If CC22.Checked = False Then
                CC22.Checked = True
                CC22.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC22'")
            End If
            C22.BorderStyle = BorderStyle.Fixed3D
            C18.BorderStyle = BorderStyle.None
            C19.BorderStyle = BorderStyle.None
            C20.BorderStyle = BorderStyle.None
            C21.BorderStyle = BorderStyle.None
            C17.BorderStyle = BorderStyle.None
            C23.BorderStyle = BorderStyle.None
            C24.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'C22'")

            If MyReader.Read Then
                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish
                    RichTextBox1.Font = fntEnglish
                    lblHdng.Text = MyReader("Heading") & " :-"
                    RichTextBox1.Text = (MyReader("Desc"))
                Else
                    lblHdng.Font = fntHindi
                    RichTextBox1.Font = fntHindi
                    lblHdng.Text = MyReader("HeadingH")
                    RichTextBox1.Text = (MyReader("DescH"))
                End If
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' C23 version. It reads the C23 row and updates the CC23 row.
    ''' </summary>
    Public Sub P23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C23.Click
        Try
            If CC23.Checked = False Then
                CC23.Checked = True
                CC23.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC23'")
            End If
            C23.BorderStyle = BorderStyle.Fixed3D
            C18.BorderStyle = BorderStyle.None
            C19.BorderStyle = BorderStyle.None
            C20.BorderStyle = BorderStyle.None
            C21.BorderStyle = BorderStyle.None
            C22.BorderStyle = BorderStyle.None
            C17.BorderStyle = BorderStyle.None
            C24.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'C23'")

            If MyReader.Read Then
                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish
                    RichTextBox1.Font = fntEnglish
                    lblHdng.Text = MyReader("Heading") & " :-"
                    RichTextBox1.Text = (MyReader("Desc"))
                Else
                    lblHdng.Font = fntHindi
                    RichTextBox1.Font = fntHindi
                    lblHdng.Text = MyReader("HeadingH")
                    RichTextBox1.Text = (MyReader("DescH"))
                End If
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' C24 version, the last of the eight picture handlers.
    ''' </summary>
    Public Sub P24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C24.Click
        Try
            If CC24.Checked = False Then
                CC24.Checked = True
                CC24.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CC24'")
            End If
            C24.BorderStyle = BorderStyle.Fixed3D
            C18.BorderStyle = BorderStyle.None
            C19.BorderStyle = BorderStyle.None
            C20.BorderStyle = BorderStyle.None
            C21.BorderStyle = BorderStyle.None
            C22.BorderStyle = BorderStyle.None
            C23.BorderStyle = BorderStyle.None
            C17.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'C24'")

            If MyReader.Read Then
                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish
                    RichTextBox1.Font = fntEnglish
                    lblHdng.Text = MyReader("Heading") & " :-"
                    RichTextBox1.Text = (MyReader("Desc"))
                Else
                    lblHdng.Font = fntHindi
                    RichTextBox1.Font = fntHindi
                    lblHdng.Text = MyReader("HeadingH")
                    RichTextBox1.Text = (MyReader("DescH"))
                End If
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Offers to leave the page while cancelling every selection. Yes clears Stts and closes the
    ''' form, and No returns with nothing changed. Leaving through Prev or Next, or closing the form
    ''' any other way, does not run this reset.
    ''' </summary>
    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        Try
            Dim answer As String
            ' answer holds the dialog result in a String, and the checks below compare it with
            ' vbYes and vbNo through implicit conversion.
            answer = MsgBox("If You Close This Page, All Selected Yog Lines Will Be Cancelled. Do You Wish To Exit This Page ?", MsgBoxStyle.YesNo)

            If answer = vbYes Then
                ' The pattern C% matches every ImageName beginning with C, not only C17 to C24, so
                ' such rows are cleared wherever they were selected. The boxes on this page are
                ' not reset because the form closes next.
                executereader("update PalmMaster Set Stts=No Where ImageName like 'C%'")
                Me.Close()
            ElseIf answer = vbNo Then
                ' No leaves both the table and the form untouched. Any other result falls through
                ' and likewise does nothing.
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Undoes a selection. The click has already toggled the box, and the handler then hides it,
    ''' unchecks it and sets its row's Stts to No. It clears the shared heading and text even when
    ''' they belong to another picture, and it removes only C17's border.
    ''' </summary>
    Private Sub CS17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC17.Click
        Try
            ' Once hidden, the box can come back only by clicking C17 again, which re-checks it,
            ' shows it and writes Stts back to yes.
            CC17.Visible = False
            CC17.Checked = False
            lblHdng.Text = ""
            C17.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            ' Keyed by ChkBoxName like the update in P17_Click, so selecting and clearing act on
            ' the same row. Nothing is read back.
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC17'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' CS18_Click to CS24_Click repeat CS17_Click for their own box, picture and row.
    ''' </summary>
    Private Sub CS18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC18.Click
        Try
            CC18.Visible = False
            CC18.Checked = False
            lblHdng.Text = ""
            C18.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC18'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' C19 version. It clears CC19, C19's border and the shared text.
    ''' </summary>
    Private Sub CS19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC19.Click
        Try
            CC19.Visible = False
            CC19.Checked = False
            lblHdng.Text = ""
            C19.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC19'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' C20 version. It clears CC20, C20's border and the shared text.
    ''' </summary>
    Private Sub CS20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC20.Click
        Try
            CC20.Visible = False
            CC20.Checked = False
            lblHdng.Text = ""
            C20.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC20'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' C21 version. It clears CC21, C21's border and the shared text.
    ''' </summary>
    Private Sub CS21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC21.Click
        Try
            CC21.Visible = False
            CC21.Checked = False
            lblHdng.Text = ""
            C21.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC21'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' C22 version. It clears CC22, C22's border and the shared text.
    ''' </summary>
    Private Sub CS22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC22.Click
        Try
            CC22.Visible = False
            CC22.Checked = False
            lblHdng.Text = ""
            C22.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC22'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' C23 version. It clears CC23, C23's border and the shared text.
    ''' </summary>
    Private Sub CS23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC23.Click
        Try
            CC23.Visible = False
            CC23.Checked = False
            lblHdng.Text = ""
            C23.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC23'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' C24 version. It clears CC24, C24's border and the shared text.
    ''' </summary>
    Private Sub CS24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CC24.Click
        Try
            CC24.Visible = False
            CC24.Checked = False
            lblHdng.Text = ""
            C24.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CC24'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
