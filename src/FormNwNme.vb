' Asks for a person's name, then passes it to PalmMaster's nme field and window title and saves it
' in the TtlId 3 row of LastPerson. Blank or whitespace-only names are refused with a message.
Imports System
Imports System.Windows.Forms
Public Class FormNwNme

    Private Sub btnShow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnShow.Click
        Try
            If txtName.Text <> "" And txtName.Text.Trim <> "" Then
                PalmMaster.nme = txtName.Text
                PalmMaster.Text = "Palm Master [" & txtName.Text & "]"
                ' Doubling single quotes keeps a name such as O'Neil inside the SQL string
                ' literal.
                executenonquery("update LastPerson set PrsnName='" & txtName.Text.Replace("'", "''") & "' where TtlId=3")
                ' Closing runs only after the update succeeds. Any exception shows its message and
                ' leaves the form open.
                Me.Close()
            Else
                MsgBox("Name Must Be Enter !")
                txtName.Focus()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub FormNwNme_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txtName.Text = ""
        txtName.Focus()
    End Sub
End Class
