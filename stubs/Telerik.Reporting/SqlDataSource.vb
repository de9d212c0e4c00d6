' A plain stand-in for the report engine's SQL data source: it holds what it is given.
Namespace Telerik.Reporting

    Public Enum SqlDataSourceCommandType
        ' 0, the default, runs SelectCommand as text.
        StoredProcedure = 1
    End Enum

    Public Class SqlDataSourceParameter
        Public Property Name As String
        Public Property DbType As DbType
        Public Property Value As Object

        Public Sub New(name As String, dbType As DbType, value As Object)
            Me.Name = name
            Me.DbType = dbType
            Me.Value = value
        End Sub
    End Class

    Public Class SqlDataSource
        ''' <summary>The name of a connection string in the application's configuration file.</summary>
        Public Property ConnectionString As String
        Public Property Name As String
        Public ReadOnly Property Parameters As New List(Of SqlDataSourceParameter)
        Public Property SelectCommand As String
        Public Property SelectCommandType As SqlDataSourceCommandType
    End Class

End Namespace
