''' <summary>
''' Lets the user pick among eight palm images, F9 to F16, each paired with a check box from CF9 to
''' CF16, and shows the stored heading and description for the picked image in English or Hindi. The
''' selection lives in the Stts column of the PalmMaster table, not in the form. Load reads it to
''' decide which check boxes appear, clicking a picture sets it, clicking a check box clears it, and
''' Close clears it for every F-prefixed row after the user confirms. Every query goes through the
''' shared executereader helper, and each result is read from MyReader right after the call that
''' produced it. Previous and Next swap this page for FateLine1 or FateLine3 inside the PalmMaster
''' MDI parent without touching the stored selections.
''' </summary>
Public Class FateLine2

    ''' <summary>
    ''' The controls must exist before Load runs, because Load immediately reads and sets the CF
    ''' check boxes.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    ''' <summary>
    ''' Opens FateLine1 as a child of the PalmMaster MDI parent, brings it forward, then closes this
    ''' page. The Stts flags are left as they are, so selections made here survive moving between
    ''' pages, and Load shows them again when this page is reopened.
    ''' </summary>
    Private Sub BtnPrv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrv.Click
        Try
            ' MdiParent is set before Show so the page opens inside the parent window rather than
            ' as a separate top-level window.
            FateLine1.MdiParent = PalmMaster
            FateLine1.Show()
            FateLine1.Focus()
            ' Closing comes last. If any step above throws, the catch shows the message and this
            ' page stays open.
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same hand-off as the Previous button, but to FateLine3. Nothing is saved or cleared here,
    ''' because each picture click has already written its own flag.
    ''' </summary>
    Private Sub btnNxt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNxt.Click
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
    ''' Rebuilds the check boxes from the database so the page reflects selections made on an
    ''' earlier visit. For each image, the box is shown and ticked only when a row with that
    ''' ImageName has Stts set to Yes. Otherwise it is hidden and unticked, so a hidden box always
    ''' means not selected.
    ''' </summary>
    Private Sub FateLine2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' executereader leaves its result in MyReader, and the Read just below must happen
            ' before the next executereader call, because all eight blocks use MyReader in turn.
            ' Example: if only the F9 row has Stts = Yes, CF9 ends visible and ticked, and CF10
            ' through CF16 end hidden.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='F9'")
            If MyReader.Read Then
                CF9.Checked = True
                CF9.Visible = True
            Else
                CF9.Visible = False
                CF9.Checked = False
            End If

            ' The remaining blocks repeat the F9 pattern. Keep the ImageName literal and the CF
            ' box in each block matched, or one image's state would appear on another image's box.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='F10'")
            If MyReader.Read Then
                CF10.Checked = True
                CF10.Visible = True
            Else
                CF10.Visible = False
                CF10.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='F11'")
            If MyReader.Read Then
                CF11.Checked = True
                CF11.Visible = True
            Else
                CF11.Visible = False
                CF11.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='F12'")
            If MyReader.Read Then
                CF12.Checked = True
                CF12.Visible = True
            Else
                CF12.Visible = False
                CF12.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='F13'")
            If MyReader.Read Then
                CF13.Checked = True
                CF13.Visible = True
            Else
                CF13.Visible = False
                CF13.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='F14'")
            If MyReader.Read Then
                CF14.Checked = True
                CF14.Visible = True
            Else
                CF14.Visible = False
                CF14.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='F15'")
            If MyReader.Read Then
                CF15.Checked = True
                CF15.Visible = True
            Else
                CF15.Visible = False
                CF15.Checked = False
            End If

            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='F16'")
            If MyReader.Read Then
                CF16.Checked = True
                CF16.Visible = True
            Else
                CF16.Visible = False
                CF16.Checked = False
            End If

            ' Setting both limits to the current size fixes the form at its designed size, so the
            ' user cannot resize it. This runs only when all eight queries succeed; an exception
            ' above jumps to the catch and skips the lock.
            Me.MaximumSize = Me.Size
            Me.MinimumSize = Me.Size

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

#Region "MouseHover"
    ''' <summary>
    ''' The hover and leave handlers only swap the cursor to a hand over each picture, hinting that
    ''' it can be clicked. MouseHover fires only after the pointer rests briefly, so the hand
    ''' appears after a short pause.
    ''' </summary>
    Private Sub PictureBox1_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles F9.MouseHover
        F9.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' MouseLeave restores the default cursor as soon as the pointer leaves F9, so the hand does
    ''' not linger over other controls.
    ''' </summary>
    Private Sub PictureBox1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles F9.MouseLeave
        F9.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox2_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles F10.MouseHover
        F10.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles F10.MouseLeave
        F10.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox3_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles F11.MouseHover
        F11.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles F11.MouseLeave
        F11.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' The handler names do not follow the picture order: PictureBox7 serves F12 here, and
    ''' PictureBox4 serves F13 below. Only the Handles clause decides which picture each handler
    ''' serves, so rename with care.
    ''' </summary>
    Private Sub PictureBox7_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles F12.MouseHover
        F12.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox7_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles F12.MouseLeave
        F12.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox4_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles F13.MouseHover
        F13.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles F13.MouseLeave
        F13.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox8_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles F14.MouseHover
        F14.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox8_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles F14.MouseLeave
        F14.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox5_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles F15.MouseHover
        F15.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox5_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles F15.MouseLeave
        F15.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox6_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles F16.MouseHover
        F16.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox6_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles F16.MouseLeave
        F16.Cursor = Cursors.Default
    End Sub
#End Region

#Region "BoderClick"
    ''' <summary>
    ''' Selecting F9 marks it as chosen if it is not already, highlights it alone and shows its
    ''' text. Clicking a picture that is already ticked skips the update and only refreshes the
    ''' display, so repeated clicks write to the database once.
    ''' </summary>
    Public Sub P17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles F9.Click
        Try
            ' The CF box is ticked only while Stts is Yes, so an unticked box means the row still
            ' needs its flag set.
            If CF9.Checked = False Then
                CF9.Checked = True
                CF9.Visible = True
                ' The update finds the row by ChkBoxName, while Load and the select below use
                ' ImageName. The F9 row must therefore carry CF9 as its ChkBoxName for the
                ' selection to show on the next Load.
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CF9'")
            End If
            ' Afterwards exactly one picture carries the sunken Fixed3D border and every other
            ' picture has none. This is how the page marks the picture whose text is displayed.
            F9.BorderStyle = BorderStyle.Fixed3D
            F10.BorderStyle = BorderStyle.None
            F11.BorderStyle = BorderStyle.None
            F12.BorderStyle = BorderStyle.None
            F13.BorderStyle = BorderStyle.None
            F14.BorderStyle = BorderStyle.None
            F15.BorderStyle = BorderStyle.None
            F16.BorderStyle = BorderStyle.None

            ' Clearing first means a missing row leaves the heading and text blank, instead of
            ' showing the previously selected picture's text.
            lblHdng.Text = ""
            RichTextBox1.Text = ""

            ' Only the first matching row is used, because Read is called once.
            executereader("Select * From PalmMaster Where ImageName = 'F9'")
            If MyReader.Read() = True Then
                ' The language choice is read from the radio button on the PalmMaster parent on
                ' each click. Switching language there affects the next picture click, not the
                ' text already shown.
                If PalmMaster.rbEnglish.Checked = True Then
                    lblHdng.Font = fntEnglish
                    RichTextBox1.Font = fntEnglish
                    ' Only the English heading gets the " :-" suffix; the Hindi heading is shown
                    ' as stored. Example: a Heading of X is displayed as "X :-".
                    lblHdng.Text = MyReader("Heading") & " :-"
                    RichTextBox1.Text = MyReader("Desc")
                Else
                    ' The same font is set on both controls, so the heading and the description
                    ' always render in the font of the language being shown.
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
    ''' Same steps as the F9 handler, for F10 and CF10. The handlers through F16 follow this pattern
    ''' and differ only in which picture gets the Fixed3D border and which ImageName and ChkBoxName
    ''' they use.
    ''' </summary>
    Public Sub P18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles F10.Click
        Try
            If CF10.Checked = False Then
                CF10.Checked = True
                CF10.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CF10'")
            End If
            F10.BorderStyle = BorderStyle.Fixed3D
            F9.BorderStyle = BorderStyle.None
            F11.BorderStyle = BorderStyle.None
            F12.BorderStyle = BorderStyle.None
            F13.BorderStyle = BorderStyle.None
            F14.BorderStyle = BorderStyle.None
            F15.BorderStyle = BorderStyle.None
            F16.BorderStyle = BorderStyle.None

            lblHdng.Text = ""
            RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'F10'")
            If MyReader.Read() = True Then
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
    ''' In the F11 variant the border block lists F10 before F9. The result is the same, since only
    ''' F11 ends up with Fixed3D.
    ''' </summary>
    Public Sub P19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles F11.Click
        Try
            If CF11.Checked = False Then
                CF11.Checked = True
                CF11.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CF11'")
            End If
            F11.BorderStyle = BorderStyle.Fixed3D
            F10.BorderStyle = BorderStyle.None
            F9.BorderStyle = BorderStyle.None
            F12.BorderStyle = BorderStyle.None
            F13.BorderStyle = BorderStyle.None
            F14.BorderStyle = BorderStyle.None
            F15.BorderStyle = BorderStyle.None
            F16.BorderStyle = BorderStyle.None

            lblHdng.Text = ""
            RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'F11'")
            If MyReader.Read() = True Then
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
    ''' F12 variant, with the same update, border, clear and language steps.
    ''' </summary>
    Public Sub P20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles F12.Click
        Try
            If CF12.Checked = False Then
                CF12.Checked = True
                CF12.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CF12'")
            End If
            F12.BorderStyle = BorderStyle.Fixed3D
            F10.BorderStyle = BorderStyle.None
            F11.BorderStyle = BorderStyle.None
            F9.BorderStyle = BorderStyle.None
            F13.BorderStyle = BorderStyle.None
            F14.BorderStyle = BorderStyle.None
            F15.BorderStyle = BorderStyle.None
            F16.BorderStyle = BorderStyle.None

            lblHdng.Text = ""
            RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'F12'")
            If MyReader.Read() = True Then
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
    ''' F13 variant. Its text is shown only if a row with ImageName F13 exists; otherwise the
    ''' heading and text stay blank.
    ''' </summary>
    Public Sub P21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles F13.Click
        Try
            If CF13.Checked = False Then
                CF13.Checked = True
                CF13.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CF13'")
            End If
            F13.BorderStyle = BorderStyle.Fixed3D
            F10.BorderStyle = BorderStyle.None
            F11.BorderStyle = BorderStyle.None
            F12.BorderStyle = BorderStyle.None
            F9.BorderStyle = BorderStyle.None
            F14.BorderStyle = BorderStyle.None
            F15.BorderStyle = BorderStyle.None
            F16.BorderStyle = BorderStyle.None

            lblHdng.Text = ""
            RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'F13'")
            If MyReader.Read() = True Then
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
    ''' F14 variant. The flag is written only when CF14 was unticked.
    ''' </summary>
    Public Sub P22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles F14.Click
        Try
            If CF14.Checked = False Then
                CF14.Checked = True
                CF14.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CF14'")
            End If
            F14.BorderStyle = BorderStyle.Fixed3D
            F10.BorderStyle = BorderStyle.None
            F11.BorderStyle = BorderStyle.None
            F12.BorderStyle = BorderStyle.None
            F13.BorderStyle = BorderStyle.None
            F9.BorderStyle = BorderStyle.None
            F15.BorderStyle = BorderStyle.None
            F16.BorderStyle = BorderStyle.None

            lblHdng.Text = ""
            RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'F14'")
            If MyReader.Read() = True Then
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
    ''' F15 variant, keyed by ImageName F15 and ChkBoxName CF15.
    ''' </summary>
    Public Sub P23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles F15.Click
        Try
            If CF15.Checked = False Then
                CF15.Checked = True
                CF15.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CF15'")
            End If
            F15.BorderStyle = BorderStyle.Fixed3D
            F10.BorderStyle = BorderStyle.None
            F11.BorderStyle = BorderStyle.None
            F12.BorderStyle = BorderStyle.None
            F13.BorderStyle = BorderStyle.None
            F14.BorderStyle = BorderStyle.None
            F9.BorderStyle = BorderStyle.None
            F16.BorderStyle = BorderStyle.None

            lblHdng.Text = ""
            RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'F15'")
            If MyReader.Read() = True Then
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
    ''' F16 variant, the last of the eight. Adding a ninth image would need a new handler here, new
    ''' lines in every border block and a new block in Load.
    ''' </summary>
    Public Sub P24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles F16.Click
        Try
            If CF16.Checked = False Then
                CF16.Checked = True
                CF16.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CF16'")
            End If
            F16.BorderStyle = BorderStyle.Fixed3D
            F10.BorderStyle = BorderStyle.None
            F11.BorderStyle = BorderStyle.None
            F12.BorderStyle = BorderStyle.None
            F13.BorderStyle = BorderStyle.None
            F14.BorderStyle = BorderStyle.None
            F15.BorderStyle = BorderStyle.None
            F9.BorderStyle = BorderStyle.None

            lblHdng.Text = ""
            RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'F16'")
            If MyReader.Read() = True Then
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

#End Region

    ''' <summary>
    ''' Asks for confirmation and, on Yes, clears the selection flags before closing.
    ''' </summary>
    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        Try
            Dim answer As String
            ' YesNo offers only two buttons, so the answer is compared with just vbYes and vbNo.
            answer = MsgBox("If You Close This Page, All Selected Fate Lines Will Be Cancelled. Do You Wish To Exit This Page ?", MsgBoxStyle.YesNo)
            If answer = vbYes Then
                ' The LIKE pattern 'F%' clears Stts on every row whose ImageName starts with F,
                ' not only F9 to F16. It runs before Close so the reset is written while the page
                ' still exists.
                executereader("update PalmMaster Set Stts=No Where ImageName like 'F%'")
                Me.Close()
            ElseIf answer = vbNo Then
                ' Answering No leaves every flag and the page unchanged.
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Deselects F9. The box is visible only while ticked, so clicking it is how a picture click is
    ''' undone. The handler hides the box, removes F9's border, clears the displayed text, then
    ''' writes Stts = No for the row whose ChkBoxName is CF9.
    ''' </summary>
    Private Sub CF9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CF9.Click
        Try
            CF9.Visible = False
            CF9.Checked = False
            F9.BorderStyle = BorderStyle.None
            ' The text is cleared even when a different picture's description is on show, because
            ' these handlers do not track which picture is displayed.
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            ' The database write comes after the screen changes. If it throws, the catch reports
            ' it but the box stays hidden, and the next Load shows it again from the stored Yes.
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CF9'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' CF10 through CF16 repeat this pattern for their own picture and ChkBoxName.
    ''' </summary>
    Private Sub CF10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CF10.Click
        Try
            CF10.Visible = False
            CF10.Checked = False
            F10.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CF10'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub CF11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CF11.Click
        Try
            CF11.Visible = False
            CF11.Checked = False
            F11.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CF11'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub CF12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CF12.Click
        Try
            CF12.Visible = False
            CF12.Checked = False
            F12.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CF12'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub CF13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CF13.Click
        Try
            CF13.Visible = False
            CF13.Checked = False
            F13.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CF13'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub CF14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CF14.Click
        Try
            CF14.Visible = False
            CF14.Checked = False
            F14.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CF14'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub CF15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CF15.Click
        Try
            CF15.Visible = False
            CF15.Checked = False
            F15.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CF15'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The last of the eight deselect handlers. It clears only F16's border and leaves any other
    ''' picture's border as it was.
    ''' </summary>
    Private Sub CF16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CF16.Click
        Try
            CF16.Visible = False
            CF16.Checked = False
            F16.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CF16'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
