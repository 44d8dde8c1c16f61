''' <summary>
''' Checks the basic-prescription form. Kana buttons build a search string that narrows the
''' candidate list, and cancel clears it. Clicking a row shows the prescription's details. The
''' transfer buttons copy the chosen prescription's herbs into the main window's grids. Duplicates
''' are refused, and unmatched words are kept in a separate box.
''' </summary>
Public Class 基本処方選択のテスト

    Private Shared Function 開く() As Form基本処方選択
        表紙().ToolStripMenuItem基本処方選択.PerformClick()
        Return clone基本処方選択
    End Function

    ''' <summary>
    ''' Single throws unless exactly one button carries each character, so every kana pressed must
    ''' appear on exactly one button.
    ''' </summary>
    Private Shared Sub かなを押す(基本 As Form基本処方選択, かな As String)
        For Each 文字 In かな
            基本.Controls.OfType(Of Button).Single(Function(ボタン) ボタン.Text = 文字).PerformClick()
        Next
    End Sub

    ''' <summary>
    ''' Clearing first makes each choice start from an empty search, then row 0 is clicked.
    ''' </summary>
    Private Shared Sub 方剤を選ぶ(基本 As Form基本処方選択, かな As String)
        基本.Button検索文字キャンセル.PerformClick()
        かなを押す(基本, かな)
        セルをクリック(基本.DataGridView方剤候補リスト, 0)
    End Sub

    <Fact>
    Sub かなで絞り込み取消しで空になり行のクリックで方剤を示す()
        Dim 基本 = 開く()
        かなを押す(基本, "け")
        ' Column 4 holds the reading, and both readings start with "け".
        Assert.Equal({"けいしとう", "けいしかしゃくやくとう"}, 列の値(基本.DataGridView方剤候補リスト, 4))
        かなを押す(基本, "いしか")
        ' Presses accumulate: "け" then "いしか" gives "けいしか".
        Assert.Equal("けいしか", 基本.Label入力された検索文字.Text)
        Assert.Equal({"けいしかしゃくやくとう"}, 列の値(基本.DataGridView方剤候補リスト, 4))

        基本.Button検索文字キャンセル.PerformClick()
        Assert.Equal("", 基本.Label入力された検索文字.Text)
        ' After cancel the list is empty rather than showing every prescription.
        Assert.Empty(列の値(基本.DataGridView方剤候補リスト, 0))

        Assert.False(基本.Frame選択方剤.Visible)
        方剤を選ぶ(基本, "ま")
        Assert.True(基本.Frame選択方剤.Visible)
        ' The caption joins the name, the extract number and the source book in angle brackets.
        Assert.Equal("麻黄湯 ｴｷｽNo(0027) <傷寒論>", 基本.Frame選択方剤.Text)
        Assert.Equal("麻黄　杏仁　桂皮　甘草", 基本.Text選択方剤構成内容.Text)
        Assert.Equal("発汗解表、宣肺平喘", 基本.Text選択方剤効能.Text)
        画面を閉じる()
    End Sub

    <Fact>
    Sub 出展はエキスNoを名前に足し書名で切る()
        Dim 基本 = 開く()
        かなを押す(基本, "けいしと")
        ' Column 0 appends the extract number when there is one (白虎加人参湯 has none), and column 1
        ' holds only the book title.
        Assert.Equal({"桂枝湯 ｴｷｽNo(0045)"}, 列の値(基本.DataGridView方剤候補リスト, 0))
        Assert.Equal({"傷寒論"}, 列の値(基本.DataGridView方剤候補リスト, 1))
        基本.Button検索文字キャンセル.PerformClick()
        かなを押す(基本, "び")
        Assert.Equal({"白虎加人参湯"}, 列の値(基本.DataGridView方剤候補リスト, 0))
        Assert.Equal({"傷寒論"}, 列の値(基本.DataGridView方剤候補リスト, 1))
        基本.Button検索文字キャンセル.PerformClick()
        かなを押す(基本, "だ")
        Assert.Equal({"大黄甘草湯"}, 列の値(基本.DataGridView方剤候補リスト, 0))
        Assert.Equal({"金匱要略"}, 列の値(基本.DataGridView方剤候補リスト, 1))
        画面を閉じる()
    End Sub

    <Fact>
    Sub 名前のみの転記は各生薬を表に入れ無い言葉は未分析に残し重複は入れない()
        Dim 主 = 表紙()
        Dim 基本 = 開く()
        方剤を選ぶ(基本, "とうきけ")
        基本.Command名前のみ処方に転記.PerformClick()
        ' Listed herbs go into the 収載 grid with only "g" as amount, while 当帰（頭尾） goes into the 未収載
        ' grid with 当帰 in column 7.
        Assert.Equal({"当帰", "桂皮", "芍薬", "大棗", "生姜", "甘草"}, 列の値(主.DataGridView薬価収載薬品, 0))
        Assert.All(列の値(主.DataGridView薬価収載薬品, 1), Sub(量) Assert.Equal("g", 量))
        Assert.Equal({"当帰（頭尾）"}, 列の値(主.DataGridView薬価未収載薬品, 0))
        Assert.Equal({"当帰"}, 列の値(主.DataGridView薬価未収載薬品, 7))
        Assert.Equal("", 主.TextBox未分析の構成生薬.Text)

        方剤を選ぶ(基本, "さ")
        基本.Command名前のみ処方に転記.PerformClick()
        ' A second transfer appends rows instead of replacing them, and 黄芩, matched to no herb, is
        ' left in the box followed by a full-width space.
        Assert.Equal("大黄", 列の値(主.DataGridView薬価収載薬品, 0).Last())
        Assert.Equal("黄連", 列の値(主.DataGridView薬価未収載薬品, 0).Last())
        Assert.Equal("黄芩　", 主.TextBox未分析の構成生薬.Text)

        方剤を選ぶ(基本, "ま")
        Dim 開いた As New List(Of String)
        モーダル画面を操作(Sub(画面)
                        開いた.Add(画面.GetType().Name)
                        画面.Close()
                    End Sub, Sub() 基本.Command名前のみ処方に転記.PerformClick())
        ' 麻黄湯 contains 桂皮 and 甘草, which are already present. Two message boxes appear, and the
        ' grid gains only 麻黄 and 杏仁.
        Assert.Equal({"MessageBoxForm", "MessageBoxForm"}, 開いた)
        Assert.Equal({"当帰", "桂皮", "芍薬", "大棗", "生姜", "甘草", "大黄", "麻黄", "杏仁"}, 列の値(主.DataGridView薬価収載薬品, 0))
        画面を閉じる()
    End Sub

    <Fact>
    Sub 量を決めながらの転記は選んだ量を入れる()
        Dim 主 = 表紙()
        Dim 基本 = 開く()
        方剤を選ぶ(基本, "だ")
        ' 回数 numbers the dose dialogs, so the second argument is True only for the second herb,
        ' which ends up with a 研末 amount.
        Dim 回数 As Integer = 0
        モーダル画面を操作(Sub(画面)
                        回数 += 1
                        量を選ぶ(1, 回数 = 2)(画面)
                    End Sub, Sub() 基本.Command処方の内容の量を決めながら転記.PerformClick())
        Assert.Equal({"大黄", "甘草"}, 列の値(主.DataGridView薬価収載薬品, 0))
        Assert.Equal({"1g", "0.4g研末"}, 列の値(主.DataGridView薬価収載薬品, 1))

        方剤を選ぶ(基本, "さ")
        モーダル画面を操作(量を選ぶ(1), Sub() 基本.Command処方の内容の量を決めながら転記.PerformClick())
        ' 黄連 goes to the 未収載 grid with the chosen amount.
        Assert.Equal({"黄連"}, 列の値(主.DataGridView薬価未収載薬品, 0))
        Assert.Equal({"1.5g"}, 列の値(主.DataGridView薬価未収載薬品, 1))
        画面を閉じる()
    End Sub

End Class
