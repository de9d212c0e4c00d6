' A host of the report library: prints each report, as CSV, for the EmployeeID given on the command line.
Module Program
    Sub Main(args As String())
        DbProviderFactories.RegisterFactory("MySqlConnector", MySqlConnector.MySqlConnectorFactory.Instance)
        For Each type As Type In ReportExplorer.GetReports()
            Dim report As Report = Activator.CreateInstance(type)
            report.ReportParameters("EmployeeID").Value = CInt(args(0))
            Console.WriteLine(type.Name)
            Console.Write(New ReportProcessor().Render(report))
        Next
    End Sub
End Module
