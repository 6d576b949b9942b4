''' <summary>
''' Edits the single header record (the HeaderInfo row with id 1): a company name and two address
''' lines. On load the form locks its size and fills the three boxes from that row through
''' executereader and MyReader. Saving writes all three boxes back in one update statement. The
''' key-press handlers stop apostrophes from being typed, and the handlers report any exception in a
''' message box.
''' </summary>
Public Class ChangeHeader

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            ' A name that is empty or only spaces is refused, since "  " trims to "".
            If tbName.Text <> "" And tbName.Text.Trim <> "" Then
                ' Apostrophes are doubled so a pasted quote stays inside the SQL string literal.
                executenonquery("update HeaderInfo set CompanyName='" & tbName.Text.Replace("'", "''") & "',Add1='" & tbAdd1.Text.Replace("'", "''") & "',Add2='" & tbAdd2.Text.Replace("'", "''") & "'where id=1")
                MsgBox("Header Changed")
                tbName.Focus()
            Else
                MsgBox("Company Name must be enter !")
                tbName.Focus()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnRfrs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRfrs.Click
        Try
            Clear(Me)
            tbName.Focus()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ChangeHeader_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Equal maximum and minimum sizes stop the user from resizing the window.
            Me.MaximumSize = Me.Size
            Me.MinimumSize = Me.Size
            executereader("Select * From HeaderInfo Where ID = 1")
            ' If no row with id 1 exists, the boxes keep their designer values.
            If MyReader.Read Then
                tbName.Text = MyReader("CompanyName")
                tbAdd1.Text = MyReader("Add1")
                tbAdd2.Text = MyReader("Add2")
                btnRfrs.Focus()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub tbName_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbName.KeyPress
        Try
            ' An apostrophe keystroke is marked handled, so it never reaches the box.
            If e.KeyChar = "'" Then e.Handled = True
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub tbAdd1_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbAdd1.KeyPress
        Try
            If e.KeyChar = "'" Then e.Handled = True
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub tbAdd2_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbAdd2.KeyPress
        Try
            If e.KeyChar = "'" Then e.Handled = True
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
