Imports System.Reflection

''' <summary>
''' テストから画面を操作する手続き。
''' </summary>
Module 画面操作

    ''' <summary>
    ''' 表紙（既定のインスタンス）を表示し、処方を空にして返す。
    ''' </summary>
    Function 表紙() As 表紙_漢方処方加減
        ' Reuses the default form instance and empties both grids and the text box, so each test
        ' starts with no prescription left over from an earlier one.
        Dim 画面 = 漢方処方加減.My.MyProject.Forms.表紙_漢方処方加減
        画面.Show()
        画面.DataGridView薬価収載薬品.Rows.Clear()
        画面.DataGridView薬価未収載薬品.Rows.Clear()
        画面.TextBox未分析の構成生薬.Text = ""
        Return 画面
    End Function

    ''' <summary>
    ''' 実行の間に開いたモーダル画面（投与量選択、メッセージボックスなど）を、開いた順に操作に渡す。
    ''' </summary>
    Sub モーダル画面を操作(操作 As Action(Of Form), 実行 As Action)
        ' Remembers which forms were already handed over, so each modal form goes to 操作 once, even
        ' though the timer keeps ticking while it stays open.
        Dim 渡した As New List(Of Form)
        ' A WinForms Timer ticks through the UI message loop, which keeps running inside a modal
        ' dialog. So the handler can reach a dialog that stops 実行 from returning. It checks every
        ' 30 ms.
        Dim タイマー As New Timer With {.Interval = 30}
        AddHandler タイマー.Tick,
            Sub()
                ' The list is copied first because 操作 may close forms, which changes
                ' Application.OpenForms during the loop.
                For Each 画面 In Application.OpenForms.Cast(Of Form).ToList()
                    ' Only visible modal forms qualify, so the cover and modeless forms are left
                    ' alone.
                    If 画面.Modal AndAlso 画面.Visible AndAlso Not 渡した.Contains(画面) Then
                        渡した.Add(画面)
                        操作(画面)
                    End If
                Next
            End Sub
        タイマー.Start()
        ' Finally stops and disposes the timer even when 実行 throws, so no ticks reach later tests.
        Try
            実行()
        Finally
            タイマー.Stop()
            タイマー.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' 投与量選択が開くたびに、煎薬の量（研末なら研末の量）のリストの番号の量を選ぶ。ほかの画面は閉じる。
    ''' </summary>
    Function 量を選ぶ(番号 As Integer, Optional 研末 As Boolean = False) As Action(Of Form)
        ' 番号 is used directly as SelectedIndex. Any form other than Form投与量選択, such as a message
        ' box, is closed so that 実行 can go on.
        Return Sub(画面 As Form)
                   Dim 投与量 = TryCast(画面, Form投与量選択)
                   If 投与量 Is Nothing Then
                       画面.Close()
                   ElseIf 研末 Then
                       投与量.ListBox研末の量.SelectedIndex = 番号
                   Else
                       投与量.ListBox煎薬の量.SelectedIndex = 番号
                   End If
               End Sub
    End Function

    ''' <summary>
    ''' 表紙以外の開いている画面を閉じる。
    ''' </summary>
    Sub 画面を閉じる()
        ' The list is copied first because Close removes forms from Application.OpenForms.
        For Each 画面 In Application.OpenForms.Cast(Of Form).ToList()
            If Not TypeOf 画面 Is 表紙_漢方処方加減 Then 画面.Close()
        Next
    End Sub

    ''' <summary>
    ''' Gives an empty list when no form of type T is open.
    ''' </summary>
    Function 開いた画面(Of T As Form)() As List(Of T)
        Return Application.OpenForms.OfType(Of T)().ToList()
    End Function

    ''' <summary>
    ''' コントロールのイベントを起こす（OnCellClick、OnLostFocusなど）。
    ''' </summary>
    Sub イベントを起こす(コントロール As Control, 名前 As String, 引数 As EventArgs)
        コントロール.GetType().GetMethod(名前, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(コントロール, {引数})
    End Sub

    ''' <summary>
    ''' 一覧の行をクリックする（CurrentCellを置いてCellClickを起こす）。
    ''' </summary>
    Sub セルをクリック(一覧 As DataGridView, 行 As Integer)
        一覧.CurrentCell = 一覧(0, 行)
        イベントを起こす(一覧, "OnCellClick", New DataGridViewCellEventArgs(0, 行))
    End Sub

    ''' <summary>
    ''' The last row is left out on the assumption that it is the grid's empty new-row line. For
    ''' example, four entries give RowCount 5, and Range yields rows 0 to 3.
    ''' </summary>
    Function 列の値(一覧 As DataGridView, 列 As Integer) As List(Of String)
        Return Enumerable.Range(0, 一覧.RowCount - 1).Select(Function(行) CStr(一覧(列, 行).Value)).ToList()
    End Function

End Module
