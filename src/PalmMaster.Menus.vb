' Menu handlers for the main MDI window of a palm-reading application: they switch the interface
' language, open a child form for each palm line, mount and figure, and manage the current
' person's record and print selection. State is kept in the database through the shared helpers
' executereader, executenonquery and execute_scalar, along with the shared nme value and the
' MyReader reader. Load reads the saved language and checks the matching menu item, which fires
' the language handlers that store the choice and set rbEnglish and rbHindi. PalmMaster.Stts marks
' selected lines, which New, Exit and Print read or clear. The window title also acts as a marker
' for whether a person is loaded.
Imports System.Data.SqlClient
Imports Microsoft.Reporting.WinForms

Partial Public Class PalmMaster
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Keeps the two language menu items mutually exclusive and stores the choice in row 1 of
    ''' Lnguge. Unchecking HindiToolStripMenuItem here raises its own CheckedChanged, which writes
    ''' again and sets this item checked. The chain stops because CheckedChanged fires only when the
    ''' value actually changes. Example: checking English while Hindi is checked writes 'English'
    ''' and unchecks Hindi. Hindi's handler then writes 'English' once more and finds English
    ''' already checked, so no further event fires.
    ''' </summary>
    Private Sub EnglishToolStripMenuItem_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EnglishToolStripMenuItem.CheckedChanged
        Try
            If EnglishToolStripMenuItem.Checked = True Then
                executereader("update Lnguge Set Lang='English' Where id = 1")
                rbEnglish.Checked = True
                rbHindi.Checked = False
                HindiToolStripMenuItem.Checked = False
            Else
                ' Reached when English is unchecked, by the user or by the Hindi handler. Hindi is
                ' then forced on, so unchecking one language selects the other.
                executereader("update Lnguge Set Lang='Hindi' Where id = 1")
                rbEnglish.Checked = False
                rbHindi.Checked = True
                HindiToolStripMenuItem.Checked = True
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Mirrors the English handler with the roles swapped. The same change-only event rule ends the
    ''' chain after one extra database write.
    ''' </summary>
    Private Sub HindiToolStripMenuItem_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HindiToolStripMenuItem.CheckedChanged
        Try
            If HindiToolStripMenuItem.Checked = True Then
                executereader("update Lnguge Set Lang='Hindi' Where id = 1")
                rbEnglish.Checked = False
                rbHindi.Checked = True
                EnglishToolStripMenuItem.Checked = False
            Else
                executereader("update Lnguge Set Lang='English' Where id = 1")
                rbEnglish.Checked = True
                rbHindi.Checked = False
                EnglishToolStripMenuItem.Checked = True
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Locks the window size, clears the stored last person, then restores the saved language while
    ''' the wait form is on screen.
    ''' </summary>
    Private Sub PalmMaster_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try
            wait.Show()
            ' Setting both the minimum and maximum size to the current size stops the user from
            ' resizing the window.
            Me.MaximumSize = Me.Size
            Me.MinimumSize = Me.Size
            ' Resets HeaderInfo.LastPerson for row 1 to a single space at start-up, so no person
            ' carries over from an earlier session.
            executenonquery("update HeaderInfo set LastPerson=' 'where id=1")

            executereader("Select * From Lnguge Where id = 1")
            If MyReader.Read Then

                ' Any value other than "English" selects Hindi. Checking the item raises its
                ' CheckedChanged handler, which writes the same value back and sets the radio
                ' buttons, so they are not set here. If row 1 does not exist, neither item is
                ' checked.
                Dim lan As String = MyReader("Lang")
                If lan = "English" Then
                    EnglishToolStripMenuItem.Checked = True
                Else
                    HindiToolStripMenuItem.Checked = True
                End If
            End If
            wait.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Asks for confirmation, then clears every selection flag before closing, so the next session
    ''' starts with no lines selected.
    ''' </summary>
    Private Sub ExitToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem1.Click
        Try
            Dim answer As String
            answer = MsgBox("Do you wish to exit this program?", MsgBoxStyle.YesNo)

            ' MsgBox returns a MsgBoxResult that is stored in a String. The comparison with vbYes
            ' works through Visual Basic's implicit conversion between the string and the number.
            ' The No branch only exits, which has the same effect as falling through.
            If answer = vbYes Then
                executereader("update PalmMaster Set Stts=No Where Id>0")
                Me.Close()
            ElseIf answer = vbNo Then
                Exit Sub
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Printing proceeds only when at least one PalmMaster row has Stts set. A person name is
    ''' needed first: if nme is empty, FormNwNme is shown modally. Whatever nme holds after the
    ''' dialog closes is then written to LastPerson row TtlId 3.
    ''' </summary>
    Private Sub PrintToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintToolStripMenuItem1.Click
        Try
            If execute_scalar("Select count(*) from PalmMaster where Stts=YES") > 0 Then

                If nme <> "" Then

                    ' Single quotes are doubled so a name containing an apostrophe stays inside
                    ' the SQL string literal.
                    executenonquery("update LastPerson set PrsnName='" & nme.Replace("'", "''") & "' where TtlId=3")

                Else

                    FormNwNme.ShowDialog()
                    executenonquery("update LastPerson set PrsnName='" & nme.Replace("'", "''") & "' where TtlId=3")
                End If
                wait.Show()
                ' The English or Hindi print-selection form is chosen from the radio button that
                ' the language handlers keep in step with the menu.
                If rbEnglish.Checked Then
                    PrintSlctn.MdiParent = Me
                    PrintSlctn.BringToFront()
                    PrintSlctn.Show()
                Else
                    PrintSlctnH.MdiParent = Me
                    PrintSlctnH.BringToFront()
                    PrintSlctnH.Show()

                End If
                wait.Close()
            Else : MsgBox("There Is No Print Selection To Print", MsgBoxStyle.Information)
            End If
        Catch ex As Exception

            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' This and the following handlers each place one child form inside this MDI window, then show
    ''' it and raise it. They differ only in which form they open and in the order of Show and
    ''' BringToFront. Any exception is shown in a message box instead of propagating.
    ''' </summary>
    Private Sub HeadLineJoinedWithLifeLineToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HeadLineJoinedWithLifeLineToolStripMenuItem.Click
        Try
            Head_Life1.MdiParent = Me
            Head_Life1.BringToFront()
            Head_Life1.Show()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub HeadLineSeperatedFromLiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HeadLineSeperatedFromLiToolStripMenuItem.Click
        Try
            Head_s_Life1.MdiParent = Me
            Head_s_Life1.BringToFront()
            Head_s_Life1.Show()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub HeartLineToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HeartLineToolStripMenuItem2.Click
        Try
            HeartLine1.MdiParent = Me
            HeartLine1.BringToFront()
            HeartLine1.Show()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub FateLineToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FateLineToolStripMenuItem1.Click
        Try
            FateLine1.MdiParent = Me
            FateLine1.BringToFront()
            FateLine1.Show()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub SunLineToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SunLineToolStripMenuItem1.Click
        Try
            SunLine1.MdiParent = Me
            SunLine1.BringToFront()
            SunLine1.Show()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub MarsLineToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MarsLineToolStripMenuItem1.Click
        Try
            MarsLine1.MdiParent = Me
            MarsLine1.BringToFront()
            MarsLine1.Show()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub MercuryLineToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MercuryLineToolStripMenuItem1.Click
        Try
            MercuryLine1.MdiParent = Me
            MercuryLine1.BringToFront()
            MercuryLine1.Show()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub TravelLineToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TravelLineToolStripMenuItem1.Click
        Try
            TravelLine1.MdiParent = Me
            TravelLine1.BringToFront()
            TravelLine1.Show()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub MarriageLineToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MarriageLineToolStripMenuItem1.Click
        Try
            MarriageLine1.MdiParent = Me
            MarriageLine1.BringToFront()
            MarriageLine1.Show()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Here Show runs before BringToFront, so the form is already visible when it is raised. Most
    ''' mount handlers and the TF1 handler use the same order.
    ''' </summary>
    Private Sub IntuitionLineToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IntuitionLineToolStripMenuItem1.Click
        Try
            IntuitionLine1.MdiParent = Me
            IntuitionLine1.Show()
            IntuitionLine1.BringToFront()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub MountOfJupiterToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MountOfJupiterToolStripMenuItem.Click
        Try
            MountOfJupiter1.MdiParent = Me
            MountOfJupiter1.Show()
            MountOfJupiter1.BringToFront()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub MountOfToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MountOfToolStripMenuItem.Click
        Try
            MountOfSaturn1.MdiParent = Me
            MountOfSaturn1.Show()
            MountOfSaturn1.BringToFront()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub AToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AToolStripMenuItem.Click
        Try
            MountOfSun1.MdiParent = Me
            MountOfSun1.Show()
            MountOfSun1.BringToFront()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub MountOfMercuryToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MountOfMercuryToolStripMenuItem.Click
        Try
            MountOfMercury1.MdiParent = Me
            MountOfMercury1.Show()
            MountOfMercury1.BringToFront()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub MountOfUpperMarsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MountOfUpperMarsToolStripMenuItem.Click
        Try
            MountOfUpperMars1.MdiParent = Me
            MountOfUpperMars1.Show()
            MountOfUpperMars1.BringToFront()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub MountOfLowerMarsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MountOfLowerMarsToolStripMenuItem.Click
        Try
            MountOfLowerMars1.MdiParent = Me
            MountOfLowerMars1.Show()
            MountOfLowerMars1.BringToFront()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub MountOfVenusToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MountOfVenusToolStripMenuItem.Click
        Try
            MountOfVenus1.MdiParent = Me
            MountOfVenus1.Show()
            MountOfVenus1.BringToFront()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub MountOfMoonToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MountOfMoonToolStripMenuItem.Click
        Try
            MountOfMoon1.MdiParent = Me
            MountOfMoon1.BringToFront()
            MountOfMoon1.Show()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub QuadranglesToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QuadranglesToolStripMenuItem1.Click
        Try
            Quadrangles1.MdiParent = Me
            Quadrangles1.BringToFront()
            Quadrangles1.Show()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub TrianglesToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrianglesToolStripMenuItem1.Click
        Try
            Triangles1.MdiParent = Me
            Triangles1.BringToFront()
            Triangles1.Show()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ThumbToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ThumbToolStripMenuItem1.Click
        Try
            TF1.MdiParent = Me
            TF1.Show()
            TF1.BringToFront()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Follows the same MDI child pattern as the line and mount handlers.
    ''' </summary>
    Private Sub ChangeHeaderToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChangeHeaderToolStripMenuItem.Click
        Try
            ChangeHeader.MdiParent = Me
            ChangeHeader.BringToFront()
            ChangeHeader.Show()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub AToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AToolStripMenuItem1.Click
        Try
            AboutUs.MdiParent = Me
            AboutUs.BringToFront()
            AboutUs.Show()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Opens CstmrDtl only when LastPerson row TtlId 3 holds something other than a single space,
    ''' which is treated as "no record open". An empty string or any other text passes the check. If
    ''' the row is missing, nothing happens and no message appears.
    ''' </summary>
    Private Sub SaveToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolStripMenuItem1.Click
        Try
            executereader("select * from LastPerson where TtlId=3")
            If MyReader.Read Then

                If MyReader("PrsnName") <> " " Then
                    CstmrDtl.MdiParent = Me
                    CstmrDtl.BringToFront()
                    CstmrDtl.Show()
                Else
                    MsgBox("No Record Open For Updation !", MsgBoxStyle.Information)
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Opens OpenCstmrDtl only when PersonInfo has at least one row; otherwise it reports that
    ''' there is nothing to open.
    ''' </summary>
    Private Sub OpenToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenToolStripMenuItem1.Click
        Try
            If execute_scalar("select count(*) from PersonInfo") > 0 Then
                wait.Show()
                OpenCstmrDtl.MdiParent = Me
                OpenCstmrDtl.BringToFront()
                OpenCstmrDtl.Show()
                wait.Close()
            Else
                MsgBox("There Is No Record To Open !", MsgBoxStyle.Information)
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Starts a new reading. When lines are selected, the user must confirm losing them. A Yes
    ''' clears nme, the title, all Stts flags and the stored last person, closes every MDI child,
    ''' then asks for the new name. When nothing is selected, a title other than "Palm Master" means
    ''' a person is still loaded, so the same reset runs without confirmation. Otherwise only the
    ''' name prompt appears.
    ''' </summary>
    Private Sub NewToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewToolStripMenuItem1.Click
        Try
            If execute_scalar("select count(*) from PalmMaster where Stts=Yes") > 0 Then
                Select Case MsgBox("All Selected Lines Will Be Remove ! Do You Wish To Continue !", MsgBoxStyle.YesNo)

                    Case vbYes
                        nme = ""
                        wait.Show()
                        Me.Text = "Palm Master"
                        executereader("update PalmMaster Set Stts=No Where Id>0")
                        executenonquery("update HeaderInfo set LastPerson=' 'where id=1")
                        ' MdiChildren returns an array, so closing children inside the loop does
                        ' not disturb the iteration.
                        For Each chld As Form In Me.MdiChildren
                            chld.Close()
                        Next
                        wait.Close()
                        FormNwNme.ShowDialog()
                    Case vbNo
                        Exit Sub
                End Select
            Else
                ' Clearing nme here makes Print ask for a name again if FormNwNme leaves it empty.
                nme = ""
                If Me.Text <> "Palm Master" Then
                    Me.Text = "Palm Master"
                    executenonquery("update HeaderInfo set LastPerson=' 'where id=1")
                    For Each chld As Form In Me.MdiChildren
                        chld.Close()
                    Next
                    FormNwNme.ShowDialog()

                ElseIf Me.Text = "Palm Master" Then

                    FormNwNme.ShowDialog()
                End If

            End If
        Catch ex As Exception
            ' Closing wait here keeps it from staying on screen when a reset step throws after it
            ' was shown.
            wait.Close()
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
