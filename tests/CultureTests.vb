Imports System.Globalization
Imports System.Threading
Imports Xunit

Public Class CultureTests

    <Fact>
    Public Sub ComCultureResourcen_SetCulture_ignores_case_and_falls_back_to_german()
        ' A new instance already reports German before any SetCulture call, which is the same
        ' value the fallback below has to restore.
        Dim culture As New cynofen.ComCultureResourcen()
        Assert.Equal("de", culture.Language)

        culture.SetCulture("EN")
        Assert.Equal("en", culture.Language)
        Assert.Equal("en", Thread.CurrentThread.CurrentUICulture.TwoLetterISOLanguageName)

        culture.SetCulture("Nl")
        Assert.Equal("nl", culture.Language)

        ' An unsupported code does not keep the previous English or Dutch choice: both Language
        ' and the thread's UI culture go back to German.
        culture.SetCulture("fr")
        Assert.Equal("de", culture.Language)
        Assert.Equal("de", Thread.CurrentThread.CurrentUICulture.TwoLetterISOLanguageName)
    End Sub

End Class
