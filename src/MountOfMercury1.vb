''' <summary>
''' Lets the user pick any of eight pictures, B1 to B8, showing a heading and description for each
''' and recording each pick in the Stts column of the PalmMaster table (PalmMaster is also the name
''' of the parent form). On load, one query per picture decides whether its marker CB1 to CB8 starts
''' checked and shown, so picks made earlier survive reopening the form. Clicking a picture marks
''' it, draws a 3D border around it alone and fills lblHdng and RichTextBox1 in English or Hindi;
''' clicking a marker unmarks it and clears the text. Every database step calls executereader and
''' then reads the shared MyReader. The Close button resets the stored picks, while Previous and
''' Next leave them in the table.
''' </summary>
Public Class MountOfMercury1

    ''' <summary>
    ''' Opens MountOfSun2 inside the PalmMaster parent window. Unlike Next, this handler does not
    ''' close the form, so both forms stay open and the picks made here stay in the table.
    ''' </summary>
    Private Sub BtnPrv_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnPrv.Click
        Try
            MountOfSun2.MdiParent = PalmMaster
            MountOfSun2.Show()
            MountOfSun2.Focus()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Moves on to MountOfMercury2 as a child of PalmMaster, then closes this form. Stts values are
    ''' left as they are, because only BtnClose resets them.
    ''' </summary>
    Private Sub btnNxt_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnNxt.Click
        Try
            MountOfMercury2.MdiParent = PalmMaster
            MountOfMercury2.Show()
            MountOfMercury2.Focus()
            ' Close comes after Show and Focus, so if showing the next form throws, the catch
            ' reports it and this form stays open.
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Restores each marker from the table. For every picture Bn, a row with Stts = Yes and
    ''' ImageName 'Bn' makes CBn checked and visible, and no such row hides and unchecks it. These
    ''' lookups match on ImageName, while the click handlers write by ChkBoxName. A marker therefore
    ''' only round-trips if the same row holds both ImageName 'Bn' and ChkBoxName 'CBn'.
    ''' </summary>
    Private Sub MountOfMercury1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            ' Each executereader call replaces what MyReader holds, so every Read below must come
            ' right after its own query and before the next call.
            Call executereader("select ID from PalmMaster Where Stts = Yes and ImageName='B1'")
            ' Only whether a first row exists matters; the ID value itself is never read. An
            ' exception in any of the eight lookups skips the remaining ones, and the message box
            ' shows it.
            If MyReader.Read = True Then
                CB1.Checked = True
                CB1.Visible = True
            Else
                CB1.Visible = False
                CB1.Checked = False
            End If

            Call executereader("select ID from PalmMaster Where Stts = Yes and ImageName='B2'")
            If MyReader.Read = True Then
                CB2.Checked = True
                CB2.Visible = True
            Else
                CB2.Visible = False
                CB2.Checked = False
            End If

            Call executereader("select ID from PalmMaster Where Stts = Yes and ImageName='B3'")
            If MyReader.Read = True Then
                CB3.Checked = True
                CB3.Visible = True
            Else
                CB3.Visible = False
                CB3.Checked = False
            End If

            Call executereader("select ID from PalmMaster Where Stts = Yes and ImageName='B4'")
            If MyReader.Read = True Then
                CB4.Checked = True
                CB4.Visible = True
            Else
                CB4.Visible = False
                CB4.Checked = False
            End If

            Call executereader("select ID from PalmMaster Where Stts = Yes and ImageName='B5'")
            If MyReader.Read = True Then
                CB5.Checked = True
                CB5.Visible = True
            Else
                CB5.Visible = False
                CB5.Checked = False
            End If

            Call executereader("select ID from PalmMaster Where Stts = Yes and ImageName='B6'")
            If MyReader.Read = True Then
                CB6.Checked = True
                CB6.Visible = True
            Else
                CB6.Visible = False
                CB6.Checked = False
            End If

            Call executereader("select ID from PalmMaster Where Stts = Yes and ImageName='B7'")
            If MyReader.Read = True Then
                CB7.Checked = True
                CB7.Visible = True
            Else
                CB7.Visible = False
                CB7.Checked = False
            End If

            Call executereader("select ID from PalmMaster Where Stts = Yes and ImageName='B8'")
            If MyReader.Read = True Then
                CB8.Checked = True
                CB8.Visible = True
            Else
                CB8.Visible = False
                CB8.Checked = False
            End If

            ' Setting both limits to the current size keeps the user from resizing the form. This
            ' runs last, so it is skipped whenever a lookup above throws.
            Me.MaximumSize = Me.Size
            Me.MinimumSize = Me.Size
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub


    ''' <summary>
    ''' The hover and leave handlers switch the cursor to a hand over each picture and back to the
    ''' default. The PictureBoxN in the handler names does not follow the B numbering (PictureBox7
    ''' handles B4); the Handles clause decides which picture each handler serves.
    ''' </summary>
    Private Sub PictureBox1_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles B1.MouseHover
        B1.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles B1.MouseLeave
        B1.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox2_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles B2.MouseHover
        B2.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles B2.MouseLeave
        B2.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox3_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles B3.MouseHover
        B3.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles B3.MouseLeave
        B3.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox7_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles B4.MouseHover
        B4.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox7_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles B4.MouseLeave
        B4.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox4_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles B5.MouseHover
        B5.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles B5.MouseLeave
        B5.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox8_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles B6.MouseHover
        B6.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox8_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles B6.MouseLeave
        B6.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox5_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles B7.MouseHover
        B7.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox5_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles B7.MouseLeave
        B7.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox6_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles B8.MouseHover
        B8.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox6_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles B8.MouseLeave
        B8.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Handles a click on B1: marks it, highlights it and shows its text. The other seven picture
    ''' handlers below repeat these steps exactly with their own B and CB numbers.
    ''' </summary>
    Public Sub P17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B1.Click
        Try
            ' The update runs only when CB1 was unchecked, so clicking a picture that is already
            ' marked writes nothing and just shows its text again.
            If CB1.Checked = False Then
                CB1.Checked = True
                CB1.Visible = True
                ' The status is stored before any display step, so if a later read fails, the pick
                ' is still saved.
                Call executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CB1'")
            End If


            ' Exactly one picture carries the Fixed3D border at a time. Every other picture is
            ' reset to None, whichever one was highlighted before.
            B1.BorderStyle = BorderStyle.Fixed3D
            B2.BorderStyle = BorderStyle.None
            B3.BorderStyle = BorderStyle.None
            B4.BorderStyle = BorderStyle.None
            B5.BorderStyle = BorderStyle.None
            B6.BorderStyle = BorderStyle.None
            B7.BorderStyle = BorderStyle.None
            B8.BorderStyle = BorderStyle.None

            ' Clearing first means that if no row has ImageName 'B1', the heading and text stay
            ' blank instead of keeping the previous picture's text.
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            Call executereader("Select * From PalmMaster Where ImageName = 'B1'")
            If MyReader.Read = True Then
                ' The language comes from rbEnglish on the PalmMaster form at every click. A
                ' change there takes effect on the next picture click without reloading this form.
                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish
                    RichTextBox1.Font = fntEnglish
                    ' English headings get a ' :-' suffix, so a Heading of 'Line' shows as 'Line
                    ' :-'. The Hindi heading in the branch below is shown without it.
                    lblHdng.Text = MyReader.Item("Heading") & " :-"
                    RichTextBox1.Text = MyReader.Item("Desc")
                Else
                    lblHdng.Font = fntHindi
                    RichTextBox1.Font = fntHindi
                    ' The Hindi text comes from the HeadingH and DescH columns of the same row and
                    ' uses fntHindi for both controls.
                    lblHdng.Text = MyReader.Item("HeadingH")
                    RichTextBox1.Text = MyReader.Item("DescH")
                End If
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same steps as the B1 handler, using B2, CB2 and the rows named 'B2' and 'CB2'. The border
    ''' resets are listed in a different order, which does not change the result.
    ''' </summary>
    Public Sub P18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B2.Click
        Try
            If CB2.Checked = False Then
                CB2.Checked = True
                CB2.Visible = True
                Call executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CB2'")
            End If

            B2.BorderStyle = BorderStyle.Fixed3D
            B1.BorderStyle = BorderStyle.None
            B3.BorderStyle = BorderStyle.None
            B4.BorderStyle = BorderStyle.None
            B5.BorderStyle = BorderStyle.None
            B6.BorderStyle = BorderStyle.None
            B7.BorderStyle = BorderStyle.None
            B8.BorderStyle = BorderStyle.None

            lblHdng.Text = ""
            RichTextBox1.Text = ""
            Call executereader("Select * From PalmMaster Where ImageName = 'B2'")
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
    ''' Counterpart of the B1 handler for B3, reading the 'B3' row and marking the 'CB3' row.
    ''' </summary>
    Public Sub P19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B3.Click
        Try
            If CB3.Checked = False Then
                CB3.Checked = True
                CB3.Visible = True
                Call executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CB3'")
            End If

            B3.BorderStyle = BorderStyle.Fixed3D
            B2.BorderStyle = BorderStyle.None
            B1.BorderStyle = BorderStyle.None
            B4.BorderStyle = BorderStyle.None
            B5.BorderStyle = BorderStyle.None
            B6.BorderStyle = BorderStyle.None
            B7.BorderStyle = BorderStyle.None
            B8.BorderStyle = BorderStyle.None

            lblHdng.Text = ""
            RichTextBox1.Text = ""
            Call executereader("Select * From PalmMaster Where ImageName = 'B3'")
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
    ''' Counterpart of the B1 handler for B4, reading the 'B4' row and marking the 'CB4' row.
    ''' </summary>
    Public Sub P20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B4.Click
        Try
            If CB4.Checked = False Then
                CB4.Checked = True
                CB4.Visible = True
                Call executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CB4'")
            End If

            B4.BorderStyle = BorderStyle.Fixed3D
            B2.BorderStyle = BorderStyle.None
            B3.BorderStyle = BorderStyle.None
            B1.BorderStyle = BorderStyle.None
            B5.BorderStyle = BorderStyle.None
            B6.BorderStyle = BorderStyle.None
            B7.BorderStyle = BorderStyle.None
            B8.BorderStyle = BorderStyle.None

            lblHdng.Text = ""
            RichTextBox1.Text = ""
            Call executereader("Select * From PalmMaster Where ImageName = 'B4'")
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
    ''' Counterpart of the B1 handler for B5, reading the 'B5' row and marking the 'CB5' row.
    ''' </summary>
    Public Sub P21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B5.Click
        Try
            If CB5.Checked = False Then
                CB5.Checked = True
                CB5.Visible = True
                Call executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CB5'")
            End If

            B5.BorderStyle = BorderStyle.Fixed3D
            B2.BorderStyle = BorderStyle.None
            B3.BorderStyle = BorderStyle.None
            B4.BorderStyle = BorderStyle.None
            B1.BorderStyle = BorderStyle.None
            B6.BorderStyle = BorderStyle.None
            B7.BorderStyle = BorderStyle.None
            B8.BorderStyle = BorderStyle.None

            lblHdng.Text = ""
            RichTextBox1.Text = ""
            Call executereader("Select * From PalmMaster Where ImageName = 'B5'")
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
    ''' Counterpart of the B1 handler for B6, reading the 'B6' row and marking the 'CB6' row.
    ''' </summary>
    Public Sub P22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B6.Click
        Try
            If CB6.Checked = False Then
                CB6.Checked = True
                CB6.Visible = True
                Call executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CB6'")
            End If

            B6.BorderStyle = BorderStyle.Fixed3D
            B2.BorderStyle = BorderStyle.None
            B3.BorderStyle = BorderStyle.None
            B4.BorderStyle = BorderStyle.None
            B5.BorderStyle = BorderStyle.None
            B1.BorderStyle = BorderStyle.None
            B7.BorderStyle = BorderStyle.None
            B8.BorderStyle = BorderStyle.None

            lblHdng.Text = ""
            RichTextBox1.Text = ""
            Call executereader("Select * From PalmMaster Where ImageName = 'B6'")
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
    ''' Counterpart of the B1 handler for B7, reading the 'B7' row and marking the 'CB7' row.
    ''' </summary>
    Public Sub P23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B7.Click
        Try
            If CB7.Checked = False Then
                CB7.Checked = True
                CB7.Visible = True
                Call executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CB7'")
            End If

            B7.BorderStyle = BorderStyle.Fixed3D
            B2.BorderStyle = BorderStyle.None
            B3.BorderStyle = BorderStyle.None
            B4.BorderStyle = BorderStyle.None
            B5.BorderStyle = BorderStyle.None
            B6.BorderStyle = BorderStyle.None
            B1.BorderStyle = BorderStyle.None
            B8.BorderStyle = BorderStyle.None

            lblHdng.Text = ""
            RichTextBox1.Text = ""
            Call executereader("Select * From PalmMaster Where ImageName = 'B7'")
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
    ''' Counterpart of the B1 handler for B8, reading the 'B8' row and marking the 'CB8' row.
    ''' </summary>
    Public Sub P24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B8.Click
        Try
            If CB8.Checked = False Then
                CB8.Checked = True
                CB8.Visible = True
                Call executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CB8'")
            End If

            B8.BorderStyle = BorderStyle.Fixed3D
            B2.BorderStyle = BorderStyle.None
            B3.BorderStyle = BorderStyle.None
            B4.BorderStyle = BorderStyle.None
            B5.BorderStyle = BorderStyle.None
            B6.BorderStyle = BorderStyle.None
            B7.BorderStyle = BorderStyle.None
            B1.BorderStyle = BorderStyle.None

            lblHdng.Text = ""
            RichTextBox1.Text = ""
            Call executereader("Select * From PalmMaster Where ImageName = 'B8'")
            If MyReader.Read = True Then
                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish
                    RichTextBox1.Font = fntEnglish
                    lblHdng.Text = MyReader.Item("Heading") & " :-"
                    RichTextBox1.Text = MyReader.Item("Desc")
                Else
                    ' The Me. qualifier here does not change anything; these are the same controls
                    ' the other handlers set without it.
                    Me.lblHdng.Font = fntHindi
                    Me.RichTextBox1.Font = fntHindi
                    Me.lblHdng.Text = MyReader.Item("HeadingH")
                    Me.RichTextBox1.Text = MyReader.Item("DescH")
                End If
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Asks for confirmation first. On Yes, it sets Stts to No for every row whose ImageName starts
    ''' with B and closes the form. On No, it returns and leaves both the table and the screen as
    ''' they are.
    ''' </summary>
    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        Try
            Dim answer As String
            answer = MsgBox("If You Close This Page, All Selected Mount Of Mercury Will Be Cancelled. Do You Wish To Exit This Page ?", MsgBoxStyle.YesNo)
            If answer = vbYes Then
                ' The LIKE 'B%' pattern matches any ImageName beginning with B, which covers B1 to
                ' B8 in one statement. The markers are not changed on screen, because the form
                ' closes right after.
                Call executereader("update PalmMaster Set Stts=No Where ImageName like 'B%'")

                Me.Close()
                Exit Sub
            ElseIf answer = vbNo Then
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Unmarks B1. It hides and unchecks CB1, removes B1's border, clears the heading and
    ''' description, then stores Stts = No for the CB1 row. The text is cleared even when it belongs
    ''' to another picture, because nothing checks which picture is being shown. CJ2 to CJ8 below
    ''' repeat these steps for their own numbers.
    ''' </summary>
    Private Sub CJ1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB1.Click
        Try
            ' While hidden, the marker cannot be clicked again; only a click on its picture makes
            ' it visible again.
            CB1.Visible = False
            CB1.Checked = False
            lblHdng.Text = ""
            B1.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            ' The update runs after the screen changes. If it fails, the marker is hidden on
            ' screen but the table still holds Yes, and the next load shows the marker again.
            Call executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CB1'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Counterpart of CJ1_Click for CB2, clearing B2's border and setting the CB2 row to No.
    ''' </summary>
    Private Sub CJ2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB2.Click
        Try
            CB2.Visible = False
            CB2.Checked = False
            lblHdng.Text = ""
            B2.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            Call executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CB2'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Counterpart of CJ1_Click for CB3, clearing B3's border and setting the CB3 row to No.
    ''' </summary>
    Private Sub CJ3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB3.Click
        Try
            CB3.Visible = False
            CB3.Checked = False
            lblHdng.Text = ""
            B3.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            Call executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CB3'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Counterpart of CJ1_Click for CB4, clearing B4's border and setting the CB4 row to No.
    ''' </summary>
    Private Sub CJ4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB4.Click
        Try
            CB4.Visible = False
            CB4.Checked = False
            lblHdng.Text = ""
            B4.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            Call executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CB4'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Counterpart of CJ1_Click for CB5, clearing B5's border and setting the CB5 row to No.
    ''' </summary>
    Private Sub CJ5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB5.Click
        Try
            CB5.Visible = False
            CB5.Checked = False
            lblHdng.Text = ""
            B5.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            Call executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CB5'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Counterpart of CJ1_Click for CB6, clearing B6's border and setting the CB6 row to No.
    ''' </summary>
    Private Sub CJ6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB6.Click
        Try
            CB6.Visible = False
            CB6.Checked = False
            lblHdng.Text = ""
            B6.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            Call executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CB6'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Counterpart of CJ1_Click for CB7, clearing B7's border and setting the CB7 row to No.
    ''' </summary>
    Private Sub CJ7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB7.Click
        Try
            CB7.Visible = False
            CB7.Checked = False
            lblHdng.Text = ""
            B7.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            Call executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CB7'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Counterpart of CJ1_Click for CB8, clearing B8's border and setting the CB8 row to No.
    ''' </summary>
    Private Sub CJ8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB8.Click
        Try
            CB8.Visible = False
            CB8.Checked = False
            lblHdng.Text = ""
            B8.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            Call executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CB8'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
