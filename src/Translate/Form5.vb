Namespace Translate
''' <summary>Shown by Main while the software is not registered; Continue leads on to Form2.</summary>
Public Class Form5
    Inherits System.Windows.Forms.Form
    Friend WithEvents LblMessage As New Label With {.Location = New Point(12, 12), .Size = New Size(400, 60),
        .Text = "This software runs as evaluation software. Some features are limited until it is activated with a license key (Tools -> Software activation)."}
    Friend WithEvents CmdContinue As New Button With {.Text = "Continue", .Location = New Point(337, 80)}

    Public Sub New()
        Text = "Wellarix Translator - Evaluation"
        ClientSize = New Size(424, 115)
        FormBorderStyle = FormBorderStyle.FixedDialog
        ' No AcceptButton or CancelButton is set, so Enter and Esc do nothing here, and closing
        ' with the close box leaves without showing Form2.
        Controls.AddRange({LblMessage, CmdContinue})
    End Sub

    Private Sub CmdContinue_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CmdContinue.Click
        ' The window is hidden before Form2 opens modally. ShowDialog blocks until Form2 closes,
        ' and only then is this window closed.
        Me.Hide()
        Form2.ShowDialog()
        Me.Close()
    End Sub
End Class
End Namespace
