' Lets the user pick which of two mail accounts is active, open the account, glossary and
' translation-key dialogs, and load a glossary from a CSV file. Load reads the saved settings and
' remembers which account was active. OK copies the chosen account's numbered host, port,
' credential and SSL values into the unnumbered current fields. When the account changes, the old
' account's history is copied out of the current lists into its numbered slot, and the new
' account's history is copied into the current lists and their decrypted caches. Child dialogs run
' modally while this form is hidden, and Option Compare Text makes the string tests ignore case.
Option Compare Text
Imports System.Speech
Namespace LittleTranslate
Public Class Form3Front

    ''' <summary>
    ''' Account number read at load ("1", "2" or empty); OK compares it with the new choice to
    ''' decide whether history must be swapped.
    ''' </summary>
    Private 変更前のアカウント As String
    ''' <summary>
    ''' Set on hover, but the leave handler overwrites it with LightGray before using it, so buttons
    ''' always return to LightGray.
    ''' </summary>
    Private oldColor As Color

    Private Sub Form3Front_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        With Settings.Instance
            ' Reloads from XML so the captions and radio choice reflect the saved file.
            Settings.LoadFromXmlFile()
            変更前のアカウント = .CurrentAcount
            ' An empty name falls back to the default caption, e.g. AcountName1 = "" shows
            ' "アカウント1".
            btnアカウント1.Text = IIf(.AcountName1 <> "", .AcountName1, "アカウント1")
            btnアカウント2.Text = IIf(.AcountName2 <> "", .AcountName2, "アカウント2")

            ' Any other value leaves both radio buttons unchecked, and OK then closes without
            ' saving.
            If .CurrentAcount = "1" Then
                rbtn1.Checked = True
            ElseIf .CurrentAcount = "2" Then
                rbtn2.Checked = True
            End If
        End With

    End Sub

    Private Sub アカウント1ボタン_Click(sender As Object, e As EventArgs) Handles btnアカウント1.Click
        設定画面表示("1")
    End Sub
    Private Sub アカウント2ボタン_Click(sender As Object, e As EventArgs) Handles btnアカウント2.Click
        設定画面表示("2")
    End Sub
    ''' <summary>
    ''' No is "1" or "2"; any value other than "1" refreshes the caption of button 2 afterwards.
    ''' </summary>
    Private Sub 設定画面表示(ByVal No As String)
        '前の画面クリア　　　　　　　　　　　　　　　　　　　　　　　　　
        Me.Hide()

        'アカウント設定"フォーム３"の呼び出し
        Dim Form3Mail As New Form3Mail With
                    {
                        .StartPosition = FormStartPosition.CenterScreen
                    }
        ' The account number is passed before ShowDialog, so the dialog opens for that account.
        Form3Mail.SelectedAcount(No)
        Form3Mail.Owner = Me
        Form3Mail.ShowDialog()
        ' A form shown with ShowDialog is not disposed when it closes, so it is disposed here.
        Form3Mail.Dispose()

        '=========================================
        Dim MailSetting = Settings.Instance

        ' Re-reads the edited account's name after the dialog closes, so a renamed account shows
        ' its new caption.
        If No = "1" Then
            btnアカウント1.Text = IIf(MailSetting.AcountName1 <> "", MailSetting.AcountName1, "アカウント1")
        Else
            btnアカウント2.Text = IIf(MailSetting.AcountName2 <> "", MailSetting.AcountName2, "アカウント2")
        End If

        MailSetting = Nothing

        Me.Show()

    End Sub
    ''' <summary>
    ''' Makes the given account's numbered lists an exact copy of the current SendedMails and
    ''' ReceivedMails. ByRef matters: if a numbered list is Nothing, the new collection is created
    ''' here, and because a property passed ByRef is written back on return, it ends up in Settings.
    ''' </summary>
    Private Sub 使用中のアカウント送受信履歴をSettingへ保存(ByRef 使用中のアカウント送信履歴 As System.Collections.Specialized.StringCollection, ByRef 使用中のアカウント受信履歴 As System.Collections.Specialized.StringCollection)
        Dim MailSetting = Settings.Instance

        If 使用中のアカウント送信履歴 Is Nothing Then
            使用中のアカウント送信履歴 = New System.Collections.Specialized.StringCollection
        Else
            使用中のアカウント送信履歴.Clear()
        End If

        If MailSetting.SendedMails IsNot Nothing Then
            For Each History As String In MailSetting.SendedMails
                使用中のアカウント送信履歴.Add(History)
            Next
        End If

        '------------------------------------------------
        If 使用中のアカウント受信履歴 Is Nothing Then
            使用中のアカウント受信履歴 = New System.Collections.Specialized.StringCollection
        Else
            使用中のアカウント受信履歴.Clear()
        End If

        If MailSetting.ReceivedMails IsNot Nothing Then
            For Each History As String In MailSetting.ReceivedMails
                使用中のアカウント受信履歴.Add(History)
            Next
        End If

        MailSetting = Nothing
    End Sub
    ''' <summary>
    ''' Replaces the current lists with the given account's history. The entries are stored
    ''' unchanged in Settings, and their decrypted forms go into the Temp caches in the same order.
    ''' A Nothing source leaves the current lists empty.
    ''' </summary>
    Private Sub 新しいアカウント送受信履歴を使用中のSetting一時保持領域へ展開(ByRef 新しいアカウントの送信履歴 As System.Collections.Specialized.StringCollection, ByRef 新しいアカウントの受信履歴 As System.Collections.Specialized.StringCollection)

        Dim MailSetting = Settings.Instance

        If MailSetting.SendedMails Is Nothing Then
            MailSetting.SendedMails = New System.Collections.Specialized.StringCollection
        Else
            MailSetting.SendedMails.Clear()
        End If
        SendedMailsTemp?.Clear()

        If 新しいアカウントの送信履歴 IsNot Nothing Then
            For Each History As String In 新しいアカウントの送信履歴
                MailSetting.SendedMails.Add(History)
                ' SendedMailsTemp holds the decrypted form of each entry in the same order as
                ' SendedMails, so both are rebuilt together; before Form1 has loaded, it is Nothing
                ' and Form1_Load builds it from SendedMails.
                SendedMailsTemp?.Add(DecryptString(History, "study"))
            Next
        End If

        '----------------------------------------
        If MailSetting.ReceivedMails Is Nothing Then
            MailSetting.ReceivedMails = New System.Collections.Specialized.StringCollection
        Else
            MailSetting.ReceivedMails.Clear()
        End If
        ReceivedMailsTemp?.Clear()

        If 新しいアカウントの受信履歴 IsNot Nothing Then
            For Each History As String In 新しいアカウントの受信履歴
                MailSetting.ReceivedMails.Add(History)
                ReceivedMailsTemp?.Add(DecryptString(History, "study"))
            Next
        End If

        MailSetting = Nothing
    End Sub

    ''' <summary>
    ''' Saves the colour and highlights the button. The final Else catches the only sender left in
    ''' the Handles list, btn用語集内容表示.
    ''' </summary>
    Private Sub マウスHover(sender As Object, e As EventArgs) Handles btnOK.MouseHover, btnアカウント1.MouseHover, btnアカウント2.MouseHover, btn用語集登録.MouseHover, btn用語集内容表示.MouseHover, btn翻訳認証キー登録.MouseHover
        If sender Is btnOK Then
            oldColor = btnOK.BackColor
            btnOK.BackColor = Color.LightBlue
        ElseIf sender Is btnアカウント1 Then
            oldColor = btnアカウント1.BackColor
            btnアカウント1.BackColor = Color.LightBlue
        ElseIf sender Is btnアカウント2 Then
            oldColor = btnアカウント2.BackColor
            btnアカウント2.BackColor = Color.LightBlue
        ElseIf sender Is btn用語集登録 Then
            oldColor = btn用語集登録.BackColor
            btn用語集登録.BackColor = Color.LightBlue
        ElseIf sender Is btn翻訳認証キー登録 Then
            oldColor = btn翻訳認証キー登録.BackColor
            btn翻訳認証キー登録.BackColor = Color.LightBlue
        Else
            oldColor = btn用語集内容表示.BackColor
            btn用語集内容表示.BackColor = Color.LightBlue
        End If
    End Sub
    Private Sub マウスLeave(sender As Object, e As EventArgs) Handles btnOK.MouseLeave, btnアカウント1.MouseLeave, btnアカウント2.MouseLeave, btn用語集登録.MouseLeave, btn用語集内容表示.MouseLeave, btn翻訳認証キー登録.MouseLeave
        ' The colour saved on hover is discarded here, so every button returns to LightGray.
        oldColor = Color.LightGray

        If sender Is btnOK Then
            btnOK.BackColor = oldColor
        ElseIf sender Is btnアカウント1 Then
            btnアカウント1.BackColor = oldColor
        ElseIf sender Is btnアカウント2 Then
            btnアカウント2.BackColor = oldColor
        ElseIf sender Is btn用語集登録 Then
            btn用語集登録.BackColor = oldColor
        ElseIf sender Is btn翻訳認証キー登録 Then
            btn翻訳認証キー登録.BackColor = oldColor
        Else
            btn用語集内容表示.BackColor = oldColor
        End If
    End Sub

    Private Sub ボタンOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        With Settings.Instance
            ' Copies the numbered values of the chosen account into the current fields that the
            ' rest of the program reads.
            If rbtn1.Checked = True Then
                .CurrentAcount = "1"
                .ReceiveHost = .ReceiveHost1
                .ReceivePort = .ReceivePort1
                .SendHost = .SendHost1
                .SendPort = .SendPort1
                .SendSrvCredAccount = .SendSrvCredAccount1
                .SendSrvCredPassword = .SendSrvCredPassword1
                .SslReceiveUse = .SslReceiveUse1
                .SslSendUse = .SslSendUse1
            ElseIf rbtn2.Checked = True Then
                .CurrentAcount = "2"
                .ReceiveHost = .ReceiveHost2
                .ReceivePort = .ReceivePort2
                .SendHost = .SendHost2
                .SendPort = .SendPort2
                .SendSrvCredAccount = .SendSrvCredAccount2
                .SendSrvCredPassword = .SendSrvCredPassword2
                .SslReceiveUse = .SslReceiveUse2
                .SslSendUse = .SslSendUse2
            Else
                ' With neither radio button checked, nothing is saved.
                Me.Close()
                Return
            End If

            ' An empty previous account means there is no history to move, so the choice is saved
            ' at once. For example, "" → "2" saves and closes.
            If 変更前のアカウント = "" Then
                Settings.SaveToXmlFile()
                Me.Close()
                Return
            ElseIf 変更前のアカウント <> .CurrentAcount Then
                Dim P As New ProgressBar()
                ' ProgressStop is raised before the progress display starts and lowered once the
                ' swap is done.
                ProgressStop = True
                P.Main("　　送信・受信履歴を切替えています...")

                ' The save step must run before the expand step, because expanding clears
                ' SendedMails and ReceivedMails. Switching 1→2 first copies the current lists into
                ' SendedMails1 and ReceivedMails1, then loads SendedMails2 and ReceivedMails2 into
                ' them.
                If 変更前のアカウント = "1" Then
                    使用中のアカウント送受信履歴をSettingへ保存(.SendedMails1, .ReceivedMails1)
                    新しいアカウント送受信履歴を使用中のSetting一時保持領域へ展開(.SendedMails2, .ReceivedMails2)
                Else
                    使用中のアカウント送受信履歴をSettingへ保存(.SendedMails2, .ReceivedMails2)
                    新しいアカウント送受信履歴を使用中のSetting一時保持領域へ展開(.SendedMails1, .ReceivedMails1)
                End If
                ProgressStop = False
            End If
            ' Reached both after a swap and when the account is unchanged, so the copied
            ' connection values are always written.
            Settings.SaveToXmlFile()
        End With

        Me.Close()

    End Sub
    Private Sub 用語集登録_Click(sender As Object, e As EventArgs) Handles btn用語集登録.Click
        Dim openFileDialog1 As New OpenFileDialog

        '▼ダイアログの初期設定を行います。
        'タイトル
        openFileDialog1.Title = "●●● 用語集に登録する CSVファイルを選択してください。●●●"
        '初期表示するフォルダ
        openFileDialog1.InitialDirectory = "C:\"
        'ファイルフィルタを設定
        openFileDialog1.Filter = "CSV ファイル|*.csv|すべてのファイル(*.*)|*.*"
        'ファイルフィルタのインデックスを指定
        openFileDialog1.FilterIndex = 1


        ' Proceeds only when the dialog returns OK and a file name was chosen.
        If openFileDialog1.ShowDialog() = DialogResult.OK _
        And Not String.IsNullOrEmpty(openFileDialog1.FileName) Then

            用語集削除()
            ハッシュテーブル要素削除()
            ' The existing glossary and hash table are cleared before the file is read, so a read
            ' that does not return 0 leaves them empty and skips registration.
            If 用語集登録情報読み込み(openFileDialog1.FileName) = 0 Then
                用語集登録()
            End If

        End If
    End Sub
    ''' <summary>
    ''' Hides this form while the glossary viewer is shown modally, then disposes the viewer and
    ''' shows this form again.
    ''' </summary>
    Private Sub 用語集内容表示_Click() Handles btn用語集内容表示.Click
        '前の画面クリア　　　　　　　　　　　　　　　　　　　　　　　　　
        Me.Hide()

        'アカウント設定"フォーム４"の呼び出し
        Dim Form3Glossary As New Form3Glossary With
                    {
                        .StartPosition = FormStartPosition.CenterScreen
                    }
        Form3Glossary.Owner = Me
        Form3Glossary.ShowDialog()
        Form3Glossary.Dispose()

        Me.Show()

    End Sub

    ''' <summary>
    ''' Uses the same pattern as the other dialogs: hide this form, show the translation-key dialog
    ''' modally, dispose it, then show this form again.
    ''' </summary>
    Private Sub 翻訳認証キー登録_Click(sender As Object, e As EventArgs) Handles btn翻訳認証キー登録.Click
        '前の画面クリア　　　　　　　　　　　　　　　　　　　　　　　　　
        Me.Hide()

        'アカウント設定"フォーム５"の呼び出し
        Dim Form3 As New Form3 With
                    {
                        .StartPosition = FormStartPosition.CenterScreen
                    }
        Form3.Owner = Me
        Form3.ShowDialog()
        Form3.Dispose()

        Me.Show()
    End Sub
End Class
End Namespace
