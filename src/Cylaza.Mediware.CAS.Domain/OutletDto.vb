Namespace Cylaza.Mediware.CAS.Domain

    ''' <summary>
    ''' The store settings of one outlet.
    ''' </summary>
    Public Class OutletDto
        Public Property Oun_Strereqdays As Decimal
    End Class

End Namespace
