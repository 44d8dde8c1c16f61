''' <summary>
''' Finds stored kampo formulas that share enough crude drugs with the prescription currently being
''' edited and lists them in a grid. On load, the threshold is picked from the current
''' prescription's drug count, and then a search runs. The search reads every formula from the
''' Access database in hiragana name order. It hands each formula to 生薬比較, which compares the
''' formula with the two drug grids of clone表紙_漢方処方加減 and adds a row when enough drugs match. Each
''' radio button sets a new threshold (2 to 14, in steps of 2) and runs the search again.
''' </summary>
Public Class Form類似処方リスト
    Dim チェックする一致数 As Integer

    Private Sub Form類似処方リスト_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.SetDesktopLocation(0, 32)
        DataGridView類似処方.RowHeadersVisible = False
        DataGridView類似処方.Columns(0).Frozen = True

        '現在選択されている処方の生薬数を得る
        Label現処方の生薬数.Text = ""
        ' Each grid's count has one subtracted, which leaves out its last row. For example, grids
        ' with 4 and 3 rows give 3 + 2 = 5.
        Label現処方の生薬数.Text = clone表紙_漢方処方加減.DataGridView薬価収載薬品.RowCount - 1 + clone表紙_漢方処方加減.DataGridView薬価未収載薬品.RowCount - 1

        ' The label text is compared as a number. A count of 5 picks a threshold of 2, and 12
        ' picks 10. Case Else covers counts of 16 or more, and also 0 and 1, so those get a
        ' threshold of 14.
        Select Case Label現処方の生薬数.Text
            Case 2, 3, 4, 5
                RadioButton3.Checked = True
                チェックする一致数 = 2
            Case 6, 7
                RadioButton5.Checked = True
                チェックする一致数 = 4
            Case 8, 9
                RadioButton7.Checked = True
                チェックする一致数 = 6
            Case 10, 11
                RadioButton9.Checked = True
                チェックする一致数 = 8
            Case 12, 13
                RadioButton11.Checked = True
                チェックする一致数 = 10
            Case 14, 15
                RadioButton13.Checked = True
                チェックする一致数 = 12
            Case Else
                RadioButton15.Checked = True
                チェックする一致数 = 14
        End Select

        処方読み込んで一致するものを探す()
    End Sub

    Private Sub 処方読み込んで一致するものを探す()
        ' Earlier results are cleared so that each search rebuilds the list from scratch.
        DataGridView類似処方.Rows.Clear()

        ' cn, command and reader are shared objects declared outside this class, so they are
        ' reused on every search.
        cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source='" & FilePath & "\生薬dbVer3.MDB';"
        cn.Open()
        command = cn.CreateCommand
        Dim i As Integer = 0

        '検索する順番を「方剤名ひらがな順」に指定する
        command.CommandText = "SELECT 方剤名ひらがな, 方剤名漢字, 方剤の出展, 方剤構成生薬, 方剤の薬効 FROM 方剤マスター ORDER BY 方剤名ひらがな"
        reader = command.ExecuteReader

        ' レコードがある間、レコードを読み込む
        Do Until reader.Read = False
            生薬比較(reader.Item("方剤名漢字"), reader.Item("方剤の出展"), reader.Item("方剤構成生薬"), reader.Item("方剤の薬効"))
        Loop

        cn.Close()      ' データベースを閉じる
        command.Dispose() ' commandオブジェクト を解放
        cn.Dispose()    ' connectionオブジェクトを解放

    End Sub

    Private Sub 生薬比較(方剤名, 出展, 方剤を構成する生薬, 方剤薬効)
        Dim 一致した生薬 As String = ""
        Dim 一致した生薬の数 As Integer = 0
        Dim 一致しない生薬 As String
        Dim I2 As Integer

        ' A full-width space is appended so that the last drug can also be removed as "name +
        ' full-width space".
        Dim 今の処方に含まれない生薬 As String = 方剤を構成する生薬 + "　"

        一致しない生薬 = ""
        ' ------------------ "薬価収載医薬品（漢方生薬）" ------------------------
        For I2 = 0 To clone表紙_漢方処方加減.DataGridView薬価収載薬品.RowCount - 2
            If InStr(方剤を構成する生薬, clone表紙_漢方処方加減.DataGridView薬価収載薬品(7, I2).Value) Then
                一致した生薬 = 一致した生薬 + clone表紙_漢方処方加減.DataGridView薬価収載薬品(7, I2).Value + " "
                今の処方に含まれない生薬 = 今の処方に含まれない生薬.Replace(clone表紙_漢方処方加減.DataGridView薬価収載薬品(7, I2).Value + "　", "")
                一致した生薬の数 = 一致した生薬の数 + 1
            Else
                一致しない生薬 = 一致しない生薬 + clone表紙_漢方処方加減.DataGridView薬価収載薬品(7, I2).Value + " "
            End If
        Next I2

        ' ------------------ "薬価未収載医薬品（エキス製剤）" ------------------------
        For I2 = 0 To clone表紙_漢方処方加減.DataGridView薬価未収載薬品.RowCount - 2
            If InStr(方剤を構成する生薬, clone表紙_漢方処方加減.DataGridView薬価未収載薬品(7, I2).Value) Then
                一致した生薬 = 一致した生薬 + clone表紙_漢方処方加減.DataGridView薬価未収載薬品(7, I2).Value + " "
                今の処方に含まれない生薬 = 今の処方に含まれない生薬.Replace(clone表紙_漢方処方加減.DataGridView薬価未収載薬品(7, I2).Value + "　", "")
                一致した生薬の数 = 一致した生薬の数 + 1
            Else
                一致しない生薬 = 一致しない生薬 + clone表紙_漢方処方加減.DataGridView薬価未収載薬品(7, I2).Value + " "
            End If
        Next I2

        If 一致した生薬の数 >= チェックする一致数 Then
            ' The index is taken before the count grows, and the new row's cells are then written
            ' at that index.
            Dim 行数 As Integer = DataGridView類似処方.RowCount - 1

            DataGridView類似処方.RowCount += 1

            DataGridView類似処方(0, 行数).Value = 方剤名

            ' Only the text before the first "＞" is kept as the source.
            If InStr(出展, "＞") > 0 Then
                DataGridView類似処方(1, 行数).Value = Strings.Left(出展, InStr(出展, "＞") - 1)
            Else
                DataGridView類似処方(1, 行数).Value = 出展
            End If
            ' Column 2 gets "○" when the source contains "ｴｷｽ".
            If InStr(出展, "ｴｷｽ") > 0 Then
                DataGridView類似処方(2, 行数).Value = "○"
            Else
                DataGridView類似処方(2, 行数).Value = ""
            End If
            DataGridView類似処方(3, 行数).Value = 方剤薬効

            DataGridView類似処方(4, 行数).Value = 一致した生薬
            ' Column 5 lists the formula's drugs that are not in the current prescription, and
            ' column 6 lists current drugs that are not in the formula.
            DataGridView類似処方(5, 行数).Value = 今の処方に含まれない生薬

            DataGridView類似処方(6, 行数).Value = 一致しない生薬
        End If

    End Sub

    ''' <summary>
    ''' Every radio handler follows the same pattern: set the threshold, then run the search again.
    ''' </summary>
    Private Sub RadioButton3_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButton3.CheckedChanged
        チェックする一致数 = 2
        処方読み込んで一致するものを探す()
    End Sub

    Private Sub RadioButton5_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButton5.CheckedChanged
        チェックする一致数 = 4
        処方読み込んで一致するものを探す()
    End Sub

    Private Sub RadioButton7_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButton7.CheckedChanged
        チェックする一致数 = 6
        処方読み込んで一致するものを探す()
    End Sub

    Private Sub RadioButton9_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButton9.CheckedChanged
        チェックする一致数 = 8
        処方読み込んで一致するものを探す()
    End Sub

    Private Sub RadioButton11_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButton11.CheckedChanged
        チェックする一致数 = 10
        処方読み込んで一致するものを探す()
    End Sub

    Private Sub RadioButton13_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButton13.CheckedChanged
        チェックする一致数 = 12
        処方読み込んで一致するものを探す()
    End Sub

    Private Sub RadioButton15_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButton15.CheckedChanged
        チェックする一致数 = 14
        処方読み込んで一致するものを探す()
    End Sub

End Class
