Namespace Cylaza.Mediware.CAS.Domain

    ''' <summary>
    ''' The multi-hospital settings of one hospital (MH_Code).
    ''' </summary>
    Public Class MultiHospitalDto
        Public Property Mhc_Nonptaddreq_Bill As String
        Public Property Mhc_Creditbillvalidation As String
        Public Property Mhc_Stockadj_Physicalqty As String
        ''' <summary>
        ''' Keys the multihospital upsert. It is not taken from PharmacyParamDto.Mh_Code, yet
        ''' GetParamDetails joins on that code, so both must name the same hospital.
        ''' </summary>
        Public Property MH_Code As String
        Public Property MHC_IPMRPCALCBASEDON As String
        ''' <summary>
        ''' gstBasedOn, gstforIp and tinNumber are saved to mhc_taxonnet, mhc_phtaxcalcinpatientmode
        ''' and mhc_gstin through PharmacyDAL's ColumnNames map.
        ''' </summary>
        Public Property gstBasedOn As String
        Public Property gstforIp As String
        Public Property tinNumber As String
        Public Property MHC_ALLOWPROFITRLESSPRATE As String
    End Class

End Namespace
