' Keeps the application's UI culture and the Language code in step, starting with German and
' accepting only German, English or Dutch.
Option Strict Off
Option Explicit On

<ComClass()>
Partial Public Class ComCultureResourcen
    Private _language As String
    Public Sub New()
        My.Application.ChangeUICulture("de")
        _language = "de"
    End Sub

    Public ReadOnly Property Language As String
        Get
            Return _language
        End Get
    End Property

    Public Sub SetCulture(isoCultureCode As String)
        ' Lowercasing makes the match case-insensitive, so "EN" selects English.
        Select Case isoCultureCode.ToLower
            Case "de"
                _language = "de"
            Case "en"
                _language = "en"
            Case "nl"
                _language = "nl"
            ' Any other code, such as "fr", falls back to German.
            Case Else
                _language = "de"
        End Select
        My.Application.ChangeUICulture(_language)
    End Sub
End Class
