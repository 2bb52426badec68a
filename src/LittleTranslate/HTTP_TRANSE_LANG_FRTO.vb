Namespace LittleTranslate
''' <summary>
''' Source and target language codes for each index of cbLang (INDX_LANG_*): even indexes are
''' foreign → Japanese, odd indexes Japanese → foreign. English as a target is "en-US", as
''' regGlossary stores it.
''' </summary>
Public Class HTTP_TRANSE_LANG_FRTO
    Private Shared ReadOnly 外国語 As String() = {"en", "ko", "zh", "fr", "de", "ru", "es", "it", "el", "hu", "id", "uk"}

    Public Function getValueFrom(ByVal lang As Integer) As String
        If lang Mod 2 = 0 Then
            Return 外国語(lang \ 2)
        End If
        Return "ja"
    End Function

    Public Function getValueTo(ByVal lang As Integer) As String
        If lang Mod 2 = 0 Then
            Return "ja"
        End If
        If 外国語(lang \ 2) = "en" Then
            Return "en-US"
        End If
        Return 外国語(lang \ 2)
    End Function

    ''' <summary>
    ''' The from/to query part of the old translator request.
    ''' </summary>
    Default Public ReadOnly Property Item(ByVal lang As Integer) As String
        Get
            Return "&from=" & getValueFrom(lang) & "&to=" & getValueTo(lang)
        End Get
    End Property
End Class
End Namespace
