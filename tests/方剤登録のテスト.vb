''' <summary>
''' Checks the prescription registration form's herb picker. A search by kana or kanji fills the
''' candidate list, and each pick is added to the composition text. Transfer writes that text to the
''' field of the current tab, while cancel clears the picker and changes nothing in the registration
''' form.
''' </summary>
Public Class 方剤登録のテスト

    <Fact>
    Sub 生薬を探して選んだ名前を登録と変更の欄に書く()
        表紙().ToolStripMenuItem方剤登録_修正.PerformClick()
        Dim 登録 = clone方剤登録_修正
        登録.Button構成生薬の選択.PerformClick()
        Dim 選択 = clone方剤構成の生薬選択
        選択.TextBox生薬ひらがな検索.Text = "かん"
        Assert.Equal({"甘草"}, 選択.ListBox候補生薬.Items.Cast(Of String))
        選択.ListBox候補生薬.SelectedIndex = 0
        選択.ListBox候補生薬.SelectedIndex = -1
        選択.TextBox生薬漢字検索.Text = "当帰"
        Assert.Equal({"当帰", "当帰・頭尾"}, 選択.ListBox候補生薬.Items.Cast(Of String))
        選択.ListBox候補生薬.SelectedIndex = 1
        Assert.Equal("甘草　当帰", 選択.TextBox構成生薬.Text)
        選択.Button編集結果を転記して画面を閉じる.PerformClick()
        Assert.Equal("甘草　当帰", 登録.TextBox処方構成内容in登録.Text)
        ' Transfer closes the picker and clears the shared reference.
        Assert.Null(clone方剤構成の生薬選択)

        登録.TabControl方剤の登録修正.SelectedIndex = 1
        登録.Button構成生薬の選択.PerformClick()
        選択 = clone方剤構成の生薬選択
        選択.TextBox生薬漢字検索.Text = "桂"
        選択.ListBox候補生薬.SelectedIndex = 0
        選択.Button編集結果を転記して画面を閉じる.PerformClick()
        ' With tab 1 selected, the result goes to the change field instead of the register field.
        Assert.Equal("桂皮", 登録.TextBox変更処方構成.Text)

        登録.Button構成生薬の選択.PerformClick()
        選択 = clone方剤構成の生薬選択
        選択.TextBox生薬漢字検索.Text = "桂"
        選択.ListBox候補生薬.SelectedIndex = 0
        選択.Buttonキャンセル.PerformClick()
        ' After cancel the shared reference is still usable, with its fields emptied.
        Assert.Equal("", 選択.TextBox構成生薬.Text)
        Assert.Equal("", 選択.TextBox生薬漢字検索.Text)
        Assert.Empty(選択.ListBox候補生薬.Items)
        Assert.Equal("桂皮", 登録.TextBox変更処方構成.Text)
        画面を閉じる()
    End Sub

End Class
