''' <summary>
''' Opens both aggregation lists from the menu, finds each by its window title, and compares their
''' first columns and the efficacy list's second column.
''' </summary>
Public Class 集約リストのテスト

    <Fact>
    Sub 集約される言葉のある名称だけを並べる()
        Dim 主 = 表紙()
        主.ToolStripMenuItem薬効名称の集約.PerformClick()
        主.ToolStripMenuItem症状名称の集約.PerformClick()
        Dim 薬効 = 開いた画面(Of Form薬効症状の集約リスト).Single(Function(画面) 画面.Text = "薬効名称の集約")
        Dim 症状 = 開いた画面(Of Form薬効症状の集約リスト).Single(Function(画面) 画面.Text = "症状名称の集約")
        Assert.Equal({"補気", "活血", "利水"}, 列の値(薬効.DataGridView薬効症状の集約リスト, 0))
        ' Terms within a cell are joined by a full-width space.
        Assert.Equal({"益気　健脾", "行血　化瘀", "滲湿　利尿"}, 列の値(薬効.DataGridView薬効症状の集約リスト, 1))
        Assert.Equal({"発熱", "自汗", "便秘", "下痢", "不眠"}, 列の値(症状.DataGridView薬効症状の集約リスト, 0))
        画面を閉じる()
    End Sub

End Class
