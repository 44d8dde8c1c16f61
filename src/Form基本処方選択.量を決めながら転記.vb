Option Strict Off
Option Explicit On

Partial Public Class Form基本処方選択
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Holds the base name that 生薬選択 returns, and each call overwrites it.
    ''' </summary>
    Public 選択された生薬 As String

    ''' <summary>
    ''' Rewrites the caller's herb name in place to its base name, so the master lookup that follows
    ''' searches on that prefix.
    ''' </summary>
    Private Sub 生薬データの言葉に修飾語がついているときの読み替え(ByRef 構成生薬 As String)
        生薬選択(構成生薬, 選択された生薬)
        構成生薬 = 選択された生薬
    End Sub

    Private Sub Command処方の内容の量を決めながら転記_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Command処方の内容の量を決めながら転記.Click
        '（修正）　2005.10.05.
        '①表紙にデータを転記したときに縮小のフルサイズに直し、
        clone表紙_漢方処方加減.Size = New System.Drawing.Size(1137, 669)
        Dim disp投与量有無 As String
        ' With this value each matched herb opens the modal dose dialog instead of appending a
        ' grid row.
        disp投与量有無 = "with_gram"    '無条件に、加減するコマンドの処方配列を分解 

        '変更：表紙にテキストボックスが追加されたため。2005.10.12
        clone表紙_漢方処方加減.TextBox未分析の構成生薬.Text = ""
        方剤構成の分解(Text選択方剤構成内容.Text, disp投与量有無)

        ' Commit any cell still in edit mode so both grids hold final values.
        clone表紙_漢方処方加減.DataGridView薬価未収載薬品.EndEdit()
        clone表紙_漢方処方加減.DataGridView薬価収載薬品.EndEdit()

    End Sub
End Class
