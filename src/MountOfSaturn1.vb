''' <summary>
''' Lets the user pick from eight Mount of Saturn items and keeps each pick in the Stts column of
''' the PalmMaster table, so picks survive moving between the child forms of PalmMaster. On load,
''' each CK check box is shown and ticked only when its row's Stts is Yes. Clicking one of K1 to K8
''' sets that row's Stts to Yes, shows its check box, frames the clicked control and fills lblHdng
''' and RichTextBox1 from its row in English or Hindi. Clicking a check box undoes that pick. Every
''' query goes through executereader and is read back through the shared MyReader, so each Read must
''' follow the executereader call whose rows it wants. BtnClose clears all picks, while the
''' navigation buttons keep them.
''' </summary>
Public Class MountOfSaturn1

    ''' <summary>
    ''' Goes back to MountOfJupiter2 inside PalmMaster. Unlike btnNxt, this handler leaves the
    ''' current form open, and it does not touch the picks stored in Stts.
    ''' </summary>
    Private Sub BtnPrv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrv.Click
        Try

            ' MdiParent is set before Show so that the form opens inside PalmMaster's window.
            MountOfJupiter2.MdiParent = PalmMaster
            MountOfJupiter2.Show()
            MountOfJupiter2.Focus()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Moves forward to MountOfSaturn2 inside PalmMaster. The picks saved in Stts are not cleared
    ''' here, so Load rebuilds the check boxes from them if this form is opened again.
    ''' </summary>
    Private Sub btnNxt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNxt.Click
        Try
            MountOfSaturn2.MdiParent = PalmMaster
            MountOfSaturn2.Show()
            MountOfSaturn2.Focus()
            ' The form closes only after Show, so the next form is already on screen. This path
            ' skips BtnClose, so no Stts reset runs.
            Me.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the eight check boxes from the database. For each n from 1 to 8 it asks for a row
    ''' with ImageName 'Kn' and Stts = Yes, and CKn is ticked and shown only when such a row exists.
    ''' A hidden box is also unticked, so Visible and Checked agree after load. Each executereader
    ''' call must stay paired with its Read, because the next query replaces what MyReader holds.
    ''' </summary>
    Private Sub MountOfSaturn1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='K1'")
            ' Only whether a row exists matters here; the ID value itself is never read.
            If MyReader.Read Then

                CK1.Checked = True
                CK1.Visible = True

            Else
                CK1.Visible = False
                CK1.Checked = False

            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='K2'")
            If MyReader.Read Then

                CK2.Checked = True
                CK2.Visible = True

            Else
                CK2.Visible = False
                CK2.Checked = False

            End If

            ' Example: if K3 was picked earlier, this query returns a row, Read is True and CK3
            ' appears ticked. If no row matches, Read is False and CK3 is hidden.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='K3'")
            If MyReader.Read Then

                CK3.Checked = True
                CK3.Visible = True

            Else
                CK3.Visible = False
                CK3.Checked = False

            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='K4'")
            If MyReader.Read Then

                CK4.Checked = True
                CK4.Visible = True

            Else
                CK4.Visible = False
                CK4.Checked = False

            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='K5'")
            If MyReader.Read Then

                CK5.Checked = True
                CK5.Visible = True

            Else
                CK5.Visible = False
                CK5.Checked = False

            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='K6'")
            If MyReader.Read Then

                CK6.Checked = True
                CK6.Visible = True

            Else
                CK6.Visible = False
                CK6.Checked = False

            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='K7'")
            If MyReader.Read Then

                CK7.Checked = True
                CK7.Visible = True

            Else
                CK7.Visible = False
                CK7.Checked = False

            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='K8'")
            If MyReader.Read Then

                CK8.Checked = True
                CK8.Visible = True

            Else
                CK8.Visible = False
                CK8.Checked = False

            End If
            ' Setting both limits to the current size stops the user from resizing the form. This
            ' runs after all eight queries, so if any of them throws, the Catch skips it.
            Me.MaximumSize = Me.Size
            Me.MinimumSize = Me.Size

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Each Kn control gets the hand cursor while the pointer hovers over it and the default cursor
    ''' when the pointer leaves. The handler names do not match the control numbers, so go by the
    ''' Handles clause.
    ''' </summary>
    Private Sub PictureBox1_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles K1.MouseHover

        K1.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles K1.MouseLeave

        K1.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox2_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles K2.MouseHover

        K2.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles K2.MouseLeave

        K2.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox3_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles K3.MouseHover

        K3.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles K3.MouseLeave

        K3.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox7_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles K4.MouseHover

        K4.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox7_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles K4.MouseLeave

        K4.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox4_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles K5.MouseHover

        K5.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles K5.MouseLeave

        K5.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox8_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles K6.MouseHover

        K6.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox8_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles K6.MouseLeave

        K6.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox5_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles K7.MouseHover

        K7.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox5_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles K7.MouseLeave

        K7.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox6_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles K8.MouseHover

        K8.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox6_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles K8.MouseLeave

        K8.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Picks item K1. It saves the pick, highlights K1 alone and shows K1's heading and
    ''' description. The handlers for K2 to K8 below repeat these steps with their own number, so a
    ''' change to one usually needs the same change in all eight.
    ''' </summary>
    Public Sub P17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles K1.Click

        Try
            ' Only a first pick writes to the database. Clicking K1 again while CK1 is ticked just
            ' shows its text again, with no further update.
            If CK1.Checked = False Then

                CK1.Checked = True
                CK1.Visible = True

                ' This matches on ChkBoxName, while Load and the select below match on ImageName,
                ' so it relies on the row with ImageName 'K1' also having ChkBoxName 'CK1'. It
                ' must run before the select, because the select's results are what MyReader has
                ' to hold when Read is called.
                Module1.executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CK1'")

            End If

            ' Exactly one of the eight controls ends up with the Fixed3D border, marking whose
            ' text is on screen. The other seven are reset whatever they showed before.
            K1.BorderStyle = BorderStyle.Fixed3D
            K2.BorderStyle = BorderStyle.None
            K3.BorderStyle = BorderStyle.None
            K4.BorderStyle = BorderStyle.None
            K5.BorderStyle = BorderStyle.None
            K6.BorderStyle = BorderStyle.None
            K7.BorderStyle = BorderStyle.None
            K8.BorderStyle = BorderStyle.None
            ' Clearing first means that if no row has ImageName 'K1', both boxes stay empty
            ' instead of keeping the previous item's text.
            lblHdng.Text = ""
            RichTextBox1.Text = ""

            Module1.executereader("Select * From PalmMaster Where ImageName = 'K1'")

            If MyReader.Read Then
                ' The language is read from PalmMaster's rbEnglish at click time, so switching
                ' language changes the shown text only on the next click of a K control.
                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish
                    RichTextBox1.Font = fntEnglish
                    ' Heading and Desc feed the English view, and HeadingH and DescH feed the
                    ' Hindi view, each with its matching font. Only the English heading gets ' :-'
                    ' appended; the Hindi heading is shown as stored.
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
            ' A failure in the update, the select or a field read ends up here as a message box.
            ' Borders and text already changed before the failure stay as they are.
            MsgBox(ex.Message)

        End Try
    End Sub

    ''' <summary>
    ''' Same steps as P17_Click, using K2, CK2 and the row with ImageName 'K2'. Here too, the update
    ''' must come before the select so that MyReader holds the select's row.
    ''' </summary>
    Public Sub P18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles K2.Click

        Try
            If CK2.Checked = False Then

                CK2.Checked = True
                CK2.Visible = True

                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CK2'")
            End If

            K2.BorderStyle = BorderStyle.Fixed3D
            K1.BorderStyle = BorderStyle.None
            K3.BorderStyle = BorderStyle.None
            K4.BorderStyle = BorderStyle.None
            K5.BorderStyle = BorderStyle.None
            K6.BorderStyle = BorderStyle.None
            K7.BorderStyle = BorderStyle.None
            K8.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""


            Module1.executereader("Select * From PalmMaster Where ImageName = 'K2'")

            If MyReader.Read() Then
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
    ''' Same steps as P17_Click, using K3, CK3 and the row with ImageName 'K3'.
    ''' </summary>
    Public Sub P19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles K3.Click

        Try
            If CK3.Checked = False Then

                CK3.Checked = True
                CK3.Visible = True

                Module1.executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CK3'")
            End If

            K3.BorderStyle = BorderStyle.Fixed3D
            K2.BorderStyle = BorderStyle.None
            K1.BorderStyle = BorderStyle.None
            K4.BorderStyle = BorderStyle.None
            K5.BorderStyle = BorderStyle.None
            K6.BorderStyle = BorderStyle.None
            K7.BorderStyle = BorderStyle.None
            K8.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""


            Module1.executereader("Select * From PalmMaster Where ImageName = 'K3'")

            If MyReader.Read() Then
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
    ''' Same steps as P17_Click, using K4, CK4 and the row with ImageName 'K4'.
    ''' </summary>
    Public Sub P20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles K4.Click

        Try
            If CK4.Checked = False Then

                CK4.Checked = True
                CK4.Visible = True

                Module1.executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CK4'")
            End If

            K4.BorderStyle = BorderStyle.Fixed3D
            K2.BorderStyle = BorderStyle.None
            K3.BorderStyle = BorderStyle.None
            K1.BorderStyle = BorderStyle.None
            K5.BorderStyle = BorderStyle.None
            K6.BorderStyle = BorderStyle.None
            K7.BorderStyle = BorderStyle.None
            K8.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""


            Module1.executereader("Select * From PalmMaster Where ImageName = 'K4'")

            If MyReader.Read() Then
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
    ''' Same steps as P17_Click, using K5, CK5 and the row with ImageName 'K5'.
    ''' </summary>
    Public Sub P21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles K5.Click

        Try
            If CK5.Checked = False Then

                CK5.Checked = True
                CK5.Visible = True

                Module1.executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CK5'")
            End If

            K5.BorderStyle = BorderStyle.Fixed3D
            K2.BorderStyle = BorderStyle.None
            K3.BorderStyle = BorderStyle.None
            K4.BorderStyle = BorderStyle.None
            K1.BorderStyle = BorderStyle.None
            K6.BorderStyle = BorderStyle.None
            K7.BorderStyle = BorderStyle.None
            K8.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""


            Module1.executereader("Select * From PalmMaster Where ImageName = 'K5'")

            If MyReader.Read() Then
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
    ''' Same steps as P17_Click, using K6, CK6 and the row with ImageName 'K6'.
    ''' </summary>
    Public Sub P22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles K6.Click

        Try
            If CK6.Checked = False Then

                CK6.Checked = True
                CK6.Visible = True

                Module1.executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CK6'")
            End If

            K6.BorderStyle = BorderStyle.Fixed3D
            K2.BorderStyle = BorderStyle.None
            K3.BorderStyle = BorderStyle.None
            K4.BorderStyle = BorderStyle.None
            K5.BorderStyle = BorderStyle.None
            K1.BorderStyle = BorderStyle.None
            K7.BorderStyle = BorderStyle.None
            K8.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""


            Module1.executereader("Select * From PalmMaster Where ImageName = 'K6'")

            If MyReader.Read() Then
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
    ''' Same steps as P17_Click, using K7, CK7 and the row with ImageName 'K7'.
    ''' </summary>
    Public Sub P23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles K7.Click

        Try
            If CK7.Checked = False Then

                CK7.Checked = True
                CK7.Visible = True

                Module1.executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CK7'")
            End If

            K7.BorderStyle = BorderStyle.Fixed3D
            K2.BorderStyle = BorderStyle.None
            K3.BorderStyle = BorderStyle.None
            K4.BorderStyle = BorderStyle.None
            K5.BorderStyle = BorderStyle.None
            K6.BorderStyle = BorderStyle.None
            K1.BorderStyle = BorderStyle.None
            K8.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""


            Module1.executereader("Select * From PalmMaster Where ImageName = 'K7'")

            If MyReader.Read() Then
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
    ''' Same steps as P17_Click, using K8, CK8 and the row with ImageName 'K8'. This is the last of
    ''' the eight, so its border list resets K1 through K7.
    ''' </summary>
    Public Sub P24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles K8.Click

        Try
            If CK8.Checked = False Then

                CK8.Checked = True
                CK8.Visible = True

                Module1.executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CK8'")
            End If

            K8.BorderStyle = BorderStyle.Fixed3D
            K2.BorderStyle = BorderStyle.None
            K3.BorderStyle = BorderStyle.None
            K4.BorderStyle = BorderStyle.None
            K5.BorderStyle = BorderStyle.None
            K6.BorderStyle = BorderStyle.None
            K7.BorderStyle = BorderStyle.None
            K1.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""


            Module1.executereader("Select * From PalmMaster Where ImageName = 'K8'")

            If MyReader.Read() Then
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
    ''' Asks for confirmation because leaving here discards every pick. On Yes it sets Stts to No
    ''' for all rows whose ImageName begins with K and then closes the form. On No the form stays
    ''' open and nothing changes.
    ''' </summary>
    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        Dim answer As String
        Try
            ' With the YesNo style the dialog returns only Yes or No. answer holds that result as
            ' a String, and the comparisons below rely on Visual Basic's implicit conversions
            ' between it and vbYes and vbNo.
            answer = MsgBox("If You Close This Page, All Selected Mount Of Saturn Will Be Cancelled. Do You Wish To Exit This Page ?", MsgBoxStyle.YesNo)
            If answer = vbYes Then
                ' The LIKE 'K%' pattern matches every ImageName that starts with K, so one
                ' statement resets all eight items, along with any other row whose ImageName
                ' starts with K.
                executereader("update PalmMaster Set Stts=No Where ImageName like 'K%'")

                ' The form closes only after the update, so a failed update leaves the form open
                ' with the error message shown.
                Me.Close()

            ElseIf answer = vbNo Then
                Exit Sub
            End If

        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
    End Sub
    ''' <summary>
    ''' Unpicks K1 when its check box is clicked. The box is hidden and unticked, the shared heading
    ''' and description are blanked, K1's border is removed, and the row's Stts goes back to No.
    ''' Because the box disappears, the only way to pick K1 again is to click K1, which runs
    ''' P17_Click.
    ''' </summary>
    Private Sub CJ1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CK1.Click
        Try

            CK1.Visible = False
            CK1.Checked = False
            ' The display is cleared even if it was showing another item's text, and that item
            ' keeps its Fixed3D border, since only K1's border is reset.
            lblHdng.Text = ""
            K1.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""

            ' This runs after the screen is reset. If it fails, the box is already hidden while
            ' Stts may still be Yes, and Load would show the box again the next time the form
            ' opens.
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CK1'")


        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
    End Sub

    ''' <summary>
    ''' Same as CJ1_Click, using CK2, K2 and the row with ChkBoxName 'CK2'.
    ''' </summary>
    Private Sub CJ2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CK2.Click
        Try

            CK2.Visible = False
            CK2.Checked = False
            lblHdng.Text = ""
            K2.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""

            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CK2'")


        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
    End Sub

    ''' <summary>
    ''' Same as CJ1_Click, using CK3, K3 and the row with ChkBoxName 'CK3'.
    ''' </summary>
    Private Sub CJ3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CK3.Click
        Try

            CK3.Visible = False
            CK3.Checked = False
            lblHdng.Text = ""
            K3.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""

            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CK3'")


        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
    End Sub

    ''' <summary>
    ''' Same as CJ1_Click, using CK4, K4 and the row with ChkBoxName 'CK4'.
    ''' </summary>
    Private Sub CJ4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CK4.Click
        Try

            CK4.Visible = False
            CK4.Checked = False
            lblHdng.Text = ""
            K4.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""

            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CK4'")


        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
    End Sub

    ''' <summary>
    ''' Same as CJ1_Click, using CK5, K5 and the row with ChkBoxName 'CK5'.
    ''' </summary>
    Private Sub CJ5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CK5.Click
        Try

            CK5.Visible = False
            CK5.Checked = False
            lblHdng.Text = ""
            K5.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""

            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CK5'")


        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
    End Sub

    ''' <summary>
    ''' Same as CJ1_Click, using CK6, K6 and the row with ChkBoxName 'CK6'.
    ''' </summary>
    Private Sub CJ6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CK6.Click
        Try

            CK6.Visible = False
            CK6.Checked = False
            lblHdng.Text = ""
            K6.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""

            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CK6'")


        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
    End Sub
    ''' <summary>
    ''' Same as CJ1_Click, using CK7, K7 and the row with ChkBoxName 'CK7'.
    ''' </summary>
    Private Sub CJ7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CK7.Click
        Try

            CK7.Visible = False
            CK7.Checked = False
            lblHdng.Text = ""
            K7.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""

            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CK7'")


        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
    End Sub
    ''' <summary>
    ''' Same as CJ1_Click, using CK8, K8 and the row with ChkBoxName 'CK8'. As in every CJ handler,
    ''' the blanked text may belong to another item, which keeps its border.
    ''' </summary>
    Private Sub CJ8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CK8.Click
        Try

            CK8.Visible = False
            CK8.Checked = False
            lblHdng.Text = ""
            K8.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""

            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CK8'")


        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
    End Sub
End Class
