''' <summary>
''' Deletes a person record chosen by id from a combo box, after showing that record's details. On
''' load and on refresh, the combo is refilled with every id in PersonInfo, and load also fills the
''' fields from the LastPerson row whose TtlId is 3. Picking an id reads that PersonInfo row into
''' the text boxes through the shared MyReader that executereader sets. A confirmed delete first
''' reads the name, then removes the PersonInfo row and the customer's PrintMaster rows, blanks the
''' matching LastPerson row, and resets the PalmMaster caption and HeaderInfo when the caption
''' showed that name.
''' </summary>
Public Class DltCstmrDtl
    ''' <summary>
    ''' Holds the name read just before a delete, for comparison with the PalmMaster caption; it is
    ''' only assigned when that read finds a row.
    ''' </summary>
    Dim nme As String
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
    End Sub
    Private Sub btnRfrs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRfrs.Click
        Try
            Call Clear(Me)
            Me.tbName.Focus()
            Me.Button1.Text = "Save"
            Me.ComboBox1.Items.Clear()
            Call entry_combo("select id from PersonInfo", Me.ComboBox1)
            Me.ComboBox1.Focus()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub DltCstmrDtl_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Setting the maximum and minimum sizes to the current size keeps the user from
            ' resizing the form.
            Me.MaximumSize = Me.Size
            Me.MinimumSize = Me.Size
            Me.ComboBox1.Items.Clear()
            Call entry_combo("select id from PersonInfo", Me.ComboBox1)
            Call executereader("select * from LastPerson where TtlId=3")
            If MyReader.Read Then
                ' The LastPerson values are read before Text is set, because SelectedIndexChanged
                ' reuses the shared reader.
                Dim lpName As Object = MyReader("PrsnName")
                Dim lpCity As Object = MyReader("PrsnCity")
                Dim lpAdd As Object = MyReader("PrsnAdd")
                Me.ComboBox1.Text = MyReader("Id")
                Me.tbName.Text = lpName
                Me.tbCity.Text = lpCity
                Me.tbAdd.Text = lpAdd
                Me.Button1.Focus()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        Try
            Me.Button1.Text = "Update"

            ' The id is appended without quotes, so it is compared as a number; picking 7 gives
            ' "select * from PersonInfo where id=7".
            Call executereader("select * from PersonInfo where id=" + Me.ComboBox1.Text + "")
            If MyReader.Read Then
                Me.tbName.Text = MyReader("PrsnName")
                Me.tbCity.Text = MyReader("PrsnCity")
                Me.tbAdd.Text = MyReader("PrsnAdd")
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub btnDlt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDlt.Click
        Try
            ' Both empty and whitespace-only text go to the "select any ID" message, since "  "
            ' trims to "".
            If Me.ComboBox1.Text <> "" And Me.ComboBox1.Text.Trim <> "" Then
                If MsgBox("Do You Wish To Delete This Record?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    ' The name has to be read before the delete, because the row no longer exists
                    ' afterwards.
                    Call executereader("select * from PersonInfo where id=" + Me.ComboBox1.Text + "")
                    If MyReader.Read Then
                        nme = MyReader("PrsnName")
                    End If
                    Call executenonquery("Delete * From PersonInfo Where ID=" + Me.ComboBox1.Text + "  ")
                    ' Unlike the other statements, LastPerson's ID is matched as quoted text, and
                    ' its fields are set to a single space.
                    Call executenonquery("update LastPerson set ID=' ', PrsnName=' ',PrsnCity=' ',PrsnAdd=' ' where ID='" + Me.ComboBox1.Text + "' ")
                    Call executenonquery("delete * from PrintMaster where CustomerID=" + Me.ComboBox1.Text + "")
                    MsgBox("Recocd Successfully Deleted", MsgBoxStyle.Information)
                    ' The caption is only reset when it reads exactly "Palm Master [" followed by
                    ' the deleted name and "]".
                    If PalmMaster.Text = "Palm Master [" + nme + "]" Then
                        Call executenonquery("update HeaderInfo set LastPerson=' 'where id=1")
                        PalmMaster.Text = "Palm Master"
                    End If

                Else
                    ' Answering No leaves the handler here, so the fields and combo keep their
                    ' current contents.
                    Exit Sub
                End If

            Else
                MsgBox("Please select any ID!")
            End If
            ' Reached after a delete or after the empty-id message; the combo is then refilled, so
            ' a deleted id no longer appears in it.
            Call Clear(Me)
            Me.ComboBox1.Items.Clear()
            Call entry_combo("select id from PersonInfo", Me.ComboBox1)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub tbName_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbName.KeyPress
        Try
            ' Marking the key handled drops an apostrophe before it reaches the box; the city and
            ' address boxes do the same.
            If e.KeyChar = "'" Then
                e.Handled = True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub tbCity_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbCity.KeyPress
        Try
            If e.KeyChar = "'" Then
                e.Handled = True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub tbAdd_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbAdd.KeyPress
        Try
            If e.KeyChar = "'" Then
                e.Handled = True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
