' Shared SQL Server helpers for the forms. Each routine opens its own connection from the
' Palm1ConnectionString setting, runs the SQL text it is given, and shows any exception in a
' message box instead of raising it. Results reach the caller in one of three ways: through the
' shared MyReader field for row queries, as a return value for single values, or as a ComboBox's
' items. Clear blanks text input across a whole control tree.
Imports System.Data.Sql
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports System.Drawing.Graphics
Imports System.Drawing.Imaging
Imports Microsoft.Reporting.WinForms


Module Module1
    Public MyCon As SqlConnection
    Public MyCmd As SqlCommand
    ''' <summary>
    ''' Overwritten by every executereader call, so a caller must finish reading one result before
    ''' it runs the next query.
    ''' </summary>
    Public MyReader As SqlDataReader
    Public MyAdapter As SqlDataAdapter
    Public ds As DataSet
    ' The reading screens' text fonts, shared so that a click does not make new ones.
    Public ReadOnly fntEnglish As New Font("Arial", 9)
    Public ReadOnly fntHindi As New Font("FS Hindi", 11)

    Sub connect()
        Dim conn As New SqlConnection(My.Settings.Palm1ConnectionString)
        conn.Open()
    End Sub
    ''' <summary>
    ''' Advances to the first row of the result and then drops the reader, so no row data reaches
    ''' the caller.
    ''' </summary>
    Sub executereaderx(ByVal sql As String)
        Try
            Dim conn As New SqlConnection(My.Settings.Palm1ConnectionString)
            conn.Open()
            Dim cmd As New SqlCommand(sql, conn)
            cmd.ExecuteReader.Read()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Leaves the result in the shared MyReader for the caller to read next, or Nothing when the
    ''' query fails. Each call opens its own connection, so an earlier reader that is still open
    ''' does not block this one.
    ''' </summary>
    Sub executereader(ByVal sql As String)
        Try
            Dim conn As New SqlConnection(My.Settings.Palm1ConnectionString)
            conn.Open()
            Dim cmd As New SqlCommand(sql, conn)
            MyReader = cmd.ExecuteReader
        Catch ex As Exception
            MsgBox(ex.Message)
            MyReader = Nothing
        End Try
    End Sub

    Sub executenonquery(ByVal sql As String)
        Try
            Dim conn As New SqlConnection(My.Settings.Palm1ConnectionString)
            conn.Open()
            Dim cmd As New SqlCommand(sql, conn)
            cmd.ExecuteNonQuery()
            conn.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' ExecuteScalar gives the first column of the first row, and Nothing when there are no rows,
    ''' so a Nothing return can mean either no rows or a failed query.
    ''' </summary>
    Function execute_scalar(ByVal sql As String) As Object
        Try
            Dim conn As New SqlConnection(My.Settings.Palm1ConnectionString)
            conn.Open()
            Dim cmd As New SqlCommand(sql, conn)
            execute_scalar = cmd.ExecuteScalar
            conn.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            execute_scalar = Nothing
        End Try
    End Function

    ''' <summary>
    ''' Appends without clearing the list, so filling the same combo twice lists each value twice.
    ''' </summary>
    Sub entry_combo(ByVal sql As String, ByVal combo As ComboBox)
        Try
            Dim conn As New SqlConnection(My.Settings.Palm1ConnectionString)
            conn.Open()
            Dim cmd As New SqlCommand(sql, conn)
            Dim reader As SqlDataReader = cmd.ExecuteReader
            Do While reader.Read
                combo.Items.Add(reader(0))
            Loop
            conn.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Recurses into every control that is not a text box, so text boxes inside panels or group
    ''' boxes are reached too; TextBoxBase also covers RichTextBox.
    ''' </summary>
    Sub Clear(ByVal parent As Control)
        For Each ctl As Control In parent.Controls
            If TypeOf ctl Is TextBoxBase Then
                ctl.Text = ""
            Else
                Clear(ctl)
            End If
        Next
    End Sub
End Module
