Imports System.IO
Imports System.Web
Imports System.Web.SessionState
Imports Xunit
Imports Cylaza.Mediware.CAS.Core

''' <summary>
''' Tests the date helpers directly, and CheckSession inside a separate AppDomain with a hand-built
''' HttpContext and session.
''' </summary>
Public Class GenFunctionTests
    Private ReadOnly _genfun As New GenFunction

    <Fact>
    Public Sub DatesGoBothWaysInThePatternAndOtherTextFails()
        ' #3/5/2026# is a VB literal in month/day order, so 5 March prints as 05/03/2026 in
        ' dd/MM/yyyy.
        Assert.Equal("05/03/2026", _genfun.GetDateString(#3/5/2026#, "dd/MM/yyyy"))
        Dim result As DateTime
        _genfun.ConvertToDate("05/03/2026", result, "dd/MM/yyyy")
        Assert.Equal(#3/5/2026#, result)
        ' ParseExact rejects text whose separators and field order differ from the pattern.
        Assert.Throws(Of FormatException)(Sub() _genfun.ConvertToDate("2026-03-05", result, "dd/MM/yyyy"))
        ' Fails because 25 is read as the month.
        Assert.Throws(Of FormatException)(Sub() _genfun.ConvertToDate("03/25/2026", result, "dd/MM/yyyy"))
    End Sub

    <Fact>
    Public Sub SessionWithoutCounterIsSentToLogin()
        ' The request is made in a domain of its own: once System.Web has served it, the settings
        ' are read as a site's.
        Dim domain As AppDomain = AppDomain.CreateDomain("request", Nothing, AppDomain.CurrentDomain.SetupInformation)
        Try
            domain.DoCallBack(AddressOf CheckFullSessionThenOneWithoutCounter)
            ' The full session adds an empty location and the one without a counter adds
            ' "|/login.aspx", so this value proves only the second session was redirected. "~/"
            ' resolves against the ".appVPath" of "/".
            Assert.Equal("|/login.aspx", domain.GetData("redirects"))
        Finally
            AppDomain.Unload(domain)
        End Try
    End Sub

    Private Shared Sub CheckFullSessionThenOneWithoutCounter()
        ' The site's root, which the host sets for a hosted request.
        AppDomain.CurrentDomain.SetData(".appVPath", "/")
        Dim context As New HttpContext(New HttpRequest("", "http://localhost/Pharmacy/PharmacyParameter.aspx", ""), New HttpResponse(New StringWriter))
        SessionStateUtility.AddHttpSessionStateToContext(context, New HttpSessionStateContainer("s", New SessionStateItemCollection,
            New HttpStaticObjectsCollection, 20, True, HttpCookieMode.UseCookies, SessionStateMode.InProc, False))
        ' CheckSession reads HttpContext.Current, so the context must be installed before the
        ' call.
        HttpContext.Current = context
        context.Session("HoCode") = "H01"
        context.Session("PHCode") = "PH1"
        context.Session("PHCounter") = "C1"
        Dim redirects As String = ""
        For Each withCounter As Boolean In {True, False}
            If Not withCounter Then context.Session.Remove("PHCounter")
            Try
                Call New GenFunction().CheckSession()
            Catch ex As Threading.ThreadAbortException
                ' Response.Redirect ends the response by aborting the thread. ResetAbort cancels
                ' that abort so the loop can run its second pass.
                Threading.Thread.ResetAbort()
            End Try
            redirects &= If(withCounter, "", "|") & context.Response.RedirectLocation
        Next
        ' Passed back through domain data, because the callback runs in the other domain and
        ' returns no value.
        AppDomain.CurrentDomain.SetData("redirects", redirects)
    End Sub

End Class
