''' <summary>
''' Shows a report from the HeaderInfo and PalmMaster tables. On load it copies the name stored for
''' TtlId 3 into HeaderInfo row 1's LastPerson column, unless PalmMaster's text is "Palm Master",
''' and a confirmed close blanks that column again.
''' </summary>
Public Class PrintSlctnH
    ''' <summary>
    ''' Stays Nothing when the LastPerson query returns no row.
    ''' </summary>
    Dim lastPersonName As String
    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        Try
            Dim answer As String = (MsgBox("Do you wish to exit this form?", MsgBoxStyle.YesNo))
            If answer = MsgBoxResult.Yes Then
                Me.Close()
                executenonquery("update HeaderInfo set LastPerson=' 'where id=1")
            ElseIf answer = MsgBoxResult.No Then
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub PrintSlctnH_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            executereader("select PrsnName from LastPerson where TtlId=3")
            If MyReader.Read Then
                lastPersonName = MyReader("PrsnName")
            End If
            If PalmMaster.Text <> "Palm Master" Then
                ' Doubling single quotes keeps a name containing an apostrophe inside the SQL
                ' string literal.
                executenonquery("update HeaderInfo set LastPerson='" & Replace(lastPersonName, "'", "''") & "'where id=1")
            End If
            ' The fills run after the update, so the report shows the new LastPerson value.
            HeaderInfoTableAdapter.Fill(Me.DataSet1.HeaderInfo)
            Me.PalmMasterTableAdapter.Fill(Me.DataSet1.PalmMaster)
            ' Setting both limits to the current size keeps the form from being resized.
            Me.MaximumSize = Me.Size
            Me.MinimumSize = Me.Size
            Me.ReportViewer1.RefreshReport()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
End Class
