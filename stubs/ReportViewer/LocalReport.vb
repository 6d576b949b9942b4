' A stand-in for the report viewer's LocalReport and ReportDataSource (Microsoft.Reporting.WinForms), for Palm Master
' under Mono. Render lists, for each DataSet of the embedded report definition (.rdlc), each row of the data source of
' that name: the values of the fields that the definition's text boxes name (=Fields!X.Value), in that order.
Imports System.Collections
Imports System.Collections.Generic
Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports System.Data
Imports System.Reflection
Imports System.Text
Imports System.Text.RegularExpressions
Imports System.Windows.Forms
Imports System.Xml

Namespace Microsoft.Reporting.WinForms

    Public Class ReportDataSource
        Public Property Name As String
        Public Property Value As Object
    End Class

    Public NotInheritable Class ReportDataSourceCollection
        Inherits Collection(Of ReportDataSource)
    End Class

    Public Class LocalReport
        Public ReadOnly Property DataSources As New ReportDataSourceCollection()
        Public Property ReportEmbeddedResource As String

        Friend Function Render(asm As Assembly) As String
            Dim stream As IO.Stream = Nothing
            If asm IsNot Nothing AndAlso Not String.IsNullOrEmpty(ReportEmbeddedResource) Then
                stream = asm.GetManifestResourceStream(ReportEmbeddedResource)
            End If
            If stream Is Nothing Then
                Throw New InvalidOperationException("The report definition for report '" & ReportEmbeddedResource & "' has not been specified")
            End If
            Dim doc As New XmlDocument()
            Using stream
                doc.Load(stream)
            End Using

            ' Field names in the order the text boxes name them.
            Dim named As New List(Of String)
            For Each v As XmlNode In doc.SelectNodes("//*[local-name()='Value' and (local-name(..)='Textbox' or local-name(..)='TextRun')]")
                For Each m As Match In Regex.Matches(v.InnerText, "Fields!(\w+)\.Value")
                    If Not named.Contains(m.Groups(1).Value) Then named.Add(m.Groups(1).Value)
                Next
            Next

            Dim sb As New StringBuilder()
            For Each ds As XmlNode In doc.SelectNodes("//*[local-name()='DataSets']/*[local-name()='DataSet']")
                Dim dsName As String = ds.Attributes("Name").Value
                ' Field name -> column, for the named fields this DataSet declares.
                Dim columns As New List(Of KeyValuePair(Of String, String))
                For Each f As String In named
                    For Each fld As XmlNode In ds.SelectNodes("*[local-name()='Fields']/*[local-name()='Field']")
                        If fld.Attributes("Name").Value = f Then
                            Dim df As XmlNode = fld.SelectSingleNode("*[local-name()='DataField']")
                            columns.Add(New KeyValuePair(Of String, String)(f, If(df IsNot Nothing, df.InnerText, f)))
                        End If
                    Next
                Next
                Dim source As ReportDataSource = DataSources.FirstOrDefault(Function(s) s.Name = dsName)
                If source Is Nothing Then
                    Throw New InvalidOperationException("A data source instance has not been supplied for the data source '" & dsName & "'.")
                End If
                For Each row As Object In Rows(source.Value)
                    For Each c As KeyValuePair(Of String, String) In columns
                        sb.Append(FieldValue(row, c.Value)).Append(vbCrLf)
                    Next
                    sb.Append(vbCrLf)
                Next
            Next
            Return sb.ToString()
        End Function

        Private Shared Function Rows(value As Object) As IEnumerable
            If TypeOf value Is BindingSource Then Return DirectCast(value, BindingSource).List
            If TypeOf value Is DataTable Then Return DirectCast(value, DataTable).Rows
            If TypeOf value Is IEnumerable Then Return DirectCast(value, IEnumerable)
            Return New Object() {}
        End Function

        Private Shared Function FieldValue(row As Object, column As String) As String
            Dim v As Object
            If TypeOf row Is DataRow Then
                v = DirectCast(row, DataRow)(column)
            Else
                Dim p As PropertyDescriptor = TypeDescriptor.GetProperties(row).Find(column, True)
                v = If(p IsNot Nothing, p.GetValue(row), Nothing)
            End If
            Return If(v Is Nothing OrElse v Is DBNull.Value, "", v.ToString())
        End Function
    End Class

End Namespace
