Module LanguageHelper
    Public Sub SetLanguage(ByVal languageName As String, ByVal frm As Form)

    End Sub
End Module
