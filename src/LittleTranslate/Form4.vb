' Lists sent-mail records from SendedMailsTemp, each a colon-separated string of a 14-digit
' timestamp, sender, recipient, CC, subject and an optional body, where null characters are turned
' back into colons in subject and body. Rows are added in SendedMailsTemp order, so a row index
' also indexes that list and Settings.Instance.SendedMails. Picking one row copies its fields into
' Form1's text boxes. Deleting rows removes them from all three collections in step and saves
' settings.
Namespace LittleTranslate
Public Class Form4
    Dim oldColor As Color

    Private Sub Form4_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If Settings.Instance.SendedMails Is Nothing Then
            Return
        End If

        Dim pwin As New ProgressBar
        ' ProgressStop is the shared flag Form6's timer polls; it stays True while rows are built
        ' and is cleared at the end.
        ProgressStop = True
        pwin.Main("送信済みメールを復元しています...")

        For Each e2 As String In SendedMailsTemp
            Dim temp() As String = e2.Split(":")
            ' The first field is reformatted from yyyyMMddHHmmss to yyyy/MM/dd HH:mm:ss. Splitting
            ' on ":" only works because colons inside the subject were stored as null characters.
            lv送信履歴一覧.Items.Add(New ListViewItem({temp(0).Substring(0, 4) + "/" + temp(0).Substring(4, 2) + "/" + temp(0).Substring(6, 2) + " " + temp(0).Substring(8, 2) + ":" + temp(0).Substring(10, 2) + ":" + temp(0).Substring(12, 2), temp(1), temp(2), temp(3), temp(4).Replace(vbNullChar, ":")}))
        Next

        ProgressStop = False
    End Sub

    Private Sub 選択_Click(sender As Object, e As EventArgs) Handles btn選択.Click, lv送信履歴一覧.DoubleClick
        If lv送信履歴一覧.SelectedIndices.Count <> 1 Then
            MsgBox("翻訳する対象を1件選択してください。",, "注意")
            Return
        End If

        Dim temp() As String = SendedMailsTemp(lv送信履歴一覧.SelectedIndices(0)).Split(":")
        Form1.Form1Instance.txDeliveryTime.Text = temp(0).Substring(0, 4) + "/" + temp(0).Substring(4, 2) + "/" + temp(0).Substring(6, 2) + " " + temp(0).Substring(8, 2) + ":" + temp(0).Substring(10, 2) + ":" + temp(0).Substring(12, 2)
        Form1.Form1Instance.txSender.Text = temp(1)
        Form1.Form1Instance.txRecipient.Text = temp(2)
        Form1.Form1Instance.txCC.Text = temp(3)
        Form1.Form1Instance.txSubject.Text = temp(4).Replace(vbNullChar, ":")
        ' Six fields means the record carries a body; five means no body was saved.
        If temp.Length = 6 Then
            Form1.Form1Instance.txBody.Text = temp(5).Replace(vbNullChar, ":")
        Else
            Form1.Form1Instance.txBody.Text = "送信した本文は履歴にありません。"
        End If

        Me.Close()
    End Sub

    Private Sub 選択項目の削除_Click(sender As Object, e As EventArgs) Handles tsmi選択項目の削除.Click, btn削除.Click
        If lv送信履歴一覧.SelectedIndices.Count = 0 Then
            MsgBox("削除する対象を選択してください。",, "注意")
            Return
        End If

        If MsgBoxResult.Ok <> MsgBox("送信履歴を削除しますか？", MsgBoxStyle.OkCancel, "確認") Then
            Return
        End If

        ' Going from the highest selected index to the lowest keeps the lower indices valid. The
        ' list view item is removed last because SelectedIndices is read from it for the other two
        ' removals.
        For i As Integer = lv送信履歴一覧.SelectedIndices.Count - 1 To 0 Step -1
            Settings.Instance.SendedMails.RemoveAt(lv送信履歴一覧.SelectedIndices(i))
            SendedMailsTemp.RemoveAt(lv送信履歴一覧.SelectedIndices(i))
            lv送信履歴一覧.Items.RemoveAt(lv送信履歴一覧.SelectedIndices(i))
        Next

        Settings.SaveToXmlFile()
    End Sub

    Private Sub マウスHover(sender As Object, e As EventArgs) Handles btn選択.MouseHover, btn削除.MouseHover, btn閉じる.MouseHover
        If sender Is btn選択 Then
            oldColor = btn選択.BackColor
            btn選択.BackColor = Color.LightBlue
        ElseIf sender Is btn削除 Then
            oldColor = btn削除.BackColor
            btn削除.BackColor = Color.LightBlue
        Else
            oldColor = btn閉じる.BackColor
            btn閉じる.BackColor = Color.LightBlue
        End If
    End Sub

    Private Sub マウスLeave(sender As Object, e As EventArgs) Handles btn選択.MouseLeave, btn削除.MouseLeave, btn閉じる.MouseLeave
        ' Leaving always restores LightGray, whatever colour the hover handler saved.
        oldColor = Color.LightGray

        If sender Is btn選択 Then
            btn選択.BackColor = oldColor
        ElseIf sender Is btn削除 Then
            btn削除.BackColor = oldColor
        Else
            btn閉じる.BackColor = oldColor
        End If
    End Sub

    Private Sub 閉じる_Click(sender As Object, e As EventArgs)
        Me.Close()
    End Sub
End Class
End Namespace
