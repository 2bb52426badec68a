' Runs the text-translation screen: the user picks English to Hindi, Hindi to English or a pair
' chosen from two lists, and the Translate button sends the left box to TranslateClient and puts
' the result in the right box. The language lists are filled once at load from the LangMst table,
' and named languages are turned back into codes from that table on each free-choice translation.
' Shared fields (isitevaluation, RegRemoCurDt, InstallDate, db1, cmd, dr) are read across
' handlers. db1 must already be open when the form loads, and evaluation mode limits input length,
' copying, saving and opening.
Imports Google.API.Translate
Imports System.Data.OleDb
Namespace Translate
Public Class Form2

    ''' <summary>
    ''' Fixed English to Hindi mode, so both language lists are locked and the Devanagari input
    ''' button is turned off.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        Label1.Text = "Enter English text for translation ( Text should in Unicode format. )"
        Label2.Text = "Translated text in Hindi ( Text is in Unicode format. )"
        CmdDevnagari.Enabled = False

        CmbFromLang.Enabled = False
        CmbToLang.Enabled = False

    End Sub

    ''' <summary>
    ''' Fixed Hindi to English mode, which is the only fixed mode that enables the Devanagari input
    ''' button.
    ''' </summary>
    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        Label1.Text = "Enter Hindi text for translation ( Text should in Unicode format. )"
        Label2.Text = "Translated text in English ( Text is in Unicode format. )"
        CmdDevnagari.Enabled = True
        CmbFromLang.Enabled = False
        CmbToLang.Enabled = False


    End Sub

    ''' <summary>
    ''' In evaluation mode Ctrl+C, Ctrl+Insert and Ctrl+X on the source box only show a message and
    ''' return; other keys and full mode pass through untouched.
    ''' </summary>
    Private Sub RichTextBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles RichTextBox1.KeyDown
        If isitevaluation = True AndAlso e.Control Then

            If e.KeyCode = Keys.C Then
                MsgBox("Copy not allowed in Evaluation Software")
                Exit Sub
            End If
            If e.KeyCode = Keys.Insert Then
                MsgBox("Copy not allowed in Evaluation Software")
                Exit Sub
            End If
            If e.KeyCode = Keys.X Then
                MsgBox("Cut not allowed in Evaluation Software")
                Exit Sub
            End If

        End If
    End Sub

    Private Sub RichTextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RichTextBox1.TextChanged
        ' Str puts a leading space before a non-negative number, so the counter reads like " 12".
        ' It updates on every change, including text loaded from a file.
        Label4.Text = Str(RichTextBox1.TextLength)
    End Sub

    Private Sub CmdTranslate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdTranslate.Click
        ' Any runtime error below, from the date fetch, the database lookup or the translate call,
        ' jumps to L0 and is reported there.
        On Error GoTo L0
        ProxySetting()

        ' A time value is fetched from Daytime only while dtfromremote is False. RegRemoCurDt is
        ' that value moved forward by 5 hours and 30 minutes.
        If dtfromremote = False Then
            RemoCurDt = Daytime.GetTime()
            RegRemoCurDt = RemoCurDt.AddHours(5)
            RegRemoCurDt = RegRemoCurDt.AddMinutes(30)
        End If
        ' DateString is MM-dd-yyyy, so the Mid calls pick out the year (7,4), month (1,2) and day
        ' (4,2) and rebuild them as yyyy/MM/dd before CDate parses them.
        Dim curdateonmyserver As DateTime = CDate(Mid(DateString, 7, 4) & "/" & Mid(DateString, 1, 2) & "/" & Mid(DateString, 4, 2))
        ' And binds tighter than Or. Translation is refused whenever the local date differs from
        ' RegRemoCurDt's date, or when the local date is before InstallDate outside evaluation
        ' mode.
        If curdateonmyserver.Date <> RegRemoCurDt.Date Or curdateonmyserver.Date < InstallDate.Date And isitevaluation = False Then
            MsgBox("Invalid License Key !  Please check your System Date and Time !")
            Exit Sub
        End If
        ' Input longer than 1900 characters is refused before any network call.
        If RichTextBox1.TextLength > 1900 Then
            MsgBox("Text length is not allowed more than 1900")
            Exit Sub
        End If
        Label12.Text = ""
        Dim translator As New TranslateClient("")
        If RadioButton1.Checked = True Then
            ' Empty source text leaves the output box and status label unchanged, with no message.
            If RichTextBox1.Text = "" Or RichTextBox1.Text = String.Empty Then
            Else

                RichTextBox2.Text = ""
                Label12.Visible = True
                Label12.Text = "Please wait translation is in process _ _ "
                RichTextBox2.Text = translator.Translate(RichTextBox1.Text, "en", "hi")
                Label12.Text = "Translation is completed."
            End If

        End If
        If RadioButton2.Checked = True Then
            If RichTextBox1.Text = "" Or RichTextBox1.Text = String.Empty Then
            Else
                RichTextBox2.Text = ""
                Label12.Visible = True
                Label12.Text = "Please wait translation is in process _ _ "
                RichTextBox2.Text = translator.Translate(RichTextBox1.Text, "hi", "en")
                Label12.Text = "Translation is completed."

            End If
        End If
        If RadioButton3.Checked = True Then
            If CmbFromLang.Text = "" Then
                MsgBox("Please select From Language.")
                Exit Sub
            End If
            If CmbToLang.Text = "" Then
                MsgBox("Please select To Language.")
                Exit Sub
            End If
            Dim langfrom As String = ""
            Dim langto As String = ""
            If RichTextBox1.Text = "" Or RichTextBox1.Text = String.Empty Then
            Else
                RichTextBox2.Text = ""
                ' Resolves the chosen display name to its LangCode. If several rows match, the
                ' last one read wins, and if none match the code stays empty and is still passed
                ' to Translate. Each command and reader is disposed before cmd and dr are reused
                ' for the To language.
                cmd = New OleDbCommand("select LangCode from LangMst where LangNm = ?", db1)
                cmd.Parameters.AddWithValue("@LangNm", CmbFromLang.Text)
                dr = cmd.ExecuteReader
                While dr.Read
                    langfrom = dr.Item(0)
                End While
                dr.Close()
                cmd.Dispose()
                cmd = New OleDbCommand("select LangCode from LangMst where LangNm = ?", db1)
                cmd.Parameters.AddWithValue("@LangNm", CmbToLang.Text)
                dr = cmd.ExecuteReader
                While dr.Read
                    langto = dr.Item(0)
                End While
                dr.Close()
                cmd.Dispose()
                Label12.Visible = True
                Label12.Text = "Please wait translation is in process _ _ "
                RichTextBox2.Text = translator.Translate(RichTextBox1.Text, langfrom, langto)
                Label12.Text = "Translation is completed."
            End If
        End If

        Exit Sub
L0:
        Dim errmsg As String = Err.Description
        ' Error number 5 gets the connectivity message, and every other error shows its own
        ' description.
        If Err.Number = 5 Then
            MsgBox("Remote server is not connected. Please inshore your internet connection. If Internet is disconnected then please connect it for translateion.Please check proper internet connectivity setting in Tools ---> Internet connectivity options or inshore that you have connected to internet properly.")
        Else
            MsgBox(errmsg)
        End If
    End Sub

    Private Sub CmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdSave.Click
        SaveFileDialog1.Filter = "Text File (*.txt)|*.txt|RTF File (*.rtf)|*.rtf"
        ' A cancelled dialog clears FileName, so the empty-name check below ends the save.
        If SaveFileDialog1.ShowDialog() <> DialogResult.OK Then SaveFileDialog1.FileName = ""
        Dim filename As String = SaveFileDialog1.FileName
        If filename = "" Then Exit Sub

        ' The header names the current mode, for example "Translation French - German -----> "
        ' when the lists show French and German.
        Dim langex As String = ""
        If RadioButton1.Checked = True Then
            langex = "Translation English - Hindi -----> "
        End If
        If RadioButton2.Checked = True Then
            langex = "Translation Hindi - English -----> "
        End If

        If RadioButton3.Checked = True Then
            langex = "Translation " & CmbFromLang.Text & " - " & CmbToLang.Text & " -----> "
        End If
        ' Evaluation mode is checked only after the dialog, so a file name may be picked and then
        ' nothing is written.
        If isitevaluation = True Then
            MsgBox("This feature is not available in evaluation software. For using all features of software, order full software and get license key for activation of full software.", , "Wellarix Translator - Message")
            Exit Sub
        End If
        ' Output is header, trimmed source, " <------> ", trimmed translation, written as UTF-16
        ' plain text whichever extension was chosen. This matches the UnicodePlainText read in
        ' cmdopen_Click.
        Dim txt As String = langex & Trim(RichTextBox1.Text) & " <------> " & Trim(RichTextBox2.Text)
        System.IO.File.WriteAllText(filename, txt, System.Text.Encoding.Unicode)

    End Sub

    Private Sub CmdAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdAbout.Click
        Form4.ShowDialog()
    End Sub

    Private Sub CmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdClose.Click
        Me.Close()

    End Sub

    Private Sub Form2_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Releases the shared connection and reader when this form closes, so other code using db1
        ' afterwards depends on it being reopened.
        db1.Close()
        dr.Close()
    End Sub


    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If isitevaluation = True Then
            ' Evaluation limits: at most 21 typed characters, a disabled output box and disabled
            ' source copy/cut menu items.
            RichTextBox1.MaxLength = 21
            RichTextBox2.Enabled = False
            Label9.Visible = True
            RichTextBox2.ForeColor = Color.Blue
            CopyToolStripMenuItem.Enabled = False
            CutToolStripMenuItem.Enabled = False
        End If
        Dim dt1 As String = Format(RegRemoCurDt, "dd MMMM yyyy")
        ' Shows the RegRemoCurDt date both as a long-month form and as day / month / year numbers.
        ' Str gives each number a leading space.
        Dim dt2 As String = Str(RegRemoCurDt.Day) & " /" & Str(RegRemoCurDt.Month) & " /" & Str(RegRemoCurDt.Year)
        Label11.Text = dt1 & " Or " & dt2
        cmd = New OleDbCommand("select * from LangMst", db1)
        dr = cmd.ExecuteReader
        If dr.HasRows Then
            While dr.Read

                ' The second column of each LangMst row fills both lists in table order.
                ' Translation later looks these texts up against LangNm.
                CmbFromLang.Items.Add(dr.Item(1))
                CmbToLang.Items.Add(dr.Item(1))

            End While
        End If
        dr.Close()
        cmd.Dispose()


    End Sub

    ''' <summary>
    ''' Free-choice mode unlocks both lists. The Devanagari button is then controlled by the From
    ''' selection.
    ''' </summary>
    Private Sub RadioButton3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton3.CheckedChanged

        CmdDevnagari.Enabled = False
        CmbFromLang.Enabled = True
        CmbToLang.Enabled = True
        Label1.Text = "Enter text of selected < From Language > for translation ( Text should in Unicode format. )"
        Label2.Text = "Translated text in selected < To Language > ( Text is in Unicode format. )"

    End Sub

    Private Sub CmbFromLang_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbFromLang.SelectedIndexChanged
        Label1.Text = "Enter " & CmbFromLang.Text & " language text for translation. ( Text should in Unicode format. )"
        ' The Devanagari input button is enabled only when the From language text is exactly
        ' "Hindi".
        If CmbFromLang.Text = "Hindi" Then
            CmdDevnagari.Enabled = True
        Else
            CmdDevnagari.Enabled = False

        End If
    End Sub

    Private Sub CmbToLang_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbToLang.SelectedIndexChanged
        Label2.Text = "Translated text in " & CmbToLang.Text & " language. ( Text is in Unicode format. )"

    End Sub

    Private Sub cmdopen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdopen.Click
        OpenFileDialog1.Filter = "Text File (*.txt)|*.txt|RTF File (*.rtf)|*.rtf"
        ' As in saving, a cancelled dialog leaves an empty name, which ends the handler.
        If OpenFileDialog1.ShowDialog() <> DialogResult.OK Then OpenFileDialog1.FileName = ""
        Dim filename As String = OpenFileDialog1.FileName
        If filename = "" Then Exit Sub

        If isitevaluation = True Then
            MsgBox("This feature is not available in evaluation software. For using all features of software, order full software and get license key for activation of full software.", , "Wellarix Translator - Message")
            Exit Sub
        End If
        RichTextBox1.Text = ""
        ' Reads the file as UTF-16 plain text, so files written by CmdSave_Click load back in full
        ' with their header and separator.
        RichTextBox1.LoadFile(filename, RichTextBoxStreamType.UnicodePlainText)

    End Sub

    Private Sub CmdTools_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdTools.Click
        Form3.ShowDialog()
    End Sub

    Private Sub CmdHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdHelp.Click
        HelpType = ""
        ' HelpType is set before Form8 is shown and selects the help topic for this screen.
        HelpType = "Translatehelp"
        Form8.Show()


    End Sub

    Private Sub CmdDevnagari_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdDevnagari.Click
        FrmDevnagType.ShowDialog()
    End Sub

    Private Sub CopyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyToolStripMenuItem.Click
        RichTextBox1.Copy()
    End Sub

    Private Sub PasteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PasteToolStripMenuItem.Click
        RichTextBox1.Paste()
    End Sub

    Private Sub CutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CutToolStripMenuItem.Click
        RichTextBox1.Cut()
    End Sub

    Private Sub CopyToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyToolStripMenuItem1.Click
        RichTextBox2.Copy()
    End Sub

    Private Sub PasteToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PasteToolStripMenuItem1.Click
        RichTextBox2.Paste()
    End Sub

    Private Sub CutToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CutToolStripMenuItem1.Click
        RichTextBox2.Cut()
    End Sub


End Class
End Namespace
