Imports System.Data.Common
Imports Npgsql

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>The test database on this machine's PostgreSQL, made anew from the schema for each test.</summary>
Module TestDatabase
    Public Const ConnectionString As String = "Host=localhost;Database=shopaid_test;Username=shopaid;Password=shopaid"

    ''' <summary>An open connection to the database, made anew from schema.sql and filled by the SQL files and statements given.</summary>
    Public Function Reset(ByVal ParamArray Fill() As String) As DbConnection
        Dim Con As New NpgsqlConnection(ConnectionString)
        Con.Open()
        Dim Cmd As DbCommand = Con.CreateCommand()
        Cmd.CommandText = "DROP SCHEMA public CASCADE; CREATE SCHEMA public;" & ReadFile("schema.sql") & String.Join(";", Fill)
        Cmd.ExecuteNonQuery()
        Return Con
    End Function

    Public Function ReadFile(ByVal Name As String) As String
        Return File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, Name))
    End Function
End Module
