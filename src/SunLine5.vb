''' <summary>
''' Lets the user pick any of eight pictures, S33 to S40, and keeps each pick in the Stts column of
''' the PalmMaster table, with check boxes CS33 to CS40 showing which ones are picked. On load, each
''' picture's row is looked up and its check box is shown and ticked only if that row has Stts =
''' Yes. Clicking a picture marks its row, gives it the only raised border, and fills lblHdng and
''' RichTextBox1 from that row in the language chosen on the PalmMaster form. Clicking a shown check
''' box undoes the pick. Previous and Next swap this page for SunLine4 or SunLine6 inside the
''' PalmMaster MDI parent, and Close clears every S pick after asking first.
''' </summary>
Public Class SunLine5

    ''' <summary>
    ''' Sets MdiParent before Show so SunLine4 opens as a child inside PalmMaster, then shows and
    ''' focuses it before closing this page. Picks made here stay in the table, because unlike
    ''' BtnClose this handler runs no update.
    ''' </summary>
    Private Sub BtnPrv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrv.Click
        Try
            SunLine4.MdiParent = PalmMaster
            SunLine4.Show()
            SunLine4.Focus()
            Me.Close()
        Catch ex As Exception
            ' Any failure, such as an error while showing the other form, only shows its message;
            ' this page then stays open.
            MsgBox(ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Works like BtnPrv_Click but moves forward to SunLine6, and leaves this page's picks stored
    ''' as they are.
    ''' </summary>
    Private Sub btnNxt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNxt.Click
        Try
            SunLine6.MdiParent = PalmMaster
            SunLine6.Show()
            SunLine6.Focus()
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the check boxes from stored data, so picks made earlier, on this page or before
    ''' moving away, show again when the page is opened later.
    ''' </summary>
    Private Sub SunLine5_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' The code reads MyReader right after each executereader call, so it depends on that
            ' call leaving the query's rows in MyReader. Any matching row counts; for example, if
            ' the S33 row has Stts = Yes, CS33 shows ticked, and otherwise it stays hidden and
            ' unticked. A check box therefore shows only for a picked picture.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='S33'")
            If MyReader.Read Then
                CS33.Checked = True
                CS33.Visible = True
            Else
                CS33.Visible = False
                CS33.Checked = False
            End If

            ' Each of the eight blocks repeats the same test for one image name. Adding a picture
            ' to this page means adding a block here, a pair of cursor handlers, a picture click
            ' handler and a check box handler.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='S34'")
            If MyReader.Read Then
                CS34.Checked = True
                CS34.Visible = True
            Else
                CS34.Visible = False
                CS34.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='S35'")
            If MyReader.Read Then
                CS35.Checked = True
                CS35.Visible = True
            Else
                CS35.Visible = False
                CS35.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='S36'")
            If MyReader.Read Then
                CS36.Checked = True
                CS36.Visible = True
            Else
                CS36.Visible = False
                CS36.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='S37'")
            If MyReader.Read Then
                CS37.Checked = True
                CS37.Visible = True
            Else
                CS37.Visible = False
                CS37.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='S38'")
            If MyReader.Read Then
                CS38.Checked = True
                CS38.Visible = True
            Else
                CS38.Visible = False
                CS38.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='S39'")
            If MyReader.Read Then
                CS39.Checked = True
                CS39.Visible = True
            Else
                CS39.Visible = False
                CS39.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='S40'")
            If MyReader.Read Then
                CS40.Checked = True
                CS40.Visible = True
            Else
                CS40.Visible = False
                CS40.Checked = False
            End If

            ' Runs after the checks, so the form keeps the size it has at this point. With the
            ' minimum and maximum both set to that size, the form cannot be resized.
            Me.MaximumSize = Me.Size
            Me.MinimumSize = Me.Size
        Catch ex As Exception
            ' An error in any block stops the remaining checks and the size lock; the boxes not
            ' reached keep their designer state.
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The Handles clause, not the PictureBox name, decides which picture this handler serves. Here
    ''' it shows a hand cursor while the pointer is over S33, and the MouseLeave handler below sets
    ''' it back.
    ''' </summary>
    Private Sub PictureBox1_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles S33.MouseHover
        S33.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles S33.MouseLeave
        S33.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox2_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles S34.MouseHover
        S34.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles S34.MouseLeave
        S34.Cursor = Cursors.Default

    End Sub

    Private Sub PictureBox3_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles S35.MouseHover
        S35.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles S35.MouseLeave
        S35.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox7_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles S36.MouseHover
        S36.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox7_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles S36.MouseLeave
        S36.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox4_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles S37.MouseHover
        S37.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles S37.MouseLeave
        S37.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox8_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles S38.MouseHover
        S38.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox8_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles S38.MouseLeave
        S38.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox5_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles S39.MouseHover
        S39.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox5_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles S39.MouseLeave
        S39.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox6_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles S40.MouseHover
        S40.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox6_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles S40.MouseLeave
        S40.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Handles S33, despite its name. Marks the picture as picked, makes it the only highlighted
    ''' picture, and shows its stored heading and text.
    ''' </summary>
    Sub P17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles S33.Click
        Try
            ' The update runs only when the box is not yet ticked, so clicking a picture that is
            ' already picked just shows its text again. The update finds the row by ChkBoxName,
            ' while load and the select below find it by ImageName. A pick is therefore seen at
            ' load only if the row with ImageName 'S33' also has ChkBoxName 'CS33'.
            If CS33.Checked = False Then
                CS33.Checked = True
                CS33.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CS33'")
            End If

            ' Only the clicked picture gets the Fixed3D border, and the other seven are reset.
            ' Every picture click handler lists all eight pictures, so a new picture needs a line
            ' in each of them.
            S33.BorderStyle = BorderStyle.Fixed3D
            S34.BorderStyle = BorderStyle.None
            S35.BorderStyle = BorderStyle.None
            S36.BorderStyle = BorderStyle.None
            S37.BorderStyle = BorderStyle.None
            S38.BorderStyle = BorderStyle.None
            S39.BorderStyle = BorderStyle.None
            S40.BorderStyle = BorderStyle.None

            ' Clearing first means that, if no row matches, the panel stays empty instead of still
            ' showing the text of the picture clicked before.
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'S33'")
            If MyReader.Read Then
                ' The language is read from the radio button on the PalmMaster form each time a
                ' picture is clicked. Changing it later does not redraw text that is already
                ' shown, until a picture is clicked again.
                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish
                    RichTextBox1.Font = fntEnglish
                    ' Only the English heading gets a suffix. For example, a Heading value of
                    ' "Life" is shown as "Life :-", while HeadingH is shown exactly as stored.
                    lblHdng.Text = MyReader.Item("Heading") & " :-"
                    RichTextBox1.Text = MyReader.Item("Desc")
                Else
                    ' Each language sets both fonts, so the heading and the text always share the
                    ' font of the language being shown.
                    lblHdng.Font = fntHindi
                    RichTextBox1.Font = fntHindi
                    lblHdng.Text = MyReader.Item("HeadingH")
                    RichTextBox1.Text = MyReader.Item("DescH")
                End If
            End If
        Catch ex As Exception
            ' A failed update or select shows its message. Any tick, border or cleared text set
            ' before the failure stays as it is.
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Handles S34; the same steps as P17_Click, for the S34 row and check box CS34.
    ''' </summary>
    Sub P18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles S34.Click
        Try
            If CS34.Checked = False Then
                CS34.Checked = True
                CS34.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CS34'")
            End If

            S34.BorderStyle = BorderStyle.Fixed3D
            S33.BorderStyle = BorderStyle.None
            S35.BorderStyle = BorderStyle.None
            S36.BorderStyle = BorderStyle.None
            S37.BorderStyle = BorderStyle.None
            S38.BorderStyle = BorderStyle.None
            S39.BorderStyle = BorderStyle.None
            S40.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'S34'")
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
    ''' Handles S35; the same steps as P17_Click, for the S35 row and check box CS35.
    ''' </summary>
    Sub P19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles S35.Click
        Try
            If CS35.Checked = False Then
                CS35.Checked = True
                CS35.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CS35'")
            End If

            S35.BorderStyle = BorderStyle.Fixed3D
            S34.BorderStyle = BorderStyle.None
            S33.BorderStyle = BorderStyle.None
            S36.BorderStyle = BorderStyle.None
            S37.BorderStyle = BorderStyle.None
            S38.BorderStyle = BorderStyle.None
            S39.BorderStyle = BorderStyle.None
            S40.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'S35'")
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
    ''' Handles S36; the same steps as P17_Click, for the S36 row and check box CS36.
    ''' </summary>
    Sub P20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles S36.Click
        Try
            If CS36.Checked = False Then
                CS36.Checked = True
                CS36.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CS36'")
            End If

            S36.BorderStyle = BorderStyle.Fixed3D
            S34.BorderStyle = BorderStyle.None
            S35.BorderStyle = BorderStyle.None
            S33.BorderStyle = BorderStyle.None
            S37.BorderStyle = BorderStyle.None
            S38.BorderStyle = BorderStyle.None
            S39.BorderStyle = BorderStyle.None
            S40.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'S36'")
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
    ''' Handles S37; the same steps as P17_Click, for the S37 row and check box CS37.
    ''' </summary>
    Sub P21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles S37.Click
        Try
            If CS37.Checked = False Then
                CS37.Checked = True
                CS37.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CS37'")
            End If

            S37.BorderStyle = BorderStyle.Fixed3D
            S34.BorderStyle = BorderStyle.None
            S35.BorderStyle = BorderStyle.None
            S36.BorderStyle = BorderStyle.None
            S33.BorderStyle = BorderStyle.None
            S38.BorderStyle = BorderStyle.None
            S39.BorderStyle = BorderStyle.None
            S40.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'S37'")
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
    ''' Handles S38; the same steps as P17_Click, for the S38 row and check box CS38.
    ''' </summary>
    Sub P22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles S38.Click
        Try
            If CS38.Checked = False Then
                CS38.Checked = True
                CS38.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CS38'")
            End If

            S38.BorderStyle = BorderStyle.Fixed3D
            S34.BorderStyle = BorderStyle.None
            S35.BorderStyle = BorderStyle.None
            S36.BorderStyle = BorderStyle.None
            S37.BorderStyle = BorderStyle.None
            S33.BorderStyle = BorderStyle.None
            S39.BorderStyle = BorderStyle.None
            S40.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'S38'")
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
    ''' Handles S39; the same steps as P17_Click, for the S39 row and check box CS39.
    ''' </summary>
    Sub P23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles S39.Click
        Try
            If CS39.Checked = False Then
                CS39.Checked = True
                CS39.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CS39'")
            End If

            S39.BorderStyle = BorderStyle.Fixed3D
            S34.BorderStyle = BorderStyle.None
            S35.BorderStyle = BorderStyle.None
            S36.BorderStyle = BorderStyle.None
            S37.BorderStyle = BorderStyle.None
            S38.BorderStyle = BorderStyle.None
            S33.BorderStyle = BorderStyle.None
            S40.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'S39'")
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
    ''' Handles S40; the same steps as P17_Click, for the S40 row and check box CS40.
    ''' </summary>
    Sub P24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles S40.Click
        Try
            If CS40.Checked = False Then
                CS40.Checked = True
                CS40.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CS40'")
            End If

            S40.BorderStyle = BorderStyle.Fixed3D
            S34.BorderStyle = BorderStyle.None
            S35.BorderStyle = BorderStyle.None
            S36.BorderStyle = BorderStyle.None
            S37.BorderStyle = BorderStyle.None
            S38.BorderStyle = BorderStyle.None
            S39.BorderStyle = BorderStyle.None
            S33.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'S40'")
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
    ''' The only exit on this page that clears picks. Previous and Next keep them.
    ''' </summary>
    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        Dim Ans As String
        Try
            ' MsgBox returns a MsgBoxResult, which is stored in a String here and compared with
            ' vbYes and vbNo. A YesNo box can only return one of these two.
            Ans = MsgBox("If You Close This Page, All Selected Sun Lines Will Be Cancelled. Do You Wish To Exit This Page ?", MsgBoxStyle.YesNo)
            If Ans = vbYes Then
                ' The LIKE pattern resets Stts to No on every row whose ImageName starts with S,
                ' not just S33 to S40. If the update fails, the catch shows the error and the page
                ' stays open.
                executereader("update PalmMaster Set Stts=No Where ImageName like 'S%'")
                Me.Close()
            ElseIf Ans = vbNo Then
                ' Choosing No returns and leaves the page and every stored pick as they are.
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' CS33 is shown only while S33 is picked, so clicking it means un-pick. The handler hides and
    ''' unticks the box, and sets the row's Stts to No by ChkBoxName. It clears the heading and text
    ''' even if they belong to another picture, and removes only S33's border.
    ''' </summary>
    Private Sub CS33_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CS33.Click
        Try
            CS33.Visible = False
            CS33.Checked = False
            lblHdng.Text = ""
            S33.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CS33'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' The same un-pick as CS33_Click, for CS34 and picture S34.
    ''' </summary>
    Private Sub CS34_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CS34.Click
        Try
            CS34.Visible = False
            CS34.Checked = False
            lblHdng.Text = ""
            S34.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CS34'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' The same un-pick as CS33_Click, for CS35 and picture S35.
    ''' </summary>
    Private Sub CS35_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CS35.Click
        Try
            CS35.Visible = False
            CS35.Checked = False
            lblHdng.Text = ""
            S35.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CS35'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' The same un-pick as CS33_Click, for CS36 and picture S36.
    ''' </summary>
    Private Sub CS36_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CS36.Click
        Try
            CS36.Visible = False
            CS36.Checked = False
            lblHdng.Text = ""
            S36.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CS36'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' The same un-pick as CS33_Click, for CS37 and picture S37.
    ''' </summary>
    Private Sub CS37_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CS37.Click
        Try
            CS37.Visible = False
            CS37.Checked = False
            lblHdng.Text = ""
            S37.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CS37'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' The same un-pick as CS33_Click, for CS38 and picture S38.
    ''' </summary>
    Private Sub CS38_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CS38.Click
        Try
            CS38.Visible = False
            CS38.Checked = False
            lblHdng.Text = ""
            S38.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CS38'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' The same un-pick as CS33_Click, for CS39 and picture S39.
    ''' </summary>
    Private Sub CS39_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CS39.Click
        Try
            CS39.Visible = False
            CS39.Checked = False
            lblHdng.Text = ""
            S39.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CS39'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' The same un-pick as CS33_Click, for CS40 and picture S40. Since the screen is updated before
    ''' the database, a failed update leaves the box hidden while the row still has Stts = Yes, so
    ''' the box shows again at the next load.
    ''' </summary>
    Private Sub CS40_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CS40.Click
        Try
            CS40.Visible = False
            CS40.Checked = False
            lblHdng.Text = ""
            S40.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CS40'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
