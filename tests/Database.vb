Imports System.IO
Imports Xunit
Imports Cylaza.Mediware.CAS.SqlDataLayer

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
        Call New SqlHelper().GetDataTable(sql)
    End Sub

    Public Function Scalar(ByVal sql As String) As String
        Return New SqlHelper().GetDataTable(sql).Rows(0)(0).ToString()
    End Function

End Module
