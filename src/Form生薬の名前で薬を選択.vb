' Looks up crude drugs in the 生薬マスタ table of an Access database by hiragana reading or by kanji
' name, and lists each match's kanji name and master number in DataGridView候補生薬. Typing in either
' search box runs a query that clears and refills the grid. Both search routines reuse the
' form-level cn, command and reader fields, and they reset the connection string and reopen the
' connection on each call. Clicking a row runs a duplicate check on that row's master number and
' then, if no duplicate is reported, the dosing step.
Imports System.Data.OleDb

Public Class Form生薬の名前で薬を選択

    Public cn As New OleDbConnection
    Public command As OleDbCommand
    Public reader As OleDbDataReader


    ''' <summary>
    ''' Clearing the box on focus raises TextChanged with an empty string, which starts no search,
    ''' so the grid keeps its previous results.
    ''' </summary>
    Private Sub TextBox生薬ひらがな検索_GotFocus(sender As Object, e As System.EventArgs) Handles TextBox生薬ひらがな検索.GotFocus

        'GotFocusイベント
        'テキストボックスがフォーカスを得たときに発生する

        TextBox生薬ひらがな検索.Text = ""
    End Sub

    Private Sub TextBox生薬ひらがな検索_TextChanged(sender As Object, e As EventArgs) Handles TextBox生薬ひらがな検索.TextChanged

        'TextChangedイベント
        'テキストボックスのテキストが変更された時に発生する
        Dim str As String
        Dim MojiCount As Integer

        str = TextBox生薬ひらがな検索.Text
        MojiCount = str.Length

        If TextBox生薬ひらがな検索.Text = "" Then
        Else

            ' A single hiragana character starts no query, so "か" waits while "かん" searches; the
            ' kanji box has no such minimum.
            If MojiCount < 2 Then
                Exit Sub
            End If

            ひらがな検索開始()
        End If

    End Sub

    Private Sub ひらがな検索開始()

        DataGridView候補生薬.Rows.Clear()

        cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source='" + FilePath + "\生薬dbVer3.MDB';"
        cn.Open()
        command = cn.CreateCommand()

        Dim i As Integer
        i = 0
        command.CommandText = "SELECT ひらがな名前, 漢字名前, 生薬マスタNo FROM 生薬マスタ WHERE ひらがな名前 LIKE ?"
        ' Jet binds ? by position, and the text is wrapped in % to match anywhere in the name, so
        ' "かん" becomes "%かん%".
        command.Parameters.AddWithValue("@ひらがな名前", "%" & TextBox生薬ひらがな検索.Text & "%")

        reader = command.ExecuteReader()
        While (reader.Read())

            ' The grid grows by one row per record, and i indexes that new row; column 0 holds the
            ' kanji name and column 1 the master number.
            DataGridView候補生薬.RowCount = DataGridView候補生薬.RowCount + 1
            DataGridView候補生薬.Item(0, i).Value = reader("漢字名前")
            DataGridView候補生薬.Item(1, i).Value = reader("生薬マスタNo")
            i = i + 1
        End While

        cn.Close()
        command.Dispose()
        cn.Dispose()

    End Sub


    Private Sub Form生薬の名前で薬を選択_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed

        clone生薬の名前で薬を選択 = Nothing

    End Sub

    Private Sub Form生薬の名前で薬を選択_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load

        ' Places the form's right edge 8 pixels left of x=640, so a 300-pixel-wide form starts at
        ' x=332, y=32.
        Me.SetDesktopLocation(640 - Me.Width - 8, 32)

        Me.ActiveControl = TextBox生薬ひらがな検索

        DataGridView候補生薬.Columns(0).Frozen = True

        DataGridView候補生薬.RowHeadersVisible = False

    End Sub

    Private Sub TextBox生薬漢字検索_TextChanged(sender As Object, e As EventArgs) Handles TextBox生薬漢字検索.TextChanged

        If TextBox生薬漢字検索.Text = "" Then

        Else

            漢字検索開始()

        End If

    End Sub

    Private Sub 漢字検索開始()

        DataGridView候補生薬.Rows.Clear()

        cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source='" + FilePath + "\生薬dbVer3.MDB';"
        cn.Open()
        command = cn.CreateCommand()

        Dim i As Integer
        i = 0
        command.CommandText = "SELECT  漢字名前, 生薬マスタNo FROM 生薬マスタ WHERE 漢字名前 LIKE ?"
        command.Parameters.AddWithValue("@漢字名前", "%" & TextBox生薬漢字検索.Text & "%")

        reader = command.ExecuteReader()
        While (reader.Read())

            DataGridView候補生薬.RowCount = DataGridView候補生薬.RowCount + 1
            DataGridView候補生薬.Item(0, i).Value = reader("漢字名前")
            DataGridView候補生薬.Item(1, i).Value = reader("生薬マスタNo")
            i = i + 1
        End While

        cn.Close()
        command.Dispose()
        cn.Dispose()

    End Sub

    Private Sub DataGridView候補生薬_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView候補生薬.CellClick
        '候補生薬をクリックされた時


        clone表紙_漢方処方加減.Size = New Size(1137, 669)

        Dim y As Integer
        y = DataGridView候補生薬.CurrentCellAddress.Y
        ' CurrentCellAddress.Y is -1 when there is no current cell.
        If (y < 0) Then
            Exit Sub
        End If

        Dim 生薬マスタNo As Integer
        生薬マスタNo = Val(DataGridView候補生薬.Item(1, y).Value)

        Dim 重複投薬 As String
        重複投薬 = "無"

        Call 重複投薬チェック(生薬マスタNo, 重複投薬)
        ' The dose step runs only if 重複投薬 is still "無" after the check.
        If 重複投薬 = "無" Then
            Call DataGridで選んだ生薬の量を決める(生薬マスタNo)

        End If

    End Sub

    Private Sub DataGridView候補生薬_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView候補生薬.CellContentClick


    End Sub

    Private Sub TabControl1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TabControl1.SelectedIndexChanged

        ' The caption of the selected tab decides which search box gets focus.
        If TabControl1.SelectedTab.Text = "生薬漢字検索" Then
            Me.ActiveControl = TextBox生薬漢字検索
        Else
            Me.ActiveControl = TextBox生薬ひらがな検索
        End If

    End Sub
End Class
