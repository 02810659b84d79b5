Imports Npgsql
Imports Cylaza.Mediware.CAS.Core

Namespace Cylaza.Mediware.CAS.SqlDataLayer

    ''' <summary>
    ''' The connection to the billing database, whose connection string the site's settings hold.
    ''' </summary>
    Public Class SqlHelper

        Private Function Open() As NpgsqlConnection
            Dim connection As New NpgsqlConnection(New AppSettings().ConnectionString)
            connection.Open()
            Return connection
        End Function

        ''' <summary>
        ''' Runs one query and returns every row it gives.
        ''' </summary>
        Public Function GetDataTable(ByVal sql As String, ByVal ParamArray parameters As NpgsqlParameter()) As DataTable
            Dim table As New DataTable
            Using connection As NpgsqlConnection = Open(), command As New NpgsqlCommand(sql, connection)
                command.Parameters.AddRange(parameters)
                Using adapter As New NpgsqlDataAdapter(command)
                    adapter.Fill(table)
                End Using
            End Using
            Return table
        End Function

        ''' <summary>
        ''' Writes each row into its table in one transaction: the row whose key columns match is
        ''' updated, and a row that is missing is inserted. Any failure rolls back every row.
        ''' </summary>
        Public Sub SaveRows(ByVal rows As (Table As String, Keys As String, Values As Dictionary(Of String, Object))())
            Using connection As NpgsqlConnection = Open(), transaction As NpgsqlTransaction = connection.BeginTransaction()
                For Each row In rows
                    Dim columns As String = String.Join(", ", row.Values.Keys)
                    Dim values As String = String.Join(", ", row.Values.Keys.Select(Function(column) "@" & column))
                    Dim updates As String = String.Join(", ", row.Values.Keys.Select(Function(column) column & " = EXCLUDED." & column))
                    Dim sql As String = "INSERT INTO " & row.Table & " (" & columns & ") VALUES (" & values & ") " &
                        "ON CONFLICT (" & row.Keys & ") DO UPDATE SET " & updates
                    Using command As New NpgsqlCommand(sql, connection, transaction)
                        For Each value In row.Values
                            command.Parameters.AddWithValue(value.Key, If(value.Value, DBNull.Value))
                        Next
                        command.ExecuteNonQuery()
                    End Using
                Next
                transaction.Commit()
            End Using
        End Sub

    End Class

End Namespace
