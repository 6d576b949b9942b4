''' <summary>
''' Form that records a customer's name, city and address under the numeric ID shown in ComboBox1.
''' On load it proposes the next ID and fills in the name held in PalmMaster.nme. Button1 acts by
''' its caption. "Save" inserts a new PersonInfo row and "Update" rewrites an existing one. Both
''' then rebuild the customer's PrintMaster links from flagged PalmMaster rows, overwrite the
''' LastPerson row with TtlId 3, reread the stored name into the PalmMaster title and close the
''' form. The key handlers stop apostrophes being typed into the text fields.
''' </summary>
Public Class SaveCstmrDtl
    ''' <summary>
    ''' Holds the ID just inserted, so the name can be reread after Clear and the reset of ComboBox1
    ''' have emptied the controls.
    ''' </summary>
    Private savedId As Integer
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            If Button1.Text = "Save" Then
                ' Because of the Trim check, a name made only of spaces goes to the Else prompt.
                If tbName.Text <> "" And tbName.Text.Trim <> "" Then
                    PalmMaster.nme = tbName.Text
                    PalmMaster.Text = "Palm Master [" & tbName.Text & "]"
                    ' Doubling quotes lets pasted apostrophes stay inside the literals. The ID
                    ' goes in unquoted, so ComboBox1 must hold a number.
                    executenonquery("Insert Into PersonInfo(ID,PrsnName,PrsnCity,PrsnAdd)  Values(" & ComboBox1.Text & ",'" & tbName.Text.Replace("'", "''") & "' , '" & tbCity.Text.Replace("'", "''") & "' ,'" & tbAdd.Text.Replace("'", "''") & "')")
                    ' Converts the text to Integer implicitly, so non-numeric text throws here and
                    ' the Catch reports it.
                    savedId = ComboBox1.Text
                    ' Links the new customer to each PalmMaster row currently flagged Stts=Yes.
                    executenonquery("insert into PrintMaster(CustomerID,PalmMasterID)select " & ComboBox1.Text & " as CustomerID,ID from PalmMaster where Stts=Yes")
                    MsgBox("Record Successfully saved ")
                    ' Row TtlId 3 of LastPerson is kept as a copy of the most recently saved
                    ' customer.
                    executenonquery("update LastPerson set ID='" & ComboBox1.Text & "', PrsnName='" & tbName.Text.Replace("'", "''") & "',PrsnCity='" & tbCity.Text.Replace("'", "''") & "',PrsnAdd='" & tbAdd.Text.Replace("'", "''") & "' where TtlId=3")
                    MsgBox("Your ID is " & ComboBox1.Text)
                    Clear(Me)
                    ComboBox1.Text = ""
                    tbName.Focus()
                    ' Reads the name back from the database, so ID 7 saved as "Ann" gives the
                    ' title "Palm Master [Ann]".
                    executereader("select * from PersonInfo where id=" & savedId & "")
                    If MyReader.Read Then PalmMaster.Text = "Palm Master [" & MyReader("PrsnName") & "]"
                    Me.Close()

                Else
                    MsgBox("Please enter Your Name !")
                    tbName.Focus()
                End If
            ElseIf Button1.Text = "Update" Then
                If tbName.Text <> "" And tbName.Text.Trim <> "" Then

                    executenonquery("update PersonInfo set PrsnName='" & tbName.Text.Replace("'", "''") & "',PrsnCity='" & tbCity.Text.Replace("'", "''") & "',PrsnAdd='" & tbAdd.Text.Replace("'", "''") & "' where id=" & ComboBox1.Text & "")
                    ' Deleting first means a repeated update replaces the links instead of adding
                    ' duplicate PrintMaster rows.
                    executenonquery("delete * from PrintMaster where CustomerID=" & ComboBox1.Text & "")
                    executenonquery("insert into PrintMaster(CustomerID,PalmMasterID)select " & ComboBox1.Text & " as CustomerID,ID from PalmMaster where Stts=Yes")
                    MsgBox("Record Updated ")
                    executenonquery("update LastPerson set ID='" & ComboBox1.Text & "', PrsnName='" & tbName.Text.Replace("'", "''") & "',PrsnCity='" & tbCity.Text.Replace("'", "''") & "',PrsnAdd='" & tbAdd.Text.Replace("'", "''") & "' where TtlId=3")
                    MsgBox("Your ID is " & ComboBox1.Text)
                    tbName.Focus()
                    Button1.Text = "Save"
                    ' Unlike Save, ComboBox1 was not cleared, so it still holds the ID to look up.
                    executereader("select * from PersonInfo where id=" & ComboBox1.Text & "")
                    If MyReader.Read Then PalmMaster.Text = "Palm Master [" & MyReader("PrsnName") & "]"
                    Me.Close()
                Else
                    MsgBox("Please enter Your Name !")
                    tbName.Focus()
                End If

            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
    Private Sub btnRfrs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRfrs.Click
        tbName.Text = ""
        tbAdd.Text = ""
        tbCity.Text = ""
        tbName.Focus()
    End Sub


    Private Sub SaveCstmrDtl_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Setting maximum and minimum to the current size stops the form being resized.
            Me.MaximumSize = Me.Size
            Me.MinimumSize = Me.Size
            ComboBox1.Text = ""
            ' Used only to test whether any row exists. If so, the next ID is max plus one, so IDs
            ' 1, 2 and 5 give 6; an empty table gives 1.
            executereader("select ID from PersonInfo")
            If MyReader.Read Then

                ComboBox1.Text = execute_scalar("select max(ID) from PersonInfo") + 1

            Else
                ComboBox1.Text = "1"

            End If
            ' Save writes PalmMaster.nme too, so the form reopens with the last saved name.
            tbName.Text = PalmMaster.nme
            tbName.Focus()
        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub btnDlt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDlt.Click

    End Sub

    ''' <summary>
    ''' Serves both tbName and ComboBox1. Marking the apostrophe handled keeps it out of the
    ''' control.
    ''' </summary>
    Private Sub tbName_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbName.KeyPress, ComboBox1.KeyPress
        Try
            If e.KeyChar = "'" Then
                e.Handled = True

            End If

        Catch ex As Exception
            MsgBox(ex.Message)

        End Try

    End Sub

    ''' <summary>
    ''' Same apostrophe filter for the city field.
    ''' </summary>
    Private Sub tbCity_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbCity.KeyPress
        Try
            If e.KeyChar = "'" Then
                e.Handled = True
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Same apostrophe filter for the address field.
    ''' </summary>
    Private Sub tbAdd_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbAdd.KeyPress
        Try

            If e.KeyChar = "'" Then
                e.Handled = True

            End If

        Catch ex As Exception
            MsgBox(ex.Message)


        End Try

    End Sub

    ''' <summary>
    ''' Closes without writing anything to the database.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click

    End Sub
End Class
