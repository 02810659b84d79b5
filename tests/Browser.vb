Imports System.Configuration
Imports System.Net
Imports System.Net.Http
Imports System.Text.RegularExpressions

''' <summary>
''' Test helper: a browser on the running site's page. It keeps the session cookie and posts the
''' form as a browser does: every named field with its value, a checkbox only when it is ticked.
''' </summary>
Public Class Browser
    Private Shared ReadOnly Url As String = ConfigurationManager.AppSettings("SiteUrl")
    Private ReadOnly _client As New HttpClient(New HttpClientHandler With {.CookieContainer = New CookieContainer})

    ''' <summary>The last page that the site sent.</summary>
    Public Property Html As String
    ''' <summary>The form's fields as the page stands, to be changed before a post.</summary>
    Public ReadOnly Property Fields As New Dictionary(Of String, String)

    Public Sub Open()
        Read(_client.GetAsync(Url).Result)
    End Sub

    ''' <summary>Posts the form; eventTarget names a list that posts back on change, or a button.</summary>
    Public Sub Post(ByVal eventTarget As String)
        If eventTarget = "btnSave" Then
            Fields("btnSave") = "Save [Alt+S]"
        Else
            Fields("__EVENTTARGET") = eventTarget
        End If
        Read(_client.PostAsync(Url, New FormUrlEncodedContent(Fields)).Result)
    End Sub

    Public Function Checked(ByVal id As String) As Boolean
        Return Fields.ContainsKey(id)
    End Function

    Public Sub Check(ByVal id As String, ByVal value As Boolean)
        If value Then Fields(id) = "on" Else Fields.Remove(id)
    End Sub

    Private Sub Read(ByVal response As HttpResponseMessage)
        response.EnsureSuccessStatusCode()
        Html = response.Content.ReadAsStringAsync().Result
        Fields.Clear()
        For Each input As Match In Regex.Matches(Html, "<input ([^>]*)>")
            Dim attributes As New Dictionary(Of String, String)
            For Each attribute As Match In Regex.Matches(input.Groups(1).Value, "(\w+)=""([^""]*)""")
                attributes(attribute.Groups(1).Value) = WebUtility.HtmlDecode(attribute.Groups(2).Value)
            Next
            If Not attributes.ContainsKey("name") OrElse attributes("type") = "submit" Then Continue For
            If attributes("type") <> "checkbox" Then
                Fields(attributes("name")) = If(attributes.ContainsKey("value"), attributes("value"), "")
            ElseIf attributes.ContainsKey("checked") Then
                Fields(attributes("name")) = "on"
            End If
        Next
        For Each list As Match In Regex.Matches(Html, "<select name=""([^""]*)""[^>]*>(.*?)</select>", RegexOptions.Singleline)
            Dim selected As Match = Regex.Match(list.Groups(2).Value, "<option selected=""selected"" value=""([^""]*)""")
            If Not selected.Success Then selected = Regex.Match(list.Groups(2).Value, "<option value=""([^""]*)""")
            Fields(list.Groups(1).Value) = WebUtility.HtmlDecode(selected.Groups(1).Value)
        Next
        For Each area As Match In Regex.Matches(Html, "<textarea name=""([^""]*)""[^>]*>(.*?)</textarea>", RegexOptions.Singleline)
            Fields(area.Groups(1).Value) = WebUtility.HtmlDecode(area.Groups(2).Value)
        Next
    End Sub

End Class
