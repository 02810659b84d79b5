Imports System.IO
Imports Npgsql
Imports Xunit
Imports Cylaza.Mediware.CAS.Core

' The tests share one database, so they run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Test helper: the billing database that the site and the data layer use, loaded anew from
''' db/schema.sql before each test.
''' </summary>
Public Module Database

    Public Sub Reset()
        Execute(File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "schema.sql")))
    End Sub

    Public Sub Execute(ByVal sql As String)
        Using connection As New NpgsqlConnection(New AppSettings().ConnectionString), command As New NpgsqlCommand(sql, connection)
            connection.Open()
            command.ExecuteNonQuery()
        End Using
    End Sub

    Public Function Scalar(ByVal sql As String) As String
        Using connection As New NpgsqlConnection(New AppSettings().ConnectionString), command As New NpgsqlCommand(sql, connection)
            connection.Open()
            Return command.ExecuteScalar().ToString()
        End Using
    End Function

End Module
