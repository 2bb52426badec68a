' Option Compare Text: a dialog loads the stored authentication key and a "0"/"1" flag from
' Settings.Instance into a text box and a check box, and writes them back only where they changed.
' The register button's handler compares each field with the stored value, updates only the
' changed ones, saves the XML file once if anything changed, and then closes the form. The other
' button just closes the form. Hover and leave handlers tint the register button light blue and
' then set it to light gray.
Option Compare Text
Namespace LittleTranslate
Public Class Form3
    Dim oldColor As Color
    Private Sub Form3_Load(sender As Object, e As EventArgs)
        Me.txAuthKey.Text = Settings.Instance.AuthKey
        ' Any stored flag other than "0", including an empty or unexpected value, shows the box as
        ' checked.
        If Settings.Instance.AuthKeyFl = "0" Then
            Me.cb認証キー有料FL.Checked = False
        Else
            Me.cb認証キー有料FL.Checked = True
        End If

        ' Focus starts on the check box rather than on the key text box.
        Me.ActiveControl = Me.cb認証キー有料FL
    End Sub

    Private Sub 登録_Click(sender As Object, e As EventArgs)
        ' setFl records whether any field changed, so the XML file is written at most once and not
        ' at all when nothing changed.
        Dim setFl As Boolean
        ' The keys are compared ordinally, so a key changed only in letter case is saved; an empty
        ' box keeps the stored key.
        If Me.txAuthKey.Text <> "" And String.CompareOrdinal(Settings.Instance.AuthKey, Me.txAuthKey.Text) <> 0 Then
            Settings.Instance.AuthKey = Me.txAuthKey.Text
            setFl = True
        End If

        ' Only the "0" to "1" and "1" to "0" changes are written, so a stored flag with any other
        ' value is left as it is whatever the box state.
        If Me.cb認証キー有料FL.Checked And Settings.Instance.AuthKeyFl = "0" Then
            Settings.Instance.AuthKeyFl = "1"
            setFl = True
        ElseIf Me.cb認証キー有料FL.Checked = False And Settings.Instance.AuthKeyFl = "1" Then
            Settings.Instance.AuthKeyFl = "0"
            setFl = True
        End If
        If setFl Then
            Settings.SaveToXmlFile()
        End If
        Me.Close()
    End Sub

    Private Sub マウスHover(sender As Object, e As EventArgs) Handles btn登録.MouseHover
        '変更いただいたボタンと同名のボタンをすべて変更という部分の対応
        If sender Is Me.btn登録 Then
            Me.oldColor = Me.btn登録.BackColor
            Me.btn登録.BackColor = Color.LightBlue
        End If

    End Sub

    Private Sub マウスLeave(sender As Object, e As EventArgs) Handles btn登録.MouseLeave
        '変更いただいたボタンと同名のボタンをすべて変更という部分の対応
        Me.oldColor = Color.LightGray
        If sender Is Me.btn登録 Then
            Me.btn登録.BackColor = Me.oldColor
        End If

    End Sub

    Private Sub 登録しない_Click(sender As Object, e As EventArgs)
        Me.Close()
    End Sub
End Class
End Namespace
