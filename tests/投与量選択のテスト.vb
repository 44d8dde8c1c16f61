''' <summary>
''' Checks the dose dialog. It is opened for a master number through DataGridで選んだ生薬の量を決める and
''' examined while still modal. Its amount lists and labels are compared with expected values. The
''' last test makes sure that cancelling adds no row to the main window.
''' </summary>
Public Class 投与量選択のテスト

    ''' <summary>
    ''' 生薬マスタNoの生薬の投与量選択を開き、調べてからキャンセルする。
    ''' </summary>
    Private Shared Function 開いて調べる(生薬マスタNo As Integer) As Form投与量選択
        ' The dialog is captured inside the handler, and its Tag carries the decoction and powder
        ' lists out as comma-joined text split by "|".
        Dim 調べた As Form投与量選択 = Nothing
        モーダル画面を操作(Sub(画面)
                        調べた = CType(画面, Form投与量選択)
                        Dim 量 = Function(リスト As ListBox) String.Join(",", リスト.Items.Cast(Of Object))
                        調べた.Tag = 量(調べた.ListBox煎薬の量) & "|" & 量(調べた.ListBox研末の量)
                        調べた.Buttonキャンセル.PerformClick()
                    End Sub, Sub() DataGridで選んだ生薬の量を決める(生薬マスタNo))
        Return 調べた
    End Function

    <Fact>
    Sub 量のリストは最低量の範囲ごとの刻みで並ぶ()
        表紙()
        Assert.Equal("1,1.5,2,2.5,3,3.5,4,5,6|0.3,0.4,0.5,0.6,0.7,0.8,0.9,1,1.5,2", 開いて調べる(3).Tag)
        ' Nothing after "|" means master 8 has an empty powder list.
        Assert.Equal("20,25,30,35,40|", 開いて調べる(8).Tag)
        Assert.Equal("0.5,1,1.5,2,2.5,3|0.05,0.06,0.07,0.08,0.09,0.1,0.15,0.2,0.25,0.3", 開いて調べる(12).Tag)
        Assert.Equal("0.1|0.005,0.006,0.007,0.008,0.009,0.01,0.02,0.03,0.04,0.05", 開いて調べる(13).Tag)
        Assert.Equal("1,1.5,2,2.5,3,3.5,4|0.8,1,1.5,2,2.5,3", 開いて調べる(10).Tag)
        Assert.Equal("3,3.5,4,5,6,7,8,9,10|5,5.5,6,6.5,7,7.5,8", 開いて調べる(11).Tag)
    End Sub

    <Fact>
    Sub 保険名前で薬価収載と稀少を示し先頭の生薬名を切り出す()
        表紙()
        Dim 桂皮 = 開いて調べる(4)
        ' Compared as label text, rare-mark visibility and the leading herb name.
        Assert.Equal({"薬価収載", "False", "桂皮"}, {桂皮.Label薬価収載の有無.Text, 桂皮.Label稀少マーク.Visible.ToString(), 桂皮.Label生薬マスターから選択された生薬の先頭の生薬名.Text})
        Dim 牛黄 = 開いて調べる(13)
        Assert.Equal({"薬価未収載", "True", "牛黄"}, {牛黄.Label薬価収載の有無.Text, 牛黄.Label稀少マーク.Visible.ToString(), 牛黄.Label生薬マスターから選択された生薬の先頭の生薬名.Text})
        Dim 頭尾 = 開いて調べる(2)
        ' The 頭尾 entry shows only 当帰 as its leading name.
        Assert.Equal({"薬価未収載", "False", "当帰"}, {頭尾.Label薬価収載の有無.Text, 頭尾.Label稀少マーク.Visible.ToString(), 頭尾.Label生薬マスターから選択された生薬の先頭の生薬名.Text})
    End Sub

    <Fact>
    Sub その他の参考は参考を示しキャンセルは何も入れずに閉じる()
        Dim 主 = 表紙()
        Dim 開いた As New List(Of String)
        モーダル画面を操作(Sub(画面)
                        開いた.Add(画面.GetType().Name)
                        ' Any other dialog, such as the message box opened by その他の参考, is closed at
                        ' once.
                        Dim 投与量 = TryCast(画面, Form投与量選択)
                        If 投与量 Is Nothing Then
                            画面.Close()
                        Else
                            ' BeginInvoke delays the clicks until the dose dialog is running its
                            ' own loop, so the message box it opens is caught by this same
                            ' handler.
                            Assert.Equal("稀少な生薬", 投与量.Label参考.Text)
                            投与量.BeginInvoke(New MethodInvoker(Sub()
                                                                  投与量.Buttonその他の参考.PerformClick()
                                                                  投与量.Buttonキャンセル.PerformClick()
                                                              End Sub))
                        End If
                    End Sub, Sub() DataGridで選んだ生薬の量を決める(13))
        Assert.Equal({"Form投与量選択", "MessageBoxForm"}, 開いた)
        ' A count of 1 means no data row was added, as the other test subtracts one from this
        ' grid.
        Assert.Equal(1, 主.DataGridView薬価未収載薬品.RowCount)
    End Sub

End Class
