Imports System.IO
Imports Xunit

''' <summary>
''' The page's jobs through the running site (./run.sh test starts it).
''' </summary>
Public Class SiteTests
    ''' <summary>
    ''' Climbs four folders up from the test binaries to the running site's error log, which the log
    ''' test reads only from the length it had before the test began.
    ''' </summary>
    Private Shared ReadOnly SiteLog As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../../../src/Pages/App_Data/error.log")
    ''' <summary>
    ''' xUnit builds a new class instance for each Fact, so each test gets its own Browser.
    ''' </summary>
    Private ReadOnly _browser As New Browser

    ''' <summary>
    ''' Because of that per-test construction, the reset runs before every Fact and restores the
    ''' seeded rows whose values the assertions below expect.
    ''' </summary>
    Public Sub New()
        Database.Reset()
    End Sub

    <Fact>
    Public Sub OpenShowsTheDatabaseValues()
        _browser.Open()

        ' These values come straight from the reset data, so changing the seed means changing
        ' these expectations.
        Assert.True(_browser.Checked("chkPhc_Ptno_Req"))
        Assert.False(_browser.Checked("chkPhc_Passreq"))
        Assert.True(_browser.Checked("chkPhc_Listinindent"))
        Assert.True(_browser.Checked("chkGSTNet"))
        Assert.True(_browser.Checked("chkInsPrint"))
        Assert.True(_browser.Checked("chkStickerPrint"))
        Assert.Equal("32AABCM1234F1Z5", _browser.Fields("txtTinNum"))
        Assert.Equal("Room 12", _browser.Fields("txtphRoom"))
        Assert.Equal("7", _browser.Fields("txtOun_Strereqdays"))
        ' The page shows the cut-off date as day/month/year, while the table holds it as
        ' 2026-03-31, as the failed-save test confirms.
        Assert.Equal("31/03/2026", _browser.Fields("txtPhd_Cutoffdt"))
        Assert.Equal("1500", _browser.Fields("txtPcn_Cash"))
        Assert.Equal("3", _browser.Fields("hidDecimal"))
        Assert.Equal("Credit", _browser.Fields("txtPhc_Creditbill_Rgcode"))
        Assert.Equal("CR1", _browser.Fields("hidRgCode"))
        Assert.Equal("Thank you. Get well soon.", _browser.Fields("txtPhc_Footer"))
        Assert.Equal("99", _browser.Fields("ddlPhn_Billform"))
        Assert.Equal("B", _browser.Fields("ddlPhc_Mretorder"))
        Assert.Equal("C", _browser.Fields("ddlPcc_Seperate"))
        Assert.Equal("GEN", _browser.Fields("ddlHoc_Nonptdefault_Ptcode"))
        ' The raw HTML checks cover what Fields cannot read: a dropdown option's text, an injected
        ' script that colours the credit field, and the colour-print box, which is absent while
        ' the bill form is 99.
        Assert.Contains("<option value=""STF"">Staff</option>", _browser.Html)
        Assert.Contains("$('#txtPhc_Creditbill_Rgcode').css({ 'background': 'rgb(255,200,0)' });", _browser.Html)
        Assert.DoesNotContain("chkPhc_Colorprint", _browser.Html)
        Assert.Contains("DisableControl();", _browser.Html)
    End Sub

    <Fact>
    Public Sub OpenWithNoParameterRowWarns()
        ' With the parameter row gone, the page is expected to warn and leave controls at their
        ' empty defaults instead of failing.
        Database.Execute("DELETE FROM pharmacy_param")

        _browser.Open()

        Assert.Contains("ShowError('Warning','No Data Found');", _browser.Html)
        Assert.False(_browser.Checked("chkPhc_Ptno_Req"))
        Assert.Equal("", _browser.Fields("txtphRoom"))
    End Sub

    <Fact>
    Public Sub OpenWithAColumnMissingShowsAnErrorAndBlocksTheSave()
        ' Dropping a column the page reads makes loading fail, and the save button must then be
        ' rendered with disabled="disabled".
        Database.Execute("ALTER TABLE pharmacy DROP COLUMN phc_add4")

        _browser.Open()

        Assert.Contains("ShowError('Error','Parameter cannot be loaded');", _browser.Html)
        Assert.Matches("<input [^>]*name=""btnSave""[^>]*disabled=""disabled""", _browser.Html)
    End Sub

    <Fact>
    Public Sub SaveWritesEveryTableAndShowsOnTheNextOpen()
        _browser.Open()
        _browser.Check("chkPhc_Passreq", True)
        _browser.Fields("txtPhd_Cutoffdt") = "15/08/2026"
        _browser.Check("chkGSTIP", True)
        _browser.Fields("txtTinNum") = "29AAACR5055K1Z7"
        _browser.Check("chkHoc_Webemr", True)
        _browser.Fields("ddlHoc_Nonptdefault_Ptcode") = "STF"
        _browser.Check("chkPhc_Listinindent", False)
        _browser.Fields("txtphRoom") = "Room 7"
        _browser.Fields("txtOun_Strereqdays") = "9"
        _browser.Fields("txtPcn_Cash") = "1750"
        _browser.Fields("ddlPrescription_Port") = "usb002"

        _browser.Post("btnSave")

        Assert.Contains("ShowError('Info','Parameter saved successfully');", _browser.Html)
        ' Each query joins several columns with '|' so a single scalar checks one table; the date
        ' typed as 15/08/2026 is expected stored as 2026-08-15.
        Assert.Equal("Y|2026-08-15|usb002", Database.Scalar("SELECT phc_passreq || '|' || phd_cutoffdt || '|' || prescription_port FROM pharmacy_param"))
        Assert.Equal("Y|29AAACR5055K1Z7", Database.Scalar("SELECT mhc_phtaxcalcinpatientmode || '|' || mhc_gstin FROM multihospital"))
        Assert.Equal("Y|STF", Database.Scalar("SELECT hoc_webemr || '|' || hoc_nonptdefault_ptcode FROM hospital"))
        Assert.Equal("N|Room 7", Database.Scalar("SELECT phc_listinindent || '|' || phc_add4 FROM pharmacy"))
        Assert.Equal("9", Database.Scalar("SELECT oun_strereqdays FROM outlet"))
        Assert.Equal("1750", Database.Scalar("SELECT pcn_cash FROM phcounter"))

        ' A second Browser opens the page again, so the values it shows are read back from the
        ' saved rows.
        Dim again As New Browser
        again.Open()
        Assert.True(again.Checked("chkPhc_Passreq"))
        Assert.Equal("15/08/2026", again.Fields("txtPhd_Cutoffdt"))
        Assert.True(again.Checked("chkGSTIP"))
        Assert.True(again.Checked("chkHoc_Webemr"))
        Assert.Equal("STF", again.Fields("ddlHoc_Nonptdefault_Ptcode"))
        Assert.False(again.Checked("chkPhc_Listinindent"))
        Assert.Equal("Room 7", again.Fields("txtphRoom"))
        Assert.Equal("1750", again.Fields("txtPcn_Cash"))
        Assert.Equal("usb002", again.Fields("ddlPrescription_Port"))
    End Sub

    <Fact>
    Public Sub SaveWithACutOffDateInAnotherPatternWritesNothingAndLogs()
        ' The log's length before the test is recorded, or 0 when the file does not yet exist, so
        ' only text appended by this save is searched.
        Dim logLength As Long = If(File.Exists(SiteLog), New FileInfo(SiteLog).Length, 0)
        _browser.Open()
        _browser.Check("chkPhc_Passreq", True)
        _browser.Fields("txtPhd_Cutoffdt") = "2026-08-15"

        _browser.Post("btnSave")

        Assert.Contains("ShowError('Error','Parameter cannot be saved');", _browser.Html)
        ' coalesce turns a null flag into 'N'; an unchanged 'N|2026-03-31' shows the rejected
        ' year-first date left the row unwritten even though the flag was ticked.
        Assert.Equal("N|2026-03-31", Database.Scalar("SELECT coalesce(phc_passreq, 'N') || '|' || phd_cutoffdt FROM pharmacy_param"))
        Dim log As String = File.ReadAllText(SiteLog).Substring(CInt(logLength))
        Assert.Contains("Method : btnSave_Click", log)
        Assert.Contains("FormatException", log)
    End Sub

    <Fact>
    Public Sub BillFormShowsColorPrintFor97Only()
        _browser.Open()
        _browser.Fields("ddlPhn_Billform") = "97"
        ' Posting the dropdown re-renders the page, which adds the colour-print box for 97 and
        ' removes it again for 1.
        _browser.Post("ddlPhn_Billform")
        Assert.Contains("id=""chkPhc_Colorprint""", _browser.Html)

        _browser.Fields("ddlPhn_Billform") = "1"
        _browser.Post("ddlPhn_Billform")
        Assert.DoesNotContain("chkPhc_Colorprint", _browser.Html)
    End Sub

End Class
