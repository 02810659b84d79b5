Imports System.Configuration
Imports System.Web

''' <summary>
''' The site's application class. A new session gets the hospital, outlet and counter that the
''' site's settings name, standing in for the login of the larger program.
''' </summary>
Public Class Global_asax
    Inherits HttpApplication

    Protected Sub Session_Start(ByVal sender As Object, ByVal e As EventArgs)
        Session("HoCode") = ConfigurationManager.AppSettings("HoCode")
        Session("PHCode") = ConfigurationManager.AppSettings("PHCode")
        Session("PHCounter") = ConfigurationManager.AppSettings("PHCounter")
    End Sub
End Class
