''' <summary>
''' On load, fills a two-column grid with each canonical term and the other words aggregated under
''' it, read from an Access database through OleDb. The form's caption chooses between the
''' effect-name and symptom-category tables, and rows with blank aggregated text are skipped.
''' </summary>
Public Class Form薬効症状の集約リスト
    Public cn As New OleDb.OleDbConnection
    Public command As OleDb.OleDbCommand
    Public reader As OleDb.OleDbDataReader
    Private Sub Form薬効症状の集約リスト_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.DataGridView薬効症状の集約リスト.RowHeadersVisible = False
        cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source='" & FilePath & "\生薬dbVer3.MDB';"
        cn.Open()
        ' Any caption other than these two leaves the grid empty.
        If Me.Text = "薬効名称の集約" Then
            Me.command = cn.CreateCommand()
            Dim RN As Integer = 0
            command.CommandText = "SELECT 生薬効能ComboBox内容, 生薬効能ComboBox内容に集約される他の言葉 FROM  生薬効能ComboBox内容テーブル where 生薬効能ComboBox内容に集約される他の言葉 IS NOT NULL"
            Me.reader = command.ExecuteReader

            Do While reader.Read
                ' LTrim turns an all-space value into an empty string, so such rows are skipped
                ' even though the query excluded only nulls.
                If LTrim(reader("生薬効能ComboBox内容に集約される他の言葉")) <> "" Then
                    Me.DataGridView薬効症状の集約リスト.RowCount += 1
                    Me.DataGridView薬効症状の集約リスト(0, RN).Value = Me.reader("生薬効能ComboBox内容")
                    Me.DataGridView薬効症状の集約リスト(1, RN).Value = reader("生薬効能ComboBox内容に集約される他の言葉")
                    ' RN counts kept rows only, so the third kept record lands in grid row 2.
                    RN += 1
                End If
            Loop
        End If
        If Me.Text = "症状名称の集約" Then
            Me.command = cn.CreateCommand()
            Dim RN As Integer = 0
            Me.command.CommandText = "SELECT 症候分類ComboBox内容, 症候分類ComboBox内容に集約される他の言葉 FROM  症候分類ComboBox内容"
            Me.reader = command.ExecuteReader

            Do While Me.reader.Read
                ' This query has no null filter, so the value goes through GF before the blank
                ' test.
                Dim c As String = GF(reader("症候分類ComboBox内容に集約される他の言葉"))
                If LTrim(c) <> "" Then
                    Me.DataGridView薬効症状の集約リスト.RowCount += 1
                    Me.DataGridView薬効症状の集約リスト(0, RN).Value = Me.reader("症候分類ComboBox内容")
                    Me.DataGridView薬効症状の集約リスト(1, RN).Value = Me.reader("症候分類ComboBox内容に集約される他の言葉")
                    RN += 1
                End If
            Loop
        End If

        Me.cn.Close()
        If Me.command IsNot Nothing Then Me.command.Dispose()
        Me.cn.Dispose()
    End Sub
End Class
