' A zoom dialog for editing the text of one address control (zoomedObj), either by typing or by
' ticking addresses in the check list cb一覧. On load, the list is filled from the sent-history
' entries in SendedMailsTemp and the received-history entries in ReceivedMailsTemp, chosen by the
' caller's control name. The selection button writes the ticked items into txズーム領域, and OK copies
' that text back to zoomedObj. Option Compare Text makes the = and <> string tests here
' case-insensitive.
Option Compare Text
Imports System.Text.RegularExpressions

Namespace LittleTranslate
Public Class Form7
    Const 未入力 = ""
    ''' <summary>
    ''' Field positions within a ":"-separated history entry, e.g. in "x:a@b:c@d;e@f:g@h", field 1
    ''' is "a@b" and field 2 holds "c@d;e@f".
    ''' </summary>
    Const INDX差出人 = 1
    Const INDX宛先リスト = 2
    Const INDXＣＣリスト = 3
    ''' <summary>
    ''' Late-bound control whose Text and Name drive loading and receive the result on OK.
    ''' </summary>
    Public zoomedObj
    Dim oldColor As Color
    Private Sub Form7_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        cb一覧.Enabled = True
        cb一覧.BackColor = Color.White
        lb補助メッセージ.Text = "直接入力するか、以下の送信履歴メールアドレスから選択してください。"

        txズーム領域.Text = zoomedObj.text
        Select Case zoomedObj.Name           '送信順に、宛「アドレス１；アドレス２；・・・」有：;無:,

            Case "txSender"     '１アドレスのみ　：（宛；ＣＣ」のときは　宛 + ";" or "," を除去）
                If txズーム領域.Text = 未入力 And SendedMailsTemp IsNot Nothing And SendedMailsTemp.Count <> 0 Then
                    ' With the box empty, it prefills the sender field of the last
                    ' (newest-appended) sent entry.
                    txズーム領域.Text = SendedMailsTemp(SendedMailsTemp.Count - 1).Split(":")(INDX差出人)    '一応
                End If
                If SendedMailsTemp.Count <> 0 Then
                    展開_送信履歴データTOコンボBOX(INDX差出人)
                End If

            ' Recipient and CC lists both draw on sent recipients and CCs plus received senders;
            ' duplicates are skipped by the fill routines.
            Case "txRecipient"       '（差：；（宛１；宛２；・・・））と（差：、（宛１、宛２））が両方いる　　：宛リスト
                If SendedMailsTemp.Count <> 0 Then
                    展開_送信履歴データTOコンボBOX(INDX宛先リスト)        '宛リスト
                    展開_送信履歴データTOコンボBOX(INDXＣＣリスト)
                End If
                If ReceivedMailsTemp.Count <> 0 Then
                    展開_受信履歴データTOコンボBOX()
                End If

            Case "txCC"         '（差：；（ＣＣ１；ＣＣ２；・・・））と（差：、（宛１、宛２））が両方いる　：ＣＣリスト
                If SendedMailsTemp.Count <> 0 Then
                    展開_送信履歴データTOコンボBOX(INDXＣＣリスト)
                    展開_送信履歴データTOコンボBOX(INDX宛先リスト)        'インデクスは必要のない条件だけど、
                End If
                If ReceivedMailsTemp.Count <> 0 Then
                    展開_受信履歴データTOコンボBOX()
                End If
        End Select
        ' An empty list is disabled, tinted and loses its hint, so only direct typing remains.
        If cb一覧.Items.Count = 0 Then
            cb一覧.Enabled = False
            cb一覧.BackColor = Color.LightBlue
            lb補助メッセージ.Text = ""

        End If

    End Sub

    Private Sub 選択完了_Click(sender As Object, e As EventArgs) Handles btn選択完了.Click
        Select Case zoomedObj.Name
            Case "txSender"                 '差出人　は１アドレスのみでＣＨＫ１個のみ選択
                ' Sender accepts one address, so more than one tick is rejected without changing
                ' the text.
                If cb一覧.CheckedItems.Count > 1 Then
                    MsgBox("差出人のチェックは１つのみです", vbOKOnly, "注意")
                    Exit Sub
                End If
                ' Scans from the end, so the last ticked item wins; with no tick the text stays as
                ' it was.
                For ix = cb一覧.Items.Count - 1 To 0 Step -1
                    If cb一覧.GetItemChecked(ix) = True Then
                        txズーム領域.Text = cb一覧.Items(ix)
                        Exit Sub
                    End If
                Next
            Case "txRecipient", "txCC"      '宛、ＣＣは複数アドレスあり
                ' The box is cleared first, so with nothing ticked the result is empty; ticks on a
                ' and b give "a;b;".
                txズーム領域.Text = 未入力
                For i = 0 To cb一覧.Items.Count - 1
                    Dim isChecked As Boolean = cb一覧.GetItemChecked(i)
                    If isChecked = True Then      ' Checked 項目の取り出し

                        txズーム領域.Text = txズーム領域.Text & cb一覧.Items(i) & ";"
                    End If
                Next
        End Select

    End Sub
    Private Sub ボタンOK_Click(sender As Object, e As EventArgs) Handles btOK.Click
        zoomedObj.Text = txズーム領域.Text
        Me.Close()
    End Sub
    Private Sub キャンセル_Click(sender As Object, e As EventArgs) Handles btキャンセル.Click
        Me.Close()
    End Sub
    Private Sub マウスHover(sender As Object, e As EventArgs) Handles btOK.MouseHover, btキャンセル.MouseHover, btn選択完了.MouseHover
        If sender Is btn選択完了 Then
            oldColor = btn選択完了.BackColor
            btn選択完了.BackColor = Color.LightBlue

        ElseIf sender Is btOK Then
            oldColor = btOK.BackColor
            btOK.BackColor = Color.LightBlue

        ElseIf sender Is btキャンセル Then
            oldColor = btキャンセル.BackColor
            btキャンセル.BackColor = Color.LightBlue

        End If
    End Sub
    Private Sub マウスLeave(sender As Object, e As EventArgs) Handles btOK.MouseLeave, btキャンセル.MouseLeave, btn選択完了.MouseLeave
        ' Leave always restores LightGray, whatever colour hover stored in oldColor.
        oldColor = Color.LightGray
        If sender Is btn選択完了 Then
            btn選択完了.BackColor = oldColor
        ElseIf sender Is btOK Then
            btOK.BackColor = oldColor
        ElseIf sender Is btキャンセル Then
            btキャンセル.BackColor = oldColor
        End If
    End Sub

    Private Sub 展開_送信履歴データTOコンボBOX(INDEX履歴IN暗号データ As Integer)
        For Each sendMailStr In SendedMailsTemp         '送信メール履歴から指定の項目を取り出す（重複を除いて）
            ' Takes the chosen field and splits it on ";", e.g. "c@d;e@f" gives two entries.
            Dim 要素s() As String = sendMailStr.Split(":")(INDEX履歴IN暗号データ).Split(";")
            For Each 要素 As String In 要素s
                If 要素 <> 未入力 Then
                    If cb一覧.Items.Contains(要素) = False Then
                        ' Only in the sender field is an address matching the current text
                        ' pre-ticked.
                        If INDEX履歴IN暗号データ = INDX差出人 And 要素 = txズーム領域.Text Then
                            cb一覧.Items.Add(要素, True)
                        Else
                            cb一覧.Items.Add(要素, False)
                        End If
                    End If
                End If
            Next
        Next
    End Sub
    Private Sub 展開_受信履歴データTOコンボBOX()
        ' Matches an optional display name followed by an address in angle brackets.
        Dim RE As New Regex("([^<>;:,]*)<([^>]+)>")
        For Each rec_Mail In ReceivedMailsTemp    '受信履歴から差出人の「アドレス部分」を取り出す（重複を除いて）
            ' Field 2 is the sender; after the ":" split, ChrW(0) characters become colons again.
            Dim 差出人 As String = rec_Mail.Split(":")(2).Replace(ChrW(0), ":"c)
            ' A bare address such as "a@b" becomes "<a@b>" so list entries share one form.
            If RE.Match(差出人).Success = False Then    'ユーザー名が無い場合は　＜＞ １個だけ
                差出人 = "<" & 差出人 & ">"
            End If
            If cb一覧.Items.Contains(差出人) = False Then
                ' Pre-ticks the sender that equals the current text.
                If 差出人 = txズーム領域.Text Then
                    cb一覧.Items.Add(差出人, True)
                Else
                    cb一覧.Items.Add(差出人, False)
                End If
            End If
        Next
    End Sub

End Class
End Namespace
