Module Module1
    ''' <summary>
    ''' Switches the keyboard to a Farsi input language where one is installed; otherwise the current
    ''' language stays.
    ''' </summary>
    Public Sub EnglishtoFarsiLanguageSwitch()
        For Each Language As InputLanguage In InputLanguage.InstalledInputLanguages
            If Language.Culture.TwoLetterISOLanguageName = "fa" Then
                InputLanguage.CurrentInputLanguage = Language
                Exit Sub
            End If
        Next
    End Sub
End Module
