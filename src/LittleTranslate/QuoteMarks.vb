Namespace LittleTranslate
''' <summary>
''' Takes the quote marks ("&gt;" and the spaces after them) off the start of a body piece before
''' translation, and puts the same marks back on the translated piece.
''' </summary>
Public Class QuoteMarks
    Private 引用符号 As String = ""

    Public Function exec本文引用解析変換(ByVal s As String) As String
        Dim m = System.Text.RegularExpressions.Regex.Match(s, "^(\r\n)*((>[ \t]*)+)")
        引用符号 = m.Groups(2).Value
        Return s.Remove(m.Groups(2).Index, 引用符号.Length)
    End Function

    Public Function exec本文引用解析復元(ByVal s As String) As String
        Return 引用符号 & s
    End Function
End Class
End Namespace
