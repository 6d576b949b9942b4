''' <summary>
''' Lets the user pick a customer id from PersonInfo, shows that person's name, city and address,
''' and on confirmation makes it the current customer for the PalmMaster window. The choice is
''' stored in the LastPerson row with TtlId=3, which the Load handler reads back so the form reopens
''' on the last confirmed person. Confirming flags the PalmMaster rows linked to that customer
''' through PrintMaster, retitles PalmMaster and closes its MDI children. Every query goes through
''' the shared helpers and MyReader, so each read must be consumed before the next query runs.
''' </summary>
Public Class OpenCstmrDtl

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            If ComboBox1.Text <> "" Then
                ' All rows are reset first so only the chosen customer's rows end up flagged;
                ' without this the previous customer's rows would stay marked too.
                executereader("update PalmMaster Set Stts=No Where Id>0")
                executenonquery("UPDATE PalmMaster SET Stts = yes WHERE id in(select PalmMasterID from PrintMaster where CustomerID=" & ComboBox1.Text & ")")
                ' Apostrophes are doubled so the text can sit inside the quoted SQL literals.
                executenonquery("update LastPerson set ID='" & ComboBox1.Text.Replace("'", "''") & "', PrsnName='" & tbName.Text.Replace("'", "''") & "',PrsnCity='" & tbCity.Text.Replace("'", "''") & "',PrsnAdd='" & tbAdd.Text.Replace("'", "''") & "' where TtlId=3")
                executereader("select * from PersonInfo where id=" & ComboBox1.Text & "")
                If MyReader.Read Then
                    ' If the id has no PersonInfo row, the title is left unchanged.
                    PalmMaster.Text = "Palm Master [" & MyReader("PrsnName") & "]"
                End If
                ' Closing follows all queries; the loop then closes every MDI child of PalmMaster,
                ' including other open forms.
                Me.Close()
                Dim OFRM As Form
                For Each OFRM In PalmMaster.MdiChildren
                    OFRM.Close()
                Next
            Else
                MsgBox("Please select any ID")
                ComboBox1.Focus()
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnRfrs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRfrs.Click
        Try
            Clear(Me)
            ComboBox1.Items.Clear()
            ' The id list is reloaded, so it reflects PersonInfo at the time of the click.
            entry_combo("select id from PersonInfo", ComboBox1)
            ComboBox1.Focus()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub OpenCstmrDtl_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Equal minimum and maximum sizes keep the form at its designed size.
            Me.MaximumSize = Me.Size
            Me.MinimumSize = Me.Size
            ComboBox1.Items.Clear()
            entry_combo("select id from PersonInfo", ComboBox1)
            executereader("select * from LastPerson where TtlId=3")
            If MyReader.Read Then
                ' The LastPerson values are read before Text is set, because SelectedIndexChanged
                ' reuses the shared reader.
                Dim lpName As Object = MyReader("PrsnName")
                Dim lpCity As Object = MyReader("PrsnCity")
                Dim lpAdd As Object = MyReader("PrsnAdd")
                ComboBox1.Text = MyReader("Id")
                ' Assigned after the combo text, so the stored LastPerson values replace anything
                ' SelectedIndexChanged loaded from PersonInfo.
                tbName.Text = lpName
                tbCity.Text = lpCity
                tbAdd.Text = lpAdd
                Button1.Focus()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        Try
            ' Fills the three boxes from the chosen PersonInfo row; no match leaves them
            ' unchanged.
            executereader("select * from PersonInfo where id=" & ComboBox1.Text & "")
            If MyReader.Read Then
                tbName.Text = MyReader("PrsnName")
                tbCity.Text = MyReader("PrsnCity")
                tbAdd.Text = MyReader("PrsnAdd")
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub tbName_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbName.KeyPress
        Try
            ' Blocks typing a single quote; pasted text can still contain one, which the Replace
            ' calls in Button1_Click double.
            If e.KeyChar = "'" Then
                e.Handled = True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub tbCity_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbCity.KeyPress
        Try
            ' Same quote filter as tbName.
            If e.KeyChar = "'" Then
                e.Handled = True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub tbAdd_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbAdd.KeyPress
        Try
            ' Same quote filter as tbName.
            If e.KeyChar = "'" Then
                e.Handled = True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Closes without saving, so LastPerson and PalmMaster keep their previous state.
        Me.Close()
    End Sub
End Class
