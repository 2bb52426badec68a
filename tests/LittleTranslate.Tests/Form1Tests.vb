Imports Outlook = Microsoft.Office.Interop.Outlook

<Collection("UI")>
Public Class Form1Tests
    ''' <summary>
    ''' xUnit makes a new instance for every test, so each one starts from Ui.Reset and
    ''' Ui.UseDeepLServer.
    ''' </summary>
    Public Sub New()
        Ui.Reset()
        Ui.UseDeepLServer()
    End Sub

    ''' <summary>Opens the mail window as Form8 does when メールから翻訳する is chosen.</summary>
    Private Shared Function OpenForm1() As Form1
        Dim main = Ui.ShowForm8()
        ' Index 1 of Form8's target list opens the mail window. The pump waits until Form1Instance
        ' is visible, and Quiet waits until no progress dialog is left, before the window's own
        ' list is set back to index 0.
        main.cbTargetsOfTranslate.SelectedIndex = 1
        Dialogs.Pump(Function() Form1.Form1Instance IsNot Nothing AndAlso Form1.Form1Instance.Visible)
        Dialogs.Quiet()
        Dim form = Form1.Form1Instance
        form.cbTargetsOfTranslate.SelectedIndex = 0
        form.cbLang.SelectedIndex = INDX_LANG_JP_TO_EN
        Return form
    End Function

    <Fact>
    Public Sub TranslateAndSpeakInTheMailWindow()
        Dim form = OpenForm1()
        form.txOrgnSubj.Text = "件名"
        form.txOrgn.Text = "本文"
        Dim spoken As New StringWriter()
        Dim out = Console.Out
        ' Spoken text is caught on the console, and Finally restores the old writer even when the
        ' click or the message check fails.
        Console.SetOut(spoken)
        Try
            Dialogs.Click(form.ToolStripMenuItem6)
            Assert.Equal("翻訳が終了しました。", Dialogs.NextMessage())
        Finally
            Console.SetOut(out)
        End Try
        ' Each translation is the source marked with the target code, "[EN-US] " for Japanese to
        ' English.
        Assert.Equal("[EN-US] 件名", form.txSubject.Text)
        Assert.Equal("[EN-US] 本文", form.txBody.Text)
        Assert.Contains("[EN-US] 本文", spoken.ToString())
    End Sub

    <Fact>
    Public Sub VerifyInTheMailWindowFillsTheHiddenBoxesAndSwapsThem()
        Dim form = OpenForm1()
        form.CB翻訳検証.Checked = True
        form.txOrgnSubj.Text = "件名"
        form.txOrgn.Text = "本文"
        Dialogs.Click(form.ToolStripMenuItem5)
        Assert.Equal("翻訳が終了しました。", Dialogs.NextMessage())
        ' With verification on, the English result is translated back, so the hidden boxes hold
        ' the text marked twice. Choosing RB検証後 swaps that text into txOrgnSubj and puts the
        ' original into the hidden box.
        Assert.Equal("[JA] [EN-US] 件名", form.TB件名非表示.Text)
        Assert.Equal("[JA] [EN-US] 本文", form.TB本文非表示.Text)
        form.RB検証後.Checked = True
        Assert.Equal("[JA] [EN-US] 件名", form.txOrgnSubj.Text)
        Assert.Equal("件名", form.TB件名非表示.Text)
    End Sub

    <Fact>
    Public Sub SelectionInTheMailWindow()
        Dim form = OpenForm1()
        form.txSubject.Text = "Subject line"
        ' Characters 0 to 6 are "Subject", which on the translated side is turned into Japanese.
        form.txSubject.Select(0, 7)
        Ui.OpenContextMenu(form.txSubject)
        Dialogs.Click(form.tsmi選択範囲の翻訳_件名)
        Assert.Equal("[JA] Subject", Dialogs.NextMessage())
    End Sub

    <Fact>
    Public Sub OutlookMailReachesTheMailWindowTranslated()
        Dim form = OpenForm1()
        Dim mail As New Outlook.MailItem With {.Subject = "件名", .Body = "本文", .SenderName = "送信者",
            .SenderEmailAddress = "from@example.com", .SentOn = New Date(2026, 12, 1, 9, 30, 0)}
        mail.Recipients.Add(New Outlook.Recipient With {.Type = 1, .Name = "宛先", .Address = "to@example.com"})
        ' The CC recipient has an empty name, so only its address with a trailing ";" is expected,
        ' while the To recipient shows name<address>.
        mail.Recipients.Add(New Outlook.Recipient With {.Type = 2, .Name = "", .Address = "cc@example.com"})
        Dim item As New EditItem With {.objItem = mail, .form = form, .lang = INDX_LANG_JP_TO_EN, .wayOfTranslate = 1}
        ' The mail's header fields end up in the window's boxes, while txOrgnSubj keeps the
        ' untranslated subject and txSubject gets its translation.
        item.main()
        Assert.Equal("翻訳が終了しました。", Dialogs.NextMessage())
        Assert.Equal("宛先<to@example.com>;", form.txRecipient.Text)
        Assert.Equal("cc@example.com;", form.txCC.Text)
        Assert.Equal("送信者<from@example.com>", form.txSender.Text)
        Assert.Equal("2026/12/01 09:30:00", form.txDeliveryTime.Text)
        Assert.Equal("件名", form.txOrgnSubj.Text)
        Assert.Equal("[EN-US] 件名", form.txSubject.Text)
        Assert.Equal("[EN-US] 本文", form.txBody.Text)
    End Sub
End Class
