' A settings form that sends a prescription's drug lines to the print dialog and stores the paper
' offsets. Leaving any offset box saves all four offsets to the Access database. Each print button
' first fills 処方箋記入各行内容 from its grid and then opens Form市販処方箋への印刷画面 with the line count, the line
' spacing and the start point.
Imports System.Data.OleDb

Public Class Form処方箋印刷の設定

    Public cn As New OleDbConnection
    Public command As OleDbCommand
    Public reader As OleDbDataReader

    Private Sub 市販処方箋に対する印刷位置調整ToolStripMenuItem_Click(sender As Object, e As EventArgs)


    End Sub

    Private Sub TextBox保険用紙上端からの距離_LostFocus(sender As Object, e As EventArgs) Handles TextBox保険用紙上端からの距離.LostFocus
        印刷位置修正保存()

    End Sub

    Private Sub TextBox保険用紙左端からの距離_LostFocus(sender As Object, e As EventArgs) Handles TextBox保険用紙左端からの距離.LostFocus
        印刷位置修正保存()
    End Sub

    Private Sub TextBox自費用紙上端からの距離_LostFocus(sender As Object, e As EventArgs) Handles TextBox自費用紙上端からの距離.LostFocus
        印刷位置修正保存()
    End Sub

    Private Sub TextBox自費用紙左端からの距離_LostFocus(sender As Object, e As EventArgs) Handles TextBox自費用紙左端からの距離.LostFocus
        印刷位置修正保存()
    End Sub


    ''' <summary>
    ''' Reads the four values from the boxes on clone処方箋印刷の設定, not from this instance's boxes.
    ''' </summary>
    Private Sub 印刷位置修正保存()


        Dim x, y, x1, y1 As Integer
        ' Assigning Text to an Integer converts it implicitly. Empty or non-numeric text is not
        ' saved, so the row keeps the last numbers.
        If Not (IsNumeric(clone処方箋印刷の設定.TextBox保険用紙左端からの距離.Text) And IsNumeric(clone処方箋印刷の設定.TextBox保険用紙上端からの距離.Text) _
            And IsNumeric(clone処方箋印刷の設定.TextBox自費用紙左端からの距離.Text) And IsNumeric(clone処方箋印刷の設定.TextBox自費用紙上端からの距離.Text)) Then Exit Sub
        x = clone処方箋印刷の設定.TextBox保険用紙左端からの距離.Text
        y = clone処方箋印刷の設定.TextBox保険用紙上端からの距離.Text
        x1 = clone処方箋印刷の設定.TextBox自費用紙左端からの距離.Text
        y1 = clone処方箋印刷の設定.TextBox自費用紙上端からの距離.Text

        ' The database file is 生薬dbVer3.MDB in the folder held by FilePath.
        cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source='" & FilePath & "\生薬dbVer3.MDB';"
        cn.Open()
        command = cn.CreateCommand
        ' Only the row with ID = 1 holds the offsets. The values are already Integers, so only
        ' digits go into the SQL.
        command.CommandText = "UPDATE 処方箋印刷位置 SET 保険左余白 = " & x & ", 保険上余白 = " & y & ", 自費左余白 = " & x1 & ", 自費上余白 = " & y1 & " where ID = 1"
        reader = command.ExecuteReader
        cn.Close()
        command.Dispose()
        cn.Dispose()
    End Sub

    Private Sub Button保険処方箋印刷_Click(sender As Object, e As EventArgs) Handles Button保険処方箋印刷.Click

        Dim 処方箋記入行数 As Integer
        Dim 行間隔 As Integer

        処方箋記入行数 = clone表紙_漢方処方加減.DataGridView薬価収載薬品.RowCount - 1
        保険処方からの代入()
        ' For example, 9 lines get 40 units of spacing, while 10 or more get 35.
        If 処方箋記入行数 < 10 Then
            行間隔 = 40
        Else
            行間隔 = 35
        End If

        ' Settings reach the dialog through its label texts. Using disposes the dialog once
        ' ShowDialog returns.
        Using Form印刷 As New Form市販処方箋への印刷画面
            Form印刷.Label薬剤記入の行間隔.Text = 行間隔
            Form印刷.Label保険処方箋の行数.Text = 処方箋記入行数
            Form印刷.Label薬剤記入の行開始X.Text = TextBox保険用紙左端からの距離.Text
            Form印刷.Label薬剤記入の行開始Y.Text = TextBox保険用紙上端からの距離.Text
            Form印刷.ShowDialog()

        End Using

    End Sub
    Private Sub 保険処方からの代入()
        Dim a As Integer = 0
        ReDim 処方箋記入各行内容(59)    '前に印刷した処方の行を残さない
        ' The array has slots 0 to 59, so a grid with more than 61 rows runs past its end.
        For a = 0 To clone表紙_漢方処方加減.DataGridView薬価収載薬品.RowCount - 2
            処方箋記入各行内容(a) = clone表紙_漢方処方加減.DataGridView薬価収載薬品(0, a).Value & "    " & clone表紙_漢方処方加減.DataGridView薬価収載薬品(1, a).Value

        Next
    End Sub

    Private Sub Button自費処方箋印刷_Click(sender As Object, e As EventArgs) Handles Button自費処方箋印刷.Click
        Dim 処方箋記入行数 As Integer
        Dim 行間隔 As Integer

        処方箋記入行数 = clone表紙_漢方処方加減.DataGridView薬価未収載薬品.RowCount - 1
        自費処方からの代入()
        If 処方箋記入行数 < 10 Then
            行間隔 = 40
        Else
            行間隔 = 35
        End If

        Using Form印刷 As New Form市販処方箋への印刷画面
            Form印刷.Label薬剤記入の行間隔.Text = 行間隔
            ' The self-pay count also goes into the label named for insurance lines.
            Form印刷.Label保険処方箋の行数.Text = 処方箋記入行数
            Form印刷.Label薬剤記入の行開始X.Text = TextBox自費用紙左端からの距離.Text
            Form印刷.Label薬剤記入の行開始Y.Text = TextBox自費用紙上端からの距離.Text
            Form印刷.ShowDialog()

        End Using
    End Sub
    Private Sub 自費処方からの代入()
        Dim a As Integer = 0
        ReDim 処方箋記入各行内容(59)    '前に印刷した処方の行を残さない
        For a = 0 To clone表紙_漢方処方加減.DataGridView薬価未収載薬品.RowCount - 2
            処方箋記入各行内容(a) = clone表紙_漢方処方加減.DataGridView薬価未収載薬品(0, a).Value & "    " & clone表紙_漢方処方加減.DataGridView薬価未収載薬品(1, a).Value

        Next
    End Sub

    Private Sub Form処方箋印刷の設定_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Opens the form at desktop position (0, 32).
        SetDesktopLocation(0, 32)

    End Sub
End Class
