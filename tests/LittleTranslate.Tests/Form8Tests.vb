Imports System.Net

<Collection("UI")>
Public Class Form8Tests
    ''' <summary>
    ''' As in the mail tests, xUnit builds this class anew for every test, so each starts from
    ''' Ui.Reset and Ui.UseDeepLServer.
    ''' </summary>
    Public Sub New()
        Ui.Reset()
        Ui.UseDeepLServer()
    End Sub

    <Fact>
    Public Sub TranslateFillsSubjectAndBody()
        ' Using disposes the main form at the end, so a failing test does not leave it open for
        ' the next one.
        Using form = Ui.ShowForm8()
            form.cbLang.SelectedIndex = INDX_LANG_JP_TO_EN
            form.txOrgnSubj.Text = "日本"
            form.txOrgn.Text = "本文です。"
            Dialogs.Click(form.翻訳ToolStripMenuItem)
            Assert.Equal("翻訳が終了しました。", Dialogs.NextMessage())
            Assert.Equal("[EN-US] 日本", form.txSubject.Text)
            Assert.Equal("[EN-US] 本文です。", form.txBody.Text)
        End Using
    End Sub

    <Fact>
    Public Sub TranslateWithoutDirectionAsksForIt()
        Using form = Ui.ShowForm8()
            ' cbLang is left unset, so the click gives the box asking for a translation direction
            ' instead of translating.
            Dialogs.Click(form.翻訳ToolStripMenuItem)
            Assert.Equal("翻訳方法を選択してください。", Dialogs.NextMessage())
        End Using
    End Sub

    <Fact>
    Public Sub TranslateAndSpeakReadsTheTranslationAloud()
        Dim spoken As New StringWriter()
        Dim out = Console.Out
        ' The writer is swapped before the form is shown and restored in Finally, and the spoken
        ' text is checked only after that.
        Console.SetOut(spoken)
        Try
            Using form = Ui.ShowForm8()
                form.cbLang.SelectedIndex = INDX_LANG_EN_TO_JP
                form.txOrgnSubj.Text = "Hello"
                Dialogs.Click(form.翻訳音声ToolStripMenuItem)
                Assert.Equal("翻訳が終了しました。", Dialogs.NextMessage())
                Assert.Equal("[JA] Hello", form.txSubject.Text)
            End Using
        Finally
            Console.SetOut(out)
        End Try
        Assert.Contains("[JA] Hello", spoken.ToString())
    End Sub

    <Fact>
    Public Sub StopEndsALongTranslation()
        Using form = Ui.ShowForm8()
            form.cbLang.SelectedIndex = INDX_LANG_JP_TO_EN
            ' 5000 copies of a six-character sentence give 30000 characters, so the translation is
            ' still running when the stop item is clicked; Click waits until that item takes
            ' input.
            form.txOrgn.Text = String.Join("", Enumerable.Repeat("長い文です。", 5000))
            Dialogs.Click(form.翻訳ToolStripMenuItem)
            Dialogs.Click(form.翻訳中止ToolStripMenuItem)
            Assert.Equal("翻訳を中止しました。", Dialogs.NextMessage())
        End Using
    End Sub

    <Fact>
    Public Sub VerifyFillsHiddenBoxesAndTheRadioButtonsSwapThem()
        Using form = Ui.ShowForm8()
            form.cbLang.SelectedIndex = INDX_LANG_JP_TO_EN
            form.CB翻訳検証.Checked = True
            form.txOrgnSubj.Text = "日本"
            form.txOrgn.Text = "本文"
            Dialogs.Click(form.翻訳ToolStripMenuItem)
            Assert.Equal("翻訳が終了しました。", Dialogs.NextMessage())
            ' Verification translates the result back, so each hidden box holds the source marked
            ' twice; RB検証後 swaps that text into view and RB原文 brings the original back.
            Assert.Equal("[JA] [EN-US] 日本", form.TB件名非表示.Text)
            Assert.Equal("[JA] [EN-US] 本文", form.TB本文非表示.Text)
            form.RB検証後.Checked = True
            Assert.Equal("[JA] [EN-US] 日本", form.txOrgnSubj.Text)
            Assert.Equal("日本", form.TB件名非表示.Text)
            form.RB原文.Checked = True
            Assert.Equal("日本", form.txOrgnSubj.Text)
        End Using
    End Sub

    <Fact>
    Public Sub SelectionIsTranslatedReversedOnTheTranslatedSide()
        Using form = Ui.ShowForm8()
            form.cbLang.SelectedIndex = INDX_LANG_JP_TO_EN
            form.txOrgn.Text = "日本語の本文"
            form.txBody.Text = "English body"
            ' On the source side "日本語" goes from Japanese to English; the same item on txBody
            ' translates "English" the other way, and an empty selection only asks for one.
            form.txOrgn.Select(0, 3)
            Ui.OpenContextMenu(form.txOrgn)
            Dialogs.Click(form.tsmi選択範囲の翻訳_本文)
            Assert.Equal("[EN-US] 日本語", Dialogs.NextMessage())
            form.txBody.Select(0, 7)
            Ui.OpenContextMenu(form.txBody)
            Dialogs.Click(form.tsmi選択範囲の翻訳_本文)
            Assert.Equal("[JA] English", Dialogs.NextMessage())
            form.txBody.Select(0, 0)
            Ui.OpenContextMenu(form.txBody)
            Dialogs.Click(form.tsmi選択範囲の翻訳_本文)
            Assert.Equal("翻訳を試したい箇所を選択してください。", Dialogs.NextMessage())
        End Using
    End Sub

    <Fact>
    Public Sub GlossaryIsRegisteredUsedListedAndDeleted()
        Dim csv = Path.GetTempFileName()
        ' Each row is source language, target language, source term, target term, which gives two
        ' entries.
        File.WriteAllText(csv, "ja,en,テスト,test" & vbLf & "ja,en,日本,Japan" & vbLf)
        Dim form = Ui.ShowForm8()
        Dialogs.Click(form.設定ToolStripMenuItem)
        Dim front = Dialogs.Showing(Of Form3Front)()
        ' An error status of the service (here the stand-in's 404 for an unknown path) is reported
        ' and records no ID.
        Dim server = My.MySettings.Default.DeepLServerUrl
        My.MySettings.Default("DeepLServerUrl") = server & "/none"
        ' The file answer is queued before the click, since the file dialog opens from that click.
        Dialogs.ChooseFile(csv)
        Dialogs.Click(front.btn用語集登録)
        Assert.StartsWith("エラーが発生しました:（用語集登録API呼び出し）", Dialogs.NextMessage())
        Assert.Equal(0, 用語集ID管理HashTbl.Count)
        ' The URL is restored before trying again, and the second registration records exactly one
        ' ID.
        My.MySettings.Default("DeepLServerUrl") = server
        Dialogs.ChooseFile(csv)
        Dialogs.Click(front.btn用語集登録)
        Assert.Equal(1, 用語集ID管理HashTbl.Count)
        Dim listed = 0
        ' The step is queued before the click that opens Form3Glossary. It reads the list count,
        ' then Dialogs closes the window; the count is 2 for the two CSV rows.
        Dialogs.OnShown(Of Form3Glossary)(Sub(glossary) listed = glossary.lv用語集一覧.Items.Count)
        Dialogs.Click(front.btn用語集内容表示)
        Assert.Equal(2, listed)
        front.Close()
        form.cbLang.SelectedIndex = INDX_LANG_JP_TO_EN
        form.txOrgnSubj.Text = "日本のテスト"
        Dialogs.Click(form.翻訳ToolStripMenuItem)
        Assert.Equal("翻訳が終了しました。", Dialogs.NextMessage())
        ' Both terms are replaced by their glossary entries, and the result is marked with the
        ' target code.
        Assert.Equal("[EN-US] Japanのtest", form.txSubject.Text)
        ' The ID is read before deleting, so the server can be asked for it afterwards.
        Dim id = CStr(用語集ID管理HashTbl.Values.Cast(Of Object)().First())
        ' 用語集削除 is the glossary step of 終了 (Close_Common, tested with the mail tests).
        Assert.Equal(0, 用語集削除())
        form.Dispose()
        Using client As New Net.Http.HttpClient()
            client.DefaultRequestHeaders.Add("Authorization", "DeepL-Auth-Key test")
            Dim url = My.MySettings.Default.DeepLServerUrl & "/v2/glossaries/" & id
            ' A direct DELETE of the same ID now gets 404, which shows the glossary is gone from
            ' the server.
            Assert.Equal(HttpStatusCode.NotFound, client.DeleteAsync(url).Result.StatusCode)
        End Using
    End Sub

    <Fact>
    Public Sub GlossaryRowsThatAreWrongAreRefused()
        Dim csv = Path.GetTempFileName()
        ' Rows with three fields, with an empty source term, and with the unknown language code
        ' "xx" must each be refused.
        For Each row In {"ja,en,テスト", "ja,en,,test", "ja,xx,テスト,test"}
            File.WriteAllText(csv, row)
            Dim result As Integer
            ' 用語集登録情報読み込み shows its error box and waits, so it runs on its own thread while
            ' NextMessage pumps and answers the box; 1 is its result on refusal.
            Dim t As New Thread(Sub() result = 用語集登録情報読み込み(csv))
            t.Start()
            Assert.StartsWith("エラーが発生しました。（用語集CSVファイル", Dialogs.NextMessage())
            t.Join()
            Assert.Equal(1, result)
        Next
        ' None of the refused rows reaches 日英HashTbl.
        Assert.Equal(0, 日英HashTbl.Count)
    End Sub

    <Fact>
    Public Sub TheRegisteredAuthKeyIsSentWithTheNextTranslation()
        Using keyForm As New Form3()
            keyForm.Show()
            keyForm.txAuthKey.Text = "my-key:fx"
            ' With the paid flag checked, the settings file must hold AuthKeyFl 1 next to the key.
            keyForm.cb認証キー有料FL.Checked = True
            Dialogs.Click(keyForm.btn登録)
        End Using
        Assert.Contains("<AuthKey>my-key:fx</AuthKey>", File.ReadAllText(SettingsFile()))
        Assert.Contains("<AuthKeyFl>1</AuthKeyFl>", File.ReadAllText(SettingsFile()))
        ' A listener in the test takes the request itself, so the Authorization header that is
        ' sent can be checked.
        Dim listener As New HttpListener()
        listener.Prefixes.Add("http://127.0.0.1:18766/")
        listener.Start()
        My.MySettings.Default("DeepLServerUrl") = "http://127.0.0.1:18766"
        ' SndTRansUCommon runs on a task because GetContext blocks this thread until the request
        ' arrives.
        Dim translating = Tasks.Task.Run(Function() SndTRansUCommon("日本", "", INDX_LANG_JP_TO_EN, False))
        Dim c = listener.GetContext()
        Dim auth = c.Request.Headers("Authorization")
        ' The request body is read through before the reply is written.
        c.Request.InputStream.CopyTo(Stream.Null)
        ' A reply with one translation lets the call end normally, with result 0.
        Dim bytes = Text.Encoding.UTF8.GetBytes("{""translations"":[{""detected_source_language"":""JA"",""text"":""x""}]}")
        c.Response.ContentType = "application/json"
        c.Response.OutputStream.Write(bytes, 0, bytes.Length)
        c.Response.Close()
        Assert.Equal(0, translating.Result)
        listener.Stop()
        ' The key registered above is sent after the "DeepL-Auth-Key " prefix.
        Assert.Equal("DeepL-Auth-Key my-key:fx", auth)
    End Sub

    <Fact>
    Public Sub CtrlWheelSizesTheBodyTextAndKeepsItAboveZero()
        Dim form = Ui.ShowForm8()
        Dim size = form.txOrgn.Font.Size
        ' One wheel notch (delta 120) with Ctrl grows the font by one point.
        Ui.CtrlWheel(form.txOrgn, 120)
        Assert.Equal(size + 1, form.txOrgn.Font.Size)
        form.cbTargetsOfTranslate.SelectedIndex = 1
        Dialogs.Pump(Function() Form1.Form1Instance IsNot Nothing AndAlso Form1.Form1Instance.Visible)
        For Each box In {form.txBody, Form1.Form1Instance.txOrgn}
            ' Thirty notches down on txBody and on Form1's txOrgn must leave the size between 0.1
            ' and 1.0, never zero or below.
            For i = 1 To 30
                Ui.CtrlWheel(box, -120)
            Next
            Assert.InRange(box.Font.Size, 0.1F, 1.0F)
        Next
    End Sub

    <Fact>
    Public Sub WithTheServerDownTheTranslationEndsWithACommunicationError()
        ' With nothing answering at this URL, the translation ends with the communication-error
        ' box; NextMessage gets 120 s instead of the default 60.
        My.MySettings.Default("DeepLServerUrl") = "http://127.0.0.1:9"
        Using form = Ui.ShowForm8()
            form.cbLang.SelectedIndex = INDX_LANG_JP_TO_EN
            form.txOrgnSubj.Text = "日本"
            Dialogs.Click(form.翻訳ToolStripMenuItem)
            Assert.Equal("通信エラーなどにより翻訳が終了しました。", Dialogs.NextMessage(120))
        End Using
    End Sub
    <Fact>
    Public Sub HelpOpensHelpChmOfTheProgramFolderInTheViewer()
        Dim record = Path.GetTempFileName()
        Dim viewer = Path.Combine(Path.GetTempPath(), "viewer-" & Guid.NewGuid().ToString("N"))
        ' The viewer script appends its arguments as one line to the record file; chmod makes it
        ' runnable, and MONO_HELP_VIEWER points help at it.
        File.WriteAllText(viewer, "#!/bin/sh" & vbLf & "echo ""$@"" >> '" & record & "'" & vbLf)
        Diagnostics.Process.Start("chmod", "+x " & viewer).WaitForExit()
        Environment.SetEnvironmentVariable("MONO_HELP_VIEWER", viewer)
        Dim main = Ui.ShowForm8()
        Dialogs.Click(main.ヘルプToolStripMenuItem)
        ' Each help item, first Form8's and then Form1's, adds one line, and both lines must name
        ' help.chm in the program folder.
        Dialogs.Pump(Function() File.ReadAllLines(record).Length = 1)
        main.cbTargetsOfTranslate.SelectedIndex = 1
        Dialogs.Pump(Function() Form1.Form1Instance IsNot Nothing AndAlso Form1.Form1Instance.Visible)
        Dialogs.Click(Form1.Form1Instance.ToolStripMenuItem9)
        Dialogs.Pump(Function() File.ReadAllLines(record).Length = 2)
        Dim expected = Path.Combine(Application.StartupPath, "help.chm")
        Assert.Equal({expected, expected}, File.ReadAllLines(record))
    End Sub
End Class
