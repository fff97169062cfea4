Imports System.Configuration
Imports Mono.Data.Sqlite

Namespace Passwordstate

    ' The connection to the database named "Database" in web.config, and parameterized commands on it.
    ' Values are bound in order to the ? placeholders of the SQL.
    Public Class Database

        ''' <summary>
        ''' Each call opens its own connection from the "Database" connection string, and Query and
        ''' Execute dispose it with Using, so no connection outlives a single call.
        ''' </summary>
        Private Shared Function OpenConnection() As SqliteConnection
            Dim connection As New SqliteConnection(ConfigurationManager.ConnectionStrings("Database").ConnectionString)
            connection.Open()
            Return connection
        End Function

        ''' <summary>
        ''' All rows are loaded into a new DataTable before the connection closes, so the table
        ''' stays usable after return. A statement that matches nothing gives an empty table that
        ''' still has the result's columns.
        ''' </summary>
        Public Shared Function Query(sql As String, ParamArray values() As Object) As DataTable
            Dim dt As New DataTable
            Using connection As SqliteConnection = OpenConnection(), command As SqliteCommand = CreateCommand(connection, sql, values)
                Using reader As SqliteDataReader = command.ExecuteReader()
                    dt.Load(reader)
                End Using
            End Using
            Return dt
        End Function

        ''' <summary>
        ''' Runs statements that return no rows. The rows-affected count from ExecuteNonQuery is
        ''' dropped, so a DELETE or UPDATE that matches nothing ends without notice.
        ''' </summary>
        Public Shared Sub Execute(sql As String, ParamArray values() As Object)
            Using connection As SqliteConnection = OpenConnection(), command As SqliteCommand = CreateCommand(connection, sql, values)
                command.ExecuteNonQuery()
            End Using
        End Sub

        Private Shared Function CreateCommand(connection As SqliteConnection, sql As String, values() As Object) As SqliteCommand
            Dim command As SqliteCommand = connection.CreateCommand()
            command.CommandText = sql
            ' The parameters have no names, so values must match the ? marks in number as well as
            ' in order.
            For Each value As Object In values
                command.Parameters.Add(New SqliteParameter() With {.Value = value})
            Next
            Return command
        End Function

    End Class

End Namespace
