Namespace Cylaza.Mediware.CAS.Domain

    ''' <summary>
    ''' The pharmacy parameter row of one hospital (Mh_Code) and outlet (Ou_Code).
    ''' </summary>
    Public Class PharmacyParamDto
        ''' <summary>
        ''' With Ou_Code it forms the parameter row's key (ON CONFLICT mh_code, ou_code).
        ''' SavePharmacyParameter also writes it as the hospital row's ho_code, and GetParamDetails
        ''' filters on both codes.
        ''' </summary>
        Public Property Mh_Code As String
        ''' <summary>
        ''' Also keys the pharmacy row (ph_code) and the outlet row (ou_code), so one outlet code
        ''' ties three tables to this parameter row.
        ''' </summary>
        Public Property Ou_Code As String
        Public Property Phc_Ptno_Req As String
        Public Property Phc_Passreq As String
        Public Property Phc_Cashtype As String
        Public Property Phc_Phwiseadvsettlement As String
        Public Property Phc_Credittype As String
        Public Property Phc_Barcode As String
        Public Property Phc_Complitype As String
        Public Property Phc_Stockinbill As String
        Public Property Phc_Ippatenttype As String
        Public Property Phc_Bill_Pataddress As String
        Public Property Phc_Opcredittype As String
        Public Property Phc_Nameedit As String
        ''' <summary>
        ''' GetParamDetails left-joins regcode on this code. A code with no regcode row still
        ''' returns the parameter row, with the regcode columns null.
        ''' </summary>
        Public Property Phc_Creditbill_Rgcode As String
        Public Property Phn_Salesexpirygraceday As Decimal
        Public Property Phc_Validinsurance_Check As String
        Public Property Auto_Prescription As String
        Public Property Prescription_Port As String
        Public Property Psc_Prescreqfrmbill As String
        Public Property Psn_Prescriptionform As Decimal
        Public Property Prescription_Bw As Decimal
        Public Property Prescription_Fw As Decimal
        Public Property Phn_Billform As Decimal
        Public Property Psn_Back As Decimal
        Public Property Psn_Forw As Decimal
        Public Property Phc_Colorprint As String
        Public Property Psn_Totbilltocken As Decimal
        Public Property Psn_Currentblltken As Decimal
        Public Property Phc_Mretmark As String
        Public Property Phc_Received As String
        Public Property Phc_Ret_Tobilloutletonly As String
        Public Property Phc_Default_Balanceprint As String
        Public Property Phc_Mretorder As String
        Public Property Phc_Nonstockableret As String
        Public Property Phc_Catgreq_Storreq As String
        Public Property Phc_Multireq As String
        Public Property Phc_Outlet As String
        Public Property Phc_Directdeptissuemark As String
        Public Property Phc_Purrate_Deptret As String
        Public Property Psc_Reqselection As String
        Public Property Autorefresh_Penreq As String
        Public Property Phc_Storereqaliasentry As String
        Public Property Phc_Billno As String
        Public Property Psc_Bltype As String
        Public Property Psn_Lcshno As Decimal
        Public Property Psn_Mcshno As Decimal
        Public Property Psn_Lcrdno As Decimal
        Public Property Psn_Mcrdno As Decimal
        Public Property Psn_Lcmpno As Decimal
        Public Property Psn_Mcmpno As Decimal
        Public Property Psn_Linpno As Decimal
        Public Property Psn_Minpno As Decimal
        Public Property Phn_Streqno As Decimal
        Public Property Phn_Deptret As Decimal
        Public Property Psn_Issno As Decimal
        Public Property Phn_Medprod As Decimal
        Public Property Psn_Stretno As Decimal
        Public Property Phn_Coll As Decimal
        Public Property Psn_Damagno As Decimal
        Public Property Psn_Pettyno As Decimal
        Public Property Phn_Expirylimitdays As Decimal
        Public Property Psn_Cess As Decimal
        Public Property Phn_Crbilldefcopy As Decimal
        Public Property Phn_Advform As Decimal
        Public Property Phc_Footer As String
        Public Property Usc_Rights_Phwise As String
        Public Property Phc_Single_Storeret As String
        Public Property Phc_Hideexpsupp As String
        Public Property Phc_List_Reordlvlitem As String
        Public Property Psc_Print As String
        Public Property Phc_Sep_Cashcollection As String
        ''' <summary>
        ''' InsPrintneeded, CreditBillForRegPat and StickerPrint are written to
        ''' phc_insseparatebillprint, phc_blockcreditnonregpat and phc_stickerprint through
        ''' PharmacyDAL's ColumnNames map. Every other property here is written to the column of its
        ''' own name.
        ''' </summary>
        Public Property InsPrintneeded As String
        Public Property CreditBillForRegPat As String
        Public Property StickerPrint As String
        ''' <summary>
        ''' This is the one nullable property. Nothing is boxed as Nothing, and SaveRows turns that
        ''' into DBNull, so the column is stored as null.
        ''' </summary>
        Public Property Phd_Cutoffdt As Date?
        Public Property Phc_Qmanagtoken As String
        ''' <summary>
        ''' Decimal properties default to 0, so an untouched one is saved as 0, never as null.
        ''' </summary>
        Public Property Pcn_Creditdecround As Decimal
    End Class

End Namespace
