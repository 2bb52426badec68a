Option Compare Text
Namespace LittleTranslate
Partial Public Class Form3Mail

    ''' <summary>
    ''' Account slot selector. Only the exact string "1" picks slot 1. Any other value, including
    ''' Nothing, makes both the load handler and the save handler use slot 2.
    ''' </summary>
    Private _SelectedAcount As String
    Private oldColor As Color
    ''' <summary>
    ''' Call this before the form is shown. Form3Mail_Load reads _SelectedAcount to choose which
    ''' slot fills the boxes, and 設定_Click reads it again to choose which slot is written.
    ''' </summary>
    Public Sub SelectedAcount(ByVal argSelectedAcount As String)
        _SelectedAcount = argSelectedAcount
    End Sub
    ''' <summary>
    ''' Copies one slot of the shared Settings.Instance into the controls. The stored password is
    ''' decrypted so it can be shown and edited as typed text.
    ''' </summary>
    Private Sub Form3Mail_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Dim loSettings As Settings = Settings.Instance
            If _SelectedAcount = "1" Then
                txアカウント名.Text = loSettings.AcountName1
                txReceiveHost.Text = loSettings.ReceiveHost1
                txSendHost.Text = loSettings.SendHost1
                txReceivePort.Text = loSettings.ReceivePort1
                txSendPort.Text = loSettings.SendPort1
                txSendSrvCredAccount.Text = loSettings.SendSrvCredAccount1
                ' An empty stored password skips DecryptString, so a slot that has never been set
                ' shows a blank box instead of trying to decrypt nothing.
                If loSettings.SendSrvCredPassword1.Length <> 0 Then
                    ' The key literal here must match the one passed to EncryptString in 設定_Click,
                    ' or a saved password will not round-trip.
                    txSendSrvCredPassword.Text = DecryptString(loSettings.SendSrvCredPassword1, "study")
                Else
                    txSendSrvCredPassword.Text = ""
                End If
                CB_SSL_RCV.Checked = loSettings.SslReceiveUse1
                CB_SSL_SND.Checked = loSettings.SslSendUse1
            Else
                txアカウント名.Text = loSettings.AcountName2
                txReceiveHost.Text = loSettings.ReceiveHost2
                txSendHost.Text = loSettings.SendHost2
                txReceivePort.Text = loSettings.ReceivePort2
                txSendPort.Text = loSettings.SendPort2
                txSendSrvCredAccount.Text = loSettings.SendSrvCredAccount2
                If loSettings.SendSrvCredPassword2.Length <> 0 Then
                    txSendSrvCredPassword.Text = DecryptString(loSettings.SendSrvCredPassword2, "study")
                Else
                    txSendSrvCredPassword.Text = ""
                End If
                CB_SSL_RCV.Checked = loSettings.SslReceiveUse2
                CB_SSL_SND.Checked = loSettings.SslSendUse2
            End If


            ' This only drops the local reference; Settings.Instance itself is unaffected.
            loSettings = Nothing
        Catch ex As Exception
            ' Any exception in the load path reaches here. Boxes filled before the failure keep
            ' their values. The slot's password is cleared only in memory, because SaveToXmlFile
            ' is not called, so the file keeps the old value until the next save.
            MsgBox("メールサーバ情報を復号化する際に異常検出しました。" & vbCrLf & "再度、設定を行ってください。")
            If _SelectedAcount = "1" Then Settings.Instance.SendSrvCredPassword1 = "" Else Settings.Instance.SendSrvCredPassword2 = ""
        End Try
    End Sub

    ''' <summary>
    ''' Checks run in a fixed order and stop at the first failure, showing one message box. Nothing
    ''' is written to Settings unless every check passes and the user confirms.
    ''' </summary>
    Private Sub 設定_Click(sender As Object, e As EventArgs)

        If txアカウント名.Text = "" Then
            MsgBox("アカウント名は省略できません。" & vbCrLf & "設定例： 個人用のアカウント", , "入力エラー")
            Exit Sub
        Else
            ' Length counts UTF-16 characters, so a name of 15 Japanese characters passes and one
            ' of 16 is rejected.
            If txアカウント名.Text.Length > 15 Then
                MsgBox("アカウント名は任意の１５文字以内でつけてください。" & vbCrLf & "設定例： 個人用のアカウント", , "入力エラー")
                Exit Sub
            End If
        End If
        If txReceiveHost.Text = "" Then
            MsgBox("受信メールサーバは省略できません。" & vbCrLf & "設定例： mail.co.jp", , "入力エラー")
            Exit Sub
        End If
        If txSendHost.Text = "" Then
            MsgBox("送信メールサーバは省略できません。" & vbCrLf & "設定例： mail.co.jp", , "入力エラー")
            Exit Sub
        End If
        ' Ports are optional. An empty box skips this check and is stored as an empty string. "0"
        ' and "70000" parse but fail the 1–65535 range. "abc" throws FormatException and
        ' "99999999999" throws OverflowException; both are caught and shown as the numeric-value
        ' message.
        If txReceivePort.Text <> "" Then
            Try
                If (Integer.Parse(txReceivePort.Text) < 1) Or (Integer.Parse(txReceivePort.Text) > 65535) Then
                    MsgBox("受信メールサーバポート番号の指定を確認してください。（1-65535）", , "入力エラー")
                    Exit Sub
                End If
            Catch ex As Exception
                MsgBox("受信メールサーバポート番号には数値を指定してください。", , "入力エラー")
                Exit Sub
            End Try

        End If

        ' The send port uses the same rules as the receive port: empty is allowed, otherwise it
        ' must parse and lie in 1–65535.
        If txSendPort.Text <> "" Then
            Try
                If (Integer.Parse(txSendPort.Text) < 1) Or (Integer.Parse(txSendPort.Text) > 65535) Then
                    MsgBox("送信メールサーバポート番号の指定を確認してください。（1-65535）", , "入力エラー")
                    Exit Sub
                End If
            Catch ex As Exception
                MsgBox("送信メールサーバポート番号には数値を指定してください。", , "入力エラー")
                Exit Sub
            End Try

        End If


        If txSendSrvCredAccount.Text = "" Then
            MsgBox("サーバ認証アカウントは省略できません。", , "入力エラー")
            Exit Sub
        End If

        ' The password is required, so the save branch below always receives a non-empty value to
        ' encrypt.
        If txSendSrvCredPassword.Text = "" Then
            MsgBox("サーバ認証パスワードは省略できません。", , "入力エラー")
            Exit Sub
        End If


        ' Only OK proceeds. Cancel leaves Settings untouched and keeps the form open for further
        ' edits. The summary shows optional ports as "(省略)" when they are blank.
        If MsgBoxResult.Ok = MsgBox("以下の設定を行いますか？" & vbCrLf &
                                    "アカウント名:" & txアカウント名.Text & vbCrLf &
                                    "受信メールサーバ:" & txReceiveHost.Text & vbCrLf &
                                    "受信メールサーバポート:" & IIf(txReceivePort.Text <> "", txReceivePort.Text, "(省略)") & vbCrLf &
                                    "SSLの利用有無（受信時）:" & IIf(CB_SSL_RCV.Checked = True, "利用あり", "利用なし") & vbCrLf &
                                    "送信メールサーバ:" & txSendHost.Text & vbCrLf &
                                    "送信メールサーバポート:" & IIf(txSendPort.Text <> "", txSendPort.Text, "(省略)") & vbCrLf &
                                    "SSLの利用有無（送信時）:" & IIf(CB_SSL_SND.Checked = True, "利用あり", "利用なし") & vbCrLf &
                                    "サーバ認証アカウント:" & txSendSrvCredAccount.Text & vbCrLf &
                                    "サーバ認証パスワード:" & txSendSrvCredPassword.Text & vbCrLf, MsgBoxStyle.OkCancel, "設定内容の確認") Then
            ' Every field of the chosen slot is overwritten together, so the slot never mixes old
            ' and new values.
            Dim loSettings As Settings = Settings.Instance
            If _SelectedAcount = "1" Then
                loSettings.AcountName1 = txアカウント名.Text
                loSettings.ReceiveHost1 = txReceiveHost.Text
                loSettings.ReceivePort1 = txReceivePort.Text
                loSettings.SendHost1 = txSendHost.Text
                loSettings.SendPort1 = txSendPort.Text
                loSettings.SendSrvCredAccount1 = txSendSrvCredAccount.Text
                If txSendSrvCredPassword.Text.Length <> 0 Then
                    loSettings.SendSrvCredPassword1 = EncryptString(txSendSrvCredPassword.Text, "study")
                Else
                    loSettings.SendSrvCredPassword1 = ""
                End If
                loSettings.SslReceiveUse1 = CB_SSL_RCV.Checked
                loSettings.SslSendUse1 = CB_SSL_SND.Checked
            Else
                loSettings.AcountName2 = txアカウント名.Text
                loSettings.ReceiveHost2 = txReceiveHost.Text
                loSettings.ReceivePort2 = txReceivePort.Text
                loSettings.SendHost2 = txSendHost.Text
                loSettings.SendPort2 = txSendPort.Text
                loSettings.SendSrvCredAccount2 = txSendSrvCredAccount.Text
                If txSendSrvCredPassword.Text.Length <> 0 Then
                    loSettings.SendSrvCredPassword2 = EncryptString(txSendSrvCredPassword.Text, "study")
                Else
                    loSettings.SendSrvCredPassword2 = ""
                End If
                loSettings.SslReceiveUse2 = CB_SSL_RCV.Checked
                loSettings.SslSendUse2 = CB_SSL_SND.Checked
            End If
            ' The save runs after all assignments, so the XML file receives the complete updated
            ' slot.
            Call Settings.SaveToXmlFile()
            loSettings = Nothing
            ' The form closes only after a confirmed save. Every failed check above returns early
            ' and leaves it open.
            Me.Close()
        End If

    End Sub

    ''' <summary>
    ''' One handler serves both buttons, and sender identifies which button to highlight. Any sender
    ''' other than btn設定 is treated as the cancel button.
    ''' </summary>
    Private Sub マウスHover(ByVal sender As Object, ByVal e As EventArgs) _
    Handles btnキャンセル.MouseHover, btn設定.MouseHover

        If sender Is btn設定 Then
            oldColor = btn設定.BackColor
            btn設定.BackColor = Color.LightBlue
        Else
            oldColor = btnキャンセル.BackColor
            btnキャンセル.BackColor = Color.LightBlue
        End If

    End Sub

    ''' <summary>
    ''' The leave handler always sets LightGray, whatever colour the button had before the hover.
    ''' </summary>
    Private Sub マウスLeave(ByVal sender As Object, ByVal e As EventArgs) _
    Handles btnキャンセル.MouseLeave, btn設定.MouseLeave
        oldColor = Color.LightGray
        If sender Is btn設定 Then
            btn設定.BackColor = oldColor
        Else
            btnキャンセル.BackColor = oldColor
        End If
    End Sub

    ''' <summary>
    ''' Closes without touching Settings, so any edits in the boxes are discarded.
    ''' </summary>
    Private Sub キャンセル_Click(sender As Object, e As EventArgs)
        Me.Close()
    End Sub
End Class
End Namespace
