' Stand-in for SQL Server, which can't be had here: an Entity Framework 4 provider that runs on PostgreSQL
' through Npgsql. It writes no SQL: it takes the T-SQL of the real SqlProviderServices and rewrites only
' what the site's statements need ([x] -> "x", SELECT TOP (n) ... -> ... LIMIT n).
Imports System.Data.Common
Imports System.Data.Common.CommandTrees
Imports System.Data.SqlClient
Imports System.Reflection
Imports System.Text.RegularExpressions
Imports Npgsql

Public NotInheritable Class PgSqlFactory
    Inherits DbProviderFactory
    Implements IServiceProvider

    Public Shared ReadOnly Instance As New PgSqlFactory

    ' Mono's System.Data.Entity ships without its schemas and the SqlClient provider manifest;
    ' EntityFramework 6.1.3 in bin/ carries them under the same names.
    Shared Sub New()
        AddHandler AppDomain.CurrentDomain.ResourceResolve,
            Function(sender, args)
                For Each name In {"EntityFramework", "EntityFramework.SqlServer"}
                    Dim holder = Assembly.Load(name)
                    If holder.GetManifestResourceNames().Contains(args.Name) Then Return holder
                Next
                Return Nothing
            End Function
    End Sub

    Public Overrides Function CreateConnection() As DbConnection
        Return New NpgsqlConnection()
    End Function

    Public Function GetService(serviceType As Type) As Object Implements IServiceProvider.GetService
        Return If(serviceType Is GetType(DbProviderServices), PgSqlProviderServices.Instance, Nothing)
    End Function
End Class

Public NotInheritable Class PgSqlProviderServices
    Inherits DbProviderServices

    Friend Shared ReadOnly Instance As New PgSqlProviderServices
    Private Shared ReadOnly SqlServer As DbProviderServices = GetProviderServices(New SqlConnection())

    Protected Overrides Function GetDbProviderManifestToken(connection As DbConnection) As String
        Return "2008"
    End Function

    Protected Overrides Function GetDbProviderManifest(manifestToken As String) As DbProviderManifest
        Return SqlServer.GetProviderManifest(manifestToken)
    End Function

    Protected Overrides Function CreateDbCommandDefinition(providerManifest As DbProviderManifest, commandTree As DbCommandTree) As DbCommandDefinition
        Dim tsql = SqlServer.CreateCommandDefinition(providerManifest, commandTree).CreateCommand()
        Dim text = Regex.Replace(tsql.CommandText, "\[([^\]]*)\]", """$1""")
        text = Regex.Replace(text, "^(\s*SELECT)\s+TOP \((\d+)\)(.*)$", "$1$3 LIMIT $2", RegexOptions.Singleline)
        Dim command As New NpgsqlCommand(text)
        For Each p As DbParameter In tsql.Parameters
            command.Parameters.Add(New NpgsqlParameter(p.ParameterName, p.DbType) With {.Value = p.Value})
        Next
        Return CreateCommandDefinition(command)
    End Function
End Class
