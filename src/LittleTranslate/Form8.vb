' Runs the translation window: the user enters text in the source subject and body boxes and picks
' one of 24 language-pair entries, and the translate handlers check those choices before handing
' the form, pair index and reading flag to EditItemTranOnly, whose output goes to txSubject and
' txBody. Load publishes the form through Form8Instance, reads settings and runs 登録チェック once per
' process, then upgrades stored settings stage by stage, keyed on VersionUp. The shared flags
' trialOver, breakLoop and ProgressStop link these handlers to other code. Close_Common must run
' before the window goes, so popSaved is closed and settings are saved. Option Compare Text makes
' every string comparison here case-insensitive, including control names and VersionUp stages.
Option Compare Text

Namespace LittleTranslate
Public Class Form8
    ''' <summary>
    ''' Set on each Load so other code can reach the open window; nothing in this class clears it.
    ''' </summary>
    Public Shared Property Form8Instance() As Form8

    ''' <summary>
    ''' Counts timer ticks in the current blink run; it is reset to 0 when verification is switched
    ''' on and when a run ends.
    ''' </summary>
    Private 点滅回数 As Integer = 0

    Public Sub New()
        ' この呼び出しは、Windows フォーム デザイナーで必要です。
        InitializeComponent()
        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        ' Mono gives each TextBox a ContextMenu of its own, shown instead of the ContextMenuStrip.
        For Each box In {txOrgnSubj, txOrgn, txSubject, txBody}
            box.ContextMenu = Nothing
        Next
    End Sub

    ''' <summary>
    ''' Close_Common runs on every close path, including the title-bar button; setting Cancel to
    ''' False lets the close go ahead after the cleanup.
    ''' </summary>
    Private Sub Form8_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        Call Me.Close_Common()

        e.Cancel = False
    End Sub

    ''' <summary>
    ''' Two progress stages, each bracketed by ProgressStop True and False: first popSaved is closed
    ''' if one exists, then Settings are written, which also stores the trial stamp and migrated
    ''' values set during Load; 用語集削除 runs last.
    ''' </summary>
    Public Sub Close_Common()

        Dim ProgressBar1 As New ProgressBar

        ProgressStop = True
        ProgressBar1.Main("　　サーバ接続を切断しています...")

        If popSaved IsNot Nothing Then
            popSaved.Close()
        End If

        ProgressStop = False

        ProgressStop = True
        ProgressBar1.Main("　　メール情報を保存しています...")
        Settings.SaveToXmlFile()
        ProgressStop = False

        Call 用語集削除()

    End Sub

    ''' <summary>
    ''' reading is passed unchanged to EditItemTranOnly: 翻訳_Click sends False and 翻訳音声_Click sends
    ''' True. An exception from EditItemTranOnly.main is caught and shown in a message box, so it
    ''' does not escape the click handler.
    ''' </summary>
    Private Sub Translate(ByVal sender As System.Object, ByVal e As System.EventArgs, ByVal reading As Boolean)

        Dim editItem As New EditItemTranOnly

        Try
            Dim lang As Integer
            Dim wayOfTranslate As Integer

            ' cbLang starts with only prompt text and SelectedIndex -1, so a first click without
            ' choosing a pair turns the box cyan, shows the prompt and stops; a later valid choice
            ' turns it white again.
            If cbLang.SelectedIndex <> -1 Then
                ' The index is the pair code: each even index is a language to Japanese and the
                ' next odd index is the reverse, e.g. 0 English to Japanese, 1 Japanese to
                ' English, 23 Japanese to Ukrainian, so the item order in Form8_Load fixes these
                ' codes.
                lang = cbLang.SelectedIndex
                cbLang.BackColor = Color.White
            Else
                cbLang.BackColor = Color.Cyan
                MsgBox("翻訳方法を選択してください。", , "注意")
                Exit Sub
            End If

            ' Load selects index 0, so this branch fails only if the selection has been cleared.
            If cbTargetsOfTranslate.SelectedIndex <> -1 Then
                wayOfTranslate = cbTargetsOfTranslate.SelectedIndex
                cbTargetsOfTranslate.BackColor = Color.White
            Else
                cbTargetsOfTranslate.BackColor = Color.Cyan
                MsgBox("翻訳対象を選択してください。", , "注意")
                Exit Sub
            End If
            ' The output boxes are cleared before main runs, so a failed translation leaves them
            ' empty rather than showing the previous result.
            Me.txSubject.Clear()
            Me.txBody.Clear()

            With editItem
                .form = Me
                .lang = lang
                .wayOfTranslate = wayOfTranslate
                .reading = reading
                .main()
            End With

        Catch ex As Exception
            MsgBox("エラー[" + ex.Message + "]", , "翻訳中の異常発生")
        End Try

    End Sub

    ''' <summary>
    ''' Me.Close raises FormClosing, which calls Close_Common a second time.
    ''' </summary>
    Private Sub 終了_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close_Common()
        Me.Close()
    End Sub


    Private Sub 翻訳_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' trialOver is set only by 登録チェック, when the trial has expired and the user declines to
        ' register; both translate buttons refuse to run while it is True.
        If trialOver = True Then
            MsgBox("試用期間が超過しました。", , "注意")
            Exit Sub
        End If
        Call Translate(sender, e, False)
    End Sub

    Private Sub 翻訳音声_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If trialOver = True Then
            MsgBox("試用期間が超過しました。", , "注意")
            Exit Sub
        End If
        Call Translate(sender, e, True)
    End Sub

    Private Sub 翻訳中止_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Only raises the shared breakLoop flag; nothing in this class resets it.
        breakLoop = True
    End Sub

    Private Sub メール送受信_Click()

        ' ShowDialog blocks until the mail form closes, and a form shown modally is not disposed
        ' on close, hence the explicit Dispose.
        Dim mailForm As New Form1

        mailForm.StartPosition = FormStartPosition.CenterScreen
        With mailForm
            .ShowDialog()
            .Dispose()
        End With

    End Sub

    Private Sub 設定_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim setting As New Form3Front
        setting.StartPosition = FormStartPosition.CenterScreen
        setting.Show()

    End Sub

    Private Sub ヘルプ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Help.ShowHelp(Me, Application.StartupPath & "\help.chm")
    End Sub

    Private Sub Form8_Load() Handles MyBase.Load

        Form8.Form8Instance = Me

        ' Setting SelectedIndex to 0 raises 翻訳対象チェックボックス_SelectedIndexChanged, which opens nothing
        ' for index 0.
        With Me.cbTargetsOfTranslate
            .Items.Clear()
            .Items.Add("画面入力から翻訳する")
            .Items.Add("メールから翻訳する")
            .SelectedIndex = 0
        End With

        With Me.cbLang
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
            ' Only the text is set; SelectedIndex stays -1 until the user picks a pair.
            .Text = "翻訳方法を選択してください"
        End With

        ' Raises RB原文_CheckedChanged, which acts only while CB翻訳検証 is checked.
        RB原文.Checked = True

        ' FirstStart is process-wide, so opening this form again in the same run skips reloading
        ' settings and the trial check.
        If Module1.FirstStart Is Nothing Then

            Settings.LoadFromXmlFile()

            '起動時に登録チェックを行う
            Call 登録チェック()

            FirstStart = "起動済"

        End If

        With Settings.Instance

            ' Stage 1, for settings with no VersionUp: the stored send password and every
            ' sent-mail entry are encrypted in place.
            If .VersionUp.Length = 0 Then
                If .SendSrvCredPassword.Length <> 0 Then
                    .SendSrvCredPassword = EncryptString(.SendSrvCredPassword, "ENCRYPTION_KEY_PLACEHOLDER")
                End If

                If Not .SendedMails Is Nothing Then
                    For x As Integer = 0 To .SendedMails.Count - 1
                        .SendedMails.Item(x) = EncryptString(.SendedMails.Item(x), "ENCRYPTION_KEY_PLACEHOLDER")
                    Next
                End If
            End If

            ' Stage 2 copies the single-account server settings into account 1 and makes it
            ' current, with new empty mail lists; it is skipped when no receive host is stored.
            ' With VersionUp empty, all stages run in order, so SendSrvCredPassword1 receives the
            ' password already encrypted by stage 1.
            If (.VersionUp.Length = 0 Or .VersionUp = "移行完了") AndAlso .ReceiveHost <> "" Then
                .CurrentAcount = "1"
                .AcountName1 = "アカウント1（移行）"
                .ReceiveHost1 = .ReceiveHost
                .ReceivePort1 = .ReceivePort
                .SendHost1 = .SendHost
                .SendPort1 = .SendPort
                .SendSrvCredAccount1 = .SendSrvCredAccount
                .SendSrvCredPassword1 = .SendSrvCredPassword
                .SendedMails1 = New System.Collections.Specialized.StringCollection
                .ReceivedMails1 = New System.Collections.Specialized.StringCollection
            End If

            ' Stage 3 decrypts each received-mail entry in the three lists, prefixes ":" and
            ' encrypts it again. It ends by setting VersionUp to the final stage and saving at
            ' once, so no stage runs on later loads and the prefix is never added twice.
            If .VersionUp.Length = 0 Or .VersionUp = "移行完了" Or .VersionUp = "移行完了_マルチアカウント対応" Then
                With Settings.Instance
                    If Not .ReceivedMails Is Nothing Then
                        For x As Integer = 0 To .ReceivedMails.Count - 1
                            .ReceivedMails.Item(x) = EncryptString(":" & DecryptString(.ReceivedMails.Item(x), "ENCRYPTION_KEY_PLACEHOLDER"), "ENCRYPTION_KEY_PLACEHOLDER")
                        Next
                    End If
                    If Not .ReceivedMails1 Is Nothing Then
                        For x As Integer = 0 To .ReceivedMails1.Count - 1
                            .ReceivedMails1.Item(x) = EncryptString(":" & DecryptString(.ReceivedMails1.Item(x), "ENCRYPTION_KEY_PLACEHOLDER"), "ENCRYPTION_KEY_PLACEHOLDER")
                        Next
                    End If
                    If Not .ReceivedMails2 Is Nothing Then
                        For x As Integer = 0 To .ReceivedMails2.Count - 1
                            .ReceivedMails2.Item(x) = EncryptString(":" & DecryptString(.ReceivedMails2.Item(x), "ENCRYPTION_KEY_PLACEHOLDER"), "ENCRYPTION_KEY_PLACEHOLDER")
                        Next
                    End If
                End With
                .VersionUp = "移行完了_スパムメールチェック対応"

                Settings.SaveToXmlFile()
            End If

            ' Puts the caret in the source body box when the form opens.
            Me.ActiveControl = txOrgn

        End With

    End Sub

    ''' <summary>
    ''' Reads td, ver and lic from settings and sets trialOver; the td and ver it writes reach the
    ''' file only through a later SaveToXmlFile, such as the one in Close_Common.
    ''' </summary>
    Private Sub 登録チェック()

        With Settings.Instance
            trialOver = False

            ' A missing stamp, or a ver other than "1_21", restarts the trial from today, stored
            ' as yyyyMMdd text.
            If .td = "" Or .ver <> "1_21" Then
                'タイムスタンプが未記録もしくは、TD自体は記録されているがVersionが古い場合は仮登録作成①
                .td = Now.ToString("yyyyMMdd")
                .ver = "1_21"
            Else
                ' With a non-empty lic, no trial check happens at all.
                If .lic = "" Then
                    ' td is split into year, month and day with Mid; the trial ends 30 days after
                    ' midnight of that day.
                    Dim t As Date = Date.Parse(New Date(Mid(.td, 1, 4), Mid(.td, 5, 2), Mid(.td, 7, 2)))
                    t = t.AddDays(30)

                    ' Now later than t means expired. Otherwise the days left come from
                    ' TimeSpan.Days, which drops the fraction: 29 days and 20 hours left shows as
                    ' 29.
                    If Now.CompareTo(t) > 0 Then
                        ''仮登録作成（30日経過）②

                        If MsgBox("試用期間が過ぎています。ライセンス登録しますか？", vbYesNo, "確認") = vbYes Then
                            With New Form2
                                .set試用期間超過("超過している")
                                .Owner = Me
                                .ShowDialog()
                            End With
                        Else
                            ' Declining registration sets the flag that both translate buttons
                            ' check.
                            trialOver = True
                        End If
                    Else
                        If MsgBox("試用期間内はすべての機能を利用できます。" & vbCrLf & _
                                  "期間は、あと " & t.Subtract(Now).Days & "日です。" & _
                                  "ライセンス登録しますか？", vbYesNo, "確認") = vbYes Then
                            'ライセンス登録を行う
                            With New Form2
                                .set試用期間超過("超過していない")
                                .Owner = Me
                                .ShowDialog()
                            End With
                        End If
                    End If
                End If
            End If
        End With

    End Sub
    ''' <summary>
    ''' Both context-menu handlers pass reading False to the shared routine.
    ''' </summary>
    Private Sub 選択範囲の翻訳_件名_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmi選択範囲の翻訳_件名.Click

        Call 選択範囲の翻訳(sender, e, False)
    End Sub
    Private Sub 選択範囲の翻訳_本文_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmi選択範囲の翻訳_本文.Click
        Call 選択範囲の翻訳(sender, e, False)
    End Sub

    Private Sub 選択範囲の翻訳(ByVal sender As System.Object, ByVal e As System.EventArgs, ByVal reading As Boolean)

        If cbLang.SelectedIndex <> -1 Then
            cbLang.BackColor = Color.White
        Else
            cbLang.BackColor = Color.Cyan
            MsgBox("翻訳方法を選択してください。")
            Exit Sub
        End If

        ' Works only when called from a ContextMenuStrip item, because the strip's SourceControl
        ' is the text box the menu was opened on; the constructor's ContextMenu removal is what
        ' lets that strip appear on the four boxes.
        Dim tsmi As ToolStripMenuItem = DirectCast(sender, ToolStripMenuItem)
        Dim Context As ContextMenuStrip
        Context = DirectCast(tsmi.Owner, ContextMenuStrip)
        Dim sourceControl As Control = Context.SourceControl
        Dim sourceControlName As String
        Dim selected As Boolean = True
        Dim selectedText As String = ""
        Dim lang As Integer           '翻訳の向きを判定する

        lang = cbLang.SelectedIndex
        sourceControlName = sourceControl.Name

        ' The control name decides which box's selection is used. If that box has an empty
        ' selection, the code below shows a prompt and stops.
        Select Case sourceControlName

            Case "txOrgnSubj"
                If txOrgnSubj.SelectionLength = 0 Then
                    selected = False
                Else
                    selectedText = txOrgnSubj.SelectedText
                End If

            ' txSubject and txBody hold translated text, so a selection there is translated back:
            ' lang is replaced by 逆方向翻訳言語ToFrom検索 of the chosen pair, while the source boxes use
            ' the pair index as is.
            Case "txSubject"
                If txSubject.SelectionLength = 0 Then
                    selected = False
                Else
                    selectedText = txSubject.SelectedText
                    lang = 逆方向翻訳言語ToFrom検索(cbLang.SelectedIndex)
                End If

            Case "txOrgn"
                If txOrgn.SelectionLength = 0 Then
                    selected = False
                Else
                    selectedText = txOrgn.SelectedText
                End If

            Case "txBody"
                If txBody.SelectionLength = 0 Then
                    selected = False
                Else
                    selectedText = txBody.SelectedText
                    lang = 逆方向翻訳言語ToFrom検索(cbLang.SelectedIndex)
                End If
        End Select

        If selected = False Then
            MsgBox("翻訳を試したい箇所を選択してください。", , "注意")
            Exit Sub
        End If

        ' EditItemContext gets only the pair code and the selected text, not the form.
        With New EditItemContext
            .lang = lang
            .selectedText = selectedText
            .main()
        End With

    End Sub

    ''' <summary>
    ''' Maps the trackbar value to a point size in steps, e.g. 9 gives 8, 13 gives 12, 30 gives 28,
    ''' 50 gives 48, and 69 or more gives 72. The font family is replaced by a fixed one each time,
    ''' so a family set elsewhere is lost.
    ''' </summary>
    Private Sub 翻訳前本文_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBtransOrg.Scroll

        Dim nSize As Integer
        Dim nValue As Integer

        nValue = TBtransOrg.Value

        If nValue < 10 Then
            nSize = 8
        ElseIf nValue < 11 Then
            nSize = 10
        ElseIf nValue < 12 Then
            nSize = 11
        ElseIf nValue < 14 Then
            nSize = 12
        ElseIf nValue < 16 Then
            nSize = 14
        ElseIf nValue < 18 Then
            nSize = 16
        ElseIf nValue < 20 Then
            nSize = 18
        ElseIf nValue < 22 Then
            nSize = 20
        ElseIf nValue < 24 Then
            nSize = 22
        ElseIf nValue < 26 Then
            nSize = 24
        ElseIf nValue < 28 Then
            nSize = 26
        ElseIf nValue < 35 Then
            nSize = 28
        ElseIf nValue < 47 Then
            nSize = 36
        ElseIf nValue < 69 Then
            nSize = 48
        Else
            nSize = 72
        End If

        txOrgn.Font = New Font("MS UI Gothic", nSize, FontStyle.Regular)

    End Sub
    ''' <summary>
    ''' Same table as 翻訳前本文_Scroll, applied to the translated body; keep the two tables in step when
    ''' changing either.
    ''' </summary>
    Private Sub 翻訳後本文_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBtranslated.Scroll

        Dim nSize As Integer
        Dim nValue As Integer

        nValue = TBtranslated.Value

        If nValue < 10 Then
            nSize = 8
        ElseIf nValue < 11 Then
            nSize = 10
        ElseIf nValue < 12 Then
            nSize = 11
        ElseIf nValue < 14 Then
            nSize = 12
        ElseIf nValue < 16 Then
            nSize = 14
        ElseIf nValue < 18 Then
            nSize = 16
        ElseIf nValue < 20 Then
            nSize = 18
        ElseIf nValue < 22 Then
            nSize = 20
        ElseIf nValue < 24 Then
            nSize = 22
        ElseIf nValue < 26 Then
            nSize = 24
        ElseIf nValue < 28 Then
            nSize = 26
        ElseIf nValue < 35 Then
            nSize = 28
        ElseIf nValue < 47 Then
            nSize = 36
        ElseIf nValue < 69 Then
            nSize = 48
        Else
            nSize = 72
        End If

        txBody.Font = New Font("MS UI Gothic", nSize, FontStyle.Regular)

    End Sub

    ''' <summary>
    ''' Choosing the mail entry (index 1) opens Form1 without waiting, unlike メール送受信_Click; this
    ''' handler leaves the selection at 1, which Translate then passes on as wayOfTranslate.
    ''' </summary>
    Private Sub 翻訳対象チェックボックス_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbTargetsOfTranslate.SelectedIndexChanged

        If cbTargetsOfTranslate.SelectedIndex = 1 Then
            Dim mailForm As New Form1
            mailForm.StartPosition = FormStartPosition.CenterScreen
            mailForm.Show()
        End If

    End Sub

    ''' <summary>
    ''' Handles both body boxes, and sender tells which box the wheel was over. Sizes set here do
    ''' not move TBtransOrg or TBtranslated, so the next trackbar move sets the size from the
    ''' trackbar value again.
    ''' </summary>
    Private Sub 本文_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txOrgn.MouseWheel, txBody.MouseWheel
        Dim tbox As TextBox = CType(sender, TextBox)

        ' Only Ctrl alone zooms. Ctrl+Shift does not match. Each wheel event changes the size by
        ' 1pt, and the Font constructor needs a size above zero, so a size of 1pt or less is kept.
        If Control.ModifierKeys = Keys.Control Then
            ' A positive Delta is a wheel turn away from the user and enlarges the font.
            If e.Delta > 0 Then
                If tbox.Name = "txOrgn" Then
                    txOrgn.Font = New System.Drawing.Font(txOrgn.Font.FontFamily, txOrgn.Font.Size + 1)
                Else
                    txBody.Font = New System.Drawing.Font(txBody.Font.FontFamily, txBody.Font.Size + 1)
                End If
            ElseIf tbox.Font.Size > 1 Then
                If tbox.Name = "txOrgn" Then
                    txOrgn.Font = New System.Drawing.Font(txOrgn.Font.FontFamily, txOrgn.Font.Size - 1)
                Else
                    txBody.Font = New System.Drawing.Font(txBody.Font.FontFamily, txBody.Font.Size - 1)
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Checking the box starts a fresh blink run on Panel2; unchecking stops the timer and restores
    ''' the resting colour.
    ''' </summary>
    Private Sub CB翻訳検証_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB翻訳検証.CheckedChanged

        If CB翻訳検証.Checked = True Then
            点滅回数 = 0
            TE翻訳検証点滅.Enabled = True
        Else
            SplitContainer13.Panel2.BackColor = Color.LightSteelBlue
            TE翻訳検証点滅.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Each switch raises CheckedChanged twice, once for the button turned off and once for the one
    ''' turned on. Only the handler whose button became checked swaps the texts, so one switch swaps
    ''' once. Any switch also stops the blinking, and nothing happens while verification is off.
    ''' </summary>
    Private Sub RB原文_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB原文.CheckedChanged

        If CB翻訳検証.Checked = True Then
            TE翻訳検証点滅.Enabled = False
            SplitContainer13.Panel2.BackColor = Color.LightSteelBlue
            If RB原文.Checked = True Then
                RB検証後.Checked = False
                件名本文表示切り替え()
            End If
        End If

    End Sub

    Private Sub RB検証後_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB検証後.CheckedChanged

        If CB翻訳検証.Checked = True Then
            TE翻訳検証点滅.Enabled = False
            SplitContainer13.Panel2.BackColor = Color.LightSteelBlue
            If RB検証後.Checked = True Then
                RB原文.Checked = False
                件名本文表示切り替え()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Swaps each visible source box with its hidden partner, but only when the hidden box has
    ''' text; while TB件名非表示 is empty, the subject stays as it is. Calling it twice restores the
    ''' original texts.
    ''' </summary>
    Private Sub 件名本文表示切り替え()

        Dim temp As String

        If Me.TB件名非表示.Text <> "" Then
            temp = Me.TB件名非表示.Text
            Me.TB件名非表示.Text = Me.txOrgnSubj.Text
            Me.txOrgnSubj.Text = temp
        End If

        If Me.TB本文非表示.Text <> "" Then
            temp = Me.TB本文非表示.Text
            Me.TB本文非表示.Text = Me.txOrgn.Text
            Me.txOrgn.Text = temp
        End If

    End Sub
    ''' <summary>
    ''' Each tick toggles Panel2 between White and LightSteelBlue. Starting from LightSteelBlue, odd
    ''' ticks 1 to 9 show White and even ticks show LightSteelBlue, giving five flashes; the
    ''' eleventh tick stops the timer, resets the count and restores LightSteelBlue.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TE翻訳検証点滅.Tick

        点滅回数 = 点滅回数 + 1

        If 点滅回数 > 10 Then
            TE翻訳検証点滅.Enabled = False
            点滅回数 = 0
            SplitContainer13.Panel2.BackColor = Color.LightSteelBlue
            Exit Sub
        ElseIf SplitContainer13.Panel2.BackColor = Color.White Then
            SplitContainer13.Panel2.BackColor = Color.LightSteelBlue
        Else
            SplitContainer13.Panel2.BackColor = Color.White
        End If

    End Sub

End Class
End Namespace
