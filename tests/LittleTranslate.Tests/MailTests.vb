Imports System.Reflection
Imports MimeKit

''' <summary>
''' Mail jobs against the servers of tests/servers.sh (started by .ci/run): POP3 on
''' 127.0.0.1:10110 (user / secret), SMTP on 127.0.0.1:10025 storing each mail in a file.
''' </summary>
<Collection("UI")>
Public Class MailTests
    ''' <summary>
    ''' Root of the folders the test mail servers use: maildir/new and maildir/cur hold the POP3
    ''' mailbox, and smtp/new receives each mail sent over SMTP. The constructor empties them and
    ''' OnServer counts them.
    ''' </summary>
    Private Const MailDir = "/tmp/littletranslate-mail"

    ''' <summary>
    ''' Runs before each test. Ui.Reset gives fresh settings and program state, then every file in
    ''' the three mail folders is deleted, so each test starts with an empty mailbox and no sent
    ''' mail. Directory.GetFiles throws if a folder is missing, so the servers must have created the
    ''' folders first.
    ''' </summary>
    Public Sub New()
        Ui.Reset()
        For Each folder In {"maildir/new", "maildir/cur", "smtp/new"}
            For Each f In Directory.GetFiles(Path.Combine(MailDir, folder))
                File.Delete(f)
            Next
        Next
    End Sub

    ''' <summary>The active account as Form3Front's OK leaves it.</summary>
    Private Shared Sub UseAccount(Optional ByVal password As String = "secret", Optional ByVal sendPort As String = "10025")
        ' Writes the active account fields directly, with the password encrypted under the same
        ' key that the tests later decrypt with. A wrong password or another send port lets a test
        ' provoke a failed receipt or a failed send.
        With Settings.Instance
            .CurrentAcount = "1"
            .SendHost = "127.0.0.1"
            .SendPort = sendPort
            .ReceiveHost = "127.0.0.1"
            .ReceivePort = "10110"
            .SendSrvCredAccount = "user"
            .SendSrvCredPassword = EncryptString(password, "study")
        End With
    End Sub

    ''' <summary>Opens Form1 from Form8; the settings are set up after Form8 has loaded them.</summary>
    Private Shared Function OpenMailWindow(Optional ByVal setUp As Action = Nothing) As Form1
        Dim main = Ui.ShowForm8()
        If setUp IsNot Nothing Then setUp()
        ' Choosing the second translation target is what brings up Form1. Pump then waits until
        ' its shared instance exists and is visible, so the returned form is the one the program
        ' shows.
        main.cbTargetsOfTranslate.SelectedIndex = 1
        Dialogs.Pump(Function() Form1.Form1Instance IsNot Nothing AndAlso Form1.Form1Instance.Visible)
        Dialogs.Quiet()
        Return Form1.Form1Instance
    End Function

    Private Shared Sub Drop(ByVal name As String, ByVal ParamArray lines() As String)
        ' Lines are joined with CRLF and end with a trailing CRLF, giving a complete message file
        ' in the mailbox's new folder.
        File.WriteAllText(Path.Combine(MailDir, "maildir/new", name), String.Join(vbCrLf, lines) & vbCrLf)
        ' A log on makes the server number the mail now, so that mails keep the order of dropping.
        Using pop As New MailKit.Net.Pop3.Pop3Client()
            pop.Connect("127.0.0.1", 10110, MailKit.Security.SecureSocketOptions.None)
            pop.Authenticate("user", "secret")
            pop.Disconnect(True)
        End Using
    End Sub

    ''' <summary>
    ''' Counts mails still on the server in both new and cur. A mail moves to cur once the server
    ''' has seen it, and disappears only when it is deleted, so the count falls only on a real
    ''' delete.
    ''' </summary>
    Private Shared Function OnServer() As Integer
        Return Directory.GetFiles(Path.Combine(MailDir, "maildir/new")).Length + Directory.GetFiles(Path.Combine(MailDir, "maildir/cur")).Length
    End Function

    Private Shared Sub Raise(ByVal control As Control, ByVal method As String, ByVal e As EventArgs)
        ' The On* handlers are protected, so they are reached by reflection. If the name is wrong,
        ' GetMethod returns Nothing and the call fails with a NullReferenceException, not an
        ' assertion.
        control.GetType().GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(control, {e})
    End Sub

    <Fact>
    Public Sub AccountIsCheckedSavedAndMadeActiveWithItsHistory()
        Dim main = Ui.ShowForm8()
        ' Account 2 is active with its own history in SendedMails, and account 1's history sits in
        ' SendedMails1. Switching to account 1 must move account 1's history into SendedMails and
        ' account 2's into SendedMails2.
        With Settings.Instance
            .CurrentAcount = "2"
            .SendedMails.Add(EncryptString("account 2", "study"))
            .SendedMails1 = New Specialized.StringCollection From {EncryptString("account 1", "study")}
        End With
        Settings.SaveToXmlFile()
        Dialogs.Answer = DialogResult.OK
        Dialogs.Click(main.設定ToolStripMenuItem)
        Dim front = Dialogs.Showing(Of Form3Front)()
        ' Registered before the account button is clicked, so the handler runs inside the
        ' Form3Mail dialog that the click opens.
        Dialogs.OnShown(Of Form3Mail)(
            Sub(f)
                ' Each empty field is refused in turn, without the confirmation.
                Dim fields = {f.txアカウント名, f.txReceiveHost, f.txSendHost, f.txSendSrvCredAccount, f.txSendSrvCredPassword}
                Dim values = {"個人", "127.0.0.1", "127.0.0.1", "user", "secret"}
                ' Each click comes before field i is filled, so click i sees fields 0 to i-1
                ' filled and field i empty. This gives the five refusals in field order.
                For i = 0 To fields.Length - 1
                    Dialogs.Click(f.btn設定)
                    fields(i).Text = values(i)
                Next
                ' A non-numeric receive port is refused first, then a send port of 70000, which
                ' lies outside 1 to 65535.
                f.txReceivePort.Text = "pop"
                Dialogs.Click(f.btn設定)
                f.txReceivePort.Text = "10110"
                f.txSendPort.Text = "70000"
                Dialogs.Click(f.btn設定)
                ' With the send port emptied, the checks pass. The first confirmation is
                ' cancelled, which keeps the dialog open, and the second is answered OK, which
                ' saves account 1.
                f.txSendPort.Text = ""
                Dialogs.Answer = DialogResult.Cancel
                Dialogs.Click(f.btn設定)
                Dialogs.Answer = DialogResult.OK
                Dialogs.Click(f.btn設定)
            End Sub)
        Dialogs.Click(front.btnアカウント1)
        For Each empty In {"アカウント名は省略できません。", "受信メールサーバは省略できません。", "送信メールサーバは省略できません。",
                           "サーバ認証アカウントは省略できません。", "サーバ認証パスワードは省略できません。"}
            ' StartsWith is used because these messages carry more text after the fixed start.
            Assert.StartsWith(empty, Dialogs.NextMessage())
        Next
        Assert.Equal("受信メールサーバポート番号には数値を指定してください。", Dialogs.NextMessage())
        Assert.Equal("送信メールサーバポート番号の指定を確認してください。（1-65535）", Dialogs.NextMessage())
        Assert.StartsWith("以下の設定を行いますか？", Dialogs.NextMessage())
        Assert.StartsWith("以下の設定を行いますか？", Dialogs.NextMessage())
        Assert.Equal("個人", front.btnアカウント1.Text)
        With Settings.Instance
            Assert.Equal("10110", .ReceivePort1)
            ' The account's password is kept encrypted, and decrypting it gives back the typed
            ' text.
            Assert.NotEqual("secret", .SendSrvCredPassword1)
            Assert.Equal("secret", DecryptString(.SendSrvCredPassword1, "study"))
            front.rbtn1.Checked = True
            Dialogs.Click(front.btnOK)
            Assert.Equal("1", .CurrentAcount)
            Assert.Equal("127.0.0.1", .ReceiveHost)
            Assert.Equal(.SendSrvCredPassword1, .SendSrvCredPassword)
            Assert.Equal("account 1", DecryptString(.SendedMails(0), "study"))
            Assert.Equal("account 2", DecryptString(.SendedMails2(0), "study"))
        End With
        Assert.Contains("個人", File.ReadAllText(Ui.SettingsFile()))
    End Sub

    <Fact>
    Public Sub MailIsSentWithItsAttachmentAndKeptInTheHistory()
        Dim form = OpenMailWindow(Sub() UseAccount())
        Dim attached = Path.Combine(Path.GetTempPath(), "添付.txt")
        File.WriteAllText(attached, "attached text")
        form.txSender.Text = "差出人<from@example.com>"
        ' Addresses are separated by ";" with a trailing ";", and a display name may precede the
        ' bracketed address. The sent To header ends up with two mailboxes.
        form.txRecipient.Text = "宛先<to@example.com>;<to2@example.com>;"
        form.txCC.Text = "<cc@example.com>;"
        form.txSubject.Text = "Re: test"
        form.txBody.Text = "本文"
        form.lb添付ファイル.Items.Add(attached)
        Dialogs.Answer = DialogResult.OK
        ' ToolStripMenuItem2 sends. The OK answer accepts the send confirmation.
        Dialogs.Click(form.ToolStripMenuItem2)
        Assert.StartsWith("以下のメールを送信しますか？", Dialogs.NextMessage())
        Assert.Equal("メール送信しました。", Dialogs.NextMessage())
        ' Single also asserts that exactly one mail reached the SMTP folder.
        Dim sent = MimeMessage.Load(Directory.GetFiles(Path.Combine(MailDir, "smtp/new")).Single())
        Assert.Equal("""差出人"" <from@example.com>", sent.From.ToString())
        Assert.Equal({"to@example.com", "to2@example.com"}, sent.To.Mailboxes.Select(Function(m) m.Address))
        Assert.Equal("cc@example.com", sent.Cc.Mailboxes.Single().Address)
        Assert.Equal("Re: test", sent.Subject)
        Assert.Equal("本文", sent.TextBody.Trim())
        Assert.Equal("添付.txt", sent.Attachments.Single().ContentDisposition.FileName)
        ' The kept record is colon-separated: a leading field that is skipped here, then sender,
        ' recipients, CC, subject and body. Trailing ";" are dropped from recipients and CC, and a
        ' colon inside the subject is stored as vbNullChar so it cannot split the record: "Re:
        ' test" becomes "Re" & NUL & " test".
        Dim kept = SendedMailsTemp.Cast(Of String)().Single().Split(":"c)
        Assert.Equal({"差出人<from@example.com>", "宛先<to@example.com>;<to2@example.com>", "<cc@example.com>", "Re" & vbNullChar & " test", "本文"}, kept.Skip(1))
        ' The same record is kept encrypted in the active account's settings history.
        Assert.Equal(String.Join(":", kept), DecryptString(Settings.Instance.SendedMails(0), "study"))
        Dim offered As String() = Nothing
        Dialogs.OnShown(Of Form7)(Sub(f) offered = f.cb一覧.Items.Cast(Of String)().ToArray())
        ' Entering the recipient box opens Form7 with the history's addresses. The recipient field
        ' is split at ";", so the display-named first recipient, the second recipient and the CC
        ' address are offered as separate entries.
        Raise(form.txRecipient, "OnEnter", EventArgs.Empty)
        Assert.Equal({"宛先<to@example.com>", "<to2@example.com>", "<cc@example.com>"}, offered)
    End Sub

    <Fact>
    Public Sub SendingRefusesMissingSettingsSenderAndRecipientAndAFailedSendKeepsNoHistory()
        ' No account is set up, so the missing send server and credentials are refused before
        ' anything else.
        Dim form = OpenMailWindow()
        Dialogs.Click(form.ToolStripMenuItem2)
        Assert.StartsWith("送信メールサーバー、認証アカウント、認証パスワードのいずれかが設定されていません。", Dialogs.NextMessage())
        ' The send port is one the SMTP server does not listen on, so the final send fails.
        UseAccount(sendPort:="10026")
        Dialogs.Click(form.ToolStripMenuItem2)
        Assert.StartsWith("送信者は省略できません。", Dialogs.NextMessage())
        form.txSender.Text = "from@example.com"
        Dialogs.Click(form.ToolStripMenuItem2)
        Assert.StartsWith("宛先は省略できません。", Dialogs.NextMessage())
        form.txRecipient.Text = "to@example.com"
        Dialogs.Click(form.ToolStripMenuItem2)
        Assert.StartsWith("宛先の設定を確認してください。", Dialogs.NextMessage())
        form.txRecipient.Text = "<to@example.com>"
        Dialogs.Answer = DialogResult.OK
        Dialogs.Click(form.ToolStripMenuItem2)
        Assert.StartsWith("以下のメールを送信しますか？", Dialogs.NextMessage())
        Assert.Equal("メール送信エラー", Dialogs.NextMessage())
        ' A failed send leaves both the pending history and the saved history empty.
        Assert.Empty(SendedMailsTemp)
        Assert.Empty(Settings.Instance.SendedMails)
    End Sub

    <Fact>
    Public Sub AttachmentsAreChosenDroppedAndTakenBack()
        Dim form = OpenMailWindow()
        Dim first = Path.GetTempFileName()
        Dim second = Path.GetTempFileName()
        ' The nonexistent path between two real files is skipped on drop, while the order of the
        ' real files is kept.
        Dim data As New DataObject(DataFormats.FileDrop, New String() {first, "/no/such/file", second})
        Dim args As New DragEventArgs(data, 0, 0, 0, DragDropEffects.All, DragDropEffects.None)
        Raise(form.lb添付ファイル, "OnDragEnter", args)
        ' DragEnter switches the effect from None to Copy for file drops.
        Assert.Equal(DragDropEffects.Copy, args.Effect)
        Raise(form.lb添付ファイル, "OnDragDrop", args)
        Assert.Equal({first, second}, form.lb添付ファイル.Items.Cast(Of String)())
        form.lb添付ファイル.SelectedIndex = 0
        Dialogs.Answer = DialogResult.OK
        ' Opens the list's context menu the way a right click would, so that its item can be
        ' clicked.
        Ui.OpenContextMenu(form.lb添付ファイル)
        Dialogs.Click(form.tsmi選択を取り消し)
        ' The removal confirmation names the selected file on its own line.
        Assert.Equal("添付ファイルを取り消しますか？" & vbCrLf & first, Dialogs.NextMessage())
        Assert.Equal({second}, form.lb添付ファイル.Items.Cast(Of String)())
        ' ChooseFile is the answer for the next file dialog. The chosen file is appended after the
        ' remaining one.
        Dialogs.ChooseFile(first)
        Dialogs.Click(form.btn添付ファイル)
        Assert.Equal({second, first}, form.lb添付ファイル.Items.Cast(Of String)())
    End Sub

    <Fact>
    Public Sub SentHistoryIsListedChosenAndDeleted()
        Dim form = OpenMailWindow(
            Sub()
                ' A history record holds a yyyyMMddHHmmss stamp, sender, recipients, CC (empty
                ' here), a subject with NUL standing for ":" and the body. The second record stops
                ' after the subject and has no body field.
                Settings.Instance.SendedMails.Add(EncryptString("20261201093000:me<me@example.com>:<to@example.com>::Re" & vbNullChar & " a:本文", "study"))
                Settings.Instance.SendedMails.Add(EncryptString("20261202100000:me<me@example.com>:<to2@example.com>::b", "study"))
            End Sub)
        Dialogs.Click(form.ToolStripMenuItem3)
        Dim history = Dialogs.Showing(Of Form4)()
        ' The list shows the stamp as yyyy/MM/dd HH:mm:ss and turns NUL back into ":" in the
        ' subject. The body is not a column.
        Assert.Equal({"2026/12/01 09:30:00", "me<me@example.com>", "<to@example.com>", "", "Re: a"},
                     history.lv送信履歴一覧.Items(0).SubItems.Cast(Of ListViewItem.ListViewSubItem)().Select(Function(s) s.Text))
        history.lv送信履歴一覧.Items(1).Selected = True
        Dialogs.Click(history.btn選択)
        Assert.Equal("<to2@example.com>", form.txRecipient.Text)
        Assert.Equal("2026/12/02 10:00:00", form.txDeliveryTime.Text)
        ' The chosen record has no body field, so the body box gets a fixed notice instead.
        Assert.Equal("送信した本文は履歴にありません。", form.txBody.Text)
        Dialogs.Click(form.ToolStripMenuItem3)
        history = Dialogs.Showing(Of Form4)()
        history.lv送信履歴一覧.Items(0).Selected = True
        Dialogs.Answer = DialogResult.OK
        ' Deleting the first row after the OK answer leaves one row. The saved history keeps only
        ' the second record, whose subject field (index 4) is "b".
        Dialogs.Click(history.btn削除)
        Assert.Equal("送信履歴を削除しますか？", Dialogs.NextMessage())
        Assert.Equal(1, history.lv送信履歴一覧.Items.Count)
        Assert.Equal("b", DecryptString(Settings.Instance.SendedMails.Cast(Of String)().Single(), "study").Split(":"c)(4))
    End Sub

    <Fact>
    Public Sub AddressHelperOffersTheHistoryAndWritesBackOnlyOnOk()
        Dim form = OpenMailWindow(
            Sub()
                ' The received record's third field is a sender. It is offered in angle brackets
                ' after the sent history's recipients and CC.
                Settings.Instance.SendedMails.Add(EncryptString("20261201093000:me<me@example.com>:<to@example.com>;<to2@example.com>;:<cc@example.com>;:a:b", "study"))
                Settings.Instance.ReceivedMails.Add(EncryptString(":date:friend@example.com:subject", "study"))
            End Sub)
        Dim offered As String() = Nothing
        Dialogs.OnShown(Of Form7)(
            Sub(f)
                offered = f.cb一覧.Items.Cast(Of String)().ToArray()
                ' Items 1 and 3 are checked, then written back on OK, each followed by ";".
                f.cb一覧.SetItemChecked(1, True)
                f.cb一覧.SetItemChecked(3, True)
                Dialogs.Click(f.btn選択完了)
                Dialogs.Click(f.btOK)
            End Sub)
        Raise(form.txRecipient, "OnEnter", EventArgs.Empty)
        Assert.Equal({"<to@example.com>", "<to2@example.com>", "<cc@example.com>", "<friend@example.com>"}, offered)
        Assert.Equal("<to2@example.com>;<friend@example.com>;", form.txRecipient.Text)
        Dialogs.OnShown(Of Form7)(
            Sub(f)
                f.cb一覧.SetItemChecked(0, True)
                Dialogs.Click(f.btn選択完了)
                ' Cancel writes nothing back even though an item was checked, so the CC box stays
                ' empty.
                Dialogs.Click(f.btキャンセル)
            End Sub)
        Raise(form.txCC, "OnEnter", EventArgs.Empty)
        Assert.Equal("", form.txCC.Text)
    End Sub

    <Fact>
    Public Sub MailsAreReceivedListedChosenAndDeleted()
        ' A multipart mail with a text body and one attachment. The sender's display name contains
        ' a colon, which must survive listing and choosing.
        Drop("1.eml", "From: ""Friend: Sales"" <friend@example.com>", "To: user@example.com", "Cc: cc@example.com",
             "Subject: first", "Date: Mon, 14 Dec 2026 10:00:00 +0900", "MIME-Version: 1.0",
             "Content-Type: multipart/mixed; boundary=""b""", "", "--b", "Content-Type: text/plain", "",
             "hello", "--b", "Content-Type: text/plain", "Content-Disposition: attachment; filename=""note.txt""", "",
             "note", "--b--")
        ' A plain mail whose Received header names an unknown host; the list marks it spam in the
        ' first column.
        Drop("2.eml", "Received: from unknown.example (unknown) by mx.0.example for <user@example.com>",
             "From: spammer@example.com", "To: <user@example.com>", "Subject: second",
             "Date: Tue, 15 Dec 2026 10:00:00 +0900", "", "buy")
        Dim form = OpenMailWindow(Sub() UseAccount())
        Dim listed As String()() = Nothing
        ' The handler reads every row's texts, then chooses the second row, the multipart mail.
        Dialogs.OnShown(Of Form5)(
            Sub(f)
                listed = f.lv受信メール一覧.Items.Cast(Of ListViewItem)().Select(Function(i) i.SubItems.Cast(Of ListViewItem.ListViewSubItem)().Select(Function(s) s.Text).ToArray()).ToArray()
                f.lv受信メール一覧.Items(1).Selected = True
                Dialogs.Click(f.btn選択)
            End Sub)
        Dialogs.Click(form.ToolStripMenuItem4)
        ' The mail dropped later comes first in the list.
        Assert.Equal({"spam", "Tue, 15 Dec 2026 10:00:00 +0900", "spammer@example.com", "second"}, listed(0))
        Assert.Equal({"", "Mon, 14 Dec 2026 10:00:00 +0900", """Friend: Sales"" <friend@example.com>", "first"}, listed(1))
        Assert.Equal(2, Settings.Instance.ReceivedMails.Count)
        Assert.Equal("""Friend: Sales"" <friend@example.com>", form.txSender.Text)
        Assert.Equal("cc@example.com", form.txCC.Text)
        Assert.Equal("first", form.txOrgnSubj.Text)
        Assert.Equal("hello", form.txOrgn.Text.Trim())
        ' The attachment is saved to a file, and that file's path is the only attachment entry.
        Dim saved = form.lb添付ファイル.Items.Cast(Of String)().Single()
        Assert.Equal("note", File.ReadAllText(saved).Trim())

        ' Reopened, the kept list shows; 最新化 receives again, 削除 deletes on the server and
        ' 閉じる ends the connection.
        Dialogs.OnShown(Of Form5)(
            Sub(f)
                ' Reopened, the window shows the two kept rows without a new receipt.
                listed = {New String() {f.lv受信メール一覧.Items.Count.ToString(), f.lv受信メール一覧.Items(1).SubItems(2).Text}}
                Dialogs.Click(f.btn最新化)
                f.lv受信メール一覧.Items(0).Selected = True
                Dialogs.Click(f.btn削除)
                Dialogs.Click(f.btn閉じる)
            End Sub)
        Dialogs.Answer = DialogResult.OK
        Dialogs.Click(form.ToolStripMenuItem4)
        Assert.Equal({"2", """Friend: Sales"" <friend@example.com>"}, listed(0))
        Assert.Equal("受信メールを削除しますか？", Dialogs.NextMessage())
        ' After 閉じる no POP3 connection is kept. The server then deletes the chosen mail, and the
        ' kept history holds only the mail whose subject field (index 3) is "first".
        Assert.Null(popSaved)
        Dialogs.Pump(Function() OnServer() = 1)
        Assert.Equal("first", DecryptString(Settings.Instance.ReceivedMails.Cast(Of String)().Single(), "study").Split(":"c)(3))
    End Sub

    <Fact>
    Public Sub ExitEndsAKeptConnectionSavesTheSettingsAndClosesTheMainWindow()
        Drop("1.eml", "From: a@example.com", "To: user@example.com", "Subject: only", "", "body")
        Dim form = OpenMailWindow(Sub() UseAccount())
        Dialogs.Answer = DialogResult.OK
        Dialogs.OnShown(Of Form5)(
            Sub(f)
                f.lv受信メール一覧.Items(0).Selected = True
                Dialogs.Click(f.btn削除)
                f.Close()
            End Sub)
        Dialogs.Click(form.ToolStripMenuItem4)
        Assert.Equal("受信メールを削除しますか？", Dialogs.NextMessage())
        Assert.Equal(1, OnServer())
        Dim main = Form8.Form8Instance
        Dialogs.Click(main.終了ToolStripMenuItem)
        Assert.True(main.IsDisposed)
        ' Exiting ends the kept connection, and only then is the mail deleted on the server.
        Dialogs.Pump(Function() OnServer() = 0)
        Assert.Contains("<CurrentAcount>1</CurrentAcount>", File.ReadAllText(Ui.SettingsFile()))
    End Sub

    <Fact>
    Public Sub WrongPasswordOrNoServerFailsTheReceipt()
        ' A wrong password fails POP3 authentication. Form5 is closed if it appears at all.
        Dim form = OpenMailWindow(Sub() UseAccount(password:="wrong"))
        Dialogs.OnShown(Of Form5)(Sub(f) f.Close())
        Dialogs.Click(form.ToolStripMenuItem4)
        Assert.Equal("サーバ接続失敗", Dialogs.NextMessage())
    End Sub

    <Fact>
    Public Sub AnUnknownHostFailsTheChoiceAndTheReceiptWithAMessage()
        Dim form = OpenMailWindow(
            Sub()
                UseAccount()
                ' A host in the .invalid domain cannot resolve. The kept record gives a row to
                ' choose, so both the choice and the refresh fail with the same message.
                Settings.Instance.ReceiveHost = "nohost.invalid"
                Settings.Instance.ReceivedMails.Add(EncryptString(":date:friend@example.com:subject", "study"))
            End Sub)
        Dialogs.OnShown(Of Form5)(
            Sub(f)
                f.lv受信メール一覧.Items(0).Selected = True
                Dialogs.Click(f.btn選択)
                Dialogs.Click(f.btn最新化)
            End Sub)
        Dialogs.Click(form.ToolStripMenuItem4)
        Assert.Equal("メール受信中にエラーが発生しました。", Dialogs.NextMessage())
        Assert.Equal("メール受信中にエラーが発生しました。", Dialogs.NextMessage())
        Assert.Null(popSaved)
    End Sub

    <Fact>
    Public Sub PastTheTrialTranslatingSendingAndReceivingAreRefused()
        Dim form = OpenMailWindow(Sub() UseAccount())
        ' Set after the windows are open, so each of sending, receiving and translating is refused
        ' on its own click.
        trialOver = True
        For Each item In {form.ToolStripMenuItem2, form.ToolStripMenuItem4, Form8.Form8Instance.翻訳ToolStripMenuItem}
            Assert.Equal("試用期間が超過しました。", Dialogs.ClickForMessage(item))
        Next
    End Sub
End Class
