' Lets the user pick herbs for a formula by searching the herb master table in an Access file
' under FilePath, by hiragana or by kanji name, and builds a space-separated herb list from the
' picks. Each search reuses the shared cn, command and reader fields: it opens, runs a
' contains-match LIKE query, fills the candidate list with kanji names, then closes. Clicking a
' candidate appends its trimmed name, and the confirm button copies the list into whichever tab of
' clone方剤登録_修正 is active.
Imports System.Data.OleDb
Public Class Form方剤構成の生薬選択

    Public cn As New OleDbConnection
    Public command As OleDbCommand
    Public reader As OleDbDataReader

    'ひらがな検索用テキストボックスにフォーカスが移ると、テキストボックスを空文字にクリア
    Private Sub TextBox生薬ひらがな検索_GotFocus(sender As Object, e As System.EventArgs) Handles TextBox生薬ひらがな検索.GotFocus
        ' Setting Text to empty raises TextChanged, which stops at its empty check, so no query
        ' runs here.
        TextBox生薬ひらがな検索.Text = ""
    End Sub

    'ひらがな検索用テキストボックス二文字以上入力で、SQL文で生薬検索開始
    Private Sub TextBox生薬ひらがな検索_TextChanged(sender As Object, e As System.EventArgs) Handles TextBox生薬ひらがな検索.TextChanged
        Dim kensakunum As Integer
        kensakunum = TextBox生薬ひらがな検索.Text.Length
        If TextBox生薬ひらがな検索.Text = "" Then Exit Sub
        ' A one-character entry such as "か" runs no query; "かん" is the shortest input that
        ' searches.
        If kensakunum < 2 Then Exit Sub
        ひらがな検索開始()

    End Sub

    Private Sub ひらがな検索開始()
        ListBox候補生薬.Items.Clear()

        cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source='" & FilePath & "\生薬dbVer3.MDB';"

        cn.Open()

        'SQL文の設定()
        command = cn.CreateCommand()

        command.CommandText = "SELECT ひらがな名前, 漢字名前 FROM 生薬マスタ WHERE ひらがな名前 LIKE ?"
        ' OleDb matches the ? placeholder by position, not by this name; the surrounding % makes
        ' it a contains-match, so "かん" finds any hiragana name that includes it.
        command.Parameters.AddWithValue("@kensaku", "%" & TextBox生薬ひらがな検索.Text & "%")

        'SQL実行()
        reader = command.ExecuteReader()

        ' SELECTされたデータを取得し表示する
        While reader.Read()
            ' Only the kanji name is listed, even though the hiragana name is also selected.
            ListBox候補生薬.Items.Add(reader("漢字名前"))
        End While

        'データベースを閉じる
        cn.Close()

        'コマンド破棄
        command.Dispose()
        cn.Dispose()

    End Sub

    Private Sub Form方剤構成の生薬選択_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        Me.ActiveControl = TextBox生薬ひらがな検索
        ' Places this form at half the registration form's width across, 32 pixels from the top.
        Me.SetDesktopLocation(clone方剤登録_修正.Width / 2, 32)

    End Sub
    Private Sub TextBox生薬漢字検索_TextChanged(sender As Object, e As System.EventArgs) Handles TextBox生薬漢字検索.TextChanged
        ' Unlike the hiragana search, a single kanji character already starts a search.
        If TextBox生薬漢字検索.Text = "" Then Exit Sub

        '入力された生薬名を、DBから検索して、結果をリストボックスに表示()
        漢字検索開始()

    End Sub

    Private Sub 漢字検索開始()
        ListBox候補生薬.Items.Clear()

        cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source='" & FilePath & "\生薬dbVer3.MDB';"

        cn.Open()

        'SQL文の設定()
        command = cn.CreateCommand()

        command.CommandText = "SELECT  漢字名前 FROM 生薬マスタ WHERE 漢字名前 LIKE ?"
        command.Parameters.AddWithValue("@kensaku", "%" & TextBox生薬漢字検索.Text & "%")

        'SQL実行()
        reader = command.ExecuteReader()

        ' SELECTされたデータを取得し表示する
        While reader.Read()
            ListBox候補生薬.Items.Add(reader("漢字名前"))
        End While

        'データベースを閉じる
        cn.Close()


        'コマンド破棄
        command.Dispose()
        cn.Dispose()


    End Sub

    Private Sub ListBox候補生薬_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles ListBox候補生薬.SelectedIndexChanged
        Dim 区切り位置 As Integer = 0
        Dim 生薬名 As String = ""
        ' Clearing the list, or a deselect, leaves no herb to add.
        If ListBox候補生薬.SelectedIndex < 0 Then Exit Sub

        ' Keeps the text before a separator, e.g. "甘草・カンゾウ" gives "甘草"; if both kinds are present,
        ' the full-width check runs second and wins.
        If InStr(ListBox候補生薬.Text, "･") > 0 Then
            区切り位置 = ListBox候補生薬.Text.IndexOf("･") 'IndexOfメソッドの戻り値は、Integer型です。
            生薬名 = ListBox候補生薬.Text.Substring(0, 区切り位置)   'Substringメソッドの戻り値もString型です。
        End If
        If InStr(ListBox候補生薬.Text, "・") > 0 Then
            区切り位置 = ListBox候補生薬.Text.IndexOf("・") 'IndexOfメソッドの戻り値は、Integer型です。
            生薬名 = ListBox候補生薬.Text.Substring(0, 区切り位置)   'Substringメソッドの戻り値もString型です。
        End If
        ' With no separator, the whole item text is used as the name.
        If InStr(ListBox候補生薬.Text, "･") = 0 And InStr(ListBox候補生薬.Text, "・") = 0 Then
            生薬名 = ListBox候補生薬.Text
        End If



        区切り位置 = 0
        ' Removes a trailing reading in brackets, full-width first, then half-width, e.g.
        ' "桂皮(ケイヒ)" gives "桂皮".
        If InStr(生薬名, "（") > 0 Then
            区切り位置 = 生薬名.IndexOf("（") 'IndexOfメソッドの戻り値は、Integer型です。
            生薬名 = 生薬名.Substring(0, 区切り位置)   'Substringメソッドの戻り値もString型です。
        End If
        If InStr(生薬名, "(") > 0 Then
            区切り位置 = 生薬名.IndexOf("(") 'IndexOfメソッドの戻り値は、Integer型です。
            生薬名 = 生薬名.Substring(0, 区切り位置)   'Substringメソッドの戻り値もString型です。
        End If

        If TextBox構成生薬.Text = "" Then
            TextBox構成生薬.Text = 生薬名
        Else
            TextBox構成生薬.Text = TextBox構成生薬.Text & "　" & 生薬名
        End If
    End Sub

    Private Sub Button編集結果を転記して画面を閉じる_Click(sender As Object, e As System.EventArgs) Handles Button編集結果を転記して画面を閉じる.Click
        ' Tab 0 fills the registration text box, and tab 1 fills the modification one; tab 2
        ' copies nothing, but the form still clears and closes.
        Select Case clone方剤登録_修正.TabControl方剤の登録修正.SelectedIndex
            Case 0
                clone方剤登録_修正.TextBox処方構成内容in登録.Text = TextBox構成生薬.Text
            Case 1
                clone方剤登録_修正.TextBox変更処方構成.Text = TextBox構成生薬.Text
            Case 2
        End Select
        データ消去()
        Me.Close()
        ' Clearing the shared reference lets the form be created again the next time it is opened.
        clone方剤構成の生薬選択 = Nothing
    End Sub

    Private Sub Buttonキャンセル_Click(sender As System.Object, e As System.EventArgs) Handles Buttonキャンセル.Click
        データ消去()
        Me.Close()
        clone方剤構成の生薬選択 = Nothing

    End Sub
    Private Sub データ消去()
        TextBox構成生薬.Text = ""
        TextBox生薬ひらがな検索.Text = ""
        TextBox生薬漢字検索.Text = ""
        ListBox候補生薬.Items.Clear()
    End Sub

    Private Sub TabControl1_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        ' Which tab is chosen is judged by its caption text, so renaming that tab changes where
        ' focus goes.
        If TabControl1.SelectedTab.Text = "生薬漢字検索" Then
            TextBox生薬漢字検索.Focus()
        Else
            TextBox生薬ひらがな検索.Focus()
        End If
    End Sub

End Class
