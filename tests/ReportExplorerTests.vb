''' <summary>
''' Checks that ReportExplorer.GetReports returns exactly one type, Report1.
''' </summary>
Public Class ReportExplorerTests
    <Fact>
    Public Sub GetReportsListsTheLibrarysReports()
        Assert.Equal({GetType(Report1)}, ReportExplorer.GetReports())
    End Sub
End Class
