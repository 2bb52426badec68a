Option Compare Text
Imports System.Net
Imports System.net.mail
Imports System.IO
Imports TKMP
Imports TKMP.Net
Namespace LittleTranslate
Public Class Form5
    ''' <summary>
    ''' Holds the number of mails from the last server fetch or restored list. 選択処理 uses it to map a
    ''' list row back to a MailDatas index, so it must match the rows currently shown.
    ''' </summary>
    Dim mailcount As Integer
    ''' <summary>
    ''' Written on hover, but マウスLeave overwrites it with LightGray before using it, so buttons
    ''' always return to LightGray.
    ''' </summary>
    Dim oldColor As System.Drawing.Color

    ''' <summary>
    ''' Downloads headers from the server when the saved list is missing or empty. Otherwise it
    ''' shows the saved list without connecting, which leaves popSaved untouched.
    ''' </summary>
    Private Sub Form5_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        With Settings.Instance
            If .ReceivedMails Is Nothing Then
                ' 受信済みデータがない場合
                ReceivedMails()
            ElseIf .ReceivedMails.Count = 0 Then
                ReceivedMails()
            Else
                DisplayReceivedMails()  '一覧表示

            End If
        End With
    End Sub

    ''' <summary>
    ''' Opens its own POP connection and fetches only the selected mail. Because rows were inserted
    ''' newest-first, row i maps to MailDatas(mailcount - i - 1); with mailcount 5, row 0 is
    ''' MailDatas(4) and row 4 is MailDatas(0). It copies the header into Form1's fields, the body
    ''' into txOrgn, and attachment paths into lb添付ファイル.
    ''' </summary>
    Private Sub 選択処理_Click(sender As Object, e As EventArgs) Handles btn選択.Click, tsmi選択.Click, lv受信メール一覧.DoubleClick
        If lv受信メール一覧.SelectedIndices.Count = 0 Then
            MsgBox("翻訳する対象を選択してください。", MsgBoxStyle.OkOnly, "注意")
            Exit Sub
        End If

        Dim receivehost As String
        Dim receiveport As Integer
        Dim account As String
        Dim password As String

        Try
            With Settings.Instance
                receivehost = .ReceiveHost
                ' An empty port setting falls back to 110. A non-numeric value throws and is
                ' reported as a settings read error.
                If .ReceivePort <> "" Then receiveport = Integer.Parse(.ReceivePort) _
                Else receiveport = 110
                account = .SendSrvCredAccount
                ' The password is stored encrypted and decrypted here with the same key string
                ' that SaveReceivedMails and DisplayReceivedMails pass to Module1.
                password = Module1.DecryptString(.SendSrvCredPassword, "study")
            End With
        Catch ex As Exception
            MsgBox("設定ファイルの読み込みエラー", MsgBoxStyle.OkOnly, "受信中の異常発生")
            Exit Sub
        End Try

        Dim pop As PopClient = Nothing

        Try
            Dim serverAddress As IPAddress
            ' Only the first address returned by DNS is tried. An empty AddressList throws and is
            ' caught by the general error handler.
            serverAddress = Dns.GetHostEntry(receivehost).AddressList(0)

            Dim logon As New BasicPopLogon(account, password)
            ' The shared connection is closed and cleared before the private one opens, so
            ' 削除_Click refuses to delete after a selection until 最新化 runs again.
            If Not popSaved Is Nothing Then
                popSaved.Close()
                popSaved = Nothing
            End If
            pop = New PopClient(logon, serverAddress, receiveport)

            'SSLを使う場合は、サーバー証明書関連処理のイベントハンドラを設定
            If Settings.Instance.SslReceiveUse = True Then
                pop.AuthenticationProtocol = AuthenticationProtocols.Ssl
                ' With SSL enabled, CertificateValidation cancels the handshake, which the
                ' following check sees as Connect returning False.
                AddHandler pop.CertificateValidation, AddressOf CertificateValidation
            End If

            'サーバー証明書関連処理で図らずも処理がキャンセルされることを考慮し、
            'Falseの場合は中斷
            If Not pop.Connect Then
                MsgBox("サーバ接続失敗", MsgBoxStyle.OkOnly, "受信中の異常発生")
                Exit Sub
            End If

            '指定されたメールだけ取り込む
            Dim mailItem As MailData = pop.MailDatas(mailcount - lv受信メール一覧.SelectedIndices.Item(0) - 1)

            'ヘッダ
            If Not mailItem.ReadHeader Then
                MsgBox("データ受信に失敗しました", MsgBoxStyle.OkOnly, "受信中の異常発生")
            Else
                '読み取ったデータの利用--------------------------------
                Dim headStream As Stream = mailItem.HeaderStream
                ' Each header field read here replaces the matching text box on Form1. A missing
                ' header gives whatever the collection returns for an absent key. The translated
                ' subject is cleared so that a new translation starts empty.
                Dim readerhead As New TKMP.Reader.MailReader(headStream, True)

                'http://www.atmarkit.co.jp/bbs/phpBB/viewtopic.php?topic=72240&forum=2
                'ヘッダー情報ゲット
                Form1.Form1Instance.txSender.Text = readerhead.HeaderCollection("From") ' 送信者名
                Form1.Form1Instance.txRecipient.Text = readerhead.HeaderCollection("To") ' 受信者名
                Form1.Form1Instance.txCC.Text = readerhead.HeaderCollection("cc") ' 同報
                Form1.Form1Instance.txOrgnSubj.Text = readerhead.HeaderCollection("Subject") ' 原文件名
                Form1.Form1Instance.txDeliveryTime.Text = readerhead.HeaderCollection("Date") ' 原文送信時間
                Form1.Form1Instance.txSubject.Text = "" ' 訳文件名
            End If

            '本文(テキストのみかつ添付ファイル含む)
            If Not mailItem.ReadBody Then
                MsgBox("データ受信に失敗しました", MsgBoxStyle.OkOnly, "受信中の異常発生")
            Else
                '本文（テキストのみ）
                Dim reader本文 As New TKMP.Reader.MailReader(mailItem.DataStream)
                ' The body text is split on bare LF and rejoined with CRLF so the Windows text box
                ' shows line breaks.
                Form1.Form1Instance.txOrgn.Text = reader本文.MainText.Replace(vbLf, vbCrLf)
                Form1.Form1Instance.txBody.Text = ""

                '添付ファイル
                Form1.Form1Instance.lb添付ファイル.Items.Clear()
                If reader本文.FileCount() <> 0 Then
                    ' Attachments are only written when the mail has any, and the folder is
                    ' created on first use.
                    If Not IO.Directory.Exists("C:\temp\") Then
                        ' フォルダが存在しない場合は作成する
                        IO.Directory.CreateDirectory("C:\temp\")
                    End If
                    Dim attachment As TKMP.Reader.File
                    For Each attachment In reader本文.FileCollection
                        attachment.FileSave("C:\temp\")
                        ' Saving overwrites any file of the same name already in the folder. The
                        ' list box gets the full path so that Form1 can open it.
                        Form1.Form1Instance.lb添付ファイル.Items.Add("C:\temp\" + attachment.FileName)
                    Next
                End If
            End If

            ' The form closes even if the header or body read failed; those failures only produce
            ' a message box.
            Close()
        Catch ex As Exception
            MsgBox("メール受信中にエラーが発生しました。", MsgBoxStyle.OkOnly, "受信中の異常発生")
        Finally
            ' Runs on success, on error and on the early Exit Sub after a failed Connect, so the
            ' private connection never outlives this handler.
            If Not pop Is Nothing Then
                pop.Close()

            End If
        End Try

    End Sub

    ''' <summary>
    ''' Clears all three views of the list, namely the ListView, the saved encrypted list and the
    ''' in-memory cache, before refetching, so that they stay index-aligned with each other.
    ''' </summary>
    Private Sub 最新化_Click(sender As Object, e As EventArgs)
        With Settings.Instance
            lv受信メール一覧.Items.Clear() '一覧をクリア
            If Not .ReceivedMails Is Nothing Then .ReceivedMails.Clear() '受信済みデータをクリア
            ReceivedMailsTemp.Clear()
            ReceivedMails() '受信メールを読み込む
        End With
    End Sub

    ''' <summary>
    ''' Connects through the shared popSaved client and reads every header. For each mail it fills
    ''' the ListView and both stored lists, then saves the settings. The connection stays open
    ''' afterwards so that 削除_Click can delete through the same MailDatas indices.
    ''' </summary>
    Private Sub ReceivedMails()
        Dim receivehost As String
        Dim receiveport As Integer
        Dim account As String
        Dim password As String

        Try
            With Settings.Instance
                receivehost = .ReceiveHost
                If .ReceivePort <> "" Then receiveport = Integer.Parse(.ReceivePort) _
                Else receiveport = 110
                account = .SendSrvCredAccount
                password = Module1.DecryptString(.SendSrvCredPassword, "study")
            End With
        Catch ex As Exception
            MsgBox("設定ファイルの読み込みエラー", MsgBoxStyle.OkOnly, "受信中の異常発生")
            Exit Sub
        End Try
        'キャンセル可能な進捗状況表示 ローカルモードレス
        Dim progBar As New ProgressBar

        ' Raised before the progress display starts. It is lowered on the connection-failure exit,
        ' on success and in the error handler.
        ProgressStop = True '停止を要求する
        progBar.Main("　　メール受信しています...")
        Try
            Dim serverAddress As IPAddress
            serverAddress = Dns.GetHostEntry(receivehost).AddressList(0)

            Dim logon As New BasicPopLogon(account, password)

            If Not popSaved Is Nothing Then
                popSaved.Close()
            End If
            ' Any previous shared connection is closed first, so only one long-lived POP session
            ' exists at a time.
            popSaved = New PopClient(logon, serverAddress, receiveport)

            'SSLを使う場合は、サーバー証明書関連処理のイベントハンドラを設定
            If Settings.Instance.SslReceiveUse = True Then
                popSaved.AuthenticationProtocol = AuthenticationProtocols.Ssl
                AddHandler popSaved.CertificateValidation, AddressOf CertificateValidation
            End If

            'サーバー証明書関連処理で図らずも処理がキャンセルされることを考慮し、
            'Falseの場合は中斷
            If Not popSaved.Connect Then
                ProgressStop = False 'キャンセル動作終了
                MsgBox("サーバ接続失敗", MsgBoxStyle.OkOnly, "受信中の異常発生")
                Exit Sub
            End If

            'メール受信数
            'protected MailDatas() データ受信の仕組み
            'ReadHeader() ヘッダー情報
            ' ReadBody()  本文・添付ファイル
            '↑MailDatas()のインデックスを指定して受信を行う。

            If popSaved.MailDatas Is Nothing Then
                ' A server returning no MailDatas is treated as an empty mailbox rather than an
                ' error.
                mailcount = 0
            Else
                mailcount = popSaved.MailDatas.Length
            End If
            tbメール受信件数.Text = mailcount.ToString & " 件の着信"
            Dim ix As Long, mailSpam As String = ""
            '受信メールヘッダー読み込み
            For ix = 0 To mailcount - 1
                'ヘッダー情報を読み込む
                popSaved.MailDatas(ix).ReadHeader()
                'ヘッダー情報を加工
                Dim reader As New TKMP.Reader.MailReader(popSaved.MailDatas(ix).HeaderStream, True)
                ' IIf evaluates both branches, but here both are constant strings, so only
                ' IsSpam's result matters.
                mailSpam = IIf(IsSpam(reader, Settings.Instance.SendHost), "spam", "")
                ' Inserting at row 0 reverses the server order: after three mails, the rows are
                ' MailDatas(2), (1), (0), which is the order the index arithmetic in 選択処理 relies
                ' on.
                lv受信メール一覧.Items.Insert(0, New ListViewItem(New String() {mailSpam, reader.HeaderCollection.Item("Date"), reader.HeaderCollection.Item("From") _
                                                                                 , reader.HeaderCollection.Item("Subject")}))
                'リスト用配列にセットする
                SaveReceivedMails(mailSpam, reader.HeaderCollection.Item("Date"), reader.HeaderCollection.Item("From"), reader.HeaderCollection.Item("Subject"), ix)
            Next
            ' Saved only after every header has been read. An exception midway leaves the partial
            ' list unsaved, and the connection is discarded.
            Settings.SaveToXmlFile()
            ProgressStop = False 'キャンセル動作終了
        Catch ex As Exception
            '存在する場合は閉じる
            ProgressStop = False 'キャンセル動作終了
            ' The shared client is dropped on any failure, so deletion is blocked until a
            ' successful refresh.
            popSaved?.Close()
            popSaved = Nothing
            MsgBox("メール受信中にエラーが発生しました。", MsgBoxStyle.OkOnly, "受信中の異常発生")
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "受信中の異常発生")
        End Try
    End Sub
    ''' <summary>
    ''' Sets Cancel on every call, without inspecting the certificate or the arguments.
    ''' </summary>
    Private Sub CertificateValidation(ByVal sender As Object, ByVal e As CertificateValidationArgs)
        '検証に失敗したサーバー証明書は受け入れない
        e.Cancel = True
    End Sub
    ''' <summary>
    ''' Rebuilds the ListView without contacting the server. On the first call it decrypts each
    ''' saved line into ReceivedMailsTemp; later calls reuse that cache. Rows keep the stored order,
    ''' which is already newest-first.
    ''' </summary>
    Private Sub DisplayReceivedMails()
        Dim progBar As New ProgressBar
        ProgressStop = True '停止を要求する
        progBar.Main("受信済みメールを復元しています...")

        lv受信メール一覧.Items.Clear()
        If ReceivedMailsTemp Is Nothing Then
            ReceivedMailsTemp = New System.Collections.Specialized.StringCollection
            With Settings.Instance
                For Each line In .ReceivedMails
                    Dim buf As String
                    buf = Module1.DecryptString(line, "study")
                    ReceivedMailsTemp.Add(buf)
                    ' Each line has at least four colon-separated fields: mark, date, sender and
                    ' subject. Colons inside a field were stored as ChrW(0) and are restored here;
                    ' a fifth field, when present, is the server index.
                    Dim arr() As String = buf.Split(":"c)

                    lv受信メール一覧.Items.Add(New ListViewItem(New String() {arr(0), arr(1).Replace(ChrW(0), ":"c), arr(2).Replace(ChrW(0), ":"c), arr(3).Replace(ChrW(0), ":"c)}))
                Next
                tbメール受信件数.Text = .ReceivedMails.Count.ToString & " 件の着信"
                mailcount = .ReceivedMails.Count

            End With
        Else
            For Each buf In ReceivedMailsTemp
                Dim arr() As String = buf.Split(":"c)
                lv受信メール一覧.Items.Add(New ListViewItem(New String() {arr(0), arr(1).Replace(ChrW(0), ":"c), arr(2).Replace(ChrW(0), ":"c), arr(3).Replace(ChrW(0), ":"c)}))
            Next
            tbメール受信件数.Text = ReceivedMailsTemp.Count.ToString & " 件の着信"
            mailcount = ReceivedMailsTemp.Count

        End If
        ProgressStop = False 'progBar.Closeは使わない。内在する機能で終わっている
    End Sub
    ''' <summary>
    ''' Encodes one header row and prepends it to both lists, matching the ListView's insert-at-0
    ''' order. The encrypted copy in Settings holds four fields; the cache adds the server index as
    ''' a fifth.
    ''' </summary>
    Private Sub SaveReceivedMails(種類 As String, 送信日時 As String, 送信者 As String, 件名 As String, 受信インデックス As Long)

        Dim revisedsubj As String
        With Settings.Instance
            If .ReceivedMails Is Nothing Then
                .ReceivedMails = New System.Collections.Specialized.StringCollection
            End If

            If IsNothing(件名) Then
                revisedsubj = ""
            Else
                ' A missing subject is stored as empty. The date and sender are not checked this
                ' way, so a mail missing either header would throw on Replace.
                revisedsubj = 件名.Replace(":"c, ChrW(0))
            End If

            ' Example: mark "spam", subject "Re: hi" gives "spam:<date>:<sender>:Re" + ChrW(0) + "
            ' hi". That still splits into exactly four parts.
            Dim line As String = 種類 + ":" + 送信日時.Replace(":"c, ChrW(0)) + ":" + 送信者.Replace(":"c, ChrW(0)) + ":" + revisedsubj
            .ReceivedMails.Insert(0, Module1.EncryptString(line, "study")) '暗号化して格納

            ' The raw server index lets 削除_Click find the mail even after other rows have been
            ' removed.
            ReceivedMailsTemp.Insert(0, line + ":" + 受信インデックス.ToString)

        End With
    End Sub
    ''' <summary>
    ''' The fallback branch covers btn閉じる because only these four buttons are wired to this handler.
    ''' </summary>
    Private Sub マウスHover(sender As Object, e As EventArgs) Handles btn選択.MouseHover, btn閉じる.MouseHover, btn削除.MouseHover, btn最新化.MouseHover

        If sender Is btn選択 Then
            oldColor = btn選択.BackColor
            btn選択.BackColor = Color.LightBlue
        ElseIf sender Is btn最新化 Then
            oldColor = btn最新化.BackColor
            btn最新化.BackColor = Color.LightBlue
        ElseIf sender Is btn削除 Then
            oldColor = btn削除.BackColor
            btn削除.BackColor = Color.LightBlue
        Else
            oldColor = btn閉じる.BackColor
            btn閉じる.BackColor = Color.LightBlue
        End If

    End Sub

    Private Sub マウスLeave(sender As Object, e As EventArgs) Handles btn選択.MouseLeave, btn閉じる.MouseLeave, btn削除.MouseLeave, btn最新化.MouseLeave
        oldColor = Color.LightGray
        If sender Is btn選択 Then
            btn選択.BackColor = oldColor
        ElseIf sender Is btn最新化 Then
            btn最新化.BackColor = oldColor
        ElseIf sender Is btn削除 Then
            btn削除.BackColor = oldColor
        Else
            btn閉じる.BackColor = oldColor
        End If
    End Sub

    ''' <summary>
    ''' Deletes through the still-open shared connection. A prior refresh is therefore required, and
    ''' a selection made with 選択処理 closes that connection.
    ''' </summary>
    Private Sub 削除_Click(sender As Object, e As EventArgs)
        If popSaved Is Nothing Then
            MsgBox("削除する前にメールサーバと同期をとる必要があります。" & vbCrLf & "最新化ボタンをクリックして最新メールを受信してから" & vbCrLf & "削除操作してください。", MsgBoxStyle.OkOnly, "注意")
            Exit Sub
        End If

        Dim reply As MsgBoxResult
        If lv受信メール一覧.SelectedIndices.Count = 0 Then
            MsgBox("削除する対象のメールをマウス選択してください。", MsgBoxStyle.OkOnly, "注意")
            Exit Sub
        End If

        reply = MsgBox("受信メールを削除しますか？", MsgBoxStyle.OkCancel, "確認")
        Select Case reply
            Case vbOK
                Try
                    ' Walks the selected rows from the highest index down. Removing a row then
                    ' never shifts the lower selected indices still to be processed, and the
                    ' shrinking SelectedIndices stays valid for the next ix.
                    For ix = lv受信メール一覧.SelectedIndices.Count - 1 To 0 Step -1
                        Dim arr() As String = ReceivedMailsTemp(lv受信メール一覧.SelectedIndices.Item(ix)).Split(":"c)
                        ' Marks the mail for deletion by the index saved in the fifth field, not
                        ' by its current row position.
                        popSaved.MailDatas(CLng(arr(4))).Delete()

                        Settings.Instance.ReceivedMails.RemoveAt(lv受信メール一覧.SelectedIndices.Item(ix))
                        ReceivedMailsTemp.RemoveAt(lv受信メール一覧.SelectedIndices.Item(ix))
                        ' The ListView row must be removed last, since removing it changes
                        ' SelectedIndices, which the two lines above still read.
                        lv受信メール一覧.Items.RemoveAt(lv受信メール一覧.SelectedIndices.Item(ix))

                    Next
                    Settings.SaveToXmlFile()
                Catch ex As Exception
                    ' On any failure the shared session is discarded, and rows already removed
                    ' stay removed from the lists.
                    popSaved.Close()
                    popSaved = Nothing
                    MsgBox("メール削除中に異常検出しました。" & vbCrLf & "しばらくしてから最新化ボタンでメールを受信しなおしてください。", MsgBoxStyle.OkOnly, "注意")
                End Try


        End Select


    End Sub

    ''' <summary>
    ''' Releases the shared POP session, if one is open, before the form closes.
    ''' </summary>
    Private Sub 閉じる_Click(sender As Object, e As EventArgs)

        'サーバーとの専用の接続を開放
        If Not popSaved Is Nothing Then
            popSaved.Close()
            popSaved = Nothing
        End If

        Close()
    End Sub

    Private Function IsSpam(ByRef reader As TKMP.Reader.MailReader, smtpサーバ As String) As Boolean
        'http://www.anyamail.com/dotnet/deliveryheader.html
        Dim Pattern1 As String = ""
        Dim Pattern2 As String = ""
        Dim Pattern3 As String = ""
        Dim match As System.Text.RegularExpressions.Match
        Dim myMC As System.Text.RegularExpressions.MatchCollection
        Dim reg As System.Text.RegularExpressions.Regex

        Dim received As String = reader.HeaderCollection("Received")
        Dim [to] As String = reader.HeaderCollection("To")

        Dim to_address As String = ""
        '@の前後を取得
        Pattern1 = "([^<\s]+)@([^>\s]+)"
        reg = New System.Text.RegularExpressions.Regex(Pattern1)
        ' With several addresses in To, the last one matched wins. It is only tested for being
        ' non-empty.
        myMC = reg.Matches([to])
        For Each match In myMC
            to_address = match.Groups(1).Value & "@" & match.Groups(2).Value
        Next

        Dim send_server As String    'smtp送信サーバ

        If to_address = "" Then
            Return False
        End If
        send_server = ""
        'hostごとにsmtpサーバ名を配列に入れる
        Dim arr() As String = smtpサーバ.Split("."c)
        'jp以外のトップレベルドメイン対応
        If arr.Length < 2 Then
            Return False
        End If

        ' Picks the organisation label of the host: "example.com" gives "example",
        ' "mail.example.com" gives "example", and "mail.example.co.jp" skips "co" to also give
        ' "example".
        If arr.Length = 2 Then
            send_server = arr(0)
        ElseIf arr.Length >= 3 Then
            Dim index As Integer = arr.Length - 2
            '直上ルートが日本の場合にxxx.co.jp,xxx.ne.jp,www.go.jpがあり2つに上っている
            If arr(index) = "co" Or arr(index) = "or" _
            Or arr(index) = "ne" Or arr(index) = "ac" _
            Or arr(index) = "ad" Or arr(index) = "ed" _
            Or arr(index) = "go" Or arr(index) = "gr" Or arr(index) = "lg" Then
                send_server = arr(index - 1)
            Else
                send_server = arr(index)
            End If
        End If

        Dim from_line1 As String = ""
        Dim item_str As String = "from"
        '1行目
        Dim from_lines(100) As String
        Dim f As Integer = 0
        ' Splits the Received text into segments, each starting at an occurrence of "from" and
        ' running to the next one. At most 101 segments fit in from_lines, and the first empty
        ' slot ends the scan below.
        Dim end_pos As Integer = received.IndexOf(item_str)
        Dim start_pos As Integer = 0
        Dim check_pos As Integer = 0
        While end_pos >= 0
            '重複アリ
            check_pos = end_pos + item_str.Length
            If check_pos >= received.Length Then
                Exit While
            End If
            end_pos = received.IndexOf(item_str, check_pos)
            'startからendまでを取得
            from_lines(f) = received.Substring(start_pos, IIf(end_pos >= 0, end_pos, received.Length) - start_pos)
            If end_pos >= 0 Then
                start_pos = end_pos
                f = f + 1
            End If
        End While

        For Each line In from_lines
            If line = "" Then
                Exit For
            End If
            ' Group 1 is the text between "from" and "by", and group 2 is the text between "by"
            ' and "for". Segments without a "for" word never match.
            Pattern2 = "from(.*)?\bby\b(.*)?\bfor\b.*"
            reg = New System.Text.RegularExpressions.Regex(Pattern2)
            myMC = reg.Matches(line)
            For Each match In myMC
                'smtp送信サーバ名が1行目にあり、(IPアドレス)がない場合
                Pattern3 = ".*?\." & send_server & "\..*" 'ｊｐ以外は対応していない
                '送信ＩＰチェック
                If System.Text.RegularExpressions.Regex.IsMatch(match.Groups(2).Value, Pattern3) Then
                    ' Only hops whose "by" part contains ".<label>." are kept, and later matches
                    ' replace earlier ones.
                    from_line1 = match.Groups(1).Value
                End If
            Next
        Next
        '送信ＩＰチェック
        Dim Pattern3s(1) As String
        Pattern3s(0) = ".*?\(.*\[(\d{1,3}\.){3}\d{1,3}\]\).*"
        Pattern3s(1) = ".*?\(127.0.0.1\).*"

        'パターンマッチ調査箇所の第１行目から改行までを調査する
        Dim ret As Boolean = False

        ' Any IP pattern match means not spam. A kept hop with neither pattern is spam.
        If from_line1 <> "" Then
            For Each ipPattern In Pattern3s
                If System.Text.RegularExpressions.Regex.IsMatch(from_line1, ipPattern) Then
                    Return False
                End If
            Next
            ret = True
        Else
            Return False
        End If

        Return ret
    End Function
End Class
End Namespace
