' Runs one translation job on a worker thread and writes every result into Form1's text boxes. The
' caller fills objItem, form, lang, wayOfTranslate and reading, then calls main. 非同期処理 then takes
' its source either from an Outlook mail item (headers, subject, body) or from the form's own
' source boxes. It translates the subject before the body and can translate the results back for
' checking. Each text box write goes through a SetText* helper that marshals to the UI thread with
' form.Invoke, and the translation helpers return 0 for success, ERR_BREAK for a stop and other
' values for failures, which 非同期処理 turns into a message box. Option Compare Text makes the string
' =, <> and Mid comparisons in this file ignore letter case.
Option Compare Text

Imports System.Threading
Imports System.Media
Imports System.Web
Imports Outlook = Microsoft.Office.Interop.Outlook
Imports System.IO
Imports System.Net

Namespace LittleTranslate
''' <summary>
''' Holds the job parameters in Friend fields. Every helper is Shared and takes the form and
''' language as arguments, so only 非同期処理 reads the fields.
''' </summary>
Public Class EditItem
    ''' <summary>
    ''' Has the same signature as each SetText* helper, so a helper can pass itself to form.Invoke
    ''' and run again on the UI thread with the same arguments.
    ''' </summary>
    Delegate Sub SetTextCallback(ByVal [text] As String, ByVal form As Form1)

    ''' <summary>
    ''' Read only on the mail path (wayOfTranslate = 1): recipients, sender, sent time, subject and
    ''' body all come from here.
    ''' </summary>
    Friend objItem As Microsoft.Office.Interop.Outlook._MailItem
    ''' <summary>
    ''' Receives every result; the source text for the non-mail path also comes from its txOrgnSubj
    ''' and txOrgn boxes.
    ''' </summary>
    Friend form As Form1
    ''' <summary>
    ''' Language-pair index passed to the translators, to the HTTP_TRANSE_LANG_FRTO lookups and to
    ''' 逆方向翻訳言語ToFrom検索.
    ''' </summary>
    Friend lang As Integer
    ''' <summary>
    ''' 1 selects the Outlook mail path; any other value translates the text already in the form's
    ''' source boxes.
    ''' </summary>
    Friend wayOfTranslate As Integer
    ''' <summary>
    ''' Passed down as Reading; when True, translated text is also spoken after it is shown.
    ''' </summary>
    Friend reading As Boolean
    Friend 翻訳前引用符号変換後文字列 As String
    Friend selectedText As String

    ''' <summary>
    ''' Starts the job on a new thread and returns at once. The fields must be set before this call.
    ''' The thread is a foreground thread, so the process stays alive until the job ends.
    ''' </summary>
    Sub main()
        Dim thread As New Thread(AddressOf 非同期処理)
        thread.Start()
    End Sub

    ''' <summary>
    ''' Chooses the source, runs the subject translation, then the body translation, and optionally
    ''' a reverse translation. It reports the final result code once in a message box, so each step
    ''' only runs while rtn is still 0.
    ''' </summary>
    Sub 非同期処理()
        Try
            Dim rtn As Integer
            ' Mail path: the header boxes are filled before any translation, so they show even if
            ' translation later fails.
            If wayOfTranslate = 1 Then
                ''Outlookで選択中のメールの場合

                ' 宛先
                SetRecipient(objItem, form)
                ' CC
                SetCC(objItem, form)
                ' 送信者
                SetSender(objItem, form)
                ' 配信時刻
                SetDeliveryTime(objItem, form)

                ' 件名
                rtn = SetSubject(objItem, form, lang, reading)
                ' The body is translated only when the subject succeeded, so a subject failure
                ' leaves txBody untouched and its code is the one reported.
                If rtn = 0 Then
                    '本文
                    rtn = SndTRansIf(objItem, form, lang, reading)
                End If
            Else
                '単文翻訳や選択文字列翻訳の場合
                rtn = SndTRansSbj(form.txOrgnSubj.Text, form, lang, reading)
                ' Same order on the form path: a failed subject skips the body and the check.
                If rtn = 0 Then
                    rtn = SndTRans(form.txOrgn.Text, form, lang, reading)

                    ' Verification translates the new subject and body back with the reversed
                    ' language pair. `And` does not short-circuit, so the checkbox is read even
                    ' when rtn is not 0.
                    If rtn = 0 And form.CB翻訳検証.Checked = True Then
                        Dim lang2 As Integer = 逆方向翻訳言語ToFrom検索(lang)
                        Dim txSubjectReverse As String = ""
                        Dim txBodyReverse As String = ""

                        ' 逆翻訳(件名)
                        If form.txSubject.Text <> "" Then
                            ' An empty translated subject is skipped with rtn = 0, so the body
                            ' check still runs.
                            rtn = 汎用翻訳(form.txSubject.Text, txSubjectReverse, lang2, False)  '逆翻訳
                        Else
                            rtn = 0
                        End If

                        If rtn = 0 Then
                            ' 逆翻訳(本文)
                            If form.txBody.Text <> "" Then
                                rtn = 汎用翻訳(form.txBody.Text, txBodyReverse, lang2, False)  '逆翻訳
                            Else
                                rtn = 0
                            End If

                            If rtn = 0 Then

                                ' With RB原文 checked, the reverse results go to the hidden boxes
                                ' and the visible source stays as typed. Otherwise the source is
                                ' saved to the hidden boxes and the reverse results replace the
                                ' visible source.
                                If form.RB原文.Checked = True Then
                                    ' 逆翻訳部分を原文へコピー
                                    SetTextTB件名非表示(txSubjectReverse, form)
                                    SetTextTB本文非表示(txBodyReverse, form)

                                Else
                                    ' 原文を逆翻訳部分へコピー
                                    SetTextTB件名非表示(form.txOrgnSubj.Text, form)
                                    SetTextTB本文非表示(form.txOrgn.Text, form)

                                    ' Must follow the two hidden-box copies above, because these
                                    ' calls overwrite txOrgnSubj and txOrgn, which those copies
                                    ' read.
                                    SetTextTxOrgnSubj(txSubjectReverse, form)
                                    SetTextTxOrgn(txBodyReverse, form)

                                End If

                            End If

                        End If

                    End If

                End If
            End If


            ' Maps the single result code to a message: 0 means done, ERR_BREAK means stopped, and
            ' anything else means failed.
            If rtn = 0 Then
                MsgBox("翻訳が終了しました。", MsgBoxStyle.OkOnly, "通知")

            ElseIf rtn = ERR_BREAK Then
                MsgBox("翻訳を中止しました。", MsgBoxStyle.OkOnly, "通知")

            Else
                MsgBox("通信エラーなどにより翻訳が終了しました。", MsgBoxStyle.OkOnly, "通知")

            End If

        Catch ex As Exception

            ' Catches exceptions from any step, including the Invoke-based setters, so the worker
            ' thread never ends with an unhandled exception.
            MsgBox("翻訳エラー" + vbCrLf + "[詳細]" + vbCrLf + ex.Message)

        End Try

    End Sub
    '【メール】
    Private Shared Sub SetRecipient(ByVal objItem As Microsoft.Office.Interop.Outlook._MailItem, form As Form1)
        ' 1 and 2 match Outlook's olTo and olCC recipient types.
        Const olTo = 1     '宛先
        Const DispName = ""

        ' Clears the box first, so a mail with no To recipients shows nothing instead of the
        ' previous mail's list.
        SetTextTxRecipient("", form)


        '　「宛先（to）」を取得
        Dim objRecipients As Outlook.Recipients = objItem.Recipients

        Dim Reci As Outlook.Recipient
        Dim mailstr As String = ""
        ' Each To recipient adds "Name<Address>;", or just "Address;" when its name equals
        ' DispName. Two recipients give "N1<A1>;N2<A2>;", with a trailing semicolon.
        For Each Reci In objRecipients
            If Reci.Type = olTo Then
                If Reci.Name <> DispName Then
                    mailstr = mailstr & Reci.Name & "<" & Reci.Address & ">;"
                Else
                    mailstr = mailstr & Reci.Address & ";"
                End If
            End If
        Next

        SetTextTxRecipient(mailstr, form)


        ' Only drops the local reference; it does not release the COM object.
        objRecipients = Nothing
    End Sub
    Private Shared Sub SetCC(ByVal objItem As Microsoft.Office.Interop.Outlook._MailItem, form As Form1)
        Const olCC = 2     'CC
        Const DispName = ""


        SetTextTxCC("", form)


        '　「CC」を取得
        Dim objRecipients As Outlook.Recipients = objItem.Recipients

        Dim Reci As Outlook.Recipient
        Dim mailstr As String = ""
        For Each Reci In objRecipients
            ' Only type 2 (CC) entries are kept, and the output format is the same as
            ' SetRecipient's.
            If Reci.Type = olCC Then
                If Reci.Name <> DispName Then
                    mailstr = mailstr & Reci.Name & "<" & Reci.Address & ">;"
                Else
                    mailstr = mailstr & Reci.Address & ";"
                End If
            End If
        Next

        SetTextTxCC(mailstr, form)


        objRecipients = Nothing
    End Sub
    Private Shared Sub SetSender(ByVal objItem As Microsoft.Office.Interop.Outlook._MailItem, form As Form1)

        ' A missing SenderName blanks the box; otherwise the box shows "Name<Address>".
        If objItem.SenderName Is Nothing Then
            SetTextTxSender("", form)
        Else
            SetTextTxSender(objItem.SenderName + "<" + objItem.SenderEmailAddress + ">", form)
        End If

    End Sub
    Private Shared Sub SetDeliveryTime(ByVal objItem As Microsoft.Office.Interop.Outlook._MailItem, form As Form1)

        '「4501/01/01」はOutlook上でのデフォルト値
        If objItem.SentOn.ToString("yyyy/MM/dd") <> "4501/01/01" Then
            ' Reached only for a real sent time. For the default value the box is left as it was,
            ' not cleared, unlike the recipient boxes.
            SetTextTxDeliveryTime(objItem.SentOn.ToString("yyyy/MM/dd HH:mm:ss"), form)
        End If

    End Sub

    Private Shared Function SetSubject(ByVal objItem As Microsoft.Office.Interop.Outlook._MailItem,
                                       form As Form1, Lang As Integer, Reading As Boolean) As Integer

        ' The original subject is shown before the translation, so it stays visible even if the
        ' translation fails.
        SetTextTxOrgnSubj(objItem.Subject, form)
        SetSubject = SndTRansSbj(objItem.Subject, form, Lang, Reading)
    End Function
    Private Shared Function SndTRansIf(ByVal objItem As Microsoft.Office.Interop.Outlook._MailItem,
                                        form As Form1,
                                        Lang As Integer, Reading As Boolean) As Integer

        ' Same order as SetSubject, but for the mail body.
        SetTextTxOrgn(objItem.Body, form)
        SndTRansIf = SndTRans(objItem.Body, form, Lang, Reading)
    End Function
    ''' <summary>
    ''' Translates a whole body with 汎用翻訳 and appends the result to txBody. It returns 0 for empty
    ''' input, otherwise the translator's code.
    ''' </summary>
    Private Shared Function SndTRans(ByVal str As String, form As Form1, Lang As Integer, Reading As Boolean) As Integer
        Dim trword As String
        Dim rtn As Integer
        Dim objHTTP_TRANSE_LANG_FRTO As New HTTP_TRANSE_LANG_FRTO


        ' Empty input makes no request and leaves txBody unchanged.
        If str = "" Then
            ' 翻訳元が空ならスキップ
            SndTRans = 0
            Exit Function
        End If
        trword = ""


        ' The translated text is read back from trword after the call.
        rtn = 汎用翻訳(str, trword, Lang, Reading)
        If rtn = 0 Then
            ' 正常終了
            SetTextTxBody(trword, form)
            ' 音声読み上げ
            If Reading Then
                ' Speaks the translation in the target language given by getValueTo(Lang).
                SoundSpeakNew(trword, objHTTP_TRANSE_LANG_FRTO.getValueTo(Lang))
            End If
        End If

        ' On a stop, any partial text already produced is still appended, so the user sees how far
        ' the translation got.
        If rtn = ERR_BREAK And trword.Length > 0 Then
            ' 中止 -> デバッグのため全部表示
            SetTextTxBody(trword, form)
        End If

        SndTRans = rtn

    End Function

    ''' <summary>
    ''' Subject counterpart of SndTRans. It uses SndTRansUCommon, replaces txSubject instead of
    ''' appending, and discards partial text on a stop.
    ''' </summary>
    Private Shared Function SndTRansSbj(ByVal str As String, form As Form1, Lang As Integer, Reading As Boolean) As Integer
        Dim trword As String
        Dim rtn As Integer
        Dim objHTTP_TRANSE_LANG_FRTO As New HTTP_TRANSE_LANG_FRTO

        If str = "" Then
            ' 翻訳元が空ならスキップ
            SndTRansSbj = 0
            Exit Function
        End If

        trword = ""

        rtn = SndTRansUCommon(str, trword, Lang, Reading)
        If rtn = 0 Then
            ' 正常終了
            SetTextTxSubject(trword, form)
            ' 音声読み上げ
            If Reading Then
                SoundSpeakNew(trword, objHTTP_TRANSE_LANG_FRTO.getValueTo(Lang))
            End If

        End If

        SndTRansSbj = rtn

    End Function
    ''' <summary>
    ''' Waits by sleeping 10 ms at a time until the wall clock passes the limit. For example,
    ''' Pause(100) loops about 10 times. The Single argument allows fractional milliseconds, and a
    ''' clock change while waiting shortens or stretches the wait.
    ''' </summary>
    Private Shared Sub Pause(ByVal pauseMilliseconds As Single)
        '一時停止用
        Dim StartTime As Date = Now
        Dim Limit As Date = StartTime.AddMilliseconds(pauseMilliseconds)
        Do
            Thread.Sleep(10)
        Loop While Now.CompareTo(Limit) < 0
    End Sub

    ''' <summary>
    ''' Every SetText* helper follows this pattern. On a worker thread, form.Invoke blocks until the
    ''' UI thread has run the same helper, where InvokeRequired is False and the text is set
    ''' directly. If the UI thread is not pumping messages, the worker waits.
    ''' </summary>
    Private Shared Sub SetTextTxRecipient(ByVal [text] As String, form As Form1)
        ' InvokeRequiredは、呼び出し元が
        ' メインスレッドかバックグラウンドスレッドかを
        ' 比較します。
        ' バックグラウンドスレッドはtrueを返します。
        If form.txRecipient.InvokeRequired Then
            Dim d As New SetTextCallback(AddressOf SetTextTxRecipient)
            form.Invoke(d, New Object() {[text], form})
        Else
            form.txRecipient.Text = [text]
        End If
    End Sub
    Private Shared Sub SetTextTxCC(ByVal [text] As String, form As Form1)
        ' InvokeRequiredは、呼び出し元が
        ' メインスレッドかバックグラウンドスレッドかを
        ' 比較します。
        ' バックグラウンドスレッドはtrueを返します。
        If form.txCC.InvokeRequired Then
            Dim d As New SetTextCallback(AddressOf SetTextTxCC)
            form.Invoke(d, New Object() {[text], form})
        Else
            form.txCC.Text = [text]
        End If
    End Sub
    Private Shared Sub SetTextTxSender(ByVal [text] As String, form As Form1)
        ' InvokeRequiredは、呼び出し元が
        ' メインスレッドかバックグラウンドスレッドかを
        ' 比較します。
        ' バックグラウンドスレッドはtrueを返します。
        If form.txSender.InvokeRequired Then
            Dim d As New SetTextCallback(AddressOf SetTextTxSender)
            form.Invoke(d, New Object() {[text], form})
        Else
            form.txSender.Text = [text]
        End If
    End Sub
    Private Shared Sub SetTextTxDeliveryTime(ByVal [text] As String, form As Form1)
        ' InvokeRequiredは、呼び出し元が
        ' メインスレッドかバックグラウンドスレッドかを
        ' 比較します。
        ' バックグラウンドスレッドはtrueを返します。
        If form.txDeliveryTime.InvokeRequired Then
            Dim d As New SetTextCallback(AddressOf SetTextTxDeliveryTime)
            form.Invoke(d, New Object() {[text], form})
        Else
            form.txDeliveryTime.Text = [text]
        End If
    End Sub


    Private Shared Sub SetTextTxOrgn(ByVal [text] As String, form As Form1)
        ' InvokeRequiredは、呼び出し元が
        ' メインスレッドかバックグラウンドスレッドかを
        ' 比較します。
        ' バックグラウンドスレッドはtrueを返します。
        If form.txOrgn.InvokeRequired Then
            Dim d As New SetTextCallback(AddressOf SetTextTxOrgn)
            form.Invoke(d, New Object() {[text], form})
        Else
            form.txOrgn.Text = [text]
        End If
    End Sub
    ''' <summary>
    ''' Unlike the other setters, this one appends (+=). Nothing in this class clears txBody, so
    ''' every call during a run adds to the text that is already there.
    ''' </summary>
    Private Shared Sub SetTextTxBody(ByVal [text] As String, form As Form1)
        ' InvokeRequiredは、呼び出し元が
        ' メインスレッドかバックグラウンドスレッドかを
        ' 比較します。
        ' バックグラウンドスレッドはtrueを返します。
        If form.txBody.InvokeRequired Then
            Dim d As New SetTextCallback(AddressOf SetTextTxBody)
            form.Invoke(d, New Object() {[text], form})
        Else
            form.txBody.Text += [text]
        End If
    End Sub
    Private Shared Sub SetTextTxOrgnSubj(ByVal [text] As String, form As Form1)
        ' InvokeRequiredは、呼び出し元が
        ' メインスレッドかバックグラウンドスレッドかを
        ' 比較します。
        ' バックグラウンドスレッドはtrueを返します。
        If form.txOrgnSubj.InvokeRequired Then
            Dim d As New SetTextCallback(AddressOf SetTextTxOrgnSubj)
            form.Invoke(d, New Object() {[text], form})
        Else
            form.txOrgnSubj.Text = [text]
        End If
    End Sub
    Private Shared Sub SetTextTxSubject(ByVal [text] As String, form As Form1)
        ' InvokeRequiredは、呼び出し元が
        ' メインスレッドかバックグラウンドスレッドかを
        ' 比較します。
        ' バックグラウンドスレッドはtrueを返します。
        If form.txSubject.InvokeRequired Then
            Dim d As New SetTextCallback(AddressOf SetTextTxSubject)
            form.Invoke(d, New Object() {[text], form})
        Else
            form.txSubject.Text = [text]
        End If
    End Sub

    ''' <summary>
    ''' Rewrites each quoted line (one starting with "&gt; ") so that every sentence ends up on its
    ''' own "&gt; " line. Other lines are copied unchanged, and every output line ends with CRLF,
    ''' even when the input's last line did not.
    ''' </summary>
    Private Shared Function 引用行の複数文分解(ByVal s本文 As String, ByVal s文末文字 As String) As String

        Dim s1 As String
        Dim s2 As String = ""
        Dim s3 As String = ">"
        Dim stmp As String
        Dim itemp As Integer

        Dim sr As New StringReader(s本文)

        Do While True
            s1 = sr.ReadLine()
            If s1 Is Nothing Then
                Exit Do
            Else
                ' A line shorter than 3 characters, such as "> " alone, is treated as normal text.
                ' The `Or` evaluates both sides, which is harmless here because Mid tolerates
                ' short strings.
                If s1.Length < 3 Or Mid(s1, 1, 2) <> s3 + " " Then
                    ' 行長さが３より小さい、もしくは > から始まらない場合は通常行
                    s2 = s2 + s1 + vbCrLf
                Else
                    '引用行
                    itemp = 0
                    ' Drops the "> " prefix, which is added back to each piece below.
                    stmp = Mid(s1, 3)
                    itemp = InStr(stmp, s文末文字, CompareMethod.Text)

                    ' Splits at each separator unless the separator is the last character, so a
                    ' trailing separator stays with the last piece. With "." as the separator, ">
                    ' A. B" gives "> A." and then ">  B"; the space after the period is kept.
                    Do While itemp > 0 And itemp <> Len(stmp)
                        ' 複数の文が繋がっている可能性があるので分解
                        s2 = s2 + s3 + " " + Mid(stmp, 1, itemp) + vbCrLf
                        stmp = Mid(stmp, itemp + 1)
                        itemp = InStr(stmp, s文末文字, CompareMethod.Text)

                    Loop
                    ' 余りを加算
                    s2 = s2 + s3 + " " + stmp + vbCrLf
                End If
            End If
        Loop

        ' Returns an empty string for empty input, because the loop appends nothing.
        Return s2
    End Function

    ''' <summary>
    ''' Splits the body into sentences at the language's separator and translates them one by one
    ''' with SndTRansUCommon. It appends each restored result to txBody, pauses 100 ms between
    ''' sentences, and can be stopped through breakLoop. It returns 0, the last translation code,
    ''' ERR_BREAK or 2.
    ''' </summary>
    Private Shared Function SndTRansDeepLTest(ByVal str As String, form As Form1, Lang As Integer, Reading As Boolean) As Integer
        Dim rtn As Integer
        Try

            If str = "" Then
                ' 翻訳元が空ならスキップ
                SndTRansDeepLTest = 0
                Exit Function
            End If

            ' Shared stop flag, reset here and checked after each translated piece. Setting it to
            ' True during the loop makes this function return ERR_BREAK.
            breakLoop = False

            Dim objHTTP_TRANSE_STATEMENT_SEPARATOR As New HTTP_TRANSE_STATEMENT_SEPARATOR
            Dim objHTTP_TRANSE_LANG_FRTO As New HTTP_TRANSE_LANG_FRTO
            ' Reads the separator through the default indexer for Lang. The same value is used to
            ' split the text and is re-added to the pieces below.
            Dim statement_separator As String = objHTTP_TRANSE_STATEMENT_SEPARATOR(Lang)

            ' Quoted lines are broken up first, so each quoted sentence becomes its own piece
            ' after the split.
            Dim ShousaiStr As String = 引用行の複数文分解(str, statement_separator)
            Dim arrStr() As String = ShousaiStr.Split(objHTTP_TRANSE_STATEMENT_SEPARATOR(Lang))


            Dim refQuoteMarks As New QuoteMarks

            ' 正規表現
            Dim rExCRLF As New System.Text.RegularExpressions.Regex("^(\r\n)+$")       '改行のみ
            ' Singleline lets (.*) span line breaks, so only the single leading CRLF is removed
            ' and the rest of the piece is kept whole.
            Dim rExCRLFTop As New System.Text.RegularExpressions.Regex("^\r\n(.*)", System.Text.RegularExpressions.RegexOptions.Singleline)   '先頭が改行

            Dim cnt As Long = 0

            For Each s_bf_trword As String In arrStr

                '' 先頭の改行は消す
                ''アウトルックはお客様の場合先頭に改行が入る場合があるため
                cnt += 1
                ' The first piece keeps its leading line break; only later pieces lose one.
                If cnt <> 1 Then
                    If rExCRLFTop.Match(s_bf_trword).Success Then
                        '' 先頭の改行を削除
                        s_bf_trword = rExCRLFTop.Matches(s_bf_trword)(0).Groups(1).Value
                    End If
                End If

                Dim trword As String = ""
                Dim s_w As String = ""
                Dim decoRemoveBFTrWord As String
                Dim s_restored As String

                ' 本文引用符号解析（変換）
                decoRemoveBFTrWord = refQuoteMarks.exec本文引用解析変換(s_bf_trword)

                ' Pieces that are empty or contain only line breaks after conversion are appended
                ' as they are, without a request, and rtn keeps its previous value.
                If decoRemoveBFTrWord = "" Or rExCRLF.Match(decoRemoveBFTrWord).Success Then
                    ''False の場合は翻訳しない
                    ' 元文章が改行のみの場合もそのまま返す
                    SetTextTxBody(decoRemoveBFTrWord + vbCrLf, form)
                Else

                    ' Split removed the separator, so it is added back before translating.
                    ' s_bf_trword gets it too, but that copy is used only for speech.
                    If cnt <> arrStr.Length Then
                        ' 最終要素でなかったら末端文字列を付ける
                        s_bf_trword += statement_separator
                        ' 翻訳処理
                        rtn = SndTRansUCommon(decoRemoveBFTrWord + statement_separator, trword, Lang, Reading)
                    Else
                        ' The last piece gets the separator back only when the whole prepared text
                        ' ended with it.
                        If ShousaiStr.EndsWith(statement_separator) Then
                            ' 最終要素にstatement_separatorが入っていたら復元
                            s_bf_trword += statement_separator
                            ' 翻訳処理
                            rtn = SndTRansUCommon(decoRemoveBFTrWord + statement_separator, trword, Lang, Reading)
                        Else
                            ' 最終要素にstatement_separatorが入っていなかったらそのまま
                            rtn = SndTRansUCommon(decoRemoveBFTrWord, trword, Lang, Reading)
                        End If
                    End If


                    If rtn = 0 Then
                        ' 正常終了:

                        ' 本文復元
                        s_restored = refQuoteMarks.exec本文引用解析復元(trword)

                        SetTextTxBody(s_restored + vbCrLf, form)

                        ' 音声読み上げ（原文）
                        If Reading Then
                            ' Speaks the original sentence in the source language and then the
                            ' translation in the target language. Each call blocks until its audio
                            ' has finished.
                            SoundSpeak(s_bf_trword, s_w, objHTTP_TRANSE_LANG_FRTO.getValueFrom(Lang))
                            SoundSpeak(s_restored, s_w, objHTTP_TRANSE_LANG_FRTO.getValueTo(Lang))
                        End If

                    End If

                    ' 一定待つ
                    Pause(100)

                    ' The stop flag is checked only after translated pieces. Text already appended
                    ' stays in txBody.
                    If breakLoop Then
                        SndTRansDeepLTest = ERR_BREAK
                        Exit Function
                    End If

                End If

            Next

            ' Returns the code of the last translated piece, so an earlier failure followed by a
            ' success returns 0. If no piece was translated, it returns 0.
            SndTRansDeepLTest = rtn


        Catch ex As Exception
            ' Any exception ends the loop and returns 2; pieces already appended stay in txBody.
            SndTRansDeepLTest = 2
        End Try
    End Function

    ''' <summary>
    ''' Fetches WAV audio of str from the Translator Speak endpoint and plays it synchronously. It
    ''' returns 0 after playback and 1 when the response or playback fails.
    ''' </summary>
    Private Shared Function SoundSpeak(ByVal str As String, ByVal authToken As String, ByVal lang As String) As Integer
        'テキスト音声データ返却
        Dim req As WebRequest = WebRequest.Create(
            "https://api.microsofttranslator.com/v2/Http.svc/Speak?text=" + System.Web.HttpUtility.UrlEncode(str, System.Text.Encoding.GetEncoding("UTF-8")) + "&language=" + lang + "&format=" +
            "audio/wav")
        req.Method = "GET"
        ' authToken is sent unchanged as the Authorization header, for example the "Bearer ..."
        ' value that SndTRansU_Azure returns in headerValueForReading.
        req.Headers.Add("Authorization", authToken)

        'HTTPレスポンス（音声データ）を取得
        Try
            ' Creating the request and adding the header happen outside the Try, so exceptions
            ' there reach the caller instead of returning 1.
            Dim strm As Stream = req.GetResponse().GetResponseStream()

            'その音声の再生
            Dim player As New SoundPlayer(strm)

            ' Blocks the calling thread until the clip ends, which also delays the next sentence.
            player.PlaySync()

            SoundSpeak = 0
        Catch ex As Exception
            SoundSpeak = 1
        End Try


    End Function

    ''' <summary>
    ''' Gets an access token with a client-credentials POST, then sends word to the Translate
    ''' endpoint with that token. It returns 0 and sets Trans, or returns 1 on any exception with
    ''' Trans unchanged. The bearer header is also returned through headerValueForReading.
    ''' </summary>
    Private Shared Function SndTRansU_Azure(ByVal word As String, ByRef Trans As String, lang As Integer, Reading As Boolean, ByRef headerValueForReading As String) As Integer
        Dim objHTTP_TRANSE_LANG_FRTO As New HTTP_TRANSE_LANG_FRTO

        ''変数宣言
        Dim response As WebResponse = Nothing
        ' Declared outside the Try so the Finally block can close whatever was opened.
        Dim stmRes As Stream = Nothing
        Dim srReader As StreamReader = Nothing
        Dim resXML_txt As String
        Dim dom, strNode, ret_txt As Object
        Dim ibgn, iend As Integer
        Dim ret_txt_strCOM As String

        ' UTF-8 is used to URL-encode the credentials and the text, and to read both responses.
        Const charset As String = "UTF-8"

        Try
            Dim enc As System.Text.Encoding = System.Text.Encoding.GetEncoding(charset)

            'クライアントのシークレットキー
            '(Microsoft Translator API を利用する時に取得した
            'シークレットキーを入力)
            Dim client_secret As String = HttpUtility.UrlEncode("YOUR_CLIENT_SECRET", enc)
            'サービス名
            '(Microsoft Translator API を利用する時に取得した
            'サービス名を入力)
            Dim client_id As String = HttpUtility.UrlEncode("YOUR_CLIENT_ID", enc)
            'スコープ
            'これは、この値で実行しないと動作しない
            Const scope As String = "http://api.microsofttranslator.com"

            '認証用に必要なアクセストークンをget
            '取得リクエスト用のbodyを作成する
            Dim req_body As String =
                "grant_type=client_credentials&client_id=" + client_id + "&client_secret=" + client_secret + "&scope=" +
                scope

            '文字数をセット
            Dim req_bodyLen As Long = Len(req_body)

            '文字列をx-www-form-urlencodedでエンコードする
            Dim byteDatax_www_form_urlencoded As Byte() = System.Text.Encoding.ASCII.GetBytes(req_body)

            '認証用に必要なアクセストークンを取得するリクエスト
            Dim reqGetAccessToken As WebRequest =
                WebRequest.Create("https://datamarket.accesscontrol.windows.net/v2/OAuth2-13")
            'POSTメソッドの指定
            reqGetAccessToken.Method = "POST"
            'リクエスト情報のヘッダーのContent-Typeにx-www-form-urlencodedを指定
            reqGetAccessToken.ContentType = "application/x-www-form-urlencoded"
            'リクエスト情報のヘッダーのContent-Lengthにリクエ
            'ストボディのバイト数を指定
            reqGetAccessToken.ContentLength = byteDatax_www_form_urlencoded.Length

            'リクエストボディの書き込むストリームをget
            Dim reqStreamToWriteToBody As Stream = reqGetAccessToken.GetRequestStream()

            'ストリームに書き込み
            reqStreamToWriteToBody.Write(byteDatax_www_form_urlencoded, 0, byteDatax_www_form_urlencoded.Length)
            '後処理
            reqStreamToWriteToBody.Close()

            'レスポンスをget
            response = reqGetAccessToken.GetResponse()
            'レスポンスのストリームデータをget
            Dim streamRes As Stream = response.GetResponseStream()

            ' The token response is read as text, not parsed as JSON. The access_token value is
            ' cut out below by position.
            srReader = New StreamReader(streamRes, enc)

            'Response(json)
            '{"token_type":"http://schemas.microsoft.com/ws/2006/05/
            'servicemodel/securitytokens/jsonwebtoken","access_token":"xxxx","expires_in":"540"}

            'レスポンスから必要な文字列(ここではaccess_token)を探しデータをget
            Dim reaData As String = srReader.ReadToEnd()

            Dim start As String = "access_token"
            Dim end1 As String = ","

            ' Skips the key and the three characters `":"`. With `"access_token":"xyz",`, if the
            ' key starts at position 10, ibgn is 25, which points at x.
            ibgn = InStr(1, reaData, start, CompareMethod.Text) + Len(start) + 3
            ' iend is one less than the comma's position. In the example the comma is at 29, so
            ' iend is 28 (the closing quote) and Mid takes 28 - 25 = 3 characters, giving "xyz".
            ' If no comma follows, iend is -1 and Mid throws, which returns 1.
            iend = InStr(ibgn, reaData, end1, CompareMethod.Text) - 1

            ' access_token　引数へコピー設定
            ret_txt_strCOM = Mid(reaData, ibgn, iend - ibgn)

            ''取得した要素値(access_token)でアクセストークン文字列作成し設定
            Dim accessHeaderValue As String = "Bearer " + ret_txt_strCOM
            ' Exposed through ByRef so that speech calls can reuse the same token.
            headerValueForReading = accessHeaderValue

            '後処理
            srReader.Close()
            srReader = Nothing

            ' 特別変換（符号を変換）
            word = word.Replace(">", "&gt;")

            ' Both ">" and full-width "＞" are sent as "&gt;", but the result is restored only to
            ' ASCII ">".
            word = word.Replace("＞", "&gt;")

            ' Encoded after the ">" replacements, so the service receives "&gt;" in URL-encoded
            ' form.
            Dim encodedword As String = HttpUtility.UrlEncode(word, enc)


            '''2 翻訳元の文字列様の翻訳APIから結果を取得

            'テキスト翻訳データ返却
            Dim reqTrans As WebRequest =
                WebRequest.Create(
                    "https://api.microsofttranslator.com/v2/Http.svc/Translate?text=" + encodedword +
                    objHTTP_TRANSE_LANG_FRTO(lang))
            ' objHTTP_TRANSE_LANG_FRTO(lang) is appended right after the encoded text, so it has
            ' to supply the remaining query parameters itself.
            reqTrans.Method = "GET"
            reqTrans.Headers.Add("Authorization", accessHeaderValue)

            'レスポンスをget
            response = reqTrans.GetResponse()
            'レスポンスのストリームデータをget
            stmRes = response.GetResponseStream()
            srReader = New StreamReader(stmRes, enc)

            resXML_txt = srReader.ReadToEnd()


            'レスポンスはxml形式なのでパース
            dom = CreateObject("MSXML2.DOMDocument")
            ' Keeps the parser from fetching external resources named in the response.
            dom.resolveExternals = False
            ' Late-bound COM object. If the response has no string element, the Item(0) access
            ' below fails and the function returns 1.
            dom.LoadXML(resXML_txt)

            'stringタグを調べる
            strNode = dom.getElementsByTagName("string")
            'stringタグの最初の値を取得
            ret_txt = strNode.Item(0)

            'テキスト表示
            ret_txt_strCOM = ret_txt.Text

            ' 特別復元（符号を元に戻す）
            ret_txt_strCOM = ret_txt_strCOM.Replace("&gt;", ">")

            ' 原文と訳文が同一か、空の場合は失敗としている
            If ret_txt_strCOM = word Or ret_txt_strCOM = "" Then
                ' 失敗
                ret_txt_strCOM = "?"
            End If

            ' Because Option Compare Text is in effect, a result that differs from the sent text
            ' only in letter case also counts as a failure and becomes "?".
            Trans = ret_txt_strCOM

            SndTRansU_Azure = 0

        Catch ex As Exception
            ' Any network, parsing or extraction failure lands here, and Trans keeps its previous
            ' value.
            SndTRansU_Azure = 1
        Finally

            ' Streamを閉じる
            If srReader IsNot Nothing Then
                ' Closes the reader, the stream and the response, in the reverse order they were
                ' opened, on both success and failure.
                srReader.Close()
                srReader = Nothing
            End If
            If stmRes IsNot Nothing Then
                stmRes.Close()
                stmRes = Nothing
            End If
            If response IsNot Nothing Then
                response.Close()
                response = Nothing
            End If

        End Try
    End Function

    ''' <summary>
    ''' Textboxのスレッドアンセーフ対応(My件名非表示)
    ''' </summary>
    ''' <param name="text">セット文字列</param>
    ''' <param name="form">フォーム</param>
    Private Shared Sub SetTextTB件名非表示(ByVal [text] As String, form As Form1)
        ' InvokeRequiredは、呼び出し元が
        ' メインスレッドかバックグラウンドスレッドかを
        ' 比較します。
        ' バックグラウンドスレッドはtrueを返します。
        If form.TB件名非表示.InvokeRequired Then
            ' Hidden subject box used by the verification step in 非同期処理.
            Dim d As New SetTextCallback(AddressOf SetTextTB件名非表示)
            form.Invoke(d, New Object() {[text], form})
        Else
            form.TB件名非表示.Text = [text]
        End If
    End Sub

    ''' <summary>
    ''' Textboxのスレッドアンセーフ対応(My本文非表示)
    ''' </summary>
    ''' <param name="text">セット文字列</param>
    ''' <param name="form">フォーム</param>
    Private Shared Sub SetTextTB本文非表示(ByVal [text] As String, form As Form1)
        ' InvokeRequiredは、呼び出し元が
        ' メインスレッドかバックグラウンドスレッドかを
        ' 比較します。
        ' バックグラウンドスレッドはtrueを返します。
        If form.TB本文非表示.InvokeRequired Then
            ' Hidden body box; unlike txBody, it is replaced, not appended to.
            Dim d As New SetTextCallback(AddressOf SetTextTB本文非表示)
            form.Invoke(d, New Object() {[text], form})
        Else
            form.TB本文非表示.Text = [text]
        End If
    End Sub

End Class
End Namespace
