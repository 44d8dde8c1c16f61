''' <summary>
''' Its button opens a new herb-selection form, kept in the shared module reference.
''' </summary>
Public Class Form方剤登録_修正

    Private Sub Button構成生薬の選択_Click(sender As Object, e As EventArgs) Handles Button構成生薬の選択.Click
        clone方剤構成の生薬選択 = New Form方剤構成の生薬選択
        clone方剤構成の生薬選択.Show()
    End Sub

End Class
