''' <summary>
''' Checks selection by symptom: the form opens with three preset categories, and choosing the third
''' symptom lists herbs ordered 保, 保, 自, 稀. Clicking the 牛黄 row opens the dose dialog with its rare
''' mark, and picking the first powder amount adds one unlisted-drug row. A second click brings only
''' a message box.
''' </summary>
Public Class 症状で選択のテスト

    <Fact>
    Sub 症状を選ぶと保自稀の順に生薬が並び選ぶと処方に入る()
        Dim 主 = 表紙()
        主.ToolStripMenuItem症状で選択.PerformClick()
        Dim 症状 = clone症状で構成生薬を選択
        Assert.Equal({"全身症状", "消化器症状", "精神神経症状"}, {症状.ComboBox1.Text, 症状.ComboBox2.Text, 症状.ComboBox3.Text})
        Assert.Equal({"不眠", "動悸", "煩躁"}, 症状.ComboBox3.Items.Cast(Of String))
        Assert.False(症状.ComboBox4.Visible)

        症状.ComboBox3.SelectedIndex = 2
        Assert.Equal({"石膏", "大黄", "黄連", "牛黄"}, 列の値(症状.DataGridView検索結果のリスト, 0))
        Assert.Equal({"保", "保", "自", "稀"}, 列の値(症状.DataGridView検索結果のリスト, 1))

        ' Read inside the callback while the dialog is still open and kept here, so the assertion
        ' can run after the click returns.
        Dim 稀少マーク As Boolean
        モーダル画面を操作(Sub(画面)
                        稀少マーク = CType(画面, Form投与量選択).Label稀少マーク.Visible
                        量を選ぶ(0, True)(画面)
                    End Sub, Sub() セルをクリック(症状.DataGridView検索結果のリスト, 3))
        Assert.True(稀少マーク)
        Assert.Equal({"牛黄"}, 列の値(主.DataGridView薬価未収載薬品, 0))
        Assert.Equal({"0.005g研末"}, 列の値(主.DataGridView薬価未収載薬品, 1))

        Dim 開いた As New List(Of String)
        モーダル画面を操作(Sub(画面)
                        開いた.Add(画面.GetType().Name)
                        画面.Close()
                    End Sub, Sub() セルをクリック(症状.DataGridView検索結果のリスト, 3))
        ' The repeated click on 牛黄 shows only a message box, with no dose dialog, and the unlisted
        ' grid still holds one entry.
        Assert.Equal({"MessageBoxForm"}, 開いた)
        Assert.Equal(1, 主.DataGridView薬価未収載薬品.RowCount - 1)
        画面を閉じる()
    End Sub

End Class
