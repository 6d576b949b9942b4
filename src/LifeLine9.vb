''' <summary>
''' Lets the user pick from eight palm-line pictures, P65 to P72, and keeps the picks in the
''' PalmMaster table so they survive moving between pages. Each picture has a check box named the
''' same way (P65 pairs with C65), and each table row links the two through its ImageName and
''' ChkBoxName columns, with Stts holding Yes or No. On load the check boxes are rebuilt from Stts.
''' Clicking a picture sets its Stts to Yes, gives it the only raised border and shows its heading
''' and description. Clicking a visible check box reverses the pick. The Prev and Next buttons open
''' the neighbouring page inside the PalmMaster container and keep all picks. The Close button
''' clears them after asking the user.
''' </summary>
Public Class LifeLine9
    ''' <summary>
    ''' Setting MdiParent before Show opens LifeLine8 inside the PalmMaster container form. This
    ''' form is closed last, so if anything before it throws, the message box appears and this page
    ''' stays open. Stts is not changed here, so LifeLine9_Load rebuilds the same check boxes when
    ''' the user comes back.
    ''' </summary>
    Private Sub BtnPrv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrv.Click
        Try
            LifeLine8.MdiParent = PalmMaster
            LifeLine8.Show()
            LifeLine8.Focus()
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Does the same as BtnPrv_Click but goes forward to LifeLine10. Picks made on this page stay
    ''' in the table, since navigation never writes to Stts.
    ''' </summary>
    Private Sub btnNxt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNxt.Click
        Try
            LifeLine10.MdiParent = PalmMaster
            LifeLine10.Show()
            LifeLine10.Focus()
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the selection from the database rather than from any state kept in memory. Each of
    ''' the eight blocks runs its query and looks only at whether the first Read returns a row; the
    ''' ID value is never used. For example, if the row with ImageName 'P67' has Stts = Yes, Read
    ''' returns True, so C67 is checked and shown. If that row has Stts = No, or no such row exists,
    ''' C67 is hidden and unchecked. A hidden check box therefore always means "not picked".
    ''' </summary>
    Private Sub LifeLine9_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Dim c As Boolean
            ' This query matches on ImageName, while the click handlers update by ChkBoxName. A
            ' picture's state only carries over correctly if its row pairs the two names, such as
            ' P65 with C65. MyReader is read right after each executereader call, so the code
            ' relies on it holding the result of the latest query.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='P65'")
            c = MyReader.Read
            If c = True Then
                C65.Checked = True
                C65.Visible = True
            Else
                C65.Visible = False
                C65.Checked = False
            End If
            ' Same test for P66 and C66. Each block resets c from its own Read, so one picture's
            ' result never leaks into the next.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='P66'")
            c = MyReader.Read
            If c = True Then
                C66.Checked = True
                C66.Visible = True
            Else
                C66.Visible = False
                C66.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='P67'")
            c = MyReader.Read
            If c = True Then
                C67.Checked = True
                C67.Visible = True
            Else
                C67.Visible = False
                C67.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='P68'")
            c = MyReader.Read
            If c = True Then
                C68.Checked = True
                C68.Visible = True
            Else
                C68.Visible = False
                C68.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='P69'")
            c = MyReader.Read
            If c = True Then
                C69.Checked = True
                C69.Visible = True
            Else
                C69.Visible = False
                C69.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='P70'")
            c = MyReader.Read
            If c = True Then
                C70.Checked = True
                C70.Visible = True
            Else
                C70.Visible = False
                C70.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='P71'")
            c = MyReader.Read
            If c = True Then
                C71.Checked = True
                C71.Visible = True
            Else
                C71.Visible = False
                C71.Checked = False
            End If
            ' Last of the eight blocks. A ninth picture on this page would need its own block
            ' here, as well as a line in every click handler's border list.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='P72'")
            c = MyReader.Read
            If c = True Then
                C72.Checked = True
                C72.Visible = True
            Else
                C72.Visible = False
                C72.Checked = False
            End If

            ' Setting both limits to the current size stops the user from resizing the form. These
            ' lines come after all eight queries, so if any query throws, the catch skips them and
            ' the form stays resizable.
            Me.MaximumSize = Me.Size
            Me.MinimumSize = Me.Size
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Shows a hand cursor over picture P65 to signal that it can be clicked. MouseHover fires only
    ''' after the pointer rests briefly, so the cursor changes after a short delay. The handler
    ''' names (PictureBox1 and so on) do not match the controls; the Handles clause alone decides
    ''' which picture each handler serves.
    ''' </summary>
    Private Sub PictureBox1_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles P65.MouseHover
        P65.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' Puts the normal cursor back when the pointer leaves P65, undoing the hover handler above.
    ''' The same hover and leave pair repeats below for each of the other seven pictures.
    ''' </summary>
    Private Sub PictureBox1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles P65.MouseLeave
        P65.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox2_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles P66.MouseHover
        P66.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles P66.MouseLeave
        P66.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox3_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles P67.MouseHover
        P67.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles P67.MouseLeave
        P67.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' PictureBox7 here serves P68, and PictureBox4 below serves P69. The numbering follows no
    ''' order, so check the Handles clause before editing one of these.
    ''' </summary>
    Private Sub PictureBox7_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles P68.MouseHover
        P68.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox7_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles P68.MouseLeave
        P68.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox4_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles P69.MouseHover
        P69.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles P69.MouseLeave
        P69.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox8_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles P70.MouseHover
        P70.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox8_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles P70.MouseLeave
        P70.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox5_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles P71.MouseHover
        P71.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox5_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles P71.MouseLeave
        P71.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Hover and leave pair for the last picture, P72.
    ''' </summary>
    Private Sub PictureBox6_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles P72.MouseHover
        P72.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox6_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles P72.MouseLeave
        P72.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Handles a click on P65 (the name P17 does not match). It marks P65 as picked, highlights it
    ''' and shows its text. The database update runs only when C65 is unchecked, so clicking an
    ''' already-picked picture just shows its text again without another write. The language is read
    ''' from PalmMaster.rbEnglish at each click, not at load, so switching language affects the next
    ''' picture clicked.
    ''' </summary>
    Public Sub P17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P65.Click
        Try
            If C65.Checked = False Then
                C65.Checked = True
                C65.Visible = True
                ' The update matches on ChkBoxName, not ImageName. The reader this call returns is
                ' never read.
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'C65'")
            End If
            ' All eight borders are set on every click, so exactly one picture shows Fixed3D at a
            ' time. A new picture would need a line here and in all seven other handlers.
            P65.BorderStyle = BorderStyle.Fixed3D
            P66.BorderStyle = BorderStyle.None
            P67.BorderStyle = BorderStyle.None
            P68.BorderStyle = BorderStyle.None
            P69.BorderStyle = BorderStyle.None
            P70.BorderStyle = BorderStyle.None
            P71.BorderStyle = BorderStyle.None
            P72.BorderStyle = BorderStyle.None

            ' The panel is cleared before the lookup. If no row matches 'P65', the panel stays
            ' blank instead of still showing the previous picture's text.
            lblHdng.Text = ""
            RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'P65'")
            ' The English path adds " :-" after the heading, but the Hindi path shows HeadingH as
            ' it is. The font is switched together with the text, because the English and Hindi
            ' columns are shown in different fonts.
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
    ''' Same steps as P17_Click, for picture P66 and check box C66. The handler name P18 does not
    ''' match the control it serves.
    ''' </summary>
    Public Sub P18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P66.Click
        Try
            If C66.Checked = False Then
                C66.Checked = True
                C66.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'C66'")
            End If
            ' Only the first border line changes between handlers: the clicked picture gets
            ' Fixed3D, and the other seven lines list the remaining pictures in a different order.
            P66.BorderStyle = BorderStyle.Fixed3D
            P65.BorderStyle = BorderStyle.None
            P67.BorderStyle = BorderStyle.None
            P68.BorderStyle = BorderStyle.None
            P69.BorderStyle = BorderStyle.None
            P70.BorderStyle = BorderStyle.None
            P71.BorderStyle = BorderStyle.None
            P72.BorderStyle = BorderStyle.None

            lblHdng.Text = ""
            RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'P66'")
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
    ''' Same steps as P17_Click, for P67 and C67, and handles P67.Click despite its name.
    ''' </summary>
    Public Sub P19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P67.Click
        Try
            If C67.Checked = False Then
                C67.Checked = True
                C67.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'C67'")
            End If
            P67.BorderStyle = BorderStyle.Fixed3D
            P66.BorderStyle = BorderStyle.None
            P65.BorderStyle = BorderStyle.None
            P68.BorderStyle = BorderStyle.None
            P69.BorderStyle = BorderStyle.None
            P70.BorderStyle = BorderStyle.None
            P71.BorderStyle = BorderStyle.None
            P72.BorderStyle = BorderStyle.None

            lblHdng.Text = ""
            RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'P67'")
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
    ''' Same steps as P17_Click, for P68 and C68. It runs the update by ChkBoxName 'C68', then reads
    ''' the row by ImageName 'P68'.
    ''' </summary>
    Public Sub P20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P68.Click
        Try
            If C68.Checked = False Then
                C68.Checked = True
                C68.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'C68'")
            End If
            P68.BorderStyle = BorderStyle.Fixed3D
            P66.BorderStyle = BorderStyle.None
            P67.BorderStyle = BorderStyle.None
            P65.BorderStyle = BorderStyle.None
            P69.BorderStyle = BorderStyle.None
            P70.BorderStyle = BorderStyle.None
            P71.BorderStyle = BorderStyle.None
            P72.BorderStyle = BorderStyle.None

            lblHdng.Text = ""
            RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'P68'")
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
    ''' Same steps as P17_Click, for P69 and C69.
    ''' </summary>
    Public Sub P21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P69.Click
        Try
            If C69.Checked = False Then
                C69.Checked = True
                C69.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'C69'")
            End If
            P69.BorderStyle = BorderStyle.Fixed3D
            P66.BorderStyle = BorderStyle.None
            P67.BorderStyle = BorderStyle.None
            P68.BorderStyle = BorderStyle.None
            P65.BorderStyle = BorderStyle.None
            P70.BorderStyle = BorderStyle.None
            P71.BorderStyle = BorderStyle.None
            P72.BorderStyle = BorderStyle.None

            lblHdng.Text = ""
            RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'P69'")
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
    ''' Same steps as P17_Click, for P70 and C70.
    ''' </summary>
    Public Sub P22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P70.Click
        Try
            If C70.Checked = False Then
                C70.Checked = True
                C70.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'C70'")
            End If
            P70.BorderStyle = BorderStyle.Fixed3D
            P66.BorderStyle = BorderStyle.None
            P67.BorderStyle = BorderStyle.None
            P68.BorderStyle = BorderStyle.None
            P69.BorderStyle = BorderStyle.None
            P65.BorderStyle = BorderStyle.None
            P71.BorderStyle = BorderStyle.None
            P72.BorderStyle = BorderStyle.None

            lblHdng.Text = ""
            RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'P70'")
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
    ''' Same steps as P17_Click, for P71 and C71.
    ''' </summary>
    Public Sub P23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P71.Click
        Try
            If C71.Checked = False Then
                C71.Checked = True
                C71.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'C71'")
            End If
            P71.BorderStyle = BorderStyle.Fixed3D
            P66.BorderStyle = BorderStyle.None
            P67.BorderStyle = BorderStyle.None
            P68.BorderStyle = BorderStyle.None
            P69.BorderStyle = BorderStyle.None
            P70.BorderStyle = BorderStyle.None
            P65.BorderStyle = BorderStyle.None
            P72.BorderStyle = BorderStyle.None

            lblHdng.Text = ""
            RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'P71'")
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
    ''' Same steps as P17_Click, for the last picture, P72, and C72. All eight click handlers must
    ''' be kept in step: a change to the display logic in one must be copied to the rest.
    ''' </summary>
    Public Sub P24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P72.Click
        Try
            If C72.Checked = False Then
                C72.Checked = True
                C72.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'C72'")
            End If
            P72.BorderStyle = BorderStyle.Fixed3D
            P66.BorderStyle = BorderStyle.None
            P67.BorderStyle = BorderStyle.None
            P68.BorderStyle = BorderStyle.None
            P69.BorderStyle = BorderStyle.None
            P70.BorderStyle = BorderStyle.None
            P71.BorderStyle = BorderStyle.None
            P65.BorderStyle = BorderStyle.None

            lblHdng.Text = ""
            RichTextBox1.Text = ""

            executereader("Select * From PalmMaster Where ImageName = 'P72'")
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
    ''' Unlike Prev and Next, closing this way throws away the picks. The user has to confirm first.
    ''' Choosing No leaves both the table and the form untouched.
    ''' </summary>
    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        Try
            Dim answer As String
            answer = MsgBox("If You Close This Page, All Selected Life Lines Will Be Cancelled. Do You Wish To Exit This Page ?", MsgBoxStyle.YesNo)
            If answer = vbYes Then
                ' LIKE 'P%' matches every row whose ImageName starts with P, not only the eight
                ' rows on this page. So every pick stored under such a name is cleared, and then
                ' the form closes.
                executereader("update PalmMaster Set Stts=No Where ImageName like 'P%'")
                Me.Close()
            ElseIf answer = vbNo Then
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' C65 is visible only while P65 is picked, so a click on it always means "un-pick". It hides
    ''' and unchecks the box, drops P65's raised border, clears the text panel and then writes Stts
    ''' = No. The panel is cleared even if it was showing another picture's text. The screen is
    ''' updated before the database, so if the update throws, the box stays hidden until the next
    ''' load reads Stts again.
    ''' </summary>
    Private Sub C65_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C65.Click
        Try
            C65.Visible = False
            C65.Checked = False
            lblHdng.Text = ""
            P65.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'C65'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same un-pick steps as C65_Click, for C66 and picture P66.
    ''' </summary>
    Private Sub C66_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C66.Click
        Try
            C66.Visible = False
            C66.Checked = False
            lblHdng.Text = ""
            P66.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'C66'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same un-pick steps as C65_Click, for C67 and P67.
    ''' </summary>
    Private Sub C67_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C67.Click
        Try
            C67.Visible = False
            C67.Checked = False
            lblHdng.Text = ""
            P67.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'C67'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same un-pick steps as C65_Click, for C68 and P68.
    ''' </summary>
    Private Sub C68_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C68.Click
        Try
            C68.Visible = False
            C68.Checked = False
            lblHdng.Text = ""
            P68.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'C68'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same un-pick steps as C65_Click, for C69 and P69.
    ''' </summary>
    Private Sub C69_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C69.Click
        Try
            C69.Visible = False
            C69.Checked = False
            lblHdng.Text = ""
            P69.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'C69'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same un-pick steps as C65_Click, for C70 and P70.
    ''' </summary>
    Private Sub C70_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C70.Click
        Try
            C70.Visible = False
            C70.Checked = False
            lblHdng.Text = ""
            P70.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'C70'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same un-pick steps as C65_Click, for C71 and P71.
    ''' </summary>
    Private Sub C71_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C71.Click
        Try
            C71.Visible = False
            C71.Checked = False
            lblHdng.Text = ""
            P71.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'C71'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same un-pick steps as C65_Click, for the last pair, C72 and P72. The update matches on
    ''' ChkBoxName 'C72', which mirrors the update in P24_Click.
    ''' </summary>
    Private Sub C72_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C72.Click
        Try
            C72.Visible = False
            C72.Checked = False
            lblHdng.Text = ""
            P72.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'C72'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
