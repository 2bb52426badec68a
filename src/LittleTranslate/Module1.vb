' Holds the program's shared state and helpers for translating with DeepL, mostly for Japanese
' paired with other languages. It covers glossary handling, password-based string encryption, form
' and button shaping, speech output and a blocking pause. Glossary rows are read from a CSV file
' into one Hashtable per language pair by ハッシュテーブル登録. 用語集登録 then uploads each non-empty table
' through regGlossary and regRequest and records the returned IDs in 用語集ID管理HashTbl. 汎用翻訳 and
' SndTRansUCommon look those IDs up by language pair, and 用語集削除 deletes them on the server. Option
' Compare Text makes = and Select Case string comparisons in this module ignore letter case, while
' String.Equals still compares case-sensitively.
Option Compare Text

Imports System.IO
Imports System.Drawing.Drawing2D
Imports System.Runtime.InteropServices
Imports TKMP.Net
Imports System.Threading
Imports DeepL
Imports DeepL.Model
Imports System.Text
Imports System.Net.Http
Imports System.Runtime.Serialization.Json
Imports System.Runtime.Serialization
Imports System.Security.Cryptography
Imports System.Speech.Synthesis


Imports Microsoft.VisualBasic.FileIO


Namespace LittleTranslate
''' <summary>
''' Module members are shared by the whole program, so every table and flag here has a single
''' instance and is never reset except by the calls shown.
''' </summary>
Module Module1
    Public Const VERSION = "1_21"
    REM 20230903 DeepL_Free_Auth_Keyを復元
    Public Const DeepL_Auth_Key As String = "YOUR_DEEPL_AUTH_KEY"
    ''' <summary>
    ''' The value of Settings.Instance.AuthKeyFl is compared with the free flag; any other value,
    ''' not just the paid flag, selects the paid glossary endpoint.
    ''' </summary>
    Public Const DeepL_Auth_Key_Fl_FREE As String = "0"
    Public Const DeepL_Auth_Key_Fl_PAID As String = "1"
    Public Const DeepL_Free_URL As String = "https://api-free.deepl.com/v2/glossaries"
    Public Const DeepL_Paid_URL As String = "https://api.deepl.com/v2/glossaries"

    ''' <summary>
    ''' The flags and mail collections below are module-wide globals that any part of the program
    ''' can read or change.
    ''' </summary>
    Public trialOver As Boolean
    ''' <summary>
    ''' 汎用翻訳 polls this after each translated chunk, and when it finds True it resets it to False
    ''' and returns ERR_BREAK.
    ''' </summary>
    Public breakLoop As Boolean
    Public FirstStart As String
    Public ProgressStop As Boolean
    Public popSaved As PopClient
    Public ReceivedMailsTemp As System.Collections.Specialized.StringCollection
    Public SendedMailsTemp As System.Collections.Specialized.StringCollection

    ''' <summary>
    ''' Return codes: 汎用翻訳 returns SUCCESS, 1 on any exception, or ERR_BREAK when interrupted.
    ''' </summary>
    Public Const SUCCESS = 0  ' 戻り値：成功
    Public Const ERR_COMM = 1  ' 戻り値：通信エラー
    Public Const ERR_TRAN = 2
    Public Const ERR_BREAK = 3

    ''' <summary>
    ''' Each language index comes in pairs: an even index translates into Japanese and the next odd
    ''' index translates from Japanese into the same language.
    ''' </summary>
    Public Const INDX_LANG_EN_TO_JP = 0
    Public Const INDX_LANG_JP_TO_EN = 1
    Public Const INDX_LANG_KO_TO_JP = 2
    Public Const INDX_LANG_JP_TO_KO = 3
    Public Const INDX_LANG_CH_TO_JP = 4
    Public Const INDX_LANG_JP_TO_CH = 5
    Public Const INDX_LANG_FR_TO_JP = 6
    Public Const INDX_LANG_JP_TO_FR = 7
    Public Const INDX_LANG_DE_TO_JP = 8
    Public Const INDX_LANG_JP_TO_DE = 9
    Public Const INDX_LANG_RU_TO_JP = 10
    Public Const INDX_LANG_JP_TO_RU = 11
    Public Const INDX_LANG_ES_TO_JP = 12
    Public Const INDX_LANG_JP_TO_ES = 13
    Public Const INDX_LANG_IT_TO_JP = 14
    Public Const INDX_LANG_JP_TO_IT = 15
    Public Const INDX_LANG_EL_TO_JP = 16
    Public Const INDX_LANG_JP_TO_EL = 17
    Public Const INDX_LANG_HU_TO_JP = 18
    Public Const INDX_LANG_JP_TO_HU = 19
    Public Const INDX_LANG_ID_TO_JP = 20
    Public Const INDX_LANG_JP_TO_ID = 21
    Public Const INDX_LANG_UK_TO_JP = 22
    Public Const INDX_LANG_JP_TO_UK = 23

    ''' <summary>
    ''' These generic codes differ from the SUCCESS family only in name; both use 0 for success and
    ''' 1 for failure.
    ''' </summary>
    Public Const OK = 0
    Public Const ERR = 1
    ''' <summary>
    ''' Each table below maps a String() {source code, target code} key to a String() {source term,
    ''' target term} value. Array keys compare by reference, so adding a repeated row never collides
    ''' and lookups must scan the keys.
    ''' </summary>
    Public 日英HashTbl As New Hashtable         ' Hashtable宣言
    Public 英日HashTbl As New Hashtable         ' Hashtable宣言
    Public 日韓HashTbl As New Hashtable         ' Hashtable宣言
    Public 韓日HashTbl As New Hashtable         ' Hashtable宣言
    Public 日中HashTbl As New Hashtable         ' Hashtable宣言
    Public 中日HashTbl As New Hashtable         ' Hashtable宣言
    Public 日仏HashTbl As New Hashtable         ' Hashtable宣言
    Public 仏日HashTbl As New Hashtable         ' Hashtable宣言
    Public 日独HashTbl As New Hashtable         ' Hashtable宣言
    Public 独日HashTbl As New Hashtable         ' Hashtable宣言
    Public 日露HashTbl As New Hashtable         ' Hashtable宣言
    Public 露日HashTbl As New Hashtable         ' Hashtable宣言
    Public 日西HashTbl As New Hashtable         ' Hashtable宣言
    Public 西日HashTbl As New Hashtable         ' Hashtable宣言
    Public 日伊HashTbl As New Hashtable         ' Hashtable宣言
    Public 伊日HashTbl As New Hashtable         ' Hashtable宣言
    Public 日希HashTbl As New Hashtable         ' Hashtable宣言
    Public 希日HashTbl As New Hashtable         ' Hashtable宣言
    Public 日洪HashTbl As New Hashtable         ' Hashtable宣言
    Public 洪日HashTbl As New Hashtable         ' Hashtable宣言
    Public 日尼HashTbl As New Hashtable         ' Hashtable宣言
    Public 尼日HashTbl As New Hashtable         ' Hashtable宣言
    Public 日宇HashTbl As New Hashtable         ' Hashtable宣言
    Public 宇日HashTbl As New Hashtable         ' Hashtable宣言
    ''' <summary>
    ''' Maps a String() {source, target} key to the glossary ID string returned by the server; an en
    ''' target is stored as en-US.
    ''' </summary>
    Public 用語集ID管理HashTbl As New Hashtable

    ''' <summary>
    ''' 12800 characters; SplitTextIntoSentences splits only texts at least this long and aims for
    ''' chunks of one fifth of it, 2560 characters.
    ''' </summary>
    Private MAX_LENGTH_ONE_SENTENCE As Integer = 1600 * 8
    ''' <summary>
    ''' Returns the index of the opposite direction by flipping the last bit of the pairing, for
    ''' example 2 (KO_TO_JP) gives 3 and 23 gives 22; any value outside 0 to 23 gives -1.
    ''' </summary>
    Public Function 逆方向翻訳言語ToFrom検索(ByVal 翻訳言語FromTo As Integer) As Integer
        Select Case 翻訳言語FromTo
            Case INDX_LANG_EN_TO_JP
                逆方向翻訳言語ToFrom検索 = INDX_LANG_JP_TO_EN
            Case INDX_LANG_JP_TO_EN
                逆方向翻訳言語ToFrom検索 = INDX_LANG_EN_TO_JP

            Case INDX_LANG_KO_TO_JP
                逆方向翻訳言語ToFrom検索 = INDX_LANG_JP_TO_KO
            Case INDX_LANG_JP_TO_KO
                逆方向翻訳言語ToFrom検索 = INDX_LANG_KO_TO_JP

            Case INDX_LANG_CH_TO_JP
                逆方向翻訳言語ToFrom検索 = INDX_LANG_JP_TO_CH
            Case INDX_LANG_JP_TO_CH
                逆方向翻訳言語ToFrom検索 = INDX_LANG_CH_TO_JP

            Case INDX_LANG_FR_TO_JP
                逆方向翻訳言語ToFrom検索 = INDX_LANG_JP_TO_FR
            Case INDX_LANG_JP_TO_FR
                逆方向翻訳言語ToFrom検索 = INDX_LANG_FR_TO_JP

            Case INDX_LANG_DE_TO_JP
                逆方向翻訳言語ToFrom検索 = INDX_LANG_JP_TO_DE
            Case INDX_LANG_JP_TO_DE
                逆方向翻訳言語ToFrom検索 = INDX_LANG_DE_TO_JP

            Case INDX_LANG_RU_TO_JP
                逆方向翻訳言語ToFrom検索 = INDX_LANG_JP_TO_RU
            Case INDX_LANG_JP_TO_RU
                逆方向翻訳言語ToFrom検索 = INDX_LANG_RU_TO_JP

            Case INDX_LANG_ES_TO_JP
                逆方向翻訳言語ToFrom検索 = INDX_LANG_JP_TO_ES
            Case INDX_LANG_JP_TO_ES
                逆方向翻訳言語ToFrom検索 = INDX_LANG_ES_TO_JP

            Case INDX_LANG_IT_TO_JP
                逆方向翻訳言語ToFrom検索 = INDX_LANG_JP_TO_IT
            Case INDX_LANG_JP_TO_IT
                逆方向翻訳言語ToFrom検索 = INDX_LANG_IT_TO_JP

            Case INDX_LANG_EL_TO_JP
                逆方向翻訳言語ToFrom検索 = INDX_LANG_JP_TO_EL
            Case INDX_LANG_JP_TO_EL
                逆方向翻訳言語ToFrom検索 = INDX_LANG_EL_TO_JP

            Case INDX_LANG_HU_TO_JP
                逆方向翻訳言語ToFrom検索 = INDX_LANG_JP_TO_HU
            Case INDX_LANG_JP_TO_HU
                逆方向翻訳言語ToFrom検索 = INDX_LANG_HU_TO_JP

            Case INDX_LANG_ID_TO_JP
                逆方向翻訳言語ToFrom検索 = INDX_LANG_JP_TO_ID
            Case INDX_LANG_JP_TO_ID
                逆方向翻訳言語ToFrom検索 = INDX_LANG_ID_TO_JP

            Case INDX_LANG_UK_TO_JP
                逆方向翻訳言語ToFrom検索 = INDX_LANG_JP_TO_UK
            Case INDX_LANG_JP_TO_UK
                逆方向翻訳言語ToFrom検索 = INDX_LANG_UK_TO_JP
            Case Else
                逆方向翻訳言語ToFrom検索 = -1
        End Select
    End Function
    ''' <summary>
    ''' Shows a multi-select open dialog and returns the chosen paths, or an empty array when the
    ''' user cancels, so callers can loop over the result without a null check.
    ''' </summary>
    Public Function ファイル名選択ダイアログ() As String()
        ' OpenFileDialogクラスのインスタンスを作成
        Dim ofd As New OpenFileDialog()
        '[開く]ダイアログの説明を指定
        ofd.Title = "添付ファイルを選択してください。"
        '[開く]ダイアログの初期表示するフォルダを指定
        ofd.InitialDirectory = "C:\"
        '[開く]ダイアログのファイル名を指定します
        ofd.FileName = "添付ファイル名"
        '[ファイルの種類]ではじめに選択されるものを指定
        ofd.Filter = "テキスト ファイル|*.txt;*.log|すべてのファイル|*.*"
        ' FilterIndex is one-based, so 2 preselects the "all files" entry rather than the
        ' text-file filter.
        ofd.FilterIndex = 2
        '複数のファイル選択許可
        ofd.Multiselect = True
        'ダイアログを閉じる前に現在のディレクトリを復元する
        ofd.RestoreDirectory = True
        'ダイアログに[ヘルプ]ボタンを表示する
        ofd.ShowHelp = True
        '[読み取り専用ファイルとして開く]チェックボックスを表示する
        ofd.ShowReadOnly = True
        ' The read-only box only starts checked; the dialog does not open the files, and its state
        ' is not returned.
        ofd.ReadOnlyChecked = True
        'ダイアログを表示する
        If ofd.ShowDialog() = DialogResult.OK Then
            ファイル名選択ダイアログ = ofd.FileNames
        Else
            ' An upper bound of -1 declares a zero-length array, which is what a canceled dialog
            ' returns.
            Dim 戻り値(-1) As String
            ファイル名選択ダイアログ = 戻り値
        End If
        'リソースをきちんと解放する
        ofd.Dispose()
    End Function
    ''' <summary>
    ''' Encrypts the UTF-8 bytes of the string with AES under a key and IV derived from the
    ''' password, and returns the ciphertext as Base64. DecryptString reverses it only with the same
    ''' password.
    ''' </summary>
    Function EncryptString(ByVal sourceString As String, password As String) As String
        ' AES暗号化サービス・プロバイダを作成 ※Rijndaelクラスの使用を推奨
        Dim aes As RijndaelManaged = New RijndaelManaged()

        ' These one-byte arrays are replaced through ByRef by GenerateKeyFromPassword before use.
        Dim key As Byte() = New Byte(0) {}
        Dim iv As Byte() = New Byte(0) {}
        ' パスワードから共有キーと初期ベクタを作成
        GenerateKeyFromPassword(password, aes.KeySize, key, aes.BlockSize, iv)
        ' 共有キーと初期ベクタを設定
        aes.Key = key
        ' RijndaelManaged defaults to a 256-bit key and 128-bit block in CBC mode with PKCS7
        ' padding, so the derived key is 32 bytes and the IV 16 bytes.
        aes.IV = iv

        ' 文字列をバイト型配列に変換
        Dim strBytes As Byte() = System.Text.Encoding.UTF8.GetBytes(sourceString)

        ' 対称暗号化オブジェクトの作成
        Dim encryptor As ICryptoTransform = aes.CreateEncryptor()
        ' バイト型配列を暗号化
        Dim encBytes As Byte() = encryptor.TransformFinalBlock(strBytes, 0, strBytes.Length)
        ' リソースを解放
        encryptor.Dispose()

        ' 暗号化されたバイト型配列を返す
        Return Convert.ToBase64String(encBytes)
    End Function

    ''' <summary>
    ''' Reverses EncryptString by deriving the same key and IV from the password, decoding the
    ''' Base64 text, decrypting, and reading the bytes back as UTF-8.
    ''' </summary>
    Function DecryptString(sourceString As String, password As String) As String
        ' AES暗号化サービスプロバイダを作成 ※Rijndaelクラスの使用を推奨
        Dim aes As RijndaelManaged = New RijndaelManaged()

        Dim key As Byte() = New Byte(0) {}
        Dim iv As Byte() = New Byte(0) {}
        ' パスワードから共有キーと初期ベクタを作成
        GenerateKeyFromPassword(password, aes.KeySize, key, aes.BlockSize, iv)
        ' 共有キーと初期ベクタを設定
        aes.Key = key
        aes.IV = iv

        ' Input that is not valid Base64 throws here, and a wrong password usually throws on the
        ' padding check below; neither is caught in this function.
        Dim encBytes As Byte() = Convert.FromBase64String(sourceString)

        ' 対称暗号化オブジェクトの作成
        Dim decryptor As ICryptoTransform = aes.CreateDecryptor()
        ' バイト型配列を復号する
        Dim strBytes As Byte() = decryptor.TransformFinalBlock(encBytes, 0, encBytes.Length)
        ' リソースを解放
        decryptor.Dispose()

        ' Must match the UTF-8 encoding used in EncryptString, or non-ASCII text would not
        ' round-trip.
        Return System.Text.Encoding.UTF8.GetString(strBytes)
    End Function
    REM 共有キーと初期ベクタを作成する
    Private Sub GenerateKeyFromPassword(password As String, keySize As Integer, ByRef key As Byte(), blockSize As Integer, ByRef iv As Byte())
        ' パスワードから共有キーと初期ベクタを作成
        ' パスワードから共有キーを作成する際に設定する「ソルト」
        Dim salt As Byte() = System.Text.Encoding.UTF8.GetBytes("QWERT123")
        ' ハッシュ関数の反復回数を指定
        Dim deriveBytes As Rfc2898DeriveBytes = New Rfc2898DeriveBytes(password, salt)
        ' The count must be set before GetBytes is called to affect the output; encryption and
        ' decryption rely on the same salt and count to get the same bytes.
        deriveBytes.IterationCount = 1000

        ' 共有キーと初期ベクタを生成 （鍵と初期ベクトルにハッシュ値を使う）
        key = deriveBytes.GetBytes(keySize \ 8)
        ' The IV is taken from the derived stream right after the key, so the key comes first: 32
        ' bytes, then 16 bytes of IV, both fixed for a given password.
        iv = deriveBytes.GetBytes(blockSize \ 8)
    End Sub

    ''' <summary>
    ''' Clips a late-bound control or form to a rounded rectangle by joining four corner pies with a
    ''' central column and two side strips; obj needs Width, Height and Region members at run time.
    ''' </summary>
    Public Sub shapeFormRound(ByRef obj As Object)

        ' Each corner pie spans a 20 by 20 square; for a 300 by 200 form the central column covers
        ' x 10 to 290 over the full height, and each side strip covers y 10 to 190.
        Dim radius As Integer = 10 'rounded corners is 10 pixels

        ' The path must be built from the current size, so a later resize needs another call to
        ' reshape the form.
        Dim gpbShape As New GraphicsPath()

        ' Top-Left Corner
        gpbShape.AddPie(0, 0, radius * 2, radius * 2, 180, 90)

        ' Top-Right Corner
        gpbShape.AddPie(obj.Width - (radius * 2), 0, radius * 2, radius * 2, 270, 90)

        ' Bottom-Right Corner
        gpbShape.AddPie(obj.Width - (radius * 2), obj.Height - (radius * 2), radius * 2, radius * 2, 0, 90)

        ' Bottom-Left Corner
        gpbShape.AddPie(0, obj.Height - (radius * 2), radius * 2, radius * 2, 90, 90)

        ' Central Column
        gpbShape.AddRectangle(New Rectangle(radius, 0, obj.Width - (radius * 2), obj.Height))

        ' Central Row
        gpbShape.AddRectangle(New Rectangle(0, radius, radius, obj.Height - (radius * 2))) ' Left Side
        ' The right strip starts at Width minus radius, for example x 290 to 300 on a 300-wide
        ' form, matching the right edge of the corner pies.
        gpbShape.AddRectangle(New Rectangle(obj.Width - radius, radius, radius, obj.Height - (radius * 2))) ' Right Side

        ' Assigning Region limits both painting and mouse hits to the path's area.
        obj.Region = New Region(gpbShape)

    End Sub


    '--- ボタンを丸くする関数
    ' 第1引数      :「button」:ボタンをオブジェクト
    ' 第2, 第3引数     :「x, y」:ボタンの左上座標
    ' 第4引数     :「diameter」:ボタンの円の直径
    Public Sub shapeボタン丸く(ByRef obj As Object, x As Integer, y As Integer, diameter As Integer)

        With obj
            ' The control becomes diameter + 15 square, with a circle of that diameter at (7, 7).
            ' For example, 30 gives a 45×45 control and a circle from 7 to 37.
            .SetBounds(x, y, diameter + 15, diameter + 15)
            .BackColor = Color.LightGray

            ' The ellipse is inset 7 pixels so the circle sits inside the enlarged bounds set
            ' above.
            Dim gpbShape As New GraphicsPath()
            gpbShape.AddEllipse(New Rectangle(7, _
                                              7, _
                                              diameter, _
                                              diameter))

            ' Outside the circle the button neither paints nor receives clicks, because the region
            ' clips both.
            .Region = New Region(gpbShape)

        End With

    End Sub

    ''' <summary>
    ''' Reads the glossary CSV row by row and registers each row through ハッシュテーブル登録, returning 0 on
    ''' success and 1 on the first bad row or any exception. Rows before a failure stay in the
    ''' tables, so callers that retry should clear them with ハッシュテーブル要素削除 first.
    ''' </summary>
    Public Function 用語集登録情報読み込み(ByVal filePath As String) As Integer
        Try
            ' TextFieldParser handles quoted fields, so a term with a comma must be quoted in the
            ' CSV to stay one field.
            Using parser As New TextFieldParser(filePath)
                parser.TextFieldType = FieldType.Delimited
                ' 区切り文字はコンマ
                parser.SetDelimiters(",")
                ' データの末尾に達するまで繰り返す
                While Not parser.EndOfData
                    ' データを読み込む
                    Dim fields As String() = parser.ReadFields()


                    ' ハッシュテーブル登録 has already shown its own message, so this path just returns.
                    If ハッシュテーブル登録(fields) <> 0 Then
                        Return 1
                    End If

                End While
            End Using
        Catch ex As Exception
            ' 例外が発生した時の処理
            MsgBox("エラーが発生しました:（用語集登録情報読み込み）：" & ex.Message,, "用語集登録中の異常発生")
            ' Covers a missing file, unreadable lines and any other exception during parsing.
            Return 1
        End Try


        Return 0 'OK
    End Function

    ''' <summary>
    ''' Empties every per-pair table and the glossary ID table; it does not delete anything on the
    ''' server, so 用語集削除 must run first if the recorded IDs still matter.
    ''' </summary>
    Public Sub ハッシュテーブル要素削除()
        日英HashTbl.Clear()
        英日HashTbl.Clear()

        日韓HashTbl.Clear()
        韓日HashTbl.Clear()

        日中HashTbl.Clear()
        中日HashTbl.Clear()

        日仏HashTbl.Clear()
        仏日HashTbl.Clear()

        日独HashTbl.Clear()
        独日HashTbl.Clear()

        日露HashTbl.Clear()
        露日HashTbl.Clear()

        日西HashTbl.Clear()
        西日HashTbl.Clear()

        日伊HashTbl.Clear()
        伊日HashTbl.Clear()

        日希HashTbl.Clear()
        希日HashTbl.Clear()

        日洪HashTbl.Clear()
        洪日HashTbl.Clear()

        日尼HashTbl.Clear()
        尼日HashTbl.Clear()

        日宇HashTbl.Clear()
        宇日HashTbl.Clear()

        用語集ID管理HashTbl.Clear()
    End Sub

    ''' <summary>
    ''' Validates one CSV row and adds it to the table for its language pair. The row must have
    ''' exactly four non-empty fields: source code, target code, source term, target term. Any other
    ''' shape shows a message and returns 1.
    ''' </summary>
    Public Function ハッシュテーブル登録(ByVal fields As String()) As Integer
        ' The message repeats the offending row, joined with commas, so the user can find it in
        ' the file.
        If fields.Length <> 4 Then
            Dim fieldList As New Generic.List(Of String)(fields)
            MsgBox("エラーが発生しました。（用語集CSVファイルの指定に誤りがあります。" + System.Environment.NewLine + "「前言語種別,後言語種別,前用語,後用語」で指定してください。）" + System.Environment.NewLine + [String].Format("{0}", [String].Join(",", fieldList)),, "用語集登録中の異常発生")
            Return 1
        End If
        ' A null or empty field in any of the four positions rejects the whole row.
        For Each fieldValue As String In fields
            If String.IsNullOrEmpty(fieldValue) Then
                Dim fieldList As New Generic.List(Of String)(fields)
                MsgBox("エラーが発生しました。（用語集CSVファイルの指定に誤りがあります。" + System.Environment.NewLine + "「前言語種別,後言語種別,前用語,後用語」で省略しないでください。）" + System.Environment.NewLine + [String].Format("{0}", [String].Join(",", fieldList)),, "用語集登録中の異常発生")
                Return 1
            End If
        Next

        '対象言語のハッシュテーブル選択(一（単語単位）)
        Select Case fields(0) + fields(1)
            ' The two codes are joined and matched with Option Compare Text, so case is ignored
            ' here. For example, "en,ja,apple,りんご" gives "enja"; fields(0) is not "ja", so the row
            ' goes into 英日HashTbl.
            Case "jaen", "enja"
                ' Equals compares case-sensitively, so only an exact lowercase "ja" as the first
                ' code selects the Japanese-to-other table.
                If fields(0).Equals("ja") Then
                    日英HashTbl.Add(New String() {fields(0), fields(1)}, New String() {fields(2), fields(3)})
                Else
                    英日HashTbl.Add(New String() {fields(0), fields(1)}, New String() {fields(2), fields(3)})
                End If
            Case "jako", "koja"
                If fields(0).Equals("ja") Then
                    日韓HashTbl.Add(New String() {fields(0), fields(1)}, New String() {fields(2), fields(3)})
                Else
                    韓日HashTbl.Add(New String() {fields(0), fields(1)}, New String() {fields(2), fields(3)})
                End If
            Case "jazh", "zhja"
                If fields(0).Equals("ja") Then
                    日中HashTbl.Add(New String() {fields(0), fields(1)}, New String() {fields(2), fields(3)})
                Else
                    中日HashTbl.Add(New String() {fields(0), fields(1)}, New String() {fields(2), fields(3)})
                End If
            Case "jafr", "frja"
                If fields(0).Equals("ja") Then
                    日仏HashTbl.Add(New String() {fields(0), fields(1)}, New String() {fields(2), fields(3)})
                Else
                    仏日HashTbl.Add(New String() {fields(0), fields(1)}, New String() {fields(2), fields(3)})
                End If
            Case "jade", "deja"
                If fields(0).Equals("ja") Then
                    日独HashTbl.Add(New String() {fields(0), fields(1)}, New String() {fields(2), fields(3)})
                Else
                    独日HashTbl.Add(New String() {fields(0), fields(1)}, New String() {fields(2), fields(3)})
                End If
            Case "jaru", "ruja"
                If fields(0).Equals("ja") Then
                    日露HashTbl.Add(New String() {fields(0), fields(1)}, New String() {fields(2), fields(3)})
                Else
                    露日HashTbl.Add(New String() {fields(0), fields(1)}, New String() {fields(2), fields(3)})
                End If
            Case "jaes", "esja"
                If fields(0).Equals("ja") Then
                    日西HashTbl.Add(New String() {fields(0), fields(1)}, New String() {fields(2), fields(3)})
                Else
                    西日HashTbl.Add(New String() {fields(0), fields(1)}, New String() {fields(2), fields(3)})
                End If
            Case "jait", "itja"
                If fields(0).Equals("ja") Then
                    日伊HashTbl.Add(New String() {fields(0), fields(1)}, New String() {fields(2), fields(3)})
                Else
                    伊日HashTbl.Add(New String() {fields(0), fields(1)}, New String() {fields(2), fields(3)})
                End If
            Case "jael", "elja"
                If fields(0).Equals("ja") Then
                    日希HashTbl.Add(New String() {fields(0), fields(1)}, New String() {fields(2), fields(3)})
                Else
                    希日HashTbl.Add(New String() {fields(0), fields(1)}, New String() {fields(2), fields(3)})
                End If
            Case "jahu", "huja"
                If fields(0).Equals("ja") Then
                    日洪HashTbl.Add(New String() {fields(0), fields(1)}, New String() {fields(2), fields(3)})
                Else
                    洪日HashTbl.Add(New String() {fields(0), fields(1)}, New String() {fields(2), fields(3)})
                End If
            Case "jaid", "idja"
                If fields(0).Equals("ja") Then
                    日尼HashTbl.Add(New String() {fields(0), fields(1)}, New String() {fields(2), fields(3)})
                Else
                    尼日HashTbl.Add(New String() {fields(0), fields(1)}, New String() {fields(2), fields(3)})
                End If
            Case "jauk", "ukja"
                If fields(0).Equals("ja") Then
                    日宇HashTbl.Add(New String() {fields(0), fields(1)}, New String() {fields(2), fields(3)})
                Else
                    宇日HashTbl.Add(New String() {fields(0), fields(1)}, New String() {fields(2), fields(3)})
                End If
            ' Covers any pair not listed above, including two non-Japanese codes, so every stored
            ' pair has Japanese on one side.
            Case Else
                MsgBox([String].Format("エラーが発生しました。（用語集CSVファイルで言語種別誤り）:{0},{1},{2},{3}", fields(0), fields(1), fields(2), fields(3)),, "用語集登録中の異常発生")
                Return 1
        End Select
        ' Each row gets a new key array, so the same term pair listed twice is stored twice.
        Return 0 'OK
    End Function

    ''' <summary>
    ''' Prints and then uploads each of the 24 per-pair tables in turn, and finally prints the
    ''' recorded glossary IDs. It returns 0 whatever the uploads return; an upload failure is
    ''' reported only by the message box in regRequest.
    ''' </summary>
    Public Function 用語集登録() As Integer
        'ハッシュテーブルの全要素の表示
        dispHashTbl(日英HashTbl)
        ' regGlossary returns at once for an empty table, so only pairs that have CSV rows create
        ' a server glossary.
        regGlossary(日英HashTbl)
        dispHashTbl(英日HashTbl)
        regGlossary(英日HashTbl)

        dispHashTbl(日韓HashTbl)
        regGlossary(日韓HashTbl)
        dispHashTbl(韓日HashTbl)
        regGlossary(韓日HashTbl)

        dispHashTbl(日中HashTbl)
        regGlossary(日中HashTbl)
        dispHashTbl(中日HashTbl)
        regGlossary(中日HashTbl)

        dispHashTbl(日仏HashTbl)
        regGlossary(日仏HashTbl)
        dispHashTbl(仏日HashTbl)
        regGlossary(仏日HashTbl)

        dispHashTbl(日独HashTbl)
        regGlossary(日独HashTbl)
        dispHashTbl(独日HashTbl)
        regGlossary(独日HashTbl)

        dispHashTbl(日露HashTbl)
        regGlossary(日露HashTbl)
        dispHashTbl(露日HashTbl)
        regGlossary(露日HashTbl)

        dispHashTbl(日西HashTbl)
        regGlossary(日西HashTbl)
        dispHashTbl(西日HashTbl)
        regGlossary(西日HashTbl)

        dispHashTbl(日伊HashTbl)
        regGlossary(日伊HashTbl)
        dispHashTbl(伊日HashTbl)
        regGlossary(伊日HashTbl)

        dispHashTbl(日希HashTbl)
        regGlossary(日希HashTbl)
        dispHashTbl(希日HashTbl)
        regGlossary(希日HashTbl)

        dispHashTbl(日洪HashTbl)
        regGlossary(日洪HashTbl)
        dispHashTbl(洪日HashTbl)
        regGlossary(洪日HashTbl)

        dispHashTbl(日尼HashTbl)
        regGlossary(日尼HashTbl)
        dispHashTbl(尼日HashTbl)
        regGlossary(尼日HashTbl)

        dispHashTbl(日宇HashTbl)
        regGlossary(日宇HashTbl)
        dispHashTbl(宇日HashTbl)
        regGlossary(宇日HashTbl)


        ' Running this function twice without clearing records a second ID for the same pair,
        ' because the ID table keys are new arrays each time.
        dispIdHashTbl(用語集ID管理HashTbl)

        用語集登録 = 0 'OK
    End Function

    ''' <summary>
    ''' Writes each entry as "source,target,source term,target term" to the console; it assumes the
    ''' String() key and value layout set by ハッシュテーブル登録.
    ''' </summary>
    Public Sub dispHashTbl(ByRef tbl As Hashtable)
        For Each tblItem As DictionaryEntry In tbl
            Dim tblKey As String() = tblItem.Key
            Dim tblValue As String() = tblItem.Value
            Console.WriteLine([String].Format("{0},{1},{2},{3}", tblKey(0), tblKey(1), tblValue(0), tblValue(1)))
        Next tblItem
    End Sub
    ''' <summary>
    ''' Writes each ID table entry as "source,target,glossary ID".
    ''' </summary>
    Public Sub dispIdHashTbl(ByRef tbl As Hashtable)
        For Each tblItem As DictionaryEntry In tbl
            Dim tblKey As String() = tblItem.Key
            Dim tblValue As String = tblItem.Value
            Console.WriteLine([String].Format("{0},{1},{2}", tblKey(0), tblKey(1), tblValue))
        Next tblItem
    End Sub
    ''' <summary>
    ''' Builds one glossary upload from a per-pair table and records the returned ID. It returns the
    ''' ID, or an empty string when the table is empty or the upload fails.
    ''' </summary>
    Public Function regGlossary(ByRef tbl As Hashtable) As String
        Dim glossary_id As String = ""
        Dim entries As String = ""
        Dim source_lang As String = ""
        Dim target_lang As String = ""
        ' An empty table makes no request and adds nothing to the ID table.
        If tbl.Count = 0 Then
            Return glossary_id
        End If
        ' Entries become CSV lines joined by line feeds; for example, {猫,cat} and {犬,dog} give
        ' "猫,cat" LF "犬,dog". The order follows Hashtable enumeration.
        For Each tblItem As DictionaryEntry In tbl
            Dim tblValue As String() = tblItem.Value
            ' The language pair is taken only from the first entry; every key in one table carries
            ' the same pair, because ハッシュテーブル登録 routes rows by pair.
            If Not entries = "" Then
                entries += vbLf + tblValue(0) + "," + tblValue(1)
            Else
                Dim tblKey As String() = tblItem.Key
                source_lang = tblKey(0)
                target_lang = tblKey(1)
                entries = tblValue(0) + "," + tblValue(1)
            End If
        Next tblItem
        ' regRequest fills glossary_id through ByRef only on success.
        If regRequest(source_lang, target_lang, entries, glossary_id) = 0 Then
            ' An en target is stored as en-US, so a lookup by pair matches when the translation
            ' side names en-US; a ja,en glossary is recorded under {ja, en-US}.
            If target_lang.Equals("en") Then
                target_lang = "en-US"
            End If
            用語集ID管理HashTbl.Add(New String() {source_lang, target_lang}, glossary_id)
        Else
            Return glossary_id
        End If
        ' The ID is returned only after it has been recorded in the ID table.
        regGlossary = glossary_id
    End Function


    ''' <summary>
    ''' The property names are serialized unchanged, so they must match the snake_case field names
    ''' of the glossary-creation request body.
    ''' </summary>
    <DataContract()>
    Private Class RequestJson
        Public Sub New()
        End Sub
        <DataMember()>
        Public Property name As String
        <DataMember()>
        Public Property source_lang As String
        <DataMember()>
        Public Property target_lang As String
        <DataMember()>
        Public Property entries As String
        <DataMember()>
        Public Property entries_format As String
    End Class

    ''' <summary>
    ''' Only glossary_id and name are read from the response; other response fields are ignored by
    ''' the serializer.
    ''' </summary>
    <DataContract()>
    Private Class ResponseJson
        Public Sub New()
        End Sub
        <DataMember()>
        Public Property glossary_id As String
        <DataMember()>
        Public Property name As String
    End Class

    ''' <summary>
    ''' Posts a glossary-creation request as JSON and, on success, returns 0 with the server's
    ''' glossary ID in glossary_id. Any exception, including an error HTTP status, shows a message
    ''' and returns 1, leaving glossary_id unchanged.
    ''' </summary>
    Public Function regRequest(ByVal source_lang As String, ByVal target_lang As String, ByVal entries As String, ByRef glossary_id As String) As Integer
        Dim requestData As New RequestJson()
        ' The name is built from the language pair, for example MyGlossary_ja_en.
        requestData.name = "MyGlossary_" + source_lang + "_" + target_lang
        requestData.source_lang = source_lang
        requestData.target_lang = target_lang
        requestData.entries = entries
        requestData.entries_format = "csv"

        Dim json As New DataContractJsonSerializer(GetType(RequestJson))
        Dim DeepL_URL As String
        ' A configured DeepLServerUrl overrides both endpoints below and gets "/v2/glossaries"
        ' appended.
        If Settings.Instance.AuthKeyFl = DeepL_Auth_Key_Fl_FREE Then
            DeepL_URL = DeepL_Free_URL
        Else
            DeepL_URL = DeepL_Paid_URL
        End If
        If My.Settings.DeepLServerUrl <> "" Then DeepL_URL = My.Settings.DeepLServerUrl & "/v2/glossaries"
        Try
            Using ms As New MemoryStream()
                ' The serialized bytes are turned back into a UTF-8 string, because StringContent
                ' takes text.
                json.WriteObject(ms, requestData)

                Using client As New HttpClient()
                    client.DefaultRequestHeaders.Add("Authorization", "DeepL-Auth-Key " + DeepL_Auth_Key)
                    ' The content type must be application/json for the server to parse the body.
                    Using content As New StringContent(Encoding.UTF8.GetString(ms.ToArray()), Encoding.UTF8, "application/json")
                        ' --- POST --- '
                        Using task = client.PostAsync(DeepL_URL, content)
                            ' Wait blocks the caller until the POST ends, and any failure it
                            ' rethrows arrives wrapped in an AggregateException, so the message
                            ' shown may be the generic wrapper text.
                            task.Wait()
                            Using response As HttpResponseMessage = task.Result
                                ' --- Response --- '
                                ' An error status throws here and is reported below, so no empty ID is recorded.
                                response.EnsureSuccessStatusCode()
                                Using task2 = response.Content.ReadAsStringAsync()
                                    task2.Wait()
                                    ' The response text is turned back into UTF-8 bytes so
                                    ' DataContractJsonSerializer can read it from a stream.
                                    Using ms2 As New MemoryStream(Encoding.UTF8.GetBytes(task2.Result))
                                        Dim json2 As New DataContractJsonSerializer(GetType(ResponseJson))
                                        Dim responsedata As ResponseJson = DirectCast(json2.ReadObject(ms2), ResponseJson)
                                        Console.WriteLine([String].Format("glossary_id:{0},name:{1}", responsedata.glossary_id, responsedata.name))
                                        ' The ID is set only after parsing succeeds, so a bad
                                        ' response leaves the caller's variable untouched.
                                        glossary_id = responsedata.glossary_id
                                    End Using
                                End Using
                            End Using
                        End Using
                    End Using
                End Using
            End Using

        Catch ex As Exception
            ' 例外が発生した時の処理
            MsgBox("エラーが発生しました:（用語集登録API呼び出し）：" & ex.Message,, "用語集登録中の異常発生")
            ' The message box is the only error report; 用語集登録 ignores this return value.
            Return 1
        End Try


        Return 0 'OK
    End Function

    ''' <summary>
    ''' Deletes every recorded glossary on the server in enumeration order and stops at the first
    ''' failure with a message and 1. The ID table is not emptied here; ハッシュテーブル要素削除 does that.
    ''' </summary>
    Public Function 用語集削除() As Integer

        For Each tblItem As DictionaryEntry In 用語集ID管理HashTbl
            ' The value is the glossary ID string that regRequest stored.
            If Not DelRequest(tblItem.Value) = 0 Then
                MsgBox("エラーが発生しました:（用語集削除API呼び出し）：",, "用語集削除中の異常発生")
                Return 1
            End If
        Next tblItem

        用語集削除 = 0 'OK
    End Function

    ''' <summary>
    ''' Sends a DELETE for one glossary ID to the same endpoint selection as regRequest, for example
    ''' ".../v2/glossaries/" followed by the ID. Only a thrown exception gives 1; the response
    ''' status plays no part in the result.
    ''' </summary>
    Public Function DelRequest(ByVal glossary_id As String) As Integer
        Dim DeepL_URL As String
        If Settings.Instance.AuthKeyFl = DeepL_Auth_Key_Fl_FREE Then
            DeepL_URL = DeepL_Free_URL
        Else
            DeepL_URL = DeepL_Paid_URL
        End If
        If My.Settings.DeepLServerUrl <> "" Then DeepL_URL = My.Settings.DeepLServerUrl & "/v2/glossaries"
        Try
            ' An empty ID would target the collection URL itself.
            DeepL_URL = DeepL_URL + "/" + glossary_id
            Using client As New HttpClient()
                client.DefaultRequestHeaders.Add("Authorization", "DeepL-Auth-Key " + DeepL_Auth_Key)
                ' --- Delete --- '
                Using response As HttpResponseMessage = client.DeleteAsync(DeepL_URL).Result
                    ' --- DeleteAsync --- '
                    Dim responseText As String = response.Content.ReadAsStringAsync().Result
                End Using
            End Using
        Catch ex As Exception
            ' No message is shown here; 用語集削除 shows the message.
            Return 1
        End Try

        Return 0 'OK
    End Function

    ''' <summary>
    ''' Translates word in the direction given by lang, appending each translated chunk to Trans.
    ''' Trans must start empty, because text already in it is kept. It uses a glossary when the ID
    ''' table has one for the pair. It returns 0, 1 on any exception, or ERR_BREAK when breakLoop is
    ''' set between chunks. In both failure cases the chunks already translated remain in Trans.
    ''' </summary>
    Public Function 汎用翻訳(ByVal word As String, ByRef Trans As String, ByVal lang As Integer, ByVal Reading As Boolean) As Integer

        Dim objHTTP_TRANSE_LANG_FRTO As New HTTP_TRANSE_LANG_FRTO
        Dim objHTTP_TRANSE_STATEMENT_SEPARATOR As New HTTP_TRANSE_STATEMENT_SEPARATOR
        Dim statementSeparator As String
        ' The separator for lang is used only to cut long input into chunks.
        statementSeparator = objHTTP_TRANSE_STATEMENT_SEPARATOR.getValue(lang)

        Try
            Dim deeplkey As String
            ' A key saved in Settings takes priority over the module constant.
            If Not Settings.Instance.AuthKey = "" Then
                deeplkey = Settings.Instance.AuthKey
            Else
                deeplkey = DeepL_Auth_Key
            End If
            ' Each call retries up to 5 network failures with 10 seconds per attempt; a Nothing
            ' ServerUrl leaves the server choice to the library.
            Dim transOptions = New TranslatorOptions With {
                .MaximumNetworkRetries = 5,
                .PerRetryConnectionTimeout = TimeSpan.FromSeconds(10),
                .ServerUrl = If(My.Settings.DeepLServerUrl = "", Nothing, My.Settings.DeepLServerUrl)
            }

            Dim langPair(1) As String
            langPair(0) = objHTTP_TRANSE_LANG_FRTO.getValueFrom(lang)
            langPair(1) = objHTTP_TRANSE_LANG_FRTO.getValueTo(lang)
            Dim glossary_id As String = ""
            ' The ID table has array keys, so the glossary is found by comparing both codes of
            ' each key rather than by a direct lookup. The first match in enumeration order wins.
            For Each tblItem As String() In 用語集ID管理HashTbl.Keys
                If tblItem(0).Equals(langPair(0)) And tblItem(1).Equals(langPair(1)) Then
                    glossary_id = 用語集ID管理HashTbl.Item(tblItem)
                    Exit For
                End If
            Next tblItem
            ' 最大1600 * 8文字（1文字1バイト）以内に抑えるために分割する
            Dim splittedText As List(Of String) = SplitTextIntoSentences(word, statementSeparator)
            Using translator = New Translator(deeplkey, transOptions)
                For Each temp In splittedText

                    ' Every chunk is translated with the same glossary choice, made once before
                    ' the loop.
                    Dim translate As Task(Of TextResult)
                    If String.IsNullOrEmpty(glossary_id) Then
                        translate = translator.TranslateTextAsync(temp, objHTTP_TRANSE_LANG_FRTO.getValueFrom(lang), objHTTP_TRANSE_LANG_FRTO.getValueTo(lang))
                    Else
                        ' The GlossaryInfo is built locally around the stored ID, so the options
                        ' can point at that glossary without fetching its details.
                        Dim glossary As New GlossaryInfo(glossary_id, Nothing, True, Nothing, Nothing, DateTime.MinValue, 0)
                        Dim translateOption As New TextTranslateOptions(glossary)
                        translate = translator.TranslateTextAsync(temp, objHTTP_TRANSE_LANG_FRTO.getValueFrom(lang), objHTTP_TRANSE_LANG_FRTO.getValueTo(lang), translateOption)
                    End If
                    translate.Wait()
                    Dim result = translate.Result
                    ' Chunks are joined with nothing between them, so the separators kept by
                    ' SplitTextIntoSentences carry the sentence boundaries.
                    Trans = Trans & result.ToString()
                    translate.Dispose()

                    ' Waiting 0.1 seconds after each chunk spaces out requests and gives breakLoop
                    ' a chance to be set.
                    Pause(100) ' 0.1秒間の処理中断を行ってウェイトする
                    ' The check comes after a chunk is added, so a break keeps that chunk's text
                    ' in Trans.
                    If breakLoop Then
                        breakLoop = False
                        Return ERR_BREAK
                    End If
                Next
            End Using

            ' The Using block has disposed the translator before this returns.
            Return 0
        Catch ex As Exception
            '例外が発生した時の処理
            Return 1
        End Try

    End Function


    ''' <summary>
    ''' Translates word in a single request without chunking or break checks, and overwrites Trans.
    ''' It returns 0, or 1 on any exception. Like 汎用翻訳, it uses a glossary when one is registered
    ''' for the pair.
    ''' </summary>
    Public Function SndTRansUCommon(ByVal word As String, ByRef Trans As String, ByVal lang As Integer, ByVal Reading As Boolean) As Integer
        Dim objHTTP_TRANSE_LANG_FRTO As New HTTP_TRANSE_LANG_FRTO

        Try
            Dim deeplkey As String
            If Not Settings.Instance.AuthKey = "" Then
                deeplkey = Settings.Instance.AuthKey
            Else
                deeplkey = DeepL_Auth_Key
            End If

            Dim transOptions = New TranslatorOptions With {
                .MaximumNetworkRetries = 5,
                .PerRetryConnectionTimeout = TimeSpan.FromSeconds(10),
                .ServerUrl = If(My.Settings.DeepLServerUrl = "", Nothing, My.Settings.DeepLServerUrl)
            }
            Dim langPair(1) As String
            langPair(0) = objHTTP_TRANSE_LANG_FRTO.getValueFrom(lang)
            langPair(1) = objHTTP_TRANSE_LANG_FRTO.getValueTo(lang)
            Dim glossary_id As String = ""
            For Each tblItem As String() In 用語集ID管理HashTbl.Keys
                If tblItem(0).Equals(langPair(0)) And tblItem(1).Equals(langPair(1)) Then
                    glossary_id = 用語集ID管理HashTbl.Item(tblItem)
                    Exit For
                End If
            Next tblItem

            Dim translate As Task(Of TextResult)
            ' The translator is disposed only on the success path below.
            Dim translator As New Translator(deeplkey, transOptions)
            If String.IsNullOrEmpty(glossary_id) Then
                translate = translator.TranslateTextAsync(word, objHTTP_TRANSE_LANG_FRTO.getValueFrom(lang), objHTTP_TRANSE_LANG_FRTO.getValueTo(lang))
            Else
                Dim glossary As New GlossaryInfo(glossary_id, Nothing, True, Nothing, Nothing, DateTime.MinValue, 0)
                Dim translateOption As New TextTranslateOptions(glossary)
                translate = translator.TranslateTextAsync(word, objHTTP_TRANSE_LANG_FRTO.getValueFrom(lang), objHTTP_TRANSE_LANG_FRTO.getValueTo(lang), translateOption)
            End If
            translate.Wait()
            Dim result = translate.Result

            ' Unlike 汎用翻訳, this replaces whatever the caller passed in Trans.
            Trans = result.ToString()
            translator.Dispose()
            translate.Dispose()

            ' Under Option Compare Text this comparison ignores case, so "Hello" translated to
            ' "hello" is treated as unchanged and becomes "?". An empty result also becomes "?".
            If Trans = word Or Trans = "" Then Trans = "?"

            Return 0
        Catch ex As Exception
            '例外が発生した時の処理
            Return 1
        End Try
    End Function

    ''' <summary>
    ''' sending SoundSpeak
    ''' </summary>
    ''' <param name="str">text</param>
    ''' <returns>ret</returns>
    Public Function SoundSpeakNew(ByVal str As String, lang As String) As Integer
        ' Returns 0 after speaking, or 2 if creating, routing or speaking throws.
        Dim ret As Integer

        ret = 0

        Try
            ' The default installed voice is used; Speak blocks until the whole text has been
            ' spoken.
            Dim synthe As New SpeechSynthesizer()

            synthe.SetOutputToDefaultAudioDevice()

            '発声(再生)
            synthe.Speak(str)
            synthe.Dispose()
        Catch ex As Exception
            ret = 2
        End Try
        Return ret
    End Function
    ''' <summary>
    ''' Returns a text shorter than 12800 characters as a single chunk. Otherwise it splits at the
    ''' separator and regroups the pieces into chunks of at most about 2560 characters. Each piece
    ''' is followed by the separator again, so joining the chunks restores the sentence endings.
    ''' </summary>
    Public Function SplitTextIntoSentences(text As String, endOfStatementChar As String) As List(Of String)
        Dim sentences As New List(Of String)

        ' A text of exactly 12800 characters is also split.
        If text.Length < MAX_LENGTH_ONE_SENTENCE Then
            sentences.Add(text)
            Return sentences
        End If

        Dim currentSentence As String = ""

        ' A single piece longer than 2560 characters is not cut further, so one chunk can exceed
        ' the target size.
        For Each word As String In text.Split(endOfStatementChar)
            ' For example, with "." as separator and pieces of 100 characters, each piece adds
            ' 102, so 25 pieces make 2550 and the 26th, at 2652, starts a new chunk. If the very
            ' first piece is already too long, an empty chunk is added first.
            If currentSentence.Length + " ".Length + word.Length + endOfStatementChar.Length > MAX_LENGTH_ONE_SENTENCE / 5 Then
                sentences.Add(currentSentence)
                currentSentence = word + endOfStatementChar
            Else
                currentSentence += " "
                currentSentence += word
                currentSentence += endOfStatementChar
            End If
        Next

        ' The last partly filled chunk is added here, so the returned list is never empty.
        sentences.Add(currentSentence)

        Return sentences
    End Function
    ''' <summary>
    ''' Blocks the calling thread in 10 ms sleeps, so the wait can overrun by up to about 10 ms.
    ''' </summary>
    Public Sub Pause(ByVal pauseMilliseconds As Single)

        ' Now is wall-clock time, so a clock change during the wait lengthens or shortens it.
        Dim dtStartTime As DateTime = Now
        Dim dtEndTime As DateTime = dtStartTime.AddMilliseconds(pauseMilliseconds)

        ' The loop body runs at least once, so even Pause(0) sleeps for about 10 ms.
        Do
            System.Threading.Thread.Sleep(10)
            dtStartTime = Now
        Loop While dtStartTime.CompareTo(dtEndTime) < 0

    End Sub


End Module
End Namespace
