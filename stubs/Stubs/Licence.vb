' Stand-in for the licence server that checks a registration key. The server is not to be had,
' so this stand-in refuses every key.
Namespace LicenceServer
    Public Class LicenceCheck
        Public Shared Function Check(ByVal key As String) As Boolean
            Return False
        End Function
    End Class
End Namespace
