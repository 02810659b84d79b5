Imports Npgsql
Imports Cylaza.Mediware.CAS.Domain

Namespace Cylaza.Mediware.CAS.SqlDataLayer

    ''' <summary>
    ''' The SQL of the pharmacy parameter page.
    ''' </summary>
    Public Class PharmacyDAL

        ''' <summary>
        ''' The DTO properties whose columns are named otherwise; every other property is saved to the
        ''' column of its own name.
        ''' </summary>
        Private Shared ReadOnly ColumnNames As New Dictionary(Of String, String) From {
            {"gstBasedOn", "mhc_taxonnet"}, {"gstforIp", "mhc_phtaxcalcinpatientmode"}, {"tinNumber", "mhc_gstin"},
            {"InsPrintneeded", "phc_insseparatebillprint"}, {"CreditBillForRegPat", "phc_blockcreditnonregpat"},
            {"StickerPrint", "phc_stickerprint"}}

        Private ReadOnly _helper As New SqlHelper

        Public Function GetPattypeNameAndCode() As DataTable
            Return _helper.GetDataTable("SELECT pt_code, ptc_desc FROM pattype ORDER BY pt_code")
        End Function

        ''' <summary>
        ''' The parameter row of the hospital and outlet, joined with the hospital, multi-hospital,
        ''' pharmacy and outlet rows and the credit-bill code that it names.
        ''' </summary>
        Public Function GetParamDetails(ByVal hoCode As String, ByVal ouCode As String) As DataTable
            Return _helper.GetDataTable("SELECT p.*, h.*, m.*, ph.*, o.*, r.* FROM pharmacy_param p " &
                "LEFT JOIN hospital h ON h.ho_code = p.mh_code " &
                "LEFT JOIN multihospital m ON m.mh_code = p.mh_code " &
                "LEFT JOIN pharmacy ph ON ph.ph_code = p.ou_code " &
                "LEFT JOIN outlet o ON o.ou_code = p.ou_code " &
                "LEFT JOIN regcode r ON r.rg_code = p.phc_creditbill_rgcode " &
                "WHERE p.mh_code = @hoCode AND p.ou_code = @ouCode",
                New NpgsqlParameter("hoCode", hoCode), New NpgsqlParameter("ouCode", ouCode))
        End Function

        Public Function GetPhCounterDetails(ByVal counter As String) As DataTable
            Return _helper.GetDataTable("SELECT * FROM phcounter WHERE pc_cntrcode = @counter", New NpgsqlParameter("counter", counter))
        End Function

        ''' <summary>
        ''' Writes the six rows in one transaction. The hospital row is keyed by the parameter's
        ''' hospital, and the pharmacy and outlet rows by its outlet.
        ''' </summary>
        Public Sub SavePharmacyParameter(ByVal param As PharmacyParamDto, ByVal multiHosp As MultiHospitalDto, ByVal hosp As HospitalDto,
                                         ByVal pharm As PharmDto, ByVal outlet As OutletDto, ByVal counter As PhCounterDto)
            Dim hospital As Dictionary(Of String, Object) = Columns(hosp)
            ' The decimal count is read by Retrieve; the page does not edit it.
            hospital.Remove("HospitalDecimal")
            hospital("ho_code") = param.Mh_Code
            Dim pharmacy As Dictionary(Of String, Object) = Columns(pharm)
            pharmacy("ph_code") = param.Ou_Code
            Dim outletRow As Dictionary(Of String, Object) = Columns(outlet)
            outletRow("ou_code") = param.Ou_Code
            _helper.SaveRows({("hospital", "ho_code", hospital), ("multihospital", "mh_code", Columns(multiHosp)),
                              ("pharmacy", "ph_code", pharmacy), ("outlet", "ou_code", outletRow),
                              ("phcounter", "pc_cntrcode", Columns(counter)), ("pharmacy_param", "mh_code, ou_code", Columns(param))})
        End Sub

        Private Shared Function Columns(ByVal dto As Object) As Dictionary(Of String, Object)
            Dim values As New Dictionary(Of String, Object)
            For Each prop In dto.GetType().GetProperties()
                values(If(ColumnNames.ContainsKey(prop.Name), ColumnNames(prop.Name), prop.Name)) = prop.GetValue(dto, Nothing)
            Next
            Return values
        End Function

    End Class

End Namespace
