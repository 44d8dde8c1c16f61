''' <summary>
''' Checks the form that picks a herb by name. A kana or kanji search fills the candidate grid.
''' Clicking a candidate opens the dose dialog and adds the herb with the chosen amount to the main
''' window. Choosing a herb that is already present only brings up a message box.
''' </summary>
Public Class 生薬の名前で選択のテスト

    <Fact>
    Sub ひらがなで探して選ぶと処方に入り重複は断られる()
        Dim 主 = 表紙()
        主.ToolStripMenuItem生薬の名前で選択.PerformClick()
        Dim 選択 = clone生薬の名前で薬を選択
        選択.TextBox生薬ひらがな検索.Text = "か"
        Assert.Equal(1, 選択.DataGridView候補生薬.RowCount)
        選択.TextBox生薬ひらがな検索.Text = "かん"
        Assert.Equal({"甘草"}, 列の値(選択.DataGridView候補生薬, 0))

        Dim 開いた As New List(Of String)
        ' The same handler serves both clicks and records which dialog types opened.
        Dim 操作 = Sub(画面 As Form)
                     開いた.Add(画面.GetType().Name)
                     量を選ぶ(2)(画面)
                 End Sub
        モーダル画面を操作(操作, Sub() セルをクリック(選択.DataGridView候補生薬, 0))
        Assert.Equal({"甘草"}, 列の値(主.DataGridView薬価収載薬品, 0))
        Assert.Equal({"2g"}, 列の値(主.DataGridView薬価収載薬品, 1))

        モーダル画面を操作(操作, Sub() セルをクリック(選択.DataGridView候補生薬, 0))
        ' One data row remains, so the second choice of 甘草 was refused.
        Assert.Equal(1, 主.DataGridView薬価収載薬品.RowCount - 1)
        ' The first click opened the dose dialog, and the second opened only a message box.
        Assert.Equal({"Form投与量選択", "MessageBoxForm"}, 開いた)
        画面を閉じる()
        ' Closing the windows clears the shared reference.
        Assert.Null(clone生薬の名前で薬を選択)
    End Sub

    <Fact>
    Sub 漢字で探して選ぶと処方に入る()
        Dim 主 = 表紙()
        主.ToolStripMenuItem生薬の名前で選択.PerformClick()
        Dim 選択 = clone生薬の名前で薬を選択
        選択.TextBox生薬漢字検索.Text = "当帰"
        Assert.Equal({"当帰", "当帰・頭尾"}, 列の値(選択.DataGridView候補生薬, 0))

        モーダル画面を操作(量を選ぶ(0), Sub() セルをクリック(選択.DataGridView候補生薬, 1))
        ' The candidate 当帰・頭尾 is entered as 当帰（頭尾） in the 未収載 grid, with 当帰 in column 7.
        Assert.Equal({"当帰（頭尾）"}, 列の値(主.DataGridView薬価未収載薬品, 0))
        Assert.Equal({"3g"}, 列の値(主.DataGridView薬価未収載薬品, 1))
        Assert.Equal({"2"}, 列の値(主.DataGridView薬価未収載薬品, 6))
        Assert.Equal({"当帰"}, 列の値(主.DataGridView薬価未収載薬品, 7))
        画面を閉じる()
    End Sub

End Class
