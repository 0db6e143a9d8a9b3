''' <summary>
''' Holds a language's display text and value, fixed at construction (display first, then value);
''' ToString joins them value first, so "en" and "English" show as "en - English".
''' </summary>
Public Class LanguageDropdown
    Dim myLangValue as string
    Dim myLangDisplay as string
    Public Sub New (ByVal strLangDisplay as string, ByVal strLangValue as string)
        myLangValue = strLangValue
        myLangDisplay = strLangDisplay
    End Sub
    Public ReadOnly Property LangValue as string
        Get
            Return myLangValue
        End Get
    End Property
    Public ReadOnly Property LangDisplay as string
        Get
            Return myLangDisplay
        End Get
    End Property
    Public Overrides Function ToString() as string
        Return LangValue & " - " & LangDisplay
    End Function
End Class
