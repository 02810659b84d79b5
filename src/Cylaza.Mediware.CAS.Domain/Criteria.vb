Namespace Cylaza.Mediware.CAS.Domain

    ''' <summary>
    ''' The filter of a Retrieve call. Empty, it selects every row.
    ''' </summary>
    Public Class Criteria
    End Class

End Namespace
