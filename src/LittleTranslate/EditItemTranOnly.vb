' Translates the subject and body shown on a Form8 on a worker thread and writes the results back
' into the form's text boxes. main starts a thread running 非同期処理, which translates the subject
' with SndTRansSbj and then, only if that returned 0, the body with SndTRans. If both succeed and
' CB翻訳検証 is checked, it translates the results back into the reverse language and places them in
' the form's boxes. One return code i is passed from step to step: any nonzero value skips the
' later steps and chooses the final message box. Each shared SetText helper moves its control
' write onto the UI thread through Invoke.
Option Compare Text
Imports System.Windows.Forms
Namespace LittleTranslate
Public Class EditItemTranOnly
    Friend objItem As Microsoft.Office.Interop.Outlook._MailItem
    Friend form As Form8
    Friend lang As Integer
    ''' <summary>
    ''' Translation runs only when this is not 1. When it is 1, i keeps its default of 0 and the
    ''' success notice is still shown.
    ''' </summary>
    Friend wayOfTranslate As Integer
    Friend reading As Boolean
    Friend 翻訳前引用符号変換後文字列 As String
    Friend selectedText As String

    Public Sub main()
        ' The work runs off the UI thread, so every write to a control goes through a SetText
        ' helper rather than touching the form directly.
        Dim thread As New System.Threading.Thread(AddressOf Me.非同期処理)
        thread.Start()
    End Sub

    '処理を実行する関数。
    Public Sub 非同期処理()
        Try
            Dim i As Integer
            If Me.wayOfTranslate <> 1 Then
                ' The subject is translated first. A nonzero result here leaves the body
                ' untranslated and goes straight to the notice.
                i = SndTRansSbj(Me.form.txOrgnSubj.Text, Me.form, Me.lang, Me.reading)
                If i = 0 Then
                    i = SndTRans(Me.form.txOrgn.Text, Me.form, Me.lang, Me.reading)
                    ' The back-translation check runs only after both forward steps return 0.
                    ' Reading is passed as False below, so the reverse translation is never
                    ' spoken.
                    If i = 0 And form.CB翻訳検証.Checked Then
                        ' backLang is the reverse direction of lang, so the translated text in
                        ' txSubject and txBody is turned back toward the source language.
                        Dim backLang As Integer = Module1.逆方向翻訳言語ToFrom検索(Me.lang)
                        Dim text As String = ""
                        Dim text2 As String = ""
                        If Me.form.txSubject.Text <> "" Then
                            i = 汎用翻訳(Me.form.txSubject.Text, text, backLang, False)
                        Else
                            ' An empty translated subject is skipped and counted as success, so
                            ' the body can still be back-translated.
                            i = 0
                        End If
                        If i = 0 Then
                            If Me.form.txBody.Text <> "" Then
                                i = 汎用翻訳(Me.form.txBody.Text, text2, backLang, False)
                            Else
                                i = 0
                            End If
                            If i = 0 Then
                                ' With RB原文 checked, the back-translations go only into the hidden
                                ' boxes. Otherwise the hidden boxes receive the original text, and
                                ' the visible original boxes are overwritten with the
                                ' back-translations.
                                If Me.form.RB原文.Checked Then
                                    SetTextTB件名非表示(text, form)
                                    SetTextTB本文非表示(text2, form)
                                Else
                                    SetTextTB件名非表示(Me.form.txOrgnSubj.Text, form)
                                    SetTextTB本文非表示(Me.form.txOrgn.Text, form)
                                    SetTextTxOrgnSubj(text, form)
                                    SetTextTxOrgn(text2, form)
                                End If
                            End If
                        End If

                    End If
                End If
            End If

            ' The last code decides the notice: 0 means finished, ERR_BREAK means stopped, and any
            ' other value is reported as a communication-type failure.
            If i = 0 Then
                MsgBox("翻訳が終了しました。", , "通知")
            ElseIf i = ERR_BREAK Then
                MsgBox("翻訳を中止しました。", , "通知")
            Else
                MsgBox("通信エラーなどにより翻訳が終了しました。", , "通知")
            End If
        Catch ex As Exception
            ' Any exception from the translation steps or the UI calls is caught here and shown
            ' with its message, so it does not escape the worker thread.
            MsgBox("翻訳エラー" & vbCrLf & "[詳細]" & vbCrLf & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Copies the mail item's subject into txOrgnSubj before translating it, so the form shows the
    ''' source next to the result.
    ''' </summary>
    Private Shared Function SetSubject(objItem As Microsoft.Office.Interop.Outlook._MailItem, form As Form8, Lang As Integer, Reading As Boolean) As Integer
        SetTextTxOrgnSubj(objItem.Subject, form)

        Return SndTRansSbj(objItem.Subject, form, Lang, Reading)
    End Function
    Private Shared Function SndTRansIf(objItem As Microsoft.Office.Interop.Outlook._MailItem, form As Form8, Lang As Integer, Reading As Boolean) As Integer
        SetTextTxOrgn(objItem.Body, form)

        Return SndTRans(objItem.Body, form, Lang, Reading)
    End Function

    ''' <summary>
    ''' Translates body text with 汎用翻訳 and appends the result to txBody. An empty input returns 0
    ''' without calling the translator.
    ''' </summary>
    Private Shared Function SndTRans(ByVal str As String, ByVal form As Form8, ByVal Lang As Integer, ByVal Reading As Boolean) As Integer
        Dim returnCode As Integer
        Dim text As String
        Dim objHTTP_TRANSE_LANG_FRTO As New HTTP_TRANSE_LANG_FRTO
        If str = "" Then
            returnCode = 0
        Else
            text = ""
            Dim i As Integer = 汎用翻訳(str, text, Lang, Reading)
            If i = 0 Then
                SetTextTxBody(text, form)
                ' Speech uses the target-language value that getValueTo returns for Lang.
                If Reading Then Module1.SoundSpeakNew(text, objHTTP_TRANSE_LANG_FRTO.getValueTo(Lang))
            End If
            If i = ERR_BREAK And text.Length > 0 Then '読み上げ系統のエラーの場合でも翻訳が完了していればテキストボックスはアップデートする。
                SetTextTxBody(text, form)
            End If
            returnCode = i
        End If
        Return returnCode
    End Function

    ''' <summary>
    ''' Has the same shape as SndTRans, but calls Module1.SndTRansUCommon, replaces txSubject
    ''' instead of appending to it, and keeps no partial text on ERR_BREAK.
    ''' </summary>
    Private Shared Function SndTRansSbj(ByVal str As String, ByVal form As Form8, ByVal Lang As Integer, ByVal Reading As Boolean) As Integer
        Dim returnCode As Integer
        Dim text As String
        Dim objHTTP_TRANSE_LANG_FRTO As New HTTP_TRANSE_LANG_FRTO
        If str = "" Then
            returnCode = 0
        Else
            text = ""
            Dim i As Integer = Module1.SndTRansUCommon(str, text, Lang, Reading)
            If i = 0 Then
                SetTextTxSubject(text, form)
                If Reading Then Module1.SoundSpeakNew(text, objHTTP_TRANSE_LANG_FRTO.getValueTo(Lang))
            End If
            returnCode = i
        End If
        Return returnCode
    End Function

    Public Delegate Sub SetTextCallback(ByVal text As String, ByVal form As Form8)
    ''' <summary>
    ''' Each setter tests InvokeRequired on its own control. On the worker thread it re-invokes
    ''' itself on the UI thread with the same arguments, so the assignment in the Else branch runs
    ''' only on the UI thread.
    ''' </summary>
    Private Shared Sub SetTextTxOrgn(ByVal text As String, ByVal form As Form8)
        If form.txOrgn.InvokeRequired = True Then
            Dim d As New SetTextCallback(AddressOf SetTextTxOrgn)
            form.Invoke(d, New Object() {text, form})
        Else
            form.txOrgn.Text = text
        End If
    End Sub
    Private Shared Sub SetTextTxBody(ByVal text As String, ByVal form As Form8)
        If form.txBody.InvokeRequired = True Then
            Dim d As New SetTextCallback(AddressOf SetTextTxBody)
            form.Invoke(d, New Object() {text, form})
        Else
            ' Unlike the other setters, this one appends. Two calls with "A" and then "B" leave
            ' "AB" in txBody.
            form.txBody.Text &= text
        End If
    End Sub

    Private Shared Sub SetTextTxOrgnSubj(ByVal text As String, ByVal form As Form8)
        If form.txOrgnSubj.InvokeRequired = True Then
            Dim d As New SetTextCallback(AddressOf SetTextTxOrgnSubj)
            form.Invoke(d, New Object() {text, form})
        Else
            form.txOrgnSubj.Text = text
        End If
    End Sub

    Private Shared Sub SetTextTxSubject(ByVal text As String, ByVal form As Form8)
        If form.txSubject.InvokeRequired = True Then
            Dim d As New SetTextCallback(AddressOf SetTextTxSubject)
            form.Invoke(d, New Object() {text, form})
        Else
            form.txSubject.Text = text
        End If
    End Sub

    Private Shared Sub SetTextTB件名非表示(ByVal text As String, ByVal form As Form8)
        If form.TB件名非表示.InvokeRequired = True Then
            Dim d As New SetTextCallback(AddressOf SetTextTB件名非表示)
            form.Invoke(d, New Object() {text, form})
        Else
            form.TB件名非表示.Text = text
        End If
    End Sub

    Private Shared Sub SetTextTB本文非表示(ByVal text As String, ByVal form As Form8)
        If form.TB本文非表示.InvokeRequired = True Then
            Dim d As New SetTextCallback(AddressOf SetTextTB本文非表示)
            form.Invoke(d, New Object() {text, form})
        Else
            form.TB本文非表示.Text = text
        End If
    End Sub
End Class
End Namespace
