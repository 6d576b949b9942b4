''' <summary>
''' Handles its own Load event with an empty handler, so loading runs no extra code.
''' </summary>
Public Class wait

    Private Sub wait_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
