' Shows eight palm images, L17 to L24, each paired with a checkbox that marks it as a chosen
' special sign, and keeps each choice in the Stts column of the PalmMaster table so it survives
' closing the form. Load rebuilds the checkboxes from the rows whose Stts is Yes. Clicking an
' image selects it, highlights it and shows its text in English or Hindi. Clicking a shown
' checkbox drops the selection. Every query goes through the shared executereader routine and is
' read from the shared MyReader straight after the call, and PalmMaster is both the table and the
' main MDI form.
Option Explicit On
Imports System.Data.OleDb

Public Class SpecialSign3
    ''' <summary>
    ''' Moves back to the SpecialSign2 page by making its default instance an MDI child of the
    ''' PalmMaster form before showing it, so it opens inside the main window; closing this page
    ''' loses nothing because every selection already sits in the database and Load restores it.
    ''' </summary>
    Private Sub BtnPrv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrv.Click
        Try
            SpecialSign2.MdiParent = PalmMaster
            SpecialSign2.Show()
            SpecialSign2.Focus()
            ' Close runs last, so if showing the other page throws, the catch reports the message
            ' and this page stays open.
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Moves forward to the SpecialSign4 page in the same way as the Previous button: child of
    ''' PalmMaster, shown, focused, then this page closed.
    ''' </summary>
    Private Sub btnNxt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNxt.Click
        Try
            SpecialSign4.MdiParent = PalmMaster
            SpecialSign4.Show()
            SpecialSign4.Focus()
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Rebuilds the checkbox state from the database each time the page opens, which is how
    ''' selections made before leaving through Previous or Next come back.
    ''' </summary>
    Private Sub SpecialSign3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Each block asks for the row of one image whose Stts is Yes. A row means the sign was
            ' chosen earlier, so its box is shown ticked; no row hides and unticks the box. For
            ' example, if only the L19 row has Stts Yes, CL19 alone appears ticked and the other
            ' seven boxes are hidden.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='L17'")
            If MyReader.Read = True Then
                CL17.Checked = True
                CL17.Visible = True
            Else
                CL17.Visible = False
                CL17.Checked = False
            End If
            ' Same check for L18; MyReader now holds this query's result, so each Read must follow
            ' its own executereader call.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='L18'")
            If MyReader.Read = True Then
                CL18.Checked = True
                CL18.Visible = True
            Else
                CL18.Visible = False
                CL18.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='L19'")
            If MyReader.Read = True Then
                CL19.Checked = True
                CL19.Visible = True
            Else
                CL19.Visible = False
                CL19.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='L20'")
            If MyReader.Read = True Then
                CL20.Checked = True
                CL20.Visible = True
            Else
                CL20.Visible = False
                CL20.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='L21'")
            If MyReader.Read = True Then
                CL21.Checked = True
                CL21.Visible = True
            Else
                CL21.Visible = False
                CL21.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='L22'")
            If MyReader.Read = True Then
                CL22.Checked = True
                CL22.Visible = True
            Else
                CL22.Visible = False
                CL22.Checked = False
            End If
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='L23'")
            If MyReader.Read = True Then
                CL23.Checked = True
                CL23.Visible = True
            Else
                CL23.Visible = False
                CL23.Checked = False
            End If
            ' Last of the eight checks, for L24 and CL24.
            executereader("select ID from PalmMaster Where Stts = Yes and ImageName='L24'")
            If MyReader.Read = True Then
                CL24.Checked = True
                CL24.Visible = True
            Else
                CL24.Visible = False
                CL24.Checked = False
            End If
            ' Setting the maximum and minimum to the size the form has while loading fixes it at
            ' that size, so the user cannot resize it.
            Me.MaximumSize = Me.Size
            Me.MinimumSize = Me.Size
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' The handler names do not follow the image numbers; the Handles clause decides which picture
    ''' each pair serves, here L17. Hovering shows a hand cursor to mark the image as clickable, and
    ''' MouseLeave puts the default cursor back.
    ''' </summary>
    Private Sub PictureBox1_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles L17.MouseHover
        Me.L17.Cursor = System.Windows.Forms.Cursors.Hand
    End Sub
    Private Sub PictureBox1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles L17.MouseLeave
        Me.L17.Cursor = System.Windows.Forms.Cursors.Default
    End Sub
    Private Sub PictureBox2_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles L18.MouseHover
        Me.L18.Cursor = System.Windows.Forms.Cursors.Hand
    End Sub
    Private Sub PictureBox2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles L18.MouseLeave
        Me.L18.Cursor = System.Windows.Forms.Cursors.Default
    End Sub
    Private Sub PictureBox3_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles L19.MouseHover
        Me.L19.Cursor = System.Windows.Forms.Cursors.Hand
    End Sub
    Private Sub PictureBox3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles L19.MouseLeave
        Me.L19.Cursor = System.Windows.Forms.Cursors.Default
    End Sub
    ''' <summary>
    ''' This pair serves L20, though its handler names use PictureBox7.
    ''' </summary>
    Private Sub PictureBox7_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles L20.MouseHover
        Me.L20.Cursor = System.Windows.Forms.Cursors.Hand
    End Sub
    Private Sub PictureBox7_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles L20.MouseLeave
        Me.L20.Cursor = System.Windows.Forms.Cursors.Default
    End Sub
    Private Sub PictureBox4_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles L21.MouseHover
        Me.L21.Cursor = System.Windows.Forms.Cursors.Hand
    End Sub
    Private Sub PictureBox4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles L21.MouseLeave
        Me.L21.Cursor = System.Windows.Forms.Cursors.Default
    End Sub
    Private Sub PictureBox8_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles L22.MouseHover
        Me.L22.Cursor = System.Windows.Forms.Cursors.Hand
    End Sub
    Private Sub PictureBox8_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles L22.MouseLeave
        Me.L22.Cursor = System.Windows.Forms.Cursors.Default
    End Sub
    Private Sub PictureBox5_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles L23.MouseHover
        Me.L23.Cursor = System.Windows.Forms.Cursors.Hand
    End Sub
    Private Sub PictureBox5_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles L23.MouseLeave
        Me.L23.Cursor = System.Windows.Forms.Cursors.Default
    End Sub
    ''' <summary>
    ''' Last pair, serving L24.
    ''' </summary>
    Private Sub PictureBox6_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles L24.MouseHover
        Me.L24.Cursor = System.Windows.Forms.Cursors.Hand
    End Sub
    Private Sub PictureBox6_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles L24.MouseLeave
        Me.L24.Cursor = System.Windows.Forms.Cursors.Default
    End Sub
    ''' <summary>
    ''' Selects image L17 and shows its details. If CL17 is not yet ticked, it is ticked, shown and
    ''' its row set to Stts=yes. The row is matched by ChkBoxName here but by ImageName in Load and
    ''' in the detail query below, so the code relies on the L17 row also carrying ChkBoxName CL17.
    ''' A second click on an already selected image skips the update and only refreshes the
    ''' highlight and text.
    ''' </summary>
    Public Sub P17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L17.Click
        Try
            If Not (CL17.Checked) Then
                CL17.Checked = True
                CL17.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CL17'")
            End If
            ' Only the clicked image gets the sunken 3D border and the other seven are reset, so
            ' among these eight at most one looks highlighted after any image click.
            L17.BorderStyle = BorderStyle.Fixed3D
            L18.BorderStyle = BorderStyle.None
            L19.BorderStyle = BorderStyle.None
            L20.BorderStyle = BorderStyle.None
            L21.BorderStyle = BorderStyle.None
            L22.BorderStyle = BorderStyle.None
            L23.BorderStyle = BorderStyle.None
            L24.BorderStyle = BorderStyle.None
            ' Clearing first means that when no row has ImageName L17, the heading and description
            ' stay empty instead of still showing the previously clicked image's text.
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            ' MyReader is read right after this call, so the select must be the last executereader
            ' call before the Read below.
            executereader("Select * From PalmMaster Where ImageName = 'L17'")
            If MyReader.Read = True Then
                ' The language comes from the rbEnglish option on the main PalmMaster form.
                ' English uses the Heading and Desc columns in the English font and appends " :-"
                ' to the heading, so a heading Heart Line shows as "Heart Line :-". Otherwise
                ' HeadingH and DescH are shown unchanged in the Hindi font.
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
    ''' Same steps as the L17 handler for image L18: tick and store CL18 if needed, highlight L18
    ''' alone, then load the L18 row's text.
    ''' </summary>
    Public Sub P18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L18.Click
        Try
            If Not (CL18.Checked) Then
                CL18.Checked = True
                CL18.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CL18'")
            End If
            L18.BorderStyle = BorderStyle.Fixed3D
            L17.BorderStyle = BorderStyle.None
            L19.BorderStyle = BorderStyle.None
            L20.BorderStyle = BorderStyle.None
            L21.BorderStyle = BorderStyle.None
            L22.BorderStyle = BorderStyle.None
            L23.BorderStyle = BorderStyle.None
            L24.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'L18'")
            If MyReader.Read = True Then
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
    ''' Same steps for image L19 and checkbox CL19; only the order of the border resets differs,
    ''' which does not change the result.
    ''' </summary>
    Public Sub P19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L19.Click
        Try
            If Not (CL19.Checked) Then
                CL19.Checked = True
                CL19.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CL19'")
            End If
            L19.BorderStyle = BorderStyle.Fixed3D
            L18.BorderStyle = BorderStyle.None
            L17.BorderStyle = BorderStyle.None
            L20.BorderStyle = BorderStyle.None
            L21.BorderStyle = BorderStyle.None
            L22.BorderStyle = BorderStyle.None
            L23.BorderStyle = BorderStyle.None
            L24.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'L19'")
            If MyReader.Read = True Then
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
    ''' Same steps for image L20 and checkbox CL20.
    ''' </summary>
    Public Sub P20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L20.Click
        Try
            If Not (CL20.Checked) Then
                CL20.Checked = True
                CL20.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CL20'")
            End If
            L20.BorderStyle = BorderStyle.Fixed3D
            L18.BorderStyle = BorderStyle.None
            L19.BorderStyle = BorderStyle.None
            L17.BorderStyle = BorderStyle.None
            L21.BorderStyle = BorderStyle.None
            L22.BorderStyle = BorderStyle.None
            L23.BorderStyle = BorderStyle.None
            L24.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'L20'")
            If MyReader.Read = True Then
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
    ''' Same steps for image L21 and checkbox CL21.
    ''' </summary>
    Public Sub P21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L21.Click
        Try
            If Not (CL21.Checked) Then
                CL21.Checked = True
                CL21.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CL21'")
            End If
            L21.BorderStyle = BorderStyle.Fixed3D
            L18.BorderStyle = BorderStyle.None
            L19.BorderStyle = BorderStyle.None
            L20.BorderStyle = BorderStyle.None
            L17.BorderStyle = BorderStyle.None
            L22.BorderStyle = BorderStyle.None
            L23.BorderStyle = BorderStyle.None
            L24.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'L21'")
            If MyReader.Read = True Then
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
    ''' Same steps for image L22 and checkbox CL22.
    ''' </summary>
    Public Sub P22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L22.Click
        Try
            If Not (CL22.Checked) Then
                CL22.Checked = True
                CL22.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CL22'")
            End If
            L22.BorderStyle = BorderStyle.Fixed3D
            L18.BorderStyle = BorderStyle.None
            L19.BorderStyle = BorderStyle.None
            L20.BorderStyle = BorderStyle.None
            L21.BorderStyle = BorderStyle.None
            L17.BorderStyle = BorderStyle.None
            L23.BorderStyle = BorderStyle.None
            L24.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'L22'")
            If MyReader.Read = True Then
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
    ''' Same steps for image L23 and checkbox CL23.
    ''' </summary>
    Public Sub P23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L23.Click
        Try
            If Not (CL23.Checked) Then
                CL23.Checked = True
                CL23.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CL23'")
            End If
            L23.BorderStyle = BorderStyle.Fixed3D
            L18.BorderStyle = BorderStyle.None
            L19.BorderStyle = BorderStyle.None
            L20.BorderStyle = BorderStyle.None
            L21.BorderStyle = BorderStyle.None
            L22.BorderStyle = BorderStyle.None
            L17.BorderStyle = BorderStyle.None
            L24.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'L23'")
            If MyReader.Read = True Then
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
    ''' Same steps for image L24 and checkbox CL24, the last image on this page.
    ''' </summary>
    Public Sub P24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L24.Click
        Try
            If Not (CL24.Checked) Then
                CL24.Checked = True
                CL24.Visible = True
                executereader("update PalmMaster Set Stts=yes Where ChkBoxName = 'CL24'")
            End If
            L24.BorderStyle = BorderStyle.Fixed3D
            L18.BorderStyle = BorderStyle.None
            L19.BorderStyle = BorderStyle.None
            L20.BorderStyle = BorderStyle.None
            L21.BorderStyle = BorderStyle.None
            L22.BorderStyle = BorderStyle.None
            L23.BorderStyle = BorderStyle.None
            L17.BorderStyle = BorderStyle.None
            lblHdng.Text = ""
            RichTextBox1.Text = ""
            executereader("Select * From PalmMaster Where ImageName = 'L24'")
            If MyReader.Read = True Then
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
    ''' Asks before leaving. On Yes every row whose ImageName starts with L gets Stts=No, not just
    ''' the eight images shown here, and then the form closes. On No the handler returns with the
    ''' database and the form unchanged.
    ''' </summary>
    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        Dim answer As String
        Try
            answer = MsgBox("If You Close This Page, All Selected Special Sign Will Be Cancelled. Do You Wish To Exit This Page ?", MsgBoxStyle.YesNo)
            If answer = vbYes Then
                ' The update runs before Close so the cleared state is stored; the next Load then
                ' finds no row with Stts Yes among these images and hides all eight boxes.
                executereader("update PalmMaster Set Stts=No Where ImageName like 'L%'")
                Me.Close()
            ElseIf answer = vbNo Then
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Removes the L17 selection. In the shown code CL17 is made visible only together with being
    ''' ticked, so clicking it acts as unticking, and the box is then hidden. The heading,
    ''' description and L17 border are cleared even when another image's text is on screen, because
    ''' lblHdng and RichTextBox1 are shared by all eight images.
    ''' </summary>
    Private Sub CS17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CL17.Click
        Try
            CL17.Visible = False
            CL17.Checked = False
            lblHdng.Text = ""
            L17.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            ' Stts=No is written by ChkBoxName, the same key the image handlers use to set Yes, so
            ' reopening the page leaves CL17 hidden.
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CL17'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Removes the L18 selection the same way: hide and untick CL18, clear the shared text and the
    ''' L18 border, store Stts=No.
    ''' </summary>
    Private Sub CS18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CL18.Click
        Try
            CL18.Visible = False
            CL18.Checked = False
            lblHdng.Text = ""
            L18.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CL18'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Removes the L19 selection the same way.
    ''' </summary>
    Private Sub CS19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CL19.Click
        Try
            CL19.Visible = False
            CL19.Checked = False
            lblHdng.Text = ""
            L19.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CL19'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Removes the L20 selection the same way.
    ''' </summary>
    Private Sub CS20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CL20.Click
        Try
            CL20.Visible = False
            CL20.Checked = False
            lblHdng.Text = ""
            L20.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CL20'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Removes the L21 selection the same way.
    ''' </summary>
    Private Sub CS21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CL21.Click
        Try
            CL21.Visible = False
            CL21.Checked = False
            lblHdng.Text = ""
            L21.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CL21'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Removes the L22 selection the same way.
    ''' </summary>
    Private Sub CS22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CL22.Click
        Try
            CL22.Visible = False
            CL22.Checked = False
            lblHdng.Text = ""
            L22.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CL22'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Removes the L23 selection the same way.
    ''' </summary>
    Private Sub CS23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CL23.Click
        Try
            CL23.Visible = False
            CL23.Checked = False
            lblHdng.Text = ""
            L23.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CL23'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Removes the L24 selection the same way. Clicking L24 again ticks the box and writes Stts=yes
    ''' once more.
    ''' </summary>
    Private Sub CS24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CL24.Click
        Try
            CL24.Visible = False
            CL24.Checked = False
            lblHdng.Text = ""
            L24.BorderStyle = BorderStyle.None
            RichTextBox1.Text = ""
            executereader("update PalmMaster Set Stts=No Where ChkBoxName = 'CL24'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub  
End Class
