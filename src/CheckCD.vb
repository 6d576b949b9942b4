''' <summary>
''' Asks for the program's CD. az holds the root of the first CD-ROM drive that has a disc in it,
''' or "" when there is none; Loading reads it to run its check again.
''' </summary>
Public Class CheckCD
    Public az As String = ""

    Private Sub CheckCD_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            az = ""
            For Each d As System.IO.DriveInfo In System.IO.DriveInfo.GetDrives()
                If d.DriveType = System.IO.DriveType.CDRom AndAlso d.IsReady Then
                    az = d.RootDirectory.FullName
                    Exit For
                End If
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub CheckCD_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Try
            Loading.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
