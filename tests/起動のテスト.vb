''' <summary>
''' Clicks the cover form's menu items in turn and checks that each target form is visible or open.
''' The unlisted grid has eight columns. Both aggregation items open separate instances, told apart
''' by title. After 画面を閉じる, two of the form references read Nothing.
''' </summary>
Public Class 起動のテスト

    <Fact>
    Sub 表紙のメニューが各画面を開く()
        Dim 主 = 表紙()
        Assert.Same(主, clone表紙_漢方処方加減)
        Assert.Equal({"薬剤名", "量", "寒熱", "味", "効能", "帰経", "ID", "生薬名"},
                     主.DataGridView薬価未収載薬品.Columns.Cast(Of DataGridViewColumn).Select(Function(列) 列.HeaderText))

        主.ToolStripMenuItem基本処方選択.PerformClick()
        Assert.True(clone基本処方選択.Visible)
        ' Counts only buttons whose caption is a single character; 79 are expected.
        Assert.Equal(79, clone基本処方選択.Controls.OfType(Of Button).Count(Function(ボタン) ボタン.Text.Length = 1))
        主.ToolStripMenuItem生薬の名前で選択.PerformClick()
        Assert.True(clone生薬の名前で薬を選択.Visible)
        主.ToolStripMenuItem症状で選択.PerformClick()
        Assert.True(clone症状で構成生薬を選択.Visible)
        主.ToolStripMenuItem類似処方リスト.PerformClick()
        Assert.Single(開いた画面(Of Form類似処方リスト))
        主.ToolStripMenuItem処方箋印刷の設定.PerformClick()
        Assert.True(clone処方箋印刷の設定.Visible)
        主.ToolStripMenuItem薬効名称の集約.PerformClick()
        主.ToolStripMenuItem症状名称の集約.PerformClick()
        Assert.Equal({"薬効名称の集約", "症状名称の集約"}, 開いた画面(Of Form薬効症状の集約リスト).Select(Function(画面) 画面.Text))
        主.ToolStripMenuItem方剤登録_修正.PerformClick()
        Assert.True(clone方剤登録_修正.Visible)

        画面を閉じる()
        Assert.Null(clone基本処方選択)
        Assert.Null(clone症状で構成生薬を選択)
    End Sub

End Class
