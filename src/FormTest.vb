' Counts rows in the 生薬マスタ table whose 症候インデックス matches the selected search term, using three
' queries on one Jet OLE DB connection that split rows by whether 保険名前 contains 稀少; the running
' total builds up in k.
Imports System.Data.OleDb

Public Class FormTest
    Public cn As New OleDbConnection
    Public command As OleDbCommand
    Public reader As OleDbDataReader
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim k As Integer

        cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source='" & FilePath & "\生薬dbVer3.MDB';"
        cn.Open()

        command = cn.CreateCommand

        command.CommandText = "SELECT 生薬マスタNo, 漢字名前, 保険名前, 処方箋選択名1, 味, 寒熱, 帰経, 量, 煎じ薬最低量, 煎じ薬最高量, 研末薬最低量, 研末薬最高量, 効能インデックス, 症候インデックス, 効能と応用, 臨床使用の要点, 参考, 注意  FROM 生薬マスタ WHERE 症候インデックス LIKE ? AND INSTR(保険名前,'稀少') = 0"
        ' Wrapping the term in % lets LIKE match it anywhere, so 頭痛 becomes %頭痛%; OLE DB binds ?
        ' by position, so the parameter name plays no part.
        command.Parameters.AddWithValue("?", "%" & Label選択された検索語1.Text & "%")
        reader = command.ExecuteReader()
        While reader.Read()
            Dim 漢字名前, 保険名前 As String

            漢字名前 = reader("漢字名前")
            保険名前 = GF(reader("保険名前"))

            ' This first pass counts only rows whose GF-converted 保険名前 is non-empty.
            If 保険名前 <> "" Then
                k += 1
            End If
        End While

        command = cn.CreateCommand

        ' Unlike the first query, this one also returns rows with a null 保険名前, and the loop below
        ' counts only rows where GF gives an empty string.
        command.CommandText = "SELECT 生薬マスタNo, 漢字名前, 保険名前, 処方箋選択名1, 味, 寒熱, 帰経, 量, 煎じ薬最低量, 煎じ薬最高量, 研末薬最低量, 研末薬最高量, 効能インデックス, 症候インデックス, 効能と応用, 臨床使用の要点, 参考, 注意  FROM 生薬マスタ WHERE 症候インデックス LIKE ? AND (INSTR(保険名前,'稀少') = 0 OR 保険名前 IS NULL)"
        command.Parameters.AddWithValue("?", "%" & Label選択された検索語1.Text & "%")
        reader = command.ExecuteReader()
        While reader.Read()
            Dim 漢字名前, 保険名前 As String

            漢字名前 = reader("漢字名前")
            保険名前 = GF(reader("保険名前"))

            If 保険名前 = "" Then
                k += 1
            End If
        End While

        command = cn.CreateCommand

        command.CommandText = "SELECT 生薬マスタNo, 漢字名前, 保険名前, 処方箋選択名1, 味, 寒熱, 帰経, 量, 煎じ薬最低量, 煎じ薬最高量, 研末薬最低量, 研末薬最高量, 効能インデックス, 症候インデックス, 効能と応用, 臨床使用の要点, 参考, 注意  FROM 生薬マスタ WHERE 症候インデックス LIKE ? AND INSTR(保険名前,'稀少') > 0"
        command.Parameters.AddWithValue("?", "%" & Label選択された検索語1.Text & "%")
        reader = command.ExecuteReader()
        While reader.Read()
            Dim 漢字名前, 保険名前 As String

            漢字名前 = reader("漢字名前")
            保険名前 = GF(reader("保険名前"))

            ' Every row whose 保険名前 contains 稀少 is counted, whatever GF returns.
            k += 1
        End While
        cn.Close()

        command.Dispose()
        cn.Dispose()
        Exit Sub

    End Sub
End Class
