Partial Public Class Form基本処方選択
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Looks up one formula component by name prefix in 生薬マスタ. For each row that passes the check,
    ''' it shows Form投与量選択 when 投与量指定の有無 is "with_gram"; any other value appends the herb to the
    ''' listed or not-listed grid instead.
    ''' </summary>
    Private Sub 方剤構成各要素の生薬マスタ検索(ByVal 選択方剤構成内容 As String, ByVal 投与量指定の有無 As String, ByRef 保険収載I As Integer, ByRef 保険未収載I As Integer)

        Dim 各漢方方剤構成生薬 As String
        Dim 選択方剤構成生薬 As String
        ' i is the loop counter for every dose list and is a Single, so 0.001 and 0.01 steps drift
        ' off exact decimals. The loops below assign to i inside the body, and in a VB For loop
        ' that assignment moves where the next step starts.
        Dim i As Single '煎じ薬・服用量
        ' Stays "無" only when no row passed the check below. In that case the component text is
        ' appended to TextBox未分析の構成生薬 after the loop. A row that passed the check but failed the
        ' text match still counts as found.
        Dim 生薬マスターにあるか As String = "無"

        'SQL 生薬マスタ　最初の方剤構成検索（保険処理に生薬があるもの＝ここでは薬価収載もしくは、薬価収載だが使用制限がある、もしくはオウレン、カリン等の薬価未収載）
        cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source='" & FilePath & "\生薬dbVer3.MDB';"
        ' cn, command and reader are fields of the form, not locals. cn must be closed on entry,
        ' because ADO.NET rejects a new ConnectionString on an open connection. This method closes
        ' and disposes it at the end.
        cn.Open()
        command = cn.CreateCommand()
        ' The single ? is a positional OLE DB parameter. With the trailing % the query is a prefix
        ' match, so 当帰 also returns 当帰・頭尾 and any other name that starts with it.
        command.CommandText = "SELECT 生薬マスタNo, 漢字名前, 保険名前, 処方箋選択名1, 味, 寒熱, 帰経, 量, 煎じ薬最低量, 煎じ薬最高量, 研末薬最低量, 研末薬最高量, 効能インデックス, 症候インデックス, 効能と応用, 臨床使用の要点, 参考, 注意  FROM 生薬マスタ  WHERE 漢字名前 LIKE ?"
        Dim 検索パラメータ = command.CreateParameter()
        検索パラメータ.Value = 選択方剤構成内容 & "%"
        command.Parameters.Add(検索パラメータ)

        'SQL 生薬マスタ　今回の方剤構成検索　「漢字名前 LIKE 選択方剤構成内容 & "%"」について
        'マイクロソフトアクセスのINSTRは非常に古い関数でそのままではSQLに向かないため、SQL Likeをつかった
        'SQLの世界では、Like演算子は、LIKE演算子の後の文字列が、‘A%’のように末尾に%があるときには、その前の文字で開始する後のワイルドカードとして働き、それで始まるすべての文字列を選択してしまう。

        reader = command.ExecuteReader()

        ' Each matching row is handled on its own, so one call can open several dialogs or add
        ' several grid rows.
        While reader.Read() = True

            Dim 選択した生薬は生薬マスターにあったか As String = "無"

            '今回選択した生薬が重複しているかどうかチェック。生薬マスターの第何レコード目であったかの検索なので、複数選択される。
            Dim 生薬マスターにあったか As Object = reader("生薬マスタNo")
            ' A row is used only when this call leaves the flag at "無". The master number is what
            ' gets checked.
            Call 重複投薬チェック(生薬マスターにあったか, 選択した生薬は生薬マスターにあったか)

            If 選択した生薬は生薬マスターにあったか = "無" Then

                選択方剤構成生薬 = reader("漢字名前")

                Dim 方剤構成生薬の保険名前 As String = GF(reader("保険名前"))
                各漢方方剤構成生薬 = ""

                ' Base name: the full name is cut before "・", then, again starting from the full
                ' name, before the half-width "･", so the half-width dot wins when both occur. The
                ' result is then cut before a full-width or ASCII opening parenthesis, e.g. 当帰・頭尾
                ' gives 当帰.
                If InStr(選択方剤構成生薬, "・") > 0 Then
                    '2012年5月　属類を一番多い薬価収載生薬1.2から2.0に変更した。
                    '例えば、白朮と蒼朮がある場合、白朮製剤を1.2としたが、大病院では蒼朮を収載するため、蒼朮=白朮ではレセプト上扱うのことが多くなった。そのため属類一番多い生薬を薬価収載生薬2.0に変更した。
                    各漢方方剤構成生薬 = Strings.Left(選択方剤構成生薬, InStr(選択方剤構成生薬, "・") - 1)
                Else
                    各漢方方剤構成生薬 = 選択方剤構成生薬
                End If

                If InStr(選択方剤構成生薬, "･") > 0 Then
                    各漢方方剤構成生薬 = Strings.Left(選択方剤構成生薬, InStr(選択方剤構成生薬, "･") - 1)
                Else
                    '2011/2/13から利用
                    '属類で複数の生薬が収載されている場合、各漢方方剤構成生薬＝左からINSTR (漢字名前,"･")番まで　で生薬名が、なっているが思えてきれいではない。（INSTR (漢字名前,"･")番,漢字名前)-1は必要ない。
                End If

                If InStr(各漢方方剤構成生薬, "（") > 0 Then
                    各漢方方剤構成生薬 = Strings.Left(各漢方方剤構成生薬, InStr(各漢方方剤構成生薬, "（") - 1)
                End If
                If InStr(各漢方方剤構成生薬, "(") > 0 Then
                    各漢方方剤構成生薬 = Strings.Left(各漢方方剤構成生薬, InStr(各漢方方剤構成生薬, "(") - 1)
                End If

                'InStr(Text選択方剤構成内容.Text, 各漢方方剤構成生薬) > 0であることは、Form投与量選択の戻ってきた選択生薬配列への格納可能チェックtrueということである。
                If InStr(Text選択方剤構成内容.Text, 各漢方方剤構成生薬) > 0 Then
                    ' Reached only when the base name occurs in Text選択方剤構成内容.Text, which drops
                    ' prefix matches whose base name is not in that text. An empty insurance name
                    ' or "稀少" takes the not-listed path; any other value takes the listed path.
                    If GF(reader("保険名前")) = "" Or GF(reader("保険名前")) = "稀少" Then

                        '　選択できる生薬が返ってきたので、薬剤情報を表示させ、煎薬の量、研末の量を選択する。
                        If 投与量指定の有無 = "with_gram" Then

                            ' The dialog is modal and its choice is not read back here. The reader
                            ' stays on this row and the connection stays open until the dialog
                            ' closes.
                            Using 選択薬剤名 As New Form投与量選択()
                                If GF(reader("保険名前")) = "稀少" Then
                                    選択薬剤名.Label稀少マーク.Visible = True
                                Else
                                    選択薬剤名.Label稀少マーク.Visible = False
                                End If
                                選択薬剤名.LabelID.Text = reader("生薬マスタNo")
                                選択薬剤名.TextBox薬剤名.Text = reader("漢字名前")
                                選択薬剤名.Label薬価収載の有無.Text = "薬価未収載"

                                選択薬剤名.Label処方箋名称.Text = GF(reader("処方箋選択名1"))
                                選択薬剤名.Label味.Text = GF(reader("味"))
                                選択薬剤名.Label寒熱.Text = GF(reader("寒熱"))
                                選択薬剤名.Label経絡.Text = GF(reader("帰経"))
                                選択薬剤名.TextBox量.Text = GF(reader("量"))

                                選択薬剤名.ListBox煎薬の量.Items.Clear()

                                ' Below 19 the decoction list steps by 0.5; at 19 or more it steps
                                ' by 5 from the minimum, e.g. 20 to 40 gives 20, 25, 30, 35, 40.
                                If Val(GF(reader("煎じ薬最低量"))) < 19 Then
                                    ' Halves are kept only up to 3.5 and whole numbers only above
                                    ' 3, e.g. min 1 and max 6 give 1, 1.5, 2, 2.5, 3, 3.5, 4, 5,
                                    ' 6. Halves are exact in Single, so the comparison with Int(i)
                                    ' holds.
                                    For i = Val(reader("煎じ薬最低量")) To Val(reader("煎じ薬最高量")) Step 0.5
                                        If i <= 3.5 Then
                                            選択薬剤名.ListBox煎薬の量.Items.Add(i)
                                        End If
                                        If (i = Int(i)) And i > 3 Then
                                            ' 21, 23, 27 and 29 are never offered. This matters
                                            ' only when the minimum is under 19 and the maximum is
                                            ' above 20.
                                            If Not i = 21 And Not i = 23 And Not i = 27 And Not i = 29 Then
                                                選択薬剤名.ListBox煎薬の量.Items.Add(i)
                                            End If
                                        End If
                                    Next
                                Else
                                    '　5の倍数だけの生薬　
                                    For i = reader("煎じ薬最低量") To reader("煎じ薬最高量") Step 5
                                        If i <= 3.5 Then
                                            選択薬剤名.ListBox煎薬の量.Items.Add(i)
                                        End If
                                        If (i = Int(i)) And i > 3 Then
                                            選択薬剤名.ListBox煎薬の量.Items.Add(i)
                                        End If
                                    Next
                                End If

                                選択薬剤名.ListBox研末の量.Items.Clear()

                                '研末のリストボックスへの格納
                                ' "未" as the minimum leaves the powder list empty, as for a listed herb.
                                If GF(reader("研末薬最低量")) = "未" Then
                                ElseIf Val(reader("研末薬最低量")) < 0.01 Then
                                    i = Val(reader("研末薬最低量"))
                                    ' Minimum below 0.01: thousandths are listed below 0.01, then
                                    ' the fixed hundredths, then the maximum itself, e.g. min
                                    ' 0.005 and max 0.2 end with 0.01 to 0.1 and then 0.2.
                                    For i = Val(reader("研末薬最低量")) To Val(reader("研末薬最高量")) Step 0.001
                                        ' The F suffix keeps the comparison in Single. Against the
                                        ' Double 0.01, a Single 0.01 would still count as less,
                                        ' because its stored value is slightly below 0.01.
                                        If i < 0.01F Then   ' Step 0.001で、表示しようとして2分の1等になる不具合が出るため、ループ内では0.01以下すべて＝Int(i*10000)/10000と表示してよい。
                                            i = Int(i * 1000) / 1000
                                            選択薬剤名.ListBox研末の量.Items.Add(i)     'もし0.001刻みであれば、i<0.01にて、i = Int(i * 1000) / 1000  と表示してよい。
                                        Else
                                            ' Once the counter reaches 0.01, the fixed hundredths
                                            ' 0.01 to 0.1 are listed, each only if it does not
                                            ' exceed the maximum. i then ends on the maximum, so
                                            ' the next 0.001 step passes the loop limit and this
                                            ' list is added once.
                                            i = 0.01
                                            If i <= Val(reader("研末薬最高量")) Then 選択薬剤名.ListBox研末の量.Items.Add(i)
                                            i = 0.02
                                            If i <= Val(reader("研末薬最高量")) Then 選択薬剤名.ListBox研末の量.Items.Add(i)
                                            i = 0.03
                                            If i <= Val(reader("研末薬最高量")) Then 選択薬剤名.ListBox研末の量.Items.Add(i)
                                            i = 0.04
                                            If i <= Val(reader("研末薬最高量")) Then 選択薬剤名.ListBox研末の量.Items.Add(i)
                                            i = 0.05
                                            If i <= Val(reader("研末薬最高量")) Then 選択薬剤名.ListBox研末の量.Items.Add(i)
                                            i = 0.06
                                            If i <= Val(reader("研末薬最高量")) Then 選択薬剤名.ListBox研末の量.Items.Add(i)
                                            i = 0.07
                                            If i <= Val(reader("研末薬最高量")) Then 選択薬剤名.ListBox研末の量.Items.Add(i)
                                            i = 0.08
                                            If i <= Val(reader("研末薬最高量")) Then 選択薬剤名.ListBox研末の量.Items.Add(i)
                                            i = 0.09
                                            If i <= Val(reader("研末薬最高量")) Then 選択薬剤名.ListBox研末の量.Items.Add(i)
                                            i = 0.1
                                            If i <= Val(reader("研末薬最高量")) Then 選択薬剤名.ListBox研末の量.Items.Add(i)

                                            '研末最高量を研末最低量〜研末最高量の配列に格納する。
                                            i = Val(reader("研末薬最高量"))
                                            選択薬剤名.ListBox研末の量.Items.Add(i)
                                        End If
                                    Next


                                ElseIf Val(reader("研末薬最低量")) < 0.1 Then
                                    i = Val(reader("研末薬最低量"))
                                    ' Minimum from 0.01 to below 0.1. The limit is the maximum
                                    ' plus 0.01 so the drifting counter still reaches the maximum.
                                    ' Adding 0.001 after listing puts the counter just above the
                                    ' next hundredth, so truncation lands on it and not one below,
                                    ' e.g. 0.05 becomes 0.051, the step gives 0.061, and that is
                                    ' listed as 0.06.
                                    For i = Val(reader("研末薬最低量")) To Val(reader("研末薬最高量")) + 0.01 Step 0.01
                                        If i < 0.1F Then   ' Step 0.001で、表示しようとして2分の1等になる不具合が出るため、ループ内では0.01以下すべて＝Int(i*10000)/10000と表示してよい。
                                            i = Int(i * 100) / 100
                                            選択薬剤名.ListBox研末の量.Items.Add(i)     'もし0.001刻みであれば、i<0.01にて、i = Int(i * 1000) / 1000  と表示してよい。
                                            i += 0.001
                                        ElseIf i < 0.39F Then    ' Step 0.01で、表示しようとしたとき、0.1 0.2とはならず、0.09999999等になる不具合が出るため、ループ内では0.39以下すべて＝Int((i+0.041)*100)/100と表示してよい。
                                            i = Int(i * 100) / 100
                                            選択薬剤名.ListBox研末の量.Items.Add(i)     'もし0.001刻みであれば、i<0.01にて、i = Int(i * 1000) / 1000  と表示してよい。
                                            ' From 0.1 up to 0.39 the +0.041 and the 0.01 step
                                            ' move 0.05 at a time. For example 0.1 becomes 0.141,
                                            ' then 0.151, listed as 0.15, then 0.2 and so on. 0.35
                                            ' becomes 0.401, which falls into the tenths branch
                                            ' and is listed as 0.4.
                                            i = Int((i + 0.041) * 1000) / 1000
                                        Else
                                            ' At 0.39 and above the list goes in tenths. i is set
                                            ' to the next tenth and the following truncation drops
                                            ' the 0.01 step, e.g. 0.4 becomes 0.5, the step gives
                                            ' 0.51, and that is listed as 0.5.
                                            i = Int(i * 10) / 10
                                            選択薬剤名.ListBox研末の量.Items.Add(i)     'もし0.001刻みであれば、i<0.01にて、i = Int(i * 1000) / 1000  と表示してよい。
                                            i = Int((i + 0.1) * 100) / 100
                                        End If
                                    Next


                                ElseIf Val(reader("研末薬最低量")) < 0.7 Then
                                    i = Val(reader("研末薬最低量"))
                                    ' Minimum from 0.1 to below 0.7: tenths up to 1.0, with the
                                    ' +0.001 and +0.041 offsets keeping truncation on the intended
                                    ' tenth. At 1.1 or more only 1.5, 2 and 2.5 within the maximum
                                    ' follow, e.g. min 0.3 and max 2 give 0.3, 0.4 to 1.0, then
                                    ' 1.5 and 2.
                                    For i = Val(reader("研末薬最低量")) To Val(reader("研末薬最高量")) Step 0.1
                                        If i < 0.5 Then   ' Step 0.001で、表示しようとして2分の1等になる不具合が出るため、ループ内では0.01以下すべて＝Int(i*10000)/10000と表示してよい。
                                            i = Int(i * 100) / 100
                                            選択薬剤名.ListBox研末の量.Items.Add(i)     'もし0.001刻みであれば、i<0.01にて、i = Int(i * 1000) / 1000  と表示してよい。
                                            i += 0.001
                                        ElseIf i < 1.1F Then    ' Step 0.01で、表示しようとしたとき、0.1 0.2とはならず、0.09999999等になる不具合が出るため、ループ内では0.39以下すべて＝Int((i+0.041)*100)/100と表示してよい。
                                            i = Int(i * 10) / 10
                                            選択薬剤名.ListBox研末の量.Items.Add(i)     'もし0.001刻みであれば、i<0.01にて、i = Int(i * 1000) / 1000  と表示してよい。
                                            i = Int((i + 0.041) * 100) / 100
                                        Else
                                            ' Exit For is required. Without it the counter would
                                            ' step on from 2.5 and, with a maximum of 2.6 or more,
                                            ' list 1.5, 2 and 2.5 again.
                                            i = 1.5
                                            If i <= Val(reader("研末薬最高量")) Then 選択薬剤名.ListBox研末の量.Items.Add(i)
                                            i = 2.0
                                            If i <= Val(reader("研末薬最高量")) Then 選択薬剤名.ListBox研末の量.Items.Add(i)
                                            i = 2.5
                                            If i <= Val(reader("研末薬最高量")) Then 選択薬剤名.ListBox研末の量.Items.Add(i)
                                            Exit For
                                        End If
                                    Next
                                    ' The maximum is appended after the loop unless it is 1.5 or
                                    ' 2, which the fixed list already holds. So 1.1 to 1.4 appear
                                    ' only when one of them is the maximum.
                                    i = Val(reader("研末薬最高量"))
                                    If Not i = 1.5 And Not i = 2 Then 選択薬剤名.ListBox研末の量.Items.Add(i)

                                ElseIf Val(reader("研末薬最低量")) < 2 Then
                                    i = Val(reader("研末薬最低量"))
                                    ' Minimum from 0.7 to below 2: 0.5 steps up to the maximum
                                    ' plus 0.4, which lets drift still reach the maximum without
                                    ' going a whole step past it. Below 1 the list uses tenths,
                                    ' from 1 to below 1.4 whole numbers, and tenths above that,
                                    ' e.g. min 0.8 and max 3 give 0.8, 1, 1.5, 2, 2.5, 3.
                                    For i = Val(reader("研末薬最低量")) To Val(reader("研末薬最高量")) + 0.4 Step 0.5
                                        If i < 1 Then   ' Step 0.001で、表示しようとして2分の1等になる不具合が出るため、ループ内では0.01以下すべて＝Int(i*10000)/10000と表示してよい。
                                            i = Int(i * 10) / 10
                                            選択薬剤名.ListBox研末の量.Items.Add(i)     'もし0.001刻みであれば、i<0.01にて、i = Int(i * 1000) / 1000  と表示してよい。
                                            i += 0.001
                                        ElseIf i < 1.4F Then    ' Step 0.01で、表示しようとしたとき、0.1 0.2とはならず、0.09999999等になる不具合が出るため、ループ内では0.39以下すべて＝Int((i+0.041)*100)/100と表示してよい。
                                            i = Int(i * 1) / 1
                                            選択薬剤名.ListBox研末の量.Items.Add(i)     'もし0.001刻みであれば、i<0.01にて、i = Int(i * 1000) / 1000  と表示してよい。
                                            i = Int(i * 100) / 100
                                        Else
                                            i = Int(i * 10) / 10
                                            選択薬剤名.ListBox研末の量.Items.Add(i)     'もし0.001刻みであれば、i<0.01にて、i = Int(i * 1000) / 1000  と表示してよい。
                                            i = Int(i * 100) / 100
                                        End If
                                    Next

                                Else
                                    i = Val(reader("研末薬最低量"))
                                    ' Minimum 2 or more: the same pattern, with the thresholds
                                    ' moved to 2.5 and 5.
                                    For i = Val(reader("研末薬最低量")) To Val(reader("研末薬最高量")) + 0.4 Step 0.5
                                        If i < 2.5 Then   ' Step 0.001で、表示しようとして2分の1等になる不具合が出るため、ループ内では0.01以下すべて＝Int(i*10000)/10000と表示してよい。
                                            i = Int(i * 10) / 10
                                            選択薬剤名.ListBox研末の量.Items.Add(i)     'もし0.001刻みであれば、i<0.01にて、i = Int(i * 1000) / 1000  と表示してよい。
                                            i += 0.001
                                        ElseIf i < 5 Then    ' Step 0.01で、表示しようとしたとき、0.1 0.2とはならず、0.09999999等になる不具合が出るため、ループ内では0.39以下すべて＝Int((i+0.041)*100)/100と表示してよい。
                                            i = Int(i * 1) / 1
                                            選択薬剤名.ListBox研末の量.Items.Add(i)     'もし0.001刻みであれば、i<0.01にて、i = Int(i * 1000) / 1000  と表示してよい。
                                            i = Int(i * 100) / 100
                                        Else
                                            i = Int(i * 10) / 10
                                            選択薬剤名.ListBox研末の量.Items.Add(i)     'もし0.001刻みであれば、i<0.01にて、i = Int(i * 1000) / 1000  と表示してよい。
                                            i = Int(i * 100) / 100
                                        End If
                                    Next
                                End If


                                選択薬剤名.TextBox効能インデックス表示.Text = GF(reader("効能インデックス"))
                                選択薬剤名.TextBox症候インデックス.Text = GF(reader("症候インデックス"))
                                選択薬剤名.TextBox効能と応用.Text = GF(reader("効能と応用"))
                                選択薬剤名.TextBox臨床使用の要点.Text = GF(reader("臨床使用の要点"))
                                選択薬剤名.TextBox生薬使用の注意点.Text = GF(reader("注意"))
                                選択薬剤名.Label参考.Text = GF(reader("参考"))

                                '属類で複数選択の生薬がある場合（当帰など）は複数回表示される、その場合、検索のある行（各漢方方剤構成生薬が一致した行）を選択している方剤構成生薬（選択方剤構成生薬）で置き換える必要がある。ただし、当帰・頭尾と頭尾を使って方剤検索した場合、当帰・頭尾を選択しているのであるから頭尾という本来の属類先頭生薬に置き換える必要がある。これが生薬マスターから選択された生薬の先頭の生薬名　である。
                                選択薬剤名.Label生薬マスターから選択された生薬の先頭の生薬名.Text = 各漢方方剤構成生薬

                                選択薬剤名.ShowDialog()
                            End Using ' Dispose()が自動的に呼び出される

                        Else
                            ' 保険未収載I must be the index of the row just added, i.e. the row count
                            ' before the increment. It is ByRef, so the caller's count advances
                            ' with each herb added.
                            With clone表紙_漢方処方加減
                                .DataGridView薬価未収載薬品.RowCount += 1

                                'とりあえず基本処方記載順に表示
                                .DataGridView薬価未収載薬品.Item(0, 保険未収載I).Value = reader("処方箋選択名1")
                                ' Column 1 always holds the unit g. Columns 6 and 7 carry the
                                ' master number and the cut base name.
                                .DataGridView薬価未収載薬品.Item(1, 保険未収載I).Value = "g"
                                .DataGridView薬価未収載薬品.Item(2, 保険未収載I).Value = reader("寒熱")
                                .DataGridView薬価未収載薬品.Item(3, 保険未収載I).Value = reader("味")
                                .DataGridView薬価未収載薬品.Item(4, 保険未収載I).Value = reader("効能インデックス")
                                .DataGridView薬価未収載薬品.Item(5, 保険未収載I).Value = reader("帰経")

                                .DataGridView薬価未収載薬品.Item(6, 保険未収載I).Value = reader("生薬マスタNo")
                                .DataGridView薬価未収載薬品.Item(7, 保険未収載I).Value = 各漢方方剤構成生薬
                                保険未収載I += 1
                            End With

                        End If
                    Else
                        If 投与量指定の有無 = "with_gram" Then
                            Using 選択薬剤名 As New Form投与量選択()
                                '　選択できる生薬が返ってきたので、薬剤情報を表示させ、煎薬の量、研末の量を選択する。
                                選択薬剤名.Label稀少マーク.Visible = False
                                選択薬剤名.Label薬価収載の有無.Text = "薬価収載"
                                投与量選択画面への生薬データ表示(選択薬剤名, reader)

                                '属類で複数選択の生薬がある場合（当帰など）は複数回表示される、その場合、検索のある行（各漢方方剤構成生薬が一致した行）を選択している方剤構成生薬（選択方剤構成生薬）で置き換える必要がある。ただし、当帰・頭尾と頭尾を使って方剤検索した場合、当帰・頭尾を選択しているのであるから頭尾という本来の属類先頭生薬に置き換える必要がある。これが生薬マスターから選択された生薬の先頭の生薬名　である。
                                選択薬剤名.Label生薬マスターから選択された生薬の先頭の生薬名.Text = 各漢方方剤構成生薬

                                選択薬剤名.ShowDialog()
                            End Using ' Dispose()が自動的に呼び出される

                        Else
                            ' The same row rule applies to the listed grid with 保険収載I.
                            With clone表紙_漢方処方加減
                                .DataGridView薬価収載薬品.RowCount += 1

                                'とりあえず基本処方記載順に表示
                                .DataGridView薬価収載薬品.Item(0, 保険収載I).Value = reader("処方箋選択名1")
                                .DataGridView薬価収載薬品.Item(1, 保険収載I).Value = "g"
                                .DataGridView薬価収載薬品.Item(2, 保険収載I).Value = reader("寒熱")
                                .DataGridView薬価収載薬品.Item(3, 保険収載I).Value = reader("味")
                                .DataGridView薬価収載薬品.Item(4, 保険収載I).Value = reader("効能インデックス")
                                .DataGridView薬価収載薬品.Item(5, 保険収載I).Value = reader("帰経")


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

        command.Dispose()
        cn.Dispose()
        'ConnectionはUsingステートメントの外部で宣言しDisposeする
        '''''''''SQL 生薬マスタ　最初の方剤構成検索（保険処理に生薬があるもの＝ここでは薬価収載もしくは、薬価収載だが使用制限がある、もしくはオウレン、カリン等の薬価未収載）ここまで

        If 生薬マスターにあるか = "無" Then
            表紙_漢方処方加減.TextBox未分析の構成生薬.Text = 表紙_漢方処方加減.TextBox未分析の構成生薬.Text & 選択方剤構成内容 & "　"
        End If
    End Sub


End Class
