Imports System.Configuration
Imports System.IO

Namespace Cylaza.Mediware.CAS.Core

    ''' <summary>
    ''' What the site's settings hold for these classes: the database connection string and the log file.
    ''' A relative log file path is taken from the application's folder.
    ''' </summary>
    Public Class AppSettings
        Public ReadOnly Property ConnectionString As String = ConfigurationManager.ConnectionStrings("Mediware").ConnectionString
        Public ReadOnly Property LogFile As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, ConfigurationManager.AppSettings("LogFile"))
    End Class

End Namespace
