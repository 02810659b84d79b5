Imports System.Globalization
Imports System.IO
Imports System.Web
Imports System.Web.UI

Namespace Cylaza.Mediware.CAS.Core

    ''' <summary>
    ''' The helpers that every page shares: the session check, scripts, the log file and dates.
    ''' </summary>
    Public Class GenFunction

        ''' <summary>
        ''' Sends a request whose session lacks the hospital, outlet or counter to the login page.
        ''' </summary>
        Public Sub CheckSession()
            Dim context As HttpContext = HttpContext.Current
            If context.Session("HoCode") Is Nothing OrElse context.Session("PHCode") Is Nothing OrElse context.Session("PHCounter") Is Nothing Then
                context.Response.Redirect("~/login.aspx")
            End If
        End Sub

        ''' <summary>
        ''' Registers the script with the page's ScriptManager, so that it runs in the browser after a
        ''' full request and after a partial postback alike. A script that works on the page's controls
        ''' (afterLoad True) waits until the document is ready.
        ''' </summary>
        Public Sub RunScript(ByVal page As Page, ByVal script As String, ByVal afterLoad As Boolean)
            If afterLoad Then
                script = "$(document).ready(function () { " & script & " });"
            End If
            ScriptManager.RegisterStartupScript(page, page.GetType(), script, script, True)
        End Sub

        ''' <summary>
        ''' Appends the message, the exception and the two texts (where given) to the log file.
        ''' </summary>
        Public Sub AddToLogFile(ByVal message As String, ByVal ex As Exception, ByVal userName As String, ByVal details As String)
            Dim logFile As String = New AppSettings().LogFile
            Directory.CreateDirectory(Path.GetDirectoryName(logFile))
            File.AppendAllText(logFile, Now.ToString("yyyy-MM-dd HH:mm:ss") & " " & message & " " & userName & " " & details &
                               Environment.NewLine & ex.ToString() & Environment.NewLine)
        End Sub

        ''' <summary>
        ''' The date written in the pattern, for example "dd/MM/yyyy" gives 31/03/2026.
        ''' </summary>
        Public Function GetDateString(ByVal value As Object, ByVal pattern As String) As String
            Return Convert.ToDateTime(value).ToString(pattern, CultureInfo.InvariantCulture)
        End Function

        ''' <summary>
        ''' Reads the text as a date in the pattern; text that does not fit the pattern throws a FormatException.
        ''' </summary>
        Public Sub ConvertToDate(ByVal text As String, ByRef result As DateTime, ByVal pattern As String)
            result = DateTime.ParseExact(text, pattern, CultureInfo.InvariantCulture)
        End Sub

    End Class

End Namespace
