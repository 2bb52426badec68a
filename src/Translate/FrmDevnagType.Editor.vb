' Implements the typing editor behind FrmDevnagType, where everything typed, clicked or pasted
' accumulates in RichTextBox1. The cmdNNN buttons append their captions to that box, the radio
' buttons change either its font or the active keyboard layout, and DomainUpDown1 supplies the
' point size that every font change reuses. The box's contents leave the form in three ways:
' saving to a UTF-16 text file, transferring to Form2.RichTextBox1, or the clipboard menu. The
' shared flag isitevaluation gates saving, IME installation and the transfer. It also triggers the
' copy and cut warnings.
Namespace Translate
Partial Public Class FrmDevnagType
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Single text buffer for the form; the append buttons, save, transfer, length label and
    ''' clipboard menu all read or write it.
    ''' </summary>
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    ''' <summary>
    ''' Its selected item text is read as the font size by the size handler and by every font radio
    ''' button, so its items must be numeric.
    ''' </summary>
    Friend WithEvents DomainUpDown1 As System.Windows.Forms.DomainUpDown
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton

    ''' <summary>
    ''' Appends the button's caption at the end of the text, whatever the caret position, because
    ''' the whole Text is rebuilt by concatenation; the handlers through cmd141 follow the same
    ''' pattern.
    ''' </summary>
    Private Sub cmd115_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd115.Click
        RichTextBox1.Text = RichTextBox1.Text + cmd115.Text
    End Sub

    Private Sub cmd116_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd116.Click
        RichTextBox1.Text = RichTextBox1.Text + cmd116.Text
    End Sub

    Private Sub cmd117_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd117.Click
        RichTextBox1.Text = RichTextBox1.Text + cmd117.Text
    End Sub

    Private Sub cmd118_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd118.Click
        RichTextBox1.Text = RichTextBox1.Text + cmd118.Text
    End Sub

    Private Sub cmd119_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd119.Click
        RichTextBox1.Text = RichTextBox1.Text + cmd119.Text
    End Sub

    Private Sub cmd120_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd120.Click
        RichTextBox1.Text = RichTextBox1.Text + cmd120.Text
    End Sub

    Private Sub cmd121_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd121.Click
        RichTextBox1.Text = RichTextBox1.Text + cmd121.Text
    End Sub

    Private Sub cmd122_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd122.Click
        RichTextBox1.Text = RichTextBox1.Text + cmd122.Text
    End Sub

    Private Sub cmd123_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd123.Click
        RichTextBox1.Text = RichTextBox1.Text + cmd123.Text
    End Sub

    Private Sub cmd124_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd124.Click
        RichTextBox1.Text = RichTextBox1.Text + cmd124.Text
    End Sub


    Private Sub cmd125_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd125.Click
        ' Unlike its neighbours, this button appends a literal space rather than its own caption.
        RichTextBox1.Text = RichTextBox1.Text + " "
    End Sub

    Private Sub cmd126_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd126.Click
        RichTextBox1.Text = RichTextBox1.Text + cmd126.Text
    End Sub

    Private Sub cmd127_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd127.Click
        RichTextBox1.Text = RichTextBox1.Text + cmd127.Text
    End Sub

    Private Sub cmd128_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd128.Click
        RichTextBox1.Text = RichTextBox1.Text + cmd128.Text
    End Sub

    Private Sub cmd129_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd129.Click
        RichTextBox1.Text = RichTextBox1.Text + cmd129.Text
    End Sub

    Private Sub cmd130_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd130.Click
        RichTextBox1.Text = RichTextBox1.Text + cmd130.Text
    End Sub

    Private Sub cmd131_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd131.Click
        RichTextBox1.Text = RichTextBox1.Text + cmd131.Text
    End Sub

    Private Sub cmd132_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd132.Click
        RichTextBox1.Text = RichTextBox1.Text + cmd132.Text
    End Sub

    Private Sub cmd133_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd133.Click
        RichTextBox1.Text = RichTextBox1.Text + cmd133.Text
    End Sub

    Private Sub cmd134_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd134.Click
        RichTextBox1.Text = RichTextBox1.Text + cmd134.Text
    End Sub

    Private Sub cmd135_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd135.Click
        RichTextBox1.Text = RichTextBox1.Text + cmd135.Text
    End Sub

    Private Sub cmd136_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd136.Click
        RichTextBox1.Text = RichTextBox1.Text + cmd136.Text
    End Sub

    Private Sub cmd137_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd137.Click
        RichTextBox1.Text = RichTextBox1.Text + cmd137.Text
    End Sub

    Private Sub cmd138_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd138.Click
        RichTextBox1.Text = RichTextBox1.Text + cmd138.Text
    End Sub

    Private Sub cmd139_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd139.Click
        RichTextBox1.Text = RichTextBox1.Text + cmd139.Text
    End Sub


    Private Sub cmd140_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd140.Click
        RichTextBox1.Text = RichTextBox1.Text + cmd140.Text
    End Sub

    Private Sub cmd141_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd141.Click
        RichTextBox1.Text = RichTextBox1.Text + cmd141.Text
    End Sub

    ''' <summary>
    ''' CheckedChanged fires both when this button becomes checked and when it becomes unchecked, so
    ''' the layout switch runs in both cases.
    ''' </summary>
    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        ' LANG_ENGLISH (00000409) is the US English keyboard layout.
        SwitchKeyboardLang(LANG_ENGLISH)
    End Sub

    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        ' Selects the DEVNAGARI layout (A0000409), the same layout that is selected again after saving.
        SwitchKeyboardLang(DEVNAGARI)
    End Sub

    Private Sub cmdclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdclose.Click
        Me.Close()
    End Sub

    Private Sub DomainUpDown1_SelectedItemChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DomainUpDown1.SelectedItemChanged
        Dim fontSize As Single
        ' Implicit conversion of the item text to Single; an item such as "14" gives 14, while
        ' non-numeric text raises a conversion exception.
        fontSize = DomainUpDown1.Text
        ' Only the size changes; the current font name, style and unit are carried over into the
        ' new Font.
        RichTextBox1.Font = New Font(RichTextBox1.Font.Name, fontSize, RichTextBox1.Font.Style, RichTextBox1.Font.Unit)
    End Sub

    Private Sub cmdhelp_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdhelp.Click
        ' HelpType is shared state set before the modal Form8 opens; the dialog blocks until it is
        ' closed.
        HelpType = ""
        HelpType = "Typinghelp"
        Form8.ShowDialog()
    End Sub

    Private Sub cmdclose_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdclose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' The font family comes from this radio button's own Font, so its caption doubles as a sample
    ''' of that family; size comes from DomainUpDown1, style and unit from the current text font.
    ''' RadioButton5, 3, 6 and 7 repeat this.
    ''' </summary>
    Private Sub RadioButton4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton4.CheckedChanged
        Dim fontSize As Single
        fontSize = DomainUpDown1.Text
        RichTextBox1.Font = New Font(RadioButton4.Font.Name, fontSize, RichTextBox1.Font.Style, RichTextBox1.Font.Unit)
    End Sub

    Private Sub RadioButton5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton5.CheckedChanged
        Dim fontSize As Single
        fontSize = DomainUpDown1.Text
        RichTextBox1.Font = New Font(RadioButton5.Font.Name, fontSize, RichTextBox1.Font.Style, RichTextBox1.Font.Unit)
    End Sub
    Private Sub RadioButton3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton3.CheckedChanged
        Dim fontSize As Single
        fontSize = DomainUpDown1.Text
        RichTextBox1.Font = New Font(RadioButton3.Font.Name, fontSize, RichTextBox1.Font.Style, RichTextBox1.Font.Unit)

    End Sub
    Private Sub RadioButton6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton6.CheckedChanged
        Dim fontSize As Single
        fontSize = DomainUpDown1.Text
        RichTextBox1.Font = New Font(RadioButton6.Font.Name, fontSize, RichTextBox1.Font.Style, RichTextBox1.Font.Unit)

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Form4.ShowDialog()
    End Sub

    Private Sub RadioButton7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton7.CheckedChanged
        Dim fontSize As Single
        fontSize = DomainUpDown1.Text
        RichTextBox1.Font = New Font(RadioButton7.Font.Name, fontSize, RichTextBox1.Font.Style, RichTextBox1.Font.Unit)
    End Sub

    ''' <summary>
    ''' Order matters: the layout switch happens before ShowDialog so the dialog's file-name field
    ''' receives US English input.
    ''' </summary>
    Private Sub cmdsave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdsave.Click
        ' Layout LANG_ENGLISH (US English) is selected while the dialog is open, so the file name is
        ' typed with it. Layout DEVNAGARI is selected again after the file is written.
        Module1.SwitchKeyboardLang(LANG_ENGLISH)
        SaveFileDialog1.Filter = "Text Documents (*.txt)|*.txt"
        ' A cancelled dialog blanks FileName so the empty-name check below skips the write rather
        ' than reusing a stale path.
        If SaveFileDialog1.ShowDialog() <> DialogResult.OK Then SaveFileDialog1.FileName = ""
        Dim FileName As String = SaveFileDialog1.FileName
        ' The evaluation check runs after the dialog, so the user picks a file before the message
        ' appears and the method returns.
        If isitevaluation Then
            MsgBox("This feature is not available in evaluation software. For using all features of software, order full software and get license key for activation of full software.", MsgBoxStyle.OkOnly, "Wellarix Unicode Devnagari - Message")
            Exit Sub
        End If
        If FileName <> "" Then
            ' Encoding.Unicode writes UTF-16 little-endian with a byte-order mark, which keeps the
            ' Devanagari characters intact; an existing file is overwritten.
            System.IO.File.WriteAllText(FileName, RichTextBox1.Text, System.Text.Encoding.Unicode)
        End If

        Module1.SwitchKeyboardLang(DEVNAGARI)
    End Sub

    Private Sub CmdInstallIME_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdInstallIME.Click
        If isitevaluation Then
            MsgBox("This feature is not available in evaluation software. For using all features of software, order full software and get license key for activation of full software.", MsgBoxStyle.OkOnly, "Wellarix Unicode Devnagari - Message")
        Else
            Dim ok As Object
            ' Launches IME1.exe from the application's folder with the visible window focused; the
            ' returned process id is stored but not otherwise used.
            ok = Shell(My.Application.Info.DirectoryPath & "\IME1.exe -pwd '<IME_PASSWORD>'", AppWinStyle.NormalFocus)
        End If

    End Sub

    Private Sub CmdTextTransfer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdTextTransfer.Click
        ' In evaluation mode Form2's text is replaced, not appended to, by at most the first 21
        ' characters of the trimmed text; Mid returns the whole string when it is shorter.
        If isitevaluation Then
            Form2.RichTextBox1.Text = Mid(Trim(RichTextBox1.Text), 1, 21)
        Else
            ' Both sides are trimmed and joined with one space, e.g. "ab " and " cd" give "ab cd";
            ' if Form2 is empty the result starts with a space.
            Form2.RichTextBox1.Text = Trim(Form2.RichTextBox1.Text) & " " & Trim(RichTextBox1.Text)
        End If
        ' The form closes after either branch, so the transfer is a one-shot action.
        Me.Close()
    End Sub

    ''' <summary>
    ''' In evaluation mode, Ctrl+C, Ctrl+Insert and Ctrl+X each show a message; e.Handled is left
    ''' unchanged, and other keys pass without a check.
    ''' </summary>
    Private Sub RichTextBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles RichTextBox1.KeyDown
        If isitevaluation Then
            If e.Control Then
                If e.KeyCode = Keys.C Then
                    MsgBox("Copy not allowed in Evaluation Software")
                ElseIf e.KeyCode = Keys.Insert Then
                    MsgBox("Copy not allowed in Evaluation Software")
                ElseIf e.KeyCode = Keys.X Then
                    MsgBox("Cut not allowed in Evaluation Software")
                End If
            End If
        End If
    End Sub

    Private Sub RichTextBox1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RichTextBox1.TextChanged
        ' Len counts UTF-16 code units, so a consonant plus a dependent vowel sign such as "कि"
        ' reports 2, and an empty box reports 0.
        Label2.Text = "Length= " & Trim(Len(RichTextBox1.Text))
    End Sub

    ''' <summary>
    ''' The menu actions call the RichTextBox clipboard methods directly and do not consult
    ''' isitevaluation.
    ''' </summary>
    Private Sub CopyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyToolStripMenuItem.Click
        RichTextBox1.Copy()
    End Sub

    Private Sub PasteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PasteToolStripMenuItem.Click
        RichTextBox1.Paste()
    End Sub

    Private Sub CutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CutToolStripMenuItem.Click
        RichTextBox1.Cut()
    End Sub

End Class
End Namespace
