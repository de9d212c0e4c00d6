' A stand-in for the report engine's SQL data source: it runs its command for real through ADO.NET.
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

        ''' <summary>Runs SelectCommand, its parameters' values taken from the report.</summary>
        Public Function GetData(report As Report) As DataTable
            ' The engine's SqlDataSource also accepts a literal connection string with a provider
            ' name, but this stub only looks up a named configuration entry, so an unknown name
            ' leaves setting as Nothing and the next line fails.
            Dim setting As ConnectionStringSettings = ConfigurationManager.ConnectionStrings(ConnectionString)
            Dim factory As DbProviderFactory = DbProviderFactories.GetFactory(setting.ProviderName)
            Using connection As DbConnection = factory.CreateConnection(), command As DbCommand = connection.CreateCommand()
                connection.ConnectionString = setting.ConnectionString
                command.CommandText = SelectCommand
                command.CommandType = If(SelectCommandType = SqlDataSourceCommandType.StoredProcedure, CommandType.StoredProcedure, CommandType.Text)
                For Each parameter As SqlDataSourceParameter In Parameters
                    Dim dbParameter As DbParameter = command.CreateParameter()
                    dbParameter.ParameterName = parameter.Name
                    dbParameter.DbType = parameter.DbType
                    dbParameter.Value = If(Expression.Evaluate(parameter.Value, report, Nothing), DBNull.Value)
                    command.Parameters.Add(dbParameter)
                Next
                connection.Open()
                Dim table As New DataTable()
                Using reader As DbDataReader = command.ExecuteReader()
                    table.Load(reader)
                End Using
                Return table
            End Using
        End Function
    End Class

End Namespace
