Imports System.Threading

Namespace LittleTranslate
''' <summary>
''' Translates the text selected in a box of Form8 or Form1 in the direction the caller worked out
''' (lang), and shows the result to the user.
''' </summary>
Public Class EditItemContext
    Friend lang As Integer
    Friend selectedText As String

    Sub main()
        Dim thread As New Thread(AddressOf 非同期処理)
        thread.Start()
    End Sub

    Sub 非同期処理()
        Try
            Dim trword As String = ""
            If 汎用翻訳(selectedText, trword, lang, False) = 0 Then
                MsgBox(trword, MsgBoxStyle.OkOnly, "選択範囲の翻訳")
            Else
                MsgBox("通信エラーなどにより翻訳が終了しました。", MsgBoxStyle.OkOnly, "通知")
            End If
        Catch ex As Exception
            MsgBox("翻訳エラー" + vbCrLf + "[詳細]" + vbCrLf + ex.Message)
        End Try
    End Sub
End Class
End Namespace
