' Shows a looping progress bar while the shared ProgressStop flag is True, checking it every 200
' ms and closing itself once it turns False.
Namespace LittleTranslate
Public Class Form6
    Dim timer As Timer
    Dim i As Integer = 0

    Private Sub Form6_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        pbメール受信中.Minimum = 0
        pbメール受信中.Maximum = 100

        pbメール受信中.Value = 0
        timer = New System.Windows.Forms.Timer()
        AddHandler timer.Tick, AddressOf 受信プログレスバー更新
        timer.Interval = 200
        timer.Enabled = True
    End Sub

    ''' <summary>
    ''' Steps by 10 and wraps: after 90 and 100 comes 110, which exceeds 100 and resets to 0.
    ''' </summary>
    Private Function プログレスバー値管理() As Integer
        i = i + 10
        If i > 100 Then
            i = 0
        End If
        Return i
    End Function

    Public Sub 受信プログレスバー更新(sender As Object, e As EventArgs)
        If ProgressStop Then
            pbメール受信中.Value = プログレスバー値管理()
        Else
            timer.Enabled = False
            Me.Close()
            MyBase.Dispose()
        End If
    End Sub

    Public Sub 表示Message設定(msg As String)
        lbメッセージ.Text = msg
    End Sub

End Class
End Namespace
