Option Compare Text
Namespace LittleTranslate
''' <summary>
''' Licence registration, opened by Form8.登録チェック. The key is checked by the licence server
''' (LicenceServer.LicenceCheck) and kept in Settings.lic only when the server accepts it.
''' </summary>
Public Class Form2
    Private 試用期間超過 As String = "超過していない"

    Public Sub set試用期間超過(ByVal value As String)
        試用期間超過 = value
    End Sub

    Private Sub Form2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If 試用期間超過 = "超過している" Then
            lbメッセージ.Text = "試用期間が過ぎています。ライセンスキーを入力してください。"
        Else
            lbメッセージ.Text = "ライセンスキーを入力してください。"
        End If
    End Sub

    Private Sub 登録_Click(sender As Object, e As EventArgs) Handles btn登録.Click
        If Not LicenceServer.LicenceCheck.Check(txライセンスキー.Text) Then
            MsgBox("ライセンスキーが確認できませんでした。", , "注意")
            Exit Sub
        End If
        Settings.Instance.lic = txライセンスキー.Text
        Settings.SaveToXmlFile()
        Me.Close()
    End Sub

    Private Sub 登録しない_Click(sender As Object, e As EventArgs) Handles btn登録しない.Click
        Me.Close()
    End Sub

    Private Sub Form2_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        ' Past the trial and still unregistered: the program stays blocked.
        If 試用期間超過 = "超過している" And Settings.Instance.lic = "" Then
            trialOver = True
        End If
    End Sub
End Class
End Namespace
