Public Class AboutUs

    ''' <summary>
    ''' Shows the program's name and version as the assembly records them.
    ''' </summary>
    Private Sub AboutUs_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            lblProduct.Text = My.Application.Info.ProductName
            lblVersion.Text = "Version " & My.Application.Info.Version.ToString()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The form is borderless, so this button stands in for the title-bar close box.
    ''' </summary>
    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        Try
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub


End Class
