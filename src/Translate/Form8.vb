Namespace Translate
''' <summary>Help window: the text for HelpType "Translatehelp" (Form2) or "Typinghelp" (typing pad).</summary>
Public Class Form8
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Because it fills the client area, the read-only box resizes with the window and scrolls
    ''' vertically when the help text is longer than it.
    ''' </summary>
    Friend WithEvents TxtHelp As New TextBox With {.Multiline = True, .ReadOnly = True, .ScrollBars = ScrollBars.Vertical, .Dock = DockStyle.Fill}

    Public Sub New()
        ClientSize = New Size(480, 300)
        Controls.Add(TxtHelp)
    End Sub

    Private Sub Form8_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ' HelpType is set by the caller before ShowDialog. Any value other than "Typinghelp", an
        ' empty string among them, gives the translation help.
        If HelpType = "Typinghelp" Then
            Text = "Help - Devnagari typing"
            ' Lines are joined with vbCrLf, the line break a multiline TextBox needs to start a
            ' new line.
            TxtHelp.Text = "Click the letter keys to type Devanagari text; each key adds its letter at the end." & vbCrLf &
                "Choose the font and its size on the right. Save writes the text as a Unicode file." & vbCrLf &
                "Text Transfer puts the text into the translation window and closes the pad."
        Else
            Text = "Help - Translation"
            TxtHelp.Text = "Choose English to Hindi, Hindi to English, or Other language with its From and To languages." & vbCrLf &
                "Type or open the text and press Translate; the translation appears below." & vbCrLf &
                "Tools holds the internet connectivity (proxy) settings and the software activation."
        End If
    End Sub
End Class
End Namespace
