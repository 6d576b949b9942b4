' Shows a fixed-size report over the HeaderInfo and PalmMaster tables. It first copies a stored
' person name into HeaderInfo.LastPerson, and blanks that field again when the user confirms
' closing.
Imports Microsoft.Reporting.WinForms
Public Class PrintSlctn
    Dim lastPersonName As String
    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        Try
            Dim answer As String = MsgBox("Do you wish to exit this form?", MsgBoxStyle.YesNo)

            If answer = vbYes Then
                Me.Close()
                executenonquery("update HeaderInfo set LastPerson=' 'where id=1")
            ElseIf answer = vbNo Then
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub PrintSlctn_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Try
            executereader("select PrsnName from LastPerson where TtlId=3")
            If MyReader.Read Then
                lastPersonName = CStr(MyReader("PrsnName"))
            End If
            ' The name is copied only when the main form's title differs from Palm Master;
            ' otherwise row 1 keeps its current value.
            If Not PalmMaster.Text = "Palm Master" Then
                executenonquery("update HeaderInfo set LastPerson='" + Replace(lastPersonName, "'", "''") + "'where id=1")
            End If
            ' The fills run after the update, so the dataset holds the name just written.
            Me.HeaderInfoTableAdapter.Fill(Me.DataSet1.HeaderInfo)
            Me.PalmMasterTableAdapter.Fill(Me.DataSet1.PalmMaster)
            ' Setting both limits to the current size stops the form from being resized.
            Me.MaximumSize = Me.Size
            Me.MinimumSize = Me.Size
            Me.ReportViewer1.RefreshReport()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
End Class
