''' <summary>
''' Checks the print-settings form. On opening it must show the saved margins, and a changed margin
''' must be saved when its box loses focus. Each print button must lay out its grid's rows from the
''' saved margins. The first test restores the original margin, so later runs see the same data.
''' </summary>
Public Class 処方箋印刷のテスト

    ''' <summary>
    ''' Going through the menu runs its database read, and the form is returned through the shared
    ''' reference that handler sets.
    ''' </summary>
    Private Shared Function 設定を開く() As Form処方箋印刷の設定
        表紙().ToolStripMenuItem処方箋印刷の設定.PerformClick()
        Return clone処方箋印刷の設定
    End Function

    <Fact>
    Sub 印刷位置は保存どおりに開き変えた位置は欄を離れると保存される()
        Dim 設定 = 設定を開く()
        Dim 欄 = {設定.TextBox保険用紙左端からの距離, 設定.TextBox保険用紙上端からの距離, 設定.TextBox自費用紙左端からの距離, 設定.TextBox自費用紙上端からの距離}
        ' Expected saved row: insurance left 50, top 100; self-pay left 60, top 120.
        Assert.Equal({"50", "100", "60", "120"}, 欄.Select(Function(箱) 箱.Text))
        設定.TextBox自費用紙上端からの距離.Text = "130"
        イベントを起こす(設定.TextBox自費用紙上端からの距離, "OnLostFocus", EventArgs.Empty)
        画面を閉じる()

        設定 = 設定を開く()
        ' Reopening reads the database again, so 130 shows the LostFocus handler saved the change.
        Assert.Equal("130", 設定.TextBox自費用紙上端からの距離.Text)
        設定.TextBox自費用紙上端からの距離.Text = "120"
        イベントを起こす(設定.TextBox自費用紙上端からの距離, "OnLostFocus", EventArgs.Empty)
        設定.TextBox保険用紙左端からの距離.Text = ""
        イベントを起こす(設定.TextBox保険用紙左端からの距離, "OnLostFocus", EventArgs.Empty)
        画面を閉じる()

        ' The blanked insurance box comes back as 50, so an empty entry did not overwrite the
        ' saved value.
        Assert.Equal({"50", "120"}, {設定を開く().TextBox保険用紙左端からの距離.Text, clone処方箋印刷の設定.TextBox自費用紙上端からの距離.Text})
        画面を閉じる()
    End Sub

    ''' <summary>
    ''' 印刷ボタンで開く印刷画面の行（番号, 文字, 位置）を調べて閉じる。
    ''' </summary>
    Private Shared Function 印刷画面の行(ボタン As Button, ParamArray 番号() As Integer) As List(Of String)
        ' Each label named 各印刷行 plus a number is recorded as "text@left,top". The dialog is then
        ' closed so the modal call returns.
        Dim 行 As New List(Of String)
        モーダル画面を操作(Sub(画面)
                        For Each i In 番号
                            Dim ラベル = 画面.Controls("各印刷行" & i)
                            行.Add(ラベル.Text & "@" & ラベル.Left & "," & ラベル.Top)
                        Next
                        画面.Close()
                    End Sub, Sub() ボタン.PerformClick())
        Return 行
    End Function

    <Fact>
    Sub 処方の行を保存した位置から行間隔で並べる()
        Dim 設定 = 設定を開く()
        Dim 主 = clone表紙_漢方処方加減
        主.DataGridView薬価収載薬品.Rows.Add("甘草", "3g")
        主.DataGridView薬価収載薬品.Rows.Add("桂皮", "4g")
        For i = 1 To 10
            主.DataGridView薬価未収載薬品.Rows.Add("黄連" & i, "1g研末")
        Next

        ' Self-pay rows come from the 未収載 grid, spaced 35 apart starting one step below the top
        ' margin (120+35=155). Row 10 is at 155+9×35=470. Row 17 sits 450 right of the left margin
        ' (60+450=510) at row 1's height.
        Assert.Equal({"黄連1    1g研末@60,155", "黄連2    1g研末@60,190", "黄連10    1g研末@60,470", "@510,155"},
                     印刷画面の行(設定.Button自費処方箋印刷, 1, 2, 10, 17))
        ' Insurance rows come from the 収載 grid with a 40 step (100+40=140, 180, 220). Row 3 is
        ' empty because only two rows exist. Row 17 is at 50+450=500.
        Assert.Equal({"甘草    3g@50,140", "桂皮    4g@50,180", "@50,220", "@500,140"},
                     印刷画面の行(設定.Button保険処方箋印刷, 1, 2, 3, 17))
        画面を閉じる()
    End Sub

End Class
