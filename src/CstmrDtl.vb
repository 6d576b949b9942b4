''' <summary>
''' A Windows form that adds or edits a customer in PersonInfo, and links the customer to every
''' PalmMaster row whose Stts is Yes through PrintMaster rows. It also copies the customer into the
''' LastPerson row with TtlId 3. On load it fills the ID combo and prefills the fields from that
''' LastPerson row. Choosing an ID loads that person and switches Button1 to update mode, so
''' Button1's caption decides whether a click inserts or updates. Query results arrive through the
''' shared MyReader, so values must be taken from it before another executereader call runs. After a
''' successful save or update, the PalmMaster form's caption shows the person's name and this form
''' closes.
''' </summary>
Public Class CstmrDtl
    ''' <summary>
    ''' ID of the row just inserted, taken as the largest id in PersonInfo right after the insert.
    ''' </summary>
    Dim newId As Integer

    ''' <summary>
    ''' Doubles each single quote so the text can sit inside a quoted SQL literal, e.g. O'Neil
    ''' becomes O''Neil; Nothing becomes an empty string.
    ''' </summary>
    Private Function SqlText(ByVal value As String) As String
        If value Is Nothing Then Return ""
        Return value.Replace("'", "''")
    End Function

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            If Button1.Text = "Save" Then
                ' A name of only spaces fails, because Trim reduces it to "".
                If (tbName.Text <> "" And tbName.Text.Trim <> "") Then
                    executenonquery("Insert Into PersonInfo(PrsnName,PrsnCity,PrsnAdd) " & _
                                 " Values('" & SqlText(tbName.Text) & "' , '" & SqlText(tbCity.Text) & "' ,'" & SqlText(tbAdd.Text) & "')")
                    ' This must run right after the insert, so that max(id) picks up the new row's
                    ' id.
                    newId = execute_scalar("select max(id) from PersonInfo")
                    ' Adds one PrintMaster row per PalmMaster row with Stts=Yes, each paired with
                    ' the new ID; three such rows give three links.
                    executenonquery("insert into PrintMaster(CustomerID,PalmMasterID)select " & newId & " as CustomerID,ID from PalmMaster where Stts=Yes")
                    MsgBox("Record saved ")
                    ' Stores this person in LastPerson, which CstmrDtl_Load reads the next time
                    ' the form opens.
                    executenonquery("update LastPerson set ID='" & newId & "', PrsnName='" & SqlText(tbName.Text) & "',PrsnCity='" & SqlText(tbCity.Text) & "',PrsnAdd='" & SqlText(tbAdd.Text) & "' where TtlId=3")
                    MsgBox("Your ID is " & newId)
                    Clear(Me)
                    ' Emptied before the refill so that IDs are not listed twice.
                    ComboBox1.Items.Clear()
                    entry_combo("select id from PersonInfo", ComboBox1)
                    tbName.Focus()
                    ' Reads the saved row back to put its name into the PalmMaster caption.
                    executereader("select * from PersonInfo where id=" & newId & "")
                    If MyReader.Read Then
                        PalmMaster.Text = "Palm Master [" & MyReader("PrsnName") & "]"
                    End If
                    Me.Close()
                Else
                    MsgBox("Please enter Your Name !")
                    tbName.Focus()
                End If
            ElseIf Button1.Text = "Update" Then
                ' An ID must be chosen, because its text is placed unquoted into the WHERE clauses
                ' below as a number.
                If (ComboBox1.Text <> "" And ComboBox1.Text.Trim <> "") Then
                    If (tbName.Text <> "" And tbName.Text.Trim <> "") Then
                        If MsgBox("Do You Wish To Update This Record?", MsgBoxStyle.YesNo) = vbYes Then
                            executenonquery("update PersonInfo set PrsnName='" & SqlText(tbName.Text) & "',PrsnCity='" & SqlText(tbCity.Text) & "',PrsnAdd='" & SqlText(tbAdd.Text) & "' where id=" & ComboBox1.Text & "")
                            ' The old links are deleted before the reinsert, so the customer ends
                            ' up linked to exactly the current Stts=Yes set without duplicates.
                            executenonquery("delete * from PrintMaster where CustomerID=" & ComboBox1.Text & "")
                            executenonquery("insert into PrintMaster(CustomerID,PalmMasterID)select " & ComboBox1.Text & " as CustomerID,ID from PalmMaster where Stts=Yes")
                            MsgBox("Record Successfully Updated ")
                            executenonquery("update LastPerson set ID='" & ComboBox1.Text & "', PrsnName='" & SqlText(tbName.Text) & "',PrsnCity='" & SqlText(tbCity.Text) & "',PrsnAdd='" & SqlText(tbAdd.Text) & "' where TtlId=3")
                            tbName.Focus()
                            executereader("select * from PersonInfo where id=" & ComboBox1.Text & "")
                            If MyReader.Read Then
                                PalmMaster.Text = "Palm Master [" & MyReader("PrsnName") & "]"
                            End If
                            Close()
                        End If
                    Else
                        MsgBox("Name Must Be Enter!")
                        tbName.Focus()
                    End If
                Else
                    MsgBox("Please Select Any ID !")
                    ComboBox1.Focus()
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnRfrs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRfrs.Click

    End Sub

    Private Sub CstmrDtl_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Setting the maximum and minimum size to the current size keeps the form from being
            ' resized.
            Me.MaximumSize = Me.Size
            Me.MinimumSize = Me.Size
            ComboBox1.Items.Clear()
            entry_combo("select id from PersonInfo", ComboBox1)
            ' Only the LastPerson row with TtlId 3 is read; if none exists the fields stay empty.
            executereader("select * from LastPerson where TtlId=3")
            If MyReader.Read Then
                ' The LastPerson values are read before Text is set, because SelectedIndexChanged
                ' reuses the shared reader.
                Dim lpName As Object = MyReader("PrsnName")
                Dim lpCity As Object = MyReader("PrsnCity")
                Dim lpAdd As Object = MyReader("PrsnAdd")
                ComboBox1.Text = MyReader("Id")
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
            ' This caption is what makes Button1_Click take the update branch.
            Button1.Text = "Update"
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

    Private Sub btnDlt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDlt.Click

    End Sub

    Private Sub tbName_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbName.KeyPress
        Try
            ' A typed apostrophe is marked handled, so it never reaches the box.
            If e.KeyChar = "'" Then
                e.Handled = True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub tbCity_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbCity.KeyPress
        Try
            ' Works like tbName_KeyPress; a KeyPress filter does not stop pasted text, so SqlText
            ' still escapes quotes.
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

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Closes without saving any entered values.
        Me.Close()
    End Sub


End Class
