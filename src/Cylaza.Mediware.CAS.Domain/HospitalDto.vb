Namespace Cylaza.Mediware.CAS.Domain

    ''' <summary>
    ''' A hospital: its decimal count and its Hoc_ settings.
    ''' </summary>
    Public Class HospitalDto
        ''' <summary>
        ''' Filled from hon_decimal by HospitalBLL.Retrieve. PharmacyDAL removes it before saving,
        ''' so a save never changes the stored value.
        ''' </summary>
        Public Property HospitalDecimal As Decimal
        ''' <summary>
        ''' Each Hoc_ property is saved to the hospital column of its own name.
        ''' </summary>
        Public Property Hoc_Genericvalidation As String
        Public Property Hoc_Pattype_Wise_Bill As String
        Public Property Hoc_Webemr As String
        Public Property Hoc_Phrateupdate_All As String
        Public Property Hoc_Cinnumber As String
        Public Property Hoc_Nonptdefault_Ptcode As String
        Public Property Hoc_Erxurl As String
        Public Property Hoc_Listallphlabbills As String
        Public Property Hoc_Printlonglogo As String
    End Class

End Namespace
