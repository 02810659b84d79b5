Imports Cylaza.Mediware.CAS.Domain

Namespace Cylaza.Mediware.CAS.SqlDataLayer

    ''' <summary>
    ''' The SQL of the hospital table.
    ''' </summary>
    Public Class HospitalDAL

        ''' <summary>
        ''' Every hospital, in code order. The criteria hold no filter.
        ''' </summary>
        Public Function Retrieve(ByVal cri As Criteria) As DataTable
            Return New SqlHelper().GetDataTable("SELECT * FROM hospital ORDER BY ho_code")
        End Function

    End Class

End Namespace
