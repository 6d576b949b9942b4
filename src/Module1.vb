Imports System.Data.Sql
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports System.Drawing.Graphics
Imports System.Drawing.Imaging
Imports Microsoft.Reporting.WinForms


Module Module1
    Public MyCon As SqlConnection
    Public MyCmd As SqlCommand
    Public MyReader As SqlDataReader
    Public MyAdapter As SqlDataAdapter
    Public ds As DataSet

    Sub connect()
        Dim conn As New SqlConnection("Data Source=dbserver.example\SQLEXPRESS;Initial Catalog=Palm1;Integrated Security=True")
        conn.Open()
    End Sub
    ''' <summary>
    ''' Runs the query and moves to its first row; nothing is handed back to the caller.
    ''' </summary>
    Sub executereaderx(ByVal s As String)
        Try
            Dim conn As New SqlConnection("Data Source=dbserver.example\SQLEXPRESS;Initial Catalog=Palm1;Integrated Security=True")
            conn.Open()
            Dim myCmdBill As New SqlCommand(s, conn)
            Dim myreaderBill As SqlDataReader
            myreaderBill = myCmdBill.ExecuteReader
            myreaderBill.Read()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Leaves the result in the shared MyReader for the caller to read next. Each call opens its
    ''' own connection, so an earlier reader that is still open does not block this one.
    ''' </summary>
    Sub executereader(ByVal s As String)
        Try
            Dim conn As New SqlConnection("Data Source=dbserver.example\SQLEXPRESS;Initial Catalog=Palm1;Integrated Security=True")
            conn.Open()
            Dim myCmdBill As New SqlCommand(s, conn)
            MyReader = myCmdBill.ExecuteReader
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Module
