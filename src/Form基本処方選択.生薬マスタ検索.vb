' Searches the herb master database for every herb whose kanji name starts with one component of
' the selected base formula, then places each usable herb on the prescription screen. Rows are
' first screened by the duplicate check on their master number. Each remaining row's name is cut
' down to its leading herb name, and the row is kept only if that name appears in Text選択方剤構成内容. A
' row without an insurance name, or marked 稀少, counts as unlisted; any other row counts as listed.
' In "with_gram" mode each kept row opens the dosage dialog; otherwise it is appended to the
' matching grid of clone表紙_漢方処方加減, and a component with no usable row is noted in the
' unanalysed-herb box of 表紙_漢方処方加減.
Partial Public Class Form基本処方選択
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' 保険収載I and 保険未収載I are the next row indexes of the listed and unlisted grids, passed ByRef so
    ''' that counts carry over between calls for successive components.
    ''' </summary>
    Private Sub 方剤構成各要素の生薬マスタ検索(ByVal 選択方剤構成内容 As String, ByVal 投与量指定の有無 As String, ByRef 保険収載I As Integer, ByRef 保険未収載I As Integer)

        Dim 各漢方方剤構成生薬 As String
        Dim 選択方剤構成生薬 As String
        ' Becomes "有" as soon as any row passes the duplicate check, even if its name then fails
        ' the formula-text check.
        Dim 生薬マスターにあるか As String = "無"

        'SQL 生薬マスタ　最初の方剤構成検索（保険処理に生薬があるもの＝ここでは薬価収載もしくは、薬価収載だが使用制限がある、もしくはオウレン、カリン等の薬価未収載）
        cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source='" & FilePath & "\生薬dbVer3.MDB';"
        ' The shared cn, command and reader are reused across calls, so they are opened here and
        ' closed or disposed at the end of the method.
        cn.Open()
        command = cn.CreateCommand()
        command.CommandText = "SELECT 生薬マスタNo, 漢字名前, 保険名前, 処方箋選択名1, 味, 寒熱, 帰経, 量, 煎じ薬最低量, 煎じ薬最高量, 研末薬最低量, 研末薬最高量, 効能インデックス, 症候インデックス, 効能と応用, 臨床使用の要点, 参考, 注意  FROM 生薬マスタ  WHERE 漢字名前 LIKE ?"
        Dim 検索パラメータ = command.CreateParameter()
        検索パラメータ.Value = 選択方剤構成内容 & "%"
        command.Parameters.Add(検索パラメータ)

        'SQL 生薬マスタ　今回の方剤構成検索　「漢字名前 LIKE 選択方剤構成内容 & "%"」について
        'マイクロソフトアクセスのINSTRは非常に古い関数でそのままではSQLに向かないため、SQL Likeをつかった
        'SQLの世界では、Like演算子は、LIKE演算子の後の文字列が、‘A%’のように末尾に%があるときには、その前の文字で開始する後のワイルドカードとして働き、それで始まるすべての文字列を選択してしまう。

        reader = command.ExecuteReader()

        ' One component can yield several rows, for example the members of a group of related
        ' herbs, and each row is handled on its own.
        While reader.Read() = True

            Dim 重複投薬 As String = "無"

            '今回選択した生薬が重複しているかどうかチェック。生薬マスターの第何レコード目であったかの検索なので、複数選択される。
            ' A row is used only when this call leaves the flag at "無". The master number is what
            ' gets checked.
            Call 重複投薬チェック(reader("生薬マスタNo"), 重複投薬)

            ' Rows whose master number the check reports as already used are skipped entirely and
            ' do not set the found flag.
            If 重複投薬 = "無" Then

                選択方剤構成生薬 = reader("漢字名前")

                Dim 方剤構成生薬の保険名前 As String = GF(reader("保険名前"))
                各漢方方剤構成生薬 = ""

                ' For "当帰・頭尾" this gives "当帰".
                If InStr(選択方剤構成生薬, "・") > 0 Then
                    '2012年5月　属類を一番多い薬価収載生薬1.2から2.0に変更した。
                    '例えば、白朮と蒼朮がある場合、白朮製剤を1.2としたが、大病院では蒼朮を収載するため、蒼朮=白朮ではレセプト上扱うのことが多くなった。そのため属類一番多い生薬を薬価収載生薬2.0に変更した。
                    各漢方方剤構成生薬 = Strings.Left(選択方剤構成生薬, InStr(選択方剤構成生薬, "・") - 1)
                Else
                    各漢方方剤構成生薬 = 選択方剤構成生薬
                End If

                ' This runs after the full-width split and overrides its result whenever a
                ' half-width "･" is present.
                If InStr(選択方剤構成生薬, "･") > 0 Then
                    各漢方方剤構成生薬 = Strings.Left(選択方剤構成生薬, InStr(選択方剤構成生薬, "･") - 1)
                Else
                    '2011/2/13から利用
                    '属類で複数の生薬が収載されている場合、各漢方方剤構成生薬＝左からINSTR (漢字名前,"･")番まで　で生薬名が、なっているが思えてきれいではない。（INSTR (漢字名前,"･")番,漢字名前)-1は必要ない。
                End If

                ' The name is then cut at the first full-width or ASCII opening parenthesis, in
                ' that order, so "当帰(頭尾)" becomes "当帰".
                If InStr(各漢方方剤構成生薬, "（") > 0 Then
                    各漢方方剤構成生薬 = Strings.Left(各漢方方剤構成生薬, InStr(各漢方方剤構成生薬, "（") - 1)
                End If
                If InStr(各漢方方剤構成生薬, "(") > 0 Then
                    各漢方方剤構成生薬 = Strings.Left(各漢方方剤構成生薬, InStr(各漢方方剤構成生薬, "(") - 1)
                End If

                'InStr(Text選択方剤構成内容.Text, 各漢方方剤構成生薬) > 0であることは、Form投与量選択の戻ってきた選択生薬配列への格納可能チェックtrueということである。
                If InStr(Text選択方剤構成内容.Text, 各漢方方剤構成生薬) > 0 Then
                    ' The field is read again here because the earlier local copy is not used in
                    ' this test.
                    If GF(reader("保険名前")) = "" Or GF(reader("保険名前")) = "稀少" Then

                        '　選択できる生薬が返ってきたので、薬剤情報を表示させ、煎薬の量、研末の量を選択する。
                        If 投与量指定の有無 = "with_gram" Then

                            Using 投与量選択画面 As New Form投与量選択()
                                If GF(reader("保険名前")) = "稀少" Then
                                    投与量選択画面.Label稀少マーク.Visible = True
                                Else
                                    投与量選択画面.Label稀少マーク.Visible = False
                                End If
                                投与量選択画面.Label薬価収載の有無.Text = "薬価未収載"
                                投与量選択画面への生薬データ表示(投与量選択画面, reader)

                                '属類で複数選択の生薬がある場合（当帰など）は複数回表示される、その場合、検索のある行（各漢方方剤構成生薬が一致した行）を選択している方剤構成生薬（選択方剤構成生薬）で置き換える必要がある。ただし、当帰・頭尾と頭尾を使って方剤検索した場合、当帰・頭尾を選択しているのであるから頭尾という本来の属類先頭生薬に置き換える必要がある。これが生薬マスターから選択された生薬の先頭の生薬名　である。
                                投与量選択画面.Label生薬マスターから選択された生薬の先頭の生薬名.Text = 各漢方方剤構成生薬

                                投与量選択画面.ShowDialog()
                            End Using ' Dispose()が自動的に呼び出される

                        Else
                            With clone表紙_漢方処方加減
                                ' The row count grows first, and the new row is written at 保険未収載I,
                                ' so the counter must equal the grid's previous row count.
                                .DataGridView薬価未収載薬品.RowCount += 1

                                'とりあえず基本処方記載順に表示
                                .DataGridView薬価未収載薬品.Item(0, 保険未収載I).Value = reader("処方箋選択名1")
                                ' Columns: 0 prescription name, 1 the unit "g", 2 cold/heat, 3
                                ' taste, 4 efficacy index, 5 meridian.
                                .DataGridView薬価未収載薬品.Item(1, 保険未収載I).Value = "g"
                                .DataGridView薬価未収載薬品.Item(2, 保険未収載I).Value = reader("寒熱")
                                .DataGridView薬価未収載薬品.Item(3, 保険未収載I).Value = reader("味")
                                .DataGridView薬価未収載薬品.Item(4, 保険未収載I).Value = reader("効能インデックス")
                                .DataGridView薬価未収載薬品.Item(5, 保険未収載I).Value = reader("帰経")

                                ' Columns 6 and 7 keep the master number and the trimmed leading
                                ' name that was used for the match.
                                .DataGridView薬価未収載薬品.Item(6, 保険未収載I).Value = reader("生薬マスタNo")
                                .DataGridView薬価未収載薬品.Item(7, 保険未収載I).Value = 各漢方方剤構成生薬
                                保険未収載I += 1
                            End With

                        End If
                    Else
                        If 投与量指定の有無 = "with_gram" Then
                            Using 投与量選択画面 As New Form投与量選択()
                                '　選択できる生薬が返ってきたので、薬剤情報を表示させ、煎薬の量、研末の量を選択する。
                                投与量選択画面.Label稀少マーク.Visible = False
                                投与量選択画面.Label薬価収載の有無.Text = "薬価収載"
                                投与量選択画面への生薬データ表示(投与量選択画面, reader)

                                '属類で複数選択の生薬がある場合（当帰など）は複数回表示される、その場合、検索のある行（各漢方方剤構成生薬が一致した行）を選択している方剤構成生薬（選択方剤構成生薬）で置き換える必要がある。ただし、当帰・頭尾と頭尾を使って方剤検索した場合、当帰・頭尾を選択しているのであるから頭尾という本来の属類先頭生薬に置き換える必要がある。これが生薬マスターから選択された生薬の先頭の生薬名　である。
                                投与量選択画面.Label生薬マスターから選択された生薬の先頭の生薬名.Text = 各漢方方剤構成生薬

                                投与量選択画面.ShowDialog()
                            End Using ' Dispose()が自動的に呼び出される

                        Else
                            With clone表紙_漢方処方加減
                                .DataGridView薬価収載薬品.RowCount += 1

                                'とりあえず基本処方記載順に表示
                                .DataGridView薬価収載薬品.Item(0, 保険収載I).Value = reader("処方箋選択名1")
                                .DataGridView薬価収載薬品.Item(1, 保険収載I).Value = "g"
                                .DataGridView薬価収載薬品.Item(2, 保険収載I).Value = reader("寒熱")
                                .DataGridView薬価収載薬品.Item(3, 保険収載I).Value = reader("味")
                                .DataGridView薬価収載薬品.Item(4, 保険収載I).Value = reader("効能インデックス")
                                .DataGridView薬価収載薬品.Item(5, 保険収載I).Value = reader("帰経")


                                ' Column layout matches the unlisted grid, so both grids can be
                                ' read the same way.
                                .DataGridView薬価収載薬品.Item(6, 保険収載I).Value = reader("生薬マスタNo")
                                .DataGridView薬価収載薬品.Item(7, 保険収載I).Value = 各漢方方剤構成生薬
                                保険収載I += 1
                            End With
                        End If
                    End If
                Else
                End If

                選択方剤構成生薬 = GF(reader("処方箋選択名1"))
                生薬マスターにあるか = "有"  'このレコードがある場合、すべての方剤構成生薬を使っている、つまり、使っていない構成生薬は表記されない。
            End If

        End While
        cn.Close()

        ' After cleanup, a component that found no usable row is appended to the unanalysed-herb
        ' text box, followed by a full-width space separator.
        command.Dispose()
        cn.Dispose()
        'ConnectionはUsingステートメントの外部で宣言しDisposeする
        '''''''''SQL 生薬マスタ　最初の方剤構成検索（保険処理に生薬があるもの＝ここでは薬価収載もしくは、薬価収載だが使用制限がある、もしくはオウレン、カリン等の薬価未収載）ここまで

        If 生薬マスターにあるか = "無" Then
            表紙_漢方処方加減.TextBox未分析の構成生薬.Text = 表紙_漢方処方加減.TextBox未分析の構成生薬.Text & 選択方剤構成内容 & "　"
        End If
    End Sub


End Class
