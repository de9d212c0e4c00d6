''' <summary>
''' Seeds MySQL with a chain of four employees, 9001 to 9004, where 9001 has no manager and each
''' later one reports to the one before. Rows 9001 to 9005 are deleted first, so a rerun starts from
''' the same data. The MySqlConnector factory is registered before any rendering, so that the data
''' source's factory lookup can find it. Render sets the EmployeeID parameter, runs the processor,
''' and splits the CSV into lines, dropping the empty trailing one. For 9004 the expected rows climb
''' the chain nearest first, and both 9001 and the missing 9005 yield none.
''' </summary>
Public Class Report1Tests
    <Fact>
    Public Sub ShowsTheManagersOfOneEmployeeNearestFirst()
        DbProviderFactories.RegisterFactory("MySqlConnector", MySqlConnectorFactory.Instance)
        Using connection As New MySqlConnection(ConfigurationManager.ConnectionStrings("My.MySettings.TelerikConnectionString").ConnectionString)
            connection.Open()
            Dim command As New MySqlCommand("DELETE FROM Employees WHERE EmployeeID BETWEEN 9001 AND 9005", connection)
            command.ExecuteNonQuery()
            command.CommandText = "INSERT INTO Employees VALUES (@id, @first, @last, @manager)"
            For id As Integer = 9001 To 9004
                command.Parameters.Clear()
                command.Parameters.AddWithValue("@id", id)
                command.Parameters.AddWithValue("@first", "First" & id)
                command.Parameters.AddWithValue("@last", "Last" & id)
                command.Parameters.AddWithValue("@manager", If(id = 9001, CObj(DBNull.Value), id - 1))
                command.ExecuteNonQuery()
            Next
        End Using

        Assert.Equal({"9003,First9003,Last9003", "9002,First9002,Last9002", "9001,First9001,Last9001"}, Render(9004))
        Assert.Empty(Render(9001)) ' has no manager
        Assert.Empty(Render(9005)) ' doesn't exist
    End Sub

    Private Shared Function Render(employeeID As Integer) As String()
        Dim report As New Report1()
        report.ReportParameters("EmployeeID").Value = employeeID
        Return New ReportProcessor().Render(report).Split(Environment.NewLine, StringSplitOptions.RemoveEmptyEntries)
    End Function
End Class
