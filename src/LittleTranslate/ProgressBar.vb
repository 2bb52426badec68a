Imports System.Threading


Namespace LittleTranslate
''' <summary>
''' Shows Form6 as a dialog on its own thread, and Main returns at once.
''' </summary>
Public Class ProgressBar

    Public Shared Sub Main(ByVal msg As String)

        Dim t As New Thread(AddressOf ShowMessageForm)
        t.IsBackground = True
        'パラメーター渡し
        t.Start(msg)
    End Sub

    ''' <summary>
    ''' msg arrives as Object because it is passed through Thread.Start.
    ''' </summary>
    Private Shared Sub ShowMessageForm(ByVal msg As Object)
        Dim f As New Form6
        '' パラメーター表示
        f.表示Message設定(CType(msg, String))
        f.StartPosition = FormStartPosition.CenterScreen
        ' Application.Run runs this thread's own message loop until the dialog closes, and
        ' disables no other window (under Mono ShowDialog disables those of every thread).
        Application.Run(f)
    End Sub
End Class
End Namespace
