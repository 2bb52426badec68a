' A glossary window lists the entries of 24 hashtables in one details-view list, one row per
' entry, with the two key strings in the language columns and the two value strings in the term
' columns. Loading walks the tables in a fixed order and colors each row by its running position
' across all the tables. A close button, with hover and leave handlers that tint it light blue and
' then set it to light gray, completes the form.
Namespace LittleTranslate
Public Class Form3Glossary
    Dim oldColor As Color
    Private Sub Form3Glossary_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        With Me.lv用語集一覧
            .View = View.Details

            .Columns.Add("翻訳前言語", 100, HorizontalAlignment.Left)
            .Columns.Add("翻訳後言語", 100, HorizontalAlignment.Left)
            .Columns.Add("翻訳前用語", 100, HorizontalAlignment.Left)
            .Columns.Add("翻訳後用語", 100, HorizontalAlignment.Left)
            ' Rows are added table by table in this listed order, but Hashtable enumeration order
            ' is not defined, so rows within one table may appear in any order.
            For Each hash As Hashtable In {日英HashTbl, 英日HashTbl, 日韓HashTbl, 韓日HashTbl, 日中HashTbl, 中日HashTbl, 日仏HashTbl, 仏日HashTbl,
                                           日独HashTbl, 独日HashTbl, 日露HashTbl, 露日HashTbl, 日西HashTbl, 西日HashTbl, 日伊HashTbl, 伊日HashTbl,
                                           日希HashTbl, 希日HashTbl, 日洪HashTbl, 洪日HashTbl, 日尼HashTbl, 尼日HashTbl, 日宇HashTbl, 宇日HashTbl}

                ' Each key is a string array whose first two items fill the language columns, and
                ' each value is a string array whose first two items fill the term columns. An
                ' array with fewer than two items raises an IndexOutOfRangeException.
                For Each key As String() In hash.Keys
                    Dim valueArray As String() = hash(key)
                    Dim itm As New ListViewItem({key(0), key(1), valueArray(0), valueArray(1)})
                    .Items.Add(itm)
                    ' The count is read after Add, so the first row (count 1, odd) is LightYellow
                    ' and the second (count 2) is LightCyan. Because the count spans all tables,
                    ' the stripes carry on across table boundaries.
                    Dim modNum = .Items.Count Mod 2
                    If modNum = 0 Then
                        itm.BackColor = Color.LightCyan
                    Else
                        itm.BackColor = Color.LightYellow
                    End If
                Next key
            Next hash
        End With
    End Sub

    Private Sub 閉じる_Click(sender As Object, e As EventArgs)
        Me.Close()
    End Sub

    Private Sub マウスHover(sender As Object, e As EventArgs) Handles btn閉じる.MouseHover
        '変更いただいたボタンと同名のボタンをすべて変更という部分の対応
        If sender Is Me.btn閉じる Then
            Me.oldColor = Me.btn閉じる.BackColor
            Me.btn閉じる.BackColor = Color.LightBlue
        End If
    End Sub

    Private Sub マウスLeave(sender As Object, e As EventArgs) Handles btn閉じる.MouseLeave
        '変更いただいたボタンと同名のボタンをすべて変更という部分の対応
        Me.oldColor = Color.LightGray
        If sender Is Me.btn閉じる Then
            Me.btn閉じる.BackColor = Me.oldColor
        End If
    End Sub

End Class
End Namespace
