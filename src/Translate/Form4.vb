Namespace Translate
''' <summary>About box (Form2 About and the typing pad).</summary>
Public Class Form4
    Inherits System.Windows.Forms.Form
    Friend WithEvents LblAbout As New Label With {.Location = New Point(12, 12), .Size = New Size(360, 80)}
    ''' <summary>
    ''' Because DialogResult is OK, a click closes the form when it is shown with ShowDialog and
    ''' returns OK, so no Click handler is needed.
    ''' </summary>
    Friend WithEvents CmdOk As New Button With {.Text = "OK", .Location = New Point(297, 100), .DialogResult = DialogResult.OK}

    Public Sub New()
        Text = "About"
        ClientSize = New Size(384, 135)
        FormBorderStyle = FormBorderStyle.FixedDialog
        Controls.AddRange({LblAbout, CmdOk})
        ' With CmdOk as AcceptButton, pressing Enter also closes the box.
        AcceptButton = CmdOk
    End Sub

    Private Sub Form4_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        With My.Application.Info
            ' isitevaluation is read each time Load runs, so the last line shows the registration
            ' state at that moment.
            LblAbout.Text = "Wellarix Translator " & .Version.ToString() & vbCrLf &
                "English - Hindi translation and Unicode Devnagari typing." & vbCrLf &
                If(isitevaluation, "Evaluation software", "Registered software")
        End With
    End Sub
End Class
End Namespace
