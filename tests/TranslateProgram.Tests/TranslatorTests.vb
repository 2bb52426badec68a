Imports System.Net

Public Class TranslatorTests
    ''' <summary>
    ''' Each test gets a fresh copy of the data file, evaluation mode and new default forms.
    ''' </summary>
    Public Sub New()
        Program.Reset()
    End Sub

    <Fact>
    Public Sub StartShowsTheEvaluationNoticeThenTheTranslatorInEvaluationMode()
        Dim notice = "", maxLength = 0, warned = False, languages = 0
        ' Handlers are registered before Main: the evaluation notice is continued first, then
        ' Form2's state is captured when it shows.
        Dialogs.OnShown(Of Form5)(
            Sub(f)
                notice = f.LblMessage.Text
                Dialogs.Click(f.CmdContinue)
            End Sub)
        Dialogs.OnShown(Of Form2)(
            Sub(f)
                maxLength = f.RichTextBox1.MaxLength
                warned = f.Label9.Visible AndAlso Not f.RichTextBox2.Enabled AndAlso Not f.CopyToolStripMenuItem.Enabled
                languages = f.CmbFromLang.Items.Count
            End Sub)
        Module1.Main()
        Assert.Contains("evaluation software", notice)
        Assert.True(isitevaluation)
        ' In evaluation mode the input box is capped at 21 characters, with the warning shown and
        ' the output and copy disabled.
        Assert.Equal(21, maxLength)
        Assert.True(warned)
        Assert.Equal(6, languages)
    End Sub

    <Fact>
    Public Sub TranslatesEachWayAndThePairChosenFromLangMst()
        Dim form = Program.Shown(Of Form2)()
        form.RichTextBox1.Text = "hello"
        ' Label4 counts the input's characters with a leading space: " 5" for "hello".
        Assert.Equal(" 5", form.Label4.Text)
        Dialogs.Click(form.CmdTranslate)
        ' The translation comes back prefixed with the target language code in brackets. The
        ' default direction gives [hi], RadioButton2 gives [en], and RadioButton3 requires both
        ' languages to be chosen from the lists.
        Assert.Equal("[hi] hello", form.RichTextBox2.Text)
        Assert.Equal("Translation is completed.", form.Label12.Text)
        form.RadioButton2.Checked = True
        Dialogs.Click(form.CmdTranslate)
        Assert.Equal("[en] hello", form.RichTextBox2.Text)
        form.RadioButton3.Checked = True
        Dialogs.Click(form.CmdTranslate)
        Assert.Equal("Please select From Language.", Dialogs.NextMessage())
        form.CmbFromLang.SelectedItem = "English"
        Dialogs.Click(form.CmdTranslate)
        Assert.Equal("Please select To Language.", Dialogs.NextMessage())
        form.CmbToLang.SelectedItem = "French"
        Dialogs.Click(form.CmdTranslate)
        Assert.Equal("[fr] hello", form.RichTextBox2.Text)
    End Sub

    <Fact>
    Public Sub ALocalDateOtherThanTheServerDateIsRefused()
        dtfromremote = True
        ' With the server date in use and two days off the local date, translation is refused and
        ' the output stays empty.
        RegRemoCurDt = Now.AddDays(-2)
        Dim form = Program.Shown(Of Form2)()
        form.RichTextBox1.Text = "hello"
        Dialogs.Click(form.CmdTranslate)
        Assert.Equal("Invalid License Key !  Please check your System Date and Time !", Dialogs.NextMessage())
        Assert.Equal("", form.RichTextBox2.Text)
    End Sub

    <Fact>
    Public Sub SavingAndOpeningAreRefusedInEvaluationAboutAndHelpOpen()
        Dim form = Program.Shown(Of Form2)()
        Dim file = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".txt")
        ' The next file dialog returns this file. Both save and open are refused in evaluation
        ' mode, so no file is written and nothing is loaded.
        Dialogs.ChooseFile(file)
        Dialogs.Click(form.CmdSave)
        Assert.StartsWith("This feature is not available in evaluation software.", Dialogs.NextMessage())
        Assert.False(IO.File.Exists(file))
        IO.File.WriteAllText(file, "text", Text.Encoding.Unicode)
        Dialogs.ChooseFile(file)
        Dialogs.Click(form.cmdopen)
        Assert.StartsWith("This feature is not available in evaluation software.", Dialogs.NextMessage())
        Assert.Equal("", form.RichTextBox1.Text)
        ' Cancelled, the dialogs do not take the last file again: nothing is refused.
        For Each button In {form.CmdSave, form.cmdopen}
            ' The file dialog is closed without a choice, and the message count stays at the two
            ' refusals.
            Dialogs.OnShownWhere(Function(f) f.GetType().Name = "DialogForm", Sub(f) f.Close())
            Dialogs.Click(button)
        Next
        Assert.Equal(2, Dialogs.Messages.Count)
        Dim about = ""
        Dialogs.OnShown(Of Form4)(Sub(f) about = f.LblAbout.Text)
        Dialogs.Click(form.CmdAbout)
        Assert.Contains("Evaluation software", about)
        ' Help shows the program's default Form8 with its help text.
        Dialogs.Click(form.CmdHelp)
        Dim help = Program.DefaultForm(Of Form8)()
        Dialogs.Pump(Function() help.Visible)
        Assert.Contains("Translate", help.TxtHelp.Text)
    End Sub

    <Fact>
    Public Sub ProxySettingsAreCheckedSavedAndApplied()
        Dim tools As Form3 = Nothing
        Dialogs.OnShown(Of Form3)(
            Sub(f)
                tools = f
                ' Update is clicked with the IP blank, then without a password, then with all
                ' fields, then with a new port. The last two succeed, but the table holds one row
                ' with the final port.
                f.RadioButton2.Checked = True
                Dialogs.Click(f.CmdUpdate)
                f.TxtIp.Text = "127.0.0.1"
                f.TxtPort.Text = "3128"
                f.TxtUsername.Text = "user"
                Dialogs.Click(f.CmdUpdate)
                f.TxtPassword.Text = "secret"
                Dialogs.Click(f.CmdUpdate)
                f.TxtPort.Text = "8080"
                Dialogs.Click(f.CmdUpdate)
            End Sub)
        Dialogs.Click(Program.Shown(Of Form2)().CmdTools)
        ' Opening Form3 first reports the machine ID message, ahead of the proxy checks.
        Assert.StartsWith("Some Problem has occured in getting Machine ID", Dialogs.NextMessage())
        Assert.Equal("Blank IP address is not allowed.", Dialogs.NextMessage())
        Assert.Equal("Blank Password is not allowed.", Dialogs.NextMessage())
        Assert.StartsWith("You have updated Proxy setting successfully.", Dialogs.NextMessage())
        Assert.StartsWith("You have updated Proxy setting successfully.", Dialogs.NextMessage())
        Assert.Equal({"N|127.0.0.1|8080|user|secret"}, Program.ProxyRows())
        Assert.Equal("Unregistered – Evaluation use", tools.lblregistatus.Text)
        Assert.Equal("Not Activated", tools.lblactivateddt.Text)
        ' Applies the saved row, so the default web proxy points at the stored IP and port.
        ProxySetting()
        Assert.Equal(New Uri("http://127.0.0.1:8080/"), CType(WebRequest.DefaultWebProxy, WebProxy).Address)
    End Sub

    <Fact>
    Public Sub ActivationRefusesAKey()
        Dim tools = Program.Shown(Of Form3)()
        Assert.StartsWith("Some Problem has occured in getting Machine ID", Dialogs.NextMessage())
        tools.TabControl1.SelectedTab = tools.TabPage2
        tools.TxtRegiKey.Text = "LIYESRMAZXTGESSHHV"
        ' The key is refused and evaluation mode stays on.
        Dialogs.Click(tools.CmdActivate)
        Assert.Equal("This is invalid registration key", Dialogs.NextMessage())
        Assert.True(isitevaluation)
    End Sub

    <Fact>
    Public Sub TypingPadTypesSizesCountsAndTransfersTheEvaluationPart()
        Dim form2 = Program.Shown(Of Form2)()
        Dim pad = Program.Shown(Of FrmDevnagType)()
        For i = 1 To 12
            Dialogs.Click(pad.cmd1)
            Dialogs.Click(pad.cmd2)
        Next
        ' Twelve presses of each button give their captions repeated twelve times, and Label2
        ' shows that length.
        Dim typed = String.Concat(Enumerable.Repeat(pad.cmd1.Text & pad.cmd2.Text, 12))
        Assert.Equal(typed, pad.RichTextBox1.Text)
        Assert.Equal("Length= " & typed.Length, pad.Label2.Text)
        ' Choosing the last size sets the font size to the numeric text shown.
        pad.DomainUpDown1.SelectedIndex = pad.DomainUpDown1.Items.Count - 1
        Assert.Equal(CSng(pad.DomainUpDown1.Text), pad.RichTextBox1.Font.Size)
        pad.RadioButton4.Checked = True
        Assert.Equal(pad.RadioButton4.Font.Name, pad.RichTextBox1.Font.Name)
        Dim file = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".txt")
        Dialogs.ChooseFile(file)
        Dialogs.Click(pad.cmdsave)
        Assert.StartsWith("This feature is not available in evaluation software.", Dialogs.NextMessage())
        Assert.False(IO.File.Exists(file))
        Dialogs.Click(pad.CmdTextTransfer)
        ' The transfer copies only the first 21 characters, the evaluation cap, into Form2 and
        ' hides the pad.
        Assert.Equal(Left(typed.Trim(), 21), form2.RichTextBox1.Text)
        Assert.False(pad.Visible)
    End Sub
End Class
