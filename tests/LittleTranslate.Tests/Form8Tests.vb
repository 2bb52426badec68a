Public Class Form8Tests
    Public Sub New()
        Ui.Reset()
        Ui.UseDeepLServer()
    End Sub

    <Fact>
    Public Sub TranslateFillsSubjectAndBody()
        Using form = Ui.ShowForm8()
            form.cbLang.SelectedIndex = INDX_LANG_JP_TO_EN
            form.txOrgnSubj.Text = "日本"
            form.txOrgn.Text = "本文です。"
            form.翻訳ToolStripMenuItem.PerformClick()
            Assert.Equal("翻訳が終了しました。", Ui.NextMessage())
            Assert.Equal("[EN-US] 日本", form.txSubject.Text)
            Assert.Equal("[EN-US] 本文です。", form.txBody.Text)
        End Using
    End Sub
End Class
