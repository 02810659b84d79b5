Namespace Cylaza.Mediware.CAS.Domain

    ''' <summary>
    ''' The pharmacy settings of one outlet.
    ''' </summary>
    Public Class PharmDto
        ''' <summary>
        ''' Every property goes to the pharmacy column of its own name. The row is keyed by ph_code,
        ''' which PharmacyDAL sets to the parameter's Ou_Code, so this DTO carries no key of its
        ''' own.
        ''' </summary>
        Public Property Phc_Rndtype As String
        Public Property Phn_Round As Decimal
        Public Property Phc_Acceptdiscountcategory As String
        Public Property Phc_Acceptauthority As String
        Public Property Phc_Batchselect As String
        Public Property Phc_Samepttypebill As String
        Public Property Phc_Preprint As String
        Public Property Phn_Mretnlimitdays As Decimal
        Public Property Phc_Listinindent As String
        Public Property phc_add4 As String
    End Class

End Namespace
