Imports System.IO
Imports Xunit
Imports Cylaza.Mediware.CAS.Core
Imports Cylaza.Mediware.CAS.Domain

''' <summary>
''' Round-trip tests of PharmacyBLL against the database reset from schema.sql. Each test fills the
''' six DTOs, saves them, and reads them back through GetParamDetails and GetPhCounterDetails.
''' </summary>
Public Class PharmacyBLLTests

    ' The DTO properties that LoadParameterDetails reads under another name.
    Private Shared ReadOnly LoadNames As New Dictionary(Of String, String) From {
        {"gstBasedOn", "MHC_TAXONNET"}, {"gstforIp", "MHC_PHTAXCALCINPATIENTMODE"}, {"tinNumber", "MHC_GSTIN"},
        {"InsPrintneeded", "phc_insseparatebillprint"}, {"CreditBillForRegPat", "PHC_BLOCKCREDITNONREGPAT"},
        {"StickerPrint", "PHC_STICKERPRINT"}}

    Private ReadOnly _bll As New PharmacyBLL
    ''' <summary>
    ''' H01, PH1 and C1 are the codes the tests read back. These keys are set here, so the
    ''' constructor's loop leaves them alone.
    ''' </summary>
    Private ReadOnly _param As New PharmacyParamDto With {.Mh_Code = "H01", .Ou_Code = "PH1"}
    Private ReadOnly _multiHosp As New MultiHospitalDto With {.MH_Code = "H01"}
    Private ReadOnly _hosp As New HospitalDto
    Private ReadOnly _pharm As New PharmDto
    Private ReadOnly _outlet As New OutletDto
    Private ReadOnly _counter As New PhCounterDto With {.Pc_Cntrcode = "C1"}

    Public Sub New()
        ' xUnit builds a new instance for each test, so every test starts from the schema's seed
        ' rows and fresh DTOs.
        Database.Reset()
        ' Every other property gets a value of its own: a letter, a whole number or a date.
        Dim index As Integer = 0
        For Each dto As Object In Dtos()
            For Each prop In dto.GetType().GetProperties()
                ' The index runs across all six DTOs, keys included. The fifth property overall
                ' gets "F" if it is a String and 5 if it is a Decimal. Letters repeat every 26
                ' properties, but Decimal values never repeat.
                index += 1
                If prop.PropertyType Is GetType(String) AndAlso prop.GetValue(dto, Nothing) Is Nothing Then
                    prop.SetValue(dto, Chr(65 + index Mod 26).ToString(), Nothing)
                ElseIf prop.PropertyType Is GetType(Decimal) AndAlso prop.Name <> "HospitalDecimal" Then
                    ' As the page makes it, from the text of a box.
                    prop.SetValue(dto, CDec(Val(CStr(index))), Nothing)
                End If
            Next
        Next
        ' Replaces the generated letter with a value that is checked by name after the save.
        _pharm.Phc_Listinindent = "S"
        ' The loop sets only String and Decimal properties, so the nullable date gets its value
        ' here.
        _param.Phd_Cutoffdt = #8/15/2026#
    End Sub

    Private Function Dtos() As Object()
        Return {_param, _multiHosp, _hosp, _pharm, _outlet, _counter}
    End Function

    <Fact>
    Public Sub SaveGivesEveryValueBackUnderTheNameThatTheLoadReads()
        Assert.True(_bll.SavePharmacyParameter(_param, _multiHosp, _hosp, _pharm, _outlet, _counter))

        Dim paramRow As DataRow = _bll.GetParamDetails("H01", "PH1").Rows(0)
        Dim counterRow As DataRow = _bll.GetPhCounterDetails("C1").Rows(0)
        For Each dto As Object In Dtos()
            ' The counter's values live only in phcounter. All other DTOs come back through the
            ' parameter row joined with hospital, multihospital, pharmacy and outlet.
            Dim row As DataRow = If(dto Is _counter, counterRow, paramRow)
            For Each prop In dto.GetType().GetProperties()
                If prop.Name = "HospitalDecimal" Then Continue For
                ' Some load names differ only in case, for example MHC_TAXONNET for mhc_taxonnet.
                ' DataRow lookups by name ignore case when the name is unambiguous.
                Dim name As String = If(LoadNames.ContainsKey(prop.Name), LoadNames(prop.Name), prop.Name)
                Dim expected As Object = prop.GetValue(dto, Nothing)
                ' Dates are compared as values, since their text depends on the culture.
                If TypeOf expected Is Date Then
                    Assert.Equal(expected, row(name))
                Else
                    ' A list's value must read back as the same text: 12, not 12.00.
                    Assert.True(expected.ToString() = row(name).ToString(), name & ": " & expected.ToString() & " <> " & row(name).ToString())
                End If
            Next
        Next
        Assert.Equal("S", paramRow("Phc_Listinindent"))
        ' The seeded hon_decimal of 3 is unchanged by the save.
        Assert.Equal(3, Convert.ToInt32(New HospitalBLL().Retrieve(New Criteria)(0).HospitalDecimal))
    End Sub

    <Fact>
    Public Sub SaveInsertsTheParameterAndCounterRowsWhereNoneExists()
        ' Emptying both tables makes both upserts take the INSERT branch.
        Database.Execute("DELETE FROM pharmacy_param; DELETE FROM phcounter")
        ' Nothing here must come back as a null column.
        _param.Phd_Cutoffdt = Nothing

        Assert.True(_bll.SavePharmacyParameter(_param, _multiHosp, _hosp, _pharm, _outlet, _counter))

        Dim paramRow As DataRow = _bll.GetParamDetails("H01", "PH1").Rows(0)
        Assert.IsType(Of DBNull)(paramRow("Phd_Cutoffdt"))
        Assert.Equal(_param.Phn_Billform.ToString(), paramRow("Phn_Billform").ToString())
        Assert.Equal(_counter.Pcn_Cash.ToString(), _bll.GetPhCounterDetails("C1").Rows(0)("Pcn_Cash").ToString())
    End Sub

    <Fact>
    Public Sub FailedSaveReturnsFalseWritesNothingAndLogsTheException()
        Dim logFile As String = New AppSettings().LogFile
        ' Deleting the log first means the Contains check sees only this run's entry.
        File.Delete(logFile)
        ' The parameter row is written last, and a flag of three letters does not fit its column.
        _param.Phc_Ptno_Req = "YES"

        ' The five rows before the parameter row are written by earlier statements of the same
        ' transaction.
        Assert.False(_bll.SavePharmacyParameter(_param, _multiHosp, _hosp, _pharm, _outlet, _counter))

        ' The seeded values of the hospital, counter and parameter rows survive, showing the
        ' earlier writes were rolled back.
        Assert.Equal("Y", Database.Scalar("SELECT hoc_genericvalidation FROM hospital"))
        Assert.Equal("120", Database.Scalar("SELECT psn_lopno FROM phcounter"))
        Assert.Equal("Y", Database.Scalar("SELECT phc_ptno_req FROM pharmacy_param"))
        Assert.Contains("SavePharmacyParameter", File.ReadAllText(logFile))
    End Sub

    <Fact>
    Public Sub ListsAndHospitalsGiveTheSeededRows()
        Dim types As DataTable = _bll.GetPattypeNameAndCode()
        ' The three seeded patient types, in pt_code order.
        Assert.Equal({"GEN", "INS", "STF"}, types.Rows.Cast(Of DataRow).Select(Function(row) row("Pt_Code").ToString()))
        Assert.Equal("General", types.Rows(0)("Ptc_Desc"))

        Dim hospitals As List(Of HospitalDto) = New HospitalBLL().Retrieve(New Criteria)
        ' The seed holds one hospital, and its Hoc_Nonptdefault_Ptcode names a seeded patient
        ' type.
        Assert.Single(hospitals)
        Assert.Equal(3, Convert.ToInt32(hospitals(0).HospitalDecimal))
        Assert.Equal("GEN", hospitals(0).Hoc_Nonptdefault_Ptcode)
    End Sub

End Class
