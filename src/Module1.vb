' Provides the state and procedures the forms share: the database folder, one module-wide
' connection/command/reader, references to the open forms and the prescription-line array.
' DataGridで選んだ生薬の量を決める opens the database, reads one 生薬マスタ row and fills Form投与量選択 from it. It
' does this through 投与量選択画面への生薬データ表示 for the labels and dose lists, and through 生薬選択 for the
' leading herb name. It then shows the form as a dialog and closes the connection. 重複投薬チェック needs
' clone表紙_漢方処方加減 to be set first, because it reads that form's two grids directly.
Imports System.Data.OleDb

''' <summary>
''' フォーム間で共有する変数と手続き。
''' </summary>
Module Module1

    'データベース（生薬dbVer3.MDB）のあるフォルダ＝part.exeのあるフォルダ
    Public FilePath As String = My.Application.Info.DirectoryPath

    'データベース関係を定義（Form類似処方リストが使う）
    Public cn As New OleDbConnection    'データベース
    ''' <summary>
    ''' Module-wide, so every call of DataGridで選んだ生薬の量を決める replaces the command and reader held
    ''' here.
    ''' </summary>
    Public command As OleDbCommand  'レコード操作
    Public reader As OleDbDataReader    'レコードの読込み

    '各フォームの参照
    Public clone表紙_漢方処方加減 As 表紙_漢方処方加減
    ''' <summary>
    ''' These start as Nothing; a form must assign its own reference before any procedure here
    ''' dereferences it.
    ''' </summary>
    Public clone基本処方選択 As Form基本処方選択
    Public clone方剤登録_修正 As Form方剤登録_修正
    Public clone方剤構成の生薬選択 As Form方剤構成の生薬選択
    Public clone生薬の名前で薬を選択 As Form生薬の名前で薬を選択
    Public clone症状で構成生薬を選択 As Form症状で構成生薬を選択
    Public clone処方箋印刷の設定 As Form処方箋印刷の設定

    '処方箋の各行（Form市販処方箋への印刷画面が0から59まで読む）
    Public 処方箋記入各行内容(59) As String

    ''' <summary>
    ''' DBNullまたはNothingのフィールドを""として、フィールドの文字列を返す。
    ''' </summary>
    Public Function GF(ByVal フィールド As Object) As String
        ' OrElse tests DBNull first, so a DBNull field never reaches CStr; any other value is
        ' converted as text, e.g. the number 12 gives "12".
        If IsDBNull(フィールド) OrElse フィールド Is Nothing Then
            Return ""
        End If
        Return CStr(フィールド)
    End Function

    ''' <summary>
    ''' 生薬マスタNoが表紙の薬価収載薬品か薬価未収載薬品の7列目（ID）にあれば、重複投薬を"有"にして知らせる。
    ''' </summary>
    Public Sub 重複投薬チェック(ByVal 生薬マスタNo As Integer, ByRef 重複投薬 As String)
        ' The two grids are scanned in this order, and the first match in either one ends the
        ' whole sub, so at most one message appears.
        For Each 処方 As DataGridView In {clone表紙_漢方処方加減.DataGridView薬価収載薬品, clone表紙_漢方処方加減.DataGridView薬価未収載薬品}
            ' Stops at RowCount - 2, leaving out the last row (the new-row line when the grid
            ' allows adding rows); with 0 or 1 rows nothing is scanned.
            For 行 As Integer = 0 To 処方.RowCount - 2
                ' Column index 6 is the seventh (ID) column; Val turns its text into a number, so
                ' "12" matches 生薬マスタNo 12.
                If Val(GF(処方(6, 行).Value)) = 生薬マスタNo Then
                    重複投薬 = "有"
                    ' 重複投薬 is only ever set to "有" here, never cleared, so the caller must give it
                    ' its starting value.
                    MsgBox(処方(0, 行).Value & " は既に処方されています。")
                    Exit Sub
                End If
            Next
        Next
    End Sub

    ''' <summary>
    ''' 一覧で選んだ生薬の生薬マスタを読み、Form投与量選択で量を決める。
    ''' </summary>
    Public Sub DataGridで選んだ生薬の量を決める(ByVal 生薬マスタNo As Integer)
        ' Filled through the ByRef argument of 生薬選択 below.
        Dim 先頭の生薬名 As String = ""

        ' The connection string is rebuilt from FilePath on every call, so the shared cn always
        ' points at 生薬dbVer3.MDB in the program's folder.
        cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source='" & FilePath & "\生薬dbVer3.MDB';"
        cn.Open()
        command = cn.CreateCommand()
        command.CommandText = "SELECT 生薬マスタNo, 漢字名前, 保険名前, 処方箋選択名1, 味, 寒熱, 帰経, 量, 煎じ薬最低量, 煎じ薬最高量, 研末薬最低量, 研末薬最高量, 効能インデックス, 症候インデックス, 効能と応用, 臨床使用の要点, 参考, 注意  FROM 生薬マスタ  WHERE 生薬マスタNo = ?"
        ' OleDb binds "?" by position, so this single value fills the single "?" in the WHERE
        ' clause whatever name is given.
        command.Parameters.AddWithValue("@生薬マスタNo", 生薬マスタNo)
        reader = command.ExecuteReader()

        ' When no row has this number, no dialog opens and the sub goes straight to closing the
        ' connection.
        If reader.Read() Then
            ' Using disposes the dialog once ShowDialog returns, so any result must be taken from
            ' it inside this block.
            Using 投与量選択画面 As New Form投与量選択()
                投与量選択画面.Label稀少マーク.Visible = (GF(reader("保険名前")) = "稀少")
                ' Both an empty insurance name and "稀少" count as not listed; any other text counts
                ' as listed.
                If GF(reader("保険名前")) = "" Or GF(reader("保険名前")) = "稀少" Then
                    投与量選択画面.Label薬価収載の有無.Text = "薬価未収載"
                Else
                    投与量選択画面.Label薬価収載の有無.Text = "薬価収載"
                End If
                投与量選択画面への生薬データ表示(投与量選択画面, reader)

                生薬選択(GF(reader("漢字名前")), 先頭の生薬名)
                投与量選択画面.Label生薬マスターから選択された生薬の先頭の生薬名.Text = 先頭の生薬名

                投与量選択画面.ShowDialog()
            End Using
        End If

        ' Runs after the Using block, so the connection stays open while the dialog is shown.
        cn.Close()
        command.Dispose()
        cn.Dispose()
    End Sub

    ''' <summary>
    ''' 生薬マスタの行から、Form投与量選択の表示と煎薬・研末の量のリストを作る。
    ''' </summary>
    Public Sub 投与量選択画面への生薬データ表示(ByVal 投与量選択画面 As Form投与量選択, ByVal reader As OleDbDataReader)
        ' Single is used as the loop variable; repeated fractional steps drift slightly, and the
        ' truncations below exist to counter that drift.
        Dim i As Single '煎じ薬・服用量

        投与量選択画面.LabelID.Text = reader("生薬マスタNo")
        投与量選択画面.TextBox薬剤名.Text = reader("漢字名前")

        投与量選択画面.Label処方箋名称.Text = GF(reader("処方箋選択名1"))
        投与量選択画面.Label味.Text = GF(reader("味"))
        投与量選択画面.Label寒熱.Text = GF(reader("寒熱"))
        投与量選択画面.Label経絡.Text = GF(reader("帰経"))
        投与量選択画面.TextBox量.Text = GF(reader("量"))

        投与量選択画面.ListBox煎薬の量.Items.Clear()

        ' Minimums below 19 get 0.5 steps; for min 1 and max 6, values up to 3.5 come from the
        ' first test (1, 1.5 … 3.5), and only whole numbers above 3 come from the second (4, 5,
        ' 6), so 4.5 and 5.5 are left out.
        If Val(GF(reader("煎じ薬最低量"))) < 19 Then
            For i = Val(reader("煎じ薬最低量")) To Val(reader("煎じ薬最高量")) Step 0.5
                If i <= 3.5 Then
                    投与量選択画面.ListBox煎薬の量.Items.Add(i)
                End If
                If (i = Int(i)) And i > 3 Then
                    ' Whole numbers 21, 23, 27 and 29 are kept out of the decoction list.
                    If Not i = 21 And Not i = 23 And Not i = 27 And Not i = 29 Then
                        投与量選択画面.ListBox煎薬の量.Items.Add(i)
                    End If
                End If
            Next
        Else
            '　5の倍数だけの生薬　
            For i = reader("煎じ薬最低量") To reader("煎じ薬最高量") Step 5
                ' In the step-5 branch, min 20 and max 30 give 20, 25 and 30, all from the
                ' whole-number test.
                If i <= 3.5 Then
                    投与量選択画面.ListBox煎薬の量.Items.Add(i)
                End If
                If (i = Int(i)) And i > 3 Then
                    投与量選択画面.ListBox煎薬の量.Items.Add(i)
                End If
            Next
        End If

        投与量選択画面.ListBox研末の量.Items.Clear()

        ' "未" as the minimum leaves the powder list empty for this herb.
        If reader("研末薬最低量") <> "未" Then

            '研末のリストボックスへの格納
            If Val(reader("研末薬最低量")) < 0.01 Then
                ' Minimums below 0.01 step by 0.001; values under 0.01 are truncated to
                ' thousandths before being added.
                For i = Val(reader("研末薬最低量")) To Val(reader("研末薬最高量")) Step 0.001
                    If i < 0.01F Then   ' Step 0.001で、表示しようとして2分の1等になる不具合が出るため、ループ内では0.01以下すべて＝Int(i*10000)/10000と表示してよい。
                        i = Int(i * 1000) / 1000
                        投与量選択画面.ListBox研末の量.Items.Add(i)     'もし0.001刻みであれば、i<0.01にて、i = Int(i * 1000) / 1000  と表示してよい。
                    Else
                        ' Once i reaches 0.01, this branch adds 0.01 through 0.1 where each is
                        ' within the maximum, then adds the maximum itself. That leaves i equal to
                        ' the maximum, so the next step pushes it past the limit and ends the
                        ' loop.
                        i = 0.01
                        If i <= Val(reader("研末薬最高量")) Then 投与量選択画面.ListBox研末の量.Items.Add(i)
                        i = 0.02
                        If i <= Val(reader("研末薬最高量")) Then 投与量選択画面.ListBox研末の量.Items.Add(i)
                        i = 0.03
                        If i <= Val(reader("研末薬最高量")) Then 投与量選択画面.ListBox研末の量.Items.Add(i)
                        i = 0.04
                        If i <= Val(reader("研末薬最高量")) Then 投与量選択画面.ListBox研末の量.Items.Add(i)
                        i = 0.05
                        If i <= Val(reader("研末薬最高量")) Then 投与量選択画面.ListBox研末の量.Items.Add(i)
                        i = 0.06
                        If i <= Val(reader("研末薬最高量")) Then 投与量選択画面.ListBox研末の量.Items.Add(i)
                        i = 0.07
                        If i <= Val(reader("研末薬最高量")) Then 投与量選択画面.ListBox研末の量.Items.Add(i)
                        i = 0.08
                        If i <= Val(reader("研末薬最高量")) Then 投与量選択画面.ListBox研末の量.Items.Add(i)
                        i = 0.09
                        If i <= Val(reader("研末薬最高量")) Then 投与量選択画面.ListBox研末の量.Items.Add(i)
                        i = 0.1
                        If i <= Val(reader("研末薬最高量")) Then 投与量選択画面.ListBox研末の量.Items.Add(i)

                        '研末最高量を研末最低量〜研末最高量の配列に格納する。
                        i = Val(reader("研末薬最高量"))
                        投与量選択画面.ListBox研末の量.Items.Add(i)
                    End If
                Next


            ElseIf Val(reader("研末薬最低量")) < 0.1 Then
                i = Val(reader("研末薬最低量"))
                ' Steps by 0.01 up to max + 0.01, in three bands. Under 0.1, i is truncated to
                ' hundredths and nudged by 0.001 so a value just below the next hundredth is not
                ' truncated down twice. From 0.1, 0.1 is added and i becomes 0.141; the loop step
                ' makes it 0.151, which is added as 0.15, so this band moves in 0.05 steps.
                For i = Val(reader("研末薬最低量")) To Val(reader("研末薬最高量")) + 0.01 Step 0.01
                    If i < 0.1F Then   ' Step 0.001で、表示しようとして2分の1等になる不具合が出るため、ループ内では0.01以下すべて＝Int(i*10000)/10000と表示してよい。
                        i = Int(i * 100) / 100
                        投与量選択画面.ListBox研末の量.Items.Add(i)     'もし0.001刻みであれば、i<0.01にて、i = Int(i * 1000) / 1000  と表示してよい。
                        i += 0.001
                    ElseIf i < 0.39F Then    ' Step 0.01で、表示しようとしたとき、0.1 0.2とはならず、0.09999999等になる不具合が出るため、ループ内では0.39以下すべて＝Int((i+0.041)*100)/100と表示してよい。
                        i = Int(i * 100) / 100
                        投与量選択画面.ListBox研末の量.Items.Add(i)     'もし0.001刻みであれば、i<0.01にて、i = Int(i * 1000) / 1000  と表示してよい。
                        i = Int((i + 0.041) * 1000) / 1000
                    Else
                        ' From 0.39 up, i is cut to tenths and set to the next tenth; the loop's
                        ' 0.01 step is then removed by the next truncation, e.g. 0.4 then 0.51,
                        ' added as 0.5.
                        i = Int(i * 10) / 10
                        投与量選択画面.ListBox研末の量.Items.Add(i)     'もし0.001刻みであれば、i<0.01にて、i = Int(i * 1000) / 1000  と表示してよい。
                        i = Int((i + 0.1) * 100) / 100
                    End If
                Next


            ElseIf Val(reader("研末薬最低量")) < 0.7 Then
                i = Val(reader("研末薬最低量"))
                ' Steps by 0.1. Under 0.5, values are truncated to hundredths; below 1.1, e.g. 0.5
                ' becomes 0.54 and the step gives 0.64, added as 0.6. After 1.0 the next i is
                ' 1.14, which falls to the Else branch.
                For i = Val(reader("研末薬最低量")) To Val(reader("研末薬最高量")) Step 0.1
                    If i < 0.5 Then   ' Step 0.001で、表示しようとして2分の1等になる不具合が出るため、ループ内では0.01以下すべて＝Int(i*10000)/10000と表示してよい。
                        i = Int(i * 100) / 100
                        投与量選択画面.ListBox研末の量.Items.Add(i)     'もし0.001刻みであれば、i<0.01にて、i = Int(i * 1000) / 1000  と表示してよい。
                        i += 0.001
                    ElseIf i < 1.1F Then    ' Step 0.01で、表示しようとしたとき、0.1 0.2とはならず、0.09999999等になる不具合が出るため、ループ内では0.39以下すべて＝Int((i+0.041)*100)/100と表示してよい。
                        i = Int(i * 10) / 10
                        投与量選択画面.ListBox研末の量.Items.Add(i)     'もし0.001刻みであれば、i<0.01にて、i = Int(i * 1000) / 1000  と表示してよい。
                        i = Int((i + 0.041) * 100) / 100
                    Else
                        ' From 1.1 up, the list jumps to fixed values 1.5, 2 and 2.5 (each only if
                        ' within the maximum) and the loop ends.
                        i = 1.5
                        If i <= Val(reader("研末薬最高量")) Then 投与量選択画面.ListBox研末の量.Items.Add(i)
                        i = 2.0
                        If i <= Val(reader("研末薬最高量")) Then 投与量選択画面.ListBox研末の量.Items.Add(i)
                        i = 2.5
                        If i <= Val(reader("研末薬最高量")) Then 投与量選択画面.ListBox研末の量.Items.Add(i)
                        Exit For
                    End If
                Next
                i = Val(reader("研末薬最高量"))
                ' The maximum is appended afterwards unless it is 1.5 or 2, which the fixed values
                ' above already add when they reach that high.
                If Not i = 1.5 And Not i = 2 Then 投与量選択画面.ListBox研末の量.Items.Add(i)

            ElseIf Val(reader("研末薬最低量")) < 2 Then
                i = Val(reader("研末薬最低量"))
                ' Steps by 0.5 with the limit raised by 0.4, so a value at the maximum is still
                ' reached despite drift, but no further step is. For min 0.5 and max 2 the list is
                ' 0.5, 1, 1.5, 2.
                For i = Val(reader("研末薬最低量")) To Val(reader("研末薬最高量")) + 0.4 Step 0.5
                    If i < 1 Then   ' Step 0.001で、表示しようとして2分の1等になる不具合が出るため、ループ内では0.01以下すべて＝Int(i*10000)/10000と表示してよい。
                        i = Int(i * 10) / 10
                        投与量選択画面.ListBox研末の量.Items.Add(i)     'もし0.001刻みであれば、i<0.01にて、i = Int(i * 1000) / 1000  と表示してよい。
                        i += 0.001
                    ElseIf i < 1.4F Then    ' Step 0.01で、表示しようとしたとき、0.1 0.2とはならず、0.09999999等になる不具合が出るため、ループ内では0.39以下すべて＝Int((i+0.041)*100)/100と表示してよい。
                        ' Between 1 and 1.4 the value is shown as a whole number.
                        i = Int(i * 1) / 1
                        投与量選択画面.ListBox研末の量.Items.Add(i)     'もし0.001刻みであれば、i<0.01にて、i = Int(i * 1000) / 1000  と表示してよい。
                        i = Int(i * 100) / 100
                    Else
                        i = Int(i * 10) / 10
                        投与量選択画面.ListBox研末の量.Items.Add(i)     'もし0.001刻みであれば、i<0.01にて、i = Int(i * 1000) / 1000  と表示してよい。
                        i = Int(i * 100) / 100
                    End If
                Next

            Else
                i = Val(reader("研末薬最低量"))
                ' Same 0.5 stepping as above, with bands at 2.5 (tenths), 5 (whole numbers) and
                ' above 5 (tenths).
                For i = Val(reader("研末薬最低量")) To Val(reader("研末薬最高量")) + 0.4 Step 0.5
                    If i < 2.5 Then   ' Step 0.001で、表示しようとして2分の1等になる不具合が出るため、ループ内では0.01以下すべて＝Int(i*10000)/10000と表示してよい。
                        i = Int(i * 10) / 10
                        投与量選択画面.ListBox研末の量.Items.Add(i)     'もし0.001刻みであれば、i<0.01にて、i = Int(i * 1000) / 1000  と表示してよい。
                        i += 0.001
                    ElseIf i < 5 Then    ' Step 0.01で、表示しようとしたとき、0.1 0.2とはならず、0.09999999等になる不具合が出るため、ループ内では0.39以下すべて＝Int((i+0.041)*100)/100と表示してよい。
                        i = Int(i * 1) / 1
                        投与量選択画面.ListBox研末の量.Items.Add(i)     'もし0.001刻みであれば、i<0.01にて、i = Int(i * 1000) / 1000  と表示してよい。
                        i = Int(i * 100) / 100
                    Else
                        i = Int(i * 10) / 10
                        投与量選択画面.ListBox研末の量.Items.Add(i)     'もし0.001刻みであれば、i<0.01にて、i = Int(i * 1000) / 1000  と表示してよい。
                        i = Int(i * 100) / 100
                    End If
                Next
            End If
        End If


        投与量選択画面.TextBox効能インデックス表示.Text = GF(reader("効能インデックス"))
        投与量選択画面.TextBox症候インデックス.Text = GF(reader("症候インデックス"))
        投与量選択画面.TextBox効能と応用.Text = GF(reader("効能と応用"))
        投与量選択画面.TextBox臨床使用の要点.Text = GF(reader("臨床使用の要点"))
        投与量選択画面.TextBox生薬使用の注意点.Text = GF(reader("注意"))
        投与量選択画面.Label参考.Text = GF(reader("参考"))
    End Sub

    ''' <summary>
    ''' Cuts the name at the first "･" or "・", then at the first "(" or "（" in what is left. For
    ''' example, "桂枝(去皮)・酒" gives "桂枝"; a name with none of these marks is returned whole.
    ''' </summary>
    Public Sub 生薬選択(ByRef 生薬の名前漢字 As String, ByRef 選択された生薬 As String)
        '「･」「・」の前までを生薬名とする
        If InStr(生薬の名前漢字, "･") = 0 And InStr(生薬の名前漢字, "・") = 0 Then
            選択された生薬 = 生薬の名前漢字
        ElseIf InStr(生薬の名前漢字, "･") = 0 Then
            選択された生薬 = Strings.Left(生薬の名前漢字, InStr(生薬の名前漢字, "・") - 1)
        ElseIf InStr(生薬の名前漢字, "・") = 0 Then
            選択された生薬 = Strings.Left(生薬の名前漢字, InStr(生薬の名前漢字, "･") - 1)
        ElseIf InStr(生薬の名前漢字, "･") > 0 And InStr(生薬の名前漢字, "・") > 0 Then
            ' When both separators appear, the one that comes earlier in the name decides the cut.
            If InStr(生薬の名前漢字, "･") > InStr(生薬の名前漢字, "・") Then
                選択された生薬 = Strings.Left(生薬の名前漢字, InStr(生薬の名前漢字, "・") - 1)
            Else
                選択された生薬 = Strings.Left(生薬の名前漢字, InStr(生薬の名前漢字, "･") - 1)
            End If
        End If

        '括弧の前までを生薬名とする
        If InStr(選択された生薬, "(") = 0 And InStr(選択された生薬, "（") = 0 Then
        ElseIf InStr(選択された生薬, "(") > 0 Then
            選択された生薬 = Strings.Left(選択された生薬, InStr(選択された生薬, "(") - 1)
        ElseIf InStr(選択された生薬, "（") > 0 Then
            選択された生薬 = Strings.Left(選択された生薬, InStr(選択された生薬, "（") - 1)
        End If
    End Sub

End Module
