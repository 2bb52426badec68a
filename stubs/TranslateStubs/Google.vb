' Stand-in for Google.API.Translate (an old client library of a translation service, not to be
' had). Machine translation cannot be rebuilt: the "translation" is the text marked with the
' target language, for example "[hi] hello".
Namespace Google.API.Translate
    Public Class TranslateClient
        Public Sub New(ByVal referrer As String)
        End Sub

        Public Function Translate(ByVal text As String, ByVal from As String, ByVal [to] As String) As String
            Return "[" & [to] & "] " & text
        End Function
    End Class
End Namespace
