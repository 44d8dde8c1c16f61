' Lets the user pick a symptom from up to 32 combo boxes, then lists the 生薬マスタ rows whose 症候インデックス
' contains that symptom. On load, the form builds parallel arrays of combo boxes and number labels
' and fills their default texts and item lists from two Access tables through the Jet OLE DB
' provider. Choosing an item copies its text into Label選択された検索語, enlarges the form and runs three
' queries in a fixed order, appending rows tagged 保, 自 and 稀 to the grid. Clicking a grid row
' reads its master number from column 6 and passes it to a duplicate check before the next step.
' All database work shares the cn, command and reader fields, so these methods run one at a time.
Imports System.Data.OleDb
Public Class Form症状で構成生薬を選択
    ''' <summary>
    ''' Each database method sets ConnectionString, opens, and then closes and disposes these shared
    ''' fields itself.
    ''' </summary>
    Public cn As New OleDbConnection
    Public command As OleDbCommand
    Public reader As OleDbDataReader
    ''' <summary>
    ''' Slot i of both arrays belongs to the i-th row of the ordered default-text table, so a combo
    ''' box and its number label always share an index.
    ''' </summary>
    Private 症状選択ComboBoxs() As ComboBox
    Private 症状選択ComboBox番号() As Label
    Private Sub Form症状で構成生薬を選択_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles Me.FormClosed
        clone症状で構成生薬を選択 = Nothing
    End Sub

    ''' <summary>
    ''' The arrays must be built before the fill step, because the fill step writes through them by
    ''' index.
    ''' </summary>
    Private Sub Form症状で構成生薬を選択_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        '従属するformに依存したSDIなWindowについての章(はじめよう C#) Ｐ.３７０
        Me.SetDesktopLocation(0, 32)
        ' 810x406 is the collapsed size; the selection handler switches to 818x768 when a term is
        ' chosen and returns to this size when the term is blank.
        Me.Size = New Size(810, 406)
        コンボボックス配列の作成()
        コンボボックスのTextとにItem登録()

        DataGridView検索結果のリスト.RowHeadersVisible = False                             '1列目ヘッダーは非表示に
        ' Column 0 receives 処方箋選択名1 during a search, so freezing it keeps the name visible while
        ' scrolling sideways.
        DataGridView検索結果のリスト.Columns(0).Frozen = True                              '0列目なら横スクロールしても固定

    End Sub
    Private Sub コンボボックス配列の作成()
        ' ReDim(31) gives 32 slots, 0 to 31, and ComboBoxN goes to slot N-1; the order of the
        ' assignments does not matter.
        ReDim 症状選択ComboBoxs(31)     '0からはじまる
        症状選択ComboBoxs(0) = ComboBox1
        症状選択ComboBoxs(10) = ComboBox11
        症状選択ComboBoxs(1) = ComboBox2
        症状選択ComboBoxs(11) = ComboBox12
        症状選択ComboBoxs(2) = ComboBox3
        症状選択ComboBoxs(12) = ComboBox13
        症状選択ComboBoxs(3) = ComboBox4
        症状選択ComboBoxs(13) = ComboBox14
        症状選択ComboBoxs(4) = ComboBox5
        症状選択ComboBoxs(19) = ComboBox20
        症状選択ComboBoxs(5) = ComboBox6
        症状選択ComboBoxs(14) = ComboBox15
        症状選択ComboBoxs(6) = ComboBox7
        症状選択ComboBoxs(15) = ComboBox16
        症状選択ComboBoxs(7) = ComboBox8
        症状選択ComboBoxs(16) = ComboBox17
        症状選択ComboBoxs(8) = ComboBox9
        症状選択ComboBoxs(17) = ComboBox18
        症状選択ComboBoxs(9) = ComboBox10
        症状選択ComboBoxs(18) = ComboBox19
        '''''''''''''''''''''''''''''''''''''''''''
        症状選択ComboBoxs(20) = ComboBox21
        症状選択ComboBoxs(21) = ComboBox22
        症状選択ComboBoxs(22) = ComboBox23
        症状選択ComboBoxs(23) = ComboBox24
        症状選択ComboBoxs(24) = ComboBox25
        症状選択ComboBoxs(25) = ComboBox26
        症状選択ComboBoxs(26) = ComboBox27
        症状選択ComboBoxs(27) = ComboBox28
        症状選択ComboBoxs(28) = ComboBox29
        症状選択ComboBoxs(29) = ComboBox30
        症状選択ComboBoxs(30) = ComboBox31
        症状選択ComboBoxs(31) = ComboBox32

        ' The labels follow the same rule as the combo boxes: LabelN goes to slot N-1.
        ReDim 症状選択ComboBox番号(31)     '0からはじまる
        症状選択ComboBox番号(0) = Label1
        症状選択ComboBox番号(8) = Label9
        症状選択ComboBox番号(1) = Label2
        症状選択ComboBox番号(9) = Label10
        症状選択ComboBox番号(2) = Label3
        症状選択ComboBox番号(10) = Label11
        症状選択ComboBox番号(3) = Label4
        症状選択ComboBox番号(11) = Label12
        症状選択ComboBox番号(4) = Label5
        症状選択ComboBox番号(12) = Label13
        症状選択ComboBox番号(5) = Label6
        症状選択ComboBox番号(13) = Label14
        症状選択ComboBox番号(6) = Label7
        症状選択ComboBox番号(14) = Label15
        症状選択ComboBox番号(7) = Label8
        症状選択ComboBox番号(15) = Label16
        症状選択ComboBox番号(16) = Label17
        症状選択ComboBox番号(17) = Label18
        症状選択ComboBox番号(18) = Label19
        '''''''''''''''''''''''''''''''''''''''''''
        症状選択ComboBox番号(19) = Label20
        症状選択ComboBox番号(20) = Label21
        症状選択ComboBox番号(21) = Label22
        症状選択ComboBox番号(22) = Label23
        症状選択ComboBox番号(23) = Label24
        症状選択ComboBox番号(24) = Label25
        症状選択ComboBox番号(25) = Label26
        症状選択ComboBox番号(26) = Label27
        症状選択ComboBox番号(27) = Label28
        症状選択ComboBox番号(28) = Label29
        症状選択ComboBox番号(29) = Label30
        症状選択ComboBox番号(30) = Label31
        症状選択ComboBox番号(31) = Label32

        'ComboBoxのイベントハンドラの追加
        For i As Integer = 0 To 31
            ' All 32 boxes share one handler, which uses sender to tell which box changed.
            AddHandler 症状選択ComboBoxs(i).SelectedIndexChanged, AddressOf 症状選択ComboBoxs_SelectedIndexChanged
        Next i


    End Sub
    ''' <summary>
    ''' Two passes over the same database: the first sets each box's default text and number, the
    ''' second loads each box's item list.
    ''' </summary>
    Private Sub コンボボックスのTextとにItem登録()
        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source='" & FilePath & "\生薬dbVer3.MDB';"
        cn.Open()                                                                                               '《データベースをオープンする》
        command = cn.CreateCommand()                                                                            '《commandオブジェクトの生成》
        '!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!
        Dim jun As Integer = 0
        ' Sorted rows go to boxes 0, 1, 2 in order of arrival, whatever their number values; a
        ' 33rd row would index past the array and throw.
        command.CommandText = "SELECT 症候分類ComboBox順番号, 症候分類ComboBoxデフォルト表示症候 FROM  症候分類ComboBoxデフォルト表示 ORDER BY 症候分類ComboBox順番号 ASC"        '《DB操作文字列の設定》
        reader = command.ExecuteReader()                                                                        '《Readerオブジェクトの生成》
        While reader.Read()                                                                                     '《次のレコードがあればTrue》
            症状選択ComboBoxs(jun).Text = CStr(reader("症候分類ComboBoxデフォルト表示症候"))
            症状選択ComboBox番号(jun).Text = CStr(reader("症候分類ComboBox順番号"))
            症状選択ComboBoxs(jun).Visible = True
            ' Only boxes that received a row are made visible here; any later boxes keep the
            ' visibility set in the designer.
            jun = jun + 1
        End While
        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        cn.Close()                                                                                              '《データベースをクローズする》
        command.Dispose()                                                                                       '《オブジェクトの破棄》
        cn.Dispose()
        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source='" & FilePath & "\生薬dbVer3.MDB';"
        cn.Open()                                                                                               '《データベースをオープンする》
        command = cn.CreateCommand()                                                                            '《commandオブジェクトの生成》
        '!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!
        Dim i As Integer = 0    'i = 症候分類ComboBox順番号
        ' i holds the group number being filled and j the box receiving it; both start at 0.
        Dim j As Integer = 0
        command.CommandText = "SELECT 症候分類ComboBox順番号, 症候分類ComboBox内容 FROM  症候分類ComboBox内容 ORDER BY 症候分類ComboBox順番号 ASC"
        reader = command.ExecuteReader()                                                                        '《Readerオブジェクトの生成》
        While reader.Read()                                                                                     '《次のレコードがあればTrue》
            ' Consecutive groups go to consecutive boxes. For numbers 0,0,1,1,3, rows go to boxes
            ' 0,0,1,1,2. If the first number is 1, j moves to 1 at once and box 0 gets no items.
            If i = reader("症候分類ComboBox順番号") Then
                症状選択ComboBoxs(j).Items.Add(reader("症候分類ComboBox内容"))
            Else
                j = j + 1
                i = reader("症候分類ComboBox順番号")
                症状選択ComboBoxs(j).Items.Add(reader("症候分類ComboBox内容"))
            End If
        End While
        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        cn.Close()                                                                                              '《データベースをクローズする》
        command.Dispose()                                                                                       '《オブジェクトの破棄》
        cn.Dispose()
    End Sub
    ''' <summary>
    ''' One handler serves every symptom box; the chosen text becomes the search term for 症状による生薬検索.
    ''' </summary>
    Private Sub 症状選択ComboBoxs_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Target As ComboBox = CType(sender, ComboBox)
        Label選択された検索語.Text = Target.Text
        ' LTrim strips only leading spaces, so text made of spaces alone counts as blank and
        ' collapses the form without searching.
        If LTrim(Label選択された検索語.Text) = "" Then
            Me.Size = New Size(810, 406)
        Else
            Me.Size = New Size(818, 768)
            Me.AutoScroll = True
            ' The result labels are placed just to the right of the term label, whose width
            ' changes with the chosen text.
            Labelで検索された生薬.Left = Label選択された検索語.Left + Label選択された検索語.Width
            Label下のリストをクリックして.Left = Labelで検索された生薬.Left + Labelで検索された生薬.Width + 20
            ' This also resizes the separate form held in clone表紙_漢方処方加減 to 1137x669.
            clone表紙_漢方処方加減.Size = New Size(1137, 669)
            ' The search appends rows and writes them with a counter starting at 0, so the old
            ' rows must go first.
            DataGridView検索結果のリスト.Rows.Clear()                                 '0列目の？？ジャンルも消去する
            症状による生薬検索()
            Me.ActiveControl = DataGridView検索結果のリスト                            '緑縁にする
        End If
    End Sub
    ''' <summary>
    ''' Three passes always run in the order 保, 自, 稀. The counter z is shared by all three, so later
    ''' passes append below earlier ones. Because the rows were cleared first, z starts at 0 and
    ''' equals the index of each newly added row.
    ''' </summary>
    Private Sub 症状による生薬検索()
        cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source='" & FilePath & "\生薬dbVer3.MDB';"
        cn.Open()                                                                                               '《データベースをオープンする》
        command = cn.CreateCommand()                                                                            '《commandオブジェクトの生成》                        
        ' For a NULL 保険名前, INSTR yields NULL, so "= 0" is not true and Jet drops the row here; the
        ' second query adds IS NULL to get such rows back.
        command.CommandText = "SELECT 生薬マスタNo, 漢字名前, 保険名前, 処方箋選択名1, 味, 寒熱, 帰経, 量, " _
                     & "煎じ薬最低量, 煎じ薬最高量, 研末薬最低量, 研末薬最高量, 効能インデックス, " _
                     & "症候インデックス, 効能と応用, 臨床使用の要点, 参考, 注意  FROM 生薬マスタ WHERE  " _
                     & "INSTR(保険名前,'稀少') = 0"                   '除く
        reader = command.ExecuteReader()                                                                        '《Readerオブジェクトの生成》

        Dim z As Integer
        While reader.Read()                                                                                     '《次のレコードがあればTrue》
            Dim 保険名前 As String = GF(reader("保険名前"))
            ' The SQL only excludes 稀少 names; the symptom match and the non-empty name test are
            ' applied in VB. `And` evaluates both sides.
            If 保険名前 <> "" And (InStr(reader("症候インデックス"), Label選択された検索語.Text) > 0) Then     '保険：保    '下のJetOLEDB4.0の修正
                ' Growing RowCount by one and then writing at row z works because z always names
                ' the last row.
                DataGridView検索結果のリスト.RowCount = DataGridView検索結果のリスト.RowCount + 1
                DataGridView検索結果のリスト.Item(1, z).Value = "保"
                DataGridView検索結果のリスト.Item(0, z).Value = reader("処方箋選択名1")
                DataGridView検索結果のリスト.Item(2, z).Value = reader("寒熱")
                DataGridView検索結果のリスト.Item(3, z).Value = reader("味")
                DataGridView検索結果のリスト.Item(4, z).Value = reader("症候インデックス")
                DataGridView検索結果のリスト.Item(5, z).Value = reader("効能インデックス")
                ' The CellClick handler reads the master number back from this column.
                DataGridView検索結果のリスト.Item(6, z).Value = reader("生薬マスタNo")                   '列Noは0ベース
                z = z + 1
            End If
        End While
        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        command = cn.CreateCommand()                                                                            '《commandオブジェクトの生成》                        
        command.CommandText = "SELECT 生薬マスタNo, 漢字名前, 保険名前, 処方箋選択名1, 味, 寒熱, 帰経, 量, " _
                     & "煎じ薬最低量, 煎じ薬最高量, 研末薬最低量, 研末薬最高量, 効能インデックス, " _
                     & "症候インデックス, 効能と応用, 臨床使用の要点, 参考, 注意  FROM 生薬マスタ WHERE " _
                     & "INSTR(保険名前,'稀少') = 0 OR 保険名前 IS NULL"                     '除く
        reader = command.ExecuteReader()                                                                        '《Readerオブジェクトの生成》
        While reader.Read()                                                                                     '《次のレコードがあればTrue》
            Dim 保険名前 As String = GF(reader("保険名前"))
            ' The second pass keeps only rows whose GF value is empty, the opposite of the first
            ' pass, so no row gets both 保 and 自.
            If 保険名前 = "" And (InStr(reader("症候インデックス"), Label選択された検索語.Text) > 0) Then     '保険：自
                DataGridView検索結果のリスト.RowCount = DataGridView検索結果のリスト.RowCount + 1
                DataGridView検索結果のリスト.Item(1, z).Value = "自"
                DataGridView検索結果のリスト.Item(0, z).Value = reader("処方箋選択名1")
                DataGridView検索結果のリスト.Item(2, z).Value = reader("寒熱")
                DataGridView検索結果のリスト.Item(3, z).Value = reader("味")
                DataGridView検索結果のリスト.Item(4, z).Value = reader("症候インデックス")
                DataGridView検索結果のリスト.Item(5, z).Value = reader("効能インデックス")
                DataGridView検索結果のリスト.Item(6, z).Value = reader("生薬マスタNo")                   '列Noは0ベース
                z = z + 1
            End If
        End While
        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        command = cn.CreateCommand()                                                                            '《commandオブジェクトの生成》
        ' OleDb binds parameters by position to `?`, so the name "@症候" is not used. The %
        ' wildcards make LIKE a contains test, and this pass takes only names containing 稀少.
        command.CommandText = "SELECT 生薬マスタNo, 漢字名前, 保険名前, 処方箋選択名1, 味, 寒熱, 帰経, 量, " _
                     & "煎じ薬最低量, 煎じ薬最高量, 研末薬最低量, 研末薬最高量, 効能インデックス, " _
                     & "症候インデックス, 効能と応用, 臨床使用の要点, 参考, 注意  FROM 生薬マスタ WHERE 症候インデックス LIKE ? AND INSTR(保険名前,'稀少') > 0"
        command.Parameters.AddWithValue("@症候", "%" & Label選択された検索語.Text & "%")
        reader = command.ExecuteReader()                                                                        '《Readerオブジェクトの生成》
        While reader.Read()                                                                                     '《次のレコードがあればTrue》
            Dim 保険名前 As String
            ' The InStr test repeats the LIKE match in VB before a row is tagged 稀.
            If InStr(reader("症候インデックス"), Label選択された検索語.Text) > 0 Then
                保険名前 = GF(reader("保険名前"))                     '保険：稀
                DataGridView検索結果のリスト.RowCount = DataGridView検索結果のリスト.RowCount + 1
                DataGridView検索結果のリスト.Item(1, z).Value = "稀"
                DataGridView検索結果のリスト.Item(0, z).Value = reader("処方箋選択名1")
                DataGridView検索結果のリスト.Item(2, z).Value = reader("寒熱")
                DataGridView検索結果のリスト.Item(3, z).Value = reader("味")
                DataGridView検索結果のリスト.Item(4, z).Value = reader("症候インデックス")
                DataGridView検索結果のリスト.Item(5, z).Value = reader("効能インデックス")
                DataGridView検索結果のリスト.Item(6, z).Value = reader("生薬マスタNo")                   '列Noは0ベース
                z = z + 1
            End If
        End While
        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        cn.Close()                                                                                              '《データベースをクローズする》
        command.Dispose()                                                                                       '《オブジェクトの破棄》
        cn.Dispose()
    End Sub
    Private Sub DataGridView検索結果のリスト_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView検索結果のリスト.CellClick
        clone表紙_漢方処方加減.Size = New Size(1137, 669)
        Dim select_index As Integer     '行index
        ' CurrentCellAddress.Y is -1 when there is no current cell, for example in an empty grid;
        ' the guard then exits.
        select_index = DataGridView検索結果のリスト.CurrentCellAddress.Y    'CurrentCellの行index
        If select_index < 0 Then
            Exit Sub
        Else
            ' Val turns text that does not start with a number into 0.
            Dim 生薬マスタNo As Integer = Val(DataGridView検索結果のリスト.Item(6, select_index).Value)                    'マスタNo
            Dim 重複投薬処理 As String = "無"
            重複投薬チェック(生薬マスタNo, 重複投薬処理)
            ' The next step runs only when 重複投薬処理 still holds "無" after 重複投薬チェック returns.
            If 重複投薬処理 = "無" Then
                DataGridで選んだ生薬の量を決める(生薬マスタNo)
            End If
        End If
    End Sub
End Class
