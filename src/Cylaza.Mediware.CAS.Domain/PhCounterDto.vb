Namespace Cylaza.Mediware.CAS.Domain

    ''' <summary>
    ''' The bill numbering of one pharmacy counter (Pc_Cntrcode).
    ''' </summary>
    Public Class PhCounterDto
        ''' <summary>
        ''' Keys the phcounter upsert. GetPhCounterDetails reads this row back on its own, apart
        ''' from the joined parameter row.
        ''' </summary>
        Public Property Pc_Cntrcode As String
        ''' <summary>
        ''' Decimal properties are never Nothing, so an unset one is saved as 0 rather than null.
        ''' </summary>
        Public Property Psn_Lopno As Decimal
        Public Property Psn_Mopno As Decimal
        Public Property Pcn_Cash As Decimal
        Public Property Pcn_Cash_Mret As Decimal
        Public Property Pcn_Crdt As Decimal
        Public Property Pcn_Crdt_Mret As Decimal
        Public Property Pcn_Comp As Decimal
        Public Property Pcn_Comp_Mret As Decimal
        Public Property Pcn_Ip As Decimal
        Public Property Pcn_Ip_Mret As Decimal
        Public Property Pcc_Seperate As String
        Public Property Pcn_Forward As Decimal
        Public Property Pcn_Backward As Decimal
        Public Property Pcc_Roundall As String
    End Class

End Namespace
