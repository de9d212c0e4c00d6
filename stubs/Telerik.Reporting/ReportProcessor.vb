' A plain stand-in for the report engine's processor: it renders the detail rows as CSV and draws no other layout.
Namespace Telerik.Reporting

    Public Class ReportProcessor
        ''' <summary>One CSV line for each row of the report's data source: the values of the detail section's text boxes, in order.</summary>
        Public Function Render(report As Report) As String
            Dim detail As DetailSection = report.Items.OfType(Of DetailSection)().First()
            Dim data As DataTable = DirectCast(report.DataSource, SqlDataSource).GetData(report)
            Dim csv As New StringBuilder()
            For Each row As DataRow In data.Rows
                csv.AppendLine(String.Join(",", detail.Items.OfType(Of TextBox)().Select(Function(box) CsvField(Expression.Evaluate(box.Value, report, row)))))
            Next
            Return csv.ToString()
        End Function

        Private Shared Function CsvField(value As Object) As String
            Dim text As String = Convert.ToString(value, CultureInfo.InvariantCulture)
            If text.IndexOfAny({","c, """"c, ControlChars.Cr, ControlChars.Lf}) < 0 Then
                Return text
            End If
            Return """" & text.Replace("""", """""") & """"
        End Function
    End Class

    Friend Module Expression
        ''' <summary>"=Parameters.Name.Value" is that report parameter's value, "=Fields.Name" that field of the row; any other value stands as it is.</summary>
        Function Evaluate(value As Object, report As Report, row As DataRow) As Object
            Dim text As String = TryCast(value, String)
            If text Is Nothing Then
                Return value
            End If
            If text.StartsWith("=Parameters.") AndAlso text.EndsWith(".Value") Then
                Return report.ReportParameters(text.Substring(12, text.Length - 18)).Value
            End If
            If text.StartsWith("=Fields.") Then
                Return row(text.Substring(8))
            End If
            Return value
        End Function
    End Module

End Namespace
