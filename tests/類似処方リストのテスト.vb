''' <summary>
''' Puts five herbs in the listed-drug grid and opens the similar-prescription list. It checks the
''' herb count, the default radio button, the listed formulas and every cell of the 麻黄湯 row.
''' Switching to RadioButton5 leaves four formulas, without 麻黄湯.
''' </summary>
Public Class 類似処方リストのテスト

    <Fact>
    Sub 選んだ数以上の生薬が一致する方剤を一致と不足の生薬とともに示す()
        Dim 主 = 表紙()
        For Each 生薬 In {"桂皮", "芍薬", "大棗", "生姜", "甘草"}
            主.DataGridView薬価収載薬品.Rows.Add(生薬, "3g", "", "", "", "", "", 生薬)
        Next
        主.ToolStripMenuItem類似処方リスト.PerformClick()
        Dim 類似 = 開いた画面(Of Form類似処方リスト).Single()
        Assert.Equal("5", 類似.Label現処方の生薬数.Text)
        Assert.True(類似.RadioButton3.Checked)
        Assert.Equal({"葛根湯", "桂枝加芍薬湯", "桂枝湯", "当帰建中湯", "麻黄湯"}, 列の値(類似.DataGridView類似処方, 0))
        Dim 麻黄湯 = 類似.DataGridView類似処方.Rows(4).Cells.Cast(Of DataGridViewCell).Select(Function(セル) CStr(セル.Value))
        ' After the name, source, mark and efficacy come the shared herbs, those only in 麻黄湯, and
        ' those only in the current prescription. Spacing and trailing spaces must match exactly.
        Assert.Equal({"麻黄湯", "傷寒論", "○", "発汗解表、宣肺平喘", "桂皮 甘草 ", "麻黄　杏仁　", "芍薬 大棗 生姜 "}, 麻黄湯)

        類似.RadioButton5.Checked = True
        Assert.Equal({"葛根湯", "桂枝加芍薬湯", "桂枝湯", "当帰建中湯"}, 列の値(類似.DataGridView類似処方, 0))
        画面を閉じる()
    End Sub

End Class
