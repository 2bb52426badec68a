Namespace Translate
Partial Public Class FrmDevnagType
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The text area takes its font family from this radio button's font when the form loads, so
    ''' changing this control's font changes the typing font too.
    ''' </summary>
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton6 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' Radio buttons inside one container exclude only the other radio buttons in that same
    ''' container, so the buttons placed in this group box decide which choices cancel each other.
    ''' </summary>
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton7 As System.Windows.Forms.RadioButton
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents CmdTextTransfer As System.Windows.Forms.Button
    Friend WithEvents cmdsave As System.Windows.Forms.Button
    Friend WithEvents CmdInstallIME As System.Windows.Forms.Button
    ''' <summary>
    ''' Shown only in evaluation mode; the load handler makes it visible and nothing here hides it
    ''' again.
    ''' </summary>
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    ''' <summary>
    ''' Holds the Copy, Paste and Cut items declared below; the load handler changes only their
    ''' Enabled state, never the menu itself.
    ''' </summary>
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    ''' <summary>
    ''' Copy and Cut are disabled in evaluation mode, but Paste stays enabled there.
    ''' </summary>
    Friend WithEvents CopyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' The load handler never assigns this item, so its Enabled value comes from the designer in
    ''' both modes.
    ''' </summary>
    Friend WithEvents PasteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Cut is disabled in the same evaluation branch as Copy, and nothing here turns either of them
    ''' back on, so both stay off while the form is open.
    ''' </summary>
    Friend WithEvents CutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

    ''' <summary>
    ''' Evaluation limits are applied before the font and keyboard setup. Every later step runs in
    ''' both modes.
    ''' </summary>
    Private Sub FrmDevnagType_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Load runs once per form instance, so the title, length cap, label and menu states fixed
        ' in this branch are not revisited by this method, even if isitevaluation changes later
        ' while the form is open.
        If isitevaluation Then

            ' The changed title is the only window-level sign of evaluation mode; the full version
            ' keeps the title set in the designer.
            Me.Text = "Wellarix Unicode Devnagari 2 - (Evaluation or Trail software)"
            ' Caps the text area at 21 characters in evaluation mode. A key button's Text can hold
            ' more than one character, for example a letter plus a sign, so one click can use up
            ' several of these 21.
            RichTextBox1.MaxLength = 21
            ' In the full version this branch is skipped, so Label1 keeps whatever visibility the
            ' designer gave it.
            Label1.Visible = True
            ' Only the context-menu items are switched off here. Other ways of copying or cutting
            ' are not touched in this method.
            CopyToolStripMenuItem.Enabled = False
            ' A disabled menu item is drawn greyed, and choosing it from the menu does not raise
            ' its Click event.
            CutToolStripMenuItem.Enabled = False
        End If


        ' Single so that fractional point sizes from the up-down control are kept.
        Dim fsize As Single
        ' The up-down text is converted to Single implicitly. "14" gives 14.0, "10.5" gives 10.5.
        ' Text that is not a number makes the conversion throw, which stops the load handler
        ' before the keyboard switch below.
        fsize = DomainUpDown1.Text
        ' Only the family and size change here. Style and unit are copied from the text area's
        ' current font so existing bold or italic and the measurement unit stay the same.
        RichTextBox1.Font = New Font(RadioButton3.Font.Name, fsize, RichTextBox1.Font.Style, RichTextBox1.Font.Unit)
        'change the keyboard
        SwitchKeyboardLang(DEVNAGARI)

    End Sub
    ''' <summary>
    ''' Every key handler follows the same pattern: it appends the button's caption to the end of
    ''' the text, ignoring the caret position and any selection. The button's caption alone decides
    ''' which character is typed, so editing a caption in the designer changes what that key
    ''' inserts.
    ''' </summary>
    Private Sub cmd1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd1.Click

        ' The whole Text property is reassigned rather than inserted into, so any rich formatting
        ' in the box is replaced by plain text in the current font.
        RichTextBox1.Text = RichTextBox1.Text & (cmd1.Text)
    End Sub


    ''' <summary>
    ''' cmd2 starts the run of plain keys up to cmd64, each the same as cmd1 except for the button
    ''' it reads.
    ''' </summary>
    Private Sub cmd2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd2.Click

        ' With the text area holding "ab" and cmd2 captioned "c", the right side evaluates to
        ' "abc", which then replaces the entire content.
        RichTextBox1.Text = RichTextBox1.Text & (cmd2.Text)
    End Sub

    Private Sub cmd3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd3.Click

        ' On an empty text area the concatenation yields just the caption, so the first key
        ' pressed leaves the box holding exactly that caption.
        RichTextBox1.Text = RichTextBox1.Text & (cmd3.Text)
    End Sub

    Private Sub cmd4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd4.Click

        ' With an empty caption the existing content is written back unchanged, and the box looks
        ' the same although its Text is still reassigned.
        RichTextBox1.Text = RichTextBox1.Text & (cmd4.Text)
    End Sub

    Private Sub cmd5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd5.Click

        ' The parentheses around the caption change nothing; & joins the two strings the same way
        ' without them.
        RichTextBox1.Text = RichTextBox1.Text & (cmd5.Text)
    End Sub

    ''' <summary>
    ''' The handler names cmd6 directly instead of using sender, so a copy of this method for a new
    ''' key needs both the Handles clause and the field in the body changed; changing only the
    ''' clause leaves the new key typing cmd6's caption.
    ''' </summary>
    Private Sub cmd6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd6.Click


    ' This line's indentation differs from most handlers; Visual Basic ignores indentation, so the
    ' key works exactly like its neighbours.
    RichTextBox1.Text = RichTextBox1.Text & (cmd6.Text)
    End Sub

    Private Sub cmd7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd7.Click

        ' Strings are immutable, so every click builds a new string as long as the old text plus
        ' the caption; a key press costs more the longer the text already is.
        RichTextBox1.Text = RichTextBox1.Text & (cmd7.Text)
    End Sub

    Private Sub cmd8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd8.Click

        ' When UseMnemonic is on, an ampersand in a caption is shown as an underlined access key
        ' on the button, but Text still contains the ampersand, so it would be appended literally.
        RichTextBox1.Text = RichTextBox1.Text & (cmd8.Text)
    End Sub

    Private Sub cmd9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd9.Click

        ' A mouse click gives the button keyboard focus, so after each key press the focus sits on
        ' the button rather than in the text area.
        RichTextBox1.Text = RichTextBox1.Text & (cmd9.Text)
    End Sub

    ''' <summary>
    ''' The Handles clause ties this method to cmd10.Click by name. Renaming the button requires
    ''' changing this clause as well.
    ''' </summary>
    Private Sub cmd10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd10.Click

        RichTextBox1.Text = RichTextBox1.Text & (cmd10.Text)
    End Sub

    Private Sub cmd11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd11.Click

        ' Line breaks already in the text stay as they are, because they are part of the string on
        ' the left; the caption always lands after the very last character.
        RichTextBox1.Text = RichTextBox1.Text & (cmd11.Text)
    End Sub

    Private Sub cmd12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd12.Click

        ' Nothing here checks isitevaluation, so this key appends in both modes.
        RichTextBox1.Text = RichTextBox1.Text & (cmd12.Text)
    End Sub

    Private Sub cmd13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd13.Click

        ' A caption of several characters is appended in one step, so one click adds all of them
        ' together and they are never split across two clicks.
        RichTextBox1.Text = RichTextBox1.Text & (cmd13.Text)
    End Sub

    Private Sub cmd14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd14.Click

        ' Two separate clicks on the same key append its caption twice; the handler keeps no state
        ' between calls.
        RichTextBox1.Text = RichTextBox1.Text & (cmd14.Text)
    End Sub

    Private Sub cmd15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd15.Click

        RichTextBox1.Text = RichTextBox1.Text & (cmd15.Text)
    End Sub

    Private Sub cmd16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd16.Click


    ' Assigning Text raises the text area's TextChanged event whenever the content actually
    ' changes, so any handler attached to it runs once per key press with a non-empty caption.
    RichTextBox1.Text = RichTextBox1.Text & (cmd16.Text)
    End Sub

    Private Sub cmd17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd17.Click


    RichTextBox1.Text = RichTextBox1.Text & (cmd17.Text)
    End Sub

    Private Sub cmd18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd18.Click

        ' & works on the two String values here, so no numeric conversion happens even when a
        ' caption is made of digits: "2" followed by a key captioned "1" gives "21", not 3.
        RichTextBox1.Text = RichTextBox1.Text & (cmd18.Text)
    End Sub

    Private Sub cmd19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd19.Click

        RichTextBox1.Text = RichTextBox1.Text & (cmd19.Text)
    End Sub

    Private Sub cmd20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd20.Click

        RichTextBox1.Text = RichTextBox1.Text & (cmd20.Text)
    End Sub

    Private Sub cmd21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd21.Click

        RichTextBox1.Text = RichTextBox1.Text & (cmd21.Text)
    End Sub

    Private Sub cmd22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd22.Click

        RichTextBox1.Text = RichTextBox1.Text & (cmd22.Text)
    End Sub

    Private Sub cmd23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd23.Click


    ' The caption is read at click time, not at load, so changing cmd23.Text while the form runs
    ' changes what this key types from then on.
    RichTextBox1.Text = RichTextBox1.Text & (cmd23.Text)
    End Sub

    Private Sub cmd24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd24.Click


    RichTextBox1.Text = RichTextBox1.Text & (cmd24.Text)
    End Sub

    Private Sub cmd25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd25.Click

        RichTextBox1.Text = RichTextBox1.Text & (cmd25.Text)
    End Sub

    Private Sub cmd26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd26.Click


    ' The characters appended here are drawn in whatever font the load handler built from
    ' RadioButton3's family and the up-down size; this key has no say in the font.
    RichTextBox1.Text = RichTextBox1.Text & (cmd26.Text)
    End Sub

    Private Sub cmd27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd27.Click


    RichTextBox1.Text = RichTextBox1.Text & (cmd27.Text)
    End Sub

    Private Sub cmd28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd28.Click


    RichTextBox1.Text = RichTextBox1.Text & (cmd28.Text)
    End Sub

    Private Sub cmd29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd29.Click

        ' Event handlers run on the UI thread one at a time, so two appends never interleave and
        ' each click sees the result of the previous one.
        RichTextBox1.Text = RichTextBox1.Text & (cmd29.Text)
    End Sub

    Private Sub cmd30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd30.Click


    RichTextBox1.Text = RichTextBox1.Text & (cmd30.Text)
    End Sub

    Private Sub cmd31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd31.Click


    RichTextBox1.Text = RichTextBox1.Text & (cmd31.Text)
    End Sub

    Private Sub cmd32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd32.Click

        ' The handler returns nothing and writes only the text area, so the keys can be pressed in
        ' any order without affecting one another beyond the text they leave.
        RichTextBox1.Text = RichTextBox1.Text & (cmd32.Text)
    End Sub

    Private Sub cmd33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd33.Click


    RichTextBox1.Text = RichTextBox1.Text & (cmd33.Text)
    End Sub

    Private Sub cmd34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd34.Click


    RichTextBox1.Text = RichTextBox1.Text & (cmd34.Text)
    End Sub

    Private Sub cmd35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd35.Click

        ' A Button also raises Click when activated from the keyboard, for example with Space
        ' while it has focus, so this append is not limited to mouse clicks.
        RichTextBox1.Text = RichTextBox1.Text & (cmd35.Text)
    End Sub

    Private Sub cmd36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd36.Click


    RichTextBox1.Text = RichTextBox1.Text & (cmd36.Text)
    End Sub

    Private Sub cmd37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd37.Click


    RichTextBox1.Text = RichTextBox1.Text & (cmd37.Text)
    End Sub

    Private Sub cmd38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd38.Click

        ' Reading RichTextBox1.Text gives the content as plain characters, so the left operand
        ' carries no formatting into the new value.
        RichTextBox1.Text = RichTextBox1.Text & (cmd38.Text)
    End Sub

    Private Sub cmd39_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd39.Click


    RichTextBox1.Text = RichTextBox1.Text & (cmd39.Text)
    End Sub

    Private Sub cmd40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd40.Click


    RichTextBox1.Text = RichTextBox1.Text & (cmd40.Text)
    End Sub

    Private Sub cmd41_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd41.Click

        ' The method has the standard EventHandler signature; sender is the clicked button and e
        ' carries no data, and the body uses neither.
        RichTextBox1.Text = RichTextBox1.Text & (cmd41.Text)
    End Sub

    Private Sub cmd42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd42.Click


    RichTextBox1.Text = RichTextBox1.Text & (cmd42.Text)
    End Sub

    Private Sub cmd43_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd43.Click


    RichTextBox1.Text = RichTextBox1.Text & (cmd43.Text)
    End Sub

    Private Sub cmd44_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd44.Click

        ' A button that is disabled does not raise Click, so disabling cmd44 in the designer stops
        ' this key from typing without any change to this method.
        RichTextBox1.Text = RichTextBox1.Text & (cmd44.Text)
    End Sub

    Private Sub cmd45_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd45.Click


    RichTextBox1.Text = RichTextBox1.Text & (cmd45.Text)
    End Sub

    Private Sub cmd46_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd46.Click


    RichTextBox1.Text = RichTextBox1.Text & (cmd46.Text)
    End Sub

    Private Sub cmd47_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd47.Click

        RichTextBox1.Text = RichTextBox1.Text & (cmd47.Text)
    End Sub

    Private Sub cmd48_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd48.Click


    RichTextBox1.Text = RichTextBox1.Text & (cmd48.Text)
    End Sub

    Private Sub cmd49_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd49.Click


    RichTextBox1.Text = RichTextBox1.Text & (cmd49.Text)
    End Sub

    Private Sub cmd50_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd50.Click

        ' Two buttons with the same caption type the same thing; the caption is the only input
        ' this line uses.
        RichTextBox1.Text = RichTextBox1.Text & (cmd50.Text)
    End Sub

    Private Sub cmd51_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd51.Click


    RichTextBox1.Text = RichTextBox1.Text & (cmd51.Text)
    End Sub

    Private Sub cmd52_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd52.Click


    RichTextBox1.Text = RichTextBox1.Text & (cmd52.Text)
    End Sub

    Private Sub cmd53_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd53.Click

        RichTextBox1.Text = RichTextBox1.Text & (cmd53.Text)
    End Sub

    Private Sub cmd54_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd54.Click


    RichTextBox1.Text = RichTextBox1.Text & (cmd54.Text)
    End Sub

    Private Sub cmd55_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd55.Click


    RichTextBox1.Text = RichTextBox1.Text & (cmd55.Text)
    End Sub

    Private Sub cmd56_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd56.Click

        RichTextBox1.Text = RichTextBox1.Text & (cmd56.Text)
    End Sub

    Private Sub cmd57_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd57.Click


    RichTextBox1.Text = RichTextBox1.Text & (cmd57.Text)
    End Sub

    Private Sub cmd58_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd58.Click


    RichTextBox1.Text = RichTextBox1.Text & (cmd58.Text)
    End Sub

    Private Sub cmd59_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd59.Click

        RichTextBox1.Text = RichTextBox1.Text & (cmd59.Text)
    End Sub

    Private Sub cmd60_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd60.Click


    RichTextBox1.Text = RichTextBox1.Text & (cmd60.Text)
    End Sub

    Private Sub cmd61_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd61.Click


    RichTextBox1.Text = RichTextBox1.Text & (cmd61.Text)
    End Sub

    Private Sub cmd62_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd62.Click

        RichTextBox1.Text = RichTextBox1.Text & (cmd62.Text)
    End Sub

    Private Sub cmd63_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd63.Click


    RichTextBox1.Text = RichTextBox1.Text & (cmd63.Text)
    End Sub

    Private Sub cmd64_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd64.Click


    ' cmd64 is the last plain key before the guarded run that begins at cmd65.
    RichTextBox1.Text = RichTextBox1.Text & (cmd64.Text)
    End Sub

    ''' <summary>
    ''' Keys cmd65 to cmd80 are the restricted set. In evaluation mode each one shows a message and
    ''' types nothing. In the full version they behave like every other key.
    ''' </summary>
    Private Sub cmd65_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd65.Click
        ' The check runs on every click rather than once at load, so these buttons stay clickable
        ' in evaluation mode and respond with the message.
        If isitevaluation Then
            ' MsgBox is modal. The user must dismiss it before typing can continue, and the text
            ' area is not changed.
            MsgBox("This feature is not available in evaluation software. For using all features of software, order full software and get license key for activation of full software.", MsgBoxStyle.OkOnly, "Wellarix Unicode Devnagari - Message")
            ' Leaving here is what blocks the character. Moving the append above this check would
            ' type the letter and still show the message.
            Exit Sub
        End If

        ' This line is reached only when not in evaluation mode.
        RichTextBox1.Text = RichTextBox1.Text & (cmd65.Text)
    End Sub

    ''' <summary>
    ''' This guard matches cmd65's; all sixteen guarded handlers repeat the message and title word
    ''' for word, so a change of wording has to be made in each of them.
    ''' </summary>
    Private Sub cmd66_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd66.Click
        If isitevaluation Then
            ' MsgBox returns the button that was pressed; the result is discarded because OkOnly
            ' offers only one choice.
            MsgBox("This feature is not available in evaluation software. For using all features of software, order full software and get license key for activation of full software.", MsgBoxStyle.OkOnly, "Wellarix Unicode Devnagari - Message")
            ' Returning here leaves RichTextBox1 untouched, so the text after the message is the
            ' same as before the click.
            Exit Sub
        End If
        RichTextBox1.Text = RichTextBox1.Text & (cmd66.Text)
    End Sub

    ''' <summary>
    ''' The flag is read on each click, so if isitevaluation becomes False while the form is open
    ''' this key types at once, although the title and length cap set at load stay as they were.
    ''' </summary>
    Private Sub cmd67_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd67.Click
        If isitevaluation Then
            MsgBox("This feature is not available in evaluation software. For using all features of software, order full software and get license key for activation of full software.", MsgBoxStyle.OkOnly, "Wellarix Unicode Devnagari - Message")
            Exit Sub
        End If
        RichTextBox1.Text = RichTextBox1.Text & (cmd67.Text)
    End Sub

    Private Sub cmd68_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd68.Click
        ' The guard is the first statement, so in evaluation mode nothing is changed before the
        ' message appears.
        If isitevaluation Then
            MsgBox("This feature is not available in evaluation software. For using all features of software, order full software and get license key for activation of full software.", MsgBoxStyle.OkOnly, "Wellarix Unicode Devnagari - Message")
            Exit Sub
        End If
        RichTextBox1.Text = RichTextBox1.Text & (cmd68.Text)
    End Sub

    ''' <summary>
    ''' These buttons stay enabled and visible in evaluation mode; the restriction comes only from
    ''' this runtime check, not from the control's Enabled property.
    ''' </summary>
    Private Sub cmd69_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd69.Click
        If isitevaluation Then
            MsgBox("This feature is not available in evaluation software. For using all features of software, order full software and get license key for activation of full software.", MsgBoxStyle.OkOnly, "Wellarix Unicode Devnagari - Message")
            Exit Sub
        End If
        RichTextBox1.Text = RichTextBox1.Text & (cmd69.Text)
    End Sub

    Private Sub cmd70_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd70.Click
        ' The modal message blocks input to the form, so further clicks on any key wait until it
        ' is closed.
        If isitevaluation Then
            MsgBox("This feature is not available in evaluation software. For using all features of software, order full software and get license key for activation of full software.", MsgBoxStyle.OkOnly, "Wellarix Unicode Devnagari - Message")
            Exit Sub
        End If
        RichTextBox1.Text = RichTextBox1.Text & (cmd70.Text)
    End Sub

    Private Sub cmd71_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd71.Click
        If isitevaluation Then
            ' The first argument is the prompt shown in the dialog, and the third sets the
            ' dialog's title bar text.
            MsgBox("This feature is not available in evaluation software. For using all features of software, order full software and get license key for activation of full software.", MsgBoxStyle.OkOnly, "Wellarix Unicode Devnagari - Message")
            Exit Sub
        End If
        RichTextBox1.Text = RichTextBox1.Text & (cmd71.Text)
    End Sub

    Private Sub cmd72_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd72.Click
        If isitevaluation Then
            MsgBox("This feature is not available in evaluation software. For using all features of software, order full software and get license key for activation of full software.", MsgBoxStyle.OkOnly, "Wellarix Unicode Devnagari - Message")
            Exit Sub
        End If
        RichTextBox1.Text = RichTextBox1.Text & (cmd72.Text)
    End Sub

    Private Sub cmd73_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd73.Click
        If isitevaluation Then
            MsgBox("This feature is not available in evaluation software. For using all features of software, order full software and get license key for activation of full software.", MsgBoxStyle.OkOnly, "Wellarix Unicode Devnagari - Message")
            Exit Sub
        End If
        ' With the flag False the If block is skipped entirely and the method ends with the same
        ' append used by the plain keys.
        RichTextBox1.Text = RichTextBox1.Text & (cmd73.Text)
    End Sub

    Private Sub cmd74_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd74.Click
        If isitevaluation Then
            MsgBox("This feature is not available in evaluation software. For using all features of software, order full software and get license key for activation of full software.", MsgBoxStyle.OkOnly, "Wellarix Unicode Devnagari - Message")
            Exit Sub
        End If
        RichTextBox1.Text = RichTextBox1.Text & (cmd74.Text)
    End Sub

    Private Sub cmd75_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd75.Click
        If isitevaluation Then
            MsgBox("This feature is not available in evaluation software. For using all features of software, order full software and get license key for activation of full software.", MsgBoxStyle.OkOnly, "Wellarix Unicode Devnagari - Message")
            Exit Sub
        End If
        RichTextBox1.Text = RichTextBox1.Text & (cmd75.Text)
    End Sub

    Private Sub cmd76_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd76.Click
        If isitevaluation Then
            MsgBox("This feature is not available in evaluation software. For using all features of software, order full software and get license key for activation of full software.", MsgBoxStyle.OkOnly, "Wellarix Unicode Devnagari - Message")
            Exit Sub
        End If
        RichTextBox1.Text = RichTextBox1.Text & (cmd76.Text)
    End Sub

    Private Sub cmd77_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd77.Click
        If isitevaluation Then
            MsgBox("This feature is not available in evaluation software. For using all features of software, order full software and get license key for activation of full software.", MsgBoxStyle.OkOnly, "Wellarix Unicode Devnagari - Message")
            Exit Sub
        End If
        RichTextBox1.Text = RichTextBox1.Text & (cmd77.Text)
    End Sub

    Private Sub cmd78_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd78.Click
        If isitevaluation Then
            MsgBox("This feature is not available in evaluation software. For using all features of software, order full software and get license key for activation of full software.", MsgBoxStyle.OkOnly, "Wellarix Unicode Devnagari - Message")
            Exit Sub
        End If
        RichTextBox1.Text = RichTextBox1.Text & (cmd78.Text)
    End Sub

    Private Sub cmd79_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd79.Click
        If isitevaluation Then
            MsgBox("This feature is not available in evaluation software. For using all features of software, order full software and get license key for activation of full software.", MsgBoxStyle.OkOnly, "Wellarix Unicode Devnagari - Message")
            Exit Sub
        End If
        RichTextBox1.Text = RichTextBox1.Text & (cmd79.Text)
    End Sub

    Private Sub cmd80_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd80.Click
        If isitevaluation Then
            MsgBox("This feature is not available in evaluation software. For using all features of software, order full software and get license key for activation of full software.", MsgBoxStyle.OkOnly, "Wellarix Unicode Devnagari - Message")
            Exit Sub
        End If
        RichTextBox1.Text = RichTextBox1.Text & (cmd80.Text)
    End Sub

    ''' <summary>
    ''' Restriction ends at cmd80. From here on the keys append in both modes, still subject to the
    ''' evaluation length cap.
    ''' </summary>
    Private Sub cmd81_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd81.Click

        RichTextBox1.Text = RichTextBox1.Text & (cmd81.Text)
    End Sub

    ''' <summary>
    ''' Like the keys below cmd65, this handler reads no mode flag and has no early return.
    ''' </summary>
    Private Sub cmd82_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd82.Click

        RichTextBox1.Text = RichTextBox1.Text & (cmd82.Text)
    End Sub

    Private Sub cmd83_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd83.Click


    RichTextBox1.Text = RichTextBox1.Text & (cmd83.Text)
    End Sub

    Private Sub cmd84_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd84.Click


    ' With text "xy" and caption "z" the new content is "xyz"; pressing the same key again gives
    ' "xyzz".
    RichTextBox1.Text = RichTextBox1.Text & (cmd84.Text)
    End Sub

    Private Sub cmd85_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd85.Click

        RichTextBox1.Text = RichTextBox1.Text & (cmd85.Text)
    End Sub

    Private Sub cmd86_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd86.Click

        RichTextBox1.Text = RichTextBox1.Text & (cmd86.Text)
    End Sub

    Private Sub cmd87_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd87.Click


    RichTextBox1.Text = RichTextBox1.Text & (cmd87.Text)
    End Sub


    Private Sub cmd88_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd88.Click

        RichTextBox1.Text = RichTextBox1.Text & (cmd88.Text)
    End Sub

    Private Sub cmd89_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd89.Click

        RichTextBox1.Text = RichTextBox1.Text & (cmd89.Text)
    End Sub

    Private Sub cmd90_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd90.Click

        ' & treats Nothing as an empty string, so even a caption cleared to Nothing by code would
        ' append nothing rather than fail here.
        RichTextBox1.Text = RichTextBox1.Text & (cmd90.Text)
    End Sub

    Private Sub cmd91_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd91.Click

        RichTextBox1.Text = RichTextBox1.Text & (cmd91.Text)
    End Sub

    Private Sub cmd92_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd92.Click

        RichTextBox1.Text = RichTextBox1.Text & (cmd92.Text)
    End Sub

    Private Sub cmd93_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd93.Click

        ' The key handlers are Private, so other code cannot call them directly; typing a key from
        ' code goes through the button, for example with PerformClick, which raises Click and runs
        ' this method.
        RichTextBox1.Text = RichTextBox1.Text & (cmd93.Text)
    End Sub

    Private Sub cmd94_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd94.Click

        RichTextBox1.Text = RichTextBox1.Text & (cmd94.Text)
    End Sub

    Private Sub cmd95_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd95.Click

        RichTextBox1.Text = RichTextBox1.Text & (cmd95.Text)
    End Sub

    Private Sub cmd96_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd96.Click


    ' Nothing but the caption tells keys apart at run time; the method name and button number have
    ' no effect on what is typed.
    RichTextBox1.Text = RichTextBox1.Text & (cmd96.Text)
    End Sub

    Private Sub cmd97_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd97.Click

        RichTextBox1.Text = RichTextBox1.Text & (cmd97.Text)
    End Sub

    Private Sub cmd98_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd98.Click


    RichTextBox1.Text = RichTextBox1.Text & (cmd98.Text)
    End Sub

    Private Sub cmd99_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd99.Click

        RichTextBox1.Text = RichTextBox1.Text & (cmd99.Text)
    End Sub

    Private Sub cmd100_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd100.Click

        RichTextBox1.Text = RichTextBox1.Text & (cmd100.Text)
    End Sub

    Private Sub cmd101_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd101.Click


    RichTextBox1.Text = RichTextBox1.Text & (cmd101.Text)
    End Sub


    Private Sub cmd102_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd102.Click

        ' The guard is applied per handler, so moving a key from this range into the restricted
        ' set means adding the same If block used by cmd65 to cmd80.
        RichTextBox1.Text = RichTextBox1.Text & (cmd102.Text)
    End Sub

    Private Sub cmd103_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd103.Click

        RichTextBox1.Text = RichTextBox1.Text & (cmd103.Text)
    End Sub

    Private Sub cmd104_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd104.Click

        RichTextBox1.Text = RichTextBox1.Text & (cmd104.Text)
    End Sub

    Private Sub cmd105_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd105.Click

        ' The key handlers write nothing but RichTextBox1's Text, so the final content depends
        ' only on which keys were clicked and in what order.
        RichTextBox1.Text = RichTextBox1.Text & (cmd105.Text)
    End Sub

    Private Sub cmd106_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd106.Click


    ' The same append as the other keys; the blank line after it has no effect.
    RichTextBox1.Text = RichTextBox1.Text & (cmd106.Text)

    End Sub


    Private Sub cmd107_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd107.Click

        RichTextBox1.Text = RichTextBox1.Text & (cmd107.Text)
    End Sub

    Private Sub cmd108_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd108.Click


    ' These button keys append captions directly and do not read the keyboard language set at
    ' load.
    RichTextBox1.Text = RichTextBox1.Text & (cmd108.Text)
    End Sub

    Private Sub cmd109_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd109.Click

        RichTextBox1.Text = RichTextBox1.Text & (cmd109.Text)
    End Sub

    Private Sub cmd110_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd110.Click


    RichTextBox1.Text = RichTextBox1.Text & (cmd110.Text)
    End Sub

    Private Sub cmd111_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd111.Click


    RichTextBox1.Text = RichTextBox1.Text & (cmd111.Text)
    End Sub


    Private Sub cmd112_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd112.Click

        ' The appended caption becomes part of the text that later clicks read back, so each key
        ' builds on everything typed before it.
        RichTextBox1.Text = RichTextBox1.Text & (cmd112.Text)
    End Sub

    Private Sub cmd113_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd113.Click

        RichTextBox1.Text = RichTextBox1.Text & (cmd113.Text)
    End Sub

    Private Sub cmd114_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd114.Click


        ' The last key handler; every key from cmd1 to cmd114 follows one of two shapes, a plain
        ' append or an append behind the evaluation guard.
        RichTextBox1.Text = RichTextBox1.Text & (cmd114.Text)
    End Sub


End Class
End Namespace
