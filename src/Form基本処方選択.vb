' Lets the user find a base formula by its hiragana reading and copy its herbs into the form held
' in clone表紙_漢方処方加減. Load places the window and wires Button1 to Button79 to one click handler.
' Each click appends that button's text to the search label and reruns 検索開始, which fills the
' candidate grid with every 方剤マスター row whose reading starts with the label text. Clicking a grid
' row copies that row into the Frame選択方剤 panel. The name-only copy button then splits the panel's
' herb text on full-width spaces and passes each name to the herb lookup, so a row should be
' picked before copying.
Imports System.Data.OleDb    'Modul1から移動2013.2.4
Partial Public Class Form基本処方選択
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The 79 buttons Button1 to Button79 are gathered into ひらがな選択Buttons by ボタンコントロール配列の作成 and
    ''' share one Click handler instead of having one handler each.
    ''' </summary>
    Friend WithEvents Button75 As System.Windows.Forms.Button
    Friend WithEvents Button76 As System.Windows.Forms.Button
    Friend WithEvents Button77 As System.Windows.Forms.Button
    Friend WithEvents Button78 As System.Windows.Forms.Button
    Friend WithEvents Button79 As System.Windows.Forms.Button
    Friend WithEvents Button74 As System.Windows.Forms.Button
    Friend WithEvents Button73 As System.Windows.Forms.Button
    Friend WithEvents Button72 As System.Windows.Forms.Button
    Friend WithEvents Button69 As System.Windows.Forms.Button
    Friend WithEvents Button70 As System.Windows.Forms.Button
    Friend WithEvents Button71 As System.Windows.Forms.Button
    Friend WithEvents Button68 As System.Windows.Forms.Button
    Friend WithEvents Button63 As System.Windows.Forms.Button
    Friend WithEvents Button64 As System.Windows.Forms.Button
    Friend WithEvents Button65 As System.Windows.Forms.Button
    Friend WithEvents Button66 As System.Windows.Forms.Button
    Friend WithEvents Button67 As System.Windows.Forms.Button
    Friend WithEvents Button61 As System.Windows.Forms.Button
    Friend WithEvents Button62 As System.Windows.Forms.Button
    Friend WithEvents Button56 As System.Windows.Forms.Button
    Friend WithEvents Button57 As System.Windows.Forms.Button
    Friend WithEvents Button58 As System.Windows.Forms.Button
    Friend WithEvents Button59 As System.Windows.Forms.Button
    Friend WithEvents Button60 As System.Windows.Forms.Button
    Friend WithEvents Button51 As System.Windows.Forms.Button
    Friend WithEvents Button52 As System.Windows.Forms.Button
    Friend WithEvents Button53 As System.Windows.Forms.Button
    Friend WithEvents Button54 As System.Windows.Forms.Button
    Friend WithEvents Button55 As System.Windows.Forms.Button
    Friend WithEvents Button46 As System.Windows.Forms.Button
    Friend WithEvents Button47 As System.Windows.Forms.Button
    Friend WithEvents Button48 As System.Windows.Forms.Button
    Friend WithEvents Button49 As System.Windows.Forms.Button
    Friend WithEvents Button50 As System.Windows.Forms.Button
    Friend WithEvents Button41 As System.Windows.Forms.Button
    Friend WithEvents Button42 As System.Windows.Forms.Button
    Friend WithEvents Button43 As System.Windows.Forms.Button
    Friend WithEvents Button44 As System.Windows.Forms.Button
    Friend WithEvents Button45 As System.Windows.Forms.Button
    Friend WithEvents Button36 As System.Windows.Forms.Button
    Friend WithEvents Button37 As System.Windows.Forms.Button
    Friend WithEvents Button38 As System.Windows.Forms.Button
    Friend WithEvents Button39 As System.Windows.Forms.Button
    Friend WithEvents Button40 As System.Windows.Forms.Button
    Friend WithEvents Button31 As System.Windows.Forms.Button
    Friend WithEvents Button32 As System.Windows.Forms.Button
    Friend WithEvents Button33 As System.Windows.Forms.Button
    Friend WithEvents Button34 As System.Windows.Forms.Button
    Friend WithEvents Button35 As System.Windows.Forms.Button
    Friend WithEvents Button26 As System.Windows.Forms.Button
    Friend WithEvents Button27 As System.Windows.Forms.Button
    Friend WithEvents Button28 As System.Windows.Forms.Button
    Friend WithEvents Button29 As System.Windows.Forms.Button
    Friend WithEvents Button30 As System.Windows.Forms.Button
    Friend WithEvents Button21 As System.Windows.Forms.Button
    Friend WithEvents Button22 As System.Windows.Forms.Button
    Friend WithEvents Button23 As System.Windows.Forms.Button
    Friend WithEvents Button24 As System.Windows.Forms.Button
    Friend WithEvents Button25 As System.Windows.Forms.Button
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label入力された検索文字 As System.Windows.Forms.Label
    Friend WithEvents Button検索文字キャンセル As System.Windows.Forms.Button
    Friend WithEvents DataGridView方剤候補リスト As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' This panel is filled and made visible only by the grid's CellClick handler, and the copy
    ''' button reads its herb text box as its input.
    ''' </summary>
    Public WithEvents Frame選択方剤 As System.Windows.Forms.GroupBox
    Public WithEvents Command名前のみ処方に転記 As System.Windows.Forms.Button
    Public WithEvents Command5 As System.Windows.Forms.Button
    Public WithEvents Command処方の内容の量を決めながら転記 As System.Windows.Forms.Button
    Public WithEvents Text選択方剤効能 As System.Windows.Forms.TextBox
    Public WithEvents Text選択方剤構成内容 As System.Windows.Forms.TextBox
    Public WithEvents Label11 As System.Windows.Forms.Label
    ''' <summary>
    ''' Code addresses these columns by index, not by name: 0 is the display name, 1 the source, 2
    ''' the herbs, 3 the effect and 4 the hiragana reading, so reordering them in the designer
    ''' changes what each index reads.
    ''' </summary>
    Friend WithEvents Column処方名 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column出展 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column構成生薬 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column薬効 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Columnひらがな As System.Windows.Forms.DataGridViewTextBoxColumn

    '方剤名を検索してContrlArrayを作る
    Private ひらがな選択Buttons As Button()

    'データベース関係を定義
    Public cn As New OleDbConnection    'データベース
    ''' <summary>
    ''' Both fields are reassigned on every search, so they always hold the objects from the most
    ''' recent query.
    ''' </summary>
    Public command As OleDbCommand  'レコード操作
    Public reader As OleDbDataReader    'レコードの読込み

    ''' <summary>
    ''' Drops the shared reference to this form once it closes, so that reference no longer points
    ''' at the closed instance.
    ''' </summary>
    Private Sub Form基本処方選択_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed


        clone基本処方選択 = Nothing

    End Sub


    ''' <summary>
    ''' Worked example for the position: with a form 300 pixels wide, x = 640 - 300 - 12 = 328, so
    ''' the right edge sits at 628, 12 pixels left of x = 640, and the top is 32 pixels down.
    ''' </summary>
    Private Sub Form基本処方選択_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim x, y As Integer
        x = 640 - Me.Width - 12
        y = 32
        SetDesktopLocation(x, y)

        ' Freezing the first column keeps the formula name in view while the wider herb and effect
        ' columns scroll sideways.
        DataGridView方剤候補リスト.Columns(0).Frozen = True

        ' Starting with an empty label means the first button click searches on just that one
        ' character.
        Label入力された検索文字.Text = ""

        'ボタンの配列を作る
        ボタンコントロール配列の作成()

    End Sub
    Private Sub ボタンコントロール配列の作成()
        ' ReDim with upper bound 78 gives 79 slots, and slot k holds Button k+1, so the array
        ' length matches the button count exactly.
        ReDim ひらがな選択Buttons(78)
        ひらがな選択Buttons(0) = Me.Button1
        ひらがな選択Buttons(1) = Me.Button2

        ひらがな選択Buttons(2) = Me.Button3
        ひらがな選択Buttons(3) = Me.Button4
        ひらがな選択Buttons(4) = Me.Button5
        ひらがな選択Buttons(5) = Me.Button6
        ひらがな選択Buttons(6) = Me.Button7
        ひらがな選択Buttons(7) = Me.Button8

        ひらがな選択Buttons(8) = Me.Button9
        ひらがな選択Buttons(9) = Me.Button10
        ひらがな選択Buttons(10) = Me.Button11
        ひらがな選択Buttons(11) = Me.Button12
        ひらがな選択Buttons(12) = Me.Button13
        ひらがな選択Buttons(13) = Me.Button14
        ひらがな選択Buttons(14) = Me.Button15

        ひらがな選択Buttons(15) = Me.Button16
        ひらがな選択Buttons(16) = Me.Button17
        ひらがな選択Buttons(17) = Me.Button18
        ひらがな選択Buttons(18) = Me.Button19
        ひらがな選択Buttons(19) = Me.Button20
        ひらがな選択Buttons(20) = Me.Button21
        ひらがな選択Buttons(21) = Me.Button22


        ひらがな選択Buttons(22) = Me.Button23
        ひらがな選択Buttons(23) = Me.Button24
        ひらがな選択Buttons(24) = Me.Button25
        ひらがな選択Buttons(25) = Me.Button26
        ひらがな選択Buttons(26) = Me.Button27
        ひらがな選択Buttons(27) = Me.Button28

        ひらがな選択Buttons(28) = Me.Button29
        ひらがな選択Buttons(29) = Me.Button30
        ひらがな選択Buttons(30) = Me.Button31
        ひらがな選択Buttons(31) = Me.Button32
        ひらがな選択Buttons(32) = Me.Button33
        ひらがな選択Buttons(33) = Me.Button34
        ひらがな選択Buttons(34) = Me.Button35

        ひらがな選択Buttons(35) = Me.Button36
        ひらがな選択Buttons(36) = Me.Button37
        ひらがな選択Buttons(37) = Me.Button38
        ひらがな選択Buttons(38) = Me.Button39
        ひらがな選択Buttons(39) = Me.Button40
        ひらがな選択Buttons(40) = Me.Button41
        ひらがな選択Buttons(41) = Me.Button42

        ひらがな選択Buttons(42) = Me.Button43
        ひらがな選択Buttons(43) = Me.Button44
        ひらがな選択Buttons(44) = Me.Button45
        ひらがな選択Buttons(45) = Me.Button46
        ひらがな選択Buttons(46) = Me.Button47
        ひらがな選択Buttons(47) = Me.Button48
        ひらがな選択Buttons(48) = Me.Button49

        ひらがな選択Buttons(49) = Me.Button50
        ひらがな選択Buttons(50) = Me.Button51
        ひらがな選択Buttons(51) = Me.Button52
        ひらがな選択Buttons(52) = Me.Button53
        ひらがな選択Buttons(53) = Me.Button54
        ひらがな選択Buttons(54) = Me.Button55
        ひらがな選択Buttons(55) = Me.Button56

        ひらがな選択Buttons(56) = Me.Button57
        ひらがな選択Buttons(57) = Me.Button58
        ひらがな選択Buttons(58) = Me.Button59
        ひらがな選択Buttons(59) = Me.Button60
        ひらがな選択Buttons(60) = Me.Button61
        ひらがな選択Buttons(61) = Me.Button62
        ひらがな選択Buttons(62) = Me.Button63

        ひらがな選択Buttons(63) = Me.Button64
        ひらがな選択Buttons(64) = Me.Button65
        ひらがな選択Buttons(65) = Me.Button66
        ひらがな選択Buttons(66) = Me.Button67
        ひらがな選択Buttons(67) = Me.Button68
        ひらがな選択Buttons(68) = Me.Button69
        ひらがな選択Buttons(69) = Me.Button70

        ひらがな選択Buttons(70) = Me.Button71
        ひらがな選択Buttons(71) = Me.Button72
        ひらがな選択Buttons(72) = Me.Button73
        ひらがな選択Buttons(73) = Me.Button74
        ひらがな選択Buttons(74) = Me.Button75
        ひらがな選択Buttons(75) = Me.Button76
        ひらがな選択Buttons(76) = Me.Button77

        ひらがな選択Buttons(77) = Me.Button78
        ひらがな選択Buttons(78) = Me.Button79

        Dim i As Integer
        ' AddHandler runs here, called from Load, so this routine must run only once per form; a
        ' second call would attach the handler twice and each click would append its text twice.
        For i = 0 To ひらがな選択Buttons.Length - 1
            AddHandler ひらがな選択Buttons(i).Click, _
            AddressOf ひらがな選択Buttons_Click

        Next i
    End Sub

    ''' <summary>
    ''' The same handler serves all 79 buttons, so the sender is the only way to know which button
    ''' was pressed and what text to add.
    ''' </summary>
    Private Sub ひらがな選択Buttons_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim clickedButton = DirectCast(sender, Button)

        Dim str As String

        str = clickedButton.Text

        ' Appending rather than replacing narrows the search step by step: pressing a button whose
        ' text is "A" then one whose text is "B" searches for readings starting with "AB".
        Label入力された検索文字.Text = Me.Label入力された検索文字.Text & str

        ' Keeps the cancel button just to the right of the label as the label's width changes with
        ' its text.
        Button検索文字キャンセル.Left = Me.Label入力された検索文字.Location.X + Me.Label入力された検索文字.Width

        検索開始()


    End Sub

    ''' <summary>
    ''' Rebuilds the candidate grid from scratch on each call: it clears the rows, opens the
    ''' database under FilePath, runs a prefix search on the reading and writes one grid row per
    ''' record, in the order the reader returns them.
    ''' </summary>
    Private Sub 検索開始()
        Dim i As Integer
        Dim itemvalue_ekisu As String
        Dim 末尾位置 As Integer

        DataGridView方剤候補リスト.Rows.Clear()

        ' The connection string is set again on every search, before Open.
        cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source='" & FilePath & "\生薬dbVer3.MDB" & "';"

        cn.Open()

        command = cn.CreateCommand()
        i = 0

        ' The ? placeholder is bound by position, since OleDb ignores parameter names, so the
        ' single AddWithValue below supplies it whatever name it is given.
        command.CommandText = "SELECT 方剤名ひらがな, 方剤名漢字, 方剤の出展, 方剤構成生薬, 方剤の薬効 FROM 方剤マスター " & "WHERE 方剤名ひらがな LIKE ?"
        ' The trailing % turns LIKE into a prefix match, and an empty label would match every row
        ' in the table.
        command.Parameters.AddWithValue("@方剤名ひらがな", Me.Label入力された検索文字.Text & "%")

        reader = command.ExecuteReader

        ' RowCount is raised by one before each record is written, so i always indexes the row
        ' just added.
        Do While (reader.Read())
            '名称リストにフィードする
            Me.DataGridView方剤候補リスト.RowCount = Me.DataGridView方剤候補リスト.RowCount + 1
            Me.DataGridView方剤候補リスト.Item(0, i).Value = reader.Item("方剤名漢字")

            'sql server fieldから出典が作れないので、ここで作る

            If InStr(reader.Item("方剤の出展"), "＞") <> 0 Then
                ' Worked example for a source text of "ABC＞ｴｷｽNo(1234)": "(" is at position 10,
                ' Mid takes the four characters from position 11 giving "1234", the name gets "
                ' ｴｷｽNo(1234)" appended, and the source column gets "ABC", the text before "＞".
                If InStr(reader.Item("方剤の出展"), "ｴｷｽNo") <> 0 Then
                    末尾位置 = InStr(reader.Item("方剤の出展"), "(")
                    itemvalue_ekisu = Mid(reader.Item("方剤の出展"), 末尾位置 + 1, 4)
                    ' Only four characters after the first "(" are taken, so a longer number is
                    ' cut to its first four characters.
                    Me.DataGridView方剤候補リスト.Item(0, i).Value = Me.DataGridView方剤候補リスト.Item(0, i).Value + _
                                                                " ｴｷｽNo(" + itemvalue_ekisu + ")"
                    Me.DataGridView方剤候補リスト.Item(1, i).Value = _
                        Strings.Left(reader.Item("方剤の出展"), InStr(reader.Item("方剤の出展"), "＞") - 1)
                Else
                    ' Without the ｴｷｽNo marker the name is left alone and only the text before "＞"
                    ' is kept as the source.
                    Me.DataGridView方剤候補リスト.Item(1, i).Value = _
                         Strings.Left(reader.Item("方剤の出展"), InStr(reader.Item("方剤の出展"), "＞") - 1)
                End If

            Else
                ' With no "＞" the whole source field is shown as it is.
                Me.DataGridView方剤候補リスト.Item(1, i).Value = reader.Item("方剤の出展")
            End If


            ' The herb text is stored unchanged; the copy step later splits it on full-width
            ' spaces, so its spacing is what decides the separate herb names.
            Me.DataGridView方剤候補リスト.Item(2, i).Value = reader.Item("方剤構成生薬")
            Me.DataGridView方剤候補リスト.Item(3, i).Value = reader.Item("方剤の薬効")
            'フリガナ検索用に保存しておいた方剤名ひらがなを用いる
            Me.DataGridView方剤候補リスト.Item(4, i).Value = reader.Item("方剤名ひらがな")

            ' i advances only after all five columns of the row are written, keeping it in step
            ' with RowCount.
            i = i + 1
        Loop

        ' The connection is closed and disposed after every search; the next search sets its
        ' connection string again before opening it.
        cn.Close()
        command.Dispose()
        cn.Dispose()
    End Sub

    ''' <summary>
    ''' Clearing the label restarts the reading from empty, so the next button press starts a new
    ''' search instead of extending the old one.
    ''' </summary>
    Private Sub Button検索文字キャンセル_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button検索文字キャンセル.Click
        DataGridView方剤候補リスト.Rows.Clear()
        Me.Label入力された検索文字.Text = ""


    End Sub

    ''' <summary>
    ''' Fires for a click on any cell, so clicking any column of a row selects that whole formula.
    ''' </summary>
    Private Sub DataGridView方剤候補リスト_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView方剤候補リスト.CellClick

        Dim intRow As Integer


        ' CurrentCellAddress.Y is -1 when the grid has no current cell, for example after the rows
        ' are cleared, and the check below leaves the panel unchanged in that case.
        intRow = Me.DataGridView方剤候補リスト.CurrentCellAddress.Y
        If intRow < 0 Then
            Exit Sub
        End If

        ' The panel title joins columns 0 and 1 as "name <source>", so an ｴｷｽNo suffix added
        ' during the search shows up here as part of the name.
        Me.Frame選択方剤.Text = Me.DataGridView方剤候補リスト.Item(0, intRow).Value + " <" + Me.DataGridView方剤候補リスト.Item(1, intRow).Value + ">"
        Me.Text選択方剤構成内容.Text = Me.DataGridView方剤候補リスト.Item(2, intRow).Value
        Me.Text選択方剤効能.Text = Me.DataGridView方剤候補リスト.Item(3, intRow).Value
        Me.Frame選択方剤.Visible = True

    End Sub


    Private Sub DataGridView方剤候補リスト_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView方剤候補リスト.CellContentClick

    End Sub

    Private Sub Command5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Command5.Click
        '処方検索　処方認定　治療メモ閲覧へ戻る
        Me.Close()
        clone基本処方選択 = Nothing     'close 直後に発生したイベントだと再度FormClosed発生---1-5-10-2（27/Jun/2012）
    End Sub

    ''' <summary>
    ''' Copies only the herb names, not amounts: it resizes the target form, clears its
    ''' unanalysed-herb box, splits the selected formula and then commits pending edits in both of
    ''' its grids.
    ''' </summary>
    Private Sub Command名前のみ処方に転記_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Command名前のみ処方に転記.Click
        Dim disp投与量有無 As String
        Dim size_def As Size


        '処方認定入力のサイズを 1D (smallfont) to 1E (largefont) にする
        'smallfontの場合

        size_def.Width = 1137
        ' The target form is set to a fixed 1137 by 669 pixels before any rows are added to it.
        size_def.Height = 669
        clone表紙_漢方処方加減.Size = size_def

        ' The literal "without_gram" is passed through 方剤構成の分解 to every per-herb lookup call, so
        ' all herbs from this button are handled in the same no-amount mode.
        disp投与量有無 = "without_gram"
        clone表紙_漢方処方加減.TextBox未分析の構成生薬.Text = ""
        '方剤構成の名称のみの転記


        方剤構成の分解(Me.Text選択方剤構成内容.Text, disp投与量有無)
        ' EndEdit commits any cell still being edited, so values written into the grids become
        ' their committed content.
        clone表紙_漢方処方加減.DataGridView薬価未収載薬品.EndEdit()
        clone表紙_漢方処方加減.DataGridView薬価収載薬品.EndEdit()
    End Sub


    Private Sub 方剤構成の分解(ByVal 方剤構成, ByVal 投与量指定の有無)
        Dim 方剤構成文字列 As String
        Dim 総構成生薬数薬価収載 As Integer
        Dim 総構成生薬数薬価未収載 As Integer
        Dim 検索位置 As Integer
        Dim 構成生薬配列() As String
        Dim 構成生薬の数 As Integer

        方剤構成文字列 = 方剤構成
        ' The array has room for 61 names, index 0 to 60, so the herb text must split into at most
        ' 61 names.
        ReDim 構成生薬配列(60)
        構成生薬の数 = 0

        総構成生薬数薬価収載 = clone表紙_漢方処方加減.DataGridView薬価収載薬品.RowCount - 1
        総構成生薬数薬価未収載 = clone表紙_漢方処方加減.DataGridView薬価未収載薬品.RowCount - 1
        ' The loop always makes at least one lookup, even for empty text, and it ends through one
        ' of the two Exit Do statements.
        Do
            検索位置 = 方剤構成文字列.IndexOf("　")
            ' The test is > 0, not >= 0, so a full-width space at the start of the text drops into
            ' the Else branch: the whole text becomes one herb and the loop ends. With no space at all,
            ' IndexOf returns -1 and the text is also taken as one item, even when it is empty.
            If 検索位置 > 0 Then
                構成生薬配列(構成生薬の数) = 方剤構成文字列.Substring(0, 検索位置)
                生薬データの言葉に修飾語がついているときの読み替え(構成生薬配列(構成生薬の数))
                方剤構成各要素の生薬マスタ検索(構成生薬配列(構成生薬の数), 投与量指定の有無, 総構成生薬数薬価収載, 総構成生薬数薬価未収載)

                構成生薬の数 = 構成生薬の数 + 1
                方剤構成文字列 = 方剤構成文字列.Substring(検索位置 + 1).TrimStart("　"c)
                ' Further full-width spaces after a name are dropped, and a trailing one ends the
                ' loop here, so no empty name is ever looked up after it.
                If 方剤構成文字列 = "" Then
                    Exit Do
                End If
            Else
                構成生薬配列(構成生薬の数) = 方剤構成文字列
                生薬データの言葉に修飾語がついているときの読み替え(構成生薬配列(構成生薬の数))
                方剤構成各要素の生薬マスタ検索(構成生薬配列(構成生薬の数), 投与量指定の有無, 総構成生薬数薬価収載, 総構成生薬数薬価未収載)
                ' The last name, the one after the final full-width space, is handled here, so
                ' each formula's final herb always goes through the Else branch.
                Exit Do
            End If
        Loop

    End Sub

End Class
