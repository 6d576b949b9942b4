''' <summary>
''' Closes this window when BtnClose is clicked, showing any exception's message in a message box.
''' </summary>
Public Class HelpH_
    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        Try
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

End Class
