Imports Cylaza.Mediware.CAS.Domain
Imports Cylaza.Mediware.CAS.SqlDataLayer

Namespace Cylaza.Mediware.CAS.Core

    ''' <summary>
    ''' Turns the rows that HospitalDAL reads into HospitalDto objects. It adds no filter of its
    ''' own, because HospitalDAL ignores the criteria and returns every hospital ordered by ho_code.
    ''' </summary>
    Public Class HospitalBLL

        ''' <summary>
        ''' The hospitals that the criteria select, in code order.
        ''' </summary>
        Public Function Retrieve(ByVal cri As Criteria) As List(Of HospitalDto)
            ' An empty hospital table gives an empty list, not Nothing.
            Dim hospitals As New List(Of HospitalDto)
            For Each row As DataRow In New HospitalDAL().Retrieve(cri).Rows
                ' hon_decimal is assigned straight to the Decimal property, so a DBNull there
                ' throws. The Hoc_ columns go through ToString, so a DBNull becomes an empty
                ' string.
                hospitals.Add(New HospitalDto With {
                    .HospitalDecimal = row("hon_decimal"),
                    .Hoc_Genericvalidation = row("hoc_genericvalidation").ToString(),
                    .Hoc_Pattype_Wise_Bill = row("hoc_pattype_wise_bill").ToString(),
                    .Hoc_Webemr = row("hoc_webemr").ToString(),
                    .Hoc_Phrateupdate_All = row("hoc_phrateupdate_all").ToString(),
                    .Hoc_Cinnumber = row("hoc_cinnumber").ToString(),
                    .Hoc_Nonptdefault_Ptcode = row("hoc_nonptdefault_ptcode").ToString(),
                    .Hoc_Erxurl = row("hoc_erxurl").ToString(),
                    .Hoc_Listallphlabbills = row("hoc_listallphlabbills").ToString(),
                    .Hoc_Printlonglogo = row("hoc_printlonglogo").ToString()})
            Next
            Return hospitals
        End Function

    End Class

End Namespace
