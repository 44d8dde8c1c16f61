''' <summary>
''' The main window of the program. Its menu items each open another form. Most of them store the
''' new form in a shared variable, so other code and the tests can reach that form after calling
''' PerformClick. The print-settings item first reads the saved margins from the database file in
''' FilePath and fills the new form's four boxes with them. Only then does it show the form.
''' </summary>
Public Class 表紙_漢方処方加減

    Private Sub 表紙_漢方処方加減_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Publishing itself lets other forms and the tests reach this window's grids and menu
        ' items through clone表紙_漢方処方加減.
        clone表紙_漢方処方加減 = Me
    End Sub

    Private Sub ToolStripMenuItem基本処方選択_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem基本処方選択.Click
        ' A new form is made on every click and replaces the shared reference, so code reading
        ' clone基本処方選択 always gets the most recently opened one.
        clone基本処方選択 = New Form基本処方選択
        clone基本処方選択.Show()
    End Sub

    Private Sub ToolStripMenuItem生薬の名前で選択_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem生薬の名前で選択.Click
        clone生薬の名前で薬を選択 = New Form生薬の名前で薬を選択
        clone生薬の名前で薬を選択.Show()
    End Sub

    Private Sub ToolStripMenuItem症状で選択_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem症状で選択.Click
        clone症状で構成生薬を選択 = New Form症状で構成生薬を選択
        clone症状で構成生薬を選択.Show()
    End Sub

    Private Sub ToolStripMenuItem類似処方リスト_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem類似処方リスト.Click
        ' This form is held only in a local variable, so no shared reference to it exists.
        Dim 類似処方リスト As New Form類似処方リスト
        類似処方リスト.Show()
    End Sub

    ''' <summary>
    ''' 処方箋印刷位置のID 1の行を読んで、保存されている印刷位置を表示する。
    ''' </summary>
    Private Sub ToolStripMenuItem処方箋印刷の設定_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem処方箋印刷の設定.Click
        ' The form is created before the query so its text boxes exist and can be filled before it
        ' is shown.
        clone処方箋印刷の設定 = New Form処方箋印刷の設定

        ' The shared connection is given a fresh connection string on every click, pointing at the
        ' database file in the FilePath folder.
        cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source='" & FilePath & "\生薬dbVer3.MDB';"
        cn.Open()
        command = cn.CreateCommand()
        command.CommandText = "SELECT 保険左余白, 保険上余白, 自費左余白, 自費上余白 FROM 処方箋印刷位置 WHERE ID = ?"
        ' OLE DB binds "?" markers by position, so the name "@ID" is never matched against the
        ' SQL.
        command.Parameters.AddWithValue("@ID", 1)
        reader = command.ExecuteReader()
        ' If there is no row with ID 1, the boxes keep their designer values and the form still
        ' opens.
        If reader.Read() Then
            clone処方箋印刷の設定.TextBox保険用紙左端からの距離.Text = reader("保険左余白")
            clone処方箋印刷の設定.TextBox保険用紙上端からの距離.Text = reader("保険上余白")
            clone処方箋印刷の設定.TextBox自費用紙左端からの距離.Text = reader("自費左余白")
            clone処方箋印刷の設定.TextBox自費用紙上端からの距離.Text = reader("自費上余白")
        End If
        ' The connection is closed before Show, so the open form does not hold it.
        cn.Close()
        command.Dispose()
        cn.Dispose()

        clone処方箋印刷の設定.Show()
    End Sub

    Private Sub ToolStripMenuItem薬効名称の集約_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem薬効名称の集約.Click
        ' Both summary menu items open the same form class and differ only in the caption set
        ' here.
        Dim 集約リスト As New Form薬効症状の集約リスト
        集約リスト.Text = "薬効名称の集約"
        集約リスト.Show()
    End Sub

    Private Sub ToolStripMenuItem症状名称の集約_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem症状名称の集約.Click
        Dim 集約リスト As New Form薬効症状の集約リスト
        集約リスト.Text = "症状名称の集約"
        集約リスト.Show()
    End Sub

    Private Sub ToolStripMenuItem方剤登録_修正_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem方剤登録_修正.Click
        clone方剤登録_修正 = New Form方剤登録_修正
        clone方剤登録_修正.Show()
    End Sub

End Class
