Namespace LittleTranslate
''' <summary>
''' The sentence end of the source language of a cbLang index.
''' </summary>
Public Class HTTP_TRANSE_STATEMENT_SEPARATOR

    Public Function getValue(ByVal lang As Integer) As String
        Select Case New HTTP_TRANSE_LANG_FRTO().getValueFrom(lang)
            Case "ja", "zh"
                Return "。"
            Case Else
                Return "."
        End Select
    End Function

    Default Public ReadOnly Property Item(ByVal lang As Integer) As String
        Get
            Return getValue(lang)
        End Get
    End Property
End Class
End Namespace
