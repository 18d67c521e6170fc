Imports System.Globalization

''' <summary>
''' The 5e application settings that the device and report parts read. The values come from
''' My.Settings: the defaults below, or the applicationSettings section of the host's .config.
''' </summary>
Public Class AppSettings

    Private Const DEFAULT_5E_CULTURE As String = "de-DE"

    Public ReadOnly Property Language() As String
        Get
            Return My.Settings.Language
        End Get
    End Property

    Public ReadOnly Property DatabasePath() As String
        Get
            Return My.Settings.DatabasePath
        End Get
    End Property

    Public ReadOnly Property DatabaseFileName() As String
        Get
            Return My.Settings.DatabaseFileName
        End Get
    End Property

    Public ReadOnly Property SystemdatabaseFileName() As String
        Get
            Return My.Settings.SystemdatabaseFileName
        End Get
    End Property

    Public ReadOnly Property ReportPath() As String
        Get
            Return My.Settings.ReportPath
        End Get
    End Property

    ''' <summary>
    ''' German, the culture every 5e part falls back to.
    ''' </summary>
    Public Function GetDefault5eCulture() As CultureInfo
        Return New CultureInfo(DEFAULT_5E_CULTURE)
    End Function

End Class
