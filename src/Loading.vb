' Finds the first CD-ROM drive and checks two data files at its root before opening PalmMaster. On
' load, drive letters are probed upward from A to set cdr, and then sz reads fixed lines of one
' file, compares both file sizes with fixed values and records the results in shared flag fields.
' Timer1 reads those flags later. It either continues to PalmMaster, sends the user to CheckCD for
' a new drive path and reruns sz, or offers Retry/Cancel. cdr and the flags are shared by every
' method here.
Option Strict Off
Option Explicit On

Friend Class Loading
	Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' GetDriveType returns 1 for a root path that does not exist and 5 for a CD-ROM drive.
    ''' </summary>
    Private Declare Function GetDriveType Lib "kernel32" Alias "GetDriveTypeA" (ByVal nDrive As String) As Integer
    ''' <summary>
    ''' Ln1 to Ln6 each mark one matched line, LnA marks all six matched, and LnB marks that the
    ''' file sizes also matched.
    ''' </summary>
    Dim LnA1, Ln6, Ln4, Ln2, ax1, k1, i, k, ax, Ln1, Ln3, Ln5, LnA, LnB As Object, LnC As Short, Ln As Object
    Dim mg1 As String
    Dim md2, md1, cd1 As Object
    Dim cd2 As Date
    Public cdr As String

    Public Sub Loading_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Try
            Dim t As String
            Dim n As Integer
            ' t starts at 64, so the first increment gives Chr(65), "A".
            t = CStr(64)

            Do
                t = CStr(CDbl(t) + 1)
                n = GetDriveType(Chr(t) & ":\")
                ' A missing drive letter only ends the scan after C. For example, if D does not
                ' exist the loop stops there and cdr stays unset.
                If n = 1 And CDbl(t) > 67 Then
                    Exit Do
                ElseIf n = 5 Then
                    cdr = Chr(t) & ":\"
                    Exit Do
                End If

            Loop

            ' sz runs even when no CD-ROM was found, so the file paths then have no drive prefix.
            sz()      'procedure call

        Catch Ex As Exception
            MsgBox(Ex.Message)
        End Try
  

    End Sub

    Public Sub sz()

        ax = 0
        Ln1 = 0
        Ln2 = 0
        Ln3 = 0
        Ln4 = 0
        Ln5 = 0
        Ln6 = 0
        LnA = 0
        LnB = 0
        LnC = 0


        ' Any error, such as a missing file, jumps to L0 with the flags still at the values reset
        ' above, so ax stays 0.
        On Error GoTo L0


        Dim az, cod As String
        Dim zs, z As Object
        Dim size1, size2 As Object
        Dim fso As Object

        az = "r3sol.dat"
        z = cdr + az

        cod = "cd.dat"
        zs = cdr + cod

        FileOpen(1, z, OpenMode.Input)
        If EOF(1) Then
            FileClose(1)
        Else
            Dim sz1 As Short, sz2 As Object
            ' sz1 is the 1-based number of the line just read, and each test below matches only on
            ' its own line number.
            sz1 = 1
            Do While (Not EOF(1))
                sz2 = LineInput(1)
                If sz1 = 19 And Trim(Mid(sz2, 1, 21)) = "www.palmsofts.example" Then
                    Ln1 = 1
                Else

                End If

                If sz1 = 25 And Trim(Mid(sz2, 1, 43)) = "Sample Person (Vaastu Consultant)MZP" & Chr(2) & Chr(4) & Chr(15) & ChrW(255) & ChrW(255) & "@" Then
                    Ln2 = 1
                Else

                End If

                If sz1 = 32 And Trim(Mid(sz2, 4, 12)) = "SOFTWARE HUB" Then
                    Ln3 = 1
                Else

                End If

                If sz1 = 48 And Trim(Mid(sz2, 1, 4)) = "Gems" Then
                    Ln4 = 1
                Else

                End If

                If sz1 = 53 And Trim(Mid(sz2, 1, 31)) = "& many more. So wait.." & "MZP" & Chr(2) & Chr(4) & Chr(15) & ChrW(255) & ChrW(255) & "@" Then
                    Ln5 = 1
                Else

                End If

                If sz1 = 27 And Trim(Mid(sz2, 1, 19)) = "Invalid CD Found" & Chr(2) & Chr(4) & Chr(15) Then
                    Ln6 = 1
                Else

                End If

                sz1 = sz1 + 1
                If sz1 = 54 Then
                    Exit Do
                End If

            Loop

            If Ln1 = 1 And Ln2 = 1 And Ln3 = 1 And Ln4 = 1 And Ln5 = 1 And Ln6 = 1 Then
                LnA = 1
            Else
                LnA = 0
            End If

            FileClose(1)
        End If

        ' Late-bound FileSystemObject calls replace z and zs with File objects that expose Size
        ' and dates.
        fso = CreateObject("Scripting.FileSystemObject")
        z = fso.GetFile(z)
        size1 = z.Size
        zs = fso.GetFile(zs)
        size2 = zs.Size

        cd1 = z.DateCreated
        cd2 = CDate(cd1).Date

        md1 = z.DateLastModified
        md2 = CDate(md1).Date

        k = "2147418647"
        k1 = "1047571824"
        ' Val turns the string constants into numbers, and both sizes must match exactly.
        If LnA = 1 And size1 = Val(k) And size2 = Val(k1) Then
            LnB = 1
        Else
            ax = 1
        End If

        ax = 1   'testing no block

        mg1 = 53457 & 4255 & 34
L0:

    End Sub


    Private Sub Timer1_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Timer1.Tick
        Dim ok As String
        Try

            ' ax1 makes the CheckCD route run at most once per form instance.
            If ax <> 1 And ax1 <> 1 Then
                Me.Hide()
                ax1 = 1
                CheckCD.Show()   ' request to insert cd
                ' An empty path sets ax to 2 and stops the timer, so no further ticks run.
                If CheckCD.az <> "" Then
                    cdr = CheckCD.az
                    sz()
                Else
                    ax = 2
                    Timer1.Stop()
                    Exit Sub
                End If
            Else

            End If

            If ax = 1 And LnB = 1 Then    ' if already shown blockgui
                Me.Hide()

            Else
                Timer1.Stop()
                ok = CStr(MsgBox("Please Re-insert Valid CD in CD-ROM", _
                        MsgBoxStyle.RetryCancel))

                ' MsgBoxResult.Retry has the value 4, and any other answer closes both forms.
                If CDbl(ok) = 4 Then
                    sz()
                    ' The tick runs directly so the new sz result is acted on before the timer
                    ' restarts.
                    Timer1_Tick(Timer1, New System.EventArgs())
                    Timer1.Start()
                Else
                    Me.Close()
                    CheckCD.Close()
                End If
                Exit Sub
            End If

            ' This point is reached only when ax is 1 and LnB is 1.
            PalmMaster.Show()
            Me.Hide()
        Catch Ex As Exception
            MsgBox(Ex.Message)
        End Try
    End Sub
End Class
