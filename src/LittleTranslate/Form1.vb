' Drives the main window of a mail translation tool: it checks the chosen language pair and
' source, hands the work to EditItem or EditItemContext, and sends composed mail through
' SmtpClient. Form1_Load restores the previous session's fields from Form8's instance and decrypts
' stored sent and received mail once into the shared temp collections. 終了_Click writes the fields
' back, so the next load sees them. Sending parses the sender, recipient and CC boxes with one
' regex. SaveSendedMails then keeps an encrypted record in Settings and a plain one in
' SendedMailsTemp. Option Compare Text makes string comparisons here case-insensitive, including
' the control-name Select Case checks.
Option Compare Text

Imports Microsoft.Office.Interop
Imports System.Text.RegularExpressions
Imports System.Net.Mail

Namespace LittleTranslate
Public Class Form1

    ''' <summary>
    ''' Set to the current form in Form1_Load, so other code can reach this window without holding a
    ''' reference.
    ''' </summary>
    Public Shared Property Form1Instance As Form1


    ''' <summary>
    ''' Written by the hover handler; the leave handler overwrites it with LightGray before applying
    ''' it.
    ''' </summary>
    Dim oldColor As Color
    ''' <summary>
    ''' Counts timer ticks during the verification blink; reset to 0 when blinking starts and when
    ''' it ends.
    ''' </summary>
    Private 点滅回数 As Integer = 0

    '翻訳隔離
    Private Sub Translate(sender As Object, e As EventArgs, Reading As Boolean)

        ' Stays Nothing on the screen-input path; it is only filled from the open Outlook
        ' inspector.
        Dim item As Outlook.MailItem
        Dim langParam As Integer
        Dim targetID As Integer
        Dim myEditItem As EditItem = New EditItem

        Try

            '翻訳方法必須チェック
            If cbLang.SelectedIndex <> -1 Then
                ' The combo index is passed straight to EditItem.lang. Following the list built in
                ' Form1_Load, even indices translate into Japanese and odd ones translate out of
                ' it (0 is English→Japanese, 1 is Japanese→English).
                langParam = cbLang.SelectedIndex()
                cbLang.BackColor = Color.White
            Else
                cbLang.BackColor = Color.Cyan
                MsgBox("翻訳方法を選択してください。", MsgBoxStyle.OkOnly, "注意")
                Exit Sub
            End If

            '翻訳対象必須チェック
            If cbTargetsOfTranslate.SelectedIndex <> -1 Then
                targetID = cbTargetsOfTranslate.SelectedIndex
                cbTargetsOfTranslate.BackColor = Color.White
            Else
                cbTargetsOfTranslate.BackColor = Color.Cyan
                MsgBox("翻訳対象を選択してください。", MsgBoxStyle.OkOnly, "注意")
                Exit Sub
            End If

            ' Index 1 is "translate from mail"; every other selection takes the screen-input
            ' branch below.
            If cbTargetsOfTranslate.SelectedIndex = 1 Then

                'Outlookスタートチェック
                If MsgBox("Outlook で翻訳するメールを選択後開いた状態にしてください。", MsgBoxStyle.OkCancel, "注意") = MsgBoxResult.Cancel Then
                    Exit Sub
                End If

                '初期化
                txRecipient.Clear()
                txCC.Clear()
                txSender.Clear()
                txDeliveryTime.Clear()
                txSubject.Clear()
                txOrgnSubj.Clear()
                txBody.Clear()
                txOrgn.Clear()

                'Outlookインスタンスが管理者レベル以下なら入手可能（ポッシブルなのかはぎとり）　やはり管理者レベルでないと動作しなかた
                '前提　Outlook は管理者として実行しておくこと
                If Process.GetProcessesByName("OUTLOOK").Count > 0 Then
                    Dim oApp As Outlook.Application
                    Try
                        ' Attaches to the running Outlook instance. The process check above only
                        ' shows that Outlook runs; this call can still fail, and that failure is
                        ' reported as Outlook not running as administrator.
                        oApp = System.Runtime.InteropServices.Marshal.GetActiveObject("Outlook.Application")
                    Catch ex As Exception
                        MsgBox("Outlook が管理者として実行されていません。", MsgBoxStyle.OkOnly, "注意")

                        Exit Sub
                    End Try

                    ' ActiveInspector is the window of an opened item. A mail that is only
                    ' selected in the list gives Nothing here, hence the prompt to open it.
                    Dim insp As Outlook.Inspector = oApp.ActiveInspector()
                    If insp Is Nothing Then
                        MsgBox("翻訳するメールが選択後開かれていません。", MsgBoxStyle.OkOnly, "注意")
                        Exit Sub
                    Else
                        ' TryCast leaves item Nothing when the open item is not a MailItem, and
                        ' that value is what EditItem receives.
                        item = TryCast(insp.CurrentItem, Outlook.MailItem)
                        myEditItem.objItem = item
                    End If
                Else
                    MsgBox("Outlook(classic) が起動されていません。", MsgBoxStyle.OkOnly, "注意")
                    Exit Sub
                End If

            Else

                '画面入力翻訳では前回値クリア
                txSubject.Clear()
                txBody.Clear()

            End If

            ' EditItem gets the form itself, so its main() can read and fill this window's text
            ' boxes directly.
            myEditItem.form = Me
            myEditItem.lang = langParam
            myEditItem.wayOfTranslate = targetID

            myEditItem.reading = Reading
            myEditItem.main()

            item = Nothing

        Catch ex As Exception
            MsgBox("エラー[" + ex.Message + "]", MsgBoxStyle.OkOnly, "翻訳中の異常発生")
        End Try

    End Sub

    ' 828以降の追加
    Private Sub SaveSendedMails(送信日時 As String, 送信者 As String, 宛先 As String, ＣＣ As String, 件名 As String, 本文 As String)

        ' Settings is a shared singleton, so the collection created below persists across calls
        ' and is written out by SaveToXmlFile.
        Dim mySettings As Settings = Settings.Instance

        '送信したメール文字列を暗号化してコレクションに入れる
        If mySettings.SendedMails Is Nothing Then
            mySettings.SendedMails = New System.Collections.Specialized.StringCollection()
        End If

        Dim revisedsubj As String
        Dim revisedBody As String

        If IsNothing(件名) Then
            revisedsubj = ""
        Else
            ' Colons in subject and body become Chr(0) because ":" separates the six fields of the
            ' record built below. Sender, recipients and CC are joined unchanged.
            revisedsubj = 件名.Replace(":"c, Chr(0))
        End If

        If IsNothing(本文) Then
            revisedBody = ""
        Else
            revisedBody = 本文.Replace(":"c, Chr(0))
        End If

        ' Record layout: time:sender:to:cc:subject:body, where to and cc are semicolon-separated
        ' lists.
        Dim 送信履歴本体 As String = 送信日時 + ":" + 送信者 + ":" + 宛先 + ":" + ＣＣ + ":" + revisedsubj + ":" + revisedBody
        Dim encryptedSendedLine = EncryptString(送信履歴本体, "study")

        ' The persisted collection holds only encrypted lines, while SendedMailsTemp holds the
        ' same record in plain text for use during this session.
        mySettings.SendedMails.Add(encryptedSendedLine)
        SendedMailsTemp.Add(送信履歴本体)

        Settings.SaveToXmlFile()

        mySettings = Nothing

    End Sub

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Form1Instance = Me
        ' Mono gives each TextBox a ContextMenu of its own, shown instead of the ContextMenuStrip.
        For Each box In {txOrgnSubj, txOrgn, txSubject, txBody, TB件名非表示, TB本文非表示}
            box.ContextMenu = Nothing
        Next

        With cbTargetsOfTranslate '翻訳対象
            .Items.Clear()
            .Items.Add("画面入力から翻訳する")
            .Items.Add("メールから翻訳する")
            .Text = "翻訳対象を選択してください"
        End With

        With cbLang '言語
            .Items.Clear()
            .Items.Add("英語         → 日本")
            .Items.Add("日本         → 英語")
            .Items.Add("韓国         → 日本")
            .Items.Add("日本         → 韓国")
            .Items.Add("中国         → 日本")
            .Items.Add("日本         → 中国")
            .Items.Add("フランス      → 日本")
            .Items.Add("日本         → フランス")
            .Items.Add("ドイツ        → 日本")
            .Items.Add("日本         → ドイツ")
            .Items.Add("ロシア        → 日本")
            .Items.Add("日本         → ロシア")
            .Items.Add("スぺイン     → 日本")
            .Items.Add("日本         → スぺイン")
            .Items.Add("イタリア       → 日本")
            .Items.Add("日本         → イタリア")
            .Items.Add("ギリシャ      → 日本")
            .Items.Add("日本         → ギリシャ")
            .Items.Add("ハンガリー   → 日本")
            .Items.Add("日本         → ハンガリー")
            .Items.Add("インドネシア → 日本")
            .Items.Add("日本         → インドネシア")
            .Items.Add("ウクライナ   → 日本")
            .Items.Add("日本         → ウクライナ")
            .Text = "翻訳方法を選択してください"
        End With

        RB原文.Checked = True

        Dim mySettings As Settings = Settings.Instance

        ' Decryption runs only when both temp collections are still Nothing. A form reopened later
        ' in the same session reuses the collections already filled.
        If ReceivedMailsTemp Is Nothing And SendedMailsTemp Is Nothing Then
            ' Setting ProgressStop before ProgressBar.Main makes the bar display-only while the
            ' stored lines are decrypted.
            ProgressStop = True '単に表示するだけの進捗状況バーにする
            ProgressBar.Main("送受信済みメールを復元しています...")

            ReceivedMailsTemp = New System.Collections.Specialized.StringCollection()
            If Not mySettings.ReceivedMails Is Nothing Then
                For Each line As String In mySettings.ReceivedMails
                    Dim decryptline = DecryptString(line, "study")
                    ReceivedMailsTemp.Add(decryptline)
                Next
            End If

            SendedMailsTemp = New System.Collections.Specialized.StringCollection()
            If Not mySettings.SendedMails Is Nothing Then
                For Each line As String In mySettings.SendedMails
                    Dim decryptline = DecryptString(line, "study")
                    SendedMailsTemp.Add(decryptline)
                Next
            End If

            ProgressStop = False
        End If

        '前回値をフォームにセット
        txOrgnSubj.Text = Form8.Form8Instance.txOrgnSubj.Text
        txSubject.Text = Form8.Form8Instance.txSubject.Text
        txOrgn.Text = Form8.Form8Instance.txOrgn.Text
        txBody.Text = Form8.Form8Instance.txBody.Text
        cbLang.SelectedIndex = Form8.Form8Instance.cbLang.SelectedIndex
        ' Assigning SelectedIndex here may raise the combo boxes' change events, so it runs after
        ' their item lists are rebuilt above.
        cbTargetsOfTranslate.SelectedIndex = Form8.Form8Instance.cbTargetsOfTranslate.SelectedIndex

        Me.ActiveControl = txOrgn

        mySettings = Nothing

    End Sub

    Private Sub 添付ファイル_DragDrop(sender As Object, e As DragEventArgs) Handles lb添付ファイル.DragDrop
        ' ドロップされたすべてのファイル名を取得する
        Dim fileName As String() = CType(e.Data.GetData(DataFormats.FileDrop, False), String())
        ' ドロップされたすべてのファイル名をListBoxに追加する
        Dim s As String
        For Each s In fileName
            ' 存在するファイルのみ追加します
            If System.IO.File.Exists(s) Then
                lb添付ファイル.Items.Add(s)
            End If
        Next
    End Sub


    Private Sub 添付ファイル_DragEnter(sender As Object, e As DragEventArgs) Handles lb添付ファイル.DragEnter
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            e.Effect = DragDropEffects.Copy
        Else
            e.Effect = DragDropEffects.None
        End If
    End Sub

    Private Sub 添付ファイル_Click(sender As Object, e As EventArgs) Handles btn添付ファイル.Click, tsmiファイルを選択する.Click
        Dim fileName As String()
        ' Both the button and the context-menu item share this handler; the dialog's array of
        ' paths is filtered the same way as dropped files.
        fileName = ファイル名選択ダイアログ()
        ' 選択されたすべてのファイル名をListBoxに追加する
        Dim s As String
        For Each s In fileName
            ' 存在するファイルのみ追加します
            If System.IO.File.Exists(s) Then
                lb添付ファイル.Items.Add(s)
            End If
        Next
    End Sub

    Private Sub 選択を取り消し_Click(sender As Object, e As EventArgs) Handles tsmi選択を取り消し.Click

        ' Walks the selected indices from last to first, so removing an item does not shift the
        ' positions of selections still to be visited.
        For I = lb添付ファイル.SelectedIndices.Count() - 1 To 0 Step -1

            If MsgBoxResult.Ok = MsgBox("添付ファイルを取り消しますか？" & vbCrLf & lb添付ファイル.Items(lb添付ファイル.SelectedIndices(I)).ToString(), MsgBoxStyle.OkCancel, "確認") Then
                lb添付ファイル.Items.RemoveAt(lb添付ファイル.SelectedIndices(I))
            End If
        Next

    End Sub

    ''' <summary>
    ''' This opens Form7 modally when one of the boxes is entered. Case Else covers txCC, the
    ''' only other control this handler is attached to.
    ''' </summary>
    Private Sub テキストBOX編集_Enter(sender As Object, e As EventArgs) Handles txSender.Enter, txRecipient.Enter, txCC.Enter
        Dim zoomForm As Form7 = New Form7

        Select Case DirectCast(sender, Control).Name
            Case "txSender"
                zoomForm.txズーム領域.Text = txSender.Text
                zoomForm.lb入力方法ヘルプ.Text = "設定例： 田中<tanaka@mail.co.jp>, tanaka@mail.co.jp"
            Case "txRecipient"
                zoomForm.txズーム領域.Text = txRecipient.Text
                zoomForm.lb入力方法ヘルプ.Text = "設定例： 山田<yamada@mail.co.jp>; <suzuki@mail.co.jp>;"
            Case Else
                zoomForm.txズーム領域.Text = txCC.Text
                zoomForm.lb入力方法ヘルプ.Text = "設定例： 山田<yamada@mail.co.jp>; <suzuki@mail.co.jp>;"
        End Select

        ' Form7 gets the originating box as zoomedObj, presumably to write edited text back to it;
        ' ShowDialog blocks until the zoom window closes.
        zoomForm.zoomedObj = sender
        zoomForm.StartPosition = FormStartPosition.CenterScreen
        zoomForm.ShowDialog()

    End Sub

    Private Sub テキストBOX_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txCC.KeyPress, txDeliveryTime.KeyPress, txOrgnSubj.KeyPress, txRecipient.KeyPress, txSender.KeyPress, txSubject.KeyPress
        ' Blocks Enter in the single-line header and subject boxes; txOrgn and txBody are not in
        ' the Handles list and still accept line breaks.
        If CType(e.KeyChar, String) = vbCr Then
            '改行を入力させない
            e.Handled = True
        End If
    End Sub

    Private Sub 選択範囲の翻訳_件名_Click(sender As Object, e As EventArgs) Handles tsmi選択範囲の翻訳_件名.Click

        選択範囲の翻訳(sender, e, False)

    End Sub

    Private Sub 選択範囲の翻訳_本文_Click(sender As Object, e As EventArgs) Handles tsmi選択範囲の翻訳_本文.Click

        選択範囲の翻訳(sender, e, False)

    End Sub

    ''' <summary>
    ''' The Reading flag is accepted for symmetry with Translate; both callers pass False.
    ''' </summary>
    Private Sub 選択範囲の翻訳(sender As Object, e As EventArgs, Reading As Boolean)
        Dim langParam As Integer
        Dim myContext As EditItemContext

        '翻訳方法必須チェック
        If cbLang.SelectedIndex <> -1 Then
            langParam = cbLang.SelectedIndex()
            cbLang.BackColor = Color.White
        Else
            cbLang.BackColor = Color.Cyan
            MsgBox("翻訳方法を選択してください。")
            Exit Sub
        End If

        Dim ownerMenu = CType(sender, ToolStripMenuItem).Owner
        ' SourceControl is the text box that opened the context menu, so one handler serves every
        ' box sharing that ContextMenuStrip.
        Dim selectedTextControl As Control = DirectCast(ownerMenu, ContextMenuStrip).SourceControl
        Dim isSelected As Boolean = True
        Dim selectedText As String = ""

        Select Case selectedTextControl.Name
            Case "txOrgnSubj"
                If txOrgnSubj.SelectionLength() = 0 Then
                    isSelected = False
                Else
                    selectedText = txOrgnSubj.SelectedText()
                End If
            Case "txSubject"
                If txSubject.SelectionLength() = 0 Then
                    isSelected = False
                Else
                    selectedText = txSubject.SelectedText()
                    ' txSubject and txBody hold translated text, so the language pair is reversed
                    ' before translating a selection from them. A result of -1 is handled like an
                    ' empty selection.
                    langParam = 逆方向翻訳言語ToFrom検索(cbLang.SelectedIndex)
                    If langParam = -1 Then
                        isSelected = False
                    End If
                End If
            Case "txOrgn"
                If txOrgn.SelectionLength() = 0 Then
                    isSelected = False
                Else
                    selectedText = txOrgn.SelectedText()
                End If
            Case "txBody"
                If txBody.SelectionLength() = 0 Then
                    isSelected = False
                Else
                    selectedText = txBody.SelectedText()
                    langParam = 逆方向翻訳言語ToFrom検索(cbLang.SelectedIndex)
                    If langParam = -1 Then
                        isSelected = False
                    End If
                End If
        End Select


        ' Any other source control, or an empty selection, lands here with isSelected still True
        ' only if it matched none of the cases. In that case selectedText stays "" and translation
        ' still runs.
        If Not isSelected Then
            MsgBox("翻訳を試したい箇所を選択してください。", MsgBoxStyle.OkOnly, "注意")
            Exit Sub
        End If

        myContext = New EditItemContext
        myContext.lang = langParam
        myContext.selectedText = selectedText
        myContext.main()

    End Sub

    Private Sub マウスHover(sender As Object, e As EventArgs) Handles btn添付ファイル.MouseHover


        ' Remembers the button colour before highlighting it.
        If sender Is btn添付ファイル Then
            oldColor = btn添付ファイル.BackColor
            btn添付ファイル.BackColor = Color.LightBlue
        End If
    End Sub

    Private Sub マウスLeave(sender As Object, e As EventArgs) Handles btn添付ファイル.MouseLeave


        ' The leave handler always restores LightGray, whatever the hover handler saved.
        oldColor = Color.LightGray
        If sender Is btn添付ファイル Then

            btn添付ファイル.BackColor = oldColor
        End If
    End Sub
    Private Sub TBtransOrg_Scroll(sender As Object, e As EventArgs) Handles TBtransOrg.Scroll

        Dim myFontSize As Integer
        ' Maps the track bar to point sizes in steps. For example, a value of 12 or 13 falls into
        ' "< 14" and gives 12 pt; 30 falls into "< 35" and gives 28 pt; 69 and above give 72 pt.
        Select Case TBtransOrg.Value()
            Case Is < 10
                myFontSize = 8
            Case Is < 11
                myFontSize = 10
            Case Is < 12
                myFontSize = 11
            Case Is < 14
                myFontSize = 12
            Case Is < 16
                myFontSize = 14
            Case Is < 18
                myFontSize = 16
            Case Is < 20
                myFontSize = 18
            Case Is < 22
                myFontSize = 20
            Case Is < 24
                myFontSize = 22
            Case Is < 26
                myFontSize = 24
            Case Is < 28
                myFontSize = 26
            Case Is < 35
                myFontSize = 28
            Case Is < 47
                myFontSize = 36
            Case Is < 69
                myFontSize = 48
            Case Else
                myFontSize = 72
        End Select

        txOrgn.Font() = New Font("MS UI Gothic", myFontSize, FontStyle.Regular)

    End Sub
    Private Sub TBtranslated_Scroll(sender As Object, e As EventArgs) Handles TBtranslated.Scroll
        Dim myFontSize As Integer
        ' Same step table as TBtransOrg_Scroll, applied to the translated body instead of the
        ' original.
        Select Case TBtranslated.Value()
            Case Is < 10
                myFontSize = 8
            Case Is < 11
                myFontSize = 10
            Case Is < 12
                myFontSize = 11
            Case Is < 14
                myFontSize = 12
            Case Is < 16
                myFontSize = 14
            Case Is < 18
                myFontSize = 16
            Case Is < 20
                myFontSize = 18
            Case Is < 22
                myFontSize = 20
            Case Is < 24
                myFontSize = 22
            Case Is < 26
                myFontSize = 24
            Case Is < 28
                myFontSize = 26
            Case Is < 35
                myFontSize = 28
            Case Is < 47
                myFontSize = 36
            Case Is < 69
                myFontSize = 48
            Case Else
                myFontSize = 72
        End Select


        txBody.Font() = New Font("MS UI Gothic", myFontSize, FontStyle.Regular)
    End Sub

    Private Sub 終了_Click(sender As Object, e As EventArgs)
        '決まり事それは終了時の前回値をセットする

        Form8.Form8Instance.txOrgnSubj.Text = txOrgnSubj.Text
        Form8.Form8Instance.txSubject.Text = txSubject.Text
        Form8.Form8Instance.txOrgn.Text = txOrgn.Text
        Form8.Form8Instance.txBody.Text = txBody.Text
        Form8.Form8Instance.cbLang.SelectedIndex = cbLang.SelectedIndex
        ' The target is reset to index 0 (screen input), so the next load never opens on the
        ' Outlook path.
        Form8.Form8Instance.cbTargetsOfTranslate.SelectedIndex = 0
        Me.Close()
    End Sub

    Private Sub 送信_Click(sender As Object, e As EventArgs)
        Dim relayHost As String
        Dim relayPort As String
        Dim myAccount As String
        Dim myPassword As String

        '文字種判定にIsNumericを、文字列に対してLengthで長さを調べることが多いですが
        '、Regexのメソッドをつかうといろんな文字列を簡単に且つ柔軟に判定できます。
        '正規表現を使って文字列判定を行う方法を紹介していきます。 今回はメールアドレス判定に使えそうな正規表現を見つけました。
        Dim mailRegex As Regex = New Regex("([^<>;:,]*)<([^>]+)>")
        Dim matchList As MatchCollection
        Dim senderName As String, senderMailAddress As String
        Dim arrRecipientName As New ArrayList
        Dim arrRecipientMailAddress As New ArrayList
        Dim revisedRecipients As String
        Dim arrCCName As New ArrayList
        Dim arrCCMailAddress As New ArrayList
        Dim revisedCC As String

        If trialOver Then
            MsgBox("試用期間が超過しました。", MsgBoxStyle.OkOnly, "注意")
            Exit Sub
        End If

        Try
            Dim mySettings As Settings = Settings.Instance
            relayHost = mySettings.SendHost()
            relayPort = mySettings.SendPort()
            myAccount = mySettings.SendSrvCredAccount()
            ' The stored password is encrypted; it is decrypted only when non-empty, and an empty
            ' one stops sending below.
            If mySettings.SendSrvCredPassword.Length <> 0 Then
                myPassword = DecryptString(mySettings.SendSrvCredPassword(), "study")
            Else
                myPassword = ""
            End If

            mySettings = Nothing

            If relayHost = "" Or myAccount = "" Or myPassword = "" Then
                MsgBox("送信メールサーバー、認証アカウント、認証パスワードのいずれかが設定されていません。" & vbCrLf & "設定ボタンで設定してください。", MsgBoxStyle.OkOnly, "入力エラー")
                Exit Sub
            End If

        Catch ex As Exception
            MsgBox("設定ファイルの読み込みエラー", MsgBoxStyle.OkOnly, "送信中の異常発生")
            Exit Sub
        End Try


        '入力検証
        If txSender.Text = "" Then
            MsgBox("送信者は省略できません。" & vbCrLf & "設定例： 田中<tanaka@mail.co.jp>, tanaka@mail.co.jp", MsgBoxStyle.OkOnly, "入力エラー")
            Exit Sub
        Else
            With mailRegex.Match(txSender.Text)
                If .Success Then
                    senderName = .Groups(1).Value
                    senderMailAddress = .Groups(2).Value
                Else
                    senderName = ""
                    ' Without a "name<address>" match, the whole trimmed text is taken as the
                    ' address with an empty display name.
                    senderMailAddress = txSender.Text.Trim
                End If
            End With

        End If


        If txRecipient.Text = "" Then
            MsgBox("宛先は省略できません。" & vbCrLf & "設定例： 山田<yamada@mail.co.jp>; <suzuki@mail.co.jp>;", MsgBoxStyle.OkOnly, "入力エラー")
            Exit Sub
        Else
            matchList = mailRegex.Matches(txRecipient.Text)
            For Each mt In matchList
                arrRecipientName.Add(mt.Groups(1).Value)
                arrRecipientMailAddress.Add(mt.Groups(2).Value)
            Next
        End If

        ' Text that has no "<...>" part yields no matches, so a bare address typed in the
        ' recipient box is rejected here.
        If arrRecipientName.Count = 0 Then
            MsgBox("宛先の設定を確認してください。" & vbCrLf & "設定例： 山田<yamada@mail.co.jp>; <suzuki@mail.co.jp>;", MsgBoxStyle.OkOnly, "入力エラー")
            Exit Sub
        End If

        revisedRecipients = ""
        For I = 1 To arrRecipientName.Count
            If arrRecipientName(I - 1) = "" Then
                revisedRecipients = revisedRecipients & "<" & arrRecipientMailAddress(I - 1) & ">, " & vbCrLf
            Else
                revisedRecipients = revisedRecipients & arrRecipientName(I - 1) & "<" & arrRecipientMailAddress(I - 1) & ">, " & vbCrLf
            End If
        Next
        ' Each entry ends with ", " plus CR LF, which is four characters. Cutting four removes
        ' only the trailing separator, so two entries give "A<a>, " CR LF "<b>".
        revisedRecipients = revisedRecipients.Substring(0, revisedRecipients.Length - 4)

        matchList = mailRegex.Matches(txCC.Text)
        For Each mt In matchList
            arrCCName.Add(mt.Groups(1).Value)
            arrCCMailAddress.Add(mt.Groups(2).Value)
        Next
        revisedCC = ""
        For I = 1 To arrCCName.Count
            If arrCCName(I - 1) = "" Then
                revisedCC = revisedCC & "<" & arrCCMailAddress(I - 1) & ">, " & vbCrLf
            Else
                revisedCC = revisedCC & arrCCName(I - 1) & "<" & arrCCMailAddress(I - 1) & ">, " & vbCrLf
            End If
        Next

        ' CC is optional; with no matches revisedCC stays "", and the trailing-separator cut is
        ' skipped to avoid a negative length.
        If revisedCC <> "" Then
            revisedCC = revisedCC.Substring(0, revisedCC.Length - 4)
        End If

        If MsgBoxResult.Ok = MsgBox("以下のメールを送信しますか？" & vbCrLf & vbCrLf & "送信者 ==> " & IIf(senderName <> "", senderName & "<" & senderMailAddress & ">", senderMailAddress) & vbCrLf & vbCrLf & "宛先　  ==> " & revisedRecipients & vbCrLf & vbCrLf & "ＣＣ 　   ==> " & IIf(revisedCC <> "", revisedCC, "(省略)") & vbCrLf & vbCrLf & "件名　  ==> " & txSubject.Text.Trim & vbCrLf & vbCrLf & "添付ファイル ==> " & IIf(lb添付ファイル.Items.Count <> 0, "添付あり", "添付なし"), MsgBoxStyle.OkCancel, "設定内容の確認") Then
            '送信クラス
            Try
                Dim msg As New System.Net.Mail.MailMessage
                ' From の指定。3番目の引数で表示名のエンコーディングを指定できます。
                ' このサンプルではエンコーディングにUTF-8を指定しています。
                '送信者
                Dim enc = System.Text.Encoding.GetEncoding("UTF-8")
                ' UTF-8 is used to encode the display names, so Japanese names survive in the
                ' headers.
                msg.From = New MailAddress(senderMailAddress, senderName, enc)

                '宛先
                For I = 1 To arrRecipientMailAddress.Count
                    msg.To.Add(New MailAddress(arrRecipientMailAddress(I - 1), arrRecipientName(I - 1), enc))
                Next

                'ＣＣ
                For I = 1 To arrCCMailAddress.Count
                    msg.CC.Add(New MailAddress(arrCCMailAddress(I - 1), arrCCName(I - 1), enc))
                Next

                ' 件名
                msg.Subject = txSubject.Text.Trim

                ' 送信本文
                msg.Body = txBody.Text


                Dim mailSender As New SmtpClient
                mailSender.Host = relayHost
                If relayPort <> "" Then
                    ' Integer.Parse throws on a non-numeric port; the surrounding Try reports that
                    ' as a send error.
                    mailSender.Port = Integer.Parse(relayPort)
                Else
                    mailSender.Port = 587 'ポートのデフォルト設定 587？
                End If


                ' ネットワークを経由して送信するモードに設定
                mailSender.DeliveryMethod = SmtpDeliveryMethod.Network

                ' SMTP AUTHユーザー名、パスワードの設定
                mailSender.Credentials = New System.Net.NetworkCredential(myAccount, myPassword)

                ' 添付ファイル
                For Each item In lb添付ファイル.Items()
                    ' Each list entry is a full file path, and Attachment opens the file by that
                    ' path.
                    msg.Attachments.Add(New Attachment(item))
                Next

                If Settings.Instance.SslSendUse Then
                    mailSender.EnableSsl = True
                End If
                ' The timeout is 100000 ms, the framework's default, so a mail with attachments
                ' over a slow link is still sent. A server that takes longer makes Send throw, and
                ' the mail is treated as not sent.
                mailSender.Timeout = 100000

                ' 送信...
                mailSender.Send(msg)
                msg.Dispose()
                mailSender.Dispose()

                ' Runs only after Send succeeds, so a failed send leaves no history record. The
                ' timestamp has 14 digits, and the separator replacement turns the multi-line
                ' lists back into semicolon-separated ones.
                SaveSendedMails(DateTime.Now.ToString("yyyyMMddHHmmss"), IIf(senderName <> "", senderName & "<" & senderMailAddress & ">", senderMailAddress), revisedRecipients.Replace(", " & vbCrLf, ";"), revisedCC.Replace(", " & vbCrLf, ";"), txSubject.Text.Trim(), txBody.Text.Trim())

                MsgBox("メール送信しました。", MsgBoxStyle.OkOnly, "メール送信完了")

            Catch ex As Exception
                MsgBox("メール送信エラー", MsgBoxStyle.OkOnly, "送信中の異常発生")
            End Try

        End If


    End Sub

    Private Sub 送信履歴_Click(sender As Object, e As EventArgs)
        Dim historyForm As Form4 = New Form4

        historyForm.StartPosition = FormStartPosition.CenterScreen
        historyForm.Show()
    End Sub

    Private Sub 受信_Click(sender As Object, e As EventArgs)

        If trialOver Then
            MsgBox("試用期間が超過しました。", MsgBoxStyle.OkOnly, "注意")
            Exit Sub
        End If

        Dim mySettings As Settings = Settings.Instance

        ' Receiving uses the same credential account and password fields as sending, so both must
        ' be set along with the receive host.
        If mySettings.ReceiveHost = "" Or mySettings.SendSrvCredAccount = "" Or mySettings.SendSrvCredPassword = "" Then
            MsgBox("受信メールサーバー、認証アカウント、認証パスワードのいずれかが設定されていません。" & vbCrLf & "設定ボタンで設定してください。", MsgBoxStyle.OkOnly, "入力エラー")
            Exit Sub
        End If

        mySettings = Nothing

        Dim receiveForm As Form5 = New Form5

        receiveForm.StartPosition = FormStartPosition.CenterScreen
        receiveForm.ShowDialog()

    End Sub

    Private Sub 翻訳_Click(sender As Object, e As EventArgs)

        If trialOver Then
            MsgBox("試用期間が超過しました。", MsgBoxStyle.OkOnly, "注意")
            Exit Sub
        End If

        Translate(sender, e, False)

    End Sub

    Private Sub 翻訳音声_Click(sender As Object, e As EventArgs)

        If trialOver Then
            MsgBox("試用期間が超過しました。", MsgBoxStyle.OkOnly, "注意")
            Exit Sub
        End If

        Translate(sender, e, True)

    End Sub

    Private Sub 翻訳中止_Click(sender As Object, e As EventArgs)
        ' Sets a shared flag that the translation loop presumably polls; nothing here resets it.
        breakLoop = True
    End Sub

    Private Sub 設定_Click(sender As Object, e As EventArgs)
        Form3Front.StartPosition = FormStartPosition.CenterScreen
        Form3Front.Show()
    End Sub

    Private Sub ヘルプ_Click(sender As Object, e As EventArgs)
        ' The help file is looked up next to the executable.
        Help.ShowHelp(Me, Application.StartupPath() & "\help.chm")

    End Sub
    Private Sub 本文_MouseWheel(sender As Object, e As MouseEventArgs) Handles txOrgn.MouseWheel, txBody.MouseWheel
        Dim txBox As TextBox

        txBox = CType(sender, TextBox)

        ' Only Ctrl plus the wheel resizes; a plain wheel scrolls as usual.
        If Control.ModifierKeys = Keys.Control Then '拡張キーコード
            If (e.Delta > 0) Then
                If txBox.Name = "txOrgn" Then
                    txOrgn.Font = New Font(txOrgn.Font.FontFamily, txOrgn.Font.Size + 1)
                Else
                    txBody.Font = New Font(txBody.Font.FontFamily, txBody.Font.Size + 1)
                End If
            ElseIf txBox.Font.Size > 1 Then
                If txBox.Name = "txOrgn" Then
                    txOrgn.Font = New Font(txOrgn.Font.FontFamily, txOrgn.Font.Size - 1)
                Else
                    txBody.Font = New Font(txBody.Font.FontFamily, txBody.Font.Size - 1)
                End If
            End If
        End If
    End Sub

    Private Sub CB翻訳検証_CheckedChanged(sender As Object, e As EventArgs) Handles CB翻訳検証.CheckedChanged
        'テストもしくは検証のため入出力を入れ換えて再翻訳する。

        If CB翻訳検証.Checked() = True Then
            点滅回数 = 0
            ' The counter is reset before the timer starts, so each check gives a full run of
            ' ticks.
            TE翻訳検証点滅.Enabled = True '点滅による警告を開始する
        Else
            SplitContainer25.Panel2.BackColor = Color.LightSteelBlue
            TE翻訳検証点滅.Enabled = False '点滅による警告を停止する
        End If
    End Sub

    Private Sub RB原文_CheckedChanged(sender As Object, e As EventArgs) Handles RB原文.CheckedChanged
        ' The radio buttons act only in verification mode. Outside it they change checked state
        ' without swapping any text.
        If CB翻訳検証.Checked() Then
            TE翻訳検証点滅.Enabled = False '点滅による警告を停止する
            SplitContainer25.Panel2.BackColor = Color.LightSteelBlue

            If RB原文.Checked() = True Then
                ' The other button is cleared by hand, and the swap is skipped on the unchecking
                ' event, so each user change swaps exactly once.
                RB検証後.Checked = False
                件名本文表示切り替え()
            End If
        End If

    End Sub

    Private Sub RB検証後_CheckedChanged(sender As Object, e As EventArgs) Handles RB検証後.CheckedChanged
        If CB翻訳検証.Checked() Then
            TE翻訳検証点滅.Enabled = False '点滅による警告を停止する
            SplitContainer25.Panel2.BackColor = Color.LightSteelBlue

            If RB検証後.Checked() = True Then
                RB原文.Checked = False
                件名本文表示切り替え()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Swaps the visible original subject and body with the hidden boxes that hold the other
    ''' version. Running it twice restores the first state.
    ''' </summary>
    Private Sub 件名本文表示切り替え()
        Dim bufferAreaForChange As String

        ' A hidden box that is empty leaves its visible box unchanged, so an unverified field is
        ' never blanked.
        If TB件名非表示.Text <> "" Then
            bufferAreaForChange = TB件名非表示.Text()
            TB件名非表示.Text = txOrgnSubj.Text()
            txOrgnSubj.Text = bufferAreaForChange
        End If

        If TB本文非表示.Text <> "" Then
            bufferAreaForChange = TB本文非表示.Text()
            TB本文非表示.Text = txOrgn.Text()
            txOrgn.Text = bufferAreaForChange
        End If

    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles TE翻訳検証点滅.Tick
        点滅回数 += 1

        ' Ticks 1 to 10 alternate the colour; tick 11 stops the timer, resets the counter and
        ' restores LightSteelBlue.
        If 点滅回数 > 10 Then 'このタイマーは10回点滅したら停止して、もとの色に戻す
            TE翻訳検証点滅.Enabled = False
            点滅回数 = 0
            SplitContainer25.Panel2.BackColor = Color.LightSteelBlue

            Exit Sub
        End If

        ' Toggles by comparing with White. Any other starting colour becomes White on the first
        ' tick.
        If SplitContainer25.Panel2.BackColor = Color.White Then
            SplitContainer25.Panel2.BackColor = Color.LightSteelBlue
        Else
            SplitContainer25.Panel2.BackColor = Color.White
        End If

    End Sub

End Class
End Namespace
